''' <summary>The formula report (report 8): a formula's head and its ingredient and nutrient rows.</summary>
Public Class rptFormulaTh
    Inherits CrystalDecisions.CrystalReports.Engine.ReportDocument
End Class
