' Stand-in for the Crystal Reports WinForms viewer (CrystalDecisions.Windows.Forms): a read-only text box
' showing the report source as text (file name, selection formula, formula fields, parameter values).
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

        ' Printing is not done by the stand-in.
        Public Sub PrintReport()
        End Sub
    End Class

End Namespace
