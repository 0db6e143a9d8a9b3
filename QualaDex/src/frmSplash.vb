' Shows one form in two roles: a startup splash over the main window, and a modal About box. In
' splash mode, ShowSplash disables the main form and starts tmrSplash. The form closes only after
' both the timer has ticked and MainProgramIsReady has been called, whichever comes last. In About
' mode (ShowAbout), bShowAbout lets clicks on the form or its labels, or the Enter key, close it.
' The borderless form can be dragged with the left mouse button.
Imports Microsoft.VisualBasic.Compatibility
Imports System.Net.Sockets
Public Class frmSplash
   Dim i As Integer
   Dim bShowAbout As Boolean = False
   Dim EEgg_Key As System.Windows.Forms.Keys
   Dim EEgg_Count As Integer = 0
   Private m_MainForm As frmMain
   ''' <summary>
   ''' Set by MainProgramIsReady and read in tmrSplash_Tick; together with tmrSplash.Enabled it
   ''' decides which of the two closes the splash.
   ''' </summary>
   Private m_MainProgramReady As Boolean
   Private WithEvents FMLicenseEventSink As FMLicense.ActiveLockEventNotifier

   Private MyResMgr As System.Resources.ResourceManager = New Resources.ResourceManager("QualaDex.Message_String", GetType(frmSplash).Module.Assembly)

   Private Sub frmSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
      Dim appAtrribs As New AppAttributes
      ' now insert value into label controls
      Me.lblSoftwareCode.Text = Me.lblSoftwareCode.Text & " " & SoftwareCode
      Me.lblLicensedTo.Text = Me.lblLicensedTo.Text & " " & GetUserName()
      Me.lblExpiration.Text = Me.lblExpiration.Text & " " & ExpireDate

      Application.DoEvents()
      Me.Invalidate()

   End Sub

   ''' <summary>
   ''' The main form stays disabled until the splash closes; setting Owner keeps the splash above
   ''' it.
   ''' </summary>
   Public Sub ShowSplash(ByVal frm As frmMain)
      m_MainForm = frm
      m_MainForm.Enabled = False
      m_MainProgramReady = False
      picEEgg.Visible = False

      Me.Owner = m_MainForm
      Me.Show()
      Me.Refresh()
      tmrSplash.Enabled = True
      Me.Invalidate()
   End Sub

   ''' <summary>
   ''' If the timer has already ticked, its Enabled flag is False, so the splash closes here;
   ''' otherwise it is left open for the tick to close it.
   ''' </summary>
   Public Sub MainProgramIsReady()
      m_MainProgramReady = True
      If tmrSplash.Enabled = False Then
         m_MainForm.Enabled = True
         Me.Close()
      End If

   End Sub

   Private Sub tmrSplash_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSplash.Tick
      ' Disabling first makes the timer fire once, and tells MainProgramIsReady that the minimum
      ' display time has passed.
      tmrSplash.Enabled = False

      If m_MainProgramReady Then
         m_MainForm.Enabled = True
         Me.Close()
      End If

   End Sub

   ''' <summary>
   ''' ShowDialog blocks until the form closes, and bShowAbout makes the click and Enter handlers
   ''' close it.
   ''' </summary>
   Public Sub ShowAbout(ByVal frm As frmMain)
      bShowAbout = True

      Me.ShowDialog(frm)

      Me.Invalidate()
   End Sub

   Private Sub Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
      Handles lblLicensedTo.Click, lblExpiration.Click, lblSoftwareCode.Click, _
      GroupBox2.Click, GroupBox1.Click, ProgNameThLabel.Click, ProductThLabel.Click, _
      CopyRightThLabel.Click, StatusLabel.Click
      ' In splash mode, clicks are ignored so the splash stays up until both closing conditions
      ' are met.
      If bShowAbout = True Then
         Me.Close()
      End If
   End Sub

   Private Sub frmSplash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Click
      If bShowAbout = True Then
         Me.Close()
      End If

   End Sub

   Private Sub picEEgg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picEEgg.Click
      If bShowAbout = True Then
         Me.Close()
      End If

   End Sub

   Private Sub frmSplash_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
      If e.KeyCode = Keys.ControlKey Then
         EEgg_Key = Keys.ControlKey
      ElseIf e.KeyCode = Keys.Enter And bShowAbout = True Then
         Me.Close()
      End If
   End Sub

   ''' <summary>
   ''' Value is ByRef, so the encrypted string replaces the one raised by the licence notifier.
   ''' </summary>
   Private Sub FMLicenseEventSink_ValidateValue(ByRef Value As String) Handles FMLicenseEventSink.ValidateValue
      Value = Encrypt(Value)
   End Sub

   Private mouse_offset As Point
   Private Sub frmSplash_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
      ' Stores the negated press point so MouseMove can keep that point under the cursor: for a
      ' press at (30,10) with the cursor at screen (500,300), the form moves to (470,290).
      mouse_offset = New Point(-e.X, -e.Y)
   End Sub

   Private Sub frmSplash_MouseMove( _
       ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs _
       ) Handles MyBase.MouseMove

      If e.Button = MouseButtons.Left Then
         Dim mouse_pos As Point = Control.MousePosition
         mouse_pos.Offset(mouse_offset.X, mouse_offset.Y)
         Me.Location = mouse_pos
      End If
      Me.Invalidate()
   End Sub

   Private Sub tmrEEgg_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrEEgg.Tick
      ' Stops the timer after its first tick.
      tmrEEgg.Enabled = False

   End Sub

   Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
      If bShowAbout = True Then
         Me.Close()
      End If
   End Sub

   Private Sub DownloadLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles DownloadLinkLabel.LinkClicked
      Try
         System.Diagnostics.Process.Start("http://downloads.example/projects/app")
      Catch ex As Exception
         MessageBox.Show(MyResMgr.GetString("MsgUnableLink"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try
   End Sub

   Private Sub HomeLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HomeLinkLabel.LinkClicked
      Try
         System.Diagnostics.Process.Start("http://www.vetschool.example/app/index.htm")
      Catch ex As Exception
         MessageBox.Show(MyResMgr.GetString("MsgUnableLink"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try

   End Sub

End Class
