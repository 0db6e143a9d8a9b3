' Lets the user browse, add and rename the rows of three lookup tables, NutType, IngGroup and
' Unit, each on its own tab of tabOption with a grid, an ID label and a name box. Load fills one
' DataSet through a shared OleDbConnection and binds each grid, and picking a grid row copies its
' ID and name into that tab's fields. Add and Edit put the selected tab into a mode held in its
' ActionFlag string, which swaps the buttons, locks that grid and pins the tab, and the name box
' accepts typing only while that mode is set. A successful save writes one row with a SQL command,
' then reloads and rebinds all three grids and clears every mode. Closing is held back until a
' fade-out timer finishes.
Imports System.Data.OleDb
Imports System.ComponentModel
Imports System.Resources

Public Class frmOption
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

    ''' <summary>
    ''' CreateDataSet, AddSave and EditSave all use this connection. Each closes it if open before
    ''' setting its connection string, since an OleDbConnection refuses a new connection string
    ''' while open, and each leaves it open afterwards; only the Closed handler closes it for good.
    ''' </summary>
    Dim Conn As New OleDbConnection
    ''' <summary>
    ''' CreateDataSet replaces this with a new adapter for each table it loads; saves never write
    ''' back through it but use their own commands.
    ''' </summary>
    Dim da As OleDbDataAdapter
    ''' <summary>
    ''' Holds the tables NutType, iGroup and Unit. The middle one is named iGroup here although the
    ''' database table is IngGroup, and its grid table style must use the DataSet name.
    ''' </summary>
    Dim ds As New DataSet
    Dim comNType, comIGroup, comUnit As OleDbCommand
    ''' <summary>
    ''' Each tab's mode is "" while browsing, or "Add" or "Edit" while its name box is being filled.
    ''' The key handlers, the tab lock and SaveAddEdit test these exact strings.
    ''' </summary>
    Dim ActionFlag_NType As String = ""
    Dim ActionFlag_IGroup As String = ""
    Dim ActionFlag_Unit As String = ""
    Dim IsFind As Boolean = False
    ''' <summary>
    ''' Closing is cancelled until Timer2 sets this at the end of the fade-out.
    ''' </summary>
    Dim ToClose As Boolean = False
    Dim _fbLoadingForm As Boolean
    Dim _fbDataChanged As Boolean
    ''' <summary>
    ''' The row index last picked in each grid, stored by the GetNTData2Control, GetIGData2Control
    ''' and GetUnitData2Control methods and made current again after SaveAddEdit rebinds.
    ''' </summary>
    Dim UserSelect_NType, UserSelect_IGroup, UserSelect_Unit As Integer
    ''' <summary>
    ''' GetString looks up keys in the "QualaDex.Message_String" resources of this assembly and
    ''' returns Nothing for a missing key.
    ''' </summary>
    Dim MyResMgr As New ResourceManager("QualaDex.Message_String", GetType(frmOption).Module.Assembly)

    ''' <summary>
    ''' Also records the tab in Tag, because tabOption_Click uses Tag as the tab to jump back to
    ''' while an add or edit is open.
    ''' </summary>
    Public WriteOnly Property SelectedTab() As Integer
        Set(ByVal Value As Integer)
            tabOption.SelectedIndex = Value
            tabOption.Tag = Value
        End Set
    End Property

    ''' <summary>
    ''' CreateDataSet must run before the Bind methods, which read the tables it fills.
    ''' </summary>
    Private Sub frmOption_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor

        CreateDataSet()

        BindNutTypeGrid()

        BindIngGroupGrid()

        BindUnitGrid()

        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Conn is left open after every load and save, so it is closed here once the form is gone.
    ''' </summary>
    Private Sub frmOption_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Conn.Close()
    End Sub

    ''' <summary>
    ''' The first close request (btnClose, Escape or the window frame) is cancelled and starts the
    ''' fade-out in Timer2; Timer2 then sets ToClose and calls Close again, which passes through.
    ''' </summary>
    Private Sub frmOption_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If Not ToClose Then
            e.Cancel = True
            Timer2.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Reloads all three lists into ds. A table that already exists is emptied first, so Fill
    ''' does not append the same rows again.
    ''' </summary>
    Private Sub CreateDataSet()
        Dim strCmd As String

        ' Mono's DataGrid ignores every row change once its table has been cleared and refilled
        ' while bound, so the grids are unbound first; the Bind methods bind them again.
        grdNutType.DataSource = Nothing
        grdIngGroup.DataSource = Nothing
        grdUnit.DataSource = Nothing

        'Nutrient Type
        With Conn
            ' ConnectionString can only be set on a closed connection, so an open one is closed
            ' first; the same three steps come before each table.
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strConn
            .Open()
        End With
        strCmd = "SELECT * FROM NutType ORDER BY ID"
        If ds.Tables("NutType") IsNot Nothing Then
            ds.Tables("NutType").Clear()
        End If
        da = New OleDbDataAdapter(strCmd, Conn)
        ' Fill leaves the connection open, since it was already open when Fill was called.
        da.Fill(ds, "NutType")

        'IngGroup
        strCmd = "SELECT * FROM IngGroup ORDER BY ID"
        With Conn
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strConn
            .Open()
        End With
        ' Checked under the DataSet name iGroup, since that is the name Fill gives the table.
        If ds.Tables("iGroup") IsNot Nothing Then
            ds.Tables("iGroup").Clear()
        End If
        da = New OleDbDataAdapter(strCmd, Conn)
        da.Fill(ds, "iGroup")

        'Unit
        strCmd = "SELECT * FROM Unit ORDER BY ID"
        With Conn
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strConn
            .Open()
        End With
        If ds.Tables("Unit") IsNot Nothing Then
            ds.Tables("Unit").Clear()
        End If
        da = New OleDbDataAdapter(strCmd, Conn)
        da.Fill(ds, "Unit")

    End Sub

    ''' <summary>
    ''' An empty table leaves the grid unbound and returns early with IsFind False.
    ''' </summary>
    Private Sub BindNutTypeGrid()
        ' btnAdd and btnEdit are shared by all tabs, so an empty table here turns Edit off for
        ' every tab until a row is picked in any grid.
        If ds.Tables("NutType").Rows.Count = 0 Then
            IsFind = False
            grdNutType.DataSource = Nothing
            btnAdd.Enabled = True
            btnEdit.Enabled = False
            Exit Sub
        Else
            IsFind = True
        End If
        With grdNutType
            ' AllowNavigation off hides links to related tables, and ReadOnly stops edits inside
            ' the grid, so names change only through the name box.
            .AllowNavigation = False
            .ReadOnly = True
            .DataSource = ds.Tables("NutType")
        End With
        ' Cleared first because this method runs again after each save, and the collection holds
        ' only one style per MappingName.
        grdNutType.TableStyles.Clear()

        Dim IDColumnStyle As New DataGridTextBoxColumn
        Dim NameColumnStyle As New DataGridTextBoxColumn

        Dim ts1 As New DataGridTableStyle
        With ts1
            .AlternatingBackColor = Color.LightGoldenrodYellow
            .BackColor = Color.White
            ' Must equal the name of the DataTable bound above for the grid to use this style; the
            ' column MappingNames below must equal the column names ID and Name.
            .MappingName = "NutType"
        End With

        'Edit list's column size
        With IDColumnStyle
            .HeaderText = MyResMgr.GetString("ID")
            .MappingName = "ID"
            .Width = 55
        End With
        With NameColumnStyle
            .HeaderText = MyResMgr.GetString("Name")
            .MappingName = "Name"
            .Width = 150
        End With

        'Add column size to new tablestyle
        ts1.GridColumnStyles.AddRange(New DataGridColumnStyle() _
                                {IDColumnStyle, NameColumnStyle})
        With grdNutType
            'Count total record
            Dim font12 As New Font("Tahoma", 10)
            .CaptionFont = font12
            ' Counts the rows through the form's binding manager for ds and NutType; with 12 rows,
            ' MsgTotalRec is formatted with 12 in its placeholder.
            Dim TotRec As Integer = Me.BindingContext(ds, "NutType").Count
            .CaptionText = String.Format(MyResMgr.GetString("MsgTotalRec"), TotRec)

            'Add datagrid property
            .TableStyles.Add(ts1)
            .ReadOnly = True
        End With
    End Sub

    Private Sub GetNTData2Control()
        ' Item(row, 0) and Item(row, 1) are the ID and Name columns, in the order the table style
        ' lists them.
        UserSelect_NType = grdNutType.CurrentRowIndex
        With grdNutType
            lblNTID.Text = .Item(UserSelect_NType, 0)
            txtNTName.Text = .Item(UserSelect_NType, 1)
        End With

        ' A picked row fills the ID label that EditData requires, so Edit is turned on here.
        btnEdit.Enabled = True
        btnAdd.Focus()
    End Sub

    Private Sub GetIGData2Control()
        ' Same as GetNTData2Control for the IngGroup grid, keeping its row in UserSelect_IGroup.
        UserSelect_IGroup = grdIngGroup.CurrentRowIndex
        With grdIngGroup
            lblIGID.Text = .Item(UserSelect_IGroup, 0)
            txtIGName.Text = .Item(UserSelect_IGroup, 1)
        End With

        btnEdit.Enabled = True
        btnAdd.Focus()
    End Sub

    Private Sub GetUnitData2Control()
        ' Same as GetNTData2Control for the Unit grid, keeping its row in UserSelect_Unit.
        UserSelect_Unit = grdUnit.CurrentRowIndex
        With grdUnit
            lblUnitID.Text = .Item(UserSelect_Unit, 0)
            txtUnitName.Text = .Item(UserSelect_Unit, 1)
        End With

        btnEdit.Enabled = True
        btnAdd.Focus()
    End Sub

    ''' <summary>
    ''' Clicking the cell that is already current raises no CurrentCellChanged, so a click copies
    ''' the row as well.
    ''' </summary>
    Private Sub grdNutType_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdNutType.Click
        GetNTData2Control()
    End Sub

    Private Sub grdNutType_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdNutType.CurrentCellChanged
        ' Highlights the whole row of the new current cell before its values are copied.
        Me.grdNutType.Select(grdNutType.CurrentCell.RowNumber)
        GetNTData2Control()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Fades the form in by 0.1 a tick and stops the timer once it is fully opaque.
        Opacity = Opacity + 0.1
        If Opacity >= 1 Then
            Timer1.Enabled = False
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Opacity = Opacity - 0.3
        ' Form.Opacity clamps values below 0 to 0, so this exact test is met: from 1 the ticks
        ' give about 0.7, 0.4, 0.1 and then 0.
        If Opacity = 0.0 Then
            ToClose = True
            Close()
            Cursor.Current = Cursors.Default
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        AddNewData()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        CancelAddEdit()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Goes through frmOption_Closing, so the form fades out instead of closing at once.
        Close()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        EditData()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        SaveAddEdit()
    End Sub

    ''' <summary>
    ''' True shows the browse buttons Add, Edit and Close; False shows only Save and Cancel for an
    ''' open add or edit.
    ''' </summary>
    Private Sub ButtonStatus(ByVal blnStatus As Boolean)
        btnAdd.Visible = blnStatus
        btnEdit.Visible = blnStatus
        btnClose.Visible = blnStatus : btnSave.Visible = Not blnStatus : btnCancel.Visible = Not blnStatus
    End Sub

    Private Sub ClearData()
        ' Acts only on the selected tab's fields, using the tab numbering every Select Case in
        ' this form assumes: 0 NutType, 1 IngGroup, 2 Unit.
        Select Case tabOption.SelectedIndex
            Case 0
                lblNTID.Text = "" : txtNTName.Text = ""
            Case 1
                lblIGID.Text = "" : txtIGName.Text = ""
            Case 2
                lblUnitID.Text = "" : txtUnitName.Text = ""
        End Select
    End Sub

    Private Sub txtNTName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNTName.KeyPress
        ' Marking the key handled drops the typed character, so the name box takes typing only
        ' while this tab is adding or editing.
        If ActionFlag_NType = "Add" OrElse ActionFlag_NType = "Edit" Then Exit Sub Else e.Handled = True
    End Sub

    Private Sub BindIngGroupGrid()
        ' Same as BindNutTypeGrid, but for the DataSet table iGroup.
        If ds.Tables("iGroup").Rows.Count = 0 Then
            IsFind = False
            grdIngGroup.DataSource = Nothing
            btnAdd.Enabled = True
            btnEdit.Enabled = False
            Exit Sub
        Else
            IsFind = True
        End If
        With grdIngGroup
            .AllowNavigation = False
            .ReadOnly = True
            .DataSource = ds.Tables("iGroup")
        End With
        grdIngGroup.TableStyles.Clear()

        Dim IDColumnStyle As New DataGridTextBoxColumn
        Dim NameColumnStyle As New DataGridTextBoxColumn

        Dim ts1 As New DataGridTableStyle
        With ts1
            .AlternatingBackColor = Color.LightGoldenrodYellow
            .BackColor = Color.White
            .MappingName = "iGroup"
        End With

        'Edit list's column size
        With IDColumnStyle
            .HeaderText = MyResMgr.GetString("ID")
            .MappingName = "ID"
            .Width = 55
        End With
        With NameColumnStyle
            .HeaderText = MyResMgr.GetString("Name")
            .MappingName = "Name"
            .Width = 150
        End With

        'Add column size to new tablestyle
        ts1.GridColumnStyles.AddRange(New DataGridColumnStyle() _
                                {IDColumnStyle, NameColumnStyle})
        With grdIngGroup
            'Count total record
            Dim font12 As New Font("Tahoma", 10)
            .CaptionFont = font12
            Dim TotRec As Integer = Me.BindingContext(ds, "iGroup").Count
            .CaptionText = String.Format(MyResMgr.GetString("MsgTotalRec"), TotRec)

            'Add datagrid property
            .TableStyles.Add(ts1)
            .ReadOnly = True
        End With
    End Sub

    Private Sub BindUnitGrid()
        If ds.Tables("Unit").Rows.Count = 0 Then
            IsFind = False
            grdUnit.DataSource = Nothing
            btnAdd.Enabled = True
            btnEdit.Enabled = False
            Exit Sub
        Else
            IsFind = True
        End If
        With grdUnit
            .AllowNavigation = False
            .DataSource = ds.Tables("Unit")
            .TableStyles.Clear()
        End With

        Dim IDColumnStyle As New DataGridTextBoxColumn
        Dim NameColumnStyle As New DataGridTextBoxColumn

        Dim ts1 As New DataGridTableStyle
        With ts1
            .AlternatingBackColor = Color.LightGoldenrodYellow
            .BackColor = Color.White
            .MappingName = "Unit"
        End With

        'Edit list's column size
        With IDColumnStyle
            .HeaderText = MyResMgr.GetString("ID")
            .MappingName = "ID"
            .Width = 55
            ' Only the ID column is made read-only in this method; unlike the other two Bind
            ' methods, it does not set the grid's own ReadOnly.
            .ReadOnly = True
        End With
        With NameColumnStyle
            .HeaderText = MyResMgr.GetString("Name")
            .MappingName = "Name"
            .Width = 150
        End With

        'Add column size to new tablestyle
        ts1.GridColumnStyles.AddRange(New DataGridColumnStyle() _
                                {IDColumnStyle, NameColumnStyle})
        With grdUnit
            'Count total record
            Dim font12 As New Font("Tahoma", 10)
            .CaptionFont = font12
            Dim TotRec As Integer = Me.BindingContext(ds, "Unit").Count
            .CaptionText = String.Format(MyResMgr.GetString("MsgTotalRec"), TotRec)

            'Add datagrid property
            .TableStyles.Add(ts1)
        End With
    End Sub

    ''' <summary>
    ''' F2 saves, F3 adds and F4 edits on the selected tab. F3 and F4 act only when no tab is adding
    ''' or editing, and F2 only when one is; its three branches call the same method. Escape cancels
    ''' an open add or edit, and otherwise closes the form through btnClose and its fade-out.
    ''' </summary>
    Private Sub frmOption_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                If ActionFlag_NType = "Add" OrElse ActionFlag_NType = "Edit" Then
                    SaveAddEdit()
                ElseIf ActionFlag_IGroup = "Add" OrElse ActionFlag_IGroup = "Edit" Then
                    SaveAddEdit()
                ElseIf ActionFlag_Unit = "Add" OrElse ActionFlag_Unit = "Edit" Then
                    SaveAddEdit()
                End If
            Case Keys.F3
                If ActionFlag_NType <> "Add" AndAlso ActionFlag_NType <> "Edit" AndAlso ActionFlag_IGroup <> "Add" AndAlso ActionFlag_IGroup <> "Edit" AndAlso ActionFlag_Unit <> "Add" AndAlso ActionFlag_Unit <> "Edit" Then AddNewData()
            Case Keys.F4
                If ActionFlag_NType <> "Add" AndAlso ActionFlag_NType <> "Edit" AndAlso ActionFlag_IGroup <> "Add" AndAlso ActionFlag_IGroup <> "Edit" AndAlso ActionFlag_Unit <> "Add" AndAlso ActionFlag_Unit <> "Edit" Then EditData()
            Case Keys.Escape
                If ActionFlag_NType = "Add" OrElse ActionFlag_NType = "Edit" OrElse ActionFlag_IGroup = "Add" OrElse ActionFlag_IGroup = "Edit" OrElse ActionFlag_Unit = "Add" OrElse ActionFlag_Unit = "Edit" Then
                    CancelAddEdit()
                Else
                    btnClose.PerformClick()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' While any tab is adding or editing, a click that selects another tab is undone: the tab
    ''' saved in Tag is reselected and its name box focused. Otherwise Tag records the newly chosen
    ''' tab. This keeps the open mode on the selected tab, which SaveAddEdit, CancelAddEdit and
    ''' ClearData rely on.
    ''' </summary>
    Private Sub tabOption_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabOption.Click
        If ActionFlag_NType = "Add" OrElse ActionFlag_NType = "Edit" OrElse ActionFlag_IGroup = "Add" OrElse ActionFlag_IGroup = "Edit" OrElse ActionFlag_Unit = "Add" OrElse ActionFlag_Unit = "Edit" Then
            tabOption.SelectedIndex = Me.tabOption.Tag
            Select Case tabOption.SelectedIndex
                Case 0
                    txtNTName.Focus() : txtNTName.SelectAll()
                Case 1
                    txtIGName.Focus() : txtIGName.SelectAll()
                Case 2
                    txtUnitName.Focus() : txtUnitName.SelectAll()
            End Select
        Else
            Me.tabOption.Tag = tabOption.SelectedIndex
        End If
    End Sub

    Private Sub grdIngGroup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdIngGroup.Click
        GetIGData2Control()
    End Sub

    Private Sub grdIngGroup_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdIngGroup.CurrentCellChanged
        Me.grdIngGroup.Select(grdIngGroup.CurrentCell.RowNumber)
        GetIGData2Control()
    End Sub

    Private Sub grdUnit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdUnit.Click
        GetUnitData2Control()
    End Sub

    Private Sub grdUnit_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdUnit.CurrentCellChanged
        Me.grdUnit.Select(grdUnit.CurrentCell.RowNumber)
        GetUnitData2Control()
    End Sub

    ''' <summary>
    ''' ClearData runs in each case before the new ID is set, since it would otherwise blank that
    ''' ID.
    ''' </summary>
    Private Sub AddNewData()
        Select Case tabOption.SelectedIndex
            Case 0
                ActionFlag_NType = "Add"
                ClearData()
                ButtonStatus(False)
                ' The new ID is whatever AutoGenID returns for the database table name; AddSave
                ' later inserts it from this label.
                lblNTID.Text = AutoGenID("NutType").ToString
                ' The grid is disabled so a row click cannot overwrite the label and name box
                ' during the add.
                grdNutType.Enabled = False
                txtNTName.Focus()
            Case 1
                ActionFlag_IGroup = "Add"
                ClearData()
                ButtonStatus(False)
                ' The database name IngGroup is passed here, not the DataSet name iGroup.
                lblIGID.Text = AutoGenID("IngGroup").ToString
                grdIngGroup.Enabled = False
                txtIGName.Focus()
            Case 2
                ActionFlag_Unit = "Add"
                ClearData()
                ButtonStatus(False)
                lblUnitID.Text = AutoGenID("Unit").ToString
                grdUnit.Enabled = False
                txtUnitName.Focus()
        End Select
    End Sub

    Private Sub EditData()
        Select Case tabOption.SelectedIndex
            Case 0
                ' An empty ID label means no row has been picked since the last clear, so the edit
                ' mode is not entered.
                If lblNTID.Text = "" Then Exit Sub
                ActionFlag_NType = "Edit"
                ButtonStatus(False)
                grdNutType.Enabled = False
                txtNTName.Focus() : txtNTName.SelectAll()
            Case 1
                If lblIGID.Text = "" Then Exit Sub
                ActionFlag_IGroup = "Edit"
                ButtonStatus(False)
                grdIngGroup.Enabled = False
                txtIGName.Focus() : txtIGName.SelectAll()
            Case 2
                If lblUnitID.Text = "" Then Exit Sub
                ActionFlag_Unit = "Edit"
                ButtonStatus(False)
                grdUnit.Enabled = False
                txtUnitName.Focus() : txtUnitName.SelectAll()
        End Select
    End Sub

    ''' <summary>
    ''' Validates and writes the selected tab's add or edit. On a blank name or a failed write it
    ''' returns early, leaving the tab in its mode with the name box focused.
    ''' </summary>
    Private Sub SaveAddEdit()
        Select Case tabOption.SelectedIndex
            Case 0
                ' A blank name is rejected before any database call.
                If txtNTName.Text = "" Then
                    MessageBox.Show(MyResMgr.GetString("MsgNutType"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    txtNTName.Focus()
                    Exit Sub
                End If
                If ActionFlag_NType = "Add" Then            'Add Save
                    If Not AddSave("NutType", lblNTID.Text, txtNTName.Text) Then
                        txtNTName.Focus() : txtNTName.SelectAll()
                        Exit Sub
                    End If
                ElseIf ActionFlag_NType = "Edit" Then       'Edit Save
                    If Not EditSave("NutType", lblNTID.Text, txtNTName.Text) Then
                        txtNTName.Focus() : txtNTName.SelectAll()
                        Exit Sub
                    End If
                End If
            Case 1
                If txtIGName.Text = "" Then
                    MessageBox.Show(MyResMgr.GetString("MsgIngGroup"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    txtIGName.Focus()
                    Exit Sub
                End If
                If ActionFlag_IGroup = "Add" Then
                    If Not AddSave("IngGroup", lblIGID.Text, txtIGName.Text) Then
                        txtIGName.Focus() : txtIGName.SelectAll()
                        Exit Sub
                    End If
                ElseIf ActionFlag_IGroup = "Edit" Then
                    If Not EditSave("IngGroup", lblIGID.Text, txtIGName.Text) Then
                        txtIGName.Focus() : txtIGName.SelectAll()
                        Exit Sub
                    End If
                End If
            Case 2
                If txtUnitName.Text = "" Then
                    MessageBox.Show(MyResMgr.GetString("MsgNutUnit"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    txtUnitName.Focus()
                    Exit Sub
                End If
                If ActionFlag_Unit = "Add" Then
                    If Not AddSave("Unit", lblUnitID.Text, txtUnitName.Text) Then
                        txtUnitName.Focus() : txtUnitName.SelectAll()
                        Exit Sub
                    End If
                ElseIf ActionFlag_Unit = "Edit" Then
                    If Not EditSave("Unit", lblUnitID.Text, txtUnitName.Text) Then
                        txtUnitName.Focus() : txtUnitName.SelectAll()
                        Exit Sub
                    End If
                End If
        End Select

        ' Reached after a successful write: the fields and buttons are reset, and all three tables
        ' are reloaded and rebound, so the saved row shows up and every caption count is updated.
        ClearData()
        ButtonStatus(True)
        ' CreateDataSet unbinds every grid before refilling, and it must run before the Bind calls
        ' that read its tables.
        CreateDataSet()
        grdNutType.Enabled = True
        grdIngGroup.Enabled = True
        grdUnit.Enabled = True
        BindNutTypeGrid()
        BindIngGroupGrid()
        BindUnitGrid()
        btnEdit.Enabled = False
        ' The flags of all three tabs are cleared, not only the selected one.
        ActionFlag_NType = ""
        ActionFlag_IGroup = ""
        ActionFlag_Unit = ""
        ' Each grid is moved back to the row last picked in it. After an add, this is the row
        ' picked before Add was pressed, not the new row. Mono's DataGrid takes a current row
        ' only once it is bound and its window exists (a grid on a tab not yet shown has none).
        If grdNutType.DataSource IsNot Nothing AndAlso grdNutType.IsHandleCreated Then grdNutType.CurrentRowIndex = UserSelect_NType
        If grdIngGroup.DataSource IsNot Nothing AndAlso grdIngGroup.IsHandleCreated Then grdIngGroup.CurrentRowIndex = UserSelect_IGroup
        If grdUnit.DataSource IsNot Nothing AndAlso grdUnit.IsHandleCreated Then grdUnit.CurrentRowIndex = UserSelect_Unit
    End Sub

    ''' <summary>
    ''' Asks first. Yes leaves the mode without writing or reloading anything; No returns to the
    ''' name box with the mode still open.
    ''' </summary>
    Private Sub CancelAddEdit()
        Select Case tabOption.SelectedIndex
            Case 0
                If MessageBox.Show(MyResMgr.GetString("MsgCancelAddEdit"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    ButtonStatus(True)
                    btnEdit.Enabled = False
                    ' ClearData empties the ID label, so EditData will not start until a row is
                    ' picked again, matching Edit being disabled just above.
                    ClearData()
                    grdNutType.Enabled = True
                    ActionFlag_NType = ""
                Else
                    txtNTName.Focus() : txtNTName.SelectAll()
                    Exit Sub
                End If
            Case 1
                If MessageBox.Show(MyResMgr.GetString("MsgCancelAddEdit"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    ButtonStatus(True)
                    btnEdit.Enabled = False
                    ClearData()
                    grdIngGroup.Enabled = True
                    ActionFlag_IGroup = ""
                Else
                    txtIGName.Focus() : txtIGName.SelectAll()
                    Exit Sub
                End If
            Case 2
                If MessageBox.Show(MyResMgr.GetString("MsgCancelAddEdit"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    ButtonStatus(True)
                    btnEdit.Enabled = False
                    ClearData()
                    grdUnit.Enabled = True
                    ActionFlag_Unit = ""
                Else
                    txtUnitName.Focus() : txtUnitName.SelectAll()
                    Exit Sub
                End If
        End Select
    End Sub

    Private Sub txtIGName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIGName.Click
        ' A click selects the whole name, so typing replaces it.
        txtIGName.SelectAll()
    End Sub

    Private Sub txtNTName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNTName.Click
        txtNTName.SelectAll()
    End Sub

    Private Sub txtUnitName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUnitName.Click
        txtUnitName.SelectAll()
    End Sub

    Private Sub txtIGName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIGName.KeyPress
        If ActionFlag_IGroup = "Add" OrElse ActionFlag_IGroup = "Edit" Then Exit Sub Else e.Handled = True
    End Sub

    Private Sub txtUnitName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUnitName.KeyPress
        If ActionFlag_Unit = "Add" OrElse ActionFlag_Unit = "Edit" Then Exit Sub Else e.Handled = True
    End Sub

    ''' <summary>
    ''' Inserts one row into the given database table and returns True; after any exception it
    ''' returns False.
    ''' </summary>
    Private Function AddSave(ByVal stTable As String, ByVal IDValue As String, ByVal NameValue As String) As Boolean
        Dim strSqlCmd As String = ""
        Dim com As New OleDbCommand

        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' The ID is written into the SQL text as it stands, so a label holding 7 gives VALUES
        ' (7,?). OleDb parameters are positional, so the single ? takes NameValue whatever name
        ' AddWithValue is given.
        strSqlCmd = "INSERT INTO " & stTable & "(" & "ID, Name" & ") VALUES (" & IDValue & ",?)"

        AddSave = True
        Try
            With Conn
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strConn
                .Open()
            End With

            With com
                .CommandType = System.Data.CommandType.Text
                .CommandText = strSqlCmd
                .Parameters.AddWithValue("@Name", NameValue)
                .Connection = Conn
                .ExecuteNonQuery()
            End With
            ' Reached only if ExecuteNonQuery did not throw.
            MessageBox.Show(MyResMgr.GetString("MsgSaveSuccess"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch
            ' Every exception, whatever its cause, is reported with the same MsgRedundantData
            ' message.
            MessageBox.Show(MyResMgr.GetString("MsgRedundantData"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            AddSave = False
        End Try
        Cursor.Current = System.Windows.Forms.Cursors.Default
    End Function

    ''' <summary>
    ''' Renames the row whose ID equals IDValue. It returns False when no row matched or the command
    ''' threw.
    ''' </summary>
    Private Function EditSave(ByVal stTable As String, ByVal IDValue As String, ByVal NameValue As String) As Boolean
        Dim com As New OleDbCommand
        Dim RecordsAffected As Long = 0
        Dim strSqlCmd As String = ""

        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' For Unit and ID 3 the text is UPDATE Unit SET Name = ? WHERE (ID = 3), with ? bound to
        ' NameValue.
        strSqlCmd = "UPDATE " & stTable & " SET Name = ? " & "WHERE (ID = " & IDValue & ")"

        EditSave = True
        Try
            With Conn
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strConn
                .Open()
            End With

            With com
                .CommandType = System.Data.CommandType.Text
                .CommandText = strSqlCmd
                .Parameters.AddWithValue("@Name", NameValue)
                .Connection = Conn
                RecordsAffected = .ExecuteNonQuery()
            End With
            ' Zero rows changed means no row has that ID. This is reported with MsgNoNutType for
            ' every table and counts as a failure, so SaveAddEdit keeps the edit open.
            If RecordsAffected = 0 Then
                MessageBox.Show(MyResMgr.GetString("MsgNoNutType"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
                EditSave = False
                Exit Function
            End If
            MessageBox.Show(MyResMgr.GetString("MsgEditSuccess"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch myError As Exception
            ' The exception's message is appended to MsgEditError so the cause is shown.
            MessageBox.Show(MyResMgr.GetString("MsgEditError") & myError.Message, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            EditSave = False
        End Try
        Cursor.Current = System.Windows.Forms.Cursors.Default
    End Function

    Private Sub txtIGName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtIGName.KeyDown
        ' Enter saves only while this tab is adding or editing; in browse mode it does nothing
        ' here.
        If ActionFlag_IGroup = "Add" OrElse ActionFlag_IGroup = "Edit" Then
            If e.KeyCode = Keys.Enter Then SaveAddEdit()
        End If
    End Sub

    Private Sub txtNTName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNTName.KeyDown
        If ActionFlag_NType = "Add" OrElse ActionFlag_NType = "Edit" Then
            If e.KeyCode = Keys.Enter Then SaveAddEdit()
        End If
    End Sub

    Private Sub txtUnitName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUnitName.KeyDown
        If ActionFlag_Unit = "Add" OrElse ActionFlag_Unit = "Edit" Then
            If e.KeyCode = Keys.Enter Then SaveAddEdit()
        End If
    End Sub

End Class
