' Drives the analysis screen. It binds the requirement list, builds an ingredient entry row whose
' picked item passes through the public Ingredient fields, and keeps three list views whose
' figures are worked out column by column. The calculations depend on one another in a fixed
' order: the as-fed quantities give the as-fed shares, the shares give the nutrient values, and
' those values, held in RequirementNutrientValue, give the results of the [N:id] equations. A
' saved formula is read back into the same lists through parameterised OleDb queries, and the
' report rows are written from whatever the lists show.
Imports System.Data.OleDb

''' <summary>
''' The analysis screen's own handlers and calculations: the ingredient entry row, the as-fed,
''' dry-matter, nutrient and equation figures, loading a saved formula and the report rows.
''' </summary>
Partial Public Class frmAnalysis

#Region "Ingredient being entered"
    ''' <summary>The ingredient in the entry row, set by FindIngName, GetIng2Control or frmIngredient's pick.</summary>
    Public IngredientID As String = String.Empty
    Public IngredientName As String = String.Empty
    Public IngredientMinLimit As String = String.Empty
    Public IngredientMaxLimit As String = String.Empty
    Public IngredientPrice As Single
    Public IngShadowPrice As String = String.Empty

    ''' <summary>The saved formula that OpenOldFormula opens; frmSelFormula sets it (0: none).</summary>
    Friend WriteOnly Property OpenFormulaID() As Integer
        Set(ByVal Value As Integer)
            ' Only a setter is offered, so callers can choose the formula to open but cannot read
            ' OpenID through this property.
            OpenID = Value
        End Set
    End Property
#End Region

#Region "Form"
    Private Sub frmAnalysis_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        da = New OleDbDataAdapter("SELECT * FROM Requirement ORDER BY Name", New OleDbConnection(strConn))
        ' The columns are created before the requirement binding below, because binding can raise
        ' SelectedIndexChanged, and that handler writes into these lists by sub-item index.
        AddColumns(lsvRawMaterial, 10)
        AddColumns(lsvRequirement, 9)
        AddColumns(lsvEquation, 6)
        ChangeListViewUI()

        ' The flag is held around the fill and the binding so that the SelectedIndexChanged events
        ' they raise do not mark the new screen as changed.
        _fmInitializing = True
        da.Fill(ds, "Requirement")
        cboRequirement.DisplayMember = "Name"
        cboRequirement.ValueMember = "ID"
        cboRequirement.DataSource = ds.Tables("Requirement")
        _fmInitializing = False
        NewAnalysis()
    End Sub

    ''' <summary>Column 0 holds the row's ID and stays hidden; the others get their captions from ChangeListViewUI.</summary>
    Private Shared Sub AddColumns(ByVal lsv As ListView, ByVal count As Integer)
        lsv.Columns.Clear()
        ' AddColumns always creates columns 0 to 2 and adds more only when count is above 3, so a
        ' count of 10 gives 3 fixed columns plus 7 numeric ones.
        lsv.Columns.Add("", 0, HorizontalAlignment.Left)
        lsv.Columns.Add("", 40, HorizontalAlignment.Right)
        lsv.Columns.Add("", 160, HorizontalAlignment.Left)
        For i As Integer = 3 To count - 1
            lsv.Columns.Add("", 80, HorizontalAlignment.Right)
        Next
        lsv.FullRowSelect = True
    End Sub

    Private Sub frmAnalysis_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        If TypeOf MdiParent Is frmMain Then SetMainFormToolbar(True)
    End Sub

    Private Sub frmAnalysis_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' The main toolbar is switched off only when this was the last analysis window open in the
        ' MDI parent.
        If Not TypeOf MdiParent Is frmMain Then Return
        For Each child As Form In MdiParent.MdiChildren
            If child IsNot Me AndAlso TypeOf child Is frmAnalysis Then Return
        Next
        SetMainFormToolbar(False)
    End Sub

    ''' <summary>A new requirement brings its nutrients and equations, and the figures follow.</summary>
    Private Sub cboRequirement_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRequirement.SelectedIndexChanged
        ' Ignores events raised before Load has created the adapter, and those raised during
        ' binding, when SelectedValue can still be the whole DataRowView and not an ID.
        If da Is Nothing OrElse cboRequirement.SelectedValue Is Nothing OrElse TypeOf cboRequirement.SelectedValue Is DataRowView Then Return
        lsvRequirement.Items.Clear()
        ShowReqNutrient()
        ShowEquation()
        ' The nutrients must be worked out before the equations, because [N:id] reads the values
        ' that CalculateNutrient stores in RequirementNutrientValue.
        CalculateNutrient()
        CalculateEquation()
        If Not _fmInitializing Then _fmDataChanged = True
    End Sub
#End Region

#Region "Entry row"
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        ' The public Ingredient fields are cleared first, so a code left over from an earlier
        ' entry cannot be shown by ShowIngredient.
        ClearData()
        ActionFlag = "Add"
        txtRMCode.Tag = AutoGenIngOrderID()
        CommandShow(False)
        CommandStatus(True)
        ControlStatus(True)
        ' The requirement and the ingredient list are locked while a row is being entered, so
        ' their handlers cannot recalculate under a half-entered row.
        cboRequirement.Enabled = False
        lsvRawMaterial.Enabled = False
        txtRMCode.Focus()
    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        If lsvRawMaterial.SelectedItems.Count = 0 Then Return
        GetIng2Control()
        ShowIngredient()
        EditData()
    End Sub

    ''' <summary>Opens the ingredient list; the picked ingredient comes back through IngredientID and the others.</summary>
    Private Sub cmdRMList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRMList.Click
        Dim fIngredient As New frmIngredient(1)
        fIngredient.ShowDialog(MdiParent)
        ShowIngredient()
        txtAmount.Focus()
    End Sub

    ''' <summary>Lets the user pick a customer from the Customer table.</summary>
    Private Sub cmdCustomerList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCustomerList.Click
        Dim customers As New DataSet
        Dim adapter As New OleDbDataAdapter("SELECT ID, Name FROM Customer ORDER BY Name", New OleDbConnection(strConn))
        adapter.Fill(customers, "Customer")
        Dim pop As New BeldaBex.frmLVpop
        Dim lsv As ListView = CType(pop.Controls("ListView1"), ListView)
        lsv.View = View.Details
        lsv.Columns.Add(AnaResMgr.GetString("ID"), 50, HorizontalAlignment.Left)
        lsv.Columns.Add(AnaResMgr.GetString("Name"), 240, HorizontalAlignment.Left)
        For Each row As DataRow In customers.Tables("Customer").Rows
            lsv.Items.Add(New ListViewItem(New String() {DBUtil.Null_String(row("ID")), DBUtil.Null_String(row("Name"))}))
        Next
        pop.StartPosition = FormStartPosition.CenterParent
        pop.ShowDialog(Me)
        ' An empty SelectedItem means the popup closed without a choice, and the customer box is
        ' left as it was.
        If pop.SelectedItem <> "" Then
            txtCustomer.Text = pop.SelectedItem
            FindCustomerName()
        End If
    End Sub

    ''' <summary>Shows the ingredient held in IngredientID and the others in the entry row.</summary>
    Private Sub ShowIngredient()
        ' With no ingredient held, for example after a cancelled pick, the entry row is left as
        ' typed.
        If IngredientID = String.Empty Then Return
        txtRMCode.Text = IngredientID
        lblIngName.Text = IngredientName
        txtPrice.Text = ReturnStringValue(IngredientPrice, GetType(Double), "#,##0.00", "")
    End Sub

    Private Sub ClearData()
        IngredientID = String.Empty
        IngredientName = String.Empty
        IngredientMinLimit = String.Empty
        IngredientMaxLimit = String.Empty
        IngredientPrice = 0
        IngShadowPrice = String.Empty
        txtRMCode.Text = String.Empty
        lblIngName.Text = String.Empty
        txtPrice.Text = String.Empty
        txtAmount.Text = String.Empty
    End Sub

    Private Sub txtRMCode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRMCode.GotFocus
        txtRMCode.SelectAll()
    End Sub

    Private Sub txtRMCode_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtRMCode.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                FindIngName()
                ShowIngredient()
            Case Keys.F5
                cmdRMList.PerformClick()
        End Select
    End Sub

    Private Sub txtRMCode_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtRMCode.KeyPress
        If Not ValidateNumeric(Asc(e.KeyChar)) Then e.Handled = True
    End Sub

    Private Sub txtAmount_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmount.GotFocus
        ' Refreshing here means an ingredient picked in frmIngredient appears as soon as the focus
        ' reaches the amount box.
        ShowIngredient()
        txtAmount.SelectAll()
    End Sub

    Private Sub txtAmount_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtAmount.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                cmdSave.PerformClick()
            Case Keys.Up
                txtPrice.Focus()
        End Select
    End Sub

    Private Sub txtAmount_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtAmount.KeyPress
        If Not ValidateNumeric(Asc(e.KeyChar), txtAmount.Text, False) Then e.Handled = True
    End Sub

    Private Sub txtPrice_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrice.GotFocus
        txtPrice.SelectAll()
    End Sub

    Private Sub txtPrice_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtPrice.KeyDown
        If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Down Then txtAmount.Focus()
    End Sub

    Private Sub txtPrice_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtPrice.KeyPress
        If Not ValidateNumeric(Asc(e.KeyChar), txtPrice.Text, False) Then e.Handled = True
    End Sub

    ''' <summary>A price typed over the ingredient's own is the one the formula uses.</summary>
    Private Sub txtPrice_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrice.LostFocus
        ' The value is shown again in #,##0.00 form, so 1234.5 appears as 1,234.50 in the user's
        ' number format.
        IngredientPrice = CSng(CheckTextValue(txtPrice.Text, GetType(Single), "0"))
        txtPrice.Text = ReturnStringValue(IngredientPrice, GetType(Double), "#,##0.00", "")
    End Sub

    Private Sub txtCustomer_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCustomer.GotFocus
        txtCustomer.SelectAll()
    End Sub

    Private Sub txtCustomer_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtCustomer.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                FindCustomerName()
            Case Keys.F5
                cmdCustomerList.PerformClick()
        End Select
    End Sub

    Private Sub txtFormulaName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFormulaName.GotFocus
        txtFormulaName.SelectAll()
    End Sub
#End Region

#Region "Ingredient list"
    Private Sub lsvRawMaterial_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lsvRawMaterial.Click
        If lsvRawMaterial.SelectedItems.Count > 0 Then GetIng2Control()
    End Sub

    Private Sub lsvRawMaterial_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lsvRawMaterial.DoubleClick
        cmdEdit.PerformClick()
    End Sub

    Private Sub lsvRawMaterial_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles lsvRawMaterial.KeyDown
        Select Case e.KeyCode
            Case Keys.Delete
                DelIngFromLsv()
            Case Keys.Enter
                cmdEdit.PerformClick()
        End Select
    End Sub

    Private Sub lsvRawMaterial_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lsvRawMaterial.SelectedIndexChanged
        cmdEdit.Enabled = lsvRawMaterial.SelectedItems.Count > 0
    End Sub
#End Region

#Region "Calculations"
    Private Shared Function CellValue(ByVal item As ListViewItem, ByVal column As Integer) As Double
        ' Cells hold formatted text such as "1,234.50" or an empty string, and this reads them
        ' back as numbers for the calculations.
        Return CDbl(CheckTextValue(item.SubItems(column).Text, GetType(Double), "0"))
    End Function

    ''' <summary>Each ingredient's share of the batch (as-fed %), the batch size and its average cost per unit.</summary>
    Private Sub CalculateQuantity()
        ' Example: 60 at a price of 2 and 40 at a price of 3 give a total of 100 and a cost of
        ' 240, so the shares are 60.00 and 40.00 and the average cost is 2.40.
        Dim total, cost As Double
        For Each item As ListViewItem In lsvRawMaterial.Items
            total += CellValue(item, 7)
            cost += CellValue(item, 7) * CellValue(item, 8)
        Next
        For Each item As ListViewItem In lsvRawMaterial.Items
            ' With a zero total the share cells are left blank, and the average cost shows 0.00,
            ' so nothing is divided by zero.
            If total = 0 Then
                item.SubItems(3).Text = String.Empty
            Else
                item.SubItems(3).Text = (CellValue(item, 7) * 100 / total).ToString("#,##0.00")
            End If
        Next
        lblSumAmount.Text = total.ToString("#,##0.00")
        If total = 0 Then
            lblPrice.Text = (0).ToString("#,##0.00")
        Else
            lblPrice.Text = (cost / total).ToString("#,##0.00")
        End If
    End Sub

    ''' <summary>Each ingredient's share of the batch's dry matter, from its moisture.</summary>
    Private Sub CalculateDryMatter()
        Dim db As New DBUtil
        Dim dry(lsvRawMaterial.Items.Count - 1) As Double
        Dim total As Double
        For i As Integer = 0 To lsvRawMaterial.Items.Count - 1
            Dim item As ListViewItem = lsvRawMaterial.Items(i)
            ' Each row makes its own lookup of the ingredient's moisture by the hidden ID in
            ' column 0, so this costs one query per ingredient.
            Dim moisture As Double = CDbl(CheckTextValue(db.DataLookUp("Ingredient", "Moisture", "ID = " & Val(item.SubItems(0).Text)), GetType(Double), "0"))
            ' Example: 60 at 10% moisture gives 54 and 40 at 20% gives 32; the total of 86 gives
            ' shares of 62.79 and 37.21.
            dry(i) = CellValue(item, 7) * (100 - moisture) / 100
            total += dry(i)
        Next
        For i As Integer = 0 To lsvRawMaterial.Items.Count - 1
            If total = 0 Then
                lsvRawMaterial.Items(i).SubItems(4).Text = String.Empty
            Else
                lsvRawMaterial.Items(i).SubItems(4).Text = (dry(i) * 100 / total).ToString("#,##0.00")
            End If
        Next
    End Sub

    ''' <summary>
    ''' Each requirement nutrient in the mix: the ingredients' nutrient values weighted by their
    ''' as-fed share, and how far that is from the minimum.
    ''' </summary>
    Private Sub CalculateNutrient()
        Dim db As New DBUtil
        For i As Integer = 0 To lsvRequirement.Items.Count - 1
            Dim nutrient As ListViewItem = lsvRequirement.Items(i)
            Dim value As Double = 0
            For Each ingredient As ListViewItem In lsvRawMaterial.Items
                ' One lookup for each ingredient and nutrient pair; a pair with no IngNut row
                ' counts as 0 and adds nothing.
                Dim nutValue As String = db.DataLookUp("IngNut", "NutValue", "(IngID = " & Val(ingredient.SubItems(0).Text) & ") AND (NutID = " & Val(nutrient.SubItems(0).Text) & ")")
                ' Column 3 must already hold the as-fed shares from CalculateQuantity. Example:
                ' 60% at 10 and 40% at 20 give 14, and a minimum of 12 shows a difference of 2.00.
                value += CellValue(ingredient, 3) / 100 * CDbl(CheckTextValue(nutValue, GetType(Double), "0"))
            Next
            If lsvRawMaterial.Items.Count = 0 Then
                nutrient.SubItems(6).Text = String.Empty
                nutrient.SubItems(7).Text = String.Empty
            Else
                nutrient.SubItems(6).Text = value.ToString("#,##0.00")
                nutrient.SubItems(7).Text = (value - CellValue(nutrient, 4)).ToString("#,##0.00")
            End If
            ' The stored values are updated only for the slots the array already has, and these
            ' are what [N:id] returns to the equations.
            If RequirementNutrientValue IsNot Nothing AndAlso i < RequirementNutrientValue.Length Then
                RequirementNutrientValue(i).ID = CInt(Val(nutrient.SubItems(0).Text))
                RequirementNutrientValue(i).Value = value
            End If
        Next
    End Sub

    ''' <summary>Evaluates each equation of the requirement over the mix.</summary>
    Private Sub CalculateEquation()
        ' A new Evaluator is made each time; because MuEvaluator is declared WithEvents, the
        ' Handles clause below is attached to the new instance when it is assigned.
        MuEvaluator = New Evaluator
        For Each item As ListViewItem In lsvEquation.Items
            Try
                ' The formula text is in column 0, which is hidden, and the result goes into
                ' column 3. A formula that fails shows its message after a '#', and the rest are
                ' still evaluated.
                item.SubItems(3).Text = MuEvaluator.Evaluate(item.SubItems(0).Text).ToString("#,##0.00")
            Catch ex As Exception
                item.SubItems(3).Text = "#" & ex.Message
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Gives the evaluator the value of a name: [I:id] is the ingredient's as-fed % in the mix,
    ''' [N:id] the nutrient's calculated value.
    ''' </summary>
    Private Sub MuEvaluator_ValueNeeded(ByVal Name As String, ByRef Value As Double) Handles MuEvaluator.ValueNeeded
        Dim parts() As String = Name.Split(":"c)
        If parts.Length <> 2 Then Return
        Select Case parts(0).Trim().ToUpperInvariant()
            Case "I"
                Value = 0
                For Each item As ListViewItem In lsvRawMaterial.Items
                    ' The IDs are compared as text, so "[I:007]" does not match an ingredient 7.
                    ' An ingredient that is not in the mix gives 0 instead of failing the formula.
                    If item.SubItems(0).Text = parts(1).Trim() Then Value = GetIngredientValue(parts(1).Trim(), "AsFed_Percent")
                Next
            Case "N"
                Value = 0
                If RequirementNutrientValue Is Nothing Then Return
                For Each nutrient As NutrientValue In RequirementNutrientValue
                    If nutrient.ID.ToString() = parts(1).Trim() Then Value = nutrient.Value
                Next
        End Select
    End Sub
#End Region

#Region "Saved formula"
    Private Function FillTable(ByVal sql As String, ByVal table As String, ByVal ID As Integer) As DataTable
        ' The table is cleared first because Fill adds rows to an existing table, and opening a
        ' second formula would otherwise mix in the first one's rows.
        If ds.Tables(table) IsNot Nothing Then ds.Tables(table).Clear()
        Dim adapter As New OleDbDataAdapter(sql, New OleDbConnection(strConn))
        ' OleDb binds parameters by position to the ? markers, so the parameter name is not used.
        adapter.SelectCommand.Parameters.AddWithValue("AnaID", ID)
        ' Fill opens and closes the connection itself.
        adapter.Fill(ds, table)
        Return ds.Tables(table)
    End Function

    ''' <summary>Shows the saved formula's head (names, customer, intake, requirement); False when it is not found.</summary>
    Private Function AddFormula2Control() As Boolean
        Dim head As DataTable = FillTable("SELECT * FROM Analysis WHERE ID = ?", "Formula", AnalyseID)
        If head.Rows.Count = 0 Then Return False
        Dim row As DataRow = head.Rows(0)
        txtFormulaName.Text = DBUtil.Null_String(row("FormulaName"))
        txtCustomer.Text = DBUtil.Null_String(row("CustomerName"))
        txtCustomer.Tag = DBUtil.Null_String(row("CustID"), "0")
        txtAnalyser.Text = DBUtil.Null_String(row("Analyser"))
        txtDescription.Text = DBUtil.Null_String(row("Description"))
        txtADFI.Text = DBUtil.Null_Double(row("ADFI"), 0).ToString("#,##0.00")
        ' Setting SelectedValue can raise SelectedIndexChanged, which reloads the requirement's
        ' nutrients and recalculates.
        cboRequirement.SelectedValue = DBUtil.Null_Integer(row("ReqID"), 0)
        ' Any earlier " - name" suffix is removed before the new one is added: "Analysis - Old"
        ' becomes "Analysis - New" and not "Analysis - Old - New".
        Me.Text = System.Text.RegularExpressions.Regex.Replace(Me.Text, " \- .*$", "") & " - " & txtFormulaName.Text
        Return True
    End Function

    ''' <summary>Puts the saved formula's nutrient rows (limits and results) in the requirement list.</summary>
    Private Function AddFormulaNutrient2ListView() As Boolean
        Dim nutrients As DataTable = FillTable("SELECT AnaNut.*, Nutrient.Name AS NutName, Unit.Name AS UnitName " & _
            "FROM (Unit INNER JOIN Nutrient ON Unit.ID = Nutrient.UnitID) INNER JOIN AnaNut ON Nutrient.ID = AnaNut.NutID " & _
            "WHERE AnaNut.AnaID = ? ORDER BY AnaNut.OrderID", "FormulaNut", AnalyseID)
        lsvRequirement.Items.Clear()
        RequirementNutrientCount = nutrients.Rows.Count
        ' When there are no rows this ReDim makes an empty array, and the function returns False.
        ReDim RequirementNutrientValue(RequirementNutrientCount - 1)
        For i As Integer = 0 To RequirementNutrientCount - 1
            Dim row As DataRow = nutrients.Rows(i)
            Dim item As New ListViewItem(New String() {DBUtil.Null_String(row("NutID")), DBUtil.Null_String(row("OrderID")), _
                DBUtil.Null_String(row("NutName")), DBUtil.Null_String(row("UnitName")), _
                ReturnStringValue(DBUtil.Null_Double(row("MinNut"), -1), GetType(Double), "#,##0.00", ""), _
                ReturnStringValue(DBUtil.Null_Double(row("MaxNut"), -1), GetType(Double), "#,##0.00", ""), _
                String.Empty, String.Empty, String.Empty})
            lsvRequirement.Items.Add(item)
            item.Checked = True
            RequirementNutrientValue(i).ID = DBUtil.Null_Integer(row("NutID"), -1)
            ' The saved calculated value fills the slot at once, so [N:id] equations have values
            ' before anything is recalculated.
            RequirementNutrientValue(i).Value = DBUtil.Null_Double(row("CalNut"), 0)
        Next
        Return RequirementNutrientCount > 0
    End Function

    ''' <summary>Puts the saved formula's ingredient rows in the ingredient list.</summary>
    Private Sub AddFormulaIngredient2ListView()
        Dim ingredients As DataTable = FillTable("SELECT * FROM AnaIng WHERE AnaID = ? ORDER BY OrderID", "FormulaIng", AnalyseID)
        lsvRawMaterial.Items.Clear()
        For Each row As DataRow In ingredients.Rows
            ' Columns 3 and 4 stay blank here; CalculateQuantity and CalculateDryMatter fill them
            ' from the quantity in column 7.
            lsvRawMaterial.Items.Add(New ListViewItem(New String() {DBUtil.Null_String(row("IngID")), DBUtil.Null_String(row("OrderID")), _
                DBUtil.Null_String(row("IngName")), String.Empty, String.Empty, _
                ReturnStringValue(DBUtil.Null_Double(row("Min_Limit"), -1), GetType(Double), "#,##0.00", ""), _
                ReturnStringValue(DBUtil.Null_Double(row("Max_Limit"), -1), GetType(Double), "#,##0.00", ""), _
                ReturnStringValue(DBUtil.Null_Double(row("AsFed_Quantity"), -1), GetType(Double), "#,##0.00", ""), _
                ReturnStringValue(DBUtil.Null_Double(row("IngPrice"), -1), GetType(Double), "#,##0.00", ""), String.Empty}))
        Next
        ' IngredientCount goes into the report head as TotalIng.
        IngredientCount = ingredients.Rows.Count
    End Sub
#End Region

#Region "Report rows"
    Private Sub ExecuteReportSql(ByVal sql As String, ByVal ParamArray values() As Object)
        Dim cnn As New OleDbConnection(strConn)
        Dim cmd As New OleDbCommand(sql, cnn)
        For Each value As Object In values
            ' The values are bound in the order given, so they must follow the order of the ?
            ' markers in sql.
            cmd.Parameters.AddWithValue("?", value)
        Next
        cnn.Open()
        Try
            cmd.ExecuteNonQuery()
        Finally
            ' The connection is closed even when the insert fails, and the exception still goes to
            ' the caller.
            cnn.Close()
        End Try
    End Sub

    ''' <summary>Writes the formula on screen into RptFormulaHead for the report.</summary>
    Private Sub SaveRptHeader()
        ' The eleven values follow the column list one for one. The batch size and the average
        ' cost are read back from the formatted labels that CalculateQuantity filled.
        ExecuteReportSql("INSERT INTO RptFormulaHead (AnalyseID, FormulaName, CustomerName, Analyser, ADFI, RequirementName, " & _
            "BatchSize, AveCost, TotalIng, CreatedOn, Description) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", _
            AnalyseID, txtFormulaName.Text, txtCustomer.Text, txtAnalyser.Text, _
            CSng(CheckTextValue(txtADFI.Text, GetType(Single), "0")), cboRequirement.Text, _
            CSng(CheckTextValue(lblSumAmount.Text, GetType(Single), "0")), CSng(CheckTextValue(lblPrice.Text, GetType(Single), "0")), _
            IngredientCount, Now, txtDescription.Text)
    End Sub

    ''' <summary>
    ''' Writes the formula's rows into RptFormulaDetails: row i holds ingredient i beside
    ''' requirement nutrient i, as modReport does for a saved formula.
    ''' </summary>
    Private Sub SaveRptDetails()
        ' Example: 3 ingredients and 5 nutrients give 5 rows. Rows 4 and 5 have an empty
        ' ingredient name and zero ingredient figures, because the defaults are used.
        Dim rows As Integer = Math.Max(lsvRawMaterial.Items.Count, lsvRequirement.Items.Count)
        For i As Integer = 0 To rows - 1
            Dim ingName As String = String.Empty, nutName As String = String.Empty
            Dim ing(6) As Double, nut(3) As Double
            If i < lsvRawMaterial.Items.Count Then
                Dim item As ListViewItem = lsvRawMaterial.Items(i)
                ingName = item.SubItems(2).Text
                ' The order is price, quantity, as-fed %, DM %, minimum and maximum, which is the
                ' order of the ingredient columns in the INSERT below.
                ing = New Double() {CellValue(item, 8), CellValue(item, 7), CellValue(item, 3), CellValue(item, 4), CellValue(item, 5), CellValue(item, 6)}
            End If
            If i < lsvRequirement.Items.Count Then
                Dim item As ListViewItem = lsvRequirement.Items(i)
                ' The unit is added in parentheses, so a nutrient Protein with unit % is written
                ' as "Protein(%)".
                nutName = item.SubItems(2).Text & "(" & item.SubItems(3).Text & ")"
                nut = New Double() {CellValue(item, 4), CellValue(item, 5), CellValue(item, 6), CellValue(item, 7)}
            End If
            ' One insert, and one connection, per row. OrderID counts from 1, so the rows print in
            ' list order.
            ExecuteReportSql("INSERT INTO RptFormulaDetails (OrderID, AnalyseID, IngName, IngPrice, AsFed_Quantity, AsFed_Percent, " & _
                "DM_Percent, Min_Limit, Max_Limit, NutName, MinNut, MaxNut, NutCalc, NutDiff) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", _
                i + 1, AnalyseID, ingName, ing(0), ing(1), ing(2), ing(3), ing(4), ing(5), nutName, nut(0), nut(1), nut(2), nut(3))
        Next
    End Sub
#End Region

End Class
