''' <summary>The formula report's data: RptFormulaHead and RptFormulaDetails.</summary>
Public Class Dataset5
    Inherits DataSet

    ''' <summary>
    ''' The DataSet name and the table and column names are the ones the report binds to;
    ''' SaveRptHeader and SaveRptDetails write rows with the same column lists.
    ''' </summary>
    Public Sub New()
        MyBase.New("Dataset5")
        ' Both tables carry AnalyseID, but no DataRelation is declared, so a head row is matched
        ' with its detail rows only by equal AnalyseID values.
        Dim head As DataTable = Tables.Add("RptFormulaHead")
        head.Columns.Add("AnalyseID", GetType(Integer))
        head.Columns.Add("FormulaName", GetType(String))
        head.Columns.Add("CustomerName", GetType(String))
        head.Columns.Add("Analyser", GetType(String))
        head.Columns.Add("ADFI", GetType(Single))
        head.Columns.Add("RequirementName", GetType(String))
        head.Columns.Add("BatchSize", GetType(Single))
        head.Columns.Add("AveCost", GetType(Single))
        head.Columns.Add("TotalIng", GetType(Integer))
        head.Columns.Add("CreatedOn", GetType(Date))
        head.Columns.Add("Description", GetType(String))
        Dim details As DataTable = Tables.Add("RptFormulaDetails")
        details.Columns.Add("OrderID", GetType(Integer))
        details.Columns.Add("AnalyseID", GetType(Integer))
        details.Columns.Add("IngName", GetType(String))
        details.Columns.Add("IngPrice", GetType(Single))
        ' The head keeps its figures as Single while these detail figures are Double, so a value
        ' read from one table may not compare exactly with the other.
        For Each name As String In {"AsFed_Quantity", "AsFed_Percent", "DM_Percent", "Min_Limit", "Max_Limit"}
            details.Columns.Add(name, GetType(Double))
        Next
        details.Columns.Add("NutName", GetType(String))
        For Each name As String In {"MinNut", "MaxNut", "NutCalc", "NutDiff"}
            details.Columns.Add(name, GetType(Double))
        Next
    End Sub
End Class
