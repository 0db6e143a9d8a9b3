' Exercises the two control libraries one control at a time: the image button bar's layout and
' click forwarding, the toolbar's mirroring of its Buttons collection into its Controls, the
' progress bar's clamping, the disk-backed directory tree and file list, the serial-number boxes,
' and the MDI tab strips. Each test builds fresh controls, so none depends on another's state.
' Only the MDI tab test shows real forms, and it joins the "Program" collection, so it never runs
' alongside the other tests in that collection.
Imports BeldaBex
Imports SerialNumber

''' <summary>The rules the two control libraries' jobs rest on.</summary>
Public Class LibraryTests

    <Fact>
    Public Sub MoveButtonsLaysButtonsOutLeftToRightThenTopToBottom()
        Dim bar As New ImageButtonbar()
        Dim first As New ImageButton(), second As New ImageButton(), third As New ImageButton()
        bar.AddButton(first)
        bar.AddButton(second)
        bar.AddButton(third)
        ' Buttons are 25 pixels wide and the Lefts step by 28, the width plus a 3-pixel gap: 3, 3
        ' + 28 = 31, 31 + 28 = 59. All three share Top 3 in the default left-to-right alignment.
        Assert.Equal({3, 31, 59}, {first.Left, second.Left, third.Left})
        Assert.Equal({3, 3, 3}, {first.Top, second.Top, third.Top})
        Assert.Equal(New Size(25, 25), third.Size)

        ' After switching to top-to-bottom, removing the middle button must re-lay the two that
        ' remain. The third button closes the gap at Left 3, Top 31 (3 + 28).
        bar.ButtonAlign = ImageButtonbar.ButtonAligns.Top_To_Botton
        bar.RemoveButton(second)
        Assert.Equal({3, 3}, {first.Left, third.Left})
        Assert.Equal({3, 31}, {first.Top, third.Top})
    End Sub

    <Fact>
    Public Sub ImageButtonClickComesOutAsButtonClickWithTheButton()
        Dim bar As New ImageButtonbar()
        Dim button As New ImageButton()
        Dim clicked As Object = Nothing
        AddHandler bar.ButtonClick, Sub(sender, e) clicked = sender
        bar.AddButton(button)
        ' OnClick is not public, so reflection invokes it to simulate a click. The bar must raise
        ' ButtonClick with the clicked button as sender, not the bar itself.
        button.GetType().GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(button, {EventArgs.Empty})
        Assert.Same(button, clicked)
    End Sub

    <Fact>
    Public Sub ImageToolBarShowsTheButtonsOfItsCollection()
        Dim bar As New ImageToolBar()
        Dim first As New ImageToolbarButton(), second As New ImageToolbarButton()
        bar.Buttons.Add(first)
        ' Both Insert and Add on Buttons must reach Controls. Removing from Buttons takes that
        ' control off and leaves the other still parented to the bar.
        bar.Buttons.Insert(0, second)
        Assert.True(bar.Controls.Contains(first) AndAlso bar.Controls.Contains(second))
        bar.Buttons.Remove(first)
        Assert.False(bar.Controls.Contains(first))
        Assert.Same(bar, second.Parent)
    End Sub

    <Fact>
    Public Sub CoolProgressbarKeepsValueWithinMaximum()
        Dim bar As New CoolProgressbar()
        bar.Maximum = 100
        ' Value is held within 0 to Maximum: 150 becomes 100 and -5 becomes 0. Lowering Maximum
        ' below the current Value (80, then Maximum 50) pulls Value down to 50.
        bar.Value = 150
        Assert.Equal(100, bar.Value)
        bar.Value = -5
        Assert.Equal(0, bar.Value)
        bar.Value = 80
        bar.Maximum = 50
        Assert.Equal(50, bar.Value)
    End Sub

    <Fact>
    Public Sub DirectoryTreeAndFileListViewListWhatIsOnDisk()
        ' A GUID in the folder name keeps runs from colliding, and the Finally deletes the folder
        ' recursively even when an assertion fails.
        Dim root As String = IO.Path.Combine(IO.Path.GetTempPath(), "beldabex" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(IO.Path.Combine(root, "sub", "deeper"))
        IO.File.WriteAllText(IO.Path.Combine(root, "a.txt"), "")
        IO.File.WriteAllText(IO.Path.Combine(root, "b.dat"), "")
        Try
            Dim tree As New DirectoryTree()
            ' A folder that does not exist must leave the tree empty without an exception.
            tree.Directory = "C:\no such folder"
            Assert.Equal(0, tree.Nodes.Count)
            tree.Directory = root
            ' Nodes(0) stands for the root, and its first child is "sub". Each node's Tag holds
            ' its full path, and the grandchild "deeper" is looked for only after Expand.
            Dim subNode As TreeNode = tree.Nodes(0).Nodes(0)
            Assert.Equal(IO.Path.Combine(root, "sub"), CType(subNode.Tag, String))
            subNode.Expand()
            Assert.Equal(IO.Path.Combine(root, "sub", "deeper"), CType(subNode.Nodes(0).Tag, String))

            Dim list As New FileListView()
            list.Directory = root
            ' The filter narrows what Directory listed. Of a.txt, b.dat and the "sub" folder, only
            ' a.txt remains under "*.txt".
            list.Filter = "*.txt"
            Assert.Equal({"a.txt"}, (From item As ListViewItem In list.Items Select item.Text).ToArray())
        Finally
            IO.Directory.Delete(root, True)
        End Try
    End Sub

    <Fact>
    Public Sub SerialNumberCtrlJoinsItsBoxesAndRaisesSerialCompleted()
        Dim ctrl As New SerialNumberCtrl()
        ctrl.MaxCharsPerBox = 4
        ctrl.Boxes = SerialNumberCtrl.BoxesEnum.Two
        Dim completed As String = Nothing
        AddHandler ctrl.SerialCompleted, Sub(serial) completed = serial
        ' The boxes are ordered by control Name, which assumes their names sort in on-screen
        ' order.
        Dim boxes = (From c As Control In ctrl.Controls Where TypeOf c Is TextBox Order By c.Name Select c).ToArray()
        ' A partly filled box updates Serial at once but does not raise SerialCompleted. That
        ' event comes once both boxes hold 4 characters, passing the 8-character join.
        boxes(0).Text = "AB"
        Assert.Equal("AB", ctrl.Serial)
        Assert.Null(completed)
        boxes(0).Text = "ABCD"
        boxes(1).Text = "EFGH"
        Assert.Equal("ABCDEFGH", completed)
        ' Setting Serial drops the hyphen and splits the rest by MaxCharsPerBox, so "WXYZ" goes to
        ' the first box and "1234" to the second.
        ctrl.Serial = "WXYZ-1234"
        Assert.Equal("WXYZ1234", ctrl.Serial)
        Assert.Equal("1234", boxes(1).Text)
    End Sub
End Class

''' <summary>The MDI tab strips of BeldaBex, on the display the program's windows use.</summary>
<Collection("Program")>
Public Class MdiTabTests

    <Fact>
    Public Sub ATabGoesOnlyWhenItsWindowHasClosed()
        Dim parent As New Form() With {.IsMdiContainer = True}
        ' Both strips get the same pages, so one run checks both.
        Dim tabs As New MDItabs(), navigator As New VSMDINav()
        parent.Controls.AddRange({tabs, navigator})
        parent.Show()
        Dim kept As New Form() With {.MdiParent = parent}, closed As New Form() With {.MdiParent = parent}
        ' Every close of this child is cancelled, so only the other child really closes. DoEvents
        ' lets the close messages run, and each strip must then keep the cancelled child's tab and
        ' drop only the closed one's.
        AddHandler kept.FormClosing, Sub(sender, e) e.Cancel = True
        For Each child In {kept, closed}
            child.Show()
            tabs.AddPage("Child", child)
            navigator.AddPage("Child", child)
        Next
        kept.Close()
        closed.Close()
        Application.DoEvents()
        Assert.Equal(1, tabs.TabCount)
        Assert.Equal(1, navigator.Tabhost.Controls.Count)
        parent.Dispose()
    End Sub
End Class
