''' <summary>
''' Solves a linear program with the big-M simplex method, working in place on a tableau. Rows 1 to
''' LP.Row-1 are constraints, row LP.Row is the objective, and column LP.NumVar holds the right-hand
''' sides. The code first fills in the surplus, slack/artificial and penalty entries, then cancels
''' the penalties from the objective row, then pivots until no column improves the objective or a
''' column proves unbounded. Arrays are references even when passed ByVal, so the caller reads the
''' final tableau from MatrixValue and each row's basic variable from Variable(row, 0).
''' </summary>
Module modSimplex

    Public Sub Simplex(ByVal LP As LP_Data, ByVal EquationOperand() As String, ByVal MatrixValue(,) As Double, ByVal Variable(,) As String)
        Dim inter As Double
        Dim ModelType As String = "Pos"
        Dim Result As Integer
        Dim MinRatio, Multiplier As Double
        Dim MinObjectiveRow, MinInfinityRow As Integer
        Dim solution As Boolean
        Dim k As Integer = 1
        Dim q As Integer
        Dim l As Integer = 1
        Dim p As Integer = 1
        ' Columns up to NumVar-Row-NumGInEq keep their given values. The l-th greater-than row
        ' gets -1 in the l-th surplus column, and constraint row a gets 1 in column NumVar-Row+a.
        ' For the objective row q becomes Row+1, which points past the last column, so that row
        ' gets no 1 and its right-hand side is set to 0.
        For a As Integer = p To LP.Row  'put decision variable ,slack var. and artificial var.
            q = a
            If q = LP.Row Then q += 1
            For b As Integer = 1 To LP.NumVar
                If Not (b <= LP.NumVar - LP.Row - LP.NumGInEq Or (b = LP.NumVar And a <> LP.Row)) Then 'GInEq=greater than equal,LP.Row=all of row
                    If b = LP.NumVar - LP.Row - LP.NumGInEq + l And EquationOperand(a) = "G" And b <= LP.NumVar - LP.Row Then 'G=negative value
                        MatrixValue(a, b) = -1
                    ElseIf b = LP.NumVar - LP.Row + q Then 'NumVar=all of variable
                        MatrixValue(a, b) = 1
                    ElseIf a = LP.Row And b > (LP.NumVar - LP.Row) And EquationOperand(k) <> "L" And b <> LP.NumVar Then
                        ' The penalty sign follows the objective: +999 when maximizing and -999
                        ' when minimizing.
                        If LP.Objective = "Max" Then 'objective=maximize or minimize
                            MatrixValue(a, b) = 999
                            ModelType = "Pos"
                        Else
                            MatrixValue(a, b) = (-999)
                            ModelType = "Net"
                        End If
                        k += 1
                    Else : MatrixValue(a, b) = 0
                    End If
                End If
            Next
            If EquationOperand(a) = "G" Then l += 1
        Next
        ' Adds M times the sum of rows 1 to NumEInEq+NumGInEq to the objective row, so those rows
        ' must be the equality and greater-than rows. For example, when maximizing, an artificial
        ' column with 999 in the objective and 1 in its row becomes 999 + (-999)(1) = 0.
        If ModelType <> "Nor" Then
            Dim M As Integer
            If ModelType = "Pos" Then M = (-999) Else M = 999
            For a As Integer = 1 To LP.NumVar
                Dim temp = 0.0
                For c1 As Integer = 1 To LP.NumEInEq + LP.NumGInEq
                    temp = temp + MatrixValue(c1, a)
                Next
                temp = temp * M
                MatrixValue(LP.Row, a) += temp
            Next
        End If
        Do
            MinRatio = 0.0
            MinInfinityRow = 0
            MinObjectiveRow = 0
            solution = True
            ' Any negative right-hand side leaves the entering column at 0, which ends the loop.
            For a As Integer = 1 To LP.Row - 1
                If MatrixValue(a, LP.NumVar) < 0 Then solution = False
            Next
            If solution = True Then 'find the maximum value of objective
                ' Picks the entering column: the most negative objective entry when maximizing,
                ' the most positive when minimizing. For example, entries -3 and -5 pick the -5
                ' column. The right-hand-side column is never considered.
                For a As Integer = 1 To LP.NumVar - 1
                    If LP.Objective = "Max" Then
                        If MatrixValue(LP.Row, a) < MinRatio Then
                            MinRatio = MatrixValue(LP.Row, a)
                            MinObjectiveRow = a
                        End If
                    ElseIf MatrixValue(LP.Row, a) > MinRatio Then
                        MinRatio = MatrixValue(LP.Row, a)
                        MinObjectiveRow = a
                    End If
                Next
            End If
            If MinObjectiveRow <> 0 Then
                ' Any finite ratio can be selected.
                MinRatio = Double.MaxValue
                For a As Integer = 1 To LP.Row - 1
                    If MatrixValue(a, MinObjectiveRow) > 0 Then
                        inter = MatrixValue(a, LP.NumVar) / MatrixValue(a, MinObjectiveRow)
                        If inter < MinRatio Then
                            MinRatio = inter
                            MinInfinityRow = a
                        End If
                    End If
                Next
                solution = False
                ' If no entry is positive, the objective is unbounded along that column and
                ' solution stays False.
                If MinInfinityRow = 0 Then Exit Do
                solution = True
                ' Row 0 of Variable holds the column names and column 0 holds each row's basic
                ' variable.
                Variable(MinInfinityRow, 0) = Variable(0, MinObjectiveRow)
                Multiplier = MatrixValue(MinInfinityRow, MinObjectiveRow)
                ' Scales the pivot row so the pivot becomes 1, then subtracts multiples of it from
                ' every other row, the objective included, to zero the rest of the pivot column.
                For b As Integer = 1 To LP.NumVar
                    MatrixValue(MinInfinityRow, b) = MatrixValue(MinInfinityRow, b) / Multiplier
                Next
                For a As Integer = 1 To LP.Row
                    p = a
                    q = a
                    Result = 0
                    If a = LP.Row Then
                        q -= 1
                        Result = 2
                    End If
                    If p <> MinInfinityRow And MatrixValue(p, MinObjectiveRow) <> 0 Then
                        Multiplier = MatrixValue(p, MinObjectiveRow)
                        For b As Integer = 1 To LP.NumVar
                            MatrixValue(p, b) = MatrixValue(p, b) - Multiplier * MatrixValue(MinInfinityRow, b)
                        Next
                    End If
                Next
            End If
        Loop Until MinObjectiveRow = 0 Or MinInfinityRow = 0 Or solution = False
    End Sub
End Module
