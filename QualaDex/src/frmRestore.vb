' Restores the application's data file from a backup archive. On load it builds a four-column list
' from the BackupFiles table. The user either picks a row or types or browses for a file name, and
' OK unzips that archive over Data\FeedData.FMD under the application path. Closing is deferred so
' the form can fade out: the first close request is cancelled, tmrExit fades the form, and the
' form then closes through the ToClose flag. All user-facing text comes from the
' QualaDex.Message_String resources.
#Region "Imports"
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Resources
#End Region

Partial Public Class frmRestore
    Inherits System.Windows.Forms.Form

#Region "Declaration"
    ''' <summary>
    ''' False until the fade-out finishes. While it is False, every Closing event is cancelled and
    ''' turned into a fade.
    ''' </summary>
    Private ToClose As Boolean
#End Region

#Region "Form Events procedure"
    Private MyResMgr As ResourceManager = New ResourceManager("QualaDex.Message_String", GetType(frmRestore).Module.Assembly)

    ''' <summary>
    ''' Every close request, including btnCancel's, is first cancelled here and handed to tmrExit.
    ''' The close that tmrExit makes after setting ToClose passes through untouched.
    ''' </summary>
    Private Sub frmRestore_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If Not ToClose Then
            Cursor.Current = Cursors.WaitCursor
            e.Cancel = True
            Me.tmrExit.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The columns must exist before rows are added, because each row's four strings fill the
    ''' columns in the order FormatListView creates them.
    ''' </summary>
    Private Sub frmRestore_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FormatListView()
        AddData2ListView()
    End Sub
#End Region

#Region "Timer Events procedure"
    ''' <summary>
    ''' Each tick raises opacity by 0.1, so a form starting fully transparent reaches 1 after about
    ''' ten ticks and the timer stops itself.
    ''' </summary>
    Private Sub tmrStart_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrStart.Tick
        Me.Opacity = Me.Opacity + 0.1
        If Me.Opacity >= 1 Then Me.tmrStart.Enabled = False
    End Sub

    ''' <summary>
    ''' Opacity drops by 0.3 per tick. Only when it reads 0 is ToClose set, so the Close call on the
    ''' next line is allowed to complete.
    ''' </summary>
    Private Sub tmrExit_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrExit.Tick
        Me.Opacity = Me.Opacity - 0.3
        If Me.Opacity = 0 Then
            ToClose = True
            Me.Close()
            Cursor.Current = Cursors.Default
        End If
    End Sub
#End Region

#Region "Button Events procedure"
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub

    ''' <summary>
    ''' The target is always the same data file. Only the source archive varies, and it comes from
    ''' either the typed name or the selected list row.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim MsgStr As String = "" : Dim TargetFileName As String = AppPath() & "\Data\FeedData.FMD" : Dim ZipFileName As String = ""

        Cursor.Current = Cursors.WaitCursor

        MsgStr = MyResMgr.GetString("MsgRestore1") & vbCr & vbLf & MyResMgr.GetString("MsgRestore2")
        If MessageBox.Show(MsgStr, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then Exit Sub
        ' The radio button decides which source is used. A typed name is ignored unless
        ' rdbSelectedRestore is checked.
        If Me.rdbSelectedRestore.Checked Then
            If Me.txtRestoreFileName.Text <> "" Then
                ' EndsWith ignores case here, so a name ending in lower-case ".fmb" is used
                ' as it stands.
                If Me.txtRestoreFileName.Text.EndsWith(".FMB", System.StringComparison.OrdinalIgnoreCase) Then
                    ZipFileName = Me.txtRestoreFileName.Text
                Else
                    ' A name without the backup extension gets it appended, so "mybackup" becomes
                    ' "mybackup.FMB".
                    ZipFileName = Me.txtRestoreFileName.Text & ".FMB"
                End If
            ElseIf Me.txtRestoreFileName.Text = "" Then
                MessageBox.Show(MyResMgr.GetString("MsgRestoreFile"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Me.txtRestoreFileName.Focus()
                Exit Sub
            End If
        Else
            If Me.lsvRestore.SelectedItems.Count = 0 Then
                MessageBox.Show(MyResMgr.GetString("MsgRestoreFile"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Me.lsvRestore.Focus()
                Exit Sub
            End If
            ' SubItems(1) is the FileName column, and stored names are joined to the Backup folder
            ' under the user's Documents path.
            ZipFileName = MyDocPath() & "\QualaDex\Backup\" & Me.lsvRestore.SelectedItems(0).SubItems(1).Text
        End If

        ' RestoreFile never throws to the caller, so exactly one result message is shown, whether
        ' it reports success or an error.
        MsgStr = RestoreFile(ZipFileName, TargetFileName)
        MessageBox.Show(MsgStr, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' The chosen path is copied into the text box and the typed-name option is checked, so OK
    ''' restores from this file.
    ''' </summary>
    Private Sub btnRestoreFileName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestoreFileName.Click
        Dim sfdlg As New SaveFileDialog()
        With sfdlg
            .AddExtension = True
            .CheckFileExists = False
            .CheckPathExists = False
            .DefaultExt = "FMB"
            .Filter = "QualaDex Backup Files (*.FMB)|*.FMB"
            .InitialDirectory = MyDocPath() & "\QualaDex\Backup"
            .OverwritePrompt = True
            .RestoreDirectory = True
            .Title = MyResMgr.GetString("MsgRestoreTitle")
            .ValidateNames = False
        End With
        If sfdlg.ShowDialog() = DialogResult.OK Then
            Me.txtRestoreFileName.Text = sfdlg.FileName
            Me.rdbSelectedRestore.Checked = True
        End If
    End Sub

    Private Sub rdbSelectedRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbSelectedRestore.Click
        Me.txtRestoreFileName.Focus()
    End Sub
#End Region

#Region "Sub Routine procedure"
    ''' <summary>
    ''' Any exception from UnZipFile becomes the MsgError text followed by the exception message.
    ''' The function therefore returns the text to display instead of raising an error.
    ''' </summary>
    Private Function RestoreFile(ByVal ZipFileName As String, ByVal TargetFileName As String) As String
        Try
            UnZipFile(ZipFileName, TargetFileName)
            RestoreFile = MyResMgr.GetString("MsgRestoreSuccess")
        Catch ex As Exception
            RestoreFile = MyResMgr.GetString("MsgError") & ex.Message
        End Try
    End Function

    ''' <summary>
    ''' The column order defines the meaning of arrListItem's indices 0 to 3 in AddData2ListView.
    ''' </summary>
    Private Sub FormatListView()
        With lsvRestore
            .Columns.Add(MyResMgr.GetString("ID"), 40, HorizontalAlignment.Center)
            .Columns.Add(MyResMgr.GetString("FileName"), 140, HorizontalAlignment.Left)
            .Columns.Add(MyResMgr.GetString("BackupDate"), 140, HorizontalAlignment.Center)
            .Columns.Add(MyResMgr.GetString("Description"), 270, HorizontalAlignment.Left)
            .View = View.Details
            .GridLines = True
        End With
    End Sub

    Private Sub AddData2ListView()
        Dim ListItemData() As String : Dim cnn As New OleDbConnection(), da As OleDbDataAdapter, ds As New DataSet()
        ' Rows are read in ID order, so the list shows backups in that order.
        Dim commandText As String = "SELECT * FROM BackupFiles ORDER BY ID" : Dim RecCount As Integer : Dim i As Integer
        Dim lstItem As ListViewItem : Dim arrListItem() As String : Dim ListItemDate As DateTime : Dim ListItemCode As Long

        With cnn
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strConn
            .Open()
        End With

        If ds.Tables("BackupList") IsNot Nothing Then ds.Tables("BackupList").Clear()
        da = New OleDbDataAdapter(commandText, cnn)
        da.Fill(ds, "BackupList")

        RecCount = ds.Tables("BackupList").Rows.Count
        If RecCount > 0 Then
            For i = 0 To RecCount - 1
                ReDim arrListItem(3)
                With ds.Tables("BackupList")
                    ' Null database values get defaults: -1 for ID and an empty string for
                    ' FileName and Description.
                    ListItemCode = DBUtil.Null_Long(.Rows(i)("ID"), -1) : arrListItem(0) = ListItemCode.ToString
                    arrListItem(1) = DBUtil.Null_String(.Rows(i)("FileName"), "")
                    ' The date is shown as day without a leading zero, abbreviated month,
                    ' four-digit year and 24-hour time.
                    ListItemDate = DBUtil.Null_Date(.Rows(i)("CreatedOn")) : arrListItem(2) = ListItemDate.ToString("d MMM yyyy - HH:mm")
                    arrListItem(3) = DBUtil.Null_String(.Rows(i)("Description"), "")
                End With
                ListItemData = arrListItem
                lstItem = New ListViewItem(ListItemData)
                lsvRestore.Items.Add(lstItem)
            Next
        End If
        ' The list items already hold their own strings, so the data set can be cleared and the
        ' connection closed once the loop is done.
        ds.Clear() : cnn.Close()
    End Sub
#End Region

End Class
