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
                                       If Not before.Contains(f) AndAlso f.Visible AndAlso f.GetType().Name <> "MessageBoxForm" Then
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

    Private ReadOnly Shown_Messages As New List(Of String)
    Private ReadOnly Answers As New Queue(Of DialogResult)

    ''' <summary>The next message box that asks a question is answered with this (else OK closes it).</summary>
    Public Sub Answer(ByVal result As DialogResult)
        SyncLock Answers
            Answers.Enqueue(result)
        End SyncLock
    End Sub
    Private Watcher As Threading.Thread

    ''' <summary>
    ''' Closes every message box as soon as it shows, from a thread of its own, and keeps its text:
    ''' the screens tell the user of each save with one.
    ''' </summary>
    Public Sub DismissMessageBoxes()
        If Watcher IsNot Nothing Then Return
        Watcher = New Threading.Thread(Sub()
                                           Do
                                               Threading.Thread.Sleep(50)
                                               Dim boxes As New List(Of Form)
                                               Try
                                                   For Each f As Form In Application.OpenForms
                                                       If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible AndAlso f.IsHandleCreated Then boxes.Add(f)
                                                   Next
                                               Catch ex As InvalidOperationException
                                               End Try
                                               For Each box In boxes
                                                   Dim field = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                                   SyncLock Shown_Messages
                                                       Shown_Messages.Add(CStr(field.GetValue(box)))
                                                   End SyncLock
                                                   Dim result As DialogResult = DialogResult.OK
                                                   SyncLock Answers
                                                       If Answers.Count > 0 Then result = Answers.Dequeue()
                                                   End SyncLock
                                                   Try
                                                       box.Invoke(New Action(Sub() box.DialogResult = result))
                                                   Catch ex As Exception
                                                   End Try
                                               Next
                                           Loop
                                       End Sub) With {.IsBackground = True}
        Watcher.Start()
    End Sub

    ''' <summary>Runs the action and returns the texts of the message boxes it showed, joined by " | ".</summary>
    Public Function MessageOf(ByVal action As Action) As String
        DismissMessageBoxes()
        SyncLock Shown_Messages
            Shown_Messages.Clear()
        End SyncLock
        action()
        SyncLock Shown_Messages
            Return String.Join(" | ", Shown_Messages)
        End SyncLock
    End Function

    ''' <summary>Shows a form without blocking and lets it load.</summary>
    Public Function Shown(Of T As Form)(ByVal form As T) As T
        DismissMessageBoxes()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>The main window, shown, once its splash has gone and enabled it.</summary>
    Public Function MainWindow() As QualaDex.frmMain
        Dim main = Shown(New QualaDex.frmMain)
        Dim until As Date = Now.AddSeconds(10)
        While Not main.Enabled AndAlso Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return main
    End Function

    ''' <summary>Throws the main window away with its child windows.</summary>
    Public Sub CloseMain(ByVal main As Form)
        For Each child In main.MdiChildren
            child.Dispose()
        Next
        main.Dispose()
    End Sub

    ''' <summary>Closes a screen that fades out on a timer, and waits until it has gone.</summary>
    Public Sub CloseFading(ByVal form As Form)
        form.Close()
        Dim until As Date = Now.AddSeconds(5)
        While Not form.IsDisposed AndAlso form.Visible AndAlso Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        form.Dispose()
    End Sub
End Module
