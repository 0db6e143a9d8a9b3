' Drives the ingredient maintenance form: it loads ingredient rows from an OleDb database into a
' list box, fills the detail controls and nutrient list view for the chosen ingredient, and
' switches buttons and controls between browsing, adding and editing. Shared fields carry state
' between handlers: ActionFlag marks ingredient Add/Edit, ActionFlag_IN marks nutrient Add/Edit,
' the IsFind* flags record which IngDS tables already hold rows so later fills clear them first,
' and InitOption switches between the maintenance buttons and a select mode. IngConnect, IngDA and
' IngDS are reused by the list and combo loaders, while PutData2Control and FindNutrientName open
' their own connections. Nutrient rows in lsvIngNutrient have five sub-items, and FormatListView,
' GetNutrient2Control and CancelAddEditNutrient all rely on that order.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports System.Data.OleDb
Partial Public Class frmIngredient
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Loads one Ingredient row by ID into the detail controls and shows its nutrients, leaving the
	''' form in browse state. Controls are disabled and cleared before the query, so a failed lookup
	''' leaves empty fields rather than values from the previous ingredient.
	''' </summary>
	Private Sub PutData2Control(ByVal Criteria As String)
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim objConnect As New OleDbConnection
        Dim objCommand As New OleDbCommand
        Dim objReader As OleDbDataReader ' Khai bao doi tuong OleDbDataReader
        Dim ListCount As Integer = 0

        ControlStatus(False)
        ClearData()
        ClearNutrientData()
        ' Edit and Duplicate become usable only once an ingredient is loaded; Bind2List disables
        ' them again when the list is rebuilt.
        btnEdit.Enabled = True
        btnDuplicate.Enabled = True


        lsvIngNutrient.Items.Clear() ' ล้างข้อมูลในรายการโภชนะ

        With objConnect ' เปิดการเชื่อมต่อ
            ' The connection is new here, so it is never open yet; it is opened before the Try, so
            ' a connection failure is not caught by the handler below.
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strConn
            .Open()
        End With
        ' Lay du lieu trong bang Ingredient

        Try
            With objCommand
                .Connection = objConnect
                .CommandType = CommandType.Text
                .CommandText = "SELECT * FROM Ingredient WHERE ID = [IngredientID]"
                ' OleDb binds parameters by position, so this single value fills the bracketed
                ' placeholder in the WHERE clause.
                .Parameters.Add("IngredientID", Criteria)
                objReader = .ExecuteReader
                ' The result of Read is not checked; if no row matches, the first Item access
                ' throws and the Catch block shows the error text.
                objReader.Read()
                lblIngredientID.Text = objReader.Item("ID")
                Me.txtIngName.Text = DBUtil.Null_String(objReader.Item("Name"), "")
                ' The combos hold the IDs as Integer, and Mono's ListControl matches SelectedValue
                ' by Equals, so the value must be an Integer too.
                Me.cboIngGroup.SelectedValue = DBUtil.Null_Integer(objReader.Item("IngGroupID"), -1)
                Me.cboUnit.SelectedValue = DBUtil.Null_Integer(objReader.Item("UnitID"), -1)
                ' Each numeric column falls back to -1 when null, and that value goes to
                ' ReturnStringValue with the display format and an empty last argument.
                Me.txtIngSize.Text = ReturnStringValue(DBUtil.Null_Integer(objReader.Item("PackSize"), -1), GetType(Integer), "#,##0", "")
                Me.txtIngPrice.Text = ReturnStringValue(DBUtil.Null_Double(objReader.Item("Price"), -1), GetType(Double), "#,##0.00", "")
                Me.txtIngLimitMax.Text = ReturnStringValue(DBUtil.Null_Double(objReader.Item("MaxLimit"), -1), GetType(Double), "#,##0.00", "")
                Me.txtIngLimitMin.Text = ReturnStringValue(DBUtil.Null_Double(objReader.Item("MinLimit"), -1), GetType(Double), "#,##0.00", "")
                Me.txtMoisture.Text = ReturnStringValue(DBUtil.Null_Double(objReader.Item("Moisture"), -1), GetType(Double), "#,##0.00", "")
                Me.txtQuantStart.Text = ReturnStringValue(DBUtil.Null_Double(objReader.Item("StartQuantity"), -1), GetType(Double), "#,##0.00", "")
                Me.txtNote.Text = DBUtil.Null_String(objReader.Item("Description"), "")
                ' ShowNutrient runs while the ingredient reader is still open on this connection.
                ShowNutrient() ' แสดงรายการรายละเอียดของโภชนะ
                ' An empty ActionFlag means neither Add nor Edit, which turns off the min/max
                ' checks in the Validating handlers.
                ActionFlag = String.Empty

            End With
        Catch ex As Exception
            MessageBox.Show(MyResMgr.GetString("MsgError") & ex.Message, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        ' The reader and connection are closed after the Try, whether or not loading succeeded.
        objReader.Close()
        objConnect.Close()
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Resets the ingredient detail controls and IngNutrientCount; it leaves the nutrient list view
    ''' alone, so callers clear lsvIngNutrient themselves when needed.
    ''' </summary>
    Private Sub ClearData()
        Me.cboIngGroup.SelectedIndex = -1
        Me.cboUnit.SelectedIndex = -1
        lblIngredientID.Text = String.Empty

        Me.txtIngName.Text = String.Empty
        Me.txtIngPrice.Text = String.Empty
        Me.txtNote.Text = String.Empty
        Me.txtIngLimitMax.Text = String.Empty
        Me.txtIngSize.Text = String.Empty
        Me.txtIngLimitMin.Text = String.Empty
        Me.txtQuantStart.Text = String.Empty
        Me.txtMoisture.Text = String.Empty
        IngNutrientCount = 0
    End Sub
    ''' <summary>
    ''' Resets the nutrient entry controls, including the Tag on txtNutrientID that holds the row
    ''' number for the nutrient being added or edited.
    ''' </summary>
    Private Sub ClearNutrientData()
        Me.txtNutrientID.Text = String.Empty
        Me.txtNutrientID.Tag = String.Empty
        lblNutrientName.Text = String.Empty
        Me.cboNutUnit.SelectedIndex = -1
        Me.txtNutrientValue.Text = String.Empty
    End Sub

    Private Sub txtIngName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIngName.Click
        txtIngName.SelectAll()
    End Sub
    Private Sub txtIngSize_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIngSize.KeyPress
        ' Each numeric box passes the typed character code and current text to ValidateNumeric; a
        ' False result sets Handled, so the key is dropped.
        If ValidateNumeric(Asc(e.KeyChar), txtIngSize.Text, False) = False Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtIngSize_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIngSize.LostFocus
        ' Reformats the pack size as a whole number with thousands separators, e.g. "1234" becomes
        ' "1,234"; a fraction is rounded by the format, e.g. "12.6" shows "13".
        If txtIngSize.Text <> "" Then txtIngSize.Text = CStr(CDbl(txtIngSize.Text).ToString("#,##0"))
    End Sub

    Private Sub txtIngPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIngPrice.KeyPress
        If ValidateNumeric(Asc(e.KeyChar), txtIngPrice.Text, False) = False Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtIngPrice_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIngPrice.LostFocus
        txtIngPrice.Text = ReturnStringValue(txtIngPrice.Text, GetType(Double), "#,##0.00", "")
    End Sub

    Private Sub txtIngLiMitMin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIngLimitMin.KeyPress
        If ValidateNumeric(Asc(e.KeyChar), txtIngLimitMin.Text, False) = False Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtIngLimitMin_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIngLimitMin.LostFocus
        txtIngLimitMin.Text = ReturnStringValue(txtIngLimitMin.Text, GetType(Double), "#,##0.00", "")
    End Sub
    ''' <summary>
    ''' Blocks leaving the minimum box while adding or editing when the minimum is above a positive
    ''' maximum, e.g. min 10 and max 5 shows MsgMinMax and keeps focus. A maximum that converts to 0
    ''' turns the check off.
    ''' </summary>
    Private Sub txtIngLimitMin_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtIngLimitMin.Validating
        Dim dblMinQty As Double
        Dim dblMaxQty As Double
        dblMinQty = CDbl(CheckTextValue(txtIngLimitMin.Text, GetType(Double), "0.0"))
        dblMaxQty = CDbl(CheckTextValue(txtIngLimitMax.Text, GetType(Double), "0.0"))
        If dblMaxQty > 0 Then
            If ActionFlag <> String.Empty Then
                If dblMinQty > dblMaxQty Then
                    System.Windows.Forms.MessageBox.Show(MyResMgr.GetString("MsgMinMax"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    e.Cancel = True
                End If
            End If
        End If
    End Sub
    Private Sub txtIngLimitMax_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIngLimitMax.KeyPress
        If ValidateNumeric(Asc(e.KeyChar), txtIngLimitMax.Text, False) = False Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtIngMaxLimit_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIngLimitMax.LostFocus
        txtIngLimitMax.Text = ReturnStringValue(txtIngLimitMax.Text, GetType(Double), "#,##0.00", "")
    End Sub
    Private Sub txtIngLimitMax_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtIngLimitMax.Validating
        Dim dblMinQty As Double
        Dim dblMaxQty As Double
        dblMinQty = CDbl(CheckTextValue(txtIngLimitMin.Text, GetType(Double), "0.0"))
        dblMaxQty = CDbl(CheckTextValue(txtIngLimitMax.Text, GetType(Double), "0.0"))

        ' Unlike the minimum handler, this check also needs a positive minimum, so a zero minimum
        ' never blocks leaving the maximum box.
        If dblMinQty > 0 And dblMaxQty > 0 Then
            If ActionFlag <> String.Empty Then
                If dblMinQty > dblMaxQty Then
                    System.Windows.Forms.MessageBox.Show(MyResMgr.GetString("MsgMaxMin"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    e.Cancel = True
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Looks up the nutrient whose ID is typed in txtNutrientID, showing its name and unit and
    ''' moving focus to the value box. An empty ID returns at once without opening a connection.
    ''' </summary>
    Private Sub FindNutrientName()
        Dim strSQL As String = String.Empty
        Dim objConnect As New OleDbConnection
        Dim objCommand As New OleDbCommand
        Dim objReader As OleDbDataReader ' Khai bao doi tuong OleDbDataReader
        Dim ListCount As Integer = 0

        If Me.txtNutrientID.Text = String.Empty Then
            Exit Sub
        End If
        ' The join drops nutrients whose UnitID has no Unit row, so those IDs end in the not-found
        ' message just like unknown IDs.
        strSQL = "SELECT Nutrient.ID, Nutrient.Name AS [Nutrient Name], Unit.Name AS [Unit Name] FROM Unit " & _
                "INNER JOIN Nutrient ON Unit.ID = Nutrient.UnitID WHERE (Nutrient.ID = [NutrientID])"

        With objConnect ' เปิดการเชื่อมต่อ
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strConn
            .Open()
        End With

        Try
            With objCommand
                .Connection = objConnect
                .CommandType = CommandType.Text
                .CommandText = strSQL
                .Parameters.Add("NutrientID", Me.txtNutrientID.Text)
                objReader = .ExecuteReader
                objReader.Read()
                ' Rewrites the ID text from the database value, so the box shows the ID in the
                ' form stored for that nutrient.
                Me.txtNutrientID.Text = DBUtil.Null_Long(objReader.Item("ID"), -1).ToString
                Me.lblNutrientName.Text = DBUtil.Null_String(objReader.Item("Nutrient Name"), "")
                Me.cboNutUnit.Text = DBUtil.Null_String(objReader.Item("Unit Name"), "")
                Me.txtNutrientValue.Focus()
                Me.txtNutrientValue.SelectAll()
            End With
        Catch
            MessageBox.Show(MyResMgr.GetString("MsgNutID"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.txtNutrientID.Focus()
            Me.txtNutrientID.SelectAll()

        End Try
        ' The Nothing check covers the case where the query failed before a reader was created.
        If objReader IsNot Nothing Then objReader.Close()
        objConnect.Close()

    End Sub

    Private Sub lsvIngNutrient_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lsvIngNutrient.DoubleClick
        ' In InitOption 0 a double-click opens the ingredient for editing and then moves the
        ' clicked nutrient into the entry controls; in any other mode it acts like pressing
        ' btnAdd.
        If InitOption = 0 Then
            If lsvIngNutrient.SelectedItems.Count > 0 Then
                If InitOption = 0 Then
                    EditData()
                    ' EditData must run first; EditNutrient removes the selected item, so the
                    ' selection would be gone if the order were reversed.
                    EditNutrient()
                End If
            End If
        Else
            btnAdd.PerformClick()
        End If

    End Sub

	''' <summary>
	''' Switches the nutrient command buttons between the idle pair (Add, Edit) and the entry pair
	''' (Save, Cancel); the two pairs are never visible together.
	''' </summary>
	Private Sub CommandShow(ByVal blnStatus As Boolean)
		cmdAdd.Visible = blnStatus
		cmdEdit.Visible = blnStatus
		cmdSave.Visible = Not (blnStatus)
        cmdCancel.Visible = Not (blnStatus)
    End Sub

    ''' <summary>
    ''' Reloads every ingredient into lstIngredient, sorted by the ORDER BY text passed in, e.g.
    ''' "Name DESC" from btnSortDes. The text is appended directly to the SQL, so callers pass
    ''' column names and direction only.
    ''' </summary>
    Private Sub Bind2List(Optional ByVal strSort As String = "Name")

        Dim Row_Count As Integer
        Dim strSQL As String

        Dim oListBox As ListBox
        ' Cursors.WaitCursor,Trơ con tro thanh dong ho cat 
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' Puts the form in browse button state and disables Edit and Duplicate until
        ' PutData2Control loads an ingredient.
        ButtonShow(True)
        btnEdit.Enabled = False
        btnDuplicate.Enabled = False
        ' Chinh lai du lieu cho 3 combobox trong Ingredient
        cboIngGroup.SelectedIndex = -1
        cboUnit.SelectedIndex = -1
        cboNutUnit.SelectedIndex = -1

        With IngConnect
            If .State = ConnectionState.Open Then
                .Close()
            End If
            .ConnectionString = strConn
            .Open()
        End With

        If IsFindIngredient Then
            ' Fill appends rows to an existing table, so the earlier load is cleared first to
            ' avoid listing each ingredient twice.
            IngDS.Tables("IngList").Clear()
        End If
        strSQL = "SELECT * FROM Ingredient ORDER BY " & strSort
        ' tao bang ve du lieu
        IngDA = New OleDbDataAdapter(strSQL, IngConnect)
        IngDA.Fill(IngDS, "IngList")
        Row_Count = IngDS.Tables("IngList").Rows.Count
        ' With no rows the method shows MsgBlankData and returns early, skipping the cursor reset
        ' at the end.
        If Row_Count <> 0 Then
            IsFindIngredient = True
            oListBox = lstIngredient
            With oListBox
                ' Giá trị thể hiện trên Listbox là Name
                .DisplayMember = "Name"
                ' Giá trị lay ra để xử lý là ID
                .ValueMember = "ID"
                ' bind du lieu ra ListBox lstIngredient
                .DataSource = IngDS.Tables("IngList")
                '  chọn -1 cho listbox lstIngredient
                .SelectedIndex = -1
            End With
            ' cung cap gia tri con so cho label
            Me.lblTotalRec.Text = String.Format(MyResMgr.GetString("MsgTotalRec"), Row_Count)
            ' Selection is set to -1 and the detail and nutrient areas are cleared, so nothing
            ' appears loaded until the user picks an item.
            Me.lblTotalNut.Text = String.Empty
            ClearData()
            lsvIngNutrient.Items.Clear()
        Else
            IsFindIngredient = False
            MessageBox.Show(MyResMgr.GetString("MsgBlankData"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Fills the ingredient group combo from IngGroup ordered by ID, clearing the earlier rows on
    ''' reload for the same reason as Bind2List.
    ''' </summary>
    Private Sub AddIngGroupCombo()
        Dim strSQL As String = String.Empty
        Dim oComBox As ComboBox

        With IngConnect
            If .State = ConnectionState.Open Then
                .Close()
            End If
            .ConnectionString = strConn
            .Open()
        End With

        strSQL = "SELECT * FROM IngGroup ORDER BY ID"
        ' tao bang ve du lieu
        If IsFindIngGroup Then
            IngDS.Tables("IngGroup").Clear()
        End If

        IngDA = New OleDbDataAdapter(strSQL, IngConnect)

        IngDA.Fill(IngDS, "IngGroup")
        If IngDS.Tables("IngGroup").Rows.Count <> 0 Then
            IsFindIngGroup = True
            oComBox = cboIngGroup
            With oComBox
                .DataSource = IngDS.Tables("IngGroup")
                .DisplayMember = "Name"
                .ValueMember = "ID"
            End With
        End If

    End Sub
    ''' <summary>
    ''' Loads the Unit table twice, into "Units" and "NutUnit", so cboUnit and cboNutUnit each bind
    ''' to their own DataTable. Combos sharing one data source share one position, so picking a unit
    ''' in one would change the other.
    ''' </summary>
    Private Sub AddUnitCombo()
        Dim strSQL As String
        Dim oComBox As ComboBox
        Dim oComBox1 As ComboBox

        With IngConnect
            If .State = ConnectionState.Open Then
                .Close()
            End If
            .ConnectionString = strConn
            .Open()
        End With

        strSQL = "SELECT * FROM Unit ORDER BY ID"
        ' tao bang ve du lieu
        If IsFindUnit Then
            IngDS.Tables("Units").Clear()
            IngDS.Tables("NutUnit").Clear()
        End If

        IngDA = New OleDbDataAdapter(strSQL, IngConnect)

        IngDA.Fill(IngDS, "Units")
        IngDA.Fill(IngDS, "NutUnit")
        If IngDS.Tables("Units").Rows.Count <> 0 Then
            IsFindUnit = True
            oComBox = cboUnit
            With oComBox
                .DataSource = IngDS.Tables("Units")
                .DisplayMember = "Name"
                .ValueMember = "ID"
            End With

            oComBox1 = cboNutUnit
            With oComBox1
                .DataSource = IngDS.Tables("NutUnit")
                .DisplayMember = "Name"
                .ValueMember = "ID"
            End With
        End If

    End Sub

	Private Sub FormatListView()
		Dim lv As System.Windows.Forms.ListView
		lv = Me.lsvIngNutrient
        ' The first column is given width 0 and holds the nutrient ID (sub-item 0); then come the
        ' row number (1), name (2), unit (3) and value (4), the order other methods read and
        ' write.
        lv.Columns.Add(String.Empty, 0, HorizontalAlignment.Left)
        lv.Columns.Add(MyResMgr.GetString("Number"), 45, HorizontalAlignment.Center)
		lv.Columns.Add(MyResMgr.GetString("NutName"), 175, HorizontalAlignment.Left)
		lv.Columns.Add(MyResMgr.GetString("Unit"), 80, HorizontalAlignment.Left)
        lv.Columns.Add(MyResMgr.GetString("Value"), 85, HorizontalAlignment.Right)
		lv.View = System.Windows.Forms.View.Details
		lv.GridLines = True
		lv = Nothing
	End Sub

	''' <summary>
	''' True shows the browse buttons and False shows Save and Cancel. In InitOption 0, Edit and
	''' Duplicate are always left disabled here; in any other mode btnAdd is relabelled from
	''' MsgSelect and Duplicate is left unchanged.
	''' </summary>
	Private Sub ButtonShow(ByVal blnStatus As Boolean)

		btnAdd.Visible = blnStatus
        btnSave.Visible = Not (blnStatus)
        btnCancel.Visible = Not (blnStatus)
        If InitOption = 0 Then
            btnEdit.Visible = blnStatus
            btnEdit.Enabled = False
            btnDuplicate.Visible = blnStatus
            btnDuplicate.Enabled = False
            btnClose.Visible = blnStatus
        Else
            btnAdd.Text = MyResMgr.GetString("MsgSelect")
            btnEdit.Visible = Not (blnStatus)
            btnClose.Visible = blnStatus
        End If
    End Sub
	' Them nut chat moi vao trong danh sach nut chat
	Private Sub AddNewNutrient()
		' The default-nutrient prompt appears only while IsFindDefaultNut is False; AddNewData and
		' EditData set it True when the list already has nutrients, which skips the prompt.
		If Not IsFindDefaultNut Then
            AutoAddNutrient = False
            If MessageBox.Show(MyResMgr.GetString("MsgDefaultNut"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                AutoAddNutrient = True
                Find_Default_NutID()
                ' AutoAddNutrient stays True only if Find_Default_NutID actually found default
                ' nutrients.
                AutoAddNutrient = IsFindDefaultNut
            End If
        End If
        ClearNutrientData()
        IN_ControlStatus(True)
        CommandShow(False)
        lsvIngNutrient.Enabled = False
        ' The new row number is one past the current item count, e.g. three listed nutrients give
        ' 4.
        txtNutrientID.Tag = lsvIngNutrient.Items.Count + 1
        ActionFlag_IN = "Add"
        If AutoAddNutrient Then
            Curr_Defualt_NutID = 0 ' default_nutid_indexin 
            ' Starts at the first default nutrient (row 0 of DefaultNutID) and looks it up at
            ' once, so the user only types a value.
            txtNutrientID.Text = DBUtil.Null_String(IngDS.Tables("DefaultNutID").Rows(Curr_Defualt_NutID).Item("ID"), "")
            FindNutrientName()
            txtNutrientValue.Focus()
            txtNutrientValue.SelectAll()
        Else
            txtNutrientID.Focus()
            txtNutrientID.SelectAll()
        End If
    End Sub
	''' <summary>
	''' Undoes a nutrient add or edit. For an edit, EditNutrient has already removed the list item,
	''' so it is rebuilt from the controls and the original unit and value kept in the Tags, then
	''' the list is re-sorted.
	''' </summary>
	Private Sub CancelAddEditNutrient()
		Dim itmIngNut As ListViewItem
		Dim dblNutValue As Double
		Dim objSorter As cListViewSorter
		If ActionFlag_IN = "Edit" Then
			' The Tag holds the value text from before editing, e.g. "1,234.50", which is
			' converted and reformatted to "1,234.50" so the restored row matches the others.
			dblNutValue = CDbl(CheckTextValue(txtNutrientValue.Tag, GetType(Double), "0.0"))
			' The sorter is given column 1, the row-number column, in ascending order, so the
			' restored item returns to its place instead of staying at the end.
			objSorter = New cListViewSorter(1, cListViewSorter.EnumSortOrder.Ascending)
            Dim arrValue() As String = {Me.txtNutrientID.Text, txtNutrientID.Tag, lblNutrientName.Text, CStr(Me.cboNutUnit.Tag), dblNutValue.ToString("#,##0.00")}
			itmIngNut = New ListViewItem(arrValue)
			With lsvIngNutrient
				.Items.Add(itmIngNut)
				.ListViewItemSorter = objSorter
				.Refresh()
			End With
        End If
        CommandShow(True)
        IN_ControlStatus(False)
        cmdEdit.Enabled = False
        ClearNutrientData()
        lsvIngNutrient.Enabled = True
        ActionFlag_IN = String.Empty
        ' Also clears AutoAddNutrient, so the next add starts without the default nutrients until
        ' they are found again.
        AutoAddNutrient = False ' Thiet lap lai bien
    End Sub
    Private Sub IN_ControlStatus(ByVal blnStatus As Boolean)
        txtNutrientID.Enabled = blnStatus
        cmdNutrientList.Enabled = blnStatus
        cboNutUnit.Enabled = blnStatus
        txtNutrientValue.Enabled = blnStatus
    End Sub

    ''' <summary>
    ''' Loads the IDs of nutrients flagged IsDefault into the DefaultNutID table once and sets
    ''' IsFindDefaultNut and Total_Default_NutID from the row count; later calls return at once
    ''' while the flag is True.
    ''' </summary>
    Private Sub Find_Default_NutID()
        Dim Row_Count As Integer
        Dim strSQL As String = String.Empty
        ' Neu la co du lieu roi thi hay cho di
        If IsFindDefaultNut Then Exit Sub

        ' Joining True to a string gives the text "True", so the query filters on IsDefault =
        ' True.
        strSQL = "SELECT ID FROM Nutrient WHERE IsDefault = " & True
        With IngConnect
            If .State = ConnectionState.Open Then
                .Close()
            End If
            .ConnectionString = strConn
            .Open()
        End With
        ' tao bang ve du lieu
        IngDA = New OleDbDataAdapter(strSQL, IngConnect)
        ' The table exists only after a first fill, hence the Nothing check before clearing it.
        If IngDS.Tables("DefaultNutID") IsNot Nothing Then IngDS.Tables("DefaultNutID").Clear()
        IngDA.Fill(IngDS, "DefaultNutID")
        Row_Count = IngDS.Tables("DefaultNutID").Rows.Count
        If Row_Count <> 0 Then
            IsFindDefaultNut = True
            Total_Default_NutID = Row_Count
        Else
            IsFindDefaultNut = False
        End If
    End Sub

    Private Sub btnSortAsc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSortAsc.Click
        Bind2List("Name")
    End Sub
    Private Sub btnSortDes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSortDes.Click
        Bind2List("Name DESC")
    End Sub
    Private Sub btnSortIDAsc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSortIDAsc.Click
        Bind2List("ID")
    End Sub
    Private Sub btnSortIDDes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSortIDDes.Click
        Bind2List("ID DESC")
    End Sub
    ''' <summary>
    ''' Copies the selected nutrient row into the entry controls; the unit and value also go into
    ''' Tags so CancelAddEditNutrient can restore them after an edit.
    ''' </summary>
    Private Sub GetNutrient2Control()
        Dim itmIngNut As ListViewItem
        If lsvIngNutrient.SelectedItems.Count = 0 Then Exit Sub

        itmIngNut = lsvIngNutrient.SelectedItems.Item(0)

        Me.txtNutrientID.Text = itmIngNut.SubItems(0).Text
        Me.txtNutrientID.Tag = itmIngNut.SubItems(1).Text
        Me.lblNutrientName.Text = itmIngNut.SubItems(2).Text
        Me.cboNutUnit.Text = itmIngNut.SubItems(3).Text
        Me.cboNutUnit.Tag = itmIngNut.SubItems(3).Text
        Me.txtNutrientValue.Text = itmIngNut.SubItems(4).Text
        Me.txtNutrientValue.Tag = itmIngNut.SubItems(4).Text
        itmIngNut = Nothing

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdCancel.Click
        CancelAddEditNutrient()
    End Sub
    Private Sub cmdSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdSave.Click
        AddNutrient2ListView()
    End Sub

    ''' <summary>
    ''' Removes the selected row from the list while it is being edited and locks the ID and lookup
    ''' button, so only the unit and value can change. Cancel re-adds the row; it requires a
    ''' selected item.
    ''' </summary>
    Private Sub EditNutrient()
        CommandShow(False)
        IN_ControlStatus(True)
        txtNutrientID.Enabled = False
        cmdNutrientList.Enabled = False

        ActionFlag_IN = "Edit"
        lsvIngNutrient.SelectedItems.Item(0).Remove()
        lsvIngNutrient.Enabled = False

        txtNutrientValue.Focus()
        txtNutrientValue.SelectAll()

    End Sub
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        CloseForm()
    End Sub
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If InitOption = 0 Then
            CancelAddEdit()
        End If
    End Sub
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If InitOption = 0 Then
            AddNewData()
        Else
            SelectIngredient()
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If InitOption = 0 Then
            SaveAddEdit()
        End If
    End Sub
    ''' <summary>
    ''' Starts a new ingredient with an ID from AutoGenID("Ingredient") and disables tabIngredient
    ''' while entry is open.
    ''' </summary>
    Private Sub AddNewData()
        ActionFlag = "Add"
        ControlStatus(True)
        ButtonShow(False)
        ClearData()
        CommandShow(True)
        CommandStatus(True)
        cmdEdit.Enabled = False
        ClearNutrientData()
        tabIngredient.Enabled = False
        ' Rong cac combo box
        cboIngGroup.SelectedIndex = -1
        cboUnit.SelectedIndex = -1
        lblIngredientID.Text = AutoGenID("Ingredient").ToString()
        Dim Nutrient_Count As Integer
        Dim dblAns As String = "คุณต้องการคงรายการโภชนะเดิมไว้หรือไม่คะ?"
        ' Reset here so AddNewNutrient prompts for default nutrients unless the current list is
        ' kept below.
        IsFindDefaultNut = False

        If lsvIngNutrient.Items.Count <> 0 Then

            If MessageBox.Show(MyResMgr.GetString("MsgOldNut"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                lsvIngNutrient.Items.Clear()
            Else
                ' Keeping the list keeps the nutrient rows but blanks each value (sub-item 4), so
                ' the new ingredient reuses the names and units with fresh amounts.
                For Nutrient_Count = 0 To lsvIngNutrient.Items.Count - 1
                    ' Oi day o vi tri 4 la lay value chu ko can lay tag
                    lsvIngNutrient.Items(Nutrient_Count).SubItems(4).Text = String.Empty
                Next
                IsFindDefaultNut = True
            End If
        End If
        txtIngName.Focus()
    End Sub
    Private Sub EditData()
        ActionFlag = "Edit"
        ControlStatus(True)
        ButtonShow(False)
        CommandShow(True)
        CommandStatus(True)
        cmdEdit.Enabled = False
        tabIngredient.Enabled = False
        ' A non-empty nutrient list sets IsFindDefaultNut, so adding a nutrient during this edit
        ' skips the default-nutrient prompt.
        If lsvIngNutrient.Items.Count <> 0 Then
            IsFindDefaultNut = True
        Else
            IsFindDefaultNut = False
        End If

        txtIngName.Focus()
        txtIngName.SelectAll()
    End Sub
    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If InitOption = 0 Then
            EditData()
        End If
    End Sub
    Private Sub lstIngredient_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstIngredient.DoubleClick
        If InitOption = 0 Then
            EditData()
        Else
            SelectIngredient()
        End If
    End Sub
    Private Sub lstIngredient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstIngredient.KeyDown
        ' Ignores keys when nothing is selected; Enter then edits in InitOption 0 or selects in
        ' any other mode.
        If lstIngredient.SelectedItems.Count <= 0 Then Exit Sub

        If e.KeyCode = Keys.Enter Then
            If InitOption = 0 Then
                EditData()
            Else
                SelectIngredient()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Loads the chosen ingredient each time the selection changes; the Nothing check skips a
    ''' cleared selection.
    ''' </summary>
    Private Sub lstIngredient_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        If lstIngredient.SelectedValue IsNot Nothing Then
            PutData2Control(lstIngredient.SelectedValue)
        End If
    End Sub
    Private Sub lsvIngNutrient_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lsvIngNutrient.Click
        GetNutrient2Control()
        ' A click always loads the row into the controls, but nutrient Edit is enabled only while
        ' an ingredient is being added or edited.
        If ActionFlag = "Add" Or ActionFlag = "Edit" Then cmdEdit.Enabled = True
    End Sub

End Class
