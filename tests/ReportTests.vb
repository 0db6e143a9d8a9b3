' Saves a three-ingredient formula through the analysis screen, then checks the DataSet that the
' report viewer receives. It does so for the formula on screen and for one picked from the list of
' saved formulas. ReportOf reaches that DataSet through frmReport's viewer, and CloseNextDialog
' reads the report form while it is open, then closes it. Each test loads the shared feed data and
' opens the main window, and the Finally disposes the window and its children even when an
' assertion fails.
Imports QualaDex

''' <summary>The formula report: the formula on screen, a saved formula, printing.</summary>
<Collection("Program")>
Public Class ReportTests

    Private Shared Function ReportOf(ByVal form As Form) As DataSet
        Return CType(CType(form, frmReport).crvRptView.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument).DataSource
    End Function

    Private Shared Function Texts(ByVal table As DataTable, ByVal column As String) As String()
        Return (From row As DataRow In table.Rows Select Convert.ToString(row(column))).ToArray()
    End Function

    Private Shared Function Saved(ByVal main As frmMain) As frmAnalysis
        Dim analysis = AnalysisTests.NewAnalysis(main)
        ' Amounts of 600, 300 and 100 sum to 1000. That total is the batch size asserted below,
        ' and it gives the as-fed percents 60, 30 and 10.
        For Each ing In {("1", "600"), ("2", "300"), ("3", "100")}
            AnalysisTests.AddIngredient(analysis, ing.Item1, ing.Item2)
        Next
        analysis.txtAnalyser.Text = "Somchai"
        analysis.txtCustomer.Text = "Farm A"
        analysis.txtFormulaName.Text = "Starter 1"
        analysis.txtADFI.Text = "1.20"
        ' MessageOf answers the save's message box so the save does not wait on it.
        MessageOf(Sub() analysis.SaveAnalysed())
        Return analysis
    End Function

    <Fact>
    Public Sub TheFormulaOnScreenAndASavedOneArePreviewed()
        AnalysisTests.AddFeedData()
        Dim main = MainWindow()
        Try
            Dim analysis = Saved(main)
            Dim report As DataSet = Nothing
            Assert.Equal("frmReport", CloseNextDialog(Sub() analysis.mnuAnalyse_Print.PerformClick(), Sub(f) report = ReportOf(f)))
            Dim head As DataRow = report.Tables("RptFormulaHead").Rows(0)
            Assert.Equal({"Starter 1", "Farm A", "Broiler starter", "1000", "12.6"}, {head("FormulaName"), head("CustomerName"), head("RequirementName"), CStr(head("BatchSize")), CStr(head("AveCost"))})
            Assert.Equal({"Corn", "Soybean meal", "Fish meal"}, Texts(report.Tables("RptFormulaDetails"), "IngName"))
            ' Each details row carries an ingredient and a nutrient side by side. With only two
            ' nutrients, the third row has an empty nutrient name and a value of 0.
            Assert.Equal({"Protein(%)", "Energy(kcal/kg)", ""}, Texts(report.Tables("RptFormulaDetails"), "NutName"))
            Assert.Equal({"24", "2980", "0"}, Texts(report.Tables("RptFormulaDetails"), "NutCalc"))

            report = Nothing
            CloseNextDialog(Sub() main.mnuReport.PerformClick(),
                            Sub(f)
                                Dim choose = CType(f, frmSelFormula)
                                choose.lsvFormula.Items(0).Selected = True
                                ' The report opens from inside the selection dialog's OK. The
                                ' nested CloseNextDialog must therefore read and close the report
                                ' before the outer one closes the selection form.
                                CloseNextDialog(Sub() choose.btnOK.PerformClick(), Sub(r) report = ReportOf(r))
                            End Sub)
            Assert.Equal("Starter 1", report.Tables("RptFormulaHead").Rows(0)("FormulaName"))
            Assert.Equal({"Corn", "Soybean meal", "Fish meal"}, Texts(report.Tables("RptFormulaDetails"), "IngName"))
            Assert.Equal({"60", "30", "10"}, Texts(report.Tables("RptFormulaDetails"), "AsFed_Percent"))
        Finally
            CloseMain(main)
        End Try
    End Sub

    <Fact>
    Public Sub PrintingWithoutAPrinterTellsTheUser()
        AnalysisTests.AddFeedData()
        Dim main = MainWindow()
        Try
            Dim analysis = Saved(main)
            ' The print path reports this failure through a message box rather than an exception.
            Assert.Equal("Cannot connect to the report data.", MessageOf(Sub() analysis.PrintFormula2Printer()))
        Finally
            CloseMain(main)
        End Try
    End Sub
End Class
