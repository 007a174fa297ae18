' Copies phase cost figures from one checked job in the left grid onto the matching phases of one
' or more checked jobs in the right grid. Both grids show frmMain's shared JCDES table. The load
' button reads the source job's phases with a query and writes either their estimate or their
' JPhJtdD amount into the target jobs' JCJPH rows held in memory. It then saves those rows through
' the form's adapter and calls JCUpdateJobEstimate for each target job. The checked-row arrays and
' current-row fields belong to the form and are refreshed on every load click.
Option Explicit On

Public Class frmJCLoadEstimate

    ''' <summary>
    ''' Set from GetCheckedRows at the start of btnLoad_Click, and ValidateForm reads their Length,
    ''' so validation can only follow that assignment.
    ''' </summary>
    Dim checkedRows1() As Janus.Windows.GridEX.GridEXRow
    Dim checkedRows2() As Janus.Windows.GridEX.GridEXRow

    ''' <summary>
    ''' Used as the For Each loop variables in btnLoad_Click, so after the loops they hold the last
    ''' row visited.
    ''' </summary>
    Dim GridRow1 As Janus.Windows.GridEX.GridEXRow
    Dim GridRow2 As Janus.Windows.GridEX.GridEXRow

    ''' <summary>
    ''' Target phase row being edited; Nothing when the target job has no phase with the source's
    ''' phase number.
    ''' </summary>
    Dim JCJPhRow As CometDatabaseDataSet.JCJPHRow

    Private Sub frmJCLoadEstimate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each shared table is filled only when it is empty, so rows already in frmMain's dataset
        ' are reused and not fetched again.
        Me.Cursor = Cursors.WaitCursor
        Me.WindowState = FormWindowState.Maximized

        'Projects records.
        If (frmMain.CometDataSet.JCPRJ.Rows.Count = 0) Then daJCPRJAdapter.Fill(frmMain.CometDataSet.JCPRJ)
        ' The project value lists read JCPRJ's DefaultView, so they must follow the JCPRJ fill
        ' above.
        Call FillProjectsValueListGrid1()
        Call FillProjectsValueListGrid2()

        'Job Descriptions Records.
        If (frmMain.CometDataSet.JCDES.Rows.Count = 0) Then daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
        ' Both grids bind the same JCDES table, so they list the same jobs; check marks are kept
        ' separately by each grid.
        Me.grdEX1.SetDataBinding(frmMain.CometDataSet, "JCDES")
        Me.grdEX2.SetDataBinding(frmMain.CometDataSet, "JCDES")


        'Job Cost Phases.
        If (frmMain.CometDataSet.JCJPH.Rows.Count = 0) Then daJCJPHAdapter.Fill(frmMain.CometDataSet.JCJPH)

        'Hide progress bar.
        Me.prgBar.Visible = False

        'Position grid1 to first row.
        If (Me.grdEX1.RowCount <> 0) Then Me.grdEX1.Row = 0

        'Set dropdown.
        Me.cboLoadValues.SelectedValue = 0
        Me.cboLoadValues.Select()


        Me.Cursor = Cursors.Default

    End Sub

    Private Sub frmJCLoadEstimate_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' Shows frmMain's navigator again whenever this form closes, whatever the reason for
        ' closing.
        frmMain.uipNavigator.Visible = True

    End Sub

    Private Sub frmJCLoadEstimate_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        Me.Dispose()

    End Sub

    Private Sub FillProjectsValueListGrid1()

        'Project number.
        Dim col1 As Janus.Windows.GridEX.GridEXColumn = Me.grdEX1.RootTable.Columns("DesPrNo")
        ' Turning on the value list makes the column show PrjName for each stored DesPrNo while
        ' keeping the project number as the cell value.
        col1.HasValueList = True
        With col1.ValueList
            .PopulateValueList(frmMain.CometDataSet.JCPRJ.DefaultView, "PrjNo", "PrjName")
        End With

    End Sub

    Private Sub FillProjectsValueListGrid2()

        'Project number.
        Dim col1 As Janus.Windows.GridEX.GridEXColumn = Me.grdEX2.RootTable.Columns("DesPrNo")
        col1.HasValueList = True
        With col1.ValueList
            .PopulateValueList(frmMain.CometDataSet.JCPRJ.DefaultView, "PrjNo", "PrjName")
        End With

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Requires exactly one source job and at least one target job. Every check runs, so both
    ''' labels can show an error at once. For example, 0 sources and 2 targets returns False with an
    ''' error only on lblSelectFrom. Errors are cleared only when all checks pass.
    ''' </summary>
    Private Function ValidateForm() As Boolean

        Dim blnValid As Boolean = True

        'Must have at least one from job selected.
        If (Me.checkedRows1.Length = 0) Then
            blnValid = False
            Me.ErrorProvider1.SetError(Me.lblSelectFrom, "Please select a From Job.")
        End If
        'But no more than one.
        If (Me.checkedRows1.Length > 1) Then
            blnValid = False
            Me.ErrorProvider1.SetError(Me.lblSelectFrom, "No more than one job can be copied at a time.")
        End If
        'Must have at least one to grid selected.
        If (Me.checkedRows2.Length = 0) Then
            blnValid = False
            Me.ErrorProvider1.SetError(Me.lblSelectTo, "You must select at least one To Job.")
        End If

        If blnValid Then Me.ErrorProvider1.Clear()

        ValidateForm = blnValid

    End Function

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click

        Dim strSQL As String
        Dim daJCJPH As OleDb.OleDbDataAdapter
        Dim dtJCJPH As DataTable
        Dim intCount As Integer
        Dim strMsg As String


        Me.Cursor = Cursors.WaitCursor

        Me.checkedRows1 = Me.grdEX1.GetCheckedRows()
        Me.checkedRows2 = Me.grdEX2.GetCheckedRows()

        'Validate form.
        If Not ValidateForm() Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        'OK, we are going to try and do the deed.
        'Make sure user wants to start it.
        strMsg = String.Format("You are about to load {0} estimate(s)." & vbNewLine & "Are you sure you want to continue?", _
                                Me.checkedRows2.Length)

        ' Any answer other than Yes cancels the load before any data is read or changed.
        Select Case MessageBox.Show(strMsg, "Load Estimate", MessageBoxButtons.YesNo)
            Case Windows.Forms.DialogResult.Yes
            Case Else
                Me.Cursor = Cursors.Default
                Exit Sub
        End Select

        'OK, we are going to attempt this one.
        'The checked rows in Grid1 represent the costs which we are going to load to Grid2.

        For Each Me.GridRow1 In Me.checkedRows1

            ' OleDb binds the ? placeholders by position, not by name, so the two AddWithValue
            ' calls must stay in this order: project, then job.
            strSQL = "SELECT JPhPhNo, JPhEstD, JPhJtdD FROM JCJPH WHERE JPHPrNo = ?" & _
                     " AND JPhJbNo = ?" & _
                     " ORDER BY JPhPhNo ASC"

            'Pick up all costs for current Grid1 row.
            daJCJPH = New OleDb.OleDbDataAdapter(strSQL, frmMain.g_CompanyConnection)
            daJCJPH.SelectCommand.Parameters.AddWithValue("JPhPrNo", GridRow1.Cells("DesPrNo").Value)
            daJCJPH.SelectCommand.Parameters.AddWithValue("JPhJbNo", GridRow1.Cells("DesJbNo").Value)
            dtJCJPH = New DataTable

            daJCJPH.Fill(dtJCJPH)

            'Show the progress bar.
            Me.prgBar.Visible = True
            Me.prgBar.Focus()

            'Set up variables for the ProgressBar.
            Me.prgBar.Minimum = 0
            ' The bar's range is the source job's phase count, and it is reset for each source
            ' row. Validation allows only one source, so in practice there is a single pass.
            Me.prgBar.Maximum = dtJCJPH.Rows.Count
            Me.prgBar.Value = 0

            'Get a cost record from the table.
            For intCount = 1 To dtJCJPH.Rows.Count

                'Now, to transfer the cost values from row1 cost values to the rows in grid2.
                For Each Me.GridRow2 In Me.checkedRows2
                    'Get the relevant cost record from the JCJPH table.
                    Me.JCJPhRow = frmMain.CometDataSet.JCJPH.FindByJPhPrNoJPhJbNoJPhPhNo( _
                                  CType(GridRow2.Cells("DesPrNo").Value, Integer), _
                                  CType(GridRow2.Cells("DesJbNo").Value, Long), _
                                  CType((dtJCJPH.Rows(intCount - 1).Item("JPhPhNo").ToString), Long))
                    ' The lookup uses the target's project and job with the source row's phase
                    ' number, so a phase the target job lacks is skipped.
                    If Not (Me.JCJPhRow Is Nothing) Then
                        'Now we begin the update of the records.
                        Me.JCJPhRow.BeginEdit()
                        ' A selected value of 0 copies the source estimate; any other value copies
                        ' the source's JPhJtdD amount into the target estimate.
                        If cboLoadValues.SelectedValue = 0 Then
                            Me.JCJPhRow.JPhEstD = (dtJCJPH.Rows(intCount - 1).Item("JPhEstD").ToString)
                        Else
                            'Transfer Actual values to Estimated values.
                            Me.JCJPhRow.JPhEstD = (dtJCJPH.Rows(intCount - 1).Item("JPhJtdD").ToString)
                        End If

                        ' Ending the edit leaves the row marked Modified, which is what the
                        ' adapter's Update below writes to the database.
                        Me.JCJPhRow.EndEdit()
                    End If
                Next

                'Increment our Progress Bar.
                If Me.prgBar.Value < Me.prgBar.Maximum Then Me.prgBar.Value = Me.prgBar.Value + 1

            Next intCount


        Next


        Try
            ' Update sends every pending change in JCJPH, not only the rows edited here.
            ' AcceptChanges then marks them as saved.
            daJCJPHAdapter.Update(frmMain.CometDataSet.JCJPH)
            frmMain.CometDataSet.JCJPH.AcceptChanges()
        Catch ex As Exception
            MsgBox("Update of JCJPH records failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Load Estimates")
            ' RejectChanges discards all pending JCJPH edits, so the in-memory table falls back to
            ' its last accepted state after a failed save.
            frmMain.CometDataSet.JCJPH.RejectChanges()
            Me.prgBar.Visible = False
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try

        For Each Me.GridRow2 In Me.checkedRows2
            Try
                ' Runs only after the phase save succeeded. An exception stops the remaining
                ' target jobs, but jobs already processed keep their update.
                Call JCUpdateJobEstimate((CType(GridRow2.Cells("DesPrNo").Value, Integer)), (CType(GridRow2.Cells("DesJbNo").Value, Long)))
                Me.prgBar.Visible = False
            Catch Mex As Exception
                MsgBox("Update of JCDES failed with error: " & Mex.Message, MsgBoxStyle.OkOnly, "Load Estimates")
                Me.Cursor = Cursors.Default
                Exit Sub
            End Try
        Next

        MsgBox("Estimate(s) loaded successfully.", MsgBoxStyle.OkOnly, "Load Estimates")

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub frmJCLoadEstimate_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

        ' Each grid takes half the form width less 20. For a width of 1000, grdEX1 is 480 wide and
        ' grdEX2 starts at 500, also 480 wide. Both grids leave 135 pixels of height for the
        ' controls around them.
        Me.grdEX1.Width = Me.Width / 2 - 20
        Me.grdEX1.Height = Me.Height - 135

        Me.grdEX2.Left = Me.Width / 2
        Me.grdEX2.Width = Me.Width / 2 - 20
        Me.grdEX2.Height = Me.Height - 135

        Me.lblSelectTo.Left = Me.grdEX2.Left - 2

        Me.prgBar.Left = Me.Width - 200


    End Sub


End Class
