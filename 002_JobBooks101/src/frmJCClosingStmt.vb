' Collects closing-statement lines for one project and job in a GridEX grid bound to the JCCSTEMP
' table, then posts them to the ledger and closes the job. Entering a job checks that its WIP
' account matches the company's WIP prefix and exists in SHACT, then rebinds and filters the grid
' to that project, that job, source "CS" and, for non-admin users, the operator. Accept validates
' every row and the debit/credit balance, stamps source and operator, saves JCCSTEMP and clears
' the header for the next job. Post reloads JCCSTEMP, writes each "CS" row to SHDAT, BRDeposits
' and (for phase rows) JCJTD, adjusts SHACT balance columns and deletes the temp row, then
' CloseJob moves the WIP balance to the COC account. The post loop leaves tmpProject, tmpJob and
' tmpSoldDate holding the last record's values and advances RecCounter, and CloseJob and
' WriteJournalEntryForJob depend on those fields, so posting must run before closing.
Imports Janus.Windows.GridEX
Imports System.Resources
Imports System.ComponentModel
Imports System.Reflection

''' <summary>
''' Form that holds the header fields (project, job, loan and EM balances), the entry grid and the
''' accept, delete, print and post commands.
''' </summary>
Public Class frmJCClosingStmt

    Private WIPAcctChecked As Boolean
    Private WIPAcctPrefix As String = String.Empty
    Private COCAcctChecked As Boolean
    Private COCAcctPrefix As String = String.Empty
    Private BILAcctChecked As Boolean
    Private BILAcctPrefix As String = String.Empty
    Private REVAcctChecked As Boolean
    Private REVAcctPrefix As String = String.Empty
    Private EMAcctChecked As Boolean
    Private EMAcctPrefix As String = String.Empty
    Private CLAcctChecked As Boolean
    Private CLAcctPrefix As String = String.Empty

    ''' <summary>
    ''' Last date typed into a row; CurrentCellChanging copies it into a new row's blank date cell.
    ''' AcceptRoutine resets it to 01/01/0001, which that handler reads as "no date yet" and
    ''' replaces with today.
    ''' </summary>
    Private tmpDate As Date
    ''' <summary>
    ''' Date of the last record handled in the post loop; WriteJournalEntryForJob uses it as the
    ''' date of the closing entries and CloseJob stores it as the job's DesSDat.
    ''' </summary>
    Private tmpSoldDate As Date
    ''' <summary>
    ''' Set by AcceptRoutine after JCCSTEMP is saved; AcceptEntries returns False when it is still
    ''' False.
    ''' </summary>
    Private bAccepted As Boolean = False
    ''' <summary>
    ''' Set True by CloseJob only after its adapters save without error; btnPost_Click reads it for
    ''' the final message and then resets it.
    ''' </summary>
    Private bJobClosed As Boolean = False
    ''' <summary>
    ''' Project and job of the last record in the post loop. CloseJob closes only this pair, and
    ''' WriteJournalEntryForJob formats them into the reference "CS-pp-jjjjj".
    ''' </summary>
    Private tmpProject As Byte = 0
    Private tmpJob As Long = 0
    ''' <summary>
    ''' WIP balance captured by the "Credit" call of WriteJournalEntryForJob and reused as the
    ''' amount of the following "Debit" call, so the two calls must run in that order.
    ''' </summary>
    Private savAmount As Decimal = 0D
    ''' <summary>
    ''' Sequence number written to each SHDAT and BRDeposits row. Post starts it one past the
    ''' highest BRDeposits value and adds one after every line, including the closing entries.
    ''' </summary>
    Private RecCounter As Integer = 0
    ''' <summary>
    ''' Results of the SHACT lookups in CloseJob; both must be True before the WIP-to-COC entry is
    ''' written.
    ''' </summary>
    Private bWIPAcctFound As Boolean = True
    Private bCOCAcctFound As Boolean = True
    ''' <summary>
    ''' Set by CloseJob when the WIP-to-COC entry was written. btnPost_Click uses it to choose
    ''' between the "closed" and "not made" messages.
    ''' </summary>
    Private bWIPJournalEntryMade As Boolean = False

    ''' <summary>
    ''' Prepares the form: maximized, Enter acts as Tab, controls cleared, and lookup tables loaded.
    ''' Accept and Delete stay disabled until txtJobNo_LostFocus accepts a job and binds the grid.
    ''' </summary>
    Private Sub frmJCClosingStmt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Cursor = Cursors.WaitCursor

        Me.WindowState = FormWindowState.Maximized
        gfn_EnterTab(Me)
        ClearFormControls(Me)
        ErrorProvider1.Clear()

        ' Must run before any job is entered, because txtJobNo_LostFocus compares the job's
        ' account against WIPAcctPrefix and builds the loan, EM and COC accounts from these
        ' prefixes.
        GetNeededCompanyData()

        ' JCPRJ serves the project check, JCDES the job check, SHACT every account lookup and
        ' JCJPH the phase checks. All four are read from frmMain's shared data set.
        daJCPRJAdapter.Fill(frmMain.CometDataSet.JCPRJ)

        daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)

        daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)

        daJCJPHAdapter.Fill(frmMain.CometDataSet.JCJPH)

        btnAccept.Enabled = False
        btnDelete.Enabled = False

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Protects unsaved grid work on close. When the first row has a nonzero amount but a missing
    ''' debit or credit, the user may accept (a failed accept cancels the close). Declining instead
    ''' deletes every row whose DatSqNo cell has text and writes those deletions through
    ''' daJCCSTEMPAdapter.
    ''' </summary>
    Private Sub frmJCClosingStmt_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If grdEX1.RowCount > 1 Then
            If ((grdEX1.GetRow(0).Cells("DatAmnt").Value <> 0 And _
                (grdEX1.GetRow(0).Cells("DatDebit").Text = String.Empty Or _
                 grdEX1.GetRow(0).Cells("DatCredit").Text = String.Empty))) Then

                If MsgBox("Do you want to accept current entries?", MsgBoxStyle.YesNo, "Accept Entries Confirmation") = MsgBoxResult.Yes Then

                    ' Cancelling the close keeps the form open so the row AcceptEntries pointed at
                    ' can be corrected.
                    If Not AcceptEntries() Then e.Cancel = True

                Else
                    ' Deletions are sent to the database only when at least one row was removed,
                    ' which avoids an empty Update call.
                    Dim bAnyDeletes As Boolean = False
                    For Each row As GridEXRow In grdEX1.GetRows
                        If row.Cells("DatSqNo").Text <> String.Empty Then
                            bAnyDeletes = True
                            row.Delete()
                        End If
                    Next

                    If bAnyDeletes Then
                        ''Update the Database
                        daJCCSTEMPAdapter.Update(frmMain.CometDataSet.JCCSTEMP)
                        frmMain.CometDataSet.JCCSTEMP.AcceptChanges()
                    End If
                End If
            End If
        End If
        Return
    End Sub

    Private Sub frmJCClosingStmt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Keeps the grid 10 pixels below the loan balance box and stretches it to the form, leaving 38
    ''' pixels of width and 237 of height for the header and buttons.
    ''' </summary>
    Private Sub frmJCClosingStmt_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        grdEX1.Top = txtLoanBalance.Bottom + 10
        grdEX1.Width = Me.Width - 38
        grdEX1.Height = Me.Height - 187 - 50
    End Sub

    ''' <summary>
    ''' Reads the company row for frmMain.g_CurrentCompanyNumber. When no row is found, the fields
    ''' keep their earlier values. Each enabled account string must be at least 7 characters long,
    ''' or Substring(4, 3) throws.
    ''' </summary>
    Private Sub GetNeededCompanyData()
        Dim row As MainDataSet.SHCMPRow = frmMain.MainDataSet.SHCMP.FindByCmpNo(frmMain.g_CurrentCompanyNumber)

        If row IsNot Nothing Then

            If row.CmpWiPAccY = True Then
                WIPAcctChecked = True
                WIPAcctPrefix = row.CmpWiPAcc.Substring(4, 3)
            Else
                WIPAcctChecked = False
                WIPAcctPrefix = String.Empty
            End If

            If row.CmpConsAccY = True Then
                COCAcctChecked = True
                COCAcctPrefix = row.CmpConsAcc.Substring(4, 3)
            Else
                COCAcctChecked = False
                COCAcctPrefix = String.Empty
            End If

            If row.CmpRevAccY = True Then
                REVAcctChecked = True
                REVAcctPrefix = row.CmpRevAcc.Substring(4, 3)
            Else
                REVAcctChecked = False
                REVAcctPrefix = String.Empty
            End If

            If row.CmpEarnAccY = True Then
                EMAcctChecked = True
                EMAcctPrefix = row.CmpEarnAcc.Substring(4, 3)
            Else
                EMAcctChecked = False
                EMAcctPrefix = String.Empty
            End If

            If row.CmpLoanAccY = True Then
                CLAcctChecked = True
                CLAcctPrefix = row.CmpLoanAcc.Substring(4, 3)
            Else
                CLAcctChecked = False
                CLAcctPrefix = String.Empty
            End If

        End If
    End Sub

    ''' <summary>
    ''' F5 opens the project lookup with this box as its destination, then moves focus on to the job
    ''' number.
    ''' </summary>
    Private Sub txtProjNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
        Handles txtProjNo.KeyDown
        If e.KeyCode = Keys.F5 Then
            frmJCProjectLookup.DestinationField = sender
            frmJCProjectLookup.ShowDialog()
            Me.BringToFront()
            txtJobNo.Select()
        End If
    End Sub

    ''' <summary>
    ''' An empty box and any text equal to zero (the comparison converts the text to a number, so
    ''' "0" and "00" both match) skip the check. An unknown project flags the name box and returns
    ''' focus so the user cannot move on silently.
    ''' </summary>
    Private Sub txtProjNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProjNo.LostFocus
        If txtProjNo.Text <> "" Then
            If txtProjNo.Text <> 0 Then
                Dim rRecFound As CometDatabaseDataSet.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(txtProjNo.Text)
                If Not rRecFound Is Nothing Then
                    txtProjName.Text = rRecFound.PrjName
                    ErrorProvider1.Clear()
                Else
                    ErrorProvider1.SetError(txtProjName, "Invalid Project Number.")
                    txtProjNo.Select()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' F5 opens the job lookup limited to the current project, then moves to the grid.
    ''' </summary>
    Private Sub txtJobNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
        Handles txtJobNo.KeyDown
        If e.KeyCode = Keys.F5 Then
            frmJCJobLookup.DestinationField = sender
            frmJCJobLookup.ShowDialog(txtProjNo.Text)
            Me.BringToFront()
            grdEX1.Select()
        End If
    End Sub

    ''' <summary>
    ''' Runs only for a nonzero project and job. It accepts the job, fills the header and binds the
    ''' grid. Every rejection resets project and job to 0, clears the project name and returns focus
    ''' to the project box, so the grid stays bound to the previous job or unbound.
    ''' </summary>
    Private Sub txtJobNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJobNo.LostFocus
        If txtProjNo.Text <> "" AndAlso txtProjNo.Text <> 0 AndAlso txtJobNo.Value <> 0 Then
            Dim rowJCDES As CometDatabaseDataSet.JCDESRow
            Dim sLoanAcct As String = String.Empty
            Dim sWIPAcctPrefix As String
            Dim sWIPAcct As String
            Dim sWIPAcctFull As String
            Dim rowSHACT As CometDatabaseDataSet.SHACTRow


            rowJCDES = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(CByte(txtProjNo.Text), CInt(txtJobNo.Text))
            If Not rowJCDES Is Nothing Then

                ' A nonzero DesStat marks a closed job; CloseJob sets it to 1, so a job closed on
                ' this form is refused here afterwards.
                If rowJCDES.DesStat <> 0 Then
                    MsgBox("This job is already closed. To enter job costs for this job, use the Enter Job Costs program.", _
                            MsgBoxStyle.Information, "Job Closed")
                    txtJobNo.Text = 0
                    txtProjNo.Text = 0
                    txtProjName.Text = String.Empty
                    txtProjNo.Select()
                    Return
                End If

                ' The job's DesAccount is split by position: "010-120-00042" gives prefix "120"
                ' and suffix "00042". The job is accepted only when the prefix equals the company
                ' WIP prefix, the suffix is not zero ("00000" converts to 0 and is refused) and
                ' the whole account exists in SHACT.
                sWIPAcctPrefix = GetDBValue(rowJCDES, "DesAccount").Substring(4, 3)
                sWIPAcct = GetDBValue(rowJCDES, "DesAccount").Substring(8, 5)
                If sWIPAcctPrefix = WIPAcctPrefix Then
                    ''WIP account is set up as WIP + Job No.
                    If sWIPAcct = 0 Then
                        MsgBox("This job is not set up as WIP + Job No. Job must be closed manually.", _
                                MsgBoxStyle.Information, "Job Setup")
                        txtJobNo.Text = 0
                        txtProjNo.Text = 0
                        txtProjName.Text = String.Empty
                        txtProjNo.Select()
                        Return
                    End If
                    sWIPAcctFull = GetDBValue(rowJCDES, "DesAccount")
                    rowSHACT = frmMain.CometDataSet.SHACT.FindByActAcct(sWIPAcctFull)
                    If rowSHACT Is Nothing Then
                        MsgBox("The WIP G/L account for this job (" & sWIPAcctFull & ") does not exist.", _
                                MsgBoxStyle.Information, "G/L Account")
                        txtJobNo.Text = 0
                        txtProjNo.Text = 0
                        txtProjName.Text = String.Empty
                        txtProjNo.Select()
                        Return
                    End If
                Else
                    ''WIP account is not set up as WIP + Job No.
                    MsgBox("This job is not set up as WIP + Job No. Job must be closed manually.", _
                            MsgBoxStyle.Information, "Job Setup")
                    txtJobNo.Text = 0
                    txtProjNo.Text = 0
                    txtProjName.Text = String.Empty
                    txtProjNo.Select()
                    Return
                End If

                ' Only jobs that passed the WIP checks reach this point, so the header and grid
                ' always describe a job whose WIP account exists.
                txtJobName.Text = rowJCDES.DesName

                ' The loan account is built as department, prefix and job: department 10, prefix
                ' "150" and job 42 give "010-150-00042". Its balance from GetGLAcctBalance is
                ' shown in txtLoanBalance.
                If CLAcctChecked Then
                    sLoanAcct = Format(CInt(rowJCDES.DesDeptNo), "000") & "-" & CLAcctPrefix & "-" & _
                        Format(CDbl(txtJobNo.Text), "00000")
                    txtLoanAcct.Text = sLoanAcct
                    txtLoanBalance.Value = GetGLAcctBalance(sLoanAcct)
                End If
                ' Uses the same layout with the EM prefix, reusing sLoanAcct as a scratch
                ' variable; the result goes to txtEMAcct and txtEM.
                If EMAcctChecked Then
                    sLoanAcct = Format(CInt(rowJCDES.DesDeptNo), "000") & "-" & EMAcctPrefix & "-" & _
                        Format(CDbl(txtJobNo.Text), "00000")
                    txtEMAcct.Text = sLoanAcct
                    txtEM.Value = GetGLAcctBalance(sLoanAcct)
                End If

            Else
                ' A project/job pair missing from JCDES keeps focus on the job box. Unlike the
                ' rejections above, the header is not reset here.
                ErrorProvider1.SetError(txtJobName, "Project/Job not found.")
                txtJobNo.Select()
                Return
            End If

            ''Change data bind to line item rows for the specified project/job
            grdEX1.BoundMode = Janus.Windows.GridEX.BoundMode.Bound
            ' Rebinding is needed because AcceptRoutine leaves the grid unbound and cleared after
            ' each save.
            grdEX1.DataSource = frmMain.CometDataSet.JCCSTEMP
            grdEX1.DataMember = frmMain.CometDataSet.JCCSTEMP.TableName
            grdEX1.SetDataBinding(frmMain.CometDataSet, "JCCSTEMP")

            'Fill with correct data and apply filter
            daJCCSTEMPAdapter.Fill(frmMain.CometDataSet.JCCSTEMP)

            ' The whole JCCSTEMP table is loaded, so the grid filter alone limits the visible
            ' rows: this project, this job and source "CS".
            Dim condPrNo As New GridEXFilterCondition(grdEX1.RootTable.Columns("DatPrNo"), Janus.Windows.GridEX.ConditionOperator.Equal, CByte(txtProjNo.Text))
            Dim condJbNo As New GridEXFilterCondition(grdEX1.RootTable.Columns("DatJbNo"), Janus.Windows.GridEX.ConditionOperator.Equal, CLng(txtJobNo.Text))
            Dim condSorc As New GridEXFilterCondition(grdEX1.RootTable.Columns("DatSorc"), Janus.Windows.GridEX.ConditionOperator.Equal, "CS")
            Dim grCondition As New GridEXFilterCondition

            grCondition.AddCondition(condPrNo)
            grCondition.AddCondition(LogicalOperator.And, condJbNo)
            grCondition.AddCondition(LogicalOperator.And, condSorc)

            ' Non-admin users see only the rows stamped with their own operator ID; an admin sees
            ' every operator's rows for the job.
            If Not frmMain.g_UserIsAdmin Then
                Dim condUser As New GridEXFilterCondition(grdEX1.RootTable.Columns("DatOptrId"), Janus.Windows.GridEX.ConditionOperator.Equal, frmMain.g_UserIDLoggedIn)
                grCondition.AddCondition(LogicalOperator.And, condUser)
            End If
            grdEX1.RootTable.FilterCondition = grCondition

            ' Shows and enables the grid, puts the cursor on the first row's second column, marks
            ' the batch as not yet accepted and refreshes the totals for rows loaded from the
            ' database.
            grdEX1.Visible = True
            btnAccept.Enabled = True
            btnDelete.Enabled = True
            grdEX1.Focus()
            grdEX1.Row = 0
            grdEX1.Col = 1
            grdEX1.SelectCurrentCellText()
            bAccepted = False
            AdjustTotals()

        End If
    End Sub

    ''' <summary>
    ''' Closing runs frmJCClosingStmt_FormClosing, which may offer to accept or discard the grid
    ''' rows.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' DestinationField is Nothing, so callers read frmGLAcctLookup.DialogResult and
    ''' SelectedAccount after the dialog closes. The "Postable" argument is passed to the lookup.
    ''' </summary>
    Private Sub ShowAccounts()
        frmGLAcctLookup.DestinationField = Nothing
        frmGLAcctLookup.ShowDialog("Postable")
    End Sub

    ''' <summary>
    ''' A new grid row takes its project and job from the header. A null phase becomes 0, so later
    ''' checks of DatPhNo always see a number.
    ''' </summary>
    Private Sub grdEX1_AddingRecord(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles grdEX1.AddingRecord
        grdEX1.CurrentRow.Cells("DatPrNo").Value = txtProjNo.Text
        grdEX1.CurrentRow.Cells("DatJbNo").Value = txtJobNo.Text
        If grdEX1.CurrentRow.Cells("DatPhNo").Value Is DBNull.Value Then
            grdEX1.CurrentRow.Cells("DatPhNo").Value = 0
        End If
        txtDesc.Visible = False
    End Sub

    ''' <summary>
    ''' Reacts to a committed cell. It remembers dates, shows a popup description for phases and
    ''' accounts, and recalculates totals whenever an amount, debit or credit changes.
    ''' </summary>
    Private Sub grdEX1_CellUpdated(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) _
        Handles grdEX1.CellUpdated
        If e.Column IsNot Nothing Then

            Select Case e.Column.Key
                Case "DatDate"
                    If IsDate(grdEX1.CurrentRow.Cells("DatDate").Value) Then
                        ' Stored so the next row's blank date can default to it in
                        ' CurrentCellChanging.
                        tmpDate = grdEX1.CurrentRow.Cells("DatDate").Value
                    End If

                Case "DatPhNo"
                    ' A blank phase is stored as 0 with an empty display, matching the default set
                    ' in AddingRecord.
                    If grdEX1.CurrentRow.Cells("DatPhNo").Value Is DBNull.Value Or _
                        grdEX1.CurrentRow.Cells("DatPhNo").Text = "" Then
                        grdEX1.CurrentRow.Cells("DatPhNo").Value = 0
                        grdEX1.CurrentRow.Cells("DatPhNo").Text = ""
                    Else
                        ' Looks the phase up in JCJPH for the header's project and job and shows
                        ' its description below the cell. An unknown phase shows nothing here,
                        ' because UpdatingCell has already refused it.
                        Dim row As CometDatabaseDataSet.JCJPHRow = _
                            frmMain.CometDataSet.JCJPH.FindByJPhPrNoJPhJbNoJPhPhNo(txtProjNo.Value, txtJobNo.Value, grdEX1.CurrentRow.Cells("DatPhNo").Value)

                        If Not row Is Nothing Then
                            ''Display Description for selected phase in text box
                            txtDesc.Text = row.JPhDesc

                            ''Locate text box near the selected cell
                            Dim cellBounds As Rectangle = grdEX1.GetCellBounds(grdEX1.Row, grdEX1.Col)

                            Dim location As New Point

                            If Not cellBounds.IsEmpty Then
                                ' Anchors the popup at the horizontal middle of the cell's bottom
                                ' edge: a cell at X 100 and width 80 gives left 140. When the cell
                                ' bounds are empty, the point stays at (0, 0). Only the top is
                                ' offset by the grid's position on the form.
                                location = New Point(cellBounds.X + cellBounds.Width / 2, cellBounds.Y + cellBounds.Height)
                            End If

                            txtDesc.Visible = False

                            txtDesc.Left = location.X
                            txtDesc.Top = location.Y + grdEX1.Top

                            txtDesc.Visible = True
                            txtDesc.BringToFront()

                        Else
                            ''Row not found.
                        End If
                    End If

                Case "DatAmnt"
                    AdjustTotals()

                Case "DatDebit"
                    AdjustTotals()

                    ' A cleared debit is stored as "" rather than DBNull. AdjustTotals treats
                    ' saved rows by IsDBNull and the current row by comparison with "", so this
                    ' distinction changes which branch a row takes.
                    If grdEX1.CurrentRow.Cells("DatDebit").Value Is DBNull.Value Or _
                        grdEX1.CurrentRow.Cells("DatDebit").Text = "" Then
                        grdEX1.CurrentRow.Cells("DatDebit").Value = ""
                        grdEX1.CurrentRow.Cells("DatDebit").Text = ""
                    Else
                        ''GL Account

                        ''Display Description for selected account in text box
                        Dim row As CometDatabaseDataSet.SHACTRow = _
                            frmMain.CometDataSet.SHACT.FindByActAcct(CStr(grdEX1.CurrentRow.Cells("DatDebit").Value))

                        If Not row Is Nothing Then
                            txtDesc.Text = row.ActDesc

                            ''Locate text box near the selected cell
                            Dim cellBounds As Rectangle = grdEX1.GetCellBounds(grdEX1.Row, grdEX1.Col)

                            Dim location As New Point

                            If Not cellBounds.IsEmpty Then
                                location = New Point(cellBounds.X + cellBounds.Width / 2, cellBounds.Y + cellBounds.Height)
                            End If

                            txtDesc.Visible = False

                            txtDesc.Left = location.X
                            txtDesc.Top = location.Y + grdEX1.Top

                            txtDesc.Visible = True
                            txtDesc.BringToFront()

                        Else
                            ''Account not found
                        End If

                    End If

                Case "DatCredit"
                    AdjustTotals()

                    ' Same handling as the debit column: an empty credit is stored as "", and a
                    ' known account shows its description under the cell.
                    If grdEX1.CurrentRow.Cells("DatCredit").Value Is DBNull.Value Or _
                        grdEX1.CurrentRow.Cells("DatCredit").Text = "" Then
                        grdEX1.CurrentRow.Cells("DatCredit").Value = ""
                        grdEX1.CurrentRow.Cells("DatCredit").Text = ""

                    Else
                        ''GL Account
                        ''Display Description for selected account in text box
                        Dim row As CometDatabaseDataSet.SHACTRow = _
                            frmMain.CometDataSet.SHACT.FindByActAcct(CStr(grdEX1.CurrentRow.Cells("DatCredit").Value))

                        If Not row Is Nothing Then
                            txtDesc.Text = row.ActDesc

                            ''Locate text box near the selected cell
                            Dim cellBounds As Rectangle = grdEX1.GetCellBounds(grdEX1.Row, grdEX1.Col)

                            Dim location As New Point

                            If Not cellBounds.IsEmpty Then
                                location = New Point(cellBounds.X + cellBounds.Width / 2, cellBounds.Y + cellBounds.Height)
                            End If

                            txtDesc.Visible = False

                            txtDesc.Left = location.X
                            txtDesc.Top = location.Y + grdEX1.Top

                            txtDesc.Visible = True
                            txtDesc.BringToFront()

                        Else
                            ''Account not found
                        End If

                    End If

            End Select
        End If
    End Sub

    ''' <summary>
    ''' Column buttons open the same lookups as F5. On OK the phase moves the cursor to the amount,
    ''' and an account moves it to the comment column. The lookup form is disposed only when OK was
    ''' chosen.
    ''' </summary>
    Private Sub grdEX1_ColumnButtonClick(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) _
        Handles grdEX1.ColumnButtonClick
        Select Case e.Column.Key
            Case "DatPhNo"
                frmJCPhaseLookup.DestinationField = Nothing
                If frmJCPhaseLookup.ShowDialog(txtProjNo.Text, txtJobNo.Text) = Windows.Forms.DialogResult.OK Then
                    grdEX1.CurrentRow.Cells("DatPhNo").Text = frmJCPhaseLookup.SelectedPhase
                    grdEX1.CurrentRow.Cells("DatPhNo").Value = frmJCPhaseLookup.SelectedPhase
                    grdEX1.CurrentColumn = grdEX1.RootTable.Columns("DatAmnt")
                    frmJCPhaseLookup.Dispose()
                End If

            Case "DatDebit"
                ShowAccounts()
                If frmGLAcctLookup.DialogResult = Windows.Forms.DialogResult.OK Then
                    grdEX1.CurrentRow.Cells("DatDebit").Text = frmGLAcctLookup.SelectedAccount
                    grdEX1.CurrentRow.Cells("DatDebit").Value = frmGLAcctLookup.SelectedAccount
                    grdEX1.CurrentColumn = grdEX1.RootTable.Columns("DatComt")
                    frmGLAcctLookup.Dispose()
                End If

            Case "DatCredit"
                ShowAccounts()
                If frmGLAcctLookup.DialogResult = Windows.Forms.DialogResult.OK Then
                    grdEX1.CurrentRow.Cells("DatCredit").Text = frmGLAcctLookup.SelectedAccount
                    grdEX1.CurrentRow.Cells("DatCredit").Value = frmGLAcctLookup.SelectedAccount
                    grdEX1.CurrentColumn = grdEX1.RootTable.Columns("DatComt")
                    frmGLAcctLookup.Dispose()
                End If
        End Select
    End Sub

    Private Sub grdEX1_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles grdEX1.CurrentCellChanged
        ' Selecting the whole text on each move lets typing replace the cell value instead of
        ' appending to it.
        grdEX1.SelectCurrentCellText()
    End Sub

    ''' <summary>
    ''' When the cell becoming current is a date cell, a row without a valid date gets a default. It
    ''' receives tmpDate, or today when tmpDate is still the 01/01/0001 value set at start or after
    ''' an accept. A valid date on a row that already has a source (a row from the database) becomes
    ''' the new tmpDate.
    ''' </summary>
    Private Sub grdEX1_CurrentCellChanging(ByVal sender As Object, _
            ByVal e As Janus.Windows.GridEX.CurrentCellChangingEventArgs) Handles grdEX1.CurrentCellChanging

        If e.Column IsNot Nothing Then

            Select Case e.Column.Key
                Case "DatDate"
                    If grdEX1.CurrentRow IsNot Nothing Then
                        If Not IsDate(grdEX1.CurrentRow.Cells("DatDate").Value) Then
                            ' DateDiff returns 0 only when tmpDate is exactly 01/01/0001, which is
                            ' the default value of a Date field.
                            If DateDiff(DateInterval.Day, tmpDate, CDate("01/01/0001")) = 0 Then
                                grdEX1.SetValue("DatDate", Today.Date)
                                tmpDate = grdEX1.CurrentRow.Cells("DatDate").Value
                            Else
                                grdEX1.SetValue("DatDate", tmpDate)
                            End If
                        Else
                            If Not IsDBNull(grdEX1.GetValue("DatSorc")) Then
                                tmpDate = grdEX1.CurrentRow.Cells("DatDate").Value
                            End If
                        End If

                    End If

            End Select
        End If
    End Sub

    ''' <summary>
    ''' F5 in a phase, debit or credit cell opens the matching lookup and fills the cell on OK. Here
    ''' a debit moves on to the credit column, and the lookup form is disposed whether or not OK was
    ''' chosen.
    ''' </summary>
    Private Sub grdEX1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
        Handles grdEX1.KeyDown
        Select Case e.KeyCode
            Case Keys.F5
                Select Case grdEX1.CurrentColumn.Key
                    Case "DatPhNo"
                        frmJCPhaseLookup.DestinationField = Nothing
                        If frmJCPhaseLookup.ShowDialog(txtProjNo.Text, txtJobNo.Text) = Windows.Forms.DialogResult.OK Then
                            grdEX1.CurrentRow.Cells("DatPhNo").Text = frmJCPhaseLookup.SelectedPhase
                            grdEX1.CurrentRow.Cells("DatPhNo").Value = frmJCPhaseLookup.SelectedPhase
                            grdEX1.CurrentColumn = grdEX1.RootTable.Columns("DatAmnt")
                        End If
                        frmJCPhaseLookup.Dispose()

                    Case "DatDebit"
                        ShowAccounts()
                        If frmGLAcctLookup.DialogResult = Windows.Forms.DialogResult.OK Then
                            grdEX1.CurrentRow.Cells("DatDebit").Text = frmGLAcctLookup.SelectedAccount
                            grdEX1.CurrentRow.Cells("DatDebit").Value = frmGLAcctLookup.SelectedAccount
                            grdEX1.CurrentColumn = grdEX1.RootTable.Columns("DatCredit")
                        End If
                        frmGLAcctLookup.Dispose()

                    Case "DatCredit"
                        ShowAccounts()
                        If frmGLAcctLookup.DialogResult = Windows.Forms.DialogResult.OK Then
                            grdEX1.CurrentRow.Cells("DatCredit").Text = frmGLAcctLookup.SelectedAccount
                            grdEX1.CurrentRow.Cells("DatCredit").Value = frmGLAcctLookup.SelectedAccount
                            grdEX1.CurrentColumn = grdEX1.RootTable.Columns("DatComt")
                        End If
                        frmGLAcctLookup.Dispose()
                End Select
        End Select
    End Sub

    Private Sub grdEX1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
        Handles grdEX1.KeyPress
        ' Pressing "+" anywhere in the grid runs the full accept; the result is not checked, and
        ' AcceptEntries shows its own messages.
        If e.KeyChar = "+" Then AcceptEntries()
    End Sub

    ''' <summary>
    ''' Accepts dates typed as eight digits with no separators: the digits abcdefgh become
    ''' "ab/cd/efgh" before the grid parses them. Any other input is left for the grid to parse.
    ''' </summary>
    Private Sub grdEX1_ParseEditValue(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ParseEditValueEventArgs) _
        Handles grdEX1.ParseEditValue
        Select Case e.Column.Key
            Case "DatDate"
                If Len(e.Value) = 8 And IsNumeric(e.Value) Then
                    e.Value = Mid(e.Value, 1, 2) & _
                              "/" & _
                              Mid(e.Value, 3, 2) & _
                              "/" & _
                              Mid(e.Value, 5, 4)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Validates an edit before it is stored. Accounts are normalised by FormatAccountNumber and
    ''' must exist in SHACT with ActType 0. Phases must exist in JCJPH for the header's project and
    ''' job. Setting e.Cancel keeps the old value and keeps the user in the cell.
    ''' </summary>
    Private Sub grdEX1_UpdatingCell(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.UpdatingCellEventArgs) _
        Handles grdEX1.UpdatingCell

        Select Case e.Column.Key
            Case "DatDebit", "DatCredit"
                e.Value = FormatAccountNumber(e.Value.ToString)
                Dim sAcct As String = e.Value.ToString
                ' An empty account is allowed and stored as "" in both Text and Value, matching
                ' the CellUpdated handling.
                If sAcct <> "" Then
                    Dim rowParent As CometDatabaseDataSet.SHACTRow = frmMain.CometDataSet.SHACT.FindByActAcct(sAcct)

                    If rowParent Is Nothing Then
                        ''Check isGLAcct
                        MsgBox("This is not a valid account. Please re-enter the account number or use the account lookup option.", MsgBoxStyle.Exclamation, _
                               "Account Validation Error")
                        e.Cancel = True
                    Else
                        ' A nonzero ActType is refused, so only accounts with type 0 can be posted
                        ' to.
                        If rowParent.ActType <> 0 Then
                            ''Check Actpost
                            MsgBox("This is not a postable account.  Please enter a valid postable account.", MsgBoxStyle.Exclamation, _
                                   "Account Validation Error")
                            e.Cancel = True
                        Else
                            ''Valid GL account
                            grdEX1.CurrentRow.Cells(e.Column.Key).Text = sAcct
                        End If
                    End If
                Else
                    grdEX1.CurrentRow.Cells(e.Column.Key).Text = ""
                    grdEX1.CurrentRow.Cells(e.Column.Key).Value = ""
                End If

            Case "DatPhNo"
                If e.Value IsNot Nothing Then
                    Dim sPhase As String = e.Value.ToString
                    If sPhase <> "" Then
                        ' CInt(sPhase) requires numeric text; non-numeric phase text raises a
                        ' conversion error rather than showing the message below.
                        Dim rowJCJPH As CometDatabaseDataSet.JCJPHRow = _
                            frmMain.CometDataSet.JCJPH.FindByJPhPrNoJPhJbNoJPhPhNo(CByte(txtProjNo.Text), _
                                                                            CInt(txtJobNo.Text), _
                                                                            CInt(sPhase))
                        If rowJCJPH Is Nothing Then
                            ''Check phase
                            MsgBox("This is not a valid cost phase for the selected job.", MsgBoxStyle.Exclamation, _
                                "Job Cost Phase")
                            e.Cancel = True
                        Else
                            Dim rowDes As CometDatabaseDataSet.JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo _
                                (CByte(txtProjNo.Text), CInt(txtJobNo.Text))

                            ' A valid phase puts the job's DesAccount (the WIP account checked on
                            ' job entry) into the debit cell, so phase lines default to debiting
                            ' WIP, and the totals are refreshed.
                            If rowDes IsNot Nothing Then
                                grdEX1.CurrentRow.Cells("DatDebit").Text = rowDes.DesAccount
                                grdEX1.CurrentRow.Cells("DatDebit").Value = rowDes.DesAccount
                                AdjustTotals()

                                grdEX1.CurrentRow.Cells(e.Column.Key).Text = sPhase

                            End If
                        End If
                    End If
                Else
                    ' A null phase resets the phase to 0 and clears the debit that a phase would
                    ' have filled in.
                    grdEX1.CurrentRow.Cells("DatPhNo").Text = String.Empty
                    grdEX1.CurrentRow.Cells("DatPhNo").Value = 0
                    grdEX1.CurrentRow.Cells("DatDebit").Text = String.Empty
                    grdEX1.CurrentRow.Cells("DatDebit").Value = String.Empty
                End If

        End Select
    End Sub

    ''' <summary>
    ''' Deletes the rows ticked in the grid after confirmation. The rows are only marked deleted in
    ''' JCCSTEMP; the database sees the deletions at the next adapter Update (accept, or discard on
    ''' close).
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim rows() As Janus.Windows.GridEX.GridEXRow

        Me.Cursor = Cursors.WaitCursor

        rows = grdEX1.GetCheckedRows()
        If rows.Length = 0 Then
            MessageBox.Show("No records selected.", "Delete Entries", MessageBoxButtons.OK)
        Else
            Dim msg As String = String.Format("You are about to delete {0} records(s)." & vbCrLf & _
                "Are you sure you want to continue?", rows.Length)

            If MessageBox.Show(msg, "Delete", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                For Each row As Janus.Windows.GridEX.GridEXRow In rows
                    CType(row.DataRow, DataRowView).Delete()
                Next
            End If
        End If

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Turns Enter into a Tab so focus moves to the next control, and marks the key as handled.
    ''' </summary>
    Private Sub datpkrSoldDate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode <> Keys.Enter Then Return

        SendKeys.Send("{TAB}")
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Wait cursor around the accept; AcceptEntries restores the cursor itself on most paths.
    ''' </summary>
    Private Sub btnAccept_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        Me.Cursor = Cursors.WaitCursor

        AcceptEntries()

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Validates every grid row in order and stops at the first failure, putting the cursor on the
    ''' offending cell and returning False. Passing rows must also balance before AcceptRoutine
    ''' saves them. Returns True only when the save succeeded.
    ''' </summary>
    Private Function AcceptEntries() As Boolean
        txtDesc.Visible = False
        If grdEX1.Row <> grdEX1.RowCount - 1 Then grdEX1.Row = grdEX1.RowCount - 1

        For Each row As GridEXRow In grdEX1.GetRows
            If Not IsDate(row.Cells("DatDate").Value) Then
                MsgBox("Row " & (row.Position + 1).ToString & " does not meet validation.  Each row must have a date.", MsgBoxStyle.Exclamation, "Validation")
                grdEX1.Row = row.Position
                grdEX1.Col = grdEX1.CurrentRow.Cells("DatDate").Column.Index
                Me.Cursor = Cursors.Default
                Return False
            End If
            ' A row date must lie from g_CmpFYStart through g_CmpPeriod13Cutoff inclusive. This is
            ' the same range GetActBalnNo maps to a balance column, so accepted rows normally post
            ' instead of being held.
            If row.Cells("DatDate").Value < frmMain.g_CmpFYStart Or _
                row.Cells("DatDate").Value > frmMain.g_CmpPeriod13Cutoff Then
                MsgBox("Row " & (row.Position + 1).ToString & " does not meet validation.  Each row must have a date within the Fiscal Year or Period 13.", MsgBoxStyle.Exclamation, "Validation")
                grdEX1.Row = row.Position
                grdEX1.Col = grdEX1.CurrentRow.Cells("DatDate").Column.Index
                Return False
            End If
            ' An amount cell that is empty is refused first. The next test refuses an amount equal
            ' to 0.
            If row.Cells("DatAmnt").Value.ToString = String.Empty Then
                MsgBox("Row " & (row.Position + 1).ToString & " must contain a valid amount", MsgBoxStyle.Exclamation, "Validation")
                grdEX1.Row = row.Position
                grdEX1.Col = grdEX1.CurrentRow.Cells("DatAmnt").Column.Index
                Me.Cursor = Cursors.Default
                Return False
            End If
            If row.Cells("DatAmnt").Value = 0 Then
                MsgBox("Row " & (row.Position + 1).ToString & " must contain a valid amount greater than 0", MsgBoxStyle.Exclamation, "Validation")
                grdEX1.Row = row.Position
                grdEX1.Col = grdEX1.CurrentRow.Cells("DatAmnt").Column.Index
                Me.Cursor = Cursors.Default
                Return False
            End If
            ' Exactly one of debit and credit must hold an account: both empty and both filled are
            ' refused with the same message.
            If row.Cells("DatDebit").Value.ToString = String.Empty And _
                row.Cells("DatCredit").Value.ToString = String.Empty Then
                MsgBox("Row " & (row.Position + 1).ToString & " does not meet validation.  Each row must have a valid Debit or Credit Account.", MsgBoxStyle.Exclamation, "Validation")
                grdEX1.Row = row.Position
                grdEX1.Col = grdEX1.CurrentRow.Cells("DatDebit").Column.Index
                Me.Cursor = Cursors.Default
                Return False
            End If
            If row.Cells("DatDebit").Value.ToString <> String.Empty And _
                row.Cells("DatCredit").Value.ToString <> String.Empty Then
                MsgBox("Row " & (row.Position + 1).ToString & " does not meet validation.  Each row must have a valid Debit or Credit Account.", MsgBoxStyle.Exclamation, "Validation")
                grdEX1.Row = row.Position
                grdEX1.Col = grdEX1.CurrentRow.Cells("DatDebit").Column.Index
                Me.Cursor = Cursors.Default
                Return False
            End If
        Next

        ' GetBalance returns credits minus debits. Only the user ID "ADMN3" (compared without
        ' regard to case) may confirm posting an out-of-balance batch; every other user is
        ' stopped.
        Dim TheBalance As Double = GetBalance()
        If TheBalance <> 0 Then
            If frmMain.g_UserIDLoggedIn.Equals("ADMN3", StringComparison.CurrentCultureIgnoreCase) Then
                If MsgBox(String.Format("Credit and Debit entries out of balance by {0}.  Do you want to post this transaction?", FormatCurrency(TheBalance)), _
                    MsgBoxStyle.YesNo, "Out of Balance Confirmation") = MsgBoxResult.Yes Then

                    AcceptRoutine()
                Else
                    grdEX1.Row = 0
                    grdEX1.Col = 1
                    grdEX1.SelectCurrentCellText()
                    Me.Cursor = Cursors.Default
                    Return False
                End If
            Else
                MsgBox(String.Format("Credit and Debit entries out of balance by {0}.", FormatCurrency(TheBalance)), MsgBoxStyle.Exclamation, "Out of Balance")
                Me.Cursor = Cursors.Default
                Return False
            End If
        Else
            AcceptRoutine()
        End If
        ' AcceptRoutine reports a failed database update through bAccepted instead of a return
        ' value.
        If Not bAccepted Then
            Me.Cursor = Cursors.Default
            Return False
        End If
        Me.Cursor = Cursors.Default
        Return True
    End Function

    ''' <summary>
    ''' Stamps every grid row with the source from txtSource, DatPost False and the logged-in
    ''' operator, then saves JCCSTEMP. On an exception the grid and header stay as they are, so the
    ''' user can retry.
    ''' </summary>
    Private Sub AcceptRoutine()
        For Each row As GridEXRow In grdEX1.GetRows
            Dim drv As DataRowView = row.DataRow
            ' BeginEdit/EndEdit apply the three field changes to the underlying row as one edit.
            drv.BeginEdit()
            With drv
                .Item("DatSorc") = txtSource.Text
                .Item("DatPost") = False
                .Item("DatOptrId") = frmMain.g_UserIDLoggedIn
            End With
            drv.EndEdit()
        Next

        Try
            ''Update the Database
            daJCCSTEMPAdapter.Update(frmMain.CometDataSet.JCCSTEMP)
            frmMain.CometDataSet.JCCSTEMP.AcceptChanges()
            bAccepted = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Transaction Exception")
            bAccepted = False
            Return
        End Try

        ' Once saved, the grid is unbound and the header cleared, so the next batch needs a
        ' project and job entered again. A failed update leaves the grid as it is.
        grdEX1.DataBindings.Clear()
        grdEX1.BoundMode = Janus.Windows.GridEX.BoundMode.Unbound
        grdEX1.ClearItems()
        grdEX1.Visible = False
        ' Resetting tmpDate makes the first row of the next batch default to today.
        tmpDate = CDate("01/01/0001")
        btnAccept.Enabled = False
        btnDelete.Enabled = False

        ClearFormControls(Me)
        txtProjNo.Text = String.Empty
        txtJobNo.Text = String.Empty
        txtEM.Value = 0
        txtEMAcct.Text = String.Empty
        txtLoanBalance.Value = 0
        txtLoanAcct.Text = String.Empty
        ' The totals boxes are reset with literal text because AdjustTotals is not called on an
        ' unbound grid.
        txtTotalDebits.Text = "$0.00"
        txtTotalCredits.Text = "$0.00"
        txtProjNo.Select()

    End Sub

    ''' <summary>
    ''' Sums, over all grid rows, the amount of credit rows minus the amount of debit rows, each
    ''' rounded to two places. A credit of 250.00 and a debit of 200.00 give 50.00. A row with
    ''' neither account adds nothing, and one with both would add 0.
    ''' </summary>
    Private Function GetBalance() As Double
        Dim Balance As Double = 0.0
        Dim CreamtVal, DeamtVal As Double
        For Each row As GridEXRow In grdEX1.GetRows
            If IsDBNull(row.Cells("DatCredit").Value) Or _
                row.Cells("DatCredit").Text = "" Then
                CreamtVal = 0.0
            Else
                CreamtVal = row.Cells("DatAmnt").Value
            End If
            If IsDBNull(row.Cells("DatDebit").Value) Or _
                row.Cells("DatDebit").Text = "" Then
                DeamtVal = 0.0
            Else
                DeamtVal = row.Cells("DatAmnt").Value
            End If
            Balance = Math.Round(Balance, 2) + (Math.Round(CreamtVal, 2) - Math.Round(DeamtVal, 2))
        Next

        Return Balance
    End Function

    ''' <summary>
    ''' Prints the journal of saved "CS" rows. When the first row looks complete, the grid is
    ''' accepted first so the report includes it; accept failures do not stop the report.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor

        Dim sSaveSource As String = "CS"

        If grdEX1.RowCount > 1 Then
            If ((grdEX1.GetRow(0).Cells("DatAmnt").Text <> String.Empty And _
                (grdEX1.GetRow(0).Cells("DatDebit").Text <> String.Empty Or _
                grdEX1.GetRow(0).Cells("DatCredit").Text <> String.Empty))) Then

                AcceptEntries()
            End If
        End If

        SetupReportSQL()

        ' The report file name and the Reports folder under the program's start-up path are passed
        ' through frmMain globals to the shared report viewer.
        frmMain.g_ReportName = "JCCSJournal.rpt"
        frmMain.g_ReportPath = Application.StartupPath & "\Reports\"
        frmGNReportView.Text = "Closing Statement Journal Report"

        SetDefaultOutputOption()

        ShowJCReport("frmJCClosingStmt")

        ' Afterwards the source box is re-enabled, reset to "CS" and left by a Tab, so the next
        ' accept stamps the same source.
        txtSource.Enabled = True
        txtSource.Text = sSaveSource
        txtSource.Select()
        SendKeys.Send("{TAB}")

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' The report is unrestricted for the user ID "ADMN3". Every other user gets a selection
    ''' formula on DatOptrID, with single quotes doubled so an ID containing a quote stays inside
    ''' the string literal.
    ''' </summary>
    Private Sub SetupReportSQL()
        If frmMain.g_UserIDLoggedIn.Equals("ADMN3", StringComparison.CurrentCultureIgnoreCase) Then
            frmMain.g_ReportSQL = String.Empty
        Else
            frmMain.g_ReportSQL = "{JCCSTEMP.DatOptrID}='" & Replace(frmMain.g_UserIDLoggedIn, "'", "''") & "'"
        End If
    End Sub

    ''' <summary>
    ''' Posts saved closing-statement rows. Any grid rows must be accepted first. Each posted row
    ''' then becomes one SHDAT and one BRDeposits line, adjusts its account's SHACT balance column
    ''' and, when it carries a phase, adds a JCJTD line and updates job and phase costs. All tables
    ''' are saved, then CloseJob closes the last job seen.
    ''' </summary>
    Private Sub btnPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPost.Click
        Dim sMsg As String
        Dim rowSHDAT As CometDatabaseDataSet.SHDATRow
        Dim rowACCT As CometDatabaseDataSet.SHACTRow
        Dim sActBalnNo As String
        Dim rowJCJTD As CometDatabaseDataSet.JCJTDRow
        Dim iIdNo As Integer
        Dim NewCredit As Double

        ' Declining or a failed accept ends the post, so unsaved grid rows are never left behind
        ' when posting.
        If grdEX1.RowCount > 1 Then
            If MsgBox("Do you want to accept current entries?", MsgBoxStyle.YesNo, "Accept Entries Confirmation") = MsgBoxResult.Yes Then
                If Not AcceptEntries() Then Exit Sub
            Else
                Exit Sub
            End If
        End If

        Me.Cursor = Cursors.WaitCursor

        ' Reloads JCCSTEMP from the database so the post works on saved rows, including the ones
        ' just accepted.
        daJCCSTEMPAdapter.Fill(frmMain.CometDataSet.JCCSTEMP)

        ' When g_CmpAPJnl is set, the journal report is shown before the user confirms posting.
        If frmMain.g_CmpAPJnl Then
            Me.Cursor = Cursors.WaitCursor

            SetupReportSQL()

            frmMain.g_ReportName = "JCCSJournal.rpt"
            frmMain.g_ReportPath = Application.StartupPath & "\Reports\"
            frmGNReportView.Text = "Closing Statement Journal Report"

            ShowJCReport("frmJCCSClosingStmt")

            Me.Cursor = Cursors.Default
        End If

        If MsgBox("Do you want to post unposted entries?", MsgBoxStyle.YesNo, "Post Entries Confirmation") <> MsgBoxResult.Yes Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        Dim AcptItms As Integer = 0
        Dim DateRejected As Integer = 0
        Dim AccptSources As New System.Collections.ArrayList
        Dim rec As CometDatabaseDataSet.JCCSTEMPRow
        Dim records As CometDatabaseDataSet.JCCSTEMPRow()
        Dim rowBRDep2 As CometDatabaseDataSet.BRDepositsRow

        ' The user ID "ADMN3" posts every "CS" row. Other users post only their own rows, with
        ' quotes doubled as in SetupReportSQL.
        If frmMain.g_UserIDLoggedIn.Equals("ADMN3", StringComparison.CurrentCultureIgnoreCase) Then
            records = frmMain.CometDataSet.JCCSTEMP.Select("DatSorc='CS'")
        Else
            records = frmMain.CometDataSet.JCCSTEMP.Select("DatSorc='CS' AND DatOptrID='" & Replace(frmMain.g_UserIDLoggedIn, "'", "''") & "'")
        End If

        ' A Nullable with no value gives an empty string from ToString, which signals an empty
        ' BRDeposits table. With a maximum of 57, the first posted line gets RecCounter 58.
        Dim MaxRecCounter As Nullable(Of Integer) = daBRDepositsAdapter.GetMaxRecCounter()
        If MaxRecCounter.ToString <> String.Empty Then
            RecCounter = daBRDepositsAdapter.GetMaxRecCounter()
        Else
            RecCounter = 0
        End If

        RecCounter += 1

        For Each rec In records
            ' These values are overwritten on every pass, so after the loop they hold the last
            ' record's project and job, and only that job is closed.
            tmpProject = rec.DatPrNo
            tmpJob = rec.DatJbNo
            ''Get relative SHACT record
            If frmMain.CometDataSet.SHACT.Rows.Count = 0 Then
                daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
            End If
            ' The account whose balance changes is the debit account when it is present and not
            ' empty; otherwise it is the credit account.
            If Not rec.IsDatDebitNull Then
                If rec.DatDebit = "" Then
                    rowACCT = frmMain.CometDataSet.SHACT.FindByActAcct(rec.DatCredit)
                Else
                    rowACCT = frmMain.CometDataSet.SHACT.FindByActAcct(rec.DatDebit)
                End If
            Else
                rowACCT = frmMain.CometDataSet.SHACT.FindByActAcct(rec.DatCredit)
            End If

            If Not rowACCT Is Nothing Then
                Dim TheCredit As Double = 0.0
                Dim TheDebit As Double = 0.0
                sActBalnNo = ""

                ' The sign depends on ActGroup. For groups 0 and 4, a credit subtracts and a debit
                ' adds; for groups 1, 2 and 3 it is the reverse. Any other group leaves TheCredit
                ' at 0. For example, a 500 debit to a group-0 account adds 500 to the balance
                ' column.
                If Not rec.IsDatCreditNull AndAlso rec.DatCredit <> "" Then
                    Select Case rowACCT.ActGroup
                        Case 0, 4
                            TheCredit -= rec.DatAmnt
                        Case 1, 2, 3
                            TheCredit += rec.DatAmnt
                    End Select
                End If
                If Not rec.IsDatDebitNull AndAlso rec.DatDebit <> "" Then
                    Select Case rowACCT.ActGroup
                        Case 0, 4
                            TheCredit += rec.DatAmnt
                        Case 1, 2, 3
                            TheCredit -= rec.DatAmnt
                    End Select
                End If
                ' The record's date selects the balance column, such as "ActBaln3" or "ActBaln13".
                ' UpdateYTDProfit receives True for the debit side and False for the credit side.
                sActBalnNo = GetActBalnNo(rec.DatDate)
                If sActBalnNo <> "NoMatch" Then
                    rowACCT(sActBalnNo) = rowACCT(sActBalnNo) + TheCredit
                    If Not rec.IsDatCreditNull Then
                        UpdateYTDProfit(rec.DatCredit, rec.DatAmnt, False, rec.DatDate)
                    End If
                    If Not rec.IsDatDebitNull AndAlso rec.DatDebit <> "" Then
                        UpdateYTDProfit(rec.DatDebit, rec.DatAmnt, True, rec.DatDate)
                    End If

                Else
                    ''TheDate is out of Fiscal Year
                    DateRejected += 1
                    If Not AccptSources.Contains(rec.DatSorc) Then AccptSources.Add(rec.DatSorc)
                    Continue For
                End If

            Else
                ' When neither account is found in SHACT, an error is shown and the row is skipped
                ' without being deleted or counted.
                If Not rec.IsDatDebitNull Then
                    MsgBox(String.Concat("Error: Account '", rec.DatDebit, "' Not Found."), MsgBoxStyle.Critical, "Validation Error")
                Else
                    MsgBox(String.Concat("Error: Account '", rec.DatCredit, "' Not Found."), MsgBoxStyle.Critical, "Validation Error")
                End If
                Continue For
            End If

            ''Write to SHDAT
            rowSHDAT = frmMain.CometDataSet.SHDAT.NewSHDATRow
            ' The last posted record's date becomes the date of the closing journal entries and
            ' the job's sold date.
            tmpSoldDate = rec.DatDate
            With rowSHDAT
                .DatSor = rec.DatSorc
                .DatDate = rec.DatDate
                If Not rec.IsDatRefrNull Then .DatRefr = rec.DatRefr

                ' The debit/credit choice repeats the account rule above: a non-empty debit posts
                ' a debit line, and otherwise the amount posts as a credit to DatCredit.
                If Not rec.IsDatDebitNull Then
                    If rec.DatDebit = "" Then
                        .DatAcct = rec.DatCredit
                        .DatCrdt = rec.DatAmnt
                        .DatDbit = 0
                    Else
                        .DatAcct = rec.DatDebit
                        .DatDbit = rec.DatAmnt
                        .DatCrdt = 0
                    End If
                Else
                    .DatAcct = rec.DatCredit
                    .DatCrdt = rec.DatAmnt
                    .DatDbit = 0
                End If
                
                If Not rec.IsDatComtNull Then .DatComnt = rec.DatComt
                .RecCounter = RecCounter
                .PostedFrom = "ClosingStatement"
            End With
            frmMain.CometDataSet.SHDAT.AddSHDATRow(rowSHDAT)

            ''Write to BRDeposits
            rowBRDep2 = frmMain.CometDataSet.BRDeposits.NewBRDepositsRow
            With rowBRDep2
                .BRSor = rec.DatSorc
                .BRDate = rec.DatDate
                If Not rec.IsDatRefrNull Then .BRRefr = rec.DatRefr

                If Not rec.IsDatDebitNull Then
                    If rec.DatDebit = "" Then
                        .BRAcct = rec.DatCredit
                        .BRCrdt = rec.DatAmnt
                        .BRDbit = 0
                    Else
                        .BRAcct = rec.DatDebit
                        .BRDbit = rec.DatAmnt
                        .BRCrdt = 0
                    End If
                Else
                    .BRAcct = rec.DatCredit
                    .BRCrdt = rec.DatAmnt
                    .BRDbit = 0
                End If

                If Not rec.IsDatComtNull Then .BRComnt = rec.DatComt
                .BRRecCounter = RecCounter
                .PostedFrom = "ClosingStatement"
            End With
            frmMain.CometDataSet.BRDeposits.AddBRDepositsRow(rowBRDep2)
            ' Only rows with a nonzero phase reach job cost. A credit row posts a negative cost
            ' and a debit row a positive one, so a 300 credit gives -300.
            If rec.DatPhNo <> 0 Then
                If Not rec.IsDatCreditNull AndAlso rec.DatCredit <> "" Then
                    NewCredit = rec.DatAmnt * -1
                Else
                    NewCredit = rec.DatAmnt
                End If
                rowJCJTD = frmMain.CometDataSet.JCJTD.NewJCJTDRow
                With rowJCJTD
                    .DatSource = rec.DatSorc
                    ' iIdNo starts at 0 for each post and rises by one for every JCJTD row
                    ' written.
                    .DatIdNo = iIdNo
                    .DatIDat = rec.DatDate
                    .DatPrNo = rec.DatPrNo
                    .DatJbNo = rec.DatJbNo
                    If Not rec.IsDatPhNoNull Then .DatPhNo = rec.DatPhNo

                    If Not rec.IsDatRefrNull Then .DatInNo = rec.DatRefr
                    If Not rec.IsDatAmntNull Then .DatAmnt = NewCredit

                    ' DatGlNo gets an account only when exactly one side is null. When both
                    ' columns hold values, including an empty string, it is left empty.
                    If Not rec.IsDatDebitNull And rec.IsDatCreditNull Then
                        .DatGlNo = rec.DatDebit
                    ElseIf rec.IsDatDebitNull And Not rec.IsDatCreditNull Then
                        .DatGlNo = rec.DatCredit
                    Else
                        .DatGlNo = ""
                    End If

                    If Not rec.IsDatComtNull Then .DatDesc = rec.DatComt

                    .DatVnNo = 0
                    .DatIAmt = 0
                    .DatDis = 0
                    .DatDisc = 0
                    .DatNet = 0.00
                    .DatQnty = 0
                    .DatChNo = 0
                    .DatCAct = 0
                    .DatPaidDisc = 0
                    .DatPaid = 0
                    .DatARBillCat = 0
                    .DatARCustNo = 0
                    .DatGenLiability = 0
                    .DatAPRetainage = 0

                    iIdNo += 1
                End With
                frmMain.CometDataSet.JCJTD.AddJCJTDRow(rowJCJTD)

                ' Job and phase cost totals receive the same signed amount as the JCJTD line.
                UpdateJCDESCosts(rec.DatPrNo, rec.DatJbNo, rec.DatPhNo, NewCredit)
                UpdateJCJPHCosts(rec.DatPrNo, rec.DatJbNo, rec.DatPhNo, NewCredit)

            End If

            ' The temp row is marked deleted, so the JCCSTEMP update below removes every posted
            ' row.
            RecCounter += 1
            rec.Delete()
            AcptItms += 1
        Next
        ''Update database
        Try
            ' The tables are saved in sequence. An exception shows its message and resets AcptItms
            ' to 0, so CloseJob is skipped and the results report zero posted.
            daJCCSTEMPAdapter.Update(frmMain.CometDataSet.JCCSTEMP)
            daSHACTAdapter.Update(frmMain.CometDataSet.SHACT)
            daSHDATAdapter.Update(frmMain.CometDataSet.SHDAT)
            daBRDepositsAdapter.Update(frmMain.CometDataSet.BRDeposits)
            daJCJTDAdapter.Update(frmMain.CometDataSet.JCJTD)
            daJCJPHAdapter.Update(frmMain.CometDataSet.JCJPH)

            frmMain.CometDataSet.JCCSTEMP.AcceptChanges()
            frmMain.CometDataSet.SHACT.AcceptChanges()
            frmMain.CometDataSet.SHDAT.AcceptChanges()
            frmMain.CometDataSet.BRDeposits.AcceptChanges()
            frmMain.CometDataSet.JCJTD.AcceptChanges()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Transaction Exception")
            AcptItms = 0
        End Try

        ' Only a post that saved at least one record closes the job taken from the last record.
        If AcptItms > 0 Then
            CloseJob(tmpProject, tmpJob)
        End If

        btnAccept.Enabled = False
        btnDelete.Enabled = False


        sMsg = String.Format("{0} record(s) posted successfully.", AcptItms.ToString)
        ' Held rows are reported with their count; the collected sources are sorted but not shown.
        If DateRejected > 0 Then
            AccptSources.Sort()
            sMsg = sMsg & vbCrLf
            sMsg = sMsg & vbCrLf
            sMsg = sMsg & String.Format("{0} record(s) held because Date is out of Fiscal Year.", DateRejected.ToString)
        End If
        MsgBox(sMsg, MsgBoxStyle.Information, "Post Results")

        ' The final message depends on whether CloseJob saved the job and wrote the WIP-to-COC
        ' entry. Every branch clears bJobClosed for the next post.
        If bJobClosed And bWIPJournalEntryMade Then
            MsgBox("Job succesfully closed and WIP costs have been journaled to COC.", MsgBoxStyle.Information, "Job Closed")
            bJobClosed = False
        ElseIf AcptItms > 0 Then
            MsgBox("Job succesfully closed, but either the WIP or COC G/L Accounts was not found." & vbLf & "The final journal entry to move the WIP balance to COC was not made.", MsgBoxStyle.Exclamation, "Job Closed")
            bJobClosed = False
        Else
            MsgBox("Job not closed because no items were successfully posted." & vbLf & "The final journal entry to move the WIP balance to COC was not made.", MsgBoxStyle.Exclamation, "Job Closed")
            bJobClosed = False
        End If

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Maps a date to the SHACT balance column by calendar month. A March date in the fiscal year
    ''' gives "ActBaln3". A date after the fiscal year end, up to the period-13 cutoff, gives
    ''' "ActBaln13", and any other date gives "NoMatch".
    ''' </summary>
    Private Function GetActBalnNo(ByVal DatDate As Date) As String
        If DatDate >= frmMain.g_CmpFYStart And DatDate <= frmMain.g_CmpFYEnd Then
            Return "ActBaln" & Month(DatDate).ToString
        ElseIf DatDate > frmMain.g_CmpFYEnd And DatDate <= frmMain.g_CmpPeriod13Cutoff Then
            Return "ActBaln13"
        Else
            Return "NoMatch"
        End If
    End Function

    ''' <summary>
    ''' Writes one side of the WIP-to-COC entry for Account, dated tmpSoldDate. "Credit" reads the
    ''' account's balance via GetGLAcctBalanceWithP13, stores it in savAmount and subtracts it.
    ''' "Debit" adds the saved amount, so it must follow the credit call. Each call adds one SHDAT
    ''' and one BRDeposits line and advances RecCounter.
    ''' </summary>
    Private Sub WriteJournalEntryForJob(ByVal Account As String, ByVal DebCred As String)
        ' SHACT is loaded on demand because the balance columns are updated in memory here and
        ' saved by CloseJob.
        If frmMain.CometDataSet.SHACT.Rows.Count = 0 Then
            daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
        End If

        Dim sActBalnNo As String
        Dim TheBalance As Double = 0
        Dim rowBRDep As CometDatabaseDataSet.BRDepositsRow
        Dim rowSHDAT As CometDatabaseDataSet.SHDATRow

        sActBalnNo = String.Empty

        Dim rowSHACT As CometDatabaseDataSet.SHACTRow = frmMain.CometDataSet.SHACT.FindByActAcct(Account)
        ' Only the credit call captures the balance; a debit call keeps the savAmount left by the
        ' preceding credit call.
        If Not rowSHACT Is Nothing Then
            TheBalance = GetGLAcctBalanceWithP13(Account)
            If DebCred = "Credit" Then
                savAmount = TheBalance
            End If
        End If

        sActBalnNo = GetActBalnNo(tmpSoldDate)
        ' With a "NoMatch" date the balance column is left alone, but the journal lines below are
        ' still written.
        If sActBalnNo <> "NoMatch" Then
            Select Case DebCred
                Case "Debit"
                    rowSHACT(sActBalnNo) = rowSHACT(sActBalnNo) + savAmount
                Case "Credit"
                    rowSHACT(sActBalnNo) = rowSHACT(sActBalnNo) - TheBalance
            End Select
        End If

        rowSHDAT = frmMain.CometDataSet.SHDAT.NewSHDATRow
        With rowSHDAT
            .DatSor = "CS"
            .DatDate = tmpSoldDate
            ' The reference identifies the job: project 3 and job 42 give "CS-03-00042". The
            ' BRDeposits reference below has spaces around the first dash.
            .DatRefr = "CS-" & Format(tmpProject, "00") & "-" & Format(tmpJob, "00000")
            .DatAcct = Account
            Select Case DebCred
                Case "Debit"
                    .DatDbit = savAmount
                    .DatCrdt = 0
                Case "Credit"
                    .DatDbit = 0
                    .DatCrdt = TheBalance
            End Select
            .DatComnt = "CS-" & Format(tmpProject, "00") & "-" & Format(tmpJob, "00000")
            .RecCounter = RecCounter
            .PostedFrom = "ClosingStatement"
        End With

        Select Case DebCred
            Case "Debit"
                UpdateYTDProfit(Account, savAmount, True, tmpSoldDate)
            Case "Credit"
                UpdateYTDProfit(Account, TheBalance, False, tmpSoldDate)
        End Select

        frmMain.CometDataSet.SHDAT.AddSHDATRow(rowSHDAT)
        rowBRDep = frmMain.CometDataSet.BRDeposits.NewBRDepositsRow
        With rowBRDep
            .BRSor = "CS"
            .BRDate = tmpSoldDate
            .BRRefr = "CS - " & Format(tmpProject, "00") & "-" & Format(tmpJob, "00000")
            .BRAcct = Account
            Select Case DebCred
                Case "Debit"
                    .BRDbit = savAmount
                    .BRCrdt = 0
                Case "Credit"
                    .BRDbit = 0
                    .BRCrdt = TheBalance
            End Select
            .BRComnt = "CS-" & Format(tmpProject, "00") & "-" & Format(tmpJob, "00000")
            .BRRecCounter = RecCounter
            .PostedFrom = "ClosingStatement"
        End With
        frmMain.CometDataSet.BRDeposits.AddBRDepositsRow(rowBRDep)
        RecCounter += 1
    End Sub

    ''' <summary>
    ''' Closes the job for Project and Job. The COC account is built from the job's department, the
    ''' COC prefix and tmpJob: department 10, prefix "510" and job 42 give "010-510-00042". When
    ''' both WIP and COC accounts exist, the balance is moved and the job is marked closed. Then
    ''' JCDES, SHACT, SHDAT and BRDeposits are saved.
    ''' </summary>
    Private Sub CloseJob(ByVal Project As String, ByVal Job As String)
        Dim rowJCDES As CometDatabaseDataSet.JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(Project, Job)

        If Not rowJCDES Is Nothing Then
            Dim sCOCAcct As String = ""
            Dim rowSHACT As CometDatabaseDataSet.SHACTRow

            sCOCAcct = Format(rowJCDES.DesDeptNo, "000") & "-" & COCAcctPrefix & "-" & Format(tmpJob, "00000")
            rowSHACT = frmMain.CometDataSet.SHACT.FindByActAcct(rowJCDES.DesAccount)
            If rowSHACT IsNot Nothing Then
                bWIPAcctFound = True
            Else
                bWIPAcctFound = False
            End If
            ''COC account found?
            rowSHACT = frmMain.CometDataSet.SHACT.FindByActAcct(sCOCAcct)
            If rowSHACT IsNot Nothing Then
                bCOCAcctFound = True
            Else
                bCOCAcctFound = False
            End If

            ''Make final entry to move WIP to COC
            If bWIPAcctFound And bCOCAcctFound Then
                WriteJournalEntryForJob(rowJCDES.DesAccount, "Credit")
                WriteJournalEntryForJob(sCOCAcct, "Debit")
                bWIPJournalEntryMade = True
            Else
                bWIPJournalEntryMade = False
                MsgBox("Either the WIP Account or COC Account is missing." & vbCrLf & "Final Journal Entry for the job was not made.", MsgBoxStyle.Critical, "Close Job")
            End If

            ' The job is marked closed only after the entry was made. DesStat 1 makes
            ' txtJobNo_LostFocus refuse it later, and when the COC switch is on the job's account
            ' becomes the COC account.
            If bWIPJournalEntryMade Then
                rowJCDES.BeginEdit()
                rowJCDES.DesSDat = tmpSoldDate
                rowJCDES.DesStat = 1
                If COCAcctChecked Then
                    rowJCDES.DesAccount = sCOCAcct
                End If
                rowJCDES.EndEdit()
            End If

            Try
                daJCDESAdapter.Update(frmMain.CometDataSet.JCDES)
                daSHACTAdapter.Update(frmMain.CometDataSet.SHACT)
                daSHDATAdapter.Update(frmMain.CometDataSet.SHDAT)
                daBRDepositsAdapter.Update(frmMain.CometDataSet.BRDeposits)

                frmMain.CometDataSet.JCDES.AcceptChanges()
                frmMain.CometDataSet.SHACT.AcceptChanges()
                frmMain.CometDataSet.SHDAT.AcceptChanges()
                frmMain.CometDataSet.BRDeposits.AcceptChanges()
                ' Set only after every update succeeds; on an exception the message is shown and
                ' bJobClosed keeps its earlier value.
                bJobClosed = True
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Error Closing Job")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Recalculates the two totals boxes. Rows with a debit account add their amount to
    ''' txtTotalDebits, and rows with a credit account add theirs to txtTotalCredits. Debits 500 and
    ''' credits 300 show 500 and 300 and return 200 (debits minus credits).
    ''' </summary>
    Private Function AdjustTotals() As Double
        Dim dbTotalBalance As Double
        Dim dbJCCreditBalance As Double
        Dim dbJCDebitBalance As Double
        Dim dbDeamtVal As Double
        Dim dbCreamtVal As Double
        Dim dbCurDeamtVal As Double
        Dim dbCurCreamtVal As Double

        ' Saved rows are classified with IsDBNull. The per-row values are declared outside the
        ' loop, so a row where neither branch matches adds the values kept from the previous row.
        For Each row As GridEXRow In grdEX1.GetRows
            If IsDBNull(row.Cells("DatDebit").Value) And Not IsDBNull(row.Cells("DatCredit").Value) Then
                dbCreamtVal = 0
            ElseIf Not IsDBNull(row.Cells("DatDebit").Value) And IsDBNull(row.Cells("DatCredit").Value) Then
                dbCreamtVal = row.Cells("DatAmnt").Value
            End If

            If IsDBNull(row.Cells("DatCredit").Value) And Not IsDBNull(row.Cells("DatDebit").Value) Then
                dbDeamtVal = 0
            ElseIf Not IsDBNull(row.Cells("DatCredit").Value) And IsDBNull(row.Cells("DatDebit").Value) Then
                dbDeamtVal = row.Cells("DatAmnt").Value
            End If

            If IsDBNull(row.Cells("DatDebit").Value) And IsDBNull(row.Cells("DatCredit").Value) Then
                dbTotalBalance = dbTotalBalance + row.Cells("DatAmnt").Value
            End If

            dbJCCreditBalance += dbCreamtVal
            dbJCDebitBalance += dbDeamtVal
            dbTotalBalance += dbDeamtVal + dbCreamtVal
        Next

        ' The current row is added separately when its DatSqNo is empty, that is a row being typed
        ' in, and its cells are compared with "" rather than DBNull.
        Dim TempRow As GridEXRow = grdEX1.CurrentRow
        With TempRow
            If (Not TempRow Is Nothing) Then
                If TempRow.Cells("DatSqNo").Text = String.Empty Then
                    If (Not IsDBNull(TempRow.Cells("DatAmnt").Value)) Then

                        If (TempRow.Cells("DatDebit").Value = "" And TempRow.Cells("DatCredit").Value = "") Then
                            dbTotalBalance = dbTotalBalance + TempRow.Cells("DatAmnt").Value
                        End If

                        If (TempRow.Cells("DatDebit").Value = "" And TempRow.Cells("DatCredit").Value <> "") Then
                            dbCurDeamtVal = 0
                        ElseIf (TempRow.Cells("DatDebit").Value <> "" And TempRow.Cells("DatCredit").Value = "") Then
                            dbCurDeamtVal = TempRow.Cells("DatAmnt").Value
                        End If

                        If (TempRow.Cells("DatCredit").Value = "" And TempRow.Cells("DatDebit").Value <> "") Then
                            dbCurCreamtVal = 0
                        ElseIf (TempRow.Cells("DatCredit").Value <> "" And TempRow.Cells("DatDebit").Value = "") Then
                            dbCurCreamtVal = TempRow.Cells("DatAmnt").Value
                        End If

                        dbJCCreditBalance = dbJCCreditBalance + dbCurDeamtVal
                        dbJCDebitBalance = dbJCDebitBalance + dbCurCreamtVal
                        dbTotalBalance = dbTotalBalance + dbCurCreamtVal + dbCurDeamtVal
                    End If
                End If

            End If
        End With
        ' The Double totals are assigned as plain text, without the currency format AcceptRoutine
        ' uses when resetting them.
        txtTotalDebits.Text = dbJCCreditBalance
        txtTotalCredits.Text = dbJCDebitBalance

        AdjustTotals = dbJCCreditBalance - dbJCDebitBalance
    End Function

    ''' <summary>
    ''' The picture box's Tag names the control to fill. Controls.Find searches child controls
    ''' recursively, and taking item (0) throws when no control has that name.
    ''' </summary>
    Private Sub picProjLookup_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles picProjLookup.Click
        Dim ctl As PictureBox = CType(sender, PictureBox)

        frmJCProjectLookup.DestinationField = Me.Controls.Find(CStr(ctl.Tag), True)(0)
        frmJCProjectLookup.ShowDialog()
        Me.BringToFront()
        txtJobNo.Select()
    End Sub

    ''' <summary>
    ''' Same pattern for the job lookup, which is limited to the current project; focus then moves
    ''' to the grid.
    ''' </summary>
    Private Sub picJobLookup_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles picJobLookup.Click
        Dim ctl As PictureBox = CType(sender, PictureBox)

        frmJCJobLookup.DestinationField = Me.Controls.Find(CStr(ctl.Tag), True)(0)
        frmJCJobLookup.ShowDialog(txtProjNo.Text)
        Me.BringToFront()
        grdEX1.Select()
    End Sub


End Class
