Option Strict On
Option Explicit On 
Public Class clsMatrix
    Function MatrixTranspose(ByVal mT(,) As Single) As Single(,)

        'Note : This function is to find out the Transpose of the matrix
        'Created On : 30-Jun-2004
        Dim iRow As Integer, iCol As Integer
        ' The bounds are swapped, so a grid with upper bounds (1, 2), which is 2 by 3, gives one
        ' with bounds (2, 1).
        Dim mTTranspose(UBound(mT, 2), UBound(mT, 1)) As Single

        For iRow = 0 To UBound(mT, 1)
            For iCol = 0 To UBound(mT, 2)
                mTTranspose(iCol, iRow) = mT(iRow, iCol)
            Next iCol
        Next iRow
        Return (mTTranspose)
    End Function
    Function MultiplyMatrix(ByVal mA(,) As Single, ByVal mB(,) As Single) As Single(,)


        'Note : This function is to Multiply the matrix
        'Created On : 30-Jun-2004

        Dim mMultiply(UBound(mA, 1), UBound(mB, 2)) As Single
        Dim iRow As Integer
        Dim iCol As Integer, iElement As Integer, iSum As Integer


        ' The result has the rows of mA and the columns of mB. The inner loop runs over the
        ' columns of mA, so mB needs at least that many rows.
        For iRow = 0 To UBound(mA, 1)
            For iCol = 0 To UBound(mB, 2)
                mMultiply(iRow, iCol) = 0.0#
                For iElement = 0 To UBound(mA, 2)
                    mMultiply(iRow, iCol) = mMultiply(iRow, iCol) + mA(iRow, iElement) * mB(iElement, iCol)
                Next iElement
            Next iCol
        Next iRow
        Return (mMultiply)
    End Function
    Private Function MaxItem(ByVal mA(,) As Single, ByVal j As Integer) As Integer
        Dim iRow As Integer
        Dim MaxItemVal As Single

        ' Find the element of largest magnitude in column j in rows j to n:
        MaxItemVal = Math.Abs(mA(j, j))
        For iRow = j + 1 To UBound(mA, 1)
            If Math.Abs(mA(iRow, j)) > MaxItemVal Then MaxItemVal = Math.Abs(mA(iRow, j))
        Next iRow
        For iRow = j To UBound(mA, 1)
            If MaxItemVal = Math.Abs(mA(iRow, j)) Then
                Return (iRow)
            End If
        Next iRow
    End Function


    Private Sub InterchangeRows(ByRef mA(,) As Single, ByRef uM(,) As Single, ByVal j As Integer, ByVal i As Integer)

        ' Interchange rows i and j for both mI and U:

        Dim iCAt As Integer
        Dim Temp As Single
        If i <> j Then
            ' The column loop takes its bound from the row count, so both grids are taken to be
            ' square.
            For iCAt = 0 To UBound(mA, 1)
                Temp = mA(j, iCAt)
                mA(j, iCAt) = mA(i, iCAt)
                mA(i, iCAt) = Temp
                Temp = uM(j, iCAt)
                uM(j, iCAt) = uM(i, iCAt)
                uM(i, iCAt) = Temp
            Next iCAt
        End If
    End Sub

    Private Sub EliminateItems(ByRef mA(,) As Single, ByRef uM(,) As Single, ByVal m As Integer)

        ' Zero all elements in column m of mI, except for element m,
        '  performing the same operation on U.
        ' The next two lines change element m in mI to 1:
        Dim Temp As Single
        Dim iRow As Integer, iCol As Integer
        Dim iForDiagonal As Single

        ' The diagonal is saved first because the loop below turns mA(m, m) into 1 partway
        ' through.
        iForDiagonal = mA(m, m)
        For iCol = 0 To UBound(mA, 1)
            mA(m, iCol) = mA(m, iCol) / iForDiagonal
            uM(m, iCol) = uM(m, iCol) / iForDiagonal
        Next iCol
        ' Now zero the other elements in column m of mI:
        For iRow = 0 To UBound(mA, 1)
            If iRow <> m Then
                ' The multiplier is read before the inner loop zeroes this element.
                Temp = mA(iRow, m)
                For iCol = 0 To UBound(mA, 1)
                    mA(iRow, iCol) = mA(iRow, iCol) - mA(m, iCol) * Temp
                    uM(iRow, iCol) = uM(iRow, iCol) - uM(m, iCol) * Temp
                Next iCol
            End If
        Next iRow
    End Sub

    Function MatrixInverse(ByVal mA(,) As Single, ByRef blnSingular As Boolean) As Single(,)


        'Note : This function is to find out the Inverse of matrix
        'Created On : 30-Jun-2004
        Dim iRow As Integer, iCol As Integer
        Dim iMaxIndex As Integer, iIndex As Integer
        Dim MaxItemVal As Single
        Dim Temp As Single
        Dim Inverse As Single, IDMatrix(,) As Single
        ' This identity grid is returned unchanged when the grid is singular, so callers must
        ' check blnSingular.
        IDMatrix = IdentityMatrix(UBound(mA, 2))
        blnSingular = False
        ' Only an exact zero is treated as singular.
        If Me.Determinant(mA) = 0 Then
            MsgBox("As the matrix is singular matrix,Invese of matrix is not possible.")
            blnSingular = True
            Return (IDMatrix)
        End If
        ' Loop over all rows of mI:
        For iRow = 0 To UBound(mA, 1)
            ' Find the first maximally sized row after row j:
            iMaxIndex = MaxItem(mA, iRow)
            ' Interchange rows j and mIndex in both mI and U to put the maximal element on the diagonal of mI:
            Call InterchangeRows(mA, IDMatrix, iMaxIndex, iRow)
            ' Get elements in column j of mI all to equal 0 except for a 1 in row j:
            Call EliminateItems(mA, IDMatrix, iRow)
        Next iRow
        ' A ByVal array still shares its elements, so the caller's grid has been row-reduced here.
        Return (IDMatrix)

    End Function

    Function Determinant(ByVal mA(,) As Single) As Single


        'Note : This function is to find out the Determinant of matrix
        'Created On : 30-Jun-2004

        Dim mTemp(,) As Single, iRowCount As Integer, iColCount As Integer
        Dim iNoOfRows As Integer, iMinorCol As Integer
        Dim Multiply As Single, dblSumLeft As Single, dblSumRight As Single


        iNoOfRows = UBound(mA, 1)


        ' An upper bound of 0 is a single value, and 1 uses the 2 by 2 formula directly.
        If iNoOfRows = 0 Then Return (mA(0, 0))
        If (iNoOfRows <= 1) Then
            Return (mA(0, 0) * mA(1, 1) - mA(0, 1) * mA(1, 0))
        End If

        ' The wrap-around rule below holds only for 3 by 3, so larger grids expand along the
        ' first row into the determinants of their minors.
        If iNoOfRows >= 3 Then
            ReDim mTemp(iNoOfRows - 1, iNoOfRows - 1)
            For iColCount = 0 To iNoOfRows
                For iRowCount = 1 To iNoOfRows
                    For iMinorCol = 0 To iNoOfRows - 1
                        mTemp(iRowCount - 1, iMinorCol) = mA(iRowCount, If(iMinorCol < iColCount, iMinorCol, iMinorCol + 1))
                    Next
                Next
                dblSumLeft = dblSumLeft + (1 - 2 * (iColCount Mod 2)) * mA(0, iColCount) * Determinant(mTemp)
            Next
            Return (dblSumLeft)
        End If

        ' The first columns are repeated after the grid so diagonals can wrap. For 3 by 3,
        ' iNoOfRows is 2 and mTemp is 3 by 5, with columns 3 and 4 copying columns 0 and 1.
        ReDim mTemp(iNoOfRows, 2 * iNoOfRows)

        For iRowCount = 0 To iNoOfRows
            For iColCount = 0 To iNoOfRows
                mTemp(iRowCount, iColCount) = mA(iRowCount, iColCount)
            Next
        Next
        For iRowCount = 0 To iNoOfRows
            For iColCount = iNoOfRows + 1 To 2 * iNoOfRows
                mTemp(iRowCount, iColCount) = mA(iRowCount, iColCount - (iNoOfRows + 1))
            Next
        Next
        ' This clears only the local reference.
        Erase mA

        dblSumLeft = 0.0#
        dblSumRight = 0.0#

        For iColCount = 0 To iNoOfRows
            Multiply = 1.0#

            For iRowCount = 0 To iNoOfRows
                Multiply = Multiply * mTemp(iRowCount, iColCount + iRowCount)
            Next
            dblSumLeft = dblSumLeft + Multiply
        Next

        For iColCount = iNoOfRows To 2 * iNoOfRows
            Multiply = 1.0#
            For iRowCount = 0 To iNoOfRows
                Multiply = Multiply * mTemp(iRowCount, iColCount - iRowCount)
            Next
            dblSumRight = dblSumRight + Multiply
        Next
        Return (dblSumLeft - dblSumRight)

    End Function

    Function IdentityMatrix(ByVal Row As Integer) As Single(,)
        'Note : This function is to Create the identity martix os Specific Row
        'Created On : 30-Jun-2004

        Dim mIdentity(,) As Single, iRowCount As Integer

        ' Row is an upper bound, so 2 gives a 3 by 3 grid.
        ReDim mIdentity(Row, Row)
        For iRowCount = 0 To Row
            mIdentity(iRowCount, iRowCount) = 1.0#
        Next
        Return (mIdentity)
    End Function


End Class
