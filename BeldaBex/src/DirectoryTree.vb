Imports System.IO

''' <summary>
''' TreeView of the folders under Directory. Each node's Tag holds its full path as a String;
''' a node's subfolders are read when it is first expanded.
''' </summary>
Public Class DirectoryTree
    Inherits TreeView

    Private m_Directory As String

    Public Property Directory() As String
        Get
            Return m_Directory
        End Get
        Set(ByVal Value As String)
            m_Directory = Value
            Nodes.Clear()
            If Value Is Nothing OrElse Not IO.Directory.Exists(Value) Then Return
            Dim root As TreeNode = NewFolderNode(Value, Value)
            Nodes.Add(root)
            root.Expand()
        End Set
    End Property

    Private Function NewFolderNode(ByVal text As String, ByVal path As String) As TreeNode
        Dim node As New TreeNode(text)
        node.Tag = path
        ' A placeholder child shows the expand sign until the real subfolders are read.
        node.Nodes.Add(New TreeNode())
        Return node
    End Function

    Protected Overrides Sub OnBeforeExpand(ByVal e As TreeViewCancelEventArgs)
        Dim path As String = TryCast(e.Node.Tag, String)
        If path IsNot Nothing AndAlso e.Node.Nodes.Count = 1 AndAlso e.Node.Nodes(0).Tag Is Nothing Then
            e.Node.Nodes.Clear()
            Try
                For Each folder As String In IO.Directory.GetDirectories(path)
                    e.Node.Nodes.Add(NewFolderNode(IO.Path.GetFileName(folder), folder))
                Next
            Catch ex As UnauthorizedAccessException
            Catch ex As IOException
            End Try
        End If
        MyBase.OnBeforeExpand(e)
    End Sub
End Class
