''' <summary>
''' Popup form that returns a file name from FileListView1. A click, or pressing Enter, copies the
''' text of the first selected item into SelectedItem and closes the form. While nothing is
''' selected, selectItem does nothing and the form stays open. A caller reading SelectedItem after
''' the form closes gets an empty string if no choice was made.
''' </summary>
Public Class frmFileLVpop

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

    Private Sub selectItem()
        If FileListView1.SelectedItems.Count > 0 Then
            Me.SelectedItem = FileListView1.Items(FileListView1.SelectedIndices(0)).Text
            Me.Close()
        End If
    End Sub

    Private Sub FileListView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles FileListView1.KeyDown
        If e.KeyCode = Keys.Enter Then
            selectItem()
        End If
    End Sub

    Private Sub FileListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileListView1.SelectedIndexChanged

    End Sub

    Private Sub FileListView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FileListView1.Click
        selectItem()
    End Sub
End Class
