''' <summary>
''' Holds ImageToolbarButton objects in a CollectionBase list and announces changes through events.
''' Add, Insert and Remove each change the list first and then raise ButtonAdded, ButtonInserted or
''' ButtonRemoved with the button, which ImageToolBar uses to add or remove the matching child
''' control. Assigning through Item raises none of these events. Clone and deserialization rebuild a
''' collection by calling Add for each button in order.
''' </summary>
<Serializable()> Public Class ImageToolbarButtonCollection
    Inherits System.Collections.CollectionBase
    Implements ICloneable
    Implements System.Runtime.Serialization.ISerializable

    Public Event ButtonAdded(ByVal vButton As ImageToolbarButton)
    Public Event ButtonInserted(ByVal vButton As ImageToolbarButton)
    Public Event ButtonRemoved(ByVal vButton As ImageToolbarButton)

    Public Sub Add(ByVal vButton As ImageToolbarButton)
        List.Add(vButton)
        RaiseEvent ButtonAdded(vButton)
    End Sub

    Public Sub Insert(ByVal index As Integer, ByVal vButton As ImageToolbarButton)
        List.Insert(index, vButton)
        RaiseEvent ButtonInserted(vButton)
    End Sub

    Public Sub Remove(ByVal vButton As ImageToolbarButton)
        List.Remove(vButton)
        RaiseEvent ButtonRemoved(vButton)
    End Sub

    Public Function IndexOf(ByVal vButton As ImageToolbarButton)
        Return List.IndexOf(vButton)
    End Function

    Default Public Property Item(ByVal index As Integer) As ImageToolbarButton
        Get
            Return List.Item(index)
        End Get
        Set(ByVal value As ImageToolbarButton)
            List.Item(index) = value
        End Set
    End Property

    Public Function Clone() As Object Implements System.ICloneable.Clone
        Dim copy As New ImageToolbarButtonCollection
        ' Each button is cloned through ImageToolbarButton.Clone, so the copy holds new controls;
        ' the ButtonAdded events raised by Add have no handler attached yet on the new collection.
        For Each vButton As ImageToolbarButton In List
            copy.Add(CType(vButton.Clone(), ImageToolbarButton))
        Next
        Return copy
    End Function

    Public Sub GetObjectData(ByVal si As System.Runtime.Serialization.SerializationInfo, ByVal sc As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
        ' Entries are ButtonCount followed by Button0 through Button(n-1), so two buttons give the
        ' keys ButtonCount, Button0 and Button1, each button written through its own
        ' GetObjectData.
        si.AddValue("ButtonCount", List.Count, List.Count.GetType)
        For i As Integer = 0 To List.Count - 1
            si.AddValue("Button" & i, List.Item(i), List.Item(i).GetType)
        Next
    End Sub

    Public Sub New(ByVal si As System.Runtime.Serialization.SerializationInfo, ByVal sc As System.Runtime.Serialization.StreamingContext)
        Dim i, iCount As Integer
        iCount = CType(si.GetValue("ButtonCount", iCount.GetType), Integer)
        ' A count of zero leaves the list empty; otherwise the buttons are re-added in stored
        ' order.
        If iCount = 0 Then
        Else
            For i = 0 To iCount - 1
                Add(CType(si.GetValue("Button" & i, GetType(ImageToolbarButton)), ImageToolbarButton))
            Next
        End If
    End Sub

    ' Create a Specific Constructor
    Public Sub New()
        '   just because we need it
    End Sub
End Class
