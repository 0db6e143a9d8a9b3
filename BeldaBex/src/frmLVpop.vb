''' <summary>
''' Popup form that returns the text of one entry in ListView1. Clicking or pressing Enter stores
''' the first selected item's text in SelectedItem and closes the form. With no selection, both
''' paths leave the form open and unchanged. SelectedItem starts as an empty string, which is what
''' the caller reads when the form closes without a pick.
''' </summary>
Public Class frmLVpop

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private m_selectedItem As String = ""
    Public Property SelectedItem() As String
        Get
            Return Me.m_selectedItem
        End Get
        Set(ByVal Value As String)
            Me.m_selectedItem = Value
        End Set
    End Property

    Private Sub ListView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.Click
        selectItem()
    End Sub

    Private Sub selectItem()
        If ListView1.SelectedItems.Count > 0 Then
            Me.SelectedItem = ListView1.Items(ListView1.SelectedIndices(0)).Text
            Me.Close()
        End If
    End Sub

    Private Sub ListView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListView1.KeyDown
        If e.KeyCode = Keys.Enter Then
            selectItem()
        End If
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged

    End Sub
End Class
