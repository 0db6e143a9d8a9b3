Imports System.Reflection

Public Class AppAttributes

    Public attCompany As String
    Public attCopyright As String
    Public attDescription As String
    Public attProduct As String
    Public attTitle As String
    Public attTrademark As String
    Public attVersion As String

    Sub New()
        Dim aa As Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        Dim attributes() As Object = aa.GetCustomAttributes(False)
        Dim i As Integer
        For i = 0 To attributes.GetUpperBound(0)
            Dim strAttribute As String = attributes(i).GetType().ToString()
            Select Case strAttribute
                Case "System.Reflection.AssemblyCompanyAttribute"
                    attCompany = CType(attributes(i), AssemblyCompanyAttribute).Company
                Case "System.Reflection.AssemblyCopyrightAttribute"
                    attCopyright = CType(attributes(i), AssemblyCopyrightAttribute).Copyright
                Case "System.Reflection.AssemblyDescriptionAttribute"
                    attDescription = CType(attributes(i), AssemblyDescriptionAttribute).Description
                Case "System.Reflection.AssemblyProductAttribute"
                    attProduct = CType(attributes(i), AssemblyProductAttribute).Product
                Case "System.Reflection.AssemblyTitleAttribute"
                    attTitle = CType(attributes(i), AssemblyTitleAttribute).Title
                Case "System.Reflection.AssemblyTrademarkAttribute"
                    attTrademark = CType(attributes(i), AssemblyTrademarkAttribute).Trademark
                Case "System.Reflection.AssemblyVersionAttribute"
                    attVersion = CType(attributes(i), AssemblyVersionAttribute).Version
            End Select
        Next i
        'No specific attribute... Get by other way
        attVersion = aa.GetName().Version.ToString()
    End Sub

End Class
