' Lets a user review and adjust the cost estimate for one project and job. The user can pick a
' job, see its JCJPH phase rows in a grid, and work out gross profit (G/P) against the contract. A
' job comes either from frmJCJobs when the form loads, or from the project and job boxes once the
' job box loses focus. Either way, the phases for that project and job are loaded into the shared
' frmMain.CometDataSet and the grid is bound to them. UpdateProjectedFinal and FormattingRow both
' fill each row's ProjFinal using the same rules, writing through the shared tmpProjFinal. The
' contract, G/P and percent boxes then derive one another from the summed ProjFinal column.
Imports Janus.Windows.GridEX
Imports Janus.Windows.Common

Public Class frmJCEstimate
    Public TempProjectID As Byte
    Public TempJobID As Long
    ''' <summary>
    ''' Scratch value written by both UpdateProjectedFinal and grdEX1_FormattingRow for the row
    ''' being worked on; it carries nothing between rows.
    ''' </summary>
    Dim tmpProjFinal As Decimal

    Private Sub frmJCEstimate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Cursor = Cursors.WaitCursor
        gfn_EnterTab(Me)
        Me.WindowState = FormWindowState.Maximized
        ' The starting project, job and name come from frmJCJobs's fields, not from this form's
        ' own TempProjectID and TempJobID; a zero id shows as "0".
        If frmJCJobs.TempProjectID <> 0 Then
            txtProject.Text = frmJCJobs.TempProjectID
        Else
            txtProject.Text = CStr(0)
        End If
        If frmJCJobs.TempJobID <> 0 Then
            txtJob.Text = frmJCJobs.TempJobID
        Else
            txtJob.Text = CStr(0)
        End If
        If frmJCJobs.TempJobName <> String.Empty Then
            txtJobName.Text = frmJCJobs.TempJobName
        Else
            txtJobName.Text = String.Empty
        End If
        ' Only a full project and job pair loads phases and binds the grid; otherwise the grid
        ' stays disabled until txtJob_LostFocus accepts a job.
        If (frmJCJobs.TempProjectID <> 0) And (frmJCJobs.TempJobID <> 0) Then
            daJCJPHAdapter.FillByProjectJob(frmMain.CometDataSet.JCJPH, frmJCJobs.TempProjectID, frmJCJobs.TempJobID)
            grdEX1.Enabled = True
            grdEX1.SetDataBinding(frmMain.CometDataSet, "JCJPH")
        Else
            grdEX1.Enabled = False
        End If
        ' JCPRJ and JCDES are filled only when empty, because the FindByPrjNo and
        ' FindByDesPrNoDesJbNo lookups below and in txtJob_LostFocus read them.
        If frmMain.CometDataSet.JCPRJ.Rows.Count = 0 Then
            daJCPRJAdapter.Fill(frmMain.CometDataSet.JCPRJ)
        End If
        If frmMain.CometDataSet.JCDES.Rows.Count = 0 Then
            daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
        End If
        UpdateProjectedFinal()
        UpdateGPDetails()
        ' Print stays off until txtJob_LostFocus has loaded a job.
        btnPrint.Enabled = False
        If grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If
        If frmJCJobs.TempProjectID = 0 Then
            txtProject.Focus()
        Else
            grdEX1.Focus()
        End If
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub frmJCEstimate_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        frmMain.uipNavigator.Visible = True

    End Sub

    Private Sub frmJCEstimate_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' The shared JCJPH table held one job's phases here: every job's go back for the other forms.
        daJCJPHAdapter.Fill(frmMain.CometDataSet.JCJPH)
        Dispose()

    End Sub

    Private Sub frmJCEstimate_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

        ' Keeps the grid just under the job name and stretches it to the form, with fixed margins;
        ' the G/P group box keeps a fixed 260 offset left of the OK button.
        grdEX1.Top = txtJobName.Bottom + 13
        grdEX1.Height = Me.Height - 162
        grdEX1.Width = Me.Width - 35
        gbxGP.Left = btnOK.Left - 260

    End Sub

    ''' <summary>
    ''' Works out ProjFinal for every grid row. With chkComplete ticked, a row with JPhJtdD of 0
    ''' takes JPhComt + JPhAddl, or JPhEstD + JPhChOrSumEstAmnt + JPhAddl when JPhComt is 0; any
    ''' other row keeps JPhJtdD. With the box clear, a JPhStat of 2 keeps JPhJtdD, and other rows
    ''' take the larger of JPhJtdD and the committed or estimated total. Example: JPhJtdD 5,000,
    ''' JPhComt 4,000 and JPhAddl 500 give 4,500 &lt; 5,000, so ProjFinal is 5,000.
    ''' </summary>
    Private Sub UpdateProjectedFinal()

        For Each row As GridEXRow In grdEX1.GetRows
            ' BeginEdit puts the row in edit mode so the unbound ProjFinal cell can be written.
            row.BeginEdit()
            If chkComplete.Checked = True Then
                If row.Cells("JPhJtdD").Value = 0 Then
                    If row.Cells("JPhComt").Value <> 0 Then
                        tmpProjFinal = row.Cells("JPhComt").Value + row.Cells("JPhAddl").Value
                    Else
                        tmpProjFinal = row.Cells("JPhEstD").Value + row.Cells("JPhChOrSumEstAmnt").Value + row.Cells("JPhAddl").Value
                    End If
                Else
                    tmpProjFinal = row.Cells("JPhJtdD").Value
                End If
            Else
                If row.Cells("JPhStat").Value <> 2 Then
                    If row.Cells("JPhComt").Value <> 0 Then
                        ' When JPhJtdD equals JPhComt + JPhAddl, the Else branch applies; both
                        ' give the same number.
                        If row.Cells("JPhJtdD").Value < row.Cells("JPhComt").Value + row.Cells("JPhAddl").Value Then
                            tmpProjFinal = row.Cells("JPhComt").Value + row.Cells("JPhAddl").Value
                        Else
                            tmpProjFinal = row.Cells("JPhJtdD").Value
                        End If
                    Else
                        If row.Cells("JPhJtdD").Value > row.Cells("JPhEstD").Value + row.Cells("JPhChOrSumEstAmnt").Value + row.Cells("JPhAddl").Value Then
                            tmpProjFinal = row.Cells("JPhJtdD").Value
                        Else
                            tmpProjFinal = row.Cells("JPhEstD").Value + row.Cells("JPhChOrSumEstAmnt").Value + row.Cells("JPhAddl").Value
                        End If
                    End If
                Else
                    tmpProjFinal = row.Cells("JPhJtdD").Value
                End If
            End If
            row.Cells("ProjFinal").Value = tmpProjFinal
        Next
    End Sub

    Private Sub UpdateGPDetails()

        ' The contract is DesCAmt plus DesCOCon from the job's JCDES row. With no matching row,
        ' txtTotalContract keeps whatever text it already held.
        Dim desrow As CometDatabaseDataSet.JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(txtProject.Text, txtJob.Text)
        If Not desrow Is Nothing Then
            txtTotalContract.Text = desrow.DesCAmt + desrow.DesCOCon
        End If
        Dim tmpCol As String = "ProjFinal"
        ' G/P is the contract less the grid's summed ProjFinal column, so ProjFinal must already
        ' be filled before this runs.
        Dim ContrSubt As Decimal = grdEX1.GetTotal(grdEX1.RootTable.Columns(tmpCol), AggregateFunction.Sum)
        txtGP.Text = CType(txtTotalContract.Text, Double) - ContrSubt.ToString("c")
        ' The percent is G/P over contract times 100, set to 0 when the contract is not positive
        ' so it never divides by zero. Example: 100,000 contract and 80,000 summed ProjFinal give
        ' 20,000 and 20.
        If txtTotalContract.Text > 0 Then
            txtGPPct.Text = CType(txtGP.Text, Double) / CType(txtTotalContract.Text, Double) * 100
        Else
            txtGPPct.Text = 0
        End If
        ' Both G/P boxes turn red together whenever G/P is below zero.
        If txtGP.Text < 0 Then
            txtGP.ForeColor = Color.Red
            txtGPPct.ForeColor = Color.Red
        Else
            txtGP.ForeColor = Color.Black
            txtGPPct.ForeColor = Color.Black
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.DialogResult = DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub grdEX1_CellUpdated(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles grdEX1.CellUpdated

        ' Commits the edited cell to its bound JCJPH row before the G/P figures are recomputed, so
        ' btnOK's GetChanges finds the edit.
        grdEX1.UpdateData()
        UpdateGPDetails()

    End Sub

    Private Sub grdEX1_EditingCell(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.EditingCellEventArgs) Handles grdEX1.EditingCell

        ' Each time a JPhStat cell starts editing, its drop-down is rebuilt with codes 0 to 2 and
        ' the same names FormattingRow shows.
        Select Case e.Column.GridEX.CurrentColumn.Key
            Case "JPhStat"
                Dim col_statints As New GridEXValueListItemCollection
                For x As Integer = 0 To 2
                    Select Case x
                        Case 0
                            col_statints.Add(x, "Pending")
                        Case 1
                            col_statints.Add(x, "In Process")
                        Case 2
                            col_statints.Add(x, "Complete")
                    End Select
                Next x
                e.Column.EditValueList = col_statints
        End Select

    End Sub

    Private Sub grdEX1_FormattingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles grdEX1.FormattingRow

        ' Runs as each record row is drawn: swaps the stored status code for its name, then
        ' recomputes ProjFinal with the same rules as UpdateProjectedFinal, so a repaint (such as
        ' grdEX1.Refresh in chkComplete_CheckedChanged) keeps ProjFinal current.
        If e.Row.RowType = RowType.Record Then
            e.Row.BeginEdit()
            Dim statustext As String
            statustext = e.Row.Cells("JPhStat").Text
            ' Codes outside 0 to 2 are left showing as stored.
            Select Case statustext
                Case "0"
                    e.Row.Cells("JPhStat").Text = "Pending"
                Case "1"
                    e.Row.Cells("JPhStat").Text = "In Process"
                Case "2"
                    e.Row.Cells("JPhStat").Text = "Complete"
            End Select
            If chkComplete.Checked = True Then
                If e.Row.Cells("JPhJtdD").Value = 0 Then
                    If e.Row.Cells("JPhComt").Value <> 0 Then
                        tmpProjFinal = e.Row.Cells("JPhComt").Value + e.Row.Cells("JPhAddl").Value
                    Else
                        tmpProjFinal = e.Row.Cells("JPhEstD").Value + e.Row.Cells("JPhChOrSumEstAmnt").Value + e.Row.Cells("JPhAddl").Value
                    End If
                Else
                    tmpProjFinal = e.Row.Cells("JPhJtdD").Value
                End If
            Else
                ' The test reads the cell's Value, not the display text replaced above.
                If e.Row.Cells("JPhStat").Value <> 2 Then
                    If e.Row.Cells("JPhComt").Value <> 0 Then
                        If e.Row.Cells("JPhJtdD").Value < e.Row.Cells("JPhComt").Value + e.Row.Cells("JPhAddl").Value Then
                            tmpProjFinal = e.Row.Cells("JPhComt").Value + e.Row.Cells("JPhAddl").Value
                        Else
                            tmpProjFinal = e.Row.Cells("JPhJtdD").Value
                        End If
                    Else
                        If e.Row.Cells("JPhJtdD").Value > e.Row.Cells("JPhEstD").Value + e.Row.Cells("JPhChOrSumEstAmnt").Value + e.Row.Cells("JPhAddl").Value Then
                            tmpProjFinal = e.Row.Cells("JPhJtdD").Value
                        Else
                            tmpProjFinal = e.Row.Cells("JPhEstD").Value + e.Row.Cells("JPhChOrSumEstAmnt").Value + e.Row.Cells("JPhAddl").Value
                        End If
                    End If
                Else
                    tmpProjFinal = e.Row.Cells("JPhJtdD").Value
                End If
            End If
            e.Row.Cells("ProjFinal").Value = tmpProjFinal
        End If

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Dim dtChanges As DataTable
        ' GetChanges returns Nothing when the table has no pending edits, so both checks guard the
        ' adapter Update call.
        dtChanges = frmMain.CometDataSet.JCJPH.GetChanges
        If Not dtChanges Is Nothing Then
            If dtChanges.Rows.Count > 0 Then
                Try
                    daJCJPHAdapter.Update(frmMain.CometDataSet.JCJPH)
                Catch ex As Exception
                    MessageBox.Show("Database update failed with error: " & ex.Message, "Estimate", MessageBoxButtons.OK)
                End Try
            End If
        End If
        ' JCUpdateJobEstimate runs after the phases are saved, and only for a nonzero project and
        ' job that exist in JCDES.
        If txtProject.Value <> 0 And txtJob.Value <> 0 Then
            Dim desRow As CometDatabaseDataSet.JCDESRow
            desRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(txtProject.Text, txtJob.Text)
            If Not desRow Is Nothing Then
                JCUpdateJobEstimate(txtProject.Text, txtJob.Text)
            End If
        End If
        Me.Close()

    End Sub

    Private Sub txtProject_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProject.DoubleClick

        txtProject.SelectAll()

    End Sub

    Private Sub txtProject_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProject.GotFocus

        txtProject.SelectAll()

    End Sub

    Private Sub txtProject_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtProject.KeyDown

        ' F5 opens the project lookup, which receives this box as its DestinationField; focus then
        ' moves to the job box.
        If e.KeyCode = Keys.F5 Then
            frmJCProjectLookup.DestinationField = sender
            frmJCProjectLookup.ShowDialog()
            Me.BringToFront()
            txtJob.Select()
        End If

    End Sub


    Private Sub txtJob_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJob.DoubleClick

        txtJob.SelectAll()

    End Sub

    Private Sub txtJob_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJob.GotFocus

        txtJob.SelectAll()

    End Sub

    Private Sub txtJob_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtJob.KeyDown

        If e.KeyCode = Keys.F5 Then
            ' The job lookup is given the current project text and writes into this box. Focus
            ' passes through txtJobName so that leaving this box raises LostFocus before the grid
            ' takes focus.
            frmJCJobLookup.DestinationField = sender
            frmJCJobLookup.ShowDialog(txtProject.Text)
            Me.BringToFront()
            txtJobName.Focus()
            grdEX1.Focus()
            grdEX1.Select()
        End If

    End Sub


    ''' <summary>
    ''' Leaving the job box validates the pair and loads the job. An unknown project flags
    ''' picProjLookup and sends focus back to the project box. An unknown job flags picJobLookup and
    ''' stops there. ErrorProvider1.Clear removes both flags once a check passes.
    ''' </summary>
    Private Sub txtJob_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtJob.LostFocus

        Dim prjrow As CometDatabaseDataSet.JCPRJRow
        prjrow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(txtProject.Text)
        If prjrow Is Nothing Then
            ErrorProvider1.SetError(picProjLookup, "Invalid Project Number")
            txtProject.Focus()
            Exit Sub
        Else
            ErrorProvider1.Clear()
        End If

        Dim desrow As CometDatabaseDataSet.JCDESRow
        desrow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(txtProject.Text, txtJob.Text)
        If desrow Is Nothing Then
            ErrorProvider1.SetError(picJobLookup, "Invalid Job Number")
            Exit Sub
        Else
            ErrorProvider1.Clear()
            txtJobName.Text = desrow.DesName
        End If
        grdEX1.Enabled = True
        ' Phases are reloaded and rebound only for a nonzero pair, but the totals below are
        ' recomputed from whatever rows the grid holds.
        If txtProject.Text <> 0 And txtJob.Value <> 0 Then
            daJCJPHAdapter.FillByProjectJob(frmMain.CometDataSet.JCJPH, txtProject.Text, txtJob.Value)
            grdEX1.SetDataBinding(frmMain.CometDataSet, "JCJPH")
        End If
        UpdateProjectedFinal()
        UpdateGPDetails()
        grdEX1.Visible = True
        ' Print becomes available only once a job has passed both checks.
        btnPrint.Enabled = True
        If grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If
        grdEX1.Focus()
        grdEX1.Select()
    End Sub

    Private Sub chkComplete_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkComplete.CheckedChanged

        ' Ticking the box sets every row's JPhStat to 2; the Refresh repaints the rows, and
        ' FormattingRow recomputes ProjFinal under the complete rules.
        If chkComplete.Checked Then
            For Each row As GridEXRow In grdEX1.GetRows
                row.BeginEdit()
                row.Cells("JPhStat").Value = "2"
            Next
            grdEX1.Refresh()
        Else
            ' Clearing the box reloads the job's phases from the database and recomputes ProjFinal
            ' under the open-job rules.
            daJCJPHAdapter.FillByProjectJob(frmMain.CometDataSet.JCJPH, txtProject.Text, txtJob.Text)
            UpdateProjectedFinal()
        End If
        UpdateGPDetails()
        If grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If
        grdEX1.Focus()
        grdEX1.Select()

    End Sub

    Private Sub txtTotalContract_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTotalContract.DoubleClick

        txtTotalContract.SelectAll()

    End Sub

    Private Sub txtTotalContract_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTotalContract.GotFocus

        txtTotalContract.SelectAll()

    End Sub

    Private Sub txtTotalContract_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTotalContract.LostFocus

        ' Keeps the typed contract and derives G/P and its percent from it, using the same steps
        ' as UpdateGPDetails but without reading JCDES.
        Dim tmpCol As String = "ProjFinal"
        Dim ContrSubt As Decimal = grdEX1.GetTotal(grdEX1.RootTable.Columns(tmpCol), AggregateFunction.Sum)
        txtGP.Text = CType(txtTotalContract.Text, Double) - ContrSubt.ToString("c")
        If txtTotalContract.Text > 0 Then
            txtGPPct.Text = CType(txtGP.Text, Double) / CType(txtTotalContract.Text, Double) * 100
        Else
            txtGPPct.Text = 0
        End If
        If txtGP.Text < 0 Then
            txtGP.ForeColor = Color.Red
            txtGPPct.ForeColor = Color.Red
        Else
            txtGP.ForeColor = Color.Black
            txtGPPct.ForeColor = Color.Black
        End If

    End Sub

    Private Sub txtGP_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGP.DoubleClick

        txtGP.SelectAll()

    End Sub

    Private Sub txtGP_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGP.GotFocus

        txtGP.SelectAll()

    End Sub

    Private Sub txtGP_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGP.LostFocus

        ' Treats the typed G/P as fixed and rebuilds the contract from it. Example: G/P 20,000
        ' plus 80,000 summed ProjFinal gives a 100,000 contract and 20 percent.
        Dim tmpCol As String = "ProjFinal"
        Dim ContrSubt As Decimal = grdEX1.GetTotal(grdEX1.RootTable.Columns(tmpCol), AggregateFunction.Sum)
        txtTotalContract.Text = CType(txtGP.Text, Double) + ContrSubt
        If txtTotalContract.Text > 0 Then
            txtGPPct.Text = CType(txtGP.Text, Double) / CType(txtTotalContract.Text, Double) * 100
        Else
            txtGPPct.Text = 0
        End If
        If txtGP.Text < 0 Then
            txtGP.ForeColor = Color.Red
            txtGPPct.ForeColor = Color.Red
        Else
            txtGP.ForeColor = Color.Black
            txtGPPct.ForeColor = Color.Black
        End If

    End Sub

    Private Sub txtGPPct_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGPPct.DoubleClick

        txtGPPct.SelectAll()

    End Sub

    Private Sub txtGPPct_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGPPct.GotFocus

        txtGPPct.SelectAll()

    End Sub

    Private Sub txtGPPct_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGPPct.LostFocus

        Dim tmpCol As String = "ProjFinal"
        Dim ContrSubt As Decimal = grdEX1.GetTotal(grdEX1.RootTable.Columns(tmpCol), AggregateFunction.Sum)
        ' Contract is rebuilt so that the percentage is G/P over contract. Example: 80,000
        ' at 20 gives 100,000.
        txtTotalContract.Text = ContrSubt / (1 - (txtGPPct.Text / 100))
        ' G/P is then taken back out of the rebuilt contract, so the three boxes agree.
        txtGP.Text = CType(txtTotalContract.Text, Double) - ContrSubt.ToString("c")
        If txtGP.Text < 0 Then
            txtGP.ForeColor = Color.Red
            txtGPPct.ForeColor = Color.Red
        Else
            txtGP.ForeColor = Color.Black
            txtGPPct.ForeColor = Color.Black
        End If

    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click

        Me.Cursor = Cursors.WaitCursor
        ' Reloads the current project and job from the database and rebinds, dropping the grid's
        ' displayed state before the totals are redone.
        daJCJPHAdapter.FillByProjectJob(frmMain.CometDataSet.JCJPH, txtProject.Text, txtJob.Text)
        grdEX1.SetDataBinding(frmMain.CometDataSet, "JCJPH")
        UpdateProjectedFinal()
        UpdateGPDetails()
        If grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If
        grdEX1.Focus()
        grdEX1.Select()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub picProjLookup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picProjLookup.Click

        ' The picture box's Tag must hold the name of the box to fill; Controls.Find searches
        ' nested controls, and the first match is used.
        Dim picbox As PictureBox = CType(sender, PictureBox)
        frmJCProjectLookup.DestinationField = Controls.Find(picbox.Tag, True)(0)
        frmJCProjectLookup.ShowDialog()
        Me.BringToFront()
        txtJob.Select()

    End Sub

    Private Sub picJobLookup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picJobLookup.Click

        Dim picbox As PictureBox = CType(sender, PictureBox)
        ' The job lookup is limited to the current project text.
        frmJCJobLookup.DestinationField = Controls.Find(picbox.Tag, True)(0)
        frmJCJobLookup.ShowDialog(txtProject.Text)
        Me.BringToFront()
        txtJobName.Focus()
        ' Only a grid that already has rows is made visible and moved to its first row.
        If grdEX1.RowCount <> 0 Then
            grdEX1.Visible = True
            grdEX1.Row = 0
        End If
        grdEX1.Focus()
        grdEX1.Select()

    End Sub

    Private Sub grdEX1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.SelectionChanged

        ' Every move of the grid selection recomputes ProjFinal for all rows.
        UpdateProjectedFinal()

    End Sub

    ''' <summary>
    ''' Builds the report's record selection formula in {Table.Field} form, adding a test only for a
    ''' project or job that is not "0" and joining them with " and ". Example: project 3 and job 12
    ''' give {JCJPH.JPhPrNo} =  3 and {JCJPH.JPhJbNo} =  12.
    ''' </summary>
    Private Sub SetupReportSql()
        'set up report sql

        frmMain.g_ReportSQL = String.Empty
        If txtProject.Text <> "0" Then
            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL &= " and {JCJPH.JPhPrNo} =  " & txtProject.Text & ""
            Else
                frmMain.g_ReportSQL = "{JCJPH.JPhPrNo} =  " & txtProject.Text & ""
            End If
        End If
        If txtJob.Text <> "0" Then
            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL &= " and {JCJPH.JPhJbNo} =  " & txtJob.Text & ""
            Else
                frmMain.g_ReportSQL = "{JCJPH.JPhJbNo} =  " & txtJob.Text & ""
            End If
        End If

        Exit Sub

    End Sub

    ''' <summary>
    ''' The report file follows chkComplete: JCEstFinal.rpt when ticked, JCEstFinalE.rpt otherwise.
    ''' The name, selection formula and Reports folder path are all set on frmMain before the viewer
    ''' is shown.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Me.Cursor = Cursors.WaitCursor

        If chkComplete.Checked = True Then
            frmMain.g_ReportName = "JCEstFinal.rpt"
        Else
            frmMain.g_ReportName = "JCEstFinalE.rpt"
        End If

        SetupReportSql()

        frmMain.g_ReportPath = Application.StartupPath & "\Reports\"
        frmGNReportView.Text = "Estimate Final Cost"
        SetDefaultOutputOption()
        ShowGLReport("frmJCEstimate", False)
        Me.Cursor = Cursors.Default
    End Sub

End Class
