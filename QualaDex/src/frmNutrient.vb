' Maintains the Nutrient table through a list-and-detail form backed by one shared OLE DB
' connection and a DataSet holding the tables NType, Units, Nutrients and NutList. On load the
' type and unit lookups are filled and bound to their combo boxes, and the nutrient list is bound.
' Each selection in the list reloads that record from the database into the detail controls.
' InitOption picks the mode: 0 allows adding and editing, where ActionFlag tracks whether an add,
' an edit or neither is in progress. Any other value turns the form into a picker that hands the
' chosen nutrient back to its owning form. Every close request is first cancelled and turned into
' a fade-out, and the form only closes once the fade ends.
Option Strict Off
Option Explicit On
Imports System.Resources
Public Class frmNutrient
    ''' <summary>
    ''' Zero means maintenance mode with Add, Edit, Save and Cancel active. Any other value means
    ''' picker mode, where btnAdd and a double-click call SelectNutrient.
    ''' </summary>
    Dim InitOption As Integer

	''' <summary>
	''' Index becomes InitOption, so the parameterless call opens the form in maintenance mode.
	''' </summary>
	Public Sub New(Optional ByVal Index As Integer = 0)
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call
        InitOption = Index

	End Sub

    ''' <summary>
    ''' Shared by CreateDataSet, AddData2Combo, Bind2List and SaveAddEdit, each of which closes it
    ''' if it is open and reopens it with strConn. GetData2Control uses its own connection instead.
    ''' </summary>
    Dim NutConnect As New OleDb.OleDbConnection
    Dim NutDA As OleDb.OleDbDataAdapter
    Dim NutDS As New DataSet()
    Dim comNutrient As OleDb.OleDbCommand
    ''' <summary>
    ''' Holds "Add", "Edit" or "" (browsing). The key handlers and SaveAddEdit branch on it, so any
    ''' new state must be added to those checks.
    ''' </summary>
    Dim ActionFlag As String = ""
    ''' <summary>
    ''' Each flag records that its DataSet table has already been filled. A refill clears the table
    ''' first, because Fill would otherwise add the new rows to the old ones.
    ''' </summary>
    Dim IsFind, IsFindUnit, IsFindType, IsFindNut As Boolean
    ''' <summary>
    ''' Stays False until the Timer2 fade finishes. The Closing handler cancels every close while it
    ''' is False.
    ''' </summary>
    Dim ToClose As Boolean = False

    Private _fbLoadingForm As Boolean
    Private _fbDataChanged As Boolean

    ''' <summary>
    ''' User-facing message and caption texts come from the QualaDex.Message_String resources
    ''' through this manager.
    ''' </summary>
    Private MyResMgr As New ResourceManager("QualaDex.Message_String", GetType(frmNutrient).Module.Assembly)

    ''' <summary>
    ''' The lookups are filled before Bind2List, which resets their selections. The list's
    ''' SelectedIndexChanged handler is attached only after the first bind, so the initial
    ''' DataSource assignment does not load a record into the detail controls.
    ''' </summary>
    Private Sub frmNutrient_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        CreateDataSet()
        AddData2Combo()
        Me.Bind2List("Name")
        ControlStatus(False)
        Me.ButtonShow(True)
        AddHandler lstNutrient.SelectedIndexChanged, AddressOf Me.lstNutrient_SelectedIndexChanged

        ' In maintenance mode Edit stays disabled until GetData2Control loads a record. In picker
        ' mode the Add button is relabelled, because btnAdd_Click then routes to SelectNutrient.
        If InitOption = 0 Then
            Me.btnEdit.Enabled = False
        Else
            Me.btnAdd.Text = MyResMgr.GetString("MsgSelect")
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Me.Close here raises the Closing handler, so the form fades out rather than closing at once.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        NutDS.Clear()
        NutConnect.Close()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Raises opacity by 0.1 per tick and stops itself at full opacity. For example, starting from
    ''' 0 it takes ten ticks.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.Opacity += 0.1
        If Me.Opacity >= 1 Then Me.Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Lowers opacity by 0.3 per tick, and Form.Opacity never goes below 0. Starting from 1 the
    ''' values are 0.7, 0.4 and 0.1, and the fourth tick reaches 0 and closes the form. ToClose is
    ''' set before Close so that the Closing handler lets this close through instead of starting
    ''' another fade.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Me.Opacity -= 0.3
        If Me.Opacity = 0 Then
            ToClose = True
            Me.Close()
            Cursor.Current = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' The first close request is cancelled and the fade-out timer is started. Only the close
    ''' issued by Timer2 after ToClose is set actually ends the form.
    ''' </summary>
    Private Sub frmNutrient_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If Not ToClose Then
            Cursor.Current = Cursors.WaitCursor
            e.Cancel = True
            Timer2.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' One button serves two roles: it adds a record in maintenance mode and returns the selection
    ''' in picker mode.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If InitOption = 0 Then
            AddNewData()
        Else
            SelectNutrient()
        End If
    End Sub

    ''' <summary>
    ''' Enter walks the data-entry fields while editing: Name goes to Type, Type to Unit, and Unit
    ''' to Default. Option goes to Description.
    ''' </summary>
    Private Sub txtName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtName.KeyDown
        If ActionFlag = "Add" Or ActionFlag = "Edit" Then
            If e.KeyCode = Keys.Enter Then
                cboType.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Swallows typed characters outside add or edit, which adds to the ReadOnly setting from
    ''' ControlStatus.
    ''' </summary>
    Private Sub txtName_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtName.KeyPress
        If ActionFlag <> "Add" And ActionFlag <> "Edit" Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Cancel, Save and Edit act only in maintenance mode. In picker mode these buttons do nothing.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If InitOption = 0 Then
            CancelAddEdit()
        End If
    End Sub

    Private Sub ClearData()
        Me.lblID.Text = ""
        txtName.Text = ""
        cboUnit.SelectedIndex = -1
        cboType.SelectedIndex = -1
        cboOption.SelectedIndex = -1
        chkDefault.Checked = False
        txtDescription.Text = ""
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If InitOption = 0 Then
            SaveAddEdit()
        End If
    End Sub

    ''' <summary>
    ''' True shows the browse buttons (Add, Close), and False shows the edit buttons (Save, Cancel).
    ''' Edit follows the browse set in maintenance mode but the edit set in picker mode.
    ''' </summary>
    Private Sub ButtonShow(ByVal blnStatus As Boolean)

        btnAdd.Visible = blnStatus
        btnClose.Visible = blnStatus
        btnSave.Visible = Not blnStatus
        btnCancel.Visible = Not blnStatus
        If InitOption = 0 Then
            btnEdit.Visible = blnStatus
        Else
            btnEdit.Visible = Not blnStatus
        End If

    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If InitOption = 0 Then
            EditData()
        End If
    End Sub

    ''' <summary>
    ''' Fills NType and Units from NutType and Unit, ordered by ID. Each combo shows Name and uses
    ''' ID as its value, which lets GetData2Control select entries by foreign key. A combo is bound
    ''' only when its table has rows, and its flag then stays False.
    ''' </summary>
    Private Sub AddData2Combo()
        Dim strNutrient As String

        With NutConnect
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strConn
            .Open()
        End With

        strNutrient = "SELECT * FROM NutType ORDER BY ID"
        ' Clearing before Fill keeps repeated loads from duplicating lookup rows.
        If IsFindType Then NutDS.Tables("NType").Clear()
        NutDA = New OleDb.OleDbDataAdapter(strNutrient, NutConnect)
        NutDA.Fill(NutDS, "NType")

        strNutrient = "SELECT * FROM Unit ORDER BY ID"
        If IsFindUnit Then NutDS.Tables("Units").Clear()
        NutDA = New OleDb.OleDbDataAdapter(strNutrient, NutConnect)
        NutDA.Fill(NutDS, "Units")

        If NutDS.Tables("NType").Rows.Count() <> 0 Then
            IsFindType = True
            With cboType
                .DataSource = NutDS.Tables("NType")
                .DisplayMember = "Name"
                .ValueMember = "ID"
            End With
        End If

        If NutDS.Tables("Units").Rows.Count() <> 0 Then
            IsFindUnit = True
            With cboUnit
                .DataSource = NutDS.Tables("Units")
                .DisplayMember = "Name"
                .ValueMember = "ID"
            End With
        End If
    End Sub

    ''' <summary>
    ''' Fills Nutrients from a join of Nutrient with NutType and Unit. Because both joins are inner
    ''' joins, a nutrient whose TypeID or UnitID has no matching row is left out of this table.
    ''' </summary>
    Private Sub CreateDataSet()
        Dim strNutrient As String

        With NutConnect
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strConn
            .Open()
        End With

        ' Nutrient rows are limited to those whose TypeID and UnitID both match existing lookup
        ' rows.
        strNutrient = "SELECT Nutrient.*, NutType.*, Unit.* FROM Unit INNER JOIN (NutType INNER JOIN Nutrient ON NutType.ID = Nutrient.TypeID) ON Unit.ID = Nutrient.UnitID ORDER BY Nutrient.ID"
        If IsFind Then NutDS.Tables("Nutrients").Clear()
        NutDA = New OleDb.OleDbDataAdapter(strNutrient, NutConnect)
        NutDA.Fill(NutDS, "Nutrients")
        IsFind = True

    End Sub


    ''' <summary>
    ''' Criteria is the ID text taken from the list. An empty value returns early, which happens
    ''' when the list has no selection.
    ''' </summary>
    Private Sub GetData2Control(ByVal Criteria As String)
        Cursor.Current = Cursors.WaitCursor

        Dim SQL As String = ""
        Dim objConn As New OleDb.OleDbConnection
        Dim objCmd As New OleDb.OleDbCommand
        Dim objDataReader As OleDb.OleDbDataReader = Nothing
        Dim i As Integer = 0
        If Criteria = "" Then
            Exit Sub
        End If
        ' Locks and clears the detail controls before loading, then enables Edit because a record
        ' is now shown.
        ControlStatus(False)
        ClearData()
        Me.btnEdit.Enabled = True
        SQL = "SELECT * FROM Nutrient WHERE ID = ?"
        With objConn
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strConn
            .Open()
        End With

        Try
            With objCmd
                .CommandType = CommandType.Text
                .CommandText = SQL
                .Connection = objConn
                ' A non-numeric Criteria fails in CLng. A missing row makes Item fail after Read
                ' returns False. Both cases land in the Catch and show the cannot-find message.
                .Parameters.AddWithValue("?", CLng(Criteria))
                objDataReader = .ExecuteReader()
                objDataReader.Read()
                Me.lblID.Text = DBUtil.Null_String(objDataReader.Item("ID"), "")
                txtName.Text = DBUtil.Null_String(objDataReader.Item("Name"), "")
                ' Setting SelectedValue picks the combo entry whose ID matches, using the
                ' ValueMember set in AddData2Combo.
                Me.cboType.SelectedValue = DBUtil.Null_Integer(objDataReader.Item("TypeID"), -1)
                Me.cboUnit.SelectedValue = DBUtil.Null_Integer(objDataReader.Item("UnitID"), -1)
                Me.chkDefault.Checked = DBUtil.Null_Boolean(objDataReader.Item("IsDefault"))
                Me.chkPrint.Checked = DBUtil.Null_Boolean(objDataReader.Item("IsPrinted"))
                Me.txtDescription.Text = DBUtil.Null_String(objDataReader.Item("Description"), "")
                ' CalOption letters map to cboOption positions: G to 0, L to 1 and E to 2.
                ' SaveAddEdit uses the same mapping in reverse. Any other value leaves the
                ' selection at -1, as set by ClearData.
                Dim tmpSelect As Object = objDataReader.Item("CalOption")
                If tmpSelect = "G" Then
                    cboOption.SelectedIndex = 0
                ElseIf tmpSelect = "L" Then
                    cboOption.SelectedIndex = 1
                ElseIf tmpSelect = "E" Then
                    cboOption.SelectedIndex = 2
                End If

            End With
        Catch ex As Exception
            MessageBox.Show(MyResMgr.GetString("MsgCannotFind") & ex.Message, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
        ' The reader and the private connection are closed after the Try, whether or not the load
        ' succeeded.
        If objDataReader IsNot Nothing Then objDataReader.Close()
        objConn.Close()
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Shortcuts: Esc cancels an add or edit, or closes the form when browsing. F2 saves. F3 adds
    ''' and F4 edits, but only in maintenance mode while browsing.
    ''' </summary>
    Private Sub frmNutrient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                If ActionFlag = "Add" Or ActionFlag = "Edit" Then
                    CancelAddEdit()
                Else
                    CloseForm()
                End If
            Case Keys.F2
                If ActionFlag = "Add" Or ActionFlag = "Edit" Then
                    SaveAddEdit()
                End If
            Case Keys.F3
                If InitOption = 0 And ActionFlag <> "Add" And ActionFlag <> "Edit" Then
                    AddNewData()
                End If
            Case Keys.F4
                If InitOption = 0 And ActionFlag <> "Add" And ActionFlag <> "Edit" Then
                    EditData()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' The new ID comes from AutoGenID("Nutrient") before anything is saved and is shown in lblID,
    ''' which SaveAddEdit later inserts. The list is disabled so that a selection cannot overwrite
    ''' the fields being entered.
    ''' </summary>
    Private Sub AddNewData()
        ActionFlag = "Add"
        ClearData()
        ButtonShow(False)
        ControlStatus(True)
        Me.lstNutrient.Enabled = False
        Me.lblID.Text = AutoGenID("Nutrient").ToString
        txtName.Focus()
    End Sub

    ''' <summary>
    ''' Needs a record already loaded by GetData2Control. An empty lblID means nothing is selected,
    ''' so nothing happens.
    ''' </summary>
    Private Sub EditData()
        If Me.lblID.Text = "" Then
            Exit Sub
        End If
        ActionFlag = "Edit"
        ButtonShow(False)
        ControlStatus(True)
        Me.lstNutrient.Enabled = False
        txtName.Focus()
        txtName.SelectAll()
    End Sub

    Private Sub CancelAddEdit()
        Dim Msg As String = "คุณต้องการยกเลิกการเพิ่ม/แก้ไขข้อมูลจริงหรือคะ?"
        ' Yes returns to browse state with cleared fields and Edit disabled. No keeps the edit
        ' open and puts focus back on the name.
        If MessageBox.Show(MyResMgr.GetString("MsgCancelAddEdit"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ButtonShow(True)
            ControlStatus(False)
            Me.btnEdit.Enabled = False
            ClearData()
            ActionFlag = ""
            Me.lstNutrient.Enabled = True
        Else
            txtName.Focus()
            txtName.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Checks required fields in the order name, unit, type, option, and stops at the first blank
    ''' one with its own message. Then it runs an INSERT or an UPDATE depending on ActionFlag.
    ''' </summary>
    Private Sub SaveAddEdit()
        Cursor.Current = Cursors.WaitCursor

        Dim strSQL As String = ""
        If txtName.Text = "" Then
            MessageBox.Show(MyResMgr.GetString("MsgNutName"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtName.Focus()
            Exit Sub
        ElseIf cboUnit.Text = "" Then
            MessageBox.Show(MyResMgr.GetString("MsgNutUnit"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            cboUnit.Focus()
            Exit Sub
        ElseIf cboType.Text = "" Then
            MessageBox.Show(MyResMgr.GetString("MsgNutType"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            cboType.Focus()
            Exit Sub
        ElseIf cboOption.Text = "" Then
            MessageBox.Show(MyResMgr.GetString("MsgNutCondition"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            cboOption.Focus()
            Exit Sub
        End If

        Dim tmpSelect As String = Nothing
        Try
            ' Turns the option position back into the stored CalOption letter. For example, index
            ' 1 is saved as "L".
            Select Case cboOption.SelectedIndex
                Case 0
                    tmpSelect = "G"
                Case 1
                    tmpSelect = "L"
                Case 2
                    tmpSelect = "E"
            End Select


            If ActionFlag = "Add" Then
                ' Insert record
                strSQL = "INSERT INTO Nutrient(ID, Name, UnitID, TypeID, IsDefault, IsPrinted, CalOption, CreatedOn, UpdatedOn, Description) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            ElseIf ActionFlag = "Edit" Then
                ' Update records
                strSQL = "UPDATE Nutrient SET Name = ?, UnitID = ?, TypeID = ?, IsDefault = ?, IsPrinted = ?, CalOption = ?, UpdatedOn = ?, Description = ? WHERE (ID = ?)"
            End If
            With NutConnect
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strConn
                .Open()
            End With

            'Save Nutrient Data
            comNutrient = New OleDb.OleDbCommand
            With comNutrient
                .CommandType = CommandType.Text
                .CommandText = strSQL
                .Connection = NutConnect
                ' OLE DB parameters are positional, so the order of these calls must match the
                ' order of the ? placeholders. Add binds ten values starting with the ID. Edit
                ' binds nine values and ends with the ID for the WHERE clause.
                If ActionFlag = "Add" Then
                    .Parameters.AddWithValue("?", CLng(lblID.Text))
                    .Parameters.AddWithValue("?", txtName.Text)
                    .Parameters.AddWithValue("?", CLng(Me.cboUnit.SelectedValue))
                    .Parameters.AddWithValue("?", CLng(Me.cboType.SelectedValue))
                    .Parameters.AddWithValue("?", chkDefault.Checked)
                    .Parameters.AddWithValue("?", chkPrint.Checked)
                    .Parameters.AddWithValue("?", tmpSelect)
                    ' The timestamps are added as OleDbType.Date rather than through AddWithValue.
                    ' In Add, CreatedOn and UpdatedOn both get the current time.
                    .Parameters.Add("?", OleDb.OleDbType.Date).Value = Now
                    .Parameters.Add("?", OleDb.OleDbType.Date).Value = Now
                    .Parameters.AddWithValue("?", txtDescription.Text)
                ElseIf ActionFlag = "Edit" Then
                    .Parameters.AddWithValue("?", txtName.Text)
                    .Parameters.AddWithValue("?", CLng(Me.cboUnit.SelectedValue))
                    .Parameters.AddWithValue("?", CLng(Me.cboType.SelectedValue))
                    .Parameters.AddWithValue("?", chkDefault.Checked)
                    .Parameters.AddWithValue("?", chkPrint.Checked)
                    .Parameters.AddWithValue("?", tmpSelect)
                    .Parameters.Add("?", OleDb.OleDbType.Date).Value = Now
                    .Parameters.AddWithValue("?", txtDescription.Text)
                    .Parameters.AddWithValue("?", CLng(lblID.Text))
                End If
                .ExecuteNonQuery()
            End With
            MessageBox.Show(MyResMgr.GetString("MsgSaveSuccess"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.ClearData()
            Me.lstNutrient.Enabled = True
            ' After a successful save the joined table and the list are refetched, so the list
            ' shows the new or changed name.
            Me.CreateDataSet()
            Me.Bind2List("Name")
            Me.ButtonShow(True)
            ControlStatus(False)
            Me.btnEdit.Enabled = False
            ActionFlag = ""

        Catch ex As Exception
            ' On failure the form stays in add or edit state, so the entry can be corrected and
            ' saved again.
            MessageBox.Show(MyResMgr.GetString("MsgSaveError") & ex.Message, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtName.Focus()
            txtName.SelectAll()
        End Try

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' strSort is appended directly after ORDER BY. The sort buttons pass "Name", "Name DESC", "ID"
    ''' or "ID DESC". The call also resets the buttons and the combo selections to browse state.
    ''' </summary>
    Private Sub Bind2List(Optional ByVal strSort As String = "Name")
        Cursor.Current = Cursors.WaitCursor
        ButtonShow(True)
        Me.btnEdit.Enabled = False
        cboType.SelectedIndex = -1
        cboUnit.SelectedIndex = -1
        cboOption.SelectedIndex = -1
        Dim nRec As Integer
        Dim strSQL As String
        With NutConnect
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strConn
            .Open()
        End With

        ' NutList is cleared before refilling, so re-sorting replaces the rows rather than adding
        ' to them.
        If IsFindNut Then NutDS.Tables("NutList").Clear()
        strSQL = "SELECT * FROM Nutrient ORDER BY " & strSort
        NutDA = New OleDb.OleDbDataAdapter(strSQL, NutConnect)
        NutDA.Fill(NutDS, "NutList")
        nRec = NutDS.Tables("NutList").Rows.Count()

        If nRec <> 0 Then
            IsFindNut = True
            With lstNutrient
                .DisplayMember = "Name"
                .ValueMember = "ID"
                .DataSource = NutDS.Tables("NutList")
                ' Leaves nothing selected after binding, so no record is loaded until one is
                ' chosen.
                .SelectedIndex = -1
            End With
            ' MsgTotalRec is a format string that receives the row count as {0}.
            lblTotalRec.Text = String.Format(MyResMgr.GetString("MsgTotalRec"), nRec)
            ClearData()
        Else
            ' With no rows the flag is reset and the method returns after the message, skipping
            ' the cursor reset below.
            IsFindNut = False
            MessageBox.Show(MyResMgr.GetString("MsgBlankData"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' True makes the detail fields editable, and False locks them for browsing. The text boxes use
    ''' ReadOnly while the combos and checkboxes use Enabled.
    ''' </summary>
    Private Sub ControlStatus(ByVal bStatus As Boolean)
        txtName.ReadOnly = Not bStatus
        cboUnit.Enabled = bStatus
        cboType.Enabled = bStatus
        cboOption.Enabled = bStatus
        chkDefault.Enabled = bStatus
        chkPrint.Enabled = bStatus
        txtDescription.ReadOnly = Not bStatus
    End Sub

    Private Sub cboOption_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboOption.KeyDown
        If ActionFlag = "Add" Or ActionFlag = "Edit" Then
            If e.KeyCode = Keys.Enter Then
                txtDescription.Focus()
            End If
        End If
    End Sub

    Private Sub cboType_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboType.KeyDown
        If ActionFlag = "Add" Or ActionFlag = "Edit" Then
            If e.KeyCode = Keys.Enter Then
                cboUnit.Focus()
            End If
        End If
    End Sub

    Private Sub cboUnit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboUnit.KeyDown
        If ActionFlag = "Add" Or ActionFlag = "Edit" Then
            If e.KeyCode = Keys.Enter Then
                chkDefault.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each sort button re-queries the list in a different order through Bind2List.
    ''' </summary>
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
    ''' Both a click and a selection change reload the chosen record from the database.
    ''' </summary>
    Private Sub lstNutrient_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstNutrient.Click
        GetData2Control(DBUtil.Null_String(lstNutrient.SelectedValue, ""))
    End Sub

    ''' <summary>
    ''' Double-clicking starts an edit in maintenance mode or returns the selection in picker mode.
    ''' </summary>
    Private Sub lstNutrient_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstNutrient.DoubleClick
        If InitOption = 0 Then
            EditData()
        Else
            SelectNutrient()
        End If
    End Sub

    Private Sub lstNutrient_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        GetData2Control(DBUtil.Null_String(lstNutrient.SelectedValue, ""))
    End Sub

    ''' <summary>
    ''' Same sequence as btnClose_Click, and it is reached through Esc and SelectNutrient. The close
    ''' still passes through the fade-out.
    ''' </summary>
    Private Sub CloseForm()
        NutDS.Clear()
        NutConnect.Close()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The owner's Name decides which form type receives the ID text, name and unit display text.
    ''' An owner with any other name receives nothing, and the form closes either way.
    ''' </summary>
    Private Sub SelectNutrient()
        If Me.Owner.Name = "frmIngredient" Then
            Dim ParentForm As frmIngredient = CType(Me.Owner, frmIngredient)
            With ParentForm
                .NutrientID = lblID.Text
                .NutrientName = txtName.Text
                .NutrientUnit = cboUnit.Text
            End With
        ElseIf Me.Owner.Name = "frmRequirement" Then
            Dim ParentForm As frmRequirement = CType(Me.Owner, frmRequirement)
            With ParentForm
                .NutrientID = lblID.Text
                .NutrientName = txtName.Text
                .NutrientUnit = cboUnit.Text
            End With
        End If
        CloseForm()
    End Sub

End Class
