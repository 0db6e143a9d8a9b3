' Builds and solves least-cost feed formulations for the analysis form, writes the results into
' its ingredient and requirement list views, and handles related keyboard, context-menu and report
' actions. Formulation_LP models a 1000-unit batch in lp_solve, with one column per ingredient
' amount and the price as the cost to minimise. It then hands the solution and sensitivity data to
' AddIngShadowPrice and AddReqNutReducedCost before the Calculate methods refresh the form.
' Formulation_Auto instead fills the shared lpVal, Funct, Data and Var fields through SetMatrix,
' SetTarget, SetConstraint and SetVariable, in that order, for Simplex, and AddResult2Lsv reads
' the amounts back. Both paths read ingredient columns by position: 0 ID, 5 and 6 limits, 7
' amount, 8 price, 9 shadow price.
Option Strict Off
Option Explicit On 

Partial Public Class frmAnalysis
    Inherits System.Windows.Forms.Form

#Region "Const & Variable"

    ' DECLARE VARIABLE

    ' Language Resource Manager

#End Region

#Region "Formulation"

    ''' <summary>
    ''' The model is built row by row: the batch-total equality, then nutrient rows, then
    ''' per-ingredient limit rows, then the price objective. Status stays 0 while each stage
    ''' succeeds and later stages check it. It becomes 1 when no model was made, 3 when a nutrient
    ''' row is rejected, 4 when the objective is rejected and 5 after an infeasible solve.
    ''' </summary>
    Public Sub Formulation_LP()

        Dim NumVar As Integer
        Dim ColumnNo() As Integer
        Dim RowData() As Double
        Dim i As Integer

        Dim Min, Max As Double
        Dim NutID As String
        Dim DBUtil As DBUtil
        Dim NutIngValue As Double
        Dim NutMin, NutMax As Double
        Dim RequirementNutrientSelectedCount As Integer '  CCheck
        Dim Duals() As Double
        Dim ObjFrom(), ObjTill() As Double
        Dim _Ingredientcount, _Rowcount As Integer

        Dim iR, iC As Integer
        Dim Status As Integer
        Dim strValue As String

        ' Decalre Local VARIABLES
        NumVar = 0
        Status = 0
        DBUtil = New DBUtil
        ' Display Message
        Dim frmSta As New frmStatus
        frmSta.Message = AnaResMgr.GetString("MsgCalculating")
        frmSta.Type = frmStatus.StatusType.Wating 'Show wating
        frmSta.Show()
        ' Create problem with 0 rows and total ingredient counts and set auto generated variable names.
        LPSolve = New lpsolve55
        LPSolve.Init(".")

        ' make_lp returns the handle every later call takes, with no rows yet and one column per
        ' ingredient; a handle of 0 means no model was created.
        NumVar = LPSolve.make_lp(0, IngredientCount)

        ' Output.txt in the application folder receives print_lp, print_str and the solution
        ' printouts until the output file is reset to an empty name.
        LPSolve.set_outputfile(NumVar, AppPath() & "\Output.txt")

        'Error check -
        'Unable to create new model
        If NumVar = 0 Then Status = 1

        If Status = 0 Then

            'Set variable name
            For iC = 1 To IngredientCount
                ' Column iC corresponds to list item iC-1; the I-prefixed names only label columns
                ' in the printed and written model.
                LPSolve.set_col_name(NumVar, iC, "I" + lsvRawMaterial.Items.Item(iC - 1).SubItems(0).Text)
            Next
        End If

        If Status = 0 Then

            ' Set rowmode
            LPSolve.set_add_rowmode(NumVar, True)


            ' Specify that one column element is not a variable. This variable will be used as a constraint.
            ReDim ColumnNo(IngredientCount)
            ' The arrays are one element longer than needed; only indexes 0 to IngredientCount-1
            ' are filled, and add_constraintex reads them from the first element onward.
            ReDim RowData(IngredientCount)
            For iC = 0 To IngredientCount - 1
                ColumnNo(iC) = (iC + 1)
                RowData(iC) = 1
            Next

            ' Constraint type codes used throughout: 1 is less-or-equal, 2 greater-or-equal, 3
            ' equal. This first row forces the ingredient amounts to sum to exactly 1000, so every
            ' other row works per 1000-unit batch.
            If LPSolve.add_constraintex(NumVar, IngredientCount, RowData(0), ColumnNo(0), 3, 1000) = False Then
                Status = 3
            End If

            ' if the requisite has been selected. Then set only ONE(1) constrain
            RequirementNutrientSelectedCount = lsvRequirement.CheckedItems.Count

            ' When any requirement is checked, only those rows are modelled; otherwise every
            ' requirement row is. AddReqNutReducedCost repeats this choice and the row counts
            ' below to find each row's dual, so both must change together.
            If RequirementNutrientSelectedCount > 0 Then
                Dim lsvReqChk As ListView.CheckedListViewItemCollection

                lsvReqChk = lsvRequirement.CheckedItems
                Dim lsv As ListViewItem
                For Each lsv In lsvReqChk

                    NutID = lsv.SubItems(0).Text
                    ' Columns 4 and 5 hold the nutrient minimum and maximum; a value of 0 below
                    ' means that bound is not set.
                    NutMin = CheckTextValue(lsv.SubItems(4).Text, GetType(Double), "0.0")
                    NutMax = CheckTextValue(lsv.SubItems(5).Text, GetType(Double), "0.0")

                    For iC = 0 To IngredientCount - 1
                        ColumnNo(iC) = (iC + 1)
                        NutIngValue = CheckTextValue(DBUtil.DataLookUp("IngNut", "NutValue", _
                        "(IngID = " & lsvRawMaterial.Items.Item(iC).SubItems(0).Text & ") AND (NutID = " & NutID & ")"), GetType(Double), "0.0")
                        ' Dividing by 1000 makes the row give the nutrient level of the mix,
                        ' because the amounts sum to 1000. Example: 600 units at 20 and 400 units
                        ' at 10 give 12 + 4 = 16.
                        RowData(iC) = NutIngValue / 1000
                    Next

                    ' With both bounds set, equal ones give one equality row; otherwise a ≥ min
                    ' row comes first, then a ≤ max row. Example: min 16 and max 18 add two rows;
                    ' min = max = 16 adds one.
                    If NutMin <> 0 AndAlso NutMax <> 0 Then
                        If NutMin = NutMax Then
                            If LPSolve.add_constraintex(NumVar, IngredientCount, RowData(0), ColumnNo(0), 3, NutMin) = False Then
                                Status = 3
                            End If
                        Else
                            If LPSolve.add_constraintex(NumVar, IngredientCount, RowData(0), ColumnNo(0), 2, NutMin) = False Then
                                Status = 3
                            End If
                            If LPSolve.add_constraintex(NumVar, IngredientCount, RowData(0), ColumnNo(0), 1, NutMax) = False Then
                                Status = 3
                            End If
                        End If
                    ElseIf NutMin <> 0 OrElse NutMax <> 0 Then
                        ' With only one bound set, the nonzero one decides. Min 16 with max 0
                        ' gives min > max and a single ≥ 16 row; min 0 with max 18 gives a single
                        ' ≤ 18 row.
                        If NutMin > NutMax Then
                            If LPSolve.add_constraintex(NumVar, IngredientCount, RowData(0), ColumnNo(0), 2, NutMin) = False Then
                                Status = 3
                            End If
                        ElseIf NutMax > NutMin Then
                            If LPSolve.add_constraintex(NumVar, IngredientCount, RowData(0), ColumnNo(0), 1, NutMax) = False Then
                                Status = 3
                            End If
                        End If
                    End If

                    ' A rejected row stops further nutrient rows, but the ingredient limit rows
                    ' below are still added. Status 3 then skips the objective and the solve.
                    If (Status = 3) Then
                        Exit For
                    End If
                Next
            Else

                'Set Value of constraint matrix and RHS in rowmode
                For i = 0 To RequirementNutrientCount - 1

                    ' Same row building as the checked branch, but over every requirement item
                    ' from 0 to RequirementNutrientCount-1.
                    NutID = lsvRequirement.Items.Item(i).SubItems(0).Text
                    NutMin = CheckTextValue(lsvRequirement.Items.Item(i).SubItems(4).Text, GetType(Double), "0.0")
                    NutMax = CheckTextValue(lsvRequirement.Items.Item(i).SubItems(5).Text, GetType(Double), "0.0")


                    For iC = 0 To IngredientCount - 1
                        ColumnNo(iC) = (iC + 1)

                        NutIngValue = CheckTextValue(DBUtil.DataLookUp("IngNut", "NutValue", _
                        "(IngID = " & lsvRawMaterial.Items.Item(iC).SubItems(0).Text & ") AND (NutID = " & NutID & ")"), GetType(Double), "0.0")
                        RowData(iC) = NutIngValue / 1000
                    Next

                    If NutMin <> 0 AndAlso NutMax <> 0 Then
                        If NutMin = NutMax Then
                            If LPSolve.add_constraintex(NumVar, IngredientCount, RowData(0), ColumnNo(0), 3, NutMin) = False Then
                                Status = 3
                            End If
                        Else
                            If LPSolve.add_constraintex(NumVar, IngredientCount, RowData(0), ColumnNo(0), 2, NutMin) = False Then
                                Status = 3
                            End If
                            If LPSolve.add_constraintex(NumVar, IngredientCount, RowData(0), ColumnNo(0), 1, NutMax) = False Then
                                Status = 3
                            End If
                        End If
                    ElseIf NutMin <> 0 OrElse NutMax <> 0 Then
                        If NutMin > NutMax Then
                            If LPSolve.add_constraintex(NumVar, IngredientCount, RowData(0), ColumnNo(0), 2, NutMin) = False Then
                                Status = 3
                            End If
                        ElseIf NutMax > NutMin Then
                            If LPSolve.add_constraintex(NumVar, IngredientCount, RowData(0), ColumnNo(0), 1, NutMax) = False Then
                                Status = 3
                            End If
                        End If
                    End If

                    If (Status = 3) Then
                        Exit For
                    End If
                Next
            End If

            For iR = 0 To IngredientCount - 1
                ' The limits are multiplied by 10 to express them in units of the 1000 batch.
                ' Example: min 5 and max 20 become 50 and 200, giving rows x ≥ 50 and x ≤ 200.
                Min = CheckTextValue(lsvRawMaterial.Items.Item(iR).SubItems(5).Text, GetType(Double), "0.0") * 10
                Max = CheckTextValue(lsvRawMaterial.Items.Item(iR).SubItems(6).Text, GetType(Double), "0.0") * 10

                If Min > 0 OrElse Max > 0 Then
                    ' Fresh arrays build a row with 1 in this ingredient's column and 0 elsewhere,
                    ' so each constraint bounds one amount only.
                    ReDim RowData(IngredientCount)
                    ReDim ColumnNo(IngredientCount)
                    For iC = 0 To IngredientCount - 1
                        ColumnNo(iC) = iC + 1
                        If iC = iR Then
                            RowData(iC) = 1
                        Else
                            RowData(iC) = 0
                        End If
                    Next

                    ' Equal limits fix the amount, a zero min gives only a cap, and a zero max
                    ' gives only a floor. The results of these calls do not change Status.
                    If Min = Max Then
                        LPSolve.add_constraintex(NumVar, IngredientCount, RowData(0), ColumnNo(0), 3, Min)
                    ElseIf Min = 0 Then
                        LPSolve.add_constraintex(NumVar, IngredientCount, RowData(0), ColumnNo(0), 1, Max)
                    ElseIf Max = 0 Then
                        LPSolve.add_constraintex(NumVar, IngredientCount, RowData(0), ColumnNo(0), 2, Min)
                    Else
                        LPSolve.add_constraintex(NumVar, IngredientCount, RowData(0), ColumnNo(0), 2, Min)
                        LPSolve.add_constraintex(NumVar, IngredientCount, RowData(0), ColumnNo(0), 1, Max)
                    End If
                End If
            Next
        End If


        If (Status = 0) Then

            ' Leaves row mode, ending the row-by-row building phase, before the objective is set.
            LPSolve.set_add_rowmode(NumVar, False)

            'Set Objective function
            For iC = 0 To IngredientCount - 1
                ' Each objective coefficient is price/1000, so over amounts totalling 1000 the
                ' minimised value is the batch cost. Example: price 12 gives 0.012, and 400 units
                ' add 4.8.
                ColumnNo(iC) = iC + 1
                ' assign price
                RowData(iC) = CDbl(lsvRawMaterial.Items.Item(iC).SubItems(8).Text) / 1000
            Next

            If LPSolve.set_obj_fnex(NumVar, IngredientCount, RowData(0), ColumnNo(0)) = False Then
                Status = 4
            End If

        End If

        ' This print sits outside the Status checks, so the model is written to the output file
        ' even after a failure.
        LPSolve.print_lp(NumVar)

        ' Solve the model
        LPSolve.print_str(NumVar, "Solve problem" & vbLf)

        If Status = 0 Then

            ' solve's result replaces Status: 0 is optimal, 1 sub-optimal and 2 infeasible, which
            ' becomes 5. Any other result shows no message and skips the result handling.
            Status = LPSolve.solve(NumVar)
            LPSolve.write_lp(NumVar, AppPath() & "\model.lp")
            strValue = ""
            Select Case Status
                Case 2
                    Status = 5
                    MessageBox.Show(AnaResMgr.GetString("MsgInfeasible"), AnaResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)

                Case 0 'Optimum solution found
                    Status = 0
                    ' Add Ingreidnt to Requirement's ListView control
                    _Ingredientcount = lpsolve55.get_Ncolumns(NumVar)
                    _Rowcount = lpsolve55.get_Nrows(NumVar)
                    ' get_variables writes one amount per column, in column order, which matches
                    ' lsvRawMaterial's item order.
                    RowData = New Double(_Ingredientcount) {}
                    lpsolve55.get_variables(NumVar, RowData(0))
                    ObjFrom = New Double(_Ingredientcount) {}
                    ObjTill = New Double(_Ingredientcount) {}
                    ' Gets objective sensitivity: for each column, the lower and upper limits of
                    ' its cost coefficient.
                    lpsolve55.get_sensitivity_obj(NumVar, ObjFrom(0), ObjTill(0))
                    ' counting name of constrr and variable
                    ReDim Duals(_Ingredientcount + _Rowcount)

                    ' Duals gets one slot more than columns plus rows; AddReqNutReducedCost reads
                    ' the constraint entries from index 2 onward.
                    lpsolve55.get_dual_solution(NumVar, Duals(0))

                    LPSolve.print_str(NumVar, "Objective, solution and dual value" & vbLf)
                    LPSolve.print_objective(NumVar)
                    LPSolve.print_solution(NumVar, 1)
                    LPSolve.print_constraints(NumVar, 1)
                    LPSolve.print_duals(NumVar)
                    ' Resetting the output file to an empty name ends the printout before the list
                    ' views are updated.
                    LPSolve.set_outputfile(NumVar, "")

                    ' ObjFrom and ObjTill fill the Lowers and Uppers parameters in that order.
                    AddIngShadowPrice(RowData, ObjFrom, ObjTill)
                    AddReqNutReducedCost(Duals)

                    ' Call calculate function
                    Me.CalculateQuantity()
                    ' Quantity, dry matter, nutrient and equation results are recalculated from
                    ' the new amounts in this order, and then _fmDataChanged marks the form as
                    ' changed.
                    Me.CalculateDryMatter()
                    Me.CalculateNutrient()
                    Me.CalculateEquation()
                    _fmDataChanged = True

                Case 1
                    MessageBox.Show(AnaResMgr.GetString("MsgSubOptimal"), AnaResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Select
        End If

        ' The model is freed whenever one was created, whatever Status ended as.
        If NumVar <> 0 Then
            LPSolve.set_outputfile(NumVar, "")
            LPSolve.delete_lp(NumVar)
        End If

        frmSta.Close()
    End Sub

    ''' <summary>
    ''' For each ingredient, a zero amount blanks column 7 and shows the lower cost limit in column
    ''' 9, while a used ingredient shows its amount and the upper limit. Both limits are multiplied
    ''' by 1000 to undo the price/1000 scaling of the objective. Example: a lower limit of 0.0105
    ''' shows as 10.50.
    ''' </summary>
    Private Sub AddIngShadowPrice(ByVal Rows As Double(), ByVal Lowers As Double(), ByVal Uppers As Double())
        Dim i As Integer

        ' Width 60 makes the shadow price column visible once results exist.
        lsvRawMaterial.Columns(9).Width = 60
        For i = 0 To IngredientCount - 1
            If Rows(i) = 0 Then
                lsvRawMaterial.Items(i).SubItems(7).Text = String.Empty
                lsvRawMaterial.Items(i).SubItems(9).Text = (Lowers(i) * 1000).ToString("#,##0.00")

            Else
                lsvRawMaterial.Items(i).SubItems(7).Text = Rows(i).ToString("#,##0.00")
                lsvRawMaterial.Items(i).SubItems(9).Text = (Uppers(i) * 1000).ToString("#,##0.00")
            End If
        Next
    End Sub

    ''' <summary>
    ''' Walks duals in the order Formulation_LP added rows, over the checked requirements, or every
    ''' requirement when none is checked. j starts at 2 to step past the batch-total row. It counts
    ''' no row when both bounds are 0, one row when min equals max or only one bound is set, and two
    ''' rows otherwise. Only values that round above 0 are written; other cells keep their old text.
    ''' </summary>
    Private Sub AddReqNutReducedCost(ByVal DualValue As Double())
        Dim i As Integer
        Dim RhsMin, RhsMax As Double
        Dim j As Integer

        j = 2
        lsvRequirement.Columns(8).Width = 60
        For i = 0 To RequirementNutrientCount - 1
            ' Skipping unchecked items walks the requirements in index order, which has to match
            ' the order Formulation_LP used when it added their rows.
            If lsvRequirement.CheckedItems.Count > 0 AndAlso Not lsvRequirement.Items(i).Checked Then Continue For
            RhsMin = CheckTextValue(lsvRequirement.Items(i).SubItems(4).Text, GetType(Double), "0.0")
            RhsMax = CheckTextValue(lsvRequirement.Items(i).SubItems(5).Text, GetType(Double), "0.0")

            If RhsMin = 0 AndAlso RhsMax = 0 Then Continue For
            If RhsMin = RhsMax OrElse RhsMin = 0 OrElse RhsMax = 0 Then
                ' Example: with requirement A set to min 16 only and B set to min 2 and max 8, A
                ' reads index 2, B reads index 3 (its ≥ row), and the next requirement starts at
                ' 5.
                If Math.Round(DualValue(j), 2) > 0 Then
                    lsvRequirement.Items(i).SubItems(8).Text = DualValue(j).ToString("#,##0.00")

                End If
                j += 1
            Else
                If Math.Round(DualValue(j), 2) > 0 Then
                    lsvRequirement.Items(i).SubItems(8).Text = DualValue(j).ToString("#,##0.00")

                End If
                ' Steps over both the ≥ and ≤ rows; only the ≥ row's dual is shown for a two-row
                ' requirement.
                j = j + 2
            End If
        Next
    End Sub

    ''' <summary>
    ''' Alternative solver path. It resets the lpVal counters and builds the arrays, with SetMatrix
    ''' first because it sizes Funct, Data and Var for the other setters. It then passes them to
    ''' Simplex, and AddResult2Lsv reads the amounts back from Data and Var.
    ''' </summary>
    Public Sub Formulation_Auto()
        Dim frmSta As New frmStatus
        frmSta.Message = AnaResMgr.GetString("MsgCalculating")
        frmSta.Type = frmStatus.StatusType.Wating 'Show wating
        frmSta.Show()

        ' SET Value
        lpVal.Objective = ""
        lpVal.Row = 0
        lpVal.NumEInEq = 0
        lpVal.NumGInEq = 0
        lpVal.NumLInEq = 0
        lpVal.NumVar = 0

        lpVal.Objective = "Min"
        SetMatrix()
        SetTarget()
        SetConstraint()
        SetVariable()

        ' CALL FUCTION AUTO SIMPLEX
        Simplex(lpVal, Funct, Data, Var)

        ' Update Result value to lsvRawMaterial Control.
        AddResult2Lsv()
        ' Call calculate function
        _fmDataChanged = True
        CalculateQuantity()
        CalculateDryMatter()
        CalculateNutrient()
        CalculateEquation()

        frmSta.Close()

    End Sub

    ''' <summary>
    ''' Row 1 is the batch-total equality, rows 2 to Row-1 are one per requirement nutrient, and row
    ''' Row is the objective, marked "No". Each nutrient's CalOption (E, G or L) is stored and
    ''' counted; other values are stored but counted in none. NumVar adds one column per ingredient,
    ''' per row and per G row. Example: 3 ingredients and 4 nutrients, one of them G, give Row 6 and
    ''' NumVar 3 + 6 + 1 = 10.
    ''' </summary>
    Private Sub SetMatrix()
        Dim Value As String
        Dim ID As String
        Dim DBUtil As DBUtil
        Dim i As Integer
        DBUtil = New DBUtil

        lpVal.Row = RequirementNutrientCount + 2
        lpVal.NumEInEq = 1
        ReDim Funct(lpVal.Row)
        Funct(1) = "E"
        Funct(lpVal.Row) = "No"

        For i = 0 To RequirementNutrientCount - 1
            ID = "ID = " & lsvRequirement.Items(i).SubItems(0).Text
            Value = DBUtil.DataLookUp("Nutrient", "CalOption", ID)
            Select Case Value

                Case "E"
                    lpVal.NumEInEq = lpVal.NumEInEq + 1
                Case "G"
                    lpVal.NumGInEq = lpVal.NumGInEq + 1
                Case "L"
                    lpVal.NumLInEq = lpVal.NumLInEq + 1
            End Select
            Funct(i + 2) = Value
        Next

        lpVal.NumVar = IngredientCount + lpVal.Row + lpVal.NumGInEq

        ' NumVar serves as both array bound and right-hand-side column, so both arrays are square,
        ' from 0 to NumVar in each dimension.
        ReDim Data(lpVal.NumVar, lpVal.NumVar)
        ReDim Var(lpVal.NumVar, lpVal.NumVar)
    End Sub

    Private Sub SetTarget()
        Dim i As Integer

        For i = 1 To IngredientCount
            ' The objective row holds each ingredient's price/1000, stored negated, in columns 1
            ' to IngredientCount.
            Data(lpVal.Row, i) = (CDbl(lsvRawMaterial.Items(i - 1).SubItems(8).Text) / 1000) * -1
        Next
    End Sub

    ''' <summary>
    ''' Row 1 sums all ingredients to the 1000 held in the NumVar column, as in Formulation_LP. Each
    ''' nutrient row J uses list item J-2, with coefficients NutValue/1000 and a right-hand side
    ''' taken from ReqNut's Ana_Value for the requirement chosen in cboRequirement. This path adds
    ''' no per-ingredient limit rows and exactly one row per nutrient.
    ''' </summary>
    Private Sub SetConstraint()
        Dim i As Integer
        Dim J As Integer
        Dim ID As String
        Dim Value As String
        Dim DBUtil As DBUtil
        DBUtil = New DBUtil

        For i = 1 To IngredientCount
            Data(1, i) = 1
        Next i

        Data(1, lpVal.NumVar) = 1000

        For J = 2 To lpVal.Row - 1
            ID = DBUtil.DataLookUp("Nutrient", "TypeID", "ID = " & lsvRequirement.Items(J - 2).SubItems(0).Text)
            For i = 1 To IngredientCount
                Value = DBUtil.DataLookUp("IngNut", "NutValue", "(IngID = " _
                & lsvRawMaterial.Items(i - 1).SubItems(0).Text & ") AND (NutID = " _
                & lsvRequirement.Items(J - 2).SubItems(0).Text & ")")
                Data(J, i) = CDbl(Value) / 1000
            Next

            Value = DBUtil.DataLookUp("ReqNut", "Ana_Value", "(ReqID = " & cboRequirement.SelectedValue & ") AND (NutID = " & lsvRequirement.Items(J - 2).SubItems(0).Text & ")")

            Data(J, lpVal.NumVar) = CDbl(Value)

        Next
    End Sub

    ''' <summary>
    ''' Row 0 labels the columns: ingredient IDs in 1 to IngredientCount, then S1, S2 and so on up
    ''' to column NumVar-1. Column 0 labels rows 1 to Row-1 as S1 onward. Example: with 3
    ''' ingredients and NumVar 10, columns 4 to 9 become S1 to S6.
    ''' </summary>
    Private Sub SetVariable()
        Dim i As Integer

        For i = 1 To IngredientCount
            Var(0, i) = lsvRawMaterial.Items(i - 1).SubItems(0).Text
        Next

        For i = IngredientCount + 1 To lpVal.NumVar - 1
            Var(0, i) = "S" & CStr(i - IngredientCount)
        Next

        For i = 1 To lpVal.Row - 1
            Var(i, 0) = "S" & CStr(i)
        Next
    End Sub

    ''' <summary>
    ''' For each ingredient, the row labels 1 to Row-1 are scanned for its ID. The first match gives
    ''' the amount from the NumVar column, blank when 0, and no match blanks the amount. SetVariable
    ''' labels the rows S1 onward, so a match depends on the labels Simplex leaves in Var.
    ''' </summary>
    Private Sub AddResult2Lsv()
        Dim iR, iC As Integer
        Dim itmResult As ListViewItem
        Dim boolCompare As Boolean

        For iC = 0 To IngredientCount - 1
            boolCompare = False
            itmResult = lsvRawMaterial.Items(iC)

            For iR = 1 To lpVal.Row - 1
                If itmResult.SubItems(0).Text = Var(iR, 0) Then
                    If Data(iR, lpVal.NumVar) = 0 Then
                        itmResult.SubItems(7).Text = String.Empty
                    Else
                        itmResult.SubItems(7).Text = Data(iR, lpVal.NumVar).ToString("#,##0.00")
                    End If
                    boolCompare = True
                    Exit For
                End If
            Next iR

            If boolCompare = False Then
                itmResult.SubItems(7).Text = String.Empty
            End If

            itmResult = Nothing
        Next iC
    End Sub


#End Region


#Region "Textbox Control's Event"


    ''' <summary>
    ''' Selecting all on focus lets typing replace the whole value.
    ''' </summary>
    Private Sub txtADFI_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtADFI.GotFocus
        txtADFI.SelectAll()
    End Sub

    ''' <summary>
    ''' Keys rejected by ValidateNumeric are marked handled, so they never reach the text box.
    ''' </summary>
    Private Sub txtADFI_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtADFI.KeyPress
        'Check only a controlled value insertion [-0-9.]
        If ValidateNumeric(Asc(e.KeyChar), txtADFI.Text, False) = False Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Up moves to the previous control and Down or Enter to the next, by sending Shift+Tab or Tab
    ''' keystrokes to the active window.
    ''' </summary>
    Private Sub txtADFI_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtADFI.KeyDown
        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.Up
                SendKeys.Send("+{Tab}")
            Case System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.Enter
                SendKeys.Send("{Tab}")
        End Select
    End Sub

    Private Sub txtAnalyser_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAnalyser.KeyDown
        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.Up
                SendKeys.Send("+{Tab}")
            Case System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.Enter
                SendKeys.Send("{Tab}")
        End Select
    End Sub

    Private Sub txtAnalyser_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAnalyser.GotFocus
        txtAnalyser.SelectAll()
    End Sub

    ''' <summary>
    ''' Down and Enter jump straight to txtAnalyser instead of tabbing.
    ''' </summary>
    Private Sub txtFormulaName_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFormulaName.KeyDown
        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.Up
                SendKeys.Send("+{Tab}")
            Case System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.Enter
                txtAnalyser.Focus()
        End Select
    End Sub

    Private Sub txtADFI_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtADFI.LostFocus
        If Not IsNumeric(txtADFI.Text) Then
            ' Empty text, or a lone "-" or ".", becomes 0 before CSng converts it.
            txtADFI.Text = "0"
        End If
        ' Every time focus leaves, the value is reformatted to two decimals with thousands
        ' separators; for example, 1234.5 becomes 1,234.50.
        txtADFI.Text = CSng(txtADFI.Text).ToString("#,##0.00")
    End Sub

    Private Sub cboRequirement_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboRequirement.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            txtAnalyser.Focus()
        End If
    End Sub

#End Region


#Region "Manipulate ListView"

    ''' <summary>
    ''' The context menu's Add reuses cmdAdd's click handler, so both run the same code.
    ''' </summary>
    Private Sub cmnAnaIngAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnAnaIngAdd.Click
        cmdAdd.PerformClick()
    End Sub

    Private Sub cmnAnaIngDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnAnaIngDelete.Click
        Call DelIngFromLsv()
    End Sub

    Private Sub cmnAnaIngEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnAnaIngEdit.Click
        Call EditData()
    End Sub

    ''' <summary>
    ''' A right-click on empty space opens the menu with Edit and Delete disabled. On an item, it
    ''' selects that item, loads its fields through GetIng2Control and enables both.
    ''' </summary>
    Private Sub lsvRawMaterial_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lsvRawMaterial.MouseUp
        'declare variable to store point
        Dim p As System.Drawing.Point
        'get the coordinates from event data
        p.X = e.X
        p.Y = e.Y
        'check to see if it was the right mouse button
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            If lsvRawMaterial.GetItemAt(e.X, e.Y) Is Nothing Then
                cmnAnaIngEdit.Enabled = False
                cmnAnaIngDelete.Enabled = False
                cmnAnalyze.Show(lsvRawMaterial, p)
            Else
                lsvRawMaterial.GetItemAt(e.X, e.Y).Selected = True
                GetIng2Control()
                cmnAnaIngEdit.Enabled = True
                cmnAnaIngDelete.Enabled = True
                cmnAnalyze.Show(lsvRawMaterial, p)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Copies the first selected item's columns into the editing fields: ID, code (kept in
    ''' txtRMCode.Tag), name, min and max limits, amount, price and shadow price. At least one item
    ''' must be selected, or Item(0) throws.
    ''' </summary>
    Private Sub GetIng2Control()
        Dim itmIng As System.Windows.Forms.ListViewItem

        itmIng = lsvRawMaterial.SelectedItems.Item(0)
        IngredientID = itmIng.SubItems(0).Text
        txtRMCode.Tag = itmIng.SubItems(1).Text
        IngredientName = itmIng.SubItems(2).Text
        IngredientMinLimit = itmIng.SubItems(5).Text
        IngredientMaxLimit = itmIng.SubItems(6).Text
        txtAmount.Text = itmIng.SubItems(7).Text
        IngredientPrice = itmIng.SubItems(8).Text
        IngShadowPrice = itmIng.SubItems(9).Text

        itmIng = Nothing
    End Sub
#End Region

#Region "Preview & Print Report"

    Private Sub mnuAnalyse_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAnalyse_Print.Click
        ' PRINT MATERIAL
        Me.PreviewFormula()
    End Sub

    ''' <summary>
    ''' With no ingredients, nothing is rebuilt or shown and the jump only restores the cursor.
    ''' Otherwise the report tables are emptied, refilled and shown as report 8 in a modal window.
    ''' </summary>
    Public Sub PreviewFormula()
        Dim f As frmReport

        Cursor.Current = Cursors.WaitCursor

        If Me.IngredientCount = 0 Then GoTo Fornextloop


        Call DelDataRpt()
        Call SaveRptHeader()
        Call SaveRptDetails()


        f = New frmReport
        f.ReportIndex = 8
        f.ShowDialog()
        f = Nothing

Fornextloop:
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Rebuilds the report tables as PreviewFormula does, loads them into a Dataset5, and prints
    ''' rptFormulaTh directly with no preview.
    ''' </summary>
    Public Sub PrintFormula2Printer()
        Cursor.Current = Cursors.WaitCursor

        Dim MyReport As New rptFormulaTh
        Dim CMD As New OleDb.OleDbCommand
        Dim Cnn As OleDb.OleDbConnection
        Dim DAdp As New OleDb.OleDbDataAdapter
        Dim Dst As New Dataset5
        Dim SQL As String

        If Me.IngredientCount = 0 Then GoTo EndPrint

        Call DelDataRpt()
        Call SaveRptHeader()
        Call SaveRptDetails()

        ' The connection is left closed; each Fill opens and closes it itself.
        Cnn = New OleDb.OleDbConnection(strConn)

        SQL = "SELECT * FROM RptFormulaHead ORDER BY AnalyseID"
        With CMD
            .Connection = Cnn
            .CommandText = SQL
            .CommandType = CommandType.Text
        End With
        ' Each table is cleared before its Fill so the dataset holds only freshly read rows.
        If Not Dst.Tables("RptFormulaHead") Is Nothing Then
            Dst.Tables("RptFormulaHead").Clear()
        End If

        DAdp.SelectCommand = CMD
        DAdp.Fill(Dst, "RptFormulaHead")

        SQL = "SELECT * FROM RptFormulaDetails ORDER BY OrderID "
        CMD.CommandText = SQL
        If Not Dst.Tables("RptFormulaDetails") Is Nothing Then
            Dst.Tables("RptFormulaDetails").Clear()
        End If
        DAdp.SelectCommand = CMD
        DAdp.Fill(Dst, "RptFormulaDetails")

        'Set the crystal report viewer's report source to be the above report.
        Try

            Dim frmRpt As New frmReport
            MyReport.SetDataSource(Dst)
            'Determine the report to show
            frmRpt.ReportIndex = 8
            frmRpt.crvRptView.ReportSource = MyReport
            ' PrintToPrinter(1, True, 0, 0) prints one collated copy, and the page range 0 to 0
            ' means all pages.
            Dim rptd As CrystalDecisions.CrystalReports.Engine.ReportDocument = frmRpt.crvRptView.ReportSource
            'Using PrintToPrinter Method can skip print dialog from CrystalReportViewer
            rptd.PrintToPrinter(1, True, 0, 0)


            frmRpt = Nothing
        Catch eex As System.Drawing.Printing.InvalidPrinterException
            ' Printer problems, Crystal print failures and any other error each show their own
            ' warning, and the cursor is still restored afterwards.
            MessageBox.Show(AnaResMgr.GetString("MsgPrinterError"), AnaResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Catch pex As CrystalDecisions.CrystalReports.Engine.PrintException
            MessageBox.Show(AnaResMgr.GetString("MsgConnectionError"), AnaResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Catch ex As Exception
            MessageBox.Show(AnaResMgr.GetString("MsgPrintError"), AnaResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

EndPrint:
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Deletes every row of both report tables through a new connection, so each report holds only
    ''' what SaveRptHeader and SaveRptDetails write next. DELETE * is the Access/Jet form of DELETE.
    ''' </summary>
    Private Sub DelDataRpt()
        Dim SQL As String = String.Empty
        Dim Cnn As New OleDb.OleDbConnection
        Dim Cmd As New OleDb.OleDbCommand

        With Cnn
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strConn
            .Open()
        End With

        With Cmd
            .CommandType = CommandType.Text
            .Connection = Cnn
        End With

        SQL = "DELETE * FROM RptFormulaHead"
        With Cmd
            .CommandText = SQL
            .ExecuteNonQuery()
        End With

        SQL = "DELETE * FROM RptFormulaDetails"
        With Cmd
            .CommandText = SQL
            .ExecuteNonQuery()
        End With
        Cmd = Nothing

        Cnn.Close()
        ' Closes the form's shared Conn as well as the local one.
        Conn.Close()
    End Sub

#End Region

End Class
