' Backs the feed-formula analysis form: it looks up customers and ingredients by typed ID, loads
' the requirement's nutrient and equation lists, and manages adding, editing and cancelling
' ingredient rows in lsvRawMaterial. Ingredient lookups fill the shared Ingredient* fields, and
' AddIng2Lsv or CancelAddEdit then copy those fields into a ten-column list row. After the
' ingredient list changes, the Calculate* routines run in a fixed order: quantity, dry matter,
' nutrient, then equation. ActionFlag ("Add", "Edit" or empty) together with CommandShow,
' CommandStatus and ControlStatus switches the form between browse mode and entry mode.
Imports System
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.DBNull
Imports System.Text.RegularExpressions
Imports QualaDex.DBUtil

Partial Public Class frmAnalysis
    Inherits System.Windows.Forms.Form


    'Ingredient Nutrient

    'form variable


#Region "Local procedure"


    ''' <summary>
    ''' Runs when txtCustomer loses focus. A numeric ID is swapped for the customer's name, and the
    ''' ID is kept in txtCustomer.Tag. If no row matches, Read returns False and reading dr("ID")
    ''' throws, so the Catch block shows the not-found message and reselects the text.
    ''' </summary>
    Private Sub FindCustomerName()

        Dim cnn As New OleDbConnection
        Dim strSQL As String = String.Empty
        Dim cmd As New OleDbCommand
        Dim dr As OleDbDataReader
        Dim Index As Integer = 0

        ' An empty box or non-numeric text leaves the box as it is, with no query and no message.
        If txtCustomer.Text = String.Empty Then Exit Sub
        If Not ValidateNumeric(txtCustomer.Text) Then Exit Sub

        strSQL = "SELECT ID, Name FROM Customer " & _
                 " WHERE (ID = ?)"
        With cnn
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strConn
            .Open()
        End With
        Try
            With cmd
                .CommandType = 1
                .CommandText = strSQL
                .Connection = cnn
                .Parameters.AddWithValue("@ID", Val(txtCustomer.Text))
                dr = .ExecuteReader()
                dr.Read()
                txtCustomer.Tag = Null_String(dr("ID"), "")
                txtCustomer.Text = Null_String(dr("Name"), "")
                txtRMCode.Focus()
            End With
        Catch
            MessageBox.Show(AnaResMgr.GetString("MsgFarmID"), AnaResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtCustomer.Focus()
            txtCustomer.SelectAll()
        End Try
        dr.Close()
        cnn.Close()

    End Sub
    ''' <summary>
    ''' Loads the ingredient whose ID is typed in txtRMCode into the form-level Ingredient* fields,
    ''' which AddIng2Lsv reads later. If no row matches, the first dr(...) read throws before any
    ''' field is assigned, so the fields keep the previous ingredient's values.
    ''' </summary>
    Private Sub FindIngName()

        Dim cnn As New OleDbConnection
        Dim strSQL As String = String.Empty
        Dim cmd As New OleDbCommand
        Dim dr As OleDbDataReader
        Dim Index As Integer = 0

        If txtRMCode.Text = String.Empty Then Exit Sub

        strSQL = "SELECT * FROM Ingredient WHERE ID = ?"
        With cnn
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strConn
            .Open()
        End With
        Try
            With cmd
                .CommandType = 1
                .CommandText = strSQL
                .Connection = cnn
                .Parameters.AddWithValue("@ID", Val(txtRMCode.Text))
                dr = .ExecuteReader()
                dr.Read()
                IngredientID = Null_String(dr("ID"), "")
                IngredientName = Null_String(dr("Name"), "")
                ' A null price is stored as -1 rather than 0.
                IngredientPrice = Null_Single(dr("Price"), -1)
                IngredientMinLimit = Null_String(dr("MinLimit"), "")
                IngredientMaxLimit = Null_String(dr("MaxLimit"), "")
                txtAmount.Focus()
            End With
        Catch
            MessageBox.Show(AnaResMgr.GetString("MsgIngID"), AnaResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtRMCode.Focus()
            txtRMCode.SelectAll()
        End Try
        dr.Close()
        cnn.Close()

    End Sub
    ''' <summary>
    ''' Fills lsvRequirement with the nutrients of the selected requirement in OrderID order. It
    ''' also sizes RequirementNutrientValue so there is one slot per nutrient, holding its ID and a
    ''' value that starts at zero.
    ''' </summary>
    Private Sub ShowReqNutrient()

        Dim WhereCon As String
        Dim NewItem As ListViewItem
        Dim ReqValue, MaxValue, AnaValue As Single

        Cursor.Current = Cursors.WaitCursor

        WhereCon = "SELECT Nutrient.ID, Nutrient.Name AS [Nutrient Name], Unit.Name AS [Unit Name], ReqNut.OrderID," & _
                   " ReqNut.Ana_Value As [Analysis Value], ReqNut.Min_Value As [Minimum Value], ReqNut.Max_Value As [Maximum Value] " & _
                   " FROM Unit INNER JOIN (Nutrient INNER JOIN (Requirement INNER JOIN ReqNut ON Requirement.ID = ReqNut.ReqID) ON Nutrient.ID = ReqNut.NutID) ON Unit.ID = Nutrient.UnitID" & _
                   " WHERE ((Requirement.ID) = " & cboRequirement.SelectedValue & ")" & _
                   " ORDER BY ReqNut.OrderID"

        ' ds.Tables("AnimReqNut") is cleared only after an earlier load succeeded; without this,
        ' Fill would append the new requirement's rows to the old ones.
        If IsFindReqNutrient Then
            ds.Tables("AnimReqNut").Clear()
        End If

        da.SelectCommand.CommandText = WhereCon
        da.Fill(ds, "AnimReqNut")
        RequirementNutrientCount = ds.Tables("AnimReqNut").Rows.Count
        ' When the count is 0 this becomes ReDim (-1), which gives an empty array.
        ReDim RequirementNutrientValue(RequirementNutrientCount - 1)

        If RequirementNutrientCount <> 0 Then
            AnaValue = 0
            IsFindReqNutrient = True

            Dim SubItemList() As String

            For I As Integer = 0 To RequirementNutrientCount - 1
                ' A null minimum or maximum becomes -1 before it is formatted into columns 4 and
                ' 5.
                ReqValue = Null_Single(ds.Tables("AnimReqNut").Rows(I).Item("Minimum Value"), -1)
                MaxValue = Null_Single(ds.Tables("AnimReqNut").Rows(I).Item("Maximum Value"), -1)
                ' Nine columns: ID, OrderID, name, unit, minimum, maximum, and three blank columns
                ' left for values filled in elsewhere.
                SubItemList = New String(8) {}
                SubItemList(0) = Null_String(ds.Tables("AnimReqNut").Rows(I).Item("ID"), "")
                SubItemList(1) = Null_String(ds.Tables("AnimReqNut").Rows(I).Item("OrderID"), "")
                SubItemList(2) = Null_String(ds.Tables("AnimReqNut").Rows(I).Item("Nutrient Name"), "")
                SubItemList(3) = Null_String(ds.Tables("AnimReqNut").Rows(I).Item("Unit Name"), "")
                SubItemList(4) = ReturnStringValue(ReqValue, GetType(Double), "#,##0.00", "")
                SubItemList(5) = ReturnStringValue(MaxValue, GetType(Double), "#,##0.00", "")
                SubItemList(6) = String.Empty
                SubItemList(7) = String.Empty
                SubItemList(8) = String.Empty
                NewItem = New ListViewItem(SubItemList)
                lsvRequirement.Items.Add(NewItem)
                lsvRequirement.Items(I).Checked = True
                RequirementNutrientValue(I).ID = Null_Integer(ds.Tables("AnimReqNut").Rows(I).Item("ID"), -1)
                RequirementNutrientValue(I).Value = AnaValue
            Next I

        Else
            IsFindReqNutrient = False
            lsvRequirement.Items.Clear()
        End If

        Cursor.Current = Cursors.Default

    End Sub
    ''' <summary>
    ''' Loads the equations linked to the selected requirement into lsvEquation, sorted by name.
    ''' Column 0 holds the formula, column 1 a one-based row number, column 2 the name and column 4
    ''' the default value; columns 3 and 5 are left blank.
    ''' </summary>
    Private Sub ShowEquation()

        Dim WhereCon As String
        Dim NewEquation As ListViewItem

        Cursor.Current = Cursors.WaitCursor

        WhereCon = "SELECT Equation.Name AS [Name], Equation.Formula AS [Formula], RequirementEquation.DefaultValue AS [DefaultValue]" & _
                   " FROM Requirement INNER JOIN (Equation INNER JOIN RequirementEquation ON Equation.ID = RequirementEquation.EqID) ON Requirement.ID = RequirementEquation.ReqID" & _
                   " WHERE ((RequirementEquation.ReqID) = " & CLng(cboRequirement.SelectedValue) & ")" & _
                   " ORDER BY Equation.Name"

        ' The table and the list are cleared together so that the rows and the list items stay in
        ' step for CalculateEquation.
        If IsFindEquation Then
            ds.Tables("Equations").Clear()
            lsvEquation.Items.Clear()
        End If

        da.SelectCommand.CommandText = WhereCon

        da.Fill(ds, "Equations")

        Dim intCount As Integer = ds.Tables("Equations").Rows.Count
        If intCount <> 0 Then
            IsFindEquation = True
            For intCnt As Integer = 0 To intCount - 1
                Dim subKey1(5) As String
                subKey1(0) = Null_String(ds.Tables("Equations").Rows(intCnt).Item("Formula"), "")
                subKey1(1) = intCnt + 1
                subKey1(2) = Null_String(ds.Tables("Equations").Rows(intCnt).Item("Name"), "")
                subKey1(3) = String.Empty
                subKey1(4) = Null_String(ds.Tables("Equations").Rows(intCnt).Item("DefaultValue"), "")
                subKey1(5) = String.Empty
                NewEquation = New ListViewItem(subKey1)
                lsvEquation.Items.Add(NewEquation)
            Next intCnt
        Else
            IsFindEquation = False
            lsvEquation.Items.Clear()
        End If

        Cursor.Current = Cursors.Default

    End Sub
    ''' <summary>
    ''' Works out the next ingredient order number for the current analysis from the highest OrderID
    ''' saved in AnaIng. For example, with IngredientCount 2 and a stored maximum of 5, the count
    ''' becomes 6; with IngredientCount 5 and a maximum of 5, it also becomes 6. The result is
    ''' written back into IngredientCount as well as returned.
    ''' </summary>
    Private Function AutoGenIngOrderID() As Integer

        Dim cnn As OleDbConnection
        Dim strSQL As String = String.Empty
        Dim cmd As OleDbCommand
        Dim dr As OleDbDataReader
        Dim intOrderID As Integer = 0

        cnn = New OleDbConnection
        cmd = New OleDbCommand
        'gets order ID of ingredients in analysis for checking against ingredient count
        strSQL = "SELECT TOP 1 OrderID FROM AnaIng WHERE (AnaID = " & AnalyseID & ") ORDER BY OrderID DESC"
        With cnn
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strConn
            .Open()
        End With
        Try
            With cmd
                .CommandType = 1
                .CommandText = strSQL
                .Connection = cnn
                dr = .ExecuteReader
                dr.Read()
                ' A null OrderID reads as -1, so any count of zero or more takes the increment
                ' branch.
                intOrderID = Null_Integer(dr("OrderID"), -1)
                'check ingredient count against the last ingredient order ID
                If IngredientCount < intOrderID Then
                    'if ingredient count less than order ID, ingredient count is set to value of intOrderID + 1
                    IngredientCount = intOrderID + 1
                ElseIf IngredientCount >= intOrderID Then
                    'if ingredient count reaches the order ID, ingredient count increases by 1
                    IngredientCount += 1
                End If
            End With
        Catch
            'if unsuccessful in retrieving ingredient record such as during initial creation, ingredient count increases by 1
            IngredientCount += 1
        End Try
        dr.Close()
        cnn.Close()
        Return IngredientCount

    End Function
    ''' <summary>
    ''' Runs when Save is clicked: it checks the entry, rejects an ingredient already in the list,
    ''' then adds a ten-column row and recalculates. It also returns the form to browse mode and
    ''' marks the data as changed.
    ''' </summary>
    Private Sub AddIng2Lsv()

        Dim IngValue As String
        Dim NewIngredient As ListViewItem
        Dim Index As Integer = 0
        Dim DB As DBUtil
        Dim strNewIng As String = String.Empty
        Dim ListSorter As cListViewSorter

        If txtRMCode.Text = String.Empty OrElse lblIngName.Text = String.Empty Then
            MessageBox.Show(AnaResMgr.GetString("MsgIngIDError"), AnaResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtRMCode.Focus()
            Exit Sub
        End If

        'Check duplicated raw material before adding to list
        For Index = 0 To lsvRawMaterial.Items.Count - 1
            ' Column 0 holds IngredientID from FindIngName, so the duplicate check compares the
            ' typed code with the stored IDs.
            strNewIng = lsvRawMaterial.Items(Index).SubItems(0).Text
            If txtRMCode.Text = strNewIng Then
                MessageBox.Show(AnaResMgr.GetString("MsgRedundantIng"), AnaResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
                ClearData()
                txtRMCode.Focus()
                Exit Sub
            End If
        Next

        ListSorter = New cListViewSorter(1, cListViewSorter.EnumSortOrder.Ascending)
        DB = New DBUtil
        IngValue = ReturnStringValue(txtAmount.Text, GetType(String), "#,##0.00", "")
        ' The limits are read again from the Ingredient table by IngredientID and formatted as
        ' "#,##0.00", replacing the values FindIngName loaded.
        IngredientMinLimit = ReturnStringValue(DB.DataLookUp("Ingredient", "MinLimit", "ID = " & IngredientID), GetType(String), "#,##0.00", "")
        IngredientMaxLimit = ReturnStringValue(DB.DataLookUp("Ingredient", "MaxLimit", "ID = " & IngredientID), GetType(String), "#,##0.00", "")

        Dim SubItemList(9) As String
        SubItemList(0) = IngredientID
        SubItemList(1) = txtRMCode.Tag
        SubItemList(2) = IngredientName
        SubItemList(3) = String.Empty
        SubItemList(4) = String.Empty
        SubItemList(5) = IngredientMinLimit
        SubItemList(6) = IngredientMaxLimit
        SubItemList(7) = IngValue
        ' Column 8 is the price; it is -1 when the database price is null. Column 9 is taken from
        ' lblIngName.Tag.
        SubItemList(8) = IngredientPrice 'cost
        SubItemList(9) = lblIngName.Tag
        NewIngredient = New ListViewItem(SubItemList)
        With lsvRawMaterial
            .Items.Add(NewIngredient)
            ' Sorts the rows ascending on column 1, which holds txtRMCode.Tag.
            .ListViewItemSorter = ListSorter
            .Refresh()
        End With

        ' Order matters: each later calculation builds on the ingredient quantities, and equations
        ' come last.
        CalculateQuantity()
        CalculateDryMatter()
        CalculateNutrient()
        CalculateEquation()
        ClearData()

        ControlStatus(False)
        CommandShow(True)
        CommandStatus(True)
        cmdEdit.Enabled = False
        lsvRawMaterial.Enabled = True
        ActionFlag = String.Empty
        cboRequirement.Enabled = True
        _fmDataChanged = True

    End Sub
    ''' <summary>
    ''' True shows Add and Edit for browsing; False shows Save and Cancel for entry.
    ''' </summary>
    Private Sub CommandShow(ByVal blnStatus As Boolean)

        cmdAdd.Visible = blnStatus
        cmdEdit.Visible = blnStatus
        cmdSave.Visible = Not blnStatus
        cmdCancel.Visible = Not blnStatus

    End Sub
    ''' <summary>
    ''' Enables or disables all four command buttons together; callers switch Edit back off on their
    ''' own when no row is selected.
    ''' </summary>
    Private Sub CommandStatus(ByVal blnStatus As Boolean)

        cmdAdd.Enabled = blnStatus
        cmdEdit.Enabled = blnStatus
        cmdSave.Enabled = blnStatus
        cmdCancel.Enabled = blnStatus

    End Sub
    Private Sub ControlStatus(ByVal blnStatus As Boolean)

        txtRMCode.Enabled = blnStatus
        cmdRMList.Enabled = blnStatus
        txtPrice.Enabled = blnStatus
        txtAmount.Enabled = blnStatus

    End Sub
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click

        AddIng2Lsv()

    End Sub
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        CancelAddEdit()

    End Sub
    ''' <summary>
    ''' Leaves entry mode. In Edit mode, EditData had already removed the row, so it is added back
    ''' from the Ingredient* fields and IngShadowPrice, using whatever amount is now in txtAmount.
    ''' Only quantity and dry matter are then recalculated.
    ''' </summary>
    Private Sub CancelAddEdit()
        If ActionFlag = "Edit" Then
            Dim IngValue As String
            Dim NewIngredient As ListViewItem
            Dim DB As DBUtil
            Dim ListSorter As cListViewSorter

            ListSorter = New cListViewSorter(1, cListViewSorter.EnumSortOrder.Ascending)

            DB = New DBUtil
            IngValue = ReturnStringValue(txtAmount.Text, GetType(Double), "#,##0.00", "")

            Dim SubItemList(9) As String
            SubItemList(0) = IngredientID
            SubItemList(1) = txtRMCode.Tag
            SubItemList(2) = IngredientName
            SubItemList(3) = String.Empty
            SubItemList(4) = String.Empty
            SubItemList(5) = ReturnStringValue(IngredientMinLimit, GetType(Double), "#,##0.00", "")
            SubItemList(6) = ReturnStringValue(IngredientMaxLimit, GetType(Double), "#,##0.00", "")
            SubItemList(7) = IngValue
            SubItemList(8) = ReturnStringValue(IngredientPrice, GetType(Double), "#,##0.00", "")
            SubItemList(9) = ReturnStringValue(IngShadowPrice, GetType(Double), "#,##0.00", "")
            NewIngredient = New ListViewItem(SubItemList)
            With lsvRawMaterial
                .Items.Add(NewIngredient)
                .ListViewItemSorter = ListSorter
                .Refresh()
            End With

            CalculateQuantity()
            CalculateDryMatter()

        ElseIf ActionFlag = "Add" Then
            ' Gives back the order number counted for the abandoned addition.
            IngredientCount -= 1

        End If

        CommandShow(True)
        ControlStatus(False)
        cmdEdit.Enabled = False
        ClearData()

        lsvRawMaterial.Enabled = True
        ActionFlag = String.Empty
        cboRequirement.Enabled = True

    End Sub
    ''' <summary>
    ''' Puts the selected ingredient row into edit mode by removing it from the list. This way
    ''' AddIng2Lsv's duplicate check does not reject the row when Save adds it back, and
    ''' CancelAddEdit can restore it. A row must be selected, or SelectedItems(0) throws. txtRMCode
    ''' stays disabled so only the amount can change.
    ''' </summary>
    Private Sub EditData()

        CommandShow(False)
        ControlStatus(True)
        ActionFlag = "Edit"
        cboRequirement.Enabled = False
        lsvRawMaterial.SelectedItems(0).Remove()
        lsvRawMaterial.Enabled = False
        txtRMCode.Enabled = False
        txtAmount.Focus()
        txtAmount.SelectAll()

    End Sub
    ''' <summary>
    ''' Looks up the ingredient as soon as the user leaves the code box.
    ''' </summary>
    Private Sub txtRMCode_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRMCode.LostFocus

        FindIngName()

    End Sub
    Private Sub txtCustomer_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCustomer.LostFocus

        FindCustomerName()

    End Sub
#End Region


#Region "MenuItem Events"
    ''' <summary>
    ''' Each menu handler hands off to the matching form-level routine.
    ''' </summary>
    Private Sub mnuFileClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileClose.Click

        Close()

    End Sub
    Private Sub mnuAnalyse_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAnalyse_New.Click

        NewAnalysis()

    End Sub
    Private Sub mnuAnalyse_Open_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuAnalyse_Open.Click

        OpenFormula()

    End Sub
    Private Sub mnuAnalyse_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAnalyse_Save.Click

        SaveAnalysed()

    End Sub
    Private Sub mnuAnalyse_SaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAnalyse_SaveAs.Click

        SaveAs()

    End Sub

#End Region

#Region "Public method"
    ''' <summary>
    ''' Resets the form to an empty formula with a new analysis ID. First the user is offered a
    ''' chance to save pending changes: Yes saves, No discards them, and Cancel stops without
    ''' resetting anything.
    ''' </summary>
    Public Sub NewAnalysis()
        Dim intSaveValue As Integer

        Cursor.Current = Cursors.WaitCursor

        'Check data changed
        intSaveValue = modKeepChanged.KeepChangedData(Me, _fmDataChanged, Nothing)

        Select Case intSaveValue
            Case QualaDex.modKeepChanged.SaveValue.Yes
                'Data has been changed, press design as yes 
                SaveAnalysed()
            Case QualaDex.modKeepChanged.SaveValue.No
                'Data has been changed, press design as No 
            Case QualaDex.modKeepChanged.SaveValue.Cancel
                'Data has been changed, press design as Cancel
                Exit Sub
        End Select
        ' _fmInitializing stays True during the reset. _fmDataChanged is cleared at the end, so
        ' clearing the controls does not count as an unsaved change.
        _fmInitializing = True

        lsvRawMaterial.Items.Clear()
        ClearData()
        IngredientCount = 0
        txtCustomer.Text = String.Empty
        txtFormulaName.Text = String.Empty
        txtAnalyser.Text = String.Empty

        CommandStatus(True)
        CommandShow(True)
        cmdEdit.Enabled = False
        ControlStatus(False)
        AnalyseID = AutoGenID("Analysis")

        ' Selects the first requirement in the list.
        cboRequirement.SelectedIndex = 0
        NewFormula = True

        ' Strips any " - ..." suffix from the caption before adding the new one; for example,
        ' "Analysis - New Formula" becomes "Analysis", so suffixes never pile up.
        Me.Text = Regex.Replace(Me.Text, " \- .*$", "")
        ' Change form caption
        If PreferredUICulture = "th" Then
            Me.Text += " - สูตรอาหารใหม่"
        Else
            Me.Text += " - New Formula"
        End If

        txtAnalyser.Focus()

        _fmInitializing = False
        _fmDataChanged = False

        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Loads the analysis identified by OpenID. The result is True whenever OpenID is greater than
    ''' 0, even if a loading step fails. Ingredients, equations and the calculations run only after
    ''' both AddFormula2Control and AddFormulaNutrient2ListView succeed, and ShowEquation fills the
    ''' equation list before CalculateEquation uses it.
    ''' </summary>
    Public Function OpenOldFormula() As Boolean

        Cursor.Current = Cursors.WaitCursor
        Dim blnResult As Boolean = False

        If OpenID > 0 Then
            NewFormula = False
            AnalyseID = OpenID
            blnResult = True
            If AddFormula2Control() AndAlso AddFormulaNutrient2ListView() Then
                AddFormulaIngredient2ListView()
                ShowEquation()
                CalculateQuantity()
                CalculateDryMatter()
                CalculateNutrient()
                CalculateEquation()
            End If
        End If

        Cursor.Current = Cursors.Default

        Return blnResult
    End Function
#End Region


End Class
