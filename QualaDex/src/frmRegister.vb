''' <summary>
''' Registration: the user's name and the licence key, handed to the licence library.
''' </summary>
Public Class frmRegister

    Private MyResMgr As New Resources.ResourceManager("QualaDex.Message_String", GetType(frmRegister).Module.Assembly)

    ''' <summary>Names the screen that opened this one ("Nag" for the nag screen).</summary>
    Public MyOwner As String = ""

    Private Sub btnRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegister.Click
        Try
            MyFMLicense.Register(snKey.Serial, txtUserName.Text)
            IsLicensed = True : TrialPeriod = False
            UserName = MyFMLicense.RegisteredUser
            ExpireDate = MyFMLicense.ExpirationDate
            Level = MyFMLicense.RegisteredLevel
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(MyResMgr.GetString("MsgLicenseInvalid") & " " & ex.Message, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
