' Shows the trial-period nag dialog and the hidden controls that change the trial state. On load
' it fills in a Thai or English trial message and the software code, and it enables the agree
' button only while the trial is running; once the trial has expired it fills the progress bar and
' shows an expiry text instead. The register button opens the registration dialog, then closes
' this form with DialogResult.Yes if the program is licensed afterwards. Ctrl+Shift+F1 ends the
' trial. Ctrl+Alt-clicking the banner resets the trial only when HashCode, computed from the value
' set through Password, matches a stored digest.
Imports System.IO

Public Class frmNagScreen

    Private _PWD As String
    ''' <summary>
    ''' Reads the strings for the expiry and reset messages from the "QualaDex.Message_String"
    ''' resources in this form's assembly.
    ''' </summary>
    Private MyResMgr As Resources.ResourceManager = New Resources.ResourceManager("QualaDex.Message_String", GetType(frmNagScreen).Module.Assembly)

    WriteOnly Property ProgressText() As String
        Set(ByVal Value As String)
            cpgDayUsed.Text = Value
        End Set
    End Property


    WriteOnly Property [Days]() As Integer
        Set(ByVal Value As Integer)
            ' Writes straight to the progress bar; the load handler sets 100 to fill it once the
            ' trial has expired.
            cpgDayUsed.Value = Value
        End Set
    End Property

    WriteOnly Property Password() As String
        Set(ByVal Value As String)
            _PWD = Value
        End Set
    End Property

    Private Sub frmNag_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim msgInfo As String = String.Empty
        Dim AppAttri As New AppAttributes

        ' Starts disabled so the button stays off unless TrialPeriod is true. If neither trial
        ' flag is set, the progress bar is also left unchanged.
        btnAgree.Enabled = False
        If PreferredUICulture = "th" Then
            msgInfo = "โปรแกรมนี้สามารถใช้งานได้เต็มประสิทธิภาพ โดยสามารถทดลองใช้งานได้ {0} วัน นับจากวัน"
            msgInfo += "ติดตั้งโปรแกรม หากสนใจใช้งานต่อไป ต้องลงทะเบียน ข้าพเจ้าอ่านและยอมรับข้อกำหนดสิทธิ์นี้"
        Else
            msgInfo = "I can use QualaDex full features within {0} days from installation date. "
            msgInfo += "If I want to continue using QualaDex, I have to register. "
            msgInfo += "I read and accept."
        End If
        ' The "#,##0" format groups thousands, so 30 shows as "30" and 1500 as "1,500".
        lblInfo.Text = String.Format(msgInfo, TrialUsedDays.ToString("#,##0"))

        ' Appends to the label's existing text instead of replacing it.
        lblSoftwareCode.Text &= SoftwareCode
        If TrialPeriod = True Then
            btnAgree.Enabled = True
        ElseIf TrialExpired = True Then
            ProgressText = MyResMgr.GetString("MsgTrialExpired")
            Days = 100
        End If
        Me.Invalidate()
    End Sub

    Private Sub frmNag_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Dim opac As Single
        ' Lowers the opacity in about a hundred steps inside the Closing event itself, so the form
        ' fades out before it closes; the close is never cancelled.
        For opac = 1 To 0 Step -0.01
            Me.Opacity = opac
        Next
    End Sub

    Private Sub frmNagScreen_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control = True AndAlso e.Shift = True Then
            If e.KeyCode = Keys.F1 Then
                Cursor.Current = Cursors.WaitCursor
                MyFMLicense.KillTrial()
                MessageBox.Show("Trial is expired as request.", _
                                        "Trial Mode", _
                                        MessageBoxButtons.OK, _
                                        MessageBoxIcon.Information)
                Cursor.Current = Cursors.Default
            End If
        End If
    End Sub

    Private Sub btnRegister_Click(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) _
                                   Handles btnRegister.Click
        Dim fReg As New frmRegister

        fReg.MyOwner = "Nag"
        fReg.ShowDialog(Me)
        ' If registration did not produce a license, the nag screen stays open.
        If IsLicensed = True Then
            Me.DialogResult = Windows.Forms.DialogResult.Yes
            Me.Close()
        End If
    End Sub

    Private Sub picBanner_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles picBanner.Click
        ' Equality requires exactly Ctrl and Alt to be held, so Ctrl+Alt+Shift does not match.
        If Control.ModifierKeys = (Keys.Control + Keys.Alt) Then
            Dim NewPwd As New frmPassword

            Cursor.Current = Cursors.WaitCursor
            NewPwd.ShowDialog(Me)
            If NewPwd.DialogResult = Windows.Forms.DialogResult.OK Then
                ' The stored value is 88 characters long, which is the Base64 length of a 64-byte
                ' SHA-512 digest, matching HashCode's output.
                If HashCode() = "QBUVJG5XFMDAJYPTMXFVSARGH+FR2NUCK1V4M8Q3XRITXIG8IFEICLG2UX4ZE9" & _
                            "1DH9M+QAWQIQ3FDBO25S3RAA==" Then
                    Dim lic As String
                    MyFMLicense.ResetTrial()
                    MyFMLicense.ResetTrial()
                    ' The license file in the application folder is removed after the reset.
                    lic = AppPath() & "\QualaDex.lic"
                    If File.Exists(lic) = True Then File.Delete(lic)
                    MessageBox.Show(MyResMgr.GetString("MsgResetTrial"), _
                                    MyResMgr.GetString("MsgCaption"), _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Information)
                Else
                    MessageBox.Show(MyResMgr.GetString("MsgPWDFalse"), _
                                    MyResMgr.GetString("MsgCaption"), _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error)
                End If
            End If
            Cursor.Current = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Hashes the fixed prefix, _PWD and a fixed suffix with SHA-512 over their UTF-16 bytes. It
    ''' then upper-cases the Base64 of that digest, appends the prefix and _PWD, and hashes again.
    ''' The upper-cased Base64 of the second digest is returned, and _PWD is set only through
    ''' Password.
    ''' </summary>
    Function HashCode() As String
        Dim strCode, HashPass, Pass As String
        Dim SHA As System.Security.Cryptography.HashAlgorithm
        Dim HashData As Byte()
        Dim HashStr As String
        Dim ByteConverter As New System.Text.UnicodeEncoding

        SHA = New System.Security.Cryptography.SHA512Managed
        strCode = "QualaDex"
        Pass = "1357-7531"
        HashStr = strCode & _PWD & Pass
        HashData = SHA.ComputeHash(ByteConverter.GetBytes(HashStr))

        HashPass = UCase(Convert.ToBase64String(HashData))
        ' Zeroes the first digest once its Base64 text has been taken, before the buffer is reused
        ' for the second hash.
        Array.Clear(HashData, 0, HashData.Length)

        HashStr = HashPass & strCode & _PWD
        HashData = SHA.ComputeHash(ByteConverter.GetBytes(HashStr))

        Return UCase(Convert.ToBase64String(HashData))
    End Function
End Class
