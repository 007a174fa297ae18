' Stand-in for the Crystal Reports WinForms viewer (CrystalDecisions.Windows.Forms): a read-only text box
' showing the report source as text (file name, selection formula, formula fields, parameter values);
' PrintReport prints that text on the default printer.
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.TextBox

        Private m_Source As Object
        ' The lines being printed, the next one to print and the font, while PrintReport runs.
        Private m_PrintLines As String()
        Private m_NextLine As Integer
        Private m_PrintFont As Font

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
            m_PrintLines = rpt.Render().TrimEnd().Split({vbCrLf}, StringSplitOptions.None)
            m_NextLine = 0
            Using doc As New Printing.PrintDocument With {.DocumentName = IO.Path.GetFileName(rpt.FileName)}, fnt As New Font("Courier New", 10)
                m_PrintFont = fnt
                AddHandler doc.PrintPage, AddressOf doc_PrintPage
                doc.Print()
            End Using
        End Sub

        ' One page: lines from m_NextLine down to the bottom margin.
        Private Sub doc_PrintPage(ByVal sender As Object, ByVal e As Printing.PrintPageEventArgs)
            Dim yPos As Single = e.MarginBounds.Top
            Do
                e.Graphics.DrawString(m_PrintLines(m_NextLine), m_PrintFont, Brushes.Black, e.MarginBounds.Left, yPos)
                yPos += m_PrintFont.GetHeight(e.Graphics)
                m_NextLine += 1
            Loop While m_NextLine < m_PrintLines.Length AndAlso yPos + m_PrintFont.GetHeight(e.Graphics) <= e.MarginBounds.Bottom
            e.HasMorePages = m_NextLine < m_PrintLines.Length
        End Sub
    End Class

End Namespace
