Imports System.Data.OleDb

''' <summary>
''' Shows a report. ReportIndex 8 is the formula report, read from RptFormulaHead and
''' RptFormulaDetails when no ReportSource was set before the form shows.
''' </summary>
Public Class frmReport

    Public ReportIndex As Integer

    Private Sub frmReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If crvRptView.ReportSource IsNot Nothing OrElse ReportIndex <> 8 Then Return
        Dim data As New Dataset5
        Dim cnn As New OleDbConnection(strConn)
        Dim da As New OleDbDataAdapter("SELECT * FROM RptFormulaHead ORDER BY AnalyseID", cnn)
        da.Fill(data, "RptFormulaHead")
        da.SelectCommand.CommandText = "SELECT * FROM RptFormulaDetails ORDER BY OrderID"
        da.Fill(data, "RptFormulaDetails")
        Dim report As New rptFormulaTh
        report.SetDataSource(data)
        crvRptView.ReportSource = report
    End Sub
End Class
