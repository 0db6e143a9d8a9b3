''' <summary>
''' Example of the BeldaBex controls in a small MDI window: a VSToolbar, an ImageButtonbar with
''' ImageButtons, an ImageToolBar, a CoolProgressbar, MDItabs and a VSMDINav over two child
''' windows, and the popups and folder browser. SoundPlayer and MultiChannelSound need Windows'
''' multimedia library and are left out.
''' </summary>
Public Class ExampleForm
    Inherits Form

    ''' <summary>
    ''' Handles clauses need WithEvents fields, which is why only the two controls whose events are
    ''' handled here are declared this way.
    ''' </summary>
    Private WithEvents Toolbar As New BeldaBex.VSToolbar()
    Private WithEvents ImageButtons As New BeldaBex.ImageButtonbar()
    Private ReadOnly ImageTools As New BeldaBex.ImageToolBar()
    Private ReadOnly Progress As New BeldaBex.CoolProgressbar()
    Private ReadOnly Tabs As New BeldaBex.MDItabs()
    Private ReadOnly Navigator As New BeldaBex.VSMDINav()
    Private ReadOnly Status As New Label()

    Public Sub New()
        Text = "BeldaBex example"
        ClientSize = New Size(760, 520)
        IsMdiContainer = True

        Toolbar.Height = 32
        ' The position of each caption is the Index that Toolbar_ButtonClick receives: 0 and 1
        ' open children, 2 to 5 open the popups and the browser.
        For Each caption In {"Child 1", "Child 2", "List popup", "File popup", "Folder popup", "Browse folder"}
            Toolbar.Buttons.Add(New BeldaBex.VSToolbarButton() With {.Text = caption, .Width = 100, .Top = 3, .Height = 24})
        Next
        For i As Integer = 1 To 4
            ' Each button gets a distinct Name, which ImageButtons_ButtonClick shows through the
            ' sender.
            ImageButtons.AddButton(New BeldaBex.ImageButton() With {.BackColor = Color.SteelBlue, .Name = "ImageButton" & i})
        Next
        ImageButtons.Height = 31
        ImageTools.Dock = DockStyle.Top
        ImageTools.Height = 28
        ImageTools.Buttons.Add(New BeldaBex.ImageToolbarButton() With {.BackColor = Color.Orange, .Size = New Size(24, 24), .Location = New Point(3, 2)})
        Progress.Dock = DockStyle.Bottom
        Progress.Height = 24
        Progress.ShowPercent = True
        Progress.BeforeText = "Done "
        Status.Dock = DockStyle.Bottom
        Status.Height = 20
        Tabs.Dock = DockStyle.Top
        Tabs.Height = 24
        Navigator.Dock = DockStyle.Top
        ' The order in the array sets the docking: controls later in the array dock nearer the
        ' edge, so ImageTools sits above Tabs and Tabs above Navigator, and Progress sits below
        ' Status. The docked controls take space from the MDI client area where the child windows
        ' live.
        Controls.AddRange(New Control() {Navigator, Tabs, Status, Progress, ImageTools, ImageButtons, Toolbar})
    End Sub

    Private Sub OpenChild(ByVal caption As String)
        Dim child As New Form() With {.Text = caption, .MdiParent = Me, .Size = New Size(300, 200)}
        child.Show()
        ' The same window is registered with both Tabs and Navigator, so either one can switch to
        ' it.
        Tabs.AddPage(caption, child)
        Navigator.AddPage(caption, child)
        Status.Text = caption & " opened"
    End Sub

    Private Sub Toolbar_ButtonClick(ByVal Index As Integer) Handles Toolbar.ButtonClick
        Select Case Index
            Case 0, 1
                ' Index 0 opens "Child 1" and index 1 opens "Child 2"; each click opens another
                ' window, even if one with that caption is already open.
                OpenChild("Child " & (Index + 1))
            Case 2
                Dim pop As New BeldaBex.frmLVpop()
                ' The popup's list is found by its control name, so the items and the column must
                ' be added before ShowDialog.
                Dim list As ListView = CType(pop.Controls("ListView1"), ListView)
                list.View = View.Details
                list.Columns.Add("Item", 200)
                list.Items.AddRange({New ListViewItem("Apple"), New ListViewItem("Banana"), New ListViewItem("Cherry")})
                pop.ShowDialog(Me)
                Status.Text = "List popup: " & pop.SelectedItem
            Case 3
                Dim pop As New BeldaBex.frmFileLVpop()
                ' The file and folder popups start in the user's Documents folder, through the
                ' Personal special folder.
                CType(pop.Controls("FileListView1"), BeldaBex.FileListView).Directory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
                pop.ShowDialog(Me)
                Status.Text = "File popup: " & pop.SelectedItem
            Case 4
                Dim pop As New BeldaBex.frmDirectoryTreePop()
                CType(pop.Controls("DirectoryTree1"), BeldaBex.DirectoryTree).Directory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
                pop.ShowDialog(Me)
                Status.Text = "Folder popup: " & pop.SelectedItem
            Case 5
                Dim browser As New BeldaBex.clsBrowseForFolder()
                browser.Description = "Choose a folder"
                browser.ShowDialog()
                Status.Text = "Browse folder: " & browser.Filename
        End Select
    End Sub

    Private Sub ImageButtons_ButtonClick(ByVal sender As Object, ByVal e As EventArgs) Handles ImageButtons.ButtonClick
        ' The setter caps Value at Maximum (100), so the fourth click reaches 100% and further
        ' clicks leave it there.
        Progress.Value = Progress.Value + 25
        Status.Text = CType(sender, Control).Name & " clicked"
    End Sub

    <STAThread()> Public Shared Sub Main()
        Application.Run(New ExampleForm())
    End Sub
End Class
