Imports System.Data.OleDb
Imports Microsoft.Win32
Imports System.IO
Imports System.Globalization
Imports System.Resources

Partial Public Class frmImportData

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "Variable"
    ''' <summary>
    ''' Panels are hidden by moving them far off to the left rather than by changing their
    ''' visibility; 8 is the on-screen X used for whichever panel is current.
    ''' </summary>
    Private Const Hidden_X_Value As Integer = -20000
    Private Const Show_X_Value As Integer = 8
    ''' <summary>
    ''' Filled in on Load from the introduction panel's Y, so every panel shares one vertical
    ''' position and only X changes between shown and hidden.
    ''' </summary>
    Private ShowPanelPoint, HidePanelPoint As Point
    ''' <summary>
    ''' The trailing backslash lets a bare file name be appended directly, as in ImportPath &amp;
    ''' name.
    ''' </summary>
    Private ImportPath As String = MyDocPath() & "\QualaDex\Import\"
    ''' <summary>
    ''' One connection is reused by both save functions: each save closes it if open, resets the
    ''' connection string, reopens it, and closes it again in Finally.
    ''' </summary>
    Private ImportConnect As New OleDbConnection
    Private ImportDataDA, ImportNutrientDA As OleDbDataAdapter
    ''' <summary>
    ''' Each is replaced with a new DataSet before every file is read, so tables from an earlier
    ''' file never carry over into the next one.
    ''' </summary>
    Private ImportIngredientDS, ImportRequirementDS As DataSet
    ''' <summary>
    ''' Wizard position: 0 is the introduction, 1 the method panel and 2 the file list; Next and
    ''' Back change it first and then choose what to show.
    ''' </summary>
    Private CurrStep As Integer = 0
    ''' <summary>
    ''' Records whether the last bulk action was check-all, which decides whether the context menu
    ''' offers Check All or Uncheck All.
    ''' </summary>
    Private IsCheckAll As Boolean = False
    ''' <summary>
    ''' All captions and messages are looked up by key in the Message_String resources, so text
    ''' changes belong there rather than in this code.
    ''' </summary>
    Private MyResMgr As New ResourceManager("QualaDex.Message_String", GetType(frmExportData).Module.Assembly)
#End Region

    ''' <summary>
    ''' Derives both panel positions from the introduction panel's designer Y and shows only that
    ''' panel at start.
    ''' </summary>
    Private Sub frmImportData_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowPanelPoint.X = Show_X_Value
        ShowPanelPoint.Y = IntroductionPanel.Location.Y
        HidePanelPoint.X = Hidden_X_Value
        HidePanelPoint.Y = IntroductionPanel.Location.Y

        IntroductionPanel.Location = ShowPanelPoint
    End Sub

    ''' <summary>
    ''' Steps back one stage: going from 2 to 1 returns to the method panel, and from 1 to 0 returns
    ''' to the introduction; the panel being left moves off-screen and the earlier one comes back to
    ''' X = 8.
    ''' </summary>
    Private Sub ButtonBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBack.Click
        CurrStep -= 1
        Select Case CurrStep
            Case 0
                ButtonBack.Visible = False
                ButtonNext.Visible = True
                ButtonImport.Visible = False
                ImportGroupBox.Text = MyResMgr.GetString("MsgImportStepOne")
                IntroductionPanel.Location = ShowPanelPoint
                Step1Panel.Location = HidePanelPoint
            Case 1
                ButtonBack.Visible = True
                ButtonNext.Visible = True
                ButtonImport.Visible = False
                ImportGroupBox.Text = MyResMgr.GetString("MsgImportStepTwo")
                Step1Panel.Location = ShowPanelPoint
                Step2Panel.Location = HidePanelPoint
        End Select
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Dispatches on two radio choices: the data kind (ingredient or requirement) and the method
    ''' (ticked files from the list, or one chosen file).
    ''' </summary>
    Private Sub ButtonImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonImport.Click
        If IngredientRadioButton.Checked Then ' Ingredient
            If Method1RadioButton.Checked Then
                ImportIngredientMethodOne()
            Else
                ImportIngredientMethodTwo()
            End If
        Else
            If Method1RadioButton.Checked Then
                ImportRequirementMethodOne()
            Else
                ImportRequirementMethodTwo()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Advances the wizard. At step 1 the buttons depend on the method: with method two Import
    ''' replaces Next, so step 2 is reached only with method one, where the folder is scanned to
    ''' fill the list.
    ''' </summary>
    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        CurrStep += 1
        Select Case CurrStep
            Case 1
                ButtonBack.Visible = True
                If Method1RadioButton.Checked Then
                    ButtonNext.Visible = True
                    ButtonImport.Visible = False
                Else
                    ButtonNext.Visible = False
                    ButtonImport.Visible = True
                End If
                ImportGroupBox.Text = MyResMgr.GetString("MsgImportStepTwo")
                IntroductionPanel.Location = HidePanelPoint
                Step1Panel.Location = ShowPanelPoint
            Case 2
                ' The list is rebuilt on every arrival at step 2, so files added to the folder in
                ' the meantime appear, and the data kind chosen earlier decides the extension
                ' searched.
                AddFile2ListView()
                ButtonBack.Visible = True
                ButtonNext.Visible = False
                ButtonImport.Visible = True
                ImportGroupBox.Text = MyResMgr.GetString("MsgImportStepThree")
                Step1Panel.Location = HidePanelPoint
                Step2Panel.Location = ShowPanelPoint
        End Select
    End Sub

    ''' <summary>
    ''' Imports every ticked file from the import folder in turn and shows progress in a status
    ''' window. Each file is saved in its own transaction, so a file that fails to save shows its
    ''' own error and the loop moves on, while earlier files stay committed.
    ''' </summary>
    Private Sub ImportIngredientMethodOne()
        Dim SelectedItem As Integer = ImportListView.CheckedItems.Count
        If SelectedItem > 0 Then
            Dim MyItem As ListView.CheckedListViewItemCollection = ImportListView.CheckedItems
            Dim ExitMsg As Boolean = False
            Dim frmDataStatus As New frmStatus
            Dim BreakLoop As Boolean = False

            ' Lets pending window messages run before the status window appears.
            Application.DoEvents()
            frmDataStatus.Type = frmStatus.StatusType.Scan
            frmDataStatus.Show()
            For Each Selected As ListViewItem In MyItem
                ImportIngredientDS = New DataSet
                ' The first column holds the file name, which is joined to ImportPath to give the
                ' full path.
                Dim ImportIngredientFileName As String = Selected.SubItems(0).Text
                frmDataStatus.Message = String.Format(MyResMgr.GetString("MsgImportingIngredient"), ImportIngredientFileName)
                ImportIngredientDS.ReadXml(ImportPath & ImportIngredientFileName)
                Dim IngredientID As String = ""
                ' A file is accepted only if its XML yields an IngredientData table; the first row
                ' of that table supplies the name shown in the status message.
                If ImportIngredientDS.Tables.Contains("IngredientData") Then
                    frmDataStatus.Message = String.Format(MyResMgr.GetString("MsgImportingIngredient"), ImportIngredientDS.Tables("IngredientData").Rows(0).Item("Name"))
                    ' With Continue chosen, a newly generated ID replaces the file's own;
                    ' otherwise the empty string tells SaveIngredientData to use the ID stored in
                    ' the file.
                    If ContinueRadioButton.Checked Then
                        IngredientID = AutoGenID("Ingredient").ToString
                    End If
                    ' Save to database
                    If SaveIngredientData(ImportIngredientDS, IngredientID) Then
                        frmDataStatus.Message = String.Format(MyResMgr.GetString("MsgImportIngredientSuccess"), ImportIngredientFileName)
                    End If
                Else ' Invalid import Ingredient file
                    ' A file without the table stops the whole batch: the status window closes, a
                    ' warning names the file and the form stays open, while files saved earlier in
                    ' the loop remain in the database.
                    frmDataStatus.Close()
                    Dim szResponse As String = String.Format(MyResMgr.GetString("MsgNotIngredientFile"), (ImportIngredientFileName))
                    MessageBox.Show(szResponse, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    BreakLoop = True
                    Exit For
                End If
            Next
            ' Reached after every ticked file was processed, even if some saves failed; with no
            ' ticked items the method does nothing at all.
            If Not BreakLoop Then
                frmDataStatus.Close()
                MessageBox.Show(MyResMgr.GetString("MsgImportSuccess"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Imports the single file named in the text box. Exceptions from reading the file are caught
    ''' here and shown; save errors are reported inside SaveIngredientData, which then returns False
    ''' and leaves the form open.
    ''' </summary>
    Private Sub ImportIngredientMethodTwo()
        ' FileInfo is used only to get the bare name for messages; the read itself uses the full
        ' path from the text box.
        Dim IngredientImportFi As New FileInfo(FileNameTextBox.Text)
        ImportIngredientDS = New DataSet
        Try
            Dim ImportIngredientFileName As String = IngredientImportFi.Name
            ImportIngredientDS.ReadXml(FileNameTextBox.Text)
            Dim IngredientID As String = ""
            If ImportIngredientDS.Tables.Contains("IngredientData") Then
                If ContinueRadioButton.Checked Then
                    IngredientID = AutoGenID("Ingredient").ToString
                End If
                ' Save to database
                If SaveIngredientData(ImportIngredientDS, IngredientID) Then
                    Dim szResponse As String = String.Format(MyResMgr.GetString("MsgImportIngredientSuccess"), ImportIngredientFileName)
                    MessageBox.Show(szResponse, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.Close()
                End If
            Else
                Dim msg As String = String.Format(MyResMgr.GetString("MsgNotIngredientFile"), ImportIngredientFileName)
                MessageBox.Show(msg, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception
            MessageBox.Show(MyResMgr.GetString("MsgError") & ex.Message, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as ImportIngredientMethodOne, except that it expects a RequirementData table and
    ''' saves through SaveRequirementData, with one transaction per file.
    ''' </summary>
    Private Sub ImportRequirementMethodOne()
        Dim SelectedItem As Integer = ImportListView.CheckedItems.Count
        If SelectedItem > 0 Then
            Dim MyItem As ListView.CheckedListViewItemCollection = ImportListView.CheckedItems
            Dim ExitMsg As Boolean = False
            Dim frmDataStatus As New frmStatus
            Dim BreakLoop As Boolean = False
            Application.DoEvents()
            frmDataStatus.Type = frmStatus.StatusType.Scan
            frmDataStatus.Show()
            For Each Selected As ListViewItem In MyItem
                ImportRequirementDS = New DataSet
                Dim ImportRequirementFileName As String = Selected.SubItems(0).Text
                frmDataStatus.Message = String.Format(MyResMgr.GetString("MsgImportingRequirement"), ImportRequirementFileName)
                ImportRequirementDS.ReadXml(ImportPath & ImportRequirementFileName)
                Dim RequirementID As String = ""
                ' A file without RequirementData stops the batch exactly as in the ingredient
                ' import, leaving earlier saved files in place.
                If ImportRequirementDS.Tables.Contains("RequirementData") Then
                    frmDataStatus.Message = String.Format(MyResMgr.GetString("MsgImportingRequirement"), ImportRequirementDS.Tables("RequirementData").Rows(0).Item("Name"))
                    If ContinueRadioButton.Checked Then
                        RequirementID = AutoGenID("Requirement").ToString
                    End If
                    ' Save to database
                    If SaveRequirementData(ImportRequirementDS, RequirementID) Then
                        frmDataStatus.Message = String.Format(MyResMgr.GetString("MsgImportRequirementSuccess"), ImportRequirementFileName)
                    End If
                Else ' Invalid import Requirement file
                    frmDataStatus.Close()
                    Dim msg As String = String.Format(MyResMgr.GetString("MsgNotRequirementFile"), ImportRequirementFileName)
                    MessageBox.Show(msg, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    BreakLoop = True
                    Exit For
                End If
            Next
            If Not BreakLoop Then
                frmDataStatus.Close()
                MessageBox.Show(MyResMgr.GetString("MsgImportSuccess"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Requirement counterpart of ImportIngredientMethodTwo: one chosen file, read errors shown in
    ''' a message box, and the form closed only after a successful save.
    ''' </summary>
    Private Sub ImportRequirementMethodTwo()
        Dim RequirementImportFi As New FileInfo(FileNameTextBox.Text)
        ImportRequirementDS = New DataSet
        Try
            Dim ImportRequirementFileName As String = RequirementImportFi.Name
            ImportRequirementDS.ReadXml(FileNameTextBox.Text)
            Dim RequirementID As String = ""
            If ImportRequirementDS.Tables.Contains("RequirementData") Then
                If ContinueRadioButton.Checked Then
                    RequirementID = AutoGenID("Requirement").ToString
                End If
                ' Save to database
                If SaveRequirementData(ImportRequirementDS, RequirementID) Then
                    Dim szResponse As String = String.Format(MyResMgr.GetString("MsgImportRequirementSuccess"), ImportRequirementFileName)
                    MessageBox.Show(szResponse, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.Close()
                End If
            Else
                Dim msg As String = String.Format(MyResMgr.GetString("MsgNotRequirementFile"), ImportRequirementFileName)
                MessageBox.Show(msg, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception
            MessageBox.Show(MyResMgr.GetString("MsgError") & ex.Message, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the buttons in step with the chosen method. Method one goes on through Next to the
    ''' file list; method two imports directly and enables the file picker, and Import stays
    ''' disabled until SelectFileButton_Click receives a file.
    ''' </summary>
    Private Sub Method1RadioButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Method1RadioButton.CheckedChanged
        If Method1RadioButton.Checked Then
            ButtonImport.Visible = False
            ButtonImport.Enabled = True
            ButtonNext.Visible = True
            SelectFileButton.Enabled = False
            FileNameTextBox.Enabled = False
        Else
            ButtonImport.Visible = True
            ButtonImport.Enabled = False
            ButtonNext.Visible = False
            SelectFileButton.Enabled = True
            FileNameTextBox.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Opens a single-file dialog in the import folder, filtered to .FMI or .FMR by the data kind,
    ''' and copies the chosen full path into the text box that the method-two imports read.
    ''' </summary>
    Private Sub SelectFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectFileButton.Click
        Dim SelectFileDialog As New OpenFileDialog()
        With SelectFileDialog
            .AddExtension = True
            .CheckFileExists = True
            .CheckPathExists = True
            .DefaultExt = "FMI"
            If IngredientRadioButton.Checked Then
                .Filter = "QualaDex Ingredient Import Files (*.FMI)|*.FMI"
            Else
                .Filter = "QualaDex Requirement Import Files (*.FMR)|*.FMR"
            End If
            .InitialDirectory = ImportPath
            .Multiselect = False
            ' RestoreDirectory puts the process's current directory back after the dialog closes.
            .RestoreDirectory = True
            .Title = MyResMgr.GetString("MsgImportTitle")
            .ValidateNames = True
        End With

        If SelectFileDialog.ShowDialog() = DialogResult.OK Then
            FileNameTextBox.Text = SelectFileDialog.FileName
            ButtonImport.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Fills the list with the name, size in bytes and creation time of each matching file in the
    ''' import folder, showing a wait cursor while it scans.
    ''' </summary>
    Private Sub AddFile2ListView()
        Cursor.Current = Cursors.WaitCursor
        Dim SearchType As String = ""
        ImportListView.Items.Clear()
        Dim di As New DirectoryInfo(ImportPath)

        Dim aryFi As FileInfo()
        Dim fi As FileInfo
        Dim LV1 As ListViewItem
        Dim ArrayStr() As String
        Dim Counter As Integer = 0
        ' Creation times are formatted with th-TH culture settings, and False means the user's own
        ' overrides of that culture are not applied.
        Dim MyCultureInfo As New CultureInfo("th-TH", False)

        If IngredientRadioButton.Checked Then
            SearchType = "*.FMI"
        Else
            SearchType = "*.FMR"
        End If

        ' The import folder is made on first use, because GetFiles throws when it does not exist.
        di.Create()
        aryFi = di.GetFiles(SearchType)

        For Each fi In aryFi
            ' ReDim gives a new three-element array on each pass, so each ListViewItem gets its
            ' own subitem texts.
            ReDim ArrayStr(2)
            ArrayStr(0) = fi.Name
            ' The Long size is converted implicitly to a string holding the byte count.
            ArrayStr(1) = fi.Length
            ArrayStr(2) = fi.CreationTime.ToString(MyCultureInfo)
            LV1 = New ListViewItem(ArrayStr)
            ImportListView.Items.Add(LV1)
            ' Counter matches the index of the item just added because the list was cleared first;
            ' image 0 marks ingredient files and image 1 marks requirement files.
            If IngredientRadioButton.Checked Then
                ImportListView.Items(Counter).ImageIndex = 0
            Else
                ImportListView.Items(Counter).ImageIndex = 1
            End If
            Counter += 1
        Next
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Writes one ingredient from an imported DataSet: the Ingredient row, then its name and
    ''' description through a stored query, then one IngNut row per IngredientNutrient row, all in
    ''' one transaction. Returns True after the commit. On any error it shows the message, rolls
    ''' back if a transaction was begun and returns False; the connection is closed in every case.
    ''' </summary>
    Private Function SaveIngredientData(ByVal IngredientDataSet As DataSet, ByVal IngredientID As String) As Boolean
        Dim Cmd As OleDbCommand
        Dim Trans As OleDbTransaction
        Try
            Dim InsertStr As String
            ' Only the first IngredientData row is read; any further rows are not used.
            Dim IngredientRow As DataRow = IngredientDataSet.Tables("IngredientData").Rows(0)
            With IngredientRow
                ' An empty ID means the file's own ID column is kept.
                If IngredientID = "" Then
                    IngredientID = .Item("ID")
                End If
                InsertStr = "INSERT INTO Ingredient " & _
                "(ID, IngGroupID, CompanyID, UnitID, PackSize, Price, MinLimit, " & _
                "MaxLimit, Moisture, StartQuantity, CreatedOn, UpdatedOn) VALUES (" & _
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            End With

            ' The connection is closed first so its connection string can be reassigned, because
            ' ADO.NET does not allow that on an open connection.
            With ImportConnect
                If .State = ConnectionState.Open Then
                    .Close()
                End If
                .ConnectionString = strConn
                .Open()
            End With

            Cmd = ImportConnect.CreateCommand
            Trans = ImportConnect.BeginTransaction
            With Cmd
                .Connection = ImportConnect
                ' A command on a connection with a pending transaction must be enlisted in it,
                ' otherwise ExecuteNonQuery throws.
                .Transaction = Trans
                .CommandType = CommandType.Text
                .CommandText = InsertStr
                ' OLE DB binds ? placeholders by position, so these parameters must stay in the
                ' column order of InsertStr, and their names are only labels. Val takes the
                ' leading number from the text as a Double: "12.5kg" gives 12.5 and empty text
                ' gives 0.
                .Parameters.AddWithValue("ID", Val(IngredientID))
                .Parameters.AddWithValue("IngGroupID", Val(IngredientRow.Item("IngGroupID")))
                .Parameters.AddWithValue("CompanyID", Val(IngredientRow.Item("CompanyID")))
                .Parameters.AddWithValue("UnitID", Val(IngredientRow.Item("UnitID")))
                .Parameters.AddWithValue("PackSize", Val(IngredientRow.Item("PackSize")))
                .Parameters.AddWithValue("Price", Val(IngredientRow.Item("Price")))
                .Parameters.AddWithValue("MinLimit", Val(IngredientRow.Item("MinLimit")))
                .Parameters.AddWithValue("MaxLimit", Val(IngredientRow.Item("MaxLimit")))
                .Parameters.AddWithValue("Moisture", Val(IngredientRow.Item("Moisture")))
                .Parameters.AddWithValue("StartQuantity", Val(IngredientRow.Item("StartQuantity")))
                ' Keeps the first 19 characters of the XML timestamp, in the pattern
                ' yyyy-MM-ddTHH:mm:ss, which drops any fraction or offset. It then replaces the T
                ' with a space before parsing with the invariant culture.
                .Parameters.Add("CreatedOn", OleDbType.Date).Value = DateTime.Parse(Mid(IngredientRow.Item("CreatedOn"), 1, 19).ToString.Replace("T", " "), CultureInfo.InvariantCulture)
                .Parameters.Add("UpdatedOn", OleDbType.Date).Value = DateTime.Parse(Mid(IngredientRow.Item("UpdatedOn"), 1, 19).ToString.Replace("T", " "), CultureInfo.InvariantCulture)
                .ExecuteNonQuery()

                ' The same command is reused for the stored query; its parameters are cleared and
                ' again bound by position, so name, description and ID must keep this order.
                .Parameters.Clear()
                .Parameters.Add("IngredientName", IngredientDataSet.Tables("IngredientData").Rows(0).Item("Name"))
                .Parameters.Add("IngredientDescription", IngredientDataSet.Tables("IngredientData").Rows(0).Item("Description"))
                ' Here the ID is passed as the string itself, whereas the insert above passed Val
                ' of it.
                .Parameters.Add("IngredientID", IngredientID)
                .CommandType = CommandType.StoredProcedure
                .CommandText = "QryUpdateIngredientNameDescription"
                .ExecuteNonQuery()
            End With

            ' Nutrient rows are optional; a file without that table saves only the ingredient
            ' itself.
            If IngredientDataSet.Tables.Contains("IngredientNutrient") Then
                ' Each nutrient row becomes one IngNut row keyed by the same ingredient ID used in
                ' the first insert.
                For IndexI As Integer = 0 To IngredientDataSet.Tables("IngredientNutrient").Rows.Count - 1
                    Dim NutrientRow As DataRow = IngredientDataSet.Tables("IngredientNutrient").Rows(IndexI)
                    InsertStr = "INSERT INTO IngNut (IngID, OrderID, " & _
                                "NutID, NutValue) VALUES (?, ?, ?, ?)"
                    With Cmd
                        .CommandType = CommandType.Text
                        .CommandText = InsertStr
                        .Parameters.Clear()
                        .Parameters.AddWithValue("IngID", Val(IngredientID))
                        .Parameters.AddWithValue("OrderID", Val(NutrientRow.Item("OrderID")))
                        .Parameters.AddWithValue("NutID", Val(NutrientRow.Item("NutID")))
                        .Parameters.AddWithValue("NutValue", Val(NutrientRow.Item("NutValue")))
                        .ExecuteNonQuery()
                    End With
                Next
            End If
            ' A failure in any earlier statement jumps to Catch before this point, so the
            ' ingredient and its nutrient rows are rolled back together.
            Trans.Commit()
            Return True
        Catch ex As Exception
            MessageBox.Show(MyResMgr.GetString("MsgSaveError") & ex.Message, MyResMgr.GetString("MsgCaption"), _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Trans is still Nothing if reading the row or opening the connection failed before
            ' the transaction began.
            If Trans IsNot Nothing Then
                Trans.Rollback()
            End If
            Return False
        Finally
            ImportConnect.Close()
        End Try
    End Function

    ''' <summary>
    ''' Requirement counterpart of SaveIngredientData. It inserts the ID and timestamps into
    ''' Requirement, sets the name and description with a stored query, and adds one ReqNut row per
    ''' RequirementNutrient row, all in one transaction with the same rollback and close handling.
    ''' </summary>
    Private Function SaveRequirementData(ByVal RequirementDataSet As DataSet, ByVal ReqID As String) As Boolean
        Dim Cmd As OleDbCommand
        Dim Trans As OleDbTransaction
        Try
            Dim InsertStr As String
            Dim RequirementRow As DataRow = RequirementDataSet.Tables("RequirementData").Rows(0)
            With RequirementRow
                If ReqID = "" Then
                    ReqID = .Item("ID")
                End If
                InsertStr = "INSERT INTO Requirement " & _
                "(ID, CreatedOn, UpdatedOn) VALUES (?, ?, ?)"
            End With

            With ImportConnect
                If .State = ConnectionState.Open Then
                    .Close()
                End If
                .ConnectionString = strConn
                .Open()
            End With

            Cmd = ImportConnect.CreateCommand
            Trans = ImportConnect.BeginTransaction
            With Cmd
                .Connection = ImportConnect
                .Transaction = Trans
                .CommandType = CommandType.Text
                .CommandText = InsertStr
                .Parameters.AddWithValue("ID", Val(ReqID))
                ' Same timestamp handling as the ingredient save: the first 19 characters are
                ' kept, T becomes a space, and the result is parsed with the invariant culture.
                .Parameters.Add("CreatedOn", OleDbType.Date).Value = DateTime.Parse(Mid(RequirementRow.Item("CreatedOn"), 1, 19).ToString.Replace("T", " "), CultureInfo.InvariantCulture)
                .Parameters.Add("UpdatedOn", OleDbType.Date).Value = DateTime.Parse(Mid(RequirementRow.Item("UpdatedOn"), 1, 19).ToString.Replace("T", " "), CultureInfo.InvariantCulture)
                .ExecuteNonQuery()

                .Parameters.Clear()
                .Parameters.Add("RequirementName", RequirementDataSet.Tables("RequirementData").Rows(0).Item("Name"))
                .Parameters.Add("RequirementDescription", RequirementDataSet.Tables("RequirementData").Rows(0).Item("Description"))
                .Parameters.Add("RequirementID", ReqID)
                .CommandType = CommandType.StoredProcedure
                .CommandText = "QryUpdateRequirementNameDescription"
                .ExecuteNonQuery()
            End With

            If RequirementDataSet.Tables.Contains("RequirementNutrient") Then
                For IndexI As Integer = 0 To RequirementDataSet.Tables("RequirementNutrient").Rows.Count - 1
                    Dim NutrientRow As DataRow = RequirementDataSet.Tables("RequirementNutrient").Rows(IndexI)
                    ' Each nutrient row carries OrderID, NutID, Min_Value, Max_Value and
                    ' Ana_Value, bound by position in exactly this order.
                    InsertStr = "INSERT INTO ReqNut (ReqID, OrderID, " & _
                                "NutID, Min_Value, Max_Value, Ana_Value) VALUES (?, ?, ?, ?, ?, ?)"
                    With Cmd
                        .CommandType = CommandType.Text
                        .CommandText = InsertStr
                        .Parameters.Clear()
                        .Parameters.AddWithValue("ReqID", Val(ReqID))
                        .Parameters.AddWithValue("OrderID", Val(NutrientRow.Item("OrderID")))
                        .Parameters.AddWithValue("NutID", Val(NutrientRow.Item("NutID")))
                        .Parameters.AddWithValue("Min_Value", Val(NutrientRow.Item("Min_Value")))
                        .Parameters.AddWithValue("Max_Value", Val(NutrientRow.Item("Max_Value")))
                        .Parameters.AddWithValue("Ana_Value", Val(NutrientRow.Item("Ana_Value")))
                        .ExecuteNonQuery()
                    End With
                Next
            End If
            Trans.Commit()
            Return True
        Catch ex As Exception
            MessageBox.Show(MyResMgr.GetString("MsgSaveError") & ex.Message, MyResMgr.GetString("MsgCaption"), _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
            If Trans IsNot Nothing Then
                Trans.Rollback()
            End If
            Return False
        Finally
            ImportConnect.Close()
        End Try
    End Function

    ''' <summary>
    ''' Builds the right-click menu before showing it where the mouse was released. Over empty space
    ''' only the bulk items apply. Over an item, that item is selected first, which the single Check
    ''' and Uncheck handlers rely on, and only whichever of Check or Uncheck would change its state
    ''' is shown.
    ''' </summary>
    Private Sub ImportListView_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ImportListView.MouseUp
        Dim location As Point
        location.X = e.X
        location.Y = e.Y
        If e.Button = MouseButtons.Right Then
            If ImportListView.GetItemAt(e.X, e.Y) Is Nothing Then
                CheckMenuItem.Visible = False
                UnCheckMenuItem.Visible = False
                ' Only one bulk item is offered, chosen from the last bulk action rather than from
                ' the items' current check marks.
                If IsCheckAll Then
                    CheckAllMenuItem.Visible = False
                    CheckAllMenuItem.Enabled = False
                    UnCheckAllMenuItem.Visible = True
                    UnCheckAllMenuItem.Enabled = True
                Else
                    CheckAllMenuItem.Visible = True
                    CheckAllMenuItem.Enabled = True
                    UnCheckAllMenuItem.Visible = False
                    UnCheckAllMenuItem.Enabled = False
                End If
                ImportContextMenu.Show(ImportListView, location)
            Else
                ImportListView.GetItemAt(e.X, e.Y).Selected = True
                If ImportListView.GetItemAt(e.X, e.Y).Checked Then
                    CheckMenuItem.Visible = False
                    CheckMenuItem.Enabled = False
                    UnCheckMenuItem.Visible = True
                    UnCheckMenuItem.Enabled = True
                Else
                    CheckMenuItem.Visible = True
                    CheckMenuItem.Enabled = True
                    UnCheckMenuItem.Visible = False
                    UnCheckMenuItem.Enabled = False
                End If
                If IsCheckAll Then
                    CheckAllMenuItem.Visible = False
                    CheckAllMenuItem.Enabled = False
                    UnCheckAllMenuItem.Visible = True
                    UnCheckAllMenuItem.Enabled = True
                Else
                    CheckAllMenuItem.Visible = True
                    CheckAllMenuItem.Enabled = True
                    UnCheckAllMenuItem.Visible = False
                    UnCheckAllMenuItem.Enabled = False
                End If
                ImportContextMenu.Show(ImportListView, location)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ticks every listed item and records that the last bulk action was check-all; on an empty
    ''' list the loop body never runs and the flag keeps its old value.
    ''' </summary>
    Private Sub CheckAllMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckAllMenuItem.Click
        Dim CurrItem As Integer
        For CurrItem = 0 To ImportListView.Items.Count - 1
            ImportListView.Items(CurrItem).Checked = True
            IsCheckAll = True
        Next
    End Sub

    Private Sub CheckMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMenuItem.Click
        ' Acts on the item the MouseUp handler selected just before the menu opened.
        ImportListView.SelectedItems(0).Checked = True
    End Sub

    ''' <summary>
    ''' Clears every tick and records that the last bulk action was uncheck-all; on an empty list
    ''' the flag keeps its old value.
    ''' </summary>
    Private Sub UnCheckAllMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnCheckAllMenuItem.Click
        Dim CurrItem As Integer
        For CurrItem = 0 To ImportListView.Items.Count - 1
            ImportListView.Items(CurrItem).Checked = False
            IsCheckAll = False
        Next
    End Sub

    Private Sub UnCheckMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnCheckMenuItem.Click
        ' Acts on the item the MouseUp handler selected, the same one that was checked to decide
        ' that this menu entry was shown.
        ImportListView.SelectedItems(0).Checked = False
    End Sub
End Class
