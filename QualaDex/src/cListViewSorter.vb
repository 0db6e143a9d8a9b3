''' <summary>
''' Orders ListView rows by the integer value of one column, as an IComparer of the kind
''' ListView.ListViewItemSorter takes. Column 0 reads the item's own text and higher columns read
''' that subitem; Descending flips the sign of each result.
''' </summary>
Public Class cListViewSorter
    Implements System.Collections.IComparer

    Public SortOrder As EnumSortOrder
    Public SortColumn As Integer

    Public Enum EnumSortOrder As Integer
        Ascending = 0
        Descending = 1
    End Enum

    Public Sub New(ByVal SortColumn As Integer, ByVal SortOrder As EnumSortOrder)
        Me.SortColumn = SortColumn
        Me.SortOrder = SortOrder
    End Sub

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
        Dim ItemX As ListViewItem = x
        Dim ItemY As ListViewItem = y

        Dim ItemxVal As Integer
        Dim ItemyVal As Integer

        ' CInt fails on text that is not numeric, such as an empty cell, so every cell in the sort
        ' column must hold a number.
        If Me.SortColumn = 0 Then
            ItemxVal = CInt(ItemX.Text)
            ItemyVal = CInt(ItemY.Text)
        Else
            ItemxVal = CInt(ItemX.SubItems(Me.SortColumn).Text)
            ItemyVal = CInt(ItemY.SubItems(Me.SortColumn).Text)
        End If

        ' Values 5 and 9 give -1 in Ascending and 1 in Descending.
        If ItemxVal = ItemyVal Then Return 0
        If ItemxVal > ItemyVal Then
            If Me.SortOrder = EnumSortOrder.Ascending Then
                Return 1
            Else
                Return -1
            End If
        End If
        If ItemxVal < ItemyVal Then
            If Me.SortOrder = EnumSortOrder.Ascending Then
                Return -1
            Else
                Return 1
            End If
        End If
    End Function
End Class
