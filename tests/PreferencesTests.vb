' Checks that the preferences screen stores its settings only when OK is pressed and shows them
' again at each later opening. It also checks that a folder button fills its path box only from a
' confirmed folder dialog. The file QualaDex.FMP in the program folder is deleted first, so the
' first opening shows the defaults, among them the Data folder under the program path.
Imports QualaDex

''' <summary>The preferences screen keeps what OK saved, and only that.</summary>
<Collection("Program")>
Public Class PreferencesTests

    <Fact>
    Public Sub PreferencesSavedWithOkAreShownAgainAndCloseKeepsThem()
        IO.File.Delete(IO.Path.Combine(AppPath(), "QualaDex.FMP"))
        Dim form = Shown(New frmPreferences)
        Assert.Equal(AppPath() & "\Data", form.DataPathTextBox.Text)
        form.NameTextBox.Text = "Nong Pho Feed Mill"
        form.PhoneTextBox.Text = "032 000 000"
        form.BackupPathTextBox.Text = "/tmp/qualadex-backup"
        form.AutoBackupCheckBox.Checked = True
        form.BackupCopiesUpDownNumeric.Value = 5
        form.GreatMaxColorPicker.Color = Color.Orange
        form.BatchSizeTextBox.Text = "2000"
        form.MinMaxConditionRadioButton.Checked = True
        form.OkButton.PerformClick()
        CloseFading(form)

        form = Shown(New frmPreferences)
        Assert.Equal("Nong Pho Feed Mill", form.NameTextBox.Text)
        Assert.Equal("/tmp/qualadex-backup", form.BackupPathTextBox.Text)
        ' Restoring the checked auto-backup box also enables its group.
        Assert.True(form.AutoBackupGroupBox.Enabled)
        Assert.Equal(5D, form.BackupCopiesUpDownNumeric.Value)
        Assert.Equal(Color.Orange.ToArgb(), form.GreatMaxColorPicker.Color.ToArgb())
        Assert.Equal("2000", form.BatchSizeTextBox.Text)
        Assert.True(form.MinMaxConditionRadioButton.Checked)
        form.BatchSizeTextBox.Text = "500"
        form.AutoBackupCheckBox.Checked = False
        ' Close discards the edits made since opening, so the next opening still shows 2000 and
        ' auto-backup on.
        form.CloseButton.PerformClick()
        CloseFading(form)

        form = Shown(New frmPreferences)
        Assert.Equal("2000", form.BatchSizeTextBox.Text)
        Assert.True(form.AutoBackupCheckBox.Checked)
        CloseFading(form)
    End Sub

    Private Shared Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        ' Returns every descendant depth-first, each parent before its children, so controls
        ' nested inside containers are found too.
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    <Fact>
    Public Sub APathButtonPutsTheFolderChosenWithOkInItsBoxAndCancelLeavesIt()
        Dim form = Shown(New frmPreferences)
        form.PreferencesTab.SelectedTab = form.DataTabPage
        Application.DoEvents()
        Dim before = form.ExportPathTextBox.Text
        ' With no onShown given, the folder dialog is just closed, which counts as a cancel and
        ' leaves the box unchanged.
        CloseNextDialog(Sub() form.ExportPathButton.PerformClick())
        Assert.Equal(before, form.ExportPathTextBox.Text)

        CloseNextDialog(Sub() form.ExportPathButton.PerformClick(), Sub(dialog)
                                                                        Dim tree = AllControls(dialog).OfType(Of TreeView)().First()
                                                                        ' The first root's children are searched for the
                                                                        ' node labelled "Personal", and OK is pressed. The
                                                                        ' box must then hold that special folder's path.
                                                                        tree.SelectedNode = tree.Nodes(0).Nodes.Cast(Of TreeNode)().First(Function(n) n.Text = "Personal")
                                                                        AllControls(dialog).OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                                                                    End Sub)
        Assert.Equal(Environment.GetFolderPath(Environment.SpecialFolder.Personal), form.ExportPathTextBox.Text)
        CloseFading(form)
    End Sub
End Class
