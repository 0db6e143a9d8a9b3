' Edits and stores equations: keypad-style buttons build the formula as text, ingredients and
' nutrients are inserted as tokens, and the formula is test-evaluated before it is written to the
' Equation table through OleDb. The handlers share the connection myConn, the data set myDS
' holding one table per list, and ActionFlag, which is "Add" for a new equation and "Edit" for one
' chosen from lstEquation. ActionFlag decides whether saving inserts or updates. After a save, the
' list is reloaded and the fields are cleared for a new equation.
Imports System.Resources
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility

Partial Public Class frmEquation
    Inherits System.Windows.Forms.Form

    ''' <summary>Fills the equation, ingredient and nutrient lists and the unit combo; a new equation starts.</summary>
    Private Sub frmEquation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The flag stays True while the lists are bound and the fields reset, and is cleared only
        ' after both steps finish.
        _fbLoadingForm = True
        ' The connection string must be set first, because each BindList call fills through
        ' myConn.
        myConn.ConnectionString = strConn
        BindList(lstIngredient, "SELECT ID, Name FROM Ingredient ORDER BY Name", "Ingredients")
        BindList(lstNutrient, "SELECT ID, Name FROM Nutrient ORDER BY Name", "Nutrients")
        BindList(cboUnit, "SELECT ID, Name FROM Unit ORDER BY Name", "Units")
        ' The units are bound before NewEquation, so its cboUnit.SelectedIndex = -1 applies to a
        ' filled combo.
        LoadEquations()
        NewEquation()
        _fbLoadingForm = False
    End Sub

    Private Sub BindList(ByVal list As ListControl, ByVal sql As String, ByVal table As String)
        ' Fill adds rows to an existing table, so without this clear a second load would show
        ' every row twice.
        If myDS.Tables(table) IsNot Nothing Then myDS.Tables(table).Clear()
        myDA = New OleDb.OleDbDataAdapter(sql, myConn)
        myDA.Fill(myDS, table)
        list.DisplayMember = "Name"
        list.ValueMember = "ID"
        list.DataSource = myDS.Tables(table)
    End Sub

    ''' <summary>
    ''' IsFindEquation is True only when at least one equation row was loaded.
    ''' </summary>
    Private Sub LoadEquations()
        BindList(lstEquation, "SELECT * FROM Equation ORDER BY Name", "Equations")
        IsFindEquation = myDS.Tables("Equations").Rows.Count > 0
        ' Binding can leave the first row selected, so the selection is cleared and no equation
        ' starts out chosen for editing.
        lstEquation.SelectedIndex = -1
    End Sub

    ''' <summary>Empties the fields for a new equation.</summary>
    Private Sub NewEquation()
        ActionFlag = "Add"
        txtEqName.Text = String.Empty
        txtEquation.Text = String.Empty
        txtDescription.Text = String.Empty
        cboUnit.SelectedIndex = -1
        _fbDataChanged = False
    End Sub

    ''' <summary>Adds a piece to the formula. A keypad digit or point joins the number before it.</summary>
    Private Sub AddToFormula(ByVal piece As String)
        txtEquation.Text &= piece
        txtEquation.SelectionStart = txtEquation.Text.Length
        _fbDataChanged = True
    End Sub

    ''' <summary>An operator is set apart by spaces; e and ( stand as they are.</summary>
    Private Sub AddOperand(ByVal operand As String)
        ' An operand that mOperand does not contain is dropped and nothing is added. For example,
        ' " + " is appended for "+", while "e" is appended bare.
        If mOperand.IndexOf(operand) < 0 Then Return
        If operand = "e" OrElse operand = "(" Then
            AddToFormula(operand)
        Else
            AddToFormula(" " & operand & " ")
        End If
    End Sub

    Private Sub btnDigit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDigit0.Click, btnDigit1.Click, btnDigit2.Click, btnDigit3.Click, btnDigit4.Click, btnDigit5.Click, btnDigit6.Click, btnDigit7.Click, btnDigit8.Click, btnDigit9.Click
        ' The digit is taken from the button's name: btnDigit7 gives "7".
        AddToFormula(CType(sender, Button).Name.Substring("btnDigit".Length))
    End Sub

    ''' <summary>One decimal character a number: a point after a number that has one is ignored.</summary>
    Private Sub btnPoint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPoint.Click
        ' Scans back over the trailing run of digits and decimal characters. With "3 + 12.5", the
        ' scan meets the decimal character and returns. With "3 + 12", it stops at the space and
        ' the point is added.
        Dim i As Integer = txtEquation.Text.Length - 1
        While i >= 0 AndAlso (Char.IsDigit(txtEquation.Text(i)) OrElse txtEquation.Text(i) = mDecValue)
            If txtEquation.Text(i) = mDecValue Then Return
            i -= 1
        End While
        AddToFormula(mDecValue)
    End Sub

    Private Sub btnPlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlus.Click
        AddOperand("+")
    End Sub

    Private Sub btnMinus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMinus.Click
        AddOperand("-")
    End Sub

    Private Sub btnMultiply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMultiply.Click
        AddOperand("*")
    End Sub

    Private Sub btnDivide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDivide.Click
        AddOperand("/")
    End Sub

    Private Sub btnPower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPower.Click
        AddOperand("^")
    End Sub

    Private Sub btnE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnE.Click
        AddOperand("e")
    End Sub

    Private Sub btnOpenParenthesis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenParenthesis.Click
        AddOperand("(")
    End Sub

    Private Sub btnCloseParenthesis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseParenthesis.Click
        AddToFormula(")")
    End Sub

    Private Sub btnSquareRoot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSquareRoot.Click
        AddToFormula("sqrt(")
    End Sub

    ''' <summary>An ingredient stands in the formula as [I:id], a nutrient as [N:id].</summary>
    Private Sub AddName(ByVal list As ListBox, ByVal kind As String)
        If list.SelectedIndex < 0 Then Return
        ' For example, an ingredient with ID 5 is appended as "[I:5]".
        AddToFormula("[" & kind & ":" & CStr(list.SelectedValue) & "]")
    End Sub

    Private Sub btnAddIngredient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddIngredient.Click, lstIngredient.DoubleClick
        AddName(lstIngredient, "I")
    End Sub

    Private Sub btnAddNutrient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNutrient.Click, lstNutrient.DoubleClick
        AddName(lstNutrient, "N")
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        txtEquation.Text = String.Empty
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        lstEquation.SelectedIndex = -1
        NewEquation()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>Choosing an equation in the list shows it, to be changed and saved again.</summary>
    Private Sub lstEquation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstEquation.Click
        If lstEquation.SelectedIndex < 0 Then Return
        Dim row As DataRowView = CType(lstEquation.SelectedItem, DataRowView)
        ActionFlag = "Edit"
        txtEqName.Text = DBUtil.Null_String(row("Name"))
        txtEquation.Text = DBUtil.Null_String(row("Formula"))
        txtDescription.Text = DBUtil.Null_String(row("Description"))
        ' A null UnitID is read as -1.
        cboUnit.SelectedValue = DBUtil.Null_Integer(row("UnitID"), -1)
        ' The fields now hold the stored values, so no unsaved change is pending.
        _fbDataChanged = False
    End Sub

    Private Sub lstEquation_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstEquation.DoubleClick
        lstEquation_Click(sender, e)
        ' Double-clicking loads the equation and puts the caret in the formula box, ready to edit.
        txtEquation.Focus()
    End Sub

    ''' <summary>
    ''' Saves the equation once its formula evaluates (every name counting as 1); a formula that
    ''' does not, such as one with an unbalanced parenthesis, is refused with the reason.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If txtEqName.Text.Trim() = String.Empty Then
            MessageBox.Show(MyResMgr.GetString("MsgBlankData"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtEqName.Focus()
            Return
        End If
        Dim check As New Evaluator
        ' The check only tests syntax, so every [I:..] or [N:..] token resolves to 1. Only
        ' FormatException is caught below, and any other exception from Evaluate is not handled
        ' here.
        AddHandler check.ValueNeeded, Sub(name As String, ByRef value As Double) value = 1
        Try
            check.Evaluate(txtEquation.Text)
        Catch ex As FormatException
            MessageBox.Show(MyResMgr.GetString("MsgError") & ex.Message, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtEquation.Focus()
            Return
        End Try

        ' When no unit is chosen, 0 is stored as UnitID.
        Dim unitID As Integer = 0
        If cboUnit.SelectedIndex >= 0 Then unitID = CInt(cboUnit.SelectedValue)
        myComm = New OleDb.OleDbCommand()
        myComm.Connection = myConn
        If ActionFlag = "Edit" Then
            myComm.CommandText = "UPDATE Equation SET Name = ?, Formula = ?, UnitID = ?, Description = ? WHERE ID = ?"
        Else
            myComm.CommandText = "INSERT INTO Equation (Name, Formula, UnitID, Description, ID) VALUES (?, ?, ?, ?, ?)"
        End If
        ' OleDb parameters are bound by position to the ? marks, so they must be added in this
        ' order. ID comes last in both statements, which lets one parameter list serve both the
        ' update and the insert.
        myComm.Parameters.AddWithValue("Name", txtEqName.Text.Trim())
        myComm.Parameters.AddWithValue("Formula", txtEquation.Text)
        myComm.Parameters.AddWithValue("UnitID", unitID)
        myComm.Parameters.AddWithValue("Description", txtDescription.Text)
        If ActionFlag = "Edit" Then
            ' When editing, the key is the ID of the equation still selected in lstEquation.
            myComm.Parameters.AddWithValue("ID", CInt(lstEquation.SelectedValue))
        Else
            myComm.Parameters.AddWithValue("ID", CInt(AutoGenID("Equation")))
        End If
        Try
            myConn.Open()
            myComm.ExecuteNonQuery()
            MessageBox.Show(MyResMgr.GetString("MsgSaveSuccess"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show(MyResMgr.GetString("MsgSaveError") & ex.Message, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' On failure, the fields are kept and the list is not reloaded, so the user can
            ' correct the entry and save again.
            Return
        Finally
            ' The connection is closed on success and on failure alike.
            myConn.Close()
        End Try
        ' The list is reloaded so a new or renamed equation appears, and the form returns to "Add"
        ' mode.
        LoadEquations()
        NewEquation()
    End Sub

End Class
