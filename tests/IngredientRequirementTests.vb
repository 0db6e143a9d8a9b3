Imports QualaDex

''' <summary>The ingredients and requirements screens, and the number rules they rest on.</summary>
<Collection("Program")>
Public Class IngredientRequirementTests

    ''' <summary>Four nutrients; the first two are marked default.</summary>
    Public Shared Sub AddNutrients()
        ' The unit and type values 1 and 2 chosen below must already exist after AddOptions.
        OptionNutrientTests.AddOptions()
        Dim nutrients = Shown(New frmNutrient(0))
        ' Each tuple is name, unit ID and default flag. Saved in this order, the nutrients become
        ' IDs 1 to 4.
        For Each n In {("Crude protein", 1, True), ("Crude fibre", 1, True), ("Metabolizable energy", 2, False), ("Calcium", 1, False)}
            nutrients.btnAdd.PerformClick()
            nutrients.txtName.Text = n.Item1
            nutrients.cboUnit.SelectedValue = n.Item2
            nutrients.cboType.SelectedValue = 1
            nutrients.cboOption.SelectedIndex = 0
            nutrients.chkDefault.Checked = n.Item3
            nutrients.btnSave.PerformClick()
        Next
        CloseFading(nutrients)
    End Sub

    ''' <summary>Picks a nutrient in the nutrient list that the owner opens (pick mode).</summary>
    Private Shared Sub PickNutrient(ByVal open As Action, ByVal nutrientID As Integer)
        ' CloseNextDialog runs the opening action and works on the dialog that appears; selecting
        ' an ID and pressing Add returns that nutrient to the owner form.
        CloseNextDialog(open, Sub(f)
                                  Dim list = CType(f, frmNutrient)
                                  list.lstNutrient.SelectedValue = nutrientID
                                  list.btnAdd.PerformClick()
                              End Sub)
    End Sub

    Private Shared Function Column(ByVal lsv As ListView, ByVal index As Integer) As String()
        Return (From item As ListViewItem In lsv.Items Select item.SubItems(index).Text).ToArray()
    End Function

    <Fact>
    Public Sub IngredientsAreAddedWithNutrientValuesEditedAndDuplicated()
        TestDb.Fresh()
        AddNutrients()
        Dim form = Shown(New frmIngredient(0))
        form.btnAdd.PerformClick()
        ' With no default nutrients, answering Yes to Add fills in no nutrient, so the entry field
        ' stays empty.
        TestDb.Execute("UPDATE Nutrient SET IsDefault = False")
        Answer(DialogResult.Yes)
        MessageOf(Sub() form.cmdAdd.PerformClick())
        Assert.Equal("", form.txtNutrientID.Text)
        form.cmdCancel.PerformClick()
        ' Nutrients 1 and 2 are defaults again, so Add fills in nutrient 1 first, and each Save
        ' moves on to the next default until the entry is empty.
        TestDb.Execute("UPDATE Nutrient SET IsDefault = True WHERE ID < 3")
        For Each ing In {("Corn", "7.50"), ("Soybean meal", "15")}
            form.btnAdd.PerformClick()
            form.txtIngName.Text = ing.Item1
            form.cboIngGroup.SelectedValue = 1
            form.cboUnit.SelectedValue = 1
            form.txtIngPrice.Text = ing.Item2
            form.txtIngLimitMax.Text = "60"
            form.txtMoisture.Text = "12"
            Answer(DialogResult.Yes)
            MessageOf(Sub() form.cmdAdd.PerformClick())
            Assert.Equal("1", form.txtNutrientID.Text)
            For Each value In {"8.5", "2.25"}
                form.txtNutrientValue.Text = value
                form.cmdSave.PerformClick()
            Next
            Assert.Equal("", form.txtNutrientID.Text)
            PickNutrient(Sub() form.cmdNutrientList.PerformClick(), 3)
            Assert.Equal("Metabolizable energy", form.lblNutrientName.Text)
            ' The group separator is accepted; the value is stored as 3350, as checked after the
            ' loop.
            form.txtNutrientValue.Text = "3,350"
            form.cmdSave.PerformClick()
            form.cmdAdd.PerformClick()
            form.txtNutrientID.Text = "4"
            PickNutrient(Sub() form.cmdNutrientList.PerformClick(), 4)
            form.txtNutrientValue.Text = "0.02"
            form.cmdSave.PerformClick()
            ' Column 0 holds the nutrient IDs in the order they were saved.
            Assert.Equal({"1", "2", "3", "4"}, Column(form.lsvIngNutrient, 0))
            Assert.Equal("The data has been saved.", MessageOf(Sub() form.btnSave.PerformClick()))
        Next

        Dim db As New DBUtil
        Assert.Equal("Soybean meal", db.DataLookUp("Ingredient", "Name", "ID = 2"))
        Assert.Equal("3350", db.DataLookUp("IngNut", "NutValue", "IngID = 2 AND NutID = 3"))
        ' The typed 7.50 comes back from the database as 7.5.
        Assert.Equal("7.5", db.DataLookUp("Ingredient", "Price", "ID = 1"))

        form.lstIngredient.SelectedValue = 1
        form.btnEdit.PerformClick()
        form.txtIngPrice.Text = "8.25"
        ' Item 3 is Calcium, nutrient 4, so after the delete and save its IngNut row is gone.
        form.lsvIngNutrient.Items(3).Selected = True
        Answer(DialogResult.Yes)
        MessageOf(Sub() form.cmnIngNutDelete.PerformClick())
        MessageOf(Sub() form.btnSave.PerformClick())
        Assert.Equal("8.25", db.DataLookUp("Ingredient", "Price", "ID = 1"))
        Assert.Null(db.DataLookUp("IngNut", "NutValue", "IngID = 1 AND NutID = 4"))

        form.lstIngredient.SelectedValue = 2
        ' Duplicate creates ingredient 3 with the suffix -1 and copies its nutrient values.
        Assert.Equal("The data has been duplicated.", MessageOf(Sub() form.btnDuplicate.PerformClick()))
        Assert.Equal("Soybean meal-1", db.DataLookUp("Ingredient", "Name", "ID = 3"))
        Assert.Equal("3350", db.DataLookUp("IngNut", "NutValue", "IngID = 3 AND NutID = 3"))
        CloseFading(form)

        form = Shown(New frmIngredient(0))
        form.lstIngredient.SelectedValue = 1
        Assert.Equal("Corn", form.txtIngName.Text)
        Assert.Equal("8.25", form.txtIngPrice.Text)
        ' Reopened Corn shows the three remaining values in the #,##0.00 format.
        Assert.Equal({"8.50", "2.25", "3,350.00"}, Column(form.lsvIngNutrient, 4))
        CloseFading(form)
    End Sub

    <Fact>
    Public Sub RequirementsAreAddedWithLimitsAndTheirChecks()
        TestDb.Fresh()
        AddNutrients()
        Dim form = Shown(New frmRequirement(0))
        form.btnAdd.PerformClick()
        form.txtName.Text = "Broiler starter"
        TestDb.Execute("UPDATE Nutrient SET IsDefault = False")
        Answer(DialogResult.Yes)
        MessageOf(Sub() form.cmdAdd.PerformClick())
        Assert.Equal("", form.txtNutrientID.Text)
        form.cmdCancel.PerformClick()
        TestDb.Execute("UPDATE Nutrient SET IsDefault = True WHERE ID < 3")
        Answer(DialogResult.Yes)
        MessageOf(Sub() form.cmdAdd.PerformClick())
        Assert.Equal("1", form.txtNutrientID.Text)
        form.txtMin.Text = "30"
        form.txtMax.Text = "24"
        Dim check As New ComponentModel.CancelEventArgs
        ' The private Validating handler is called through reflection, and Cancel is read back to
        ' see that leaving the field is refused.
        Dim validating = GetType(frmRequirement).GetMethod("txtMin_Validating", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Assert.Equal("The minimum must not be greater than the maximum.", MessageOf(Sub() validating.Invoke(form, {form.txtMin, check})))
        Assert.True(check.Cancel)
        ' Each tuple is minimum, maximum and suggested value for default nutrients 1 and 2 in
        ' turn.
        For Each limits In {("22", "24", "23"), ("3", "5", "4")}
            form.txtMin.Text = limits.Item1
            form.txtMax.Text = limits.Item2
            form.txtSuggest.Text = limits.Item3
            form.cmdSave.PerformClick()
        Next
        Assert.Equal("", form.txtNutrientID.Text)
        form.cmdAdd.PerformClick()
        PickNutrient(Sub() form.cmdNutrientList.PerformClick(), 3)
        form.txtMin.Text = "3,000"
        form.txtMax.Text = "3,200"
        form.cmdSave.PerformClick()
        Assert.Equal({"1", "2", "3"}, Column(form.lsvReqNutrient, 0))
        Assert.Equal("The data has been saved.", MessageOf(Sub() form.btnSave.PerformClick()))
        Dim db As New DBUtil
        ' 3,000 typed with a separator is stored as 3000.
        Assert.Equal("3000", db.DataLookUp("ReqNut", "Min_Value", "ReqID = 1 AND NutID = 3"))
        Assert.Equal("Broiler starter", db.DataLookUp("Requirement", "Name", "ID = 1"))
        CloseFading(form)
    End Sub

    <Fact>
    Public Sub NumberTextRulesOfTheScreens()
        ' CheckTextValue drops group separators and trailing zeros, rounds for Integer (1234.60
        ' becomes 1235), and returns the fallback 0.0 for empty or non-numeric text.
        Assert.Equal("1234.5", CheckTextValue("1,234.50", GetType(Double), "0.0"))
        Assert.Equal("1235", CheckTextValue("1,234.60", GetType(Integer), "0.0"))
        Assert.Equal("0.0", CheckTextValue("", GetType(Double), "0.0"))
        Assert.Equal("0.0", CheckTextValue("abc", GetType(Double), "0.0"))
        Assert.Equal("1,234.50", ReturnStringValue("1234.5", GetType(Double), "#,##0.00", ""))
        ' A null read through Null_Double with fallback -1 is shown as the empty text passed as
        ' the last argument.
        Assert.Equal("", ReturnStringValue(DBUtil.Null_Double(DBNull.Value, -1), GetType(Double), "#,##0.00", ""))
        ' Empty input is shown as the given placeholder, here -.
        Assert.Equal("-", ReturnStringValue("", GetType(Double), "#,##0.00", "-"))
        ' A digit is accepted, a second decimal point is rejected, key code 8 (backspace) is
        ' accepted, and a letter is rejected.
        Assert.True(ValidateNumeric(Asc("7"), "1.5", False))
        Assert.False(ValidateNumeric(Asc("."), "1.5", False))
        Assert.True(ValidateNumeric(8, "1.5", False))
        Assert.False(ValidateNumeric(Asc("a"), "", False))
        Assert.False(ValidateNumeric(Asc(".")))
        Assert.False(ValidateNumeric("12a"))
    End Sub
End Class
