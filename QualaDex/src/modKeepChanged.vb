Friend Module modKeepChanged
    ''' <summary>What KeepChangedData returns: save, drop the changes, or stay.</summary>
    Public Enum SaveValue
        Yes = 0
        No = 1
        Cancel = 2
    End Enum

    Private MyResMgr As New Resources.ResourceManager("QualaDex.Message_String", GetType(modKeepChanged).Module.Assembly)
    ' You can use the optional altText parameter of the KeepChangedData function
    ' to specify the text in the Save Changes message.
    Public Function KeepChangedData(ByVal callingForm As System.Windows.Forms.Form, ByVal dataChanged As Boolean, Optional ByVal altText As String = Nothing) As Integer
        Dim MB2Text As String

        ' VB string comparison treats an empty string as equal to Nothing, so "" also falls back
        ' to the resource text. This keeps Substring from running on an empty string.
        If altText = Nothing Then
            MB2Text = MyResMgr.GetString("MsgSaveChanged")
        Else
            MB2Text = altText
            ' By appending a question mark to the end of the message
            ' you prevent the end-user from mistaking the Save Changes
            ' message box for a question concerning this procedure.
            If MB2Text.Substring((MB2Text.Length - 1)) <> "?" Then MB2Text = MB2Text & "?"
        End If

        ' Stays 1 unless the user picks Yes or Cancel.
        KeepChangedData = 1

        If dataChanged Then
            With callingForm
                ' Restore the form if it's minimized.
                If .WindowState = FormWindowState.Minimized Then .WindowState = FormWindowState.Normal
                ' Set focus to the form for the benefit of the end-user.
                .Focus()
                ' Return Yes, No or Cancel response.
                Select Case System.Windows.Forms.MessageBox.Show(MB2Text, MyResMgr.GetString("MsgCaption"), System.Windows.Forms.MessageBoxButtons.YesNoCancel, System.Windows.Forms.MessageBoxIcon.Question)
                    Case System.Windows.Forms.DialogResult.Yes
                        KeepChangedData = 0
                    Case System.Windows.Forms.DialogResult.Cancel
                        KeepChangedData = 2
                End Select
            End With
        End If
    End Function

End Module
