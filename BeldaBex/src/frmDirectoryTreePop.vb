''' <summary>
''' Popup form for picking a directory from DirectoryTree1. Double-clicking stores the selected
''' node's Tag, cast to String, in SelectedItem and then closes the form. If no node is selected,
''' the form stays open. SelectedItem stays empty when the form closes without a pick.
''' </summary>
Public Class frmDirectoryTreePop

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
        If DirectoryTree1.SelectedNode Is Nothing Then Return
        Me.SelectedItem = CType(DirectoryTree1.SelectedNode.Tag, String)
        Me.Close()
    End Sub

    Private Sub DirectoryTree1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles DirectoryTree1.AfterSelect

    End Sub

    Private Sub DirectoryTree1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DirectoryTree1.DoubleClick
        selectItem()
    End Sub
End Class
