''' <summary>Drives the program's menus and modal dialogs from tests.</summary>
Public Module UiHelper

    ''' <summary>
    ''' Clicks the menu item and closes the modal dialog it opens; returns that dialog's
    ''' Name ("" if none opened).
    ''' </summary>
    Public Function ClickAndCloseDialog(ByVal menuItem As MenuItem, Optional ByVal onShown As Action(Of Form) = Nothing) As String
        Return CloseNextDialog(Sub() menuItem.PerformClick(), onShown)
    End Function

    ''' <summary>
    ''' Runs the action; the first new form that shows meanwhile is handed to onShown, then closed.
    ''' </summary>
    Public Function CloseNextDialog(ByVal action As Action, Optional ByVal onShown As Action(Of Form) = Nothing) As String
        Dim before As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim seen As String = ""
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If Not before.Contains(f) AndAlso f.Visible Then
                                           timer.Stop()
                                           seen = f.Name
                                           If onShown IsNot Nothing Then onShown(f)
                                           f.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        action()
        timer.Stop()
        Return seen
    End Function
End Module
