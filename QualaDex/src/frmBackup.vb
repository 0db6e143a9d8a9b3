' Backs up the application's data file by compressing it into an .FMB archive, and fades the form
' in and out with timers. The archive gets a timestamped default name in the user's documents
' Backup folder, or a path the user typed or picked in a save dialog. The result code of ZipFile
' decides which message is shown. Only default-named backups are recorded in the BackupFiles
' table. Closing takes two passes: the first request is cancelled and handed to tmrExit, which
' fades the form out and then closes it again.
Option Strict Off
Option Explicit On 
Imports System.Data.OleDb
Imports System.ComponentModel
Imports System.IO

Public Class frmBackup

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

    ''' <summary>
    ''' Stays False until the fade-out finishes, so the first Closing is cancelled. tmrExit sets it
    ''' True before calling Close again, which lets the second Closing go through.
    ''' </summary>
    Dim ToClose As Boolean = False
    Dim MyResMgr As New System.Resources.ResourceManager("QualaDex.Message_String", GetType(frmBackup).Module.Assembly)
    ''' <summary>
    ''' Set by btnOk_Click before zipping and read later by Add2Table. It always holds the default
    ''' name, never a custom path.
    ''' </summary>
    Dim DefaultBackupName As String = ""

    Private Sub frmBackup_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MyBase.Closing
        If Not ToClose Then
            Cursor.Current = Cursors.WaitCursor
            e.Cancel = True
            tmrExit.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' Each tick adds 0.2, so starting from 0 the form is fully opaque after five ticks (0.2, 0.4,
    ''' 0.6, 0.8, 1.0) and the timer stops itself.
    ''' </summary>
    Private Sub tmrStart_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrStart.Tick
        Me.Opacity += 0.2
        If Me.Opacity >= 1 Then
            tmrStart.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Fades by 0.1 per tick. At zero it marks the close as allowed and closes, which re-enters
    ''' frmBackup_Closing without cancelling it.
    ''' </summary>
    Private Sub tmrExit_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrExit.Tick
        Me.Opacity -= 0.1
        If Me.Opacity = 0 Then
            ToClose = True
            Me.Close()
            Cursor.Current = Cursors.Default
        End If
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim MsgStr As String = ""
        Dim BackupSourcePath, BackupTargetPath As String
        Dim StatusFrm As New frmStatus
        Dim StatusMsg As String
        ' The folder here is where the archive is written, and BackupTargetPath is the data file
        ' that gets compressed, since ZipFile takes the data file first.
        BackupSourcePath = MyDocPath() & "\QualaDex\Backup"
        BackupTargetPath = AppPath() & "\Data\FeedData.FMD"

        ' Names follow fm_yyyyMMdd_HHmm.FMB to the minute, so two backups made in the same minute
        ' get the same default name.
        DefaultBackupName = "fm_" & Now.ToString("yyyyMMdd_HHmm") & ".FMB"
        Dim MyBackup As String = BackupSourcePath & "\" & DefaultBackupName

        'Show Cursor and Message as well --------------------------------------------------------------
        Cursor.Current = Cursors.WaitCursor
        StatusMsg = MyResMgr.GetString("MsgBackUp")
        StatusFrm.Message = StatusMsg
        StatusFrm.Type = frmStatus.StatusType.Compress
        StatusFrm.Show()
        ' With Option Strict Off the Owner is converted implicitly to frmMain. The status bar
        ' updates below rely on the form having been shown with a frmMain owner.
        Dim [Mybase] As frmMain
        [Mybase] = Me.Owner

        'Create the path if it doesn't exist.

        If Not Directory.Exists(BackupSourcePath) Then
            Directory.CreateDirectory(BackupSourcePath)
        End If

        'Get Backup file if user want to use another file path ---------------------------------------
        If Me.rdbBkFileName.Checked Then
            ' A typed name is used as it is. ".FMB" is appended unless the name already ends with
            ' it in any case.
            If Me.txtBackupFileName.Text <> "" Then
                If Me.txtBackupFileName.Text.EndsWith(".FMB", System.StringComparison.OrdinalIgnoreCase) Then
                    MyBackup = Me.txtBackupFileName.Text
                Else
                    MyBackup = Me.txtBackupFileName.Text & ".FMB"
                End If

            ElseIf Me.txtBackupFileName.Text = "" Then
                ' This early exit skips the cleanup at the end of the method, so the status form
                ' and cursor are restored here before the warning.
                StatusFrm.Close()
                Cursor.Current = Cursors.Default
                MessageBox.Show(MyResMgr.GetString("MsgBackUpFileName"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.txtBackupFileName.Focus()
                Exit Sub
            End If
        End If
        '----------------------------------------------------------------------------------------------

        [Mybase].stbMain.Panels.Item(0).Text = MyResMgr.GetString("MsgBackUp")

        ' A return of 0 means success, 9 selects the file-error message, and any other code
        ' selects the general error message.
        Select Case ZipFile(BackupTargetPath, MyBackup, ZCompressLevels.Z_BEST_COMPRESSION)

            Case 0
                MsgStr = MyResMgr.GetString("MsgBackUpSuccess")
                'Add some information to BackupFiles table in Access for frmUtilities_Setting.vb
                If Me.rdbBkDefault.Checked = True Then
                    ' Add2Table writes DefaultBackupName, which names the real archive only when
                    ' the default option is selected.
                    Add2Table()
                End If

            Case 9
                MsgStr = MyResMgr.GetString("MsgBackUpFileError")
            Case Else
                MsgStr = MyResMgr.GetString("MsgBackUpError")
        End Select

        Cursor.Current = Cursors.Default
        [Mybase].stbMain.Panels.Item(0).Text = MyResMgr.GetString("StatusReady")
        StatusFrm.Close() 'Close the form

        ' Every branch of the Select sets MsgStr, so a message box appears after every attempted
        ' zip.
        If MsgStr <> "" Then
            System.Windows.Forms.MessageBox.Show(MsgStr, MyResMgr.GetString("MsgCaption"), System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub btnBackupFileName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackupFileName.Click
        Dim BackupSourcePath As String

        Dim SaveBackUpFile As New SaveFileDialog
        BackupSourcePath = MyDocPath() & "\QualaDex\Backup"
        Dim MyBackup As String = BackupSourcePath & "\fm_" & Now.ToString("yyyyMMdd_HHmm") & ".FMB"

        With SaveBackUpFile

            .AddExtension = True
            .CheckFileExists = False
            .CheckPathExists = False
            .DefaultExt = "FMB"
            .Filter = "QualaDex Backup Files (*.FMB)|*.FMB"
            ' The dialog is preloaded with the same timestamped default name and folder that
            ' btnOk_Click would use.
            .FileName = MyBackup
            .InitialDirectory = BackupSourcePath
            .OverwritePrompt = True
            .RestoreDirectory = True
            .Title = MyResMgr.GetString("MsgBackupTitle")
            .ValidateNames = False

        End With

        Dim MyRes As DialogResult = SaveBackUpFile.ShowDialog
        If MyRes = DialogResult.OK Then
            ' Choosing a file also switches the form to the custom-name option, so btnOk_Click
            ' uses this path.
            Me.txtBackupFileName.Text = SaveBackUpFile.FileName
            Me.rdbBkFileName.Checked = True
        End If

    End Sub

    Private Sub rdbBkFileName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbBkFileName.Click
        Me.txtBackupFileName.Focus()
    End Sub

    Private Sub txtbackupfilename_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBackupFileName.KeyPress
            ' Any keystroke in the box switches to the custom-name option, so typed text is never
            ' ignored.
            Me.rdbBkFileName.Checked = True
    End Sub

    ''' <summary>
    ''' Inserts one BackupFiles row with the next ID. The file name is the default name built when
    ''' the backup started. Database errors are shown as a warning and not rethrown.
    ''' </summary>
    Private Sub Add2Table()
        Dim cnnCenter As New OleDbConnection
        Dim cmdSQL As New OleDbCommand
        Dim objErr As OleDbException
        Dim MyID As Long
        Dim strSQL As String
        Dim MyFileName As String = DefaultBackupName
        ' The SQL embeds the ID, file name and timestamp as text. Now.ToString("s") gives
        ' yyyy-MM-ddTHH:mm:ss, the T becomes a space, and # marks the value as an Access date
        ' literal.
        Try
            'set next idcount for table BackupFiles in database Access
            MyID = AutoGenID("BackupFiles")
            'Add new BackupFiles information
            strSQL = "INSERT INTO BackupFiles (ID, FileName, CreatedOn, Description) VALUES (" & CStr(MyID) & ", '" & MyFileName & "', #" & Now.ToString("s").Replace("T", " ") & "#, ?)"
            'Set connect string is modCenter --> strConn as string
            With cnnCenter
                .ConnectionString = strConn
                'Open the connection
                .Open()
            End With
            'Prepare command object
            With cmdSQL
                .CommandType = CommandType.Text
                .CommandText = strSQL
                .Connection = cnnCenter
                ' OleDb text commands bind parameters by position, so this single parameter fills
                ' the one ? placeholder, whatever its name.
                .Parameters.AddWithValue("@Description", Me.txtDescription.Text)
                'Execute command
                .ExecuteNonQuery()
            End With
        Catch objErr
            ' Only OleDbException is caught, so other exceptions still propagate after the Finally
            ' block runs.
            MessageBox.Show(objErr.Message, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Finally
            'Release Object
            cmdSQL = Nothing
            ' Runs even when Open failed or the insert threw, so the connection is closed on every
            ' path.
            cnnCenter.Close()
        End Try

    End Sub


End Class
