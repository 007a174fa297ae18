''' <summary>The printer as the report destination chosen on the main window (an export file: GLTests' chart of accounts list).</summary>
<Collection("UI")>
Public Class OutputTests
    Inherits GLTestBase

    <Fact>
    Public Sub PrintOnTheMainWindowSendsTheReportToThePrinter()
        Dim m = StartOnGL()
        ' The default printer is a CUPS-PDF queue, which writes each job as a PDF file into ~/PDF.
        Dim spool = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim before = If(Directory.Exists(spool), Directory.GetFiles(spool), {})
        Dim dest As Integer = -1
        OnForm(Of frmGLRptChartOfAccts)(Sub(f)
                                            dest = f.cboReportsDest.SelectedIndex
                                            f.btnOK.PerformClick()
                                            ClickLater(f.btnCancel)
                                        End Sub)
        Try
            m.btnPrint.Checked = True
            DoubleClickNode(m.tvwGLReports, "Chart of Accounts List")
            Assert.Equal(1, dest)
            Assert.EndsWith("GLActLst.rpt", Viewers().Single.oRpt.FileName)
            Dim printed As String() = {}
            For i = 1 To 150
                If Directory.Exists(spool) Then printed = Directory.GetFiles(spool).Except(before).ToArray
                If printed.Length > 0 Then Exit For
                Threading.Thread.Sleep(200)
            Next
            Assert.Single(printed)
        Finally
            m.btnPreview.Checked = True
        End Try
    End Sub

End Class
