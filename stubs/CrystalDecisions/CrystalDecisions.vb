' Stand-in for the Crystal Reports engine and viewer, which are not rebuilt here. A report is
' its data set: the viewer shows each of its tables in a plain grid, and PrintToPrinter prints
' them as plain text. Only the members the program calls are here.
Imports System.Drawing.Printing

Namespace CrystalDecisions.CrystalReports.Engine

    ''' <summary>Raised when a report cannot be printed.</summary>
    Public Class PrintException
        Inherits Exception

        Public Sub New(ByVal message As String, ByVal inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

    Public Class ReportDocument
        Private m_Data As DataSet

        Public ReadOnly Property DataSource() As DataSet
            Get
                Return m_Data
            End Get
        End Property

        Public Sub SetDataSource(ByVal data As DataSet)
            m_Data = data
        End Sub

        ''' <summary>The report's tables as lines of text, a table after another.</summary>
        Private Function ToText() As List(Of String)
            Dim lines As New List(Of String)
            If m_Data Is Nothing Then Return lines
            For Each table As DataTable In m_Data.Tables
                lines.Add(table.TableName)
                lines.Add(String.Join(" | ", (From c As DataColumn In table.Columns Select c.ColumnName).ToArray()))
                For Each row As DataRow In table.Rows
                    lines.Add(String.Join(" | ", (From v In row.ItemArray Select Convert.ToString(v)).ToArray()))
                Next
                lines.Add("")
            Next
            Return lines
        End Function

        ''' <summary>Prints the report's text on the default printer; any failure is a PrintException.</summary>
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            Dim lines As List(Of String) = ToText()
            Dim index As Integer = 0
            Try
                Using doc As New PrintDocument()
                    doc.PrinterSettings.Copies = CShort(nCopies)
                    doc.PrinterSettings.Collate = collated
                    If Not doc.PrinterSettings.IsValid Then Throw New InvalidPrinterException(doc.PrinterSettings)
                    AddHandler doc.PrintPage, Sub(sender As Object, e As PrintPageEventArgs)
                                                  Dim y As Single = e.MarginBounds.Top
                                                  Using font As New Font(FontFamily.GenericMonospace, 9)
                                                      While index < lines.Count AndAlso y < e.MarginBounds.Bottom
                                                          e.Graphics.DrawString(lines(index), font, Brushes.Black, e.MarginBounds.Left, y)
                                                          y += font.GetHeight(e.Graphics)
                                                          index += 1
                                                      End While
                                                  End Using
                                                  e.HasMorePages = index < lines.Count
                                              End Sub
                    doc.Print()
                End Using
            Catch ex As Exception
                Throw New PrintException("The report could not be printed: " & ex.Message, ex)
            End Try
        End Sub
    End Class

End Namespace

Namespace CrystalDecisions.Windows.Forms

    ''' <summary>Shows the tables of the report set as ReportSource, each in a grid.</summary>
    Public Class CrystalReportViewer
        Inherits UserControl

        Private m_Source As Object
        Private ReadOnly m_Tabs As New TabControl()

        Public Sub New()
            m_Tabs.Dock = DockStyle.Fill
            Controls.Add(m_Tabs)
        End Sub

        Public Property ReportSource() As Object
            Get
                Return m_Source
            End Get
            Set(ByVal value As Object)
                m_Source = value
                m_Tabs.TabPages.Clear()
                Dim report = TryCast(value, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                If report Is Nothing OrElse report.DataSource Is Nothing Then Return
                For Each table As DataTable In report.DataSource.Tables
                    Dim page As New TabPage(table.TableName)
                    Dim grid As New DataGridView() With {.Dock = DockStyle.Fill, .ReadOnly = True, .DataSource = table, .AllowUserToAddRows = False}
                    page.Controls.Add(grid)
                    m_Tabs.TabPages.Add(page)
                Next
            End Set
        End Property
    End Class

End Namespace
