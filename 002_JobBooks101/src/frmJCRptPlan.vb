' Collects filter choices for two job-cost-by-plan reports and passes them to a shared report
' viewer, with the form's caption choosing the mode. Load fills the description table, and the
' project table if it is empty, on the main form's shared data set, then enables the controls for
' the mode. The lookup, F5 and focus-loss handlers keep the project name in step with the project
' number. On OK, SetupReportSQL rebuilds the shared filter on frmMain. The report file and viewer
' caption are set before ShowJCReport runs, because that call receives only the form name.
Imports System.ComponentModel
Imports System.Data.OleDb

Public Class frmJCRptPlan

    Private Sub frmJCRptPlan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '**
        '* This form is used to generate;
        '* 1. Job Cost Summary by Plan
        '* 2. Job Cost by Plan - YTD
        '**
        Call daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
        ' Fill the PROJECT DataTable if necessary
        If frmMain.CometDataSet.JCPRJ.Rows.Count = 0 Then
            ' JCPRJ is reused once it is populated, whereas JCDES above is refilled on every load.
            Call daJCPRJAdapter.Fill(frmMain.CometDataSet.JCPRJ)
        End If

        Call SetDefaultOutputOption()
        ' This restores the output destination last saved by btnOK_Click, so the choice carries
        ' between report runs.
        cboReportsDest.SelectedIndex = frmMain.g_SelectedOutputOption

        ' These caption strings must match those in btnOK_Click and SetupReportSQL exactly,
        ' including the capital "By". An unmatched caption leaves the mode controls in their
        ' designer state and adds no mode filter.
        Select Case Me.Text

            Case "Job Cost Summary by Plan"
                txtProjNo.Enabled = True
                picProjLookup.Enabled = True
                txtProjectName.Enabled = True
                ' Use "open" job as default
                cboJobStatus.SelectedIndex = 0

            Case "Job Cost By Plan - YTD"
                cboPlan.Enabled = True
                ' Use "closed" job as default
                cboJobStatus.SelectedIndex = 1

        End Select

    End Sub

    Private Sub frmJCRptPlan_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Cursor = Cursors.WaitCursor
        ' The filter is built first so it is in place on frmMain before the viewer is shown below.
        Call SetupReportSQL()

        Select Case Me.Text
            Case "Job Cost Summary by Plan"
                frmMain.g_ReportName = "JCSumPl.rpt"
                frmGNReportView.Text = "Job Cost Summary by Plan"
            Case "Job Cost By Plan - YTD"
                frmMain.g_ReportName = "JCYTD.rpt"
                frmGNReportView.Text = "Job Cost by Plan - YTD"
        End Select

        frmMain.g_SelectedOutputOption = cboReportsDest.SelectedIndex
        Call ShowJCReport("frmJCRptPlan")
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub picProjLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picProjLookup.Click
        Dim activePictureBox As PictureBox = DirectCast(sender, PictureBox)
        ' The picture box's Tag names the control that receives the chosen project. Find searches
        ' nested controls and takes the first match, so an unknown name throws.
        frmJCProjectLookup.DestinationField = (Me.Controls.Find(activePictureBox.Tag, True))(0)
        frmJCProjectLookup.ShowDialog()
        Me.BringToFront()

        ' A project number of "0" counts as no project, since LostFocus resets an empty box to
        ' Value 0.
        If txtProjNo.Text.Trim <> "" And txtProjNo.Text <> "0" Then
            Dim drPrj As CometDatabaseDataSet.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(txtProjNo.Text)
            txtProjectName.Text = GetDBValue(drPrj, "PrjName")
        End If
        ' redirect focus to the next control
        cboJobStatus.Focus()
    End Sub

    Private Sub txtProjNo_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtProjNo.DoubleClick
        txtProjNo.SelectAll()
    End Sub
    Private Sub txtProjNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProjNo.GotFocus
        txtProjNo.SelectAll()
    End Sub

    Private Sub txtProjNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtProjNo.KeyDown
        If e.KeyCode = Keys.F5 Then
            ' Here the text box itself is the destination, with no Tag lookup.
            frmJCProjectLookup.DestinationField = sender
            frmJCProjectLookup.ShowDialog()
            Me.BringToFront()
            If txtProjNo.Text.Trim <> "" Then
                Dim drPrj As CometDatabaseDataSet.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(txtProjNo.Text)
                txtProjectName.Text = GetDBValue(drPrj, "PrjName")
            End If
            cboJobStatus.Select()
        End If
    End Sub

    Private Sub txtProjectNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProjNo.LostFocus
        If txtProjNo.Text = "" Then
            ' Value is zeroed and the text is then cleared again so that the box reads empty
            ' rather than showing 0.
            txtProjNo.Value = 0
            txtProjNo.Text = ""
            txtProjectName.Text = ""
        End If

        If txtProjNo.Text.Trim <> "" Then
            Dim drPrj As CometDatabaseDataSet.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(txtProjNo.Value)
            txtProjectName.Text = GetDBValue(drPrj, "PrjName")
        Else
            txtProjectName.Text = ""
            ' When no project is chosen, the lookup icon is moved to sit two pixels right of the
            ' box.
            picProjLookup.Left = txtProjNo.Right + 2
            ErrorProvider1.Clear()
        End If
    End Sub

    Private Sub cboPlan_DroppingDown(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cboPlan.DroppingDown
        ' Plans are read fresh from the company database on each drop-down rather than from the
        ' cached data set.
        Dim strSql As String = "SELECT DISTINCT DesPlan FROM JCDes ORDER BY DesPlan ASC"
        Dim dA As New OleDbDataAdapter(strSql, frmMain.g_CompanyConnection)
        Dim dT As New DataTable
        dA.Fill(dT)
        cboPlan.DataSource = dT
        cboPlan.DisplayMember = "DesPlan"
        cboPlan.ValueMember = "DesPlan"
    End Sub

    Private Sub SetupReportSQL()
        'IMPORTANT: Reset the Report SQL
        frmMain.g_ReportSQL = String.Empty
        '*
        'Check for Job Status
        '*
        If cboJobStatus.SelectedIndex <> 2 Then
            If frmMain.g_ReportSQL = "" Then ' Create new SQL Statement
                ' The selected index is used directly as the DesStat value. For example, closed
                ' (index 1) gives "{JCDES.DesStat}= 1", while index 2 adds no status term.
                frmMain.g_ReportSQL = "{JCDES.DesStat}= " & cboJobStatus.SelectedIndex
            Else
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and " & "{JCDES.DesStat}= " & cboJobStatus.SelectedIndex
            End If
        End If

        Select Case Me.Text
            Case "Job Cost Summary by Plan"
                If txtProjNo.Text.Trim <> "" And txtProjNo.Text <> "0" Then
                    If frmMain.g_ReportSQL = "" Then
                        ' The project number is inserted unquoted, so an open-status summary for
                        ' project 12 yields "{JCDES.DesStat}= 0 and {JCDES.DesPrNo}=12".
                        frmMain.g_ReportSQL = "{JCDES.DesPrNo}=" & txtProjNo.Text
                    Else
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and " & "{JCDES.DesPrNo}=" & txtProjNo.Text
                    End If
                End If
            Case "Job Cost By Plan - YTD"
                If cboPlan.Text <> "" Then
                    If frmMain.g_ReportSQL = "" Then
                        ' Single quotes in the plan are doubled so the plan stays one quoted
                        ' literal; for example, O'Neil becomes 'O''Neil'.
                        frmMain.g_ReportSQL = "{JCDES.DesPlan}='" & cboPlan.Text.Replace("'", "''") & "'"
                    Else
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and " & "{JCDES.DesPlan}='" & cboPlan.Text.Replace("'", "''") & "'"
                    End If
                End If
        End Select

    End Sub
End Class
