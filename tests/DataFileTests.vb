' Drives the main window's menus as a user would: CloseNextDialog opens a dialog and hands the
' form to a callback that fills in its controls, and results are checked through DBUtil lookups
' and the files under the QualaDex folder in My Documents. Both tests load
' AnalysisTests.AddFeedData first and dispose the main window in Finally. Export and Import wrap
' the two wizards so ingredients and requirements can be sent out to files and read back in.
Imports QualaDex

''' <summary>Backup and restore of the database; export and import of ingredients and requirements.</summary>
<Collection("Program")>
Public Class DataFileTests

    ''' <summary>
    ''' Parent of the Backup, Exported and Import folders, which the tests delete first so that file
    ''' counts and names reflect only the current run.
    ''' </summary>
    Private Shared ReadOnly Home As String = IO.Path.Combine(MyDocPath(), "QualaDex")

    <Fact>
    Public Sub ARestoredBackupBringsTheOldDataBack()
        AnalysisTests.AddFeedData()
        Dim main = MainWindow()
        Try
            Dim backups = IO.Path.Combine(Home, "Backup")
            If IO.Directory.Exists(backups) Then IO.Directory.Delete(backups, True)
            Dim message As String = "", warning As String = "", statusLeft As Boolean = True
            ' One dialog gets two OK clicks: the file-name option with no name must be refused,
            ' then the default location with a description must succeed.
            CloseNextDialog(Sub() main.mnuBackup.PerformClick(),
                            Sub(f)
                                Dim backup = CType(f, frmBackup)
                                backup.rdbBkFileName.Checked = True
                                warning = MessageOf(Sub() backup.btnOk.PerformClick())
                                ' Read right after the refused click, so the assertion below means
                                ' no status window may be left open by a backup that never ran.
                                statusLeft = Application.OpenForms.OfType(Of frmStatus)().Any()
                                backup.rdbBkDefault.Checked = True
                                backup.txtDescription.Text = "Before the price change"
                                message = MessageOf(Sub() backup.btnOk.PerformClick())
                            End Sub)
            Assert.Equal("Please enter a backup file name.", warning)
            Assert.False(statusLeft)
            Assert.Equal("The database has been backed up.", message)
            ' Checked before the second backup below, so exactly one file is expected.
            Assert.Single(IO.Directory.GetFiles(backups, "*.FMB"))
            Assert.Equal("Before the price change", New DBUtil().DataLookUp("BackupFiles", "Description", "ID = 1"))
            ' Backed up under a lower-case extension; the last restore reads it back by this same
            ' path.
            Dim lowerCase = IO.Path.Combine(backups, "Before.fmb")
            CloseNextDialog(Sub() main.mnuBackup.PerformClick(),
                            Sub(f)
                                Dim backup = CType(f, frmBackup)
                                backup.rdbBkFileName.Checked = True
                                backup.txtBackupFileName.Text = lowerCase
                                MessageOf(Sub() backup.btnOk.PerformClick())
                            End Sub)

            ' Setting 99 after the backups gives each restore something to undo; the assertions
            ' expect the backed-up price of 8.
            TestDb.Execute("UPDATE Ingredient SET Price = 99 WHERE ID = 1")
            CloseNextDialog(Sub() main.mnuRestore.PerformClick(),
                            Sub(f)
                                Dim restore = CType(f, frmRestore)
                                restore.rdbDefaultRestore.Checked = True
                                restore.lsvRestore.Items(0).Selected = True
                                ' Answer(DialogResult.Yes) is set before OK, ahead of any prompt
                                ' the restore shows.
                                Answer(DialogResult.Yes)
                                message = MessageOf(Sub() restore.btnOk.PerformClick())
                            End Sub)
            Assert.EndsWith("The database has been restored.", message)
            Assert.Equal("8", New DBUtil().DataLookUp("Ingredient", "Price", "ID = 1"))

            ' The same change again, now restored from the file typed in rather than from the
            ' list.
            TestDb.Execute("UPDATE Ingredient SET Price = 99 WHERE ID = 1")
            CloseNextDialog(Sub() main.mnuRestore.PerformClick(),
                            Sub(f)
                                Dim restore = CType(f, frmRestore)
                                restore.rdbSelectedRestore.Checked = True
                                restore.txtRestoreFileName.Text = lowerCase
                                Answer(DialogResult.Yes)
                                message = MessageOf(Sub() restore.btnOk.PerformClick())
                            End Sub)
            Assert.EndsWith("The database has been restored.", message)
            Assert.Equal("8", New DBUtil().DataLookUp("Ingredient", "Price", "ID = 1"))
        Finally
            main.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' ingredients picks the ingredient or the requirement export; only rows whose second column is
    ''' among names are ticked, so unmatched names are ignored.
    ''' </summary>
    Private Shared Sub Export(ByVal main As frmMain, ByVal ingredients As Boolean, ByVal ParamArray names() As String)
        CloseNextDialog(Sub() main.mnuExport.PerformClick(),
                        Sub(f)
                            Dim export = CType(f, frmExportData)
                            export.IngRadioButton.Checked = ingredients
                            export.ReqRadioButton.Checked = Not ingredients
                            export.ButtonNext.PerformClick()
                            For Each item As ListViewItem In export.ExportListView.Items
                                item.Checked = names.Contains(item.SubItems(1).Text)
                            Next
                            MessageOf(Sub() export.ButtonExport.PerformClick())
                        End Sub)
    End Sub

    ''' <summary>
    ''' Imports every listed file by method 1; keepIDs chooses between the IDs stored in the file
    ''' and continuing the database's numbering. Returns the message shown on Import.
    ''' </summary>
    Private Shared Function Import(ByVal main As frmMain, ByVal ingredients As Boolean, ByVal keepIDs As Boolean) As String
        Dim message As String = ""
        CloseNextDialog(Sub() main.mnuImport.PerformClick(),
                        Sub(f)
                            Dim screen = CType(f, frmImportData)
                            ' The options are set between the two Next clicks, on the wizard's
                            ' second step.
                            screen.ButtonNext.PerformClick()
                            screen.IngredientRadioButton.Checked = ingredients
                            screen.RequirementRadioButton.Checked = Not ingredients
                            screen.Method1RadioButton.Checked = True
                            screen.FileIDRadioButton.Checked = keepIDs
                            screen.ContinueRadioButton.Checked = Not keepIDs
                            screen.ButtonNext.PerformClick()
                            For Each item As ListViewItem In screen.ImportListView.Items
                                item.Checked = True
                            Next
                            message = MessageOf(Sub() screen.ButtonImport.PerformClick())
                        End Sub)
        Return message
    End Function

    <Fact>
    Public Sub ExportedIngredientsAndRequirementsAreImportedAgain()
        AnalysisTests.AddFeedData()
        ' Export writes to Exported\ImportFile and import reads from Import; both are cleared so
        ' only this test's files are seen.
        Dim exported = IO.Path.Combine(Home, "Exported", "ImportFile")
        Dim importFolder = IO.Path.Combine(Home, "Import")
        For Each folder In {exported, importFolder}
            If IO.Directory.Exists(folder) Then IO.Directory.Delete(folder, True)
        Next
        Dim main = MainWindow()
        Try
            Export(main, True, "Corn", "Soybean meal")
            Export(main, False, "Broiler starter")
            ' Each exported item gets its own file: .FMI for ingredients, .FMR for requirements.
            Assert.Equal({"Corn.FMI", "Soybean meal.FMI", "Broiler starter.FMR"}.OrderBy(Function(n) n),
                         IO.Directory.GetFiles(exported).Select(Function(p) IO.Path.GetFileName(p)).OrderBy(Function(n) n))

            ' IngNut rows are deleted before their ingredient; with IDs kept, the import must
            ' bring Corn back at ID 1 with 3300 for nutrient 2.
            TestDb.Execute("DELETE FROM IngNut WHERE IngID = 1")
            TestDb.Execute("DELETE FROM Ingredient WHERE ID = 1")
            IO.Directory.CreateDirectory(importFolder)
            IO.File.Copy(IO.Path.Combine(exported, "Corn.FMI"), IO.Path.Combine(importFolder, "Corn.FMI"))
            Assert.Equal("The data has been imported.", Import(main, True, True))
            Dim db As New DBUtil
            Assert.Equal("Corn", db.DataLookUp("Ingredient", "Name", "ID = 1"))
            Assert.Equal("3300", db.DataLookUp("IngNut", "NutValue", "IngID = 1 AND NutID = 2"))

            ' Importing the same file without kept IDs adds a second Corn under a new number,
            ' which the assertion expects to be 5.
            Import(main, True, False)
            Assert.Equal("Corn", db.DataLookUp("Ingredient", "Name", "ID = 5"))
            Assert.Equal("8", db.DataLookUp("IngNut", "NutValue", "IngID = 5 AND NutID = 1"))

            IO.File.Delete(IO.Path.Combine(importFolder, "Corn.FMI"))
            ' A requirement file renamed to .FMI must still be rejected with a message naming it,
            ' so the check does not rest on the extension.
            IO.File.Copy(IO.Path.Combine(exported, "Broiler starter.FMR"), IO.Path.Combine(importFolder, "Broiler starter.FMI"))
            Assert.Equal("Broiler starter.FMI is not an ingredient file.", Import(main, True, False))
        Finally
            main.Dispose()
        End Try
    End Sub
End Class
