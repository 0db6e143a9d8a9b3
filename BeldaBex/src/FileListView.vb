' Lists the file names of Directory that match Filter in a single Name column, and rebuilds the
' items from scratch each time either property is set; an unset or missing folder leaves the list
' empty.
Imports System.IO

''' <summary>
''' ListView of the files in Directory that match Filter; each item's Text is the file name.
''' </summary>
Public Class FileListView
    Inherits ListView

    Private m_Directory As String
    Private m_Filter As String = "*.*"

    Public Sub New()
        MyBase.New()
        Columns.Add("Name", 300, HorizontalAlignment.Left)
    End Sub

    Public Property Directory() As String
        Get
            Return m_Directory
        End Get
        Set(ByVal Value As String)
            m_Directory = Value
            FillList()
        End Set
    End Property

    Public Property Filter() As String
        Get
            Return m_Filter
        End Get
        Set(ByVal Value As String)
            m_Filter = Value
            FillList()
        End Set
    End Property

    Private Sub FillList()
        Items.Clear()
        If m_Directory Is Nothing OrElse Not IO.Directory.Exists(m_Directory) Then Return
        ' Filter is the pattern that IO.Directory.GetFiles reads, with * and ? wildcards. If the
        ' folder cannot be read, the exception goes to the caller of the setter.
        For Each file As String In IO.Directory.GetFiles(m_Directory, m_Filter)
            Items.Add(Path.GetFileName(file))
        Next
    End Sub
End Class
