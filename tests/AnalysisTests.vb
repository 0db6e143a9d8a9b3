Imports QualaDex

''' <summary>The formula analysis screen: the ingredient rows, the figures, save and open.</summary>
<Collection("Program")>
Public Class AnalysisTests

    ''' <summary>Two nutrients, three ingredients with their values, a requirement with one equation.</summary>
    Public Shared Sub AddFeedData()
        ' The IDs are fixed, because the tests refer to them by number: ingredient codes 1 to 4,
        ' and nutrients 1 and 2 in the equation.
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO Unit (ID, Name) VALUES (1, '%'), (2, 'kcal/kg')")
        TestDb.Execute("INSERT INTO Nutrient (ID, Name, UnitID, TypeID, CalOption) VALUES (1, 'Protein', 1, 1, 'G'), (2, 'Energy', 2, 1, 'G')")
        TestDb.Execute("INSERT INTO Ingredient (ID, Name, Price, MinLimit, MaxLimit, Moisture) VALUES " &
                       "(1, 'Corn', 8, 0, 70, 12), (2, 'Soybean meal', 16, 0, 40, 10), (3, 'Fish meal', 30, 0, 10, 8), (4, 'Salt', 5, 0, 1, 0)")
        ' Salt, ingredient 4, has no IngNut rows, so adding it changes no nutrient figure.
        TestDb.Execute("INSERT INTO IngNut (IngID, OrderID, NutID, NutValue) VALUES " &
                       "(1, 1, 1, 8), (1, 2, 2, 3300), (2, 1, 1, 44), (2, 2, 2, 2400), (3, 1, 1, 60), (3, 2, 2, 2800)")
        TestDb.Execute("INSERT INTO Requirement (ID, Name) VALUES (1, 'Broiler starter')")
        ' Now is passed for the two ? placeholders in order, filling CreatedOn and UpdatedOn.
        TestDb.Execute("UPDATE Ingredient SET Description = '', CreatedOn = ?, UpdatedOn = ?", Now, Now)
        TestDb.Execute("UPDATE Requirement SET Description = '', CreatedOn = ?, UpdatedOn = ?", Now, Now)
        TestDb.Execute("INSERT INTO ReqNut (ReqID, OrderID, NutID, Min_Value, Max_Value) VALUES (1, 1, 1, 20, 24), (1, 2, 2, 2900, 3100)")
        TestDb.Execute("INSERT INTO Equation (ID, Name, Formula) VALUES (1, 'Energy per protein', '[N:2] / [N:1]')")
        TestDb.Execute("INSERT INTO RequirementEquation (ReqID, EqID, DefaultValue) VALUES (1, 1, 140)")
    End Sub

    ''' <summary>
    ''' Calls a non-public instance handler by name through reflection, with the form itself as
    ''' sender. The key handler cannot be reached through a public member.
    ''' </summary>
    Private Shared Sub Handler(ByVal form As Form, ByVal name As String, ByVal args As EventArgs)
        form.GetType().GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, {form, args})
    End Sub

    ''' <summary>Adds an ingredient row as a user does: code, Enter, amount, OK.</summary>
    Public Shared Sub AddIngredient(ByVal analysis As frmAnalysis, ByVal code As String, ByVal amount As String)
        ' These steps follow the user's order: the row opens with Add, Enter looks up the typed
        ' code, and Save commits the amount.
        analysis.cmdAdd.PerformClick()
        analysis.txtRMCode.Text = code
        Handler(analysis, "txtRMCode_KeyDown", New KeyEventArgs(Keys.Enter))
        analysis.txtAmount.Text = amount
        analysis.cmdSave.PerformClick()
    End Sub

    Private Shared Function Column(ByVal lsv As ListView, ByVal index As Integer) As String()
        ' SubItems(0) is the item's own text, so index 1 and above select the later columns.
        Return (From item As ListViewItem In lsv.Items Select item.SubItems(index).Text).ToArray()
    End Function

    Public Shared Function NewAnalysis(ByVal main As frmMain) As frmAnalysis
        main.mnuNewAnalysis.PerformClick()
        ' DoEvents lets the new MDI child finish opening, so Last() returns the new analysis form.
        Application.DoEvents()
        Return CType(main.MdiChildren.Last(), frmAnalysis)
    End Function

    <Fact>
    Public Sub AFormulaIsPutTogetherCalculatedSavedAndOpenedAgain()
        AddFeedData()
        Dim main = MainWindow()
        Try
            Dim analysis = NewAnalysis(main)
            Assert.Equal({"Protein", "Energy"}, Column(analysis.lsvRequirement, 2))
            Assert.Equal({"Energy per protein"}, Column(analysis.lsvEquation, 2))

            AddIngredient(analysis, "1", "600")
            analysis.cmdAdd.PerformClick()
            ' The second ingredient is picked from the ingredient list dialog instead of by typing
            ' its code.
            CloseNextDialog(Sub() analysis.cmdRMList.PerformClick(), Sub(f)
                                                                       Dim list = CType(f, frmIngredient)
                                                                       list.lstIngredient.SelectedValue = 2
                                                                       list.btnAdd.PerformClick()
                                                                   End Sub)
            Assert.Equal("Soybean meal", analysis.lblIngName.Text)
            analysis.txtAmount.Text = "300"
            analysis.cmdSave.PerformClick()
            AddIngredient(analysis, "3", "100")

            Assert.Equal({"Corn", "Soybean meal", "Fish meal"}, Column(analysis.lsvRawMaterial, 2))
            ' The percentages are amount over total: 600, 300 and 100 of 1000.
            Assert.Equal({"60.00", "30.00", "10.00"}, Column(analysis.lsvRawMaterial, 3))
            Assert.Equal("1,000.00", analysis.lblSumAmount.Text)
            ' Price is 0.6*8 + 0.3*16 + 0.1*30 = 4.8 + 4.8 + 3 = 12.6.
            Assert.Equal("12.60", analysis.lblPrice.Text)
            ' Dry matter: 528, 270 and 92 of 890.
            Assert.Equal({"59.33", "30.34", "10.34"}, Column(analysis.lsvRawMaterial, 4))
            ' Protein 0.6*8 + 0.3*44 + 0.1*60 = 24; energy 1980 + 720 + 280 = 2980.
            Assert.Equal({"24.00", "2,980.00"}, Column(analysis.lsvRequirement, 6))
            ' Column 7 is the calculated value minus the minimum: 24 - 20 = 4 and 2980 - 2900 =
            ' 80.
            Assert.Equal({"4.00", "80.00"}, Column(analysis.lsvRequirement, 7))
            ' The equation divides nutrient 2 by nutrient 1: 2980 / 24 = 124.17.
            Assert.Equal({"124.17"}, Column(analysis.lsvEquation, 3))

            analysis.lsvRawMaterial.Items(0).Selected = True
            analysis.cmdEdit.PerformClick()
            analysis.txtAmount.Text = "500"
            analysis.cmdSave.PerformClick()
            ' After Corn changes to 500 the total is 900, giving 500/900 = 55.56, 300/900 = 33.33
            ' and 100/900 = 11.11. The rows are sorted by column 1, so the check does not depend
            ' on where the edited row ends up.
            Assert.Equal({"55.56", "33.33", "11.11"}, (From item As ListViewItem In analysis.lsvRawMaterial.Items Order By item.SubItems(1).Text Select item.SubItems(3).Text).ToArray())

            analysis.txtAnalyser.Text = "Somchai"
            analysis.txtCustomer.Text = "Farm A"
            analysis.txtADFI.Text = "1.20"
            ' Saving without a formula name only shows the message, so the later successful save
            ' gets Analysis ID 1.
            Assert.Equal("Please enter the formula name.", MessageOf(Sub() analysis.SaveAnalysed()))
            analysis.txtFormulaName.Text = "Starter 1"
            Assert.Equal("The data has been saved.", MessageOf(Sub() analysis.SaveAnalysed()))
            Assert.Equal("Starter 1", New DBUtil().DataLookUp("Analysis", "FormulaName", "ID = 1"))
            Assert.Equal("Fish meal", New DBUtil().DataLookUp("AnaIng", "IngName", "AnaID = 1 AND IngID = 3"))
            analysis.Close()

            ' A second analysis form is opened and the saved formula is loaded into it through the
            ' selection dialog.
            analysis = NewAnalysis(main)
            CloseNextDialog(Sub() analysis.OpenFormula(), Sub(f)
                                                              Dim choose = CType(f, frmSelFormula)
                                                              choose.lsvFormula.Items(0).Selected = True
                                                              choose.btnOK.PerformClick()
                                                          End Sub)
            Assert.Equal("Starter 1", analysis.txtFormulaName.Text)
            Assert.Equal("Farm A", analysis.txtCustomer.Text)
            Assert.Equal({"Corn", "Soybean meal", "Fish meal"}, Column(analysis.lsvRawMaterial, 2))
            ' Column 7 holds the amounts and column 3 the percentages, as saved before.
            Assert.Equal({"500.00", "300.00", "100.00"}, Column(analysis.lsvRawMaterial, 7))
            Assert.Equal({"55.56", "33.33", "11.11"}, Column(analysis.lsvRawMaterial, 3))
            Assert.Equal("900.00", analysis.lblSumAmount.Text)

            AddIngredient(analysis, "4", "3")
            Assert.Equal({"1", "2", "3", "4"}, Column(analysis.lsvRawMaterial, 1))
            ' Save As writes a new analysis, ID 2, which includes Salt at order 4. ID 1 keeps the
            ' three ingredients it had.
            Assert.Equal("The data has been saved.", MessageOf(Sub() analysis.mnuAnalyse_SaveAs.PerformClick()))
            Assert.Equal("Salt", New DBUtil().DataLookUp("AnaIng", "IngName", "AnaID = 2 AND OrderID = 4"))
            Assert.Equal("Starter 1", New DBUtil().DataLookUp("Analysis", "FormulaName", "ID = 2"))

            analysis.lsvRawMaterial.Items(3).Selected = True
            ' The Yes answer is queued before the delete, so the confirmation that MessageOf
            ' captures is answered with Yes.
            Answer(DialogResult.Yes)
            Assert.Equal("Remove the ingredient ""Salt"" from the formula?", MessageOf(Sub() analysis.cmnAnaIngDelete.PerformClick()))
            Assert.Equal({"Corn", "Soybean meal", "Fish meal"}, Column(analysis.lsvRawMaterial, 2))
            ' Removing Salt's 3 brings the total back to 900.
            Assert.Equal("900.00", analysis.lblSumAmount.Text)
        Finally
            CloseMain(main)
        End Try
    End Sub

    <Fact>
    Public Sub TheAnalysisToolbarStaysUntilTheLastAnalysisCloses()
        AddFeedData()
        Dim main = MainWindow()
        Try
            Dim first = NewAnalysis(main)
            Dim second = NewAnalysis(main)
            Assert.True(main.tlbAnalyse.Visible)
            first.Close()
            Application.DoEvents()
            ' The toolbar stays while any analysis form is open. DoEvents lets each close finish
            ' before the check.
            Assert.True(main.tlbAnalyse.Visible)
            second.Close()
            Application.DoEvents()
            Assert.False(main.tlbAnalyse.Visible)
        Finally
            CloseMain(main)
        End Try
    End Sub

    ''' <summary>An analysis of the three feed ingredients, 400 each, against the requirement.</summary>
    Private Shared Function ThreeIngredients(ByVal main As frmMain) As frmAnalysis
        ' The three ingredients at 400 each give a total of 1200 before formulation.
        Dim analysis = NewAnalysis(main)
        For Each code In {"1", "2", "3"}
            AddIngredient(analysis, code, "400")
        Next
        Return analysis
    End Function

    <Fact>
    Public Sub LeastCostFormulationWithLpSolveMeetsTheLimitsAtTheLowestCost()
        AddFeedData()
        Dim main = MainWindow()
        Try
            Dim analysis = ThreeIngredients(main)
            ' The file is deleted first, so the later Exists check proves this run of
            ' Formulation_LP wrote it.
            IO.File.Delete(IO.Path.Combine(AppPath(), "model.lp"))
            analysis.Formulation_LP()
            ' Soybean meal is the cheapest protein: corn 666.67 and soybean meal 333.33 give 20 % protein.
            Assert.Equal({"666.67", "333.33", ""}, Column(analysis.lsvRawMaterial, 7))
            Assert.Equal("1,000.00", analysis.lblSumAmount.Text)
            Assert.Equal("10.67", analysis.lblPrice.Text)
            Assert.Equal("20.00", analysis.lsvRequirement.Items(0).SubItems(6).Text)
            Assert.True(IO.File.Exists(IO.Path.Combine(AppPath(), "model.lp")))
            ' With energy alone checked and raised to 3,050, its dual goes to energy and protein keeps its own.
            analysis.lsvRequirement.Items(0).Checked = False
            analysis.lsvRequirement.Items(1).SubItems(4).Text = "3,050"
            analysis.Formulation_LP()
            Assert.Equal({"0.22", "0.04"}, Column(analysis.lsvRequirement, 8))

            ' Fish meal's limit of 10 % as a minimum of 50 % cannot be met.
            analysis.lsvRawMaterial.Items(2).SubItems(5).Text = "50"
            analysis.lsvRawMaterial.Items(2).SubItems(6).Text = "10"
            Assert.Equal("This problem is infeasible: no mix meets all the limits.", MessageOf(Sub() analysis.Formulation_LP()))
        Finally
            CloseMain(main)
        End Try
    End Sub

    <Fact>
    Public Sub AutoFormulationWithTheOwnSimplexMeetsTheSuggestedValues()
        AddFeedData()
        ' The suggested values are set to the minimums (protein 20, energy 2900), so the simplex
        ' should reach the same mix as the LP test.
        TestDb.Execute("UPDATE ReqNut SET Ana_Value = Min_Value")
        Dim main = MainWindow()
        Try
            Dim analysis = ThreeIngredients(main)
            analysis.Formulation_Auto()
            Assert.Equal({"666.67", "333.33", ""}, Column(analysis.lsvRawMaterial, 7))
            Assert.Equal("20.00", analysis.lsvRequirement.Items(0).SubItems(6).Text)
        Finally
            CloseMain(main)
        End Try
    End Sub

    <Fact>
    Public Sub MatrixDeterminantAndInverseHoldForEveryGridSize()
        Dim matrix As New clsMatrix
        Dim singular As Boolean
        ' A 1x1 determinant is the single entry.
        Assert.Equal(5.0F, matrix.Determinant(New Single(,) {{5}}))
        ' Swapping the first two rows gives the diagonal 1, 1, 2, 3, and the swap flips the sign:
        ' -6.
        Assert.Equal(-6.0F, matrix.Determinant(New Single(,) {{0, 1, 0, 0}, {1, 0, 0, 0}, {0, 0, 2, 0}, {0, 0, 0, 3}}))
        ' A zero pivot with only a negative value below it, and a row already done that holds the
        ' next pivot's value.
        Assert.Equal(New Single(,) {{0, -1}, {1, 0}}, matrix.MatrixInverse(New Single(,) {{0, 1}, {-1, 0}}, singular))
        ' The inverse of the shear {{1,1},{0,1}} is {{1,-1},{0,1}}. singular is passed by
        ' reference and stays False for these invertible inputs.
        Assert.Equal(New Single(,) {{1, -1}, {0, 1}}, matrix.MatrixInverse(New Single(,) {{1, 1}, {0, 1}}, singular))
        Assert.False(singular)
    End Sub
End Class
