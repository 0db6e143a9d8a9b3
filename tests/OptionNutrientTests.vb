' Drives the options and nutrients screens through their buttons the way a user would, then checks
' the bound grids and the database rows behind them. An option row is added by picking a tab,
' pressing Add, typing a name and pressing Save. The tab index picks the name box and the table: 0
' for nutrient types, 1 for ingredient groups, 2 for units. Tests that need known IDs start from
' TestDb.Fresh. AddOptions is shared so other test classes get the same six option rows, and
' MessageOf returns the text a save showed.
Imports QualaDex

''' <summary>The options screen (nutrient types, ingredient groups, units) and the nutrients screen.</summary>
<Collection("Program")>
Public Class OptionNutrientTests

    ''' <summary>
    ''' The tab is set before Add so that the Add and Save presses act on that tab's list. A tab
    ''' outside 0 to 2 presses Add and Save with no name typed.
    ''' </summary>
    Private Shared Sub AddOption(ByVal form As frmOption, ByVal tab As Integer, ByVal name As String)
        form.tabOption.SelectedIndex = tab
        form.btnAdd.PerformClick()
        Select Case tab
            Case 0 : form.txtNTName.Text = name
            Case 1 : form.txtIGName.Text = name
            Case 2 : form.txtUnitName.Text = name
        End Select
        form.btnSave.PerformClick()
    End Sub

    Private Shared Function Names(ByVal table As DataTable) As String()
        ' Rows keep their table order, so callers can assert on sort order as well as content.
        Return (From row As DataRow In table.Rows Select CStr(row("Name"))).ToArray()
    End Function

    ''' <summary>Fills the three option lists through the options screen.</summary>
    Public Shared Sub AddOptions()
        ' On a fresh database this gives units g/kg = 1 and kcal/kg = 2, then nutrient types
        ' Protein = 1 and Energy = 2, then the groups Grain and Meal. The nutrient test picks
        ' units and types by these IDs.
        Dim options = Shown(New frmOption)
        AddOption(options, 2, "g/kg")
        AddOption(options, 2, "kcal/kg")
        AddOption(options, 0, "Protein")
        AddOption(options, 0, "Energy")
        AddOption(options, 1, "Grain")
        AddOption(options, 1, "Meal")
        CloseFading(options)
    End Sub

    <Fact>
    Public Sub OptionsAddAndEditRowsOfTheThreeListsWithoutRepeatingThem()
        TestDb.Fresh()
        Dim options = Shown(New frmOption)
        AddOption(options, 0, "Protein")
        ' A grid gets its DataTable only once its list has rows, so the untouched ingredient-group
        ' grid still has no DataSource below.
        Assert.Equal({"Protein"}, Names(CType(options.grdNutType.DataSource, DataTable)))
        AddOption(options, 0, "Energy")
        AddOption(options, 2, "g/kg")
        Assert.Equal({"Protein", "Energy"}, Names(CType(options.grdNutType.DataSource, DataTable)))
        Assert.Equal({"g/kg"}, Names(CType(options.grdUnit.DataSource, DataTable)))
        Assert.Null(options.grdIngGroup.DataSource)

        options.tabOption.SelectedIndex = 2
        ' Edit acts on the ID held in lblUnitID, so setting it to 1 picks the g/kg row without
        ' touching the grid. Save then renames that row instead of adding one.
        options.lblUnitID.Text = "1"
        options.btnEdit.PerformClick()
        options.txtUnitName.Text = "mg/kg"
        options.btnSave.PerformClick()
        CloseFading(options)

        options = Shown(New frmOption)
        ' A new form reloads from the database. The rename is now the only unit, and the nutrient
        ' types kept IDs 1 and 2.
        Assert.Equal({"mg/kg"}, Names(CType(options.grdUnit.DataSource, DataTable)))
        Assert.Equal({1, 2}, (From row As DataRow In CType(options.grdNutType.DataSource, DataTable).Rows Select CInt(row("ID"))).ToArray())
        options.tabOption.SelectedIndex = 1
        options.btnAdd.PerformClick()
        ' Saving with an empty name is refused with this message.
        Assert.Equal("Please enter the ingredient group name.", MessageOf(Sub() options.btnSave.PerformClick()))
        CloseFading(options)
    End Sub

    <Fact>
    Public Sub AfterSavesTheRowPickedInEachGridIsShownAndEdited()
        TestDb.Fresh()
        Dim options = Shown(New frmOption)
        ' The table names are in tab order, so tables(tab) names the table behind that tab's grid.
        Dim tables = {"NutType", "IngGroup", "Unit"}
        For tab As Integer = 0 To 2
            AddOption(options, tab, "First")
            AddOption(options, tab, "Second")
        Next
        For tab As Integer = 0 To 2
            options.tabOption.SelectedIndex = tab
            ' DoEvents lets the tab switch finish before a row is picked.
            Application.DoEvents()
            Dim grid = {options.grdNutType, options.grdIngGroup, options.grdUnit}(tab)
            Dim name = {options.txtNTName, options.txtIGName, options.txtUnitName}(tab)
            ' Moving the current row to index 1 must load that row's name into the box. Edit and
            ' Save then change ID 2 and leave ID 1 as it was, in each of the three tables.
            grid.CurrentRowIndex = 1
            Assert.Equal("Second", name.Text)
            options.btnEdit.PerformClick()
            name.Text = "Changed"
            options.btnSave.PerformClick()
            Assert.Equal("Changed", New DBUtil().DataLookUp(tables(tab), "Name", "ID = 2"))
            Assert.Equal("First", New DBUtil().DataLookUp(tables(tab), "Name", "ID = 1"))
        Next
        CloseFading(options)
    End Sub

    ''' <summary>
    ''' Unit and type are chosen by ID through SelectedValue, while the calculation option is chosen
    ''' by position in cboOption.
    ''' </summary>
    Private Shared Sub FillNutrient(ByVal form As frmNutrient, ByVal name As String, ByVal unit As Integer, ByVal type As Integer, ByVal calOption As Integer, ByVal isDefault As Boolean)
        form.txtName.Text = name
        form.cboUnit.SelectedValue = unit
        form.cboType.SelectedValue = type
        form.cboOption.SelectedIndex = calOption
        form.chkDefault.Checked = isDefault
    End Sub

    <Fact>
    Public Sub NutrientsAreAddedCheckedEditedAndSorted()
        TestDb.Fresh()
        AddOptions()
        Dim nutrients = Shown(New frmNutrient(0))
        nutrients.btnAdd.PerformClick()
        ' With the nutrient table still empty, Add proposes ID 1.
        Assert.Equal("1", nutrients.lblID.Text)
        FillNutrient(nutrients, "Crude protein", 1, 1, 0, True)
        Assert.Equal("The data has been saved.", MessageOf(Sub() nutrients.btnSave.PerformClick()))
        nutrients.btnAdd.PerformClick()
        FillNutrient(nutrients, "Metabolizable energy", 2, 2, 2, False)
        nutrients.btnSave.PerformClick()
        nutrients.btnAdd.PerformClick()
        FillNutrient(nutrients, "Fat", 1, 1, 1, False)
        ' Each required field is blanked alone and restored before the next check. Every refused
        ' save therefore shows exactly one message, the one for that field.
        nutrients.txtName.Text = ""
        Assert.Equal("Please enter the nutrient name.", MessageOf(Sub() nutrients.btnSave.PerformClick()))
        nutrients.txtName.Text = "Fat"
        nutrients.cboOption.SelectedIndex = -1
        Assert.Equal("Please choose the calculation option.", MessageOf(Sub() nutrients.btnSave.PerformClick()))
        nutrients.cboOption.SelectedIndex = 1
        nutrients.cboUnit.SelectedIndex = -1
        Assert.Equal("Please choose the unit.", MessageOf(Sub() nutrients.btnSave.PerformClick()))
        nutrients.cboUnit.SelectedValue = 1
        nutrients.btnSave.PerformClick()

        Dim db As New DBUtil
        ' Option index 2 is stored as "E" and index 1 as "L". The default flag set on the first
        ' nutrient reads back as the text "True".
        Assert.Equal("E", db.DataLookUp("Nutrient", "CalOption", "ID = 2"))
        Assert.Equal("True", db.DataLookUp("Nutrient", "IsDefault", "ID = 1"))
        Assert.Equal("L", db.DataLookUp("Nutrient", "CalOption", "ID = 3"))

        ' Selecting value 3 in the list puts Fat into edit, and the rename keeps its ID of 3.
        nutrients.lstNutrient.SelectedValue = 3
        nutrients.btnEdit.PerformClick()
        nutrients.txtName.Text = "Crude fat"
        nutrients.btnSave.PerformClick()
        Assert.Equal("Crude fat", db.DataLookUp("Nutrient", "Name", "ID = 3"))

        ' btnSortIDDes orders by ID descending (3, 2, 1) and btnSortAsc by name ascending, so the
        ' renamed row comes first in both.
        nutrients.btnSortIDDes.PerformClick()
        Assert.Equal({"Crude fat", "Metabolizable energy", "Crude protein"}, Names(CType(nutrients.lstNutrient.DataSource, DataTable)))
        nutrients.btnSortAsc.PerformClick()
        Assert.Equal({"Crude fat", "Crude protein", "Metabolizable energy"}, Names(CType(nutrients.lstNutrient.DataSource, DataTable)))
        CloseFading(nutrients)
    End Sub
End Class
