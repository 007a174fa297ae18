''' <summary>
''' Collects a destination and two options for a chart of accounts report, then passes them to a
''' shared report viewer through global fields on frmMain. On OK it sets the record filter, chooses
''' one of two report files by whether balances are wanted, saves the chosen destination as the new
''' default, and then calls ShowGLReport.
''' </summary>
Public Class frmGLRptChartOfAccts

    Private Sub frmGLRptChartOfAccts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call gfn_EnterTab(Me)

        Call SetDefaultOutputOption()
        ' The destination starts at the option saved by the last OK, so the user's previous choice
        ' carries over.
        Me.cboReportsDest.SelectedIndex = frmMain.g_SelectedOutputOption
        Me.chkPostableAccts.Checked = False
        Me.chkAcctBalances.Checked = False

        Me.cboReportsDest.Focus()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub frmGLRptChartOfAccts_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub SetupReportSQL()
        ' Cleared first so a filter left from an earlier report is not reused when the postable
        ' box is unchecked.
        frmMain.g_ReportSQL = String.Empty

        If Me.chkPostableAccts.Checked = True Then
            ' This filter keeps only accounts whose ActType is '0'.
            frmMain.g_ReportSQL = "{SHACT.ActType} = '0'"
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Cursor = Cursors.WaitCursor

        Call SetupReportSQL()

        If Me.chkAcctBalances.Checked = True Then
            frmMain.g_ReportName = "GLActBaln.rpt"
        Else
            frmMain.g_ReportName = "GLActLst.rpt"
        End If
        frmGNReportView.Text = "Chart of Accounts List"

        'SetUp the Current Report Defaults
        frmMain.g_SelectedOutputOption = Me.cboReportsDest.SelectedIndex

        ' Filter, report name and caption are all set before this call.
        Call ShowGLReport("frmGLRptChartOfAccts", False)

        Me.Cursor = Cursors.Default
    End Sub

End Class
