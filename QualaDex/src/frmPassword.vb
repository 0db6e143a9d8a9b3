''' <summary>
''' Asks for a password and hands it to the nag screen that owns this dialog.
''' </summary>
Public Class frmPassword

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim nag As frmNagScreen = TryCast(Me.Owner, frmNagScreen)
        If nag IsNot Nothing Then nag.Password = txtPassword.Text
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
