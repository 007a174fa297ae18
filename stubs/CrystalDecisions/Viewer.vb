' Stand-in for the Crystal Reports WinForms viewer (CrystalDecisions.Windows.Forms): a read-only text box
' showing the report source as text (file name, selection formula, formula fields, parameter values);
' PrintReport prints that text on the default printer.
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.TextBox

        Private m_Source As Object

        Public Sub New()
            Multiline = True
            [ReadOnly] = True
            ScrollBars = System.Windows.Forms.ScrollBars.Both
            WordWrap = False
        End Sub

        Public Property ActiveViewIndex As Integer
        Public Property DisplayGroupTree As Boolean = True
        Public Property EnableDrillDown As Boolean = True
        Public Property ShowGroupTreeButton As Boolean = True
        Public Property ShowRefreshButton As Boolean = True
        Public Property SelectionFormula As String = ""
        Public Property ViewTimeSelectionFormula As String = ""

        Public Property ReportSource As Object
            Get
                Return m_Source
            End Get
            Set(ByVal value As Object)
                m_Source = value
                Dim rpt As ReportDocument = TryCast(value, ReportDocument)
                Text = If(rpt Is Nothing, "", rpt.Render())
            End Set
        End Property

        ' Prints the report source's text on the default printer, as many pages as it takes.
        Public Sub PrintReport()
            Dim rpt As ReportDocument = TryCast(m_Source, ReportDocument)
            If rpt Is Nothing Then Return
            Dim lines As String() = rpt.Render().TrimEnd().Split({vbCrLf}, StringSplitOptions.None)
            Dim n As Integer = 0
            Using doc As New Printing.PrintDocument With {.DocumentName = IO.Path.GetFileName(rpt.FileName)}, f As New Font("Courier New", 10)
                AddHandler doc.PrintPage, Sub(s, e)
                                              Dim y As Single = e.MarginBounds.Top
                                              Do
                                                  e.Graphics.DrawString(lines(n), f, Brushes.Black, e.MarginBounds.Left, y)
                                                  y += f.GetHeight(e.Graphics)
                                                  n += 1
                                              Loop While n < lines.Length AndAlso y + f.GetHeight(e.Graphics) <= e.MarginBounds.Bottom
                                              e.HasMorePages = n < lines.Length
                                          End Sub
                doc.Print()
            End Using
        End Sub
    End Class

End Namespace
