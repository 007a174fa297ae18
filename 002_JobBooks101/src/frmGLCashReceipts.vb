' Lets a user enter cash receipts in a grid for one chosen source code, keep them as unposted
' temporary journal rows, and later post them to the ledger, deposits and job cost tables. Each
' grid row is stored as two GLCRTEMP rows: a debit to the checking account with DatSqNo equal to
' the row's SeqNum, and a credit to the offset account at SeqNum + 1. Picking a source loads that
' user's unposted pairs back into the grid. Accepting validates every grid row, writes the pairs,
' then clears the grid and reopens the source picker. Posting accepts first, can show the journal
' report and wait for it to close, and then moves each unposted row into SHDAT, BRDeposits,
' account balances and project job totals before deleting it from GLCRTEMP.
Imports Janus.Windows.GridEX

Public Class frmGLCashReceipts

    ''' <summary>
    ''' Last date entered, used as the default for rows with no valid date; 01/01/0001 means nothing
    ''' has been remembered yet, and AcceptRoutine and posting reset it to that value.
    ''' </summary>
    Private tmpDate As Date = "01/01/0001"
    ''' <summary>
    ''' Last non-empty checking account entered or picked, copied into rows whose checking account
    ''' cell is empty.
    ''' </summary>
    Private tmpCheckingAccount As String
    ''' <summary>
    ''' Row that was just added with its Selector cell checked; btnDelete_Click counts and deletes
    ''' it along with the checked rows, then clears it.
    ''' </summary>
    Dim AddedRowSelected As GridEXRow = Nothing

#Region "Standard Form Code"

    ''' <summary>
    ''' Disposes the form as soon as it closes, so a later use of the form starts with fresh
    ''' controls and state.
    ''' </summary>
    Private Sub frmGLCashReceipts_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Runs before closing when the grid has more than one row and some values: Yes accepts, and a
    ''' failed validation cancels the close so the user can fix the row; No removes the stored pairs
    ''' behind the loaded rows.
    ''' </summary>
    Private Sub frmGLCashReceipts_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim dr As CometDatabaseDataSet.GLCRTEMPRow

        If grdEX1.RowCount > 1 AndAlso HasGridExValues(grdEX1) Then
            If MsgBox("Do you want to accept current entries?", MsgBoxStyle.YesNo, "Accept Entries Confirmation") = MsgBoxResult.Yes Then
                If AcceptEntries() = False Then
                    e.Cancel = True
                    Exit Sub
                End If
            Else
                'Delete all unaccepted entries
                Dim found As Boolean = False
                ' Only rows loaded from GLCRTEMP have a SeqNum; both halves of the pair are
                ' deleted, the debit at SeqNum and the credit at SeqNum + 1.
                For Each row As GridEXRow In grdEX1.GetRows
                    If row.Cells("SeqNum").Text <> String.Empty Then
                        found = True
                        Dim SeqNum1, SeqNum2 As String
                        SeqNum1 = CStr(row.Cells("SeqNum").Value)
                        SeqNum2 = CStr(row.Cells("SeqNum").Value + 1)

                        dr = frmMain.CometDataSet.GLCRTEMP.FindByDatSqNo(SeqNum1)
                        If dr IsNot Nothing Then
                            dr.Delete()
                        End If

                        dr = frmMain.CometDataSet.GLCRTEMP.FindByDatSqNo(SeqNum2)
                        If dr IsNot Nothing Then
                            dr.Delete()
                        End If
                    End If
                Next

                ' Saves only when at least one stored row was marked deleted, so closing with only
                ' unsaved new rows touches no data.
                If found Then
                    daGLCRTEMPAdapter.Update(frmMain.CometDataSet.GLCRTEMP)
                    frmMain.CometDataSet.GLCRTEMP.AcceptChanges()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens maximized with the grid hidden; the grid is shown only once a source is picked in
    ''' cboSource_SelectedIndexChanged.
    ''' </summary>
    Private Sub frmGLCashReceipts_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        Me.WindowState = FormWindowState.Maximized
        gfn_EnterTab(Me)

        cboSource.Text = ""

        grdEX1.Visible = False
        cboSource.Select()

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Keeps the grid filling the form, minus fixed margins for the border and the controls above
    ''' it.
    ''' </summary>
    Private Sub frmGLCashReceipts_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        grdEX1.Width = Me.Width - 30
        grdEX1.Height = Me.Height - 130
    End Sub

    ''' <summary>
    ''' Loads this user's unposted GLCRTEMP rows for the picked source into the grid, folding each
    ''' debit/credit pair back into one grid row.
    ''' </summary>
    Private Sub cboSource_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSource.SelectedIndexChanged
        ' After an accept the selection is cleared with SelectedIndex = -1; VB treats a Nothing
        ' value as equal to "", so the handler stops here and loads nothing.
        If cboSource.SelectedValue = "" Then Exit Sub

        ' For source "BI" the first account column holds a receivable account rather than a
        ' checking account, so only its caption changes.
        If cboSource.SelectedValue = "BI" Then
            grdEX1.CurrentRow.Cells.Item("CheckingAccount").Column.Caption = "Acct Receivable"
        End If

        Dim dr As CometDatabaseDataSet.GLCRTEMPRow
        Dim filter As String
        ' The shared DataSet table is filled from the database only the first time; later calls
        ' filter the rows already in memory.
        If frmMain.CometDataSet.GLCRTEMP.Rows.Count = 0 Then
            daGLCRTEMPAdapter.Fill(frmMain.CometDataSet.GLCRTEMP)
        End If

        ' Only rows not yet posted, of the chosen source and entered by the logged-in operator are
        ' shown; sorting by DatSqNo keeps each debit directly before its credit.
        filter = "DatPost=False AND DatSor='" + cboSource.SelectedValue + "' AND DatOptrID='" + frmMain.g_UserIDLoggedIn + "'"
        Dim drArray() As CometDatabaseDataSet.GLCRTEMPRow = DirectCast(frmMain.CometDataSet.GLCRTEMP.Select(filter, "DatSqNo ASC"), CometDatabaseDataSet.GLCRTEMPRow())

        Dim ctr As Integer = 0
        Dim entryrow As GridEXRow = Nothing


        ' ctr alternates 0,1,0,1: at 0 a grid row is created from the debit record, and at 1 the
        ' following credit record fills that row's Account. With DatSqNo 10 and 11, row 10 gives
        ' the checking account, amount, date and reference, and row 11 gives Account.
        For Each dr In drArray
            If ctr = 0 Then
                entryrow = grdEX1.AddItem
                With entryrow
                    .BeginEdit()
                    .Cells.Item("CheckingAccount").Value = dr.DatAcct
                    .Cells.Item("Amount").Value = dr.DatDbit
                    .Cells.Item("Date").Value = dr.DatDate
                    If Not dr.IsDatComntNull Then .Cells.Item("Comments").Value = dr.DatComnt

                    If Not dr.IsDatRefrNull Then
                        ' DatRefr is stored as "project-job" by AcceptRoutine, so part 0 is the
                        ' project number and part 1 the job number.
                        Dim s_array() As String = Split(dr.DatRefr, "-")
                        .Cells.Item("ProjNum").Value = s_array(0)
                        .Cells.Item("JobNum").Value = s_array(1)
                    End If
                    .Cells.Item("Source").Value = dr.DatSor
                    ' SeqNum marks the grid row as already stored; AcceptRoutine updates such rows
                    ' rather than inserting new pairs, and deletes use SeqNum and SeqNum + 1.
                    .Cells.Item("SeqNum").Value = dr.DatSqNo.ToString
                    .EndEdit()
                End With
            Else
                With entryrow
                    .BeginEdit()
                    .Cells.Item("Account").Value = dr.DatAcct
                    .EndEdit()
                End With
            End If

            If ctr = 0 Then
                ctr = 1
            Else
                ctr = 0
            End If
        Next

        If cboSource.SelectedValue <> "" Then
            ' Once a source is chosen it is locked, so every row entered in this session carries
            ' the same DatSor until the grid is accepted.
            cboSource.Enabled = False
            grdEX1.Visible = True
            grdEX1.Enabled = True
            grdEX1.Select()

            btnAccept.Enabled = True
            btnDelete.Enabled = True

            ' Puts the cursor in the first row and column 1, ready for typing.
            grdEX1.Row = 0
            grdEX1.Col = 1
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

#End Region

#Region "Cash Receipts GridEX Events and Functions"

    'Purpose: Keep track of old Date and Checkingaccount values for flexibility in data entry
    Private Sub grdEX1_CellUpdated(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles grdEX1.CellUpdated
        ' Records edits as they are committed, so grdEX1_CurrentCellChanging can fill the same
        ' date or checking account into the next row.
        If Not e.Column Is Nothing Then
            Select Case e.Column.Key
                Case "Date"
                    tmpDate = grdEX1.CurrentRow.Cells("Date").Value
                Case "CheckingAccount"
                    ' An empty checking account does not overwrite the remembered one.
                    If Not grdEX1.CurrentRow.Cells("CheckingAccount").Value = String.Empty Then
                        tmpCheckingAccount = grdEX1.CurrentRow.Cells("CheckingAccount").Value
                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The lookup button in a cell opens the lookup that matches the column; F5 in grdEX1_KeyDown
    ''' makes the same choices.
    ''' </summary>
    Private Sub grdEX1_ColumnButtonClick(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles grdEX1.ColumnButtonClick
        Select Case e.Column.Key
            Case "CheckingAccount"
                ' Source "BI" picks its first account from the general chart of accounts; every
                ' other source picks from the checking account list.
                Select Case cboSource.SelectedValue
                    Case "BI"
                        ShowAccounts("CheckingAccount")
                    Case Else
                        ShowChkAccounts("CheckingAccount")
                End Select
            Case "Account"
                ShowAccounts("Account")
            Case "ProjNum"
                ShowProjects()
            Case "JobNum"
                ShowJobs()
        End Select
    End Sub

    ''' <summary>
    ''' Fills defaults as the current cell changes, for the column reported by the event.
    ''' </summary>
    Private Sub grdEX1_CurrentCellChanging(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.CurrentCellChangingEventArgs) Handles grdEX1.CurrentCellChanging
        If Not e.Column Is Nothing Then
            Select Case e.Column.Key
                Case "CheckingAccount"
                    ' An empty checking account takes the remembered one; a filled one is
                    ' remembered only when nothing is remembered yet.
                    If grdEX1.GetValue("CheckingAccount") = String.Empty Then
                        grdEX1.SetValue("CheckingAccount", tmpCheckingAccount)
                    Else
                        If tmpCheckingAccount = String.Empty Then
                            tmpCheckingAccount = grdEX1.CurrentRow.Cells("CheckingAccount").Value
                        End If
                    End If
                Case "Date"
                    If Not grdEX1.CurrentRow Is Nothing Then
                        ' A date that is not valid becomes today when no date has been remembered
                        ' yet (tmpDate still 01/01/0001), and otherwise the last remembered date.
                        If Not IsDate(grdEX1.CurrentRow.Cells("Date").Value) Then
                            If DateDiff(DateInterval.Day, tmpDate, #1/1/0001#) = 0 Then
                                grdEX1.SetValue("Date", Today.Date)
                                tmpDate = grdEX1.CurrentRow.Cells("Date").Value
                            Else
                                grdEX1.SetValue("Date", tmpDate)
                            End If
                        Else
                            tmpDate = grdEX1.CurrentRow.Cells("Date").Value
                        End If
                    End If
                Case "Account"
                    ' The default offset account is only tried when the job number is numeric,
                    ' because GetDefaultAccount pads it into an account number; an empty result
                    ' leaves the cell unchanged.
                    If IsNumeric(grdEX1.GetValue("JobNum")) Then
                        Dim v As String = GetDefaultAccount()
                        If v <> String.Empty Then
                            grdEX1.SetValue("Account", GetDefaultAccount())
                        End If
                    End If
            End Select
        End If
    End Sub

    Private Sub grdEX1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdEX1.KeyDown
        ' Any key in the grid locks the source picker, since typing starts rows for the current
        ' source.
        cboSource.Enabled = False

        Select Case e.KeyCode
            Case Keys.F5
                Select Case grdEX1.CurrentColumn.Key
                    Case "CheckingAccount"
                        Select Case cboSource.SelectedValue
                            Case "BI"
                                ShowAccounts("CheckingAccount")
                            Case Else
                                ShowChkAccounts("CheckingAccount")
                        End Select
                    Case "Account"
                        ShowAccounts("Account")
                    Case "ProjNum"
                        ShowProjects()
                    Case "JobNum"
                        ShowJobs()
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Opens the checking account lookup; on OK the chosen account goes into the given column and
    ''' becomes the remembered checking account, and the lookup form is disposed whether or not OK
    ''' was pressed.
    ''' </summary>
    Private Sub ShowChkAccounts(ByVal DestinationField As String)
        cboSource.Enabled = False
        frmGNChkAcctLookup.DestinationField = Nothing
        frmGNChkAcctLookup.ReturnValue = "GLAcct"

        If frmGNChkAcctLookup.ShowDialog = Windows.Forms.DialogResult.OK Then
            grdEX1.SetValue(DestinationField, frmGNChkAcctLookup.SelectedAccount)
            tmpCheckingAccount = frmGNChkAcctLookup.SelectedAccount
        End If

        frmGNChkAcctLookup.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the chart of accounts lookup, restricted to an account group chosen from the
    ''' destination column and the source. For example, "LD" on Account passes "Liab_and_Inc", "BI"
    ''' on CheckingAccount passes "Asset", and any pair not listed passes an empty group.
    ''' </summary>
    Private Sub ShowAccounts(ByVal DestinationField As String)
        cboSource.Enabled = False
        Dim AcctGroup As String = ""

        If DestinationField = "Account" Then
            Select Case cboSource.SelectedValue
                Case "AR"
                    AcctGroup = "Asset"
                Case "LD"
                    AcctGroup = "Liab_and_Inc"
                Case "EM"
                    AcctGroup = "Liability"
                Case "BI"
                    AcctGroup = "Income"
                Case "MI"
                    AcctGroup = "Income"
            End Select
        ElseIf DestinationField = "CheckingAccount" Then
            Select Case cboSource.SelectedValue
                Case "BI"
                    AcctGroup = "Asset"
            End Select
        End If

        frmGLAcctLookup.DestinationField = Nothing
        If frmGLAcctLookup.ShowDialog(AcctGroup) = Windows.Forms.DialogResult.OK Then
            grdEX1.SetValue(DestinationField, frmGLAcctLookup.SelectedAccount)

            ' For "BI" the pick is also remembered as the checking account, although it may have
            ' been chosen for either column.
            Select Case cboSource.SelectedValue
                Case "BI"
                    tmpCheckingAccount = frmGLAcctLookup.SelectedAccount
            End Select

        End If
    End Sub

    ''' <summary>
    ''' Opens the project lookup and, on OK, writes the chosen project into ProjNum.
    ''' </summary>
    Private Sub ShowProjects()
        cboSource.Enabled = False
        frmJCProjectLookup.DestinationField = Nothing
        If frmJCProjectLookup.ShowDialog = Windows.Forms.DialogResult.OK Then
            grdEX1.SetValue("ProjNum", frmJCProjectLookup.SelectedProject)
        End If
    End Sub

    ''' <summary>
    ''' Opens the job lookup for the current row's project; with no project the user is warned and
    ''' no lookup opens, because jobs are listed for one project.
    ''' </summary>
    Private Sub ShowJobs()
        If grdEX1.GetValue("ProjNum") = String.Empty Then
            MsgBox("A valid project must be selected first", MsgBoxStyle.Exclamation, "Job Lookup Validation")
            Exit Sub
        End If

        Dim ProjNum As String = grdEX1.GetValue("ProjNum")

        cboSource.Enabled = False
        frmJCJobLookup.DestinationField = Nothing
        If frmJCJobLookup.ShowDialog(ProjNum) = Windows.Forms.DialogResult.OK Then
            grdEX1.SetValue("JobNum", frmJCJobLookup.SelectedJob)
        End If
    End Sub

    ''' <summary>
    ''' Builds the default offset account for sources "LD" and "EM" from a company account template,
    ''' then returns it only if it exists in the chart of accounts; any other source or a disabled
    ''' template gives "".
    ''' </summary>
    Private Function GetDefaultAccount() As String
        Dim dr As CometDatabaseDataSet.SHACTRow

        Dim JobNum, DefAcct As String
        DefAcct = ""

        JobNum = grdEX1.GetValue("JobNum").ToString
        ' The job number is left-padded to five digits, and the template's "-00000" suffix is
        ' replaced with it. For example, job 42 becomes "00042", so a template of "4100-00000"
        ' gives "4100-00042".
        JobNum = JobNum.PadLeft(5, "0")

        Select Case cboSource.SelectedValue
            Case "LD"
                ' The company setting is read only when a value is present, and the template is
                ' used only when its flag is True.
                If GetDBValue(frmMain.g_CmpDataRow, "cmpLoanAccY") <> "" Then
                    If frmMain.g_CmpDataRow.CmpLoanAccY = True Then
                        DefAcct = Replace(GetDBValue(frmMain.g_CmpDataRow, "CmpLoanAcc"), "-00000", "-" & JobNum)
                    End If
                End If
            Case "EM"
                If GetDBValue(frmMain.g_CmpDataRow, "cmpEarnAccY") <> "" Then
                    If frmMain.g_CmpDataRow.CmpEarnAccY = True Then
                        DefAcct = Replace(GetDBValue(frmMain.g_CmpDataRow, "CmpEarnAcc"), "-00000", "-" & JobNum)
                    End If
                End If
        End Select

        If DefAcct = "" Then
            'No account to check. Return "" so that no action is taken
            Return ""
        Else
            'Load Chart of accounts from datatable
            If frmMain.CometDataSet.SHACT.Rows.Count = 0 Then
                ' The chart of accounts is loaded into the shared DataSet only if it is still
                ' empty.
                daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
            End If

            'Validate Account number
            dr = frmMain.CometDataSet.SHACT.FindByActAcct(DefAcct)
            If dr Is Nothing Then
                Return ""
            Else
                Return DefAcct
            End If
        End If
    End Function

    ''' <summary>
    ''' Validates a cell before the grid accepts its new value; setting e.Cancel keeps the bad value
    ''' from being committed, and an empty value is let through here and caught later by
    ''' AcceptEntries.
    ''' </summary>
    Private Sub grdEX1_UpdatingCell(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.UpdatingCellEventArgs) Handles grdEX1.UpdatingCell
        Select Case e.Column.Key
            Case "CheckingAccount"
                ' The typed value is normalized with FormatAccountNumber before both the lookup
                ' and the write, so the validation and the stored cell see the same formatted
                ' text.
                e.Value = FormatAccountNumber(e.Value.ToString)

                'Validation: Checking Account
                'Load Chart of accounts from datatable
                If frmMain.CometDataSet.SHACT.Rows.Count = 0 Then
                    daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
                End If
                If frmMain.CometDataSet.APCHK.Rows.Count = 0 Then
                    daAPCHKAdapter.Fill(frmMain.CometDataSet.APCHK)
                End If

                Dim ChkAcct As String
                ChkAcct = e.Value.ToString
                If ChkAcct <> "" Then
                    Dim drActs() As System.Data.DataRow
                    ' For "BI" the first account must exist in the chart of accounts (ActAcct);
                    ' for other sources it must be a checking account's ChkGLNo in APCHK.
                    If cboSource.SelectedValue = "BI" Then
                        drActs = frmMain.CometDataSet.SHACT.Select("ActAcct='" & ChkAcct.ToString & "'")
                    Else
                        drActs = frmMain.CometDataSet.APCHK.Select("ChkGLNo='" & ChkAcct.ToString & "'")
                    End If

                    'Validate Account number
                    If drActs.Length = 0 Then
                        MsgBox("This is not a valid account.  Please re-enter the account number or use the account lookup option.", MsgBoxStyle.Exclamation, "Account Validation Error")
                        e.Cancel = True
                        Exit Sub
                    End If
                End If
            Case "Account"
                ' The offset account must exist in the chart of accounts whatever the source.
                e.Value = FormatAccountNumber(e.Value.ToString)

                'Validation: Account
                Dim dr As CometDatabaseDataSet.SHACTRow

                'Load Chart of accounts from datatable
                If frmMain.CometDataSet.SHACT.Rows.Count = 0 Then
                    daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
                End If

                Dim drAccount As String = e.Value.ToString
                If drAccount <> "" Then
                    dr = frmMain.CometDataSet.SHACT.FindByActAcct(drAccount)

                    If dr Is Nothing Then
                        MsgBox("This is not a valid account.  Please re-enter the account number or use the account lookup option.", MsgBoxStyle.Exclamation, "Account Validation Error")
                        e.Cancel = True
                        Exit Sub
                    End If
                End If
            Case "ProjNum"
                ' Project tables are loaded into the shared DataSet only on first use.
                If frmMain.CometDataSet.JCPRJ.Rows.Count = 0 Then
                    daJCPRJAdapter.Fill(frmMain.CometDataSet.JCPRJ)
                End If

                Dim drProj As CometDatabaseDataSet.JCPRJRow
                Dim drProjNum As String = e.Value.ToString
                If drProjNum <> "" Then
                    drProj = frmMain.CometDataSet.JCPRJ.FindByPrjNo(drProjNum)

                    If drProj Is Nothing Then
                        MsgBox("This is not a valid project number.  Please re-enter the project number or use the lookup option.", MsgBoxStyle.Exclamation, "Project Validation Error")
                        e.Cancel = True
                        Exit Sub
                    End If
                End If
            Case "JobNum"
                'Validation: Job Number
                If frmMain.CometDataSet.JCDES.Rows.Count = 0 Then
                    daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
                End If

                Dim drProjNum, drJobNum As String
                Dim drJob() As CometDatabaseDataSet.JCDESRow
                ' A job is valid only together with the current row's project, so the JCDES match
                ' uses both DesPrNo and DesJbNo.
                drProjNum = grdEX1.CurrentRow.Cells("ProjNum").Value
                drJobNum = e.Value.ToString
                If drJobNum <> "" Then
                    drJob = frmMain.CometDataSet.JCDES.Select("DesPrNo='" & drProjNum & "' AND DesJbNo='" & drJobNum & "'")

                    If drJob.Length = 0 Then
                        MsgBox("This is not a valid Job number.  Please re-enter the Job number or use the lookup option.", MsgBoxStyle.Exclamation, "Job Validation Error")
                        e.Cancel = True
                        Exit Sub
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Accept button and the "+" key both run the same validation and save; their result is not
    ''' needed because a failed validation has already shown its message.
    ''' </summary>
    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        AcceptEntries()
    End Sub

    Private Sub grdEX1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles grdEX1.KeyPress
        If e.KeyChar = "+" Then
            AcceptEntries()
        End If
    End Sub

    ''' <summary>
    ''' Returns False at the first invalid cell and saves nothing; returns True only after every
    ''' grid row passes and AcceptRoutine has written the pairs.
    ''' </summary>
    Private Function AcceptEntries() As Boolean
        ' The current row is moved to the last row before any cell is read.
        If grdEX1.Row <> (grdEX1.RowCount - 1) Then grdEX1.Row = (grdEX1.RowCount - 1)

        ' Checks run in a fixed order for each row: checking account, date, project, job, amount,
        ' account. The first failure focuses that cell and reports a 1-based row number (Position
        ' 0 is "Row 1").
        For Each row As GridEXRow In grdEX1.GetRows
            If row.Cells("CheckingAccount").Text.ToString = String.Empty Then
                MsgBox("Row " & (row.Position + 1).ToString & " does not meet validation: Invalid Checking Account.", MsgBoxStyle.Exclamation, "Validation")
                grdEX1.Row = row.Position
                grdEX1.Col = grdEX1.CurrentRow.Cells("CheckingAccount").Column.Index
                Return False
            End If

            If Not IsDate(row.Cells("Date").Value) Then
                MsgBox("Row " & (row.Position + 1).ToString & " does not meet validation: Invalid Date.", MsgBoxStyle.Exclamation, "Validation")
                grdEX1.Row = row.Position
                grdEX1.Col = grdEX1.CurrentRow.Cells("Date").Column.Index
                Return False
            End If

            If row.Cells("ProjNum").Text.ToString = String.Empty Then
                MsgBox("Row " & (row.Position + 1).ToString & " does not meet validation: Invalid Project Number.", MsgBoxStyle.Exclamation, "Validation")
                grdEX1.Row = row.Position
                grdEX1.Col = grdEX1.CurrentRow.Cells("ProjNum").Column.Index
                Return False
            End If

            If row.Cells("JobNum").Text.ToString = String.Empty Then
                MsgBox("Row " & (row.Position + 1).ToString & " does not meet validation: Invalid Job Number.", MsgBoxStyle.Exclamation, "Validation")
                grdEX1.Row = row.Position
                grdEX1.Col = grdEX1.CurrentRow.Cells("JobNum").Column.Index
                Return False
            End If

            If Not IsNumeric(row.Cells("Amount").Value) Then
                MsgBox("Row " & (row.Position + 1).ToString & " does not meet validation: Invalid Amount.", MsgBoxStyle.Exclamation, "Validation")
                grdEX1.Row = row.Position
                grdEX1.Col = grdEX1.CurrentRow.Cells("Amount").Column.Index
                Return False
            End If

            If row.Cells("Account").Text.ToString = String.Empty Then
                MsgBox("Row " & (row.Position + 1).ToString & " does not meet validation: Invalid Account Number.", MsgBoxStyle.Exclamation, "Validation")
                grdEX1.Row = row.Position
                grdEX1.Col = grdEX1.CurrentRow.Cells("Account").Column.Index
                Return False
            End If

        Next row

        AcceptRoutine()

        Return True
    End Function

    ''' <summary>
    ''' Writes every grid row to GLCRTEMP as a debit/credit pair, saves, reloads the table and
    ''' resets the form for a new source.
    ''' </summary>
    Private Sub AcceptRoutine()
        Dim drReceipt1, drReceipt2 As CometDatabaseDataSet.GLCRTEMPRow

        For Each row As GridEXRow In grdEX1.GetRows
            ' A row without SeqNum has never been stored, so two new records are added: first the
            ' debit to the checking account, then the credit to the offset account, both for the
            ' row's amount.
            If row.Cells("SeqNum").Text = String.Empty Then
                'Create Debit row
                drReceipt1 = frmMain.CometDataSet.GLCRTEMP.NewGLCRTEMPRow()
                With drReceipt1
                    .DatAcct = row.Cells("CheckingAccount").Value
                    If row.Cells("Comments").Text <> String.Empty Then .DatComnt = row.Cells("Comments").Value
                    .DatDate = row.Cells("Date").Value
                    .DatDbit = row.Cells("Amount").Value
                    ' Debit and credit rows carry 0 in the opposite column, which is what posting
                    ' later relies on when it adds DatCrdt to job totals.
                    .DatCrdt = 0
                    .DatDist = 0
                    .DatOptrID = frmMain.g_UserIDLoggedIn
                    .DatPost = False
                    ' The reference joins project and job with "-", the format split again on load
                    ' and at posting.
                    .DatRefr = row.Cells("ProjNum").Value.ToString & "-" & row.Cells("JobNum").Value.ToString
                    .DatSor = cboSource.SelectedValue
                End With
                frmMain.CometDataSet.GLCRTEMP.AddGLCRTEMPRow(drReceipt1)

                'Create Credit row
                drReceipt1 = frmMain.CometDataSet.GLCRTEMP.NewGLCRTEMPRow()
                With drReceipt1
                    .DatAcct = row.Cells("Account").Value
                    If row.Cells("Comments").Text <> String.Empty Then .DatComnt = row.Cells("Comments").Value
                    .DatDate = row.Cells("Date").Value
                    .DatDbit = 0
                    .DatCrdt = row.Cells("Amount").Value
                    .DatDist = 0
                    .DatOptrID = frmMain.g_UserIDLoggedIn
                    .DatPost = False
                    .DatRefr = row.Cells("ProjNum").Value.ToString & "-" & row.Cells("JobNum").Value.ToString
                    .DatSor = cboSource.SelectedValue
                End With
                frmMain.CometDataSet.GLCRTEMP.AddGLCRTEMPRow(drReceipt1)
            Else
                ' A stored row updates its existing pair in place: the debit found at SeqNum and
                ' the credit at SeqNum + 1; if either is missing, that half is skipped.
                drReceipt1 = frmMain.CometDataSet.GLCRTEMP.FindByDatSqNo(row.Cells("SeqNum").Value)
                If drReceipt1 IsNot Nothing Then
                    With drReceipt1
                        .DatAcct = row.Cells("CheckingAccount").Value
                        If row.Cells("Comments").Text <> String.Empty Then .DatComnt = row.Cells("Comments").Value
                        .DatDate = row.Cells("Date").Value
                        .DatDbit = row.Cells("Amount").Value
                        .DatCrdt = 0
                        .DatDist = 0
                        .DatOptrID = frmMain.g_UserIDLoggedIn
                        .DatPost = False
                        .DatRefr = row.Cells("ProjNum").Value.ToString & "-" & row.Cells("JobNum").Value.ToString
                        .DatSor = cboSource.SelectedValue
                    End With
                End If
                drReceipt2 = frmMain.CometDataSet.GLCRTEMP.FindByDatSqNo(row.Cells("SeqNum").Value + 1)
                If drReceipt2 IsNot Nothing Then
                    With drReceipt2
                        .DatAcct = row.Cells("Account").Value
                        If row.Cells("Comments").Text <> String.Empty Then .DatComnt = row.Cells("Comments").Value
                        .DatDate = row.Cells("Date").Value
                        .DatDbit = 0
                        .DatCrdt = row.Cells("Amount").Value
                        .DatDist = 0
                        .DatOptrID = frmMain.g_UserIDLoggedIn
                        .DatPost = False
                        .DatRefr = row.Cells("ProjNum").Value.ToString & "-" & row.Cells("JobNum").Value.ToString
                        .DatSor = cboSource.SelectedValue
                    End With
                End If
            End If
        Next row

        'Update database file
        Try
            ' A failed save shows the message but does not stop the reload and reset below, so the
            ' grid is cleared either way.
            daGLCRTEMPAdapter.Update(frmMain.CometDataSet.GLCRTEMP)
            frmMain.CometDataSet.GLCRTEMP.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Transaction Exception")
        End Try
        ' Reloading from the database brings in the key values assigned to the new rows, which the
        ' next source selection shows as SeqNum.
        daGLCRTEMPAdapter.Fill(frmMain.CometDataSet.GLCRTEMP)

        grdEX1.ClearItems()
        grdEX1.Enabled = False

        ' Remembered defaults are cleared and the source picker is reopened empty, so the next
        ' batch starts fresh.
        tmpDate = "01/01/0001"
        tmpCheckingAccount = ""

        cboSource.Enabled = True
        cboSource.SelectedIndex = -1

        btnAccept.Enabled = False
        btnDelete.Enabled = False
        cboSource.Select()
    End Sub

    ''' <summary>
    ''' Sets the report record filter: operator "ADMN3" gets no filter and sees every operator's
    ''' entries, and anyone else sees only rows whose DatOptrID is their own user ID.
    ''' </summary>
    Private Sub SetupReportSQL()
        If frmMain.g_UserIDLoggedIn.Equals("ADMN3", StringComparison.CurrentCultureIgnoreCase) Then
            frmMain.g_ReportSQL = String.Empty
        Else
            'SetValue SQL Command for Reports
            frmMain.g_ReportSQL = "{GLCRTEMP.DatOptrID}='" & frmMain.g_UserIDLoggedIn & "'"
        End If
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Pending grid rows are accepted first so the printed journal includes them; the report
        ' opens even if that validation fails.
        If grdEX1.RowCount > 1 Then AcceptEntries()

        Me.Cursor = Cursors.WaitCursor
        SetupReportSQL()

        'Set report parameters and call report
        frmMain.g_ReportName = "GLCRJournal.rpt"
        frmMain.g_ReportPath = Application.StartupPath & "\Reports\"
        frmGNReportView.Text = "Cash Receipts Report"

        SetDefaultOutputOption()
        ShowGLReport("frmGLCashReceipts", False)

        cboSource.Enabled = True
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Accepts pending rows, can show the journal, then on confirmation posts unposted GLCRTEMP
    ''' rows to the ledger, deposits and job totals.
    ''' </summary>
    Private Sub btnPost_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPost.Click

        ' Answering No, or failing validation, stops the post entirely so unaccepted grid rows are
        ' never skipped silently.
        If grdEX1.RowCount > 1 Then
            If MsgBox("Do you want to accept current entries?", MsgBoxStyle.YesNo, "Accept Entries Confirmation") = MsgBoxResult.Yes Then
                If AcceptEntries() = False Then
                    Exit Sub
                End If
            Else
                Exit Sub
            End If
        End If

        ' Refreshes GLCRTEMP so posting works from what the database now holds.
        daGLCRTEMPAdapter.Fill(frmMain.CometDataSet.GLCRTEMP)

        ' The journal is shown before posting only when the company flag g_CmpAPJnl is True.
        If frmMain.g_CmpAPJnl = True Then
            Me.Cursor = Cursors.WaitCursor
            SetupReportSQL()

            'Set report parameters and call report
            frmMain.g_ReportName = "GLCRJournal.rpt"
            frmMain.g_ReportPath = Application.StartupPath & "\Reports\"
            frmGNReportView.Text = "Cash Receipts Report"

            ShowGLReport("frmGLCashReceipts", False)
            Me.Cursor = Cursors.Default
        End If

        'Wait for report to close
        Dim isOpen As Boolean = True
        ' Polls open forms and pumps messages with DoEvents until no report view form is open, so
        ' the post question appears only after the report is closed; with no report open the loop
        ' ends after one pass.
        While isOpen
            isOpen = False
            For Each Frm As Form In Application.OpenForms
                If Frm.Name = frmGNReportView.Name Then
                    isOpen = True
                End If
            Next Frm
            Application.DoEvents()
        End While

        'Determine if Post routine runs
        If MsgBox("Do you want to post unposted entries?", MsgBoxStyle.YesNo, "Post Entries Confirmation") = MsgBoxResult.Yes Then
            Dim ctrRecsAffected, ctrRecsNotPosted As Integer
            Dim results As String
            Dim ActBalnNo As String
            Dim ActBalnAmount As Double
            Dim ActBalnAmount2 As Double

            ctrRecsAffected = 0
            ctrRecsNotPosted = 0
            Dim NonFYSources As New ArrayList

            'Get items to post and loop through table
            Dim items2 As CometDatabaseDataSet.GLCRTEMPRow()
            ' "ADMN3" posts every operator's unposted rows; other users post only their own.
            If frmMain.g_UserIDLoggedIn.Equals("ADMN3", StringComparison.CurrentCultureIgnoreCase) Then
                'Get every item unposted
                items2 = frmMain.CometDataSet.GLCRTEMP.Select("DatPost=False")
            Else
                'Select only items created by logged in user
                items2 = frmMain.CometDataSet.GLCRTEMP.Select("DatPost=False AND DatOptrID='" & frmMain.g_UserIDLoggedIn & "'")
            End If

            'Get Deposit Rec counter value (max+1)
            Dim DepositReceiptCtr As Integer
            Dim DepositReceiptCtr2 As Integer?
            ' The nullable result is empty when BRDeposits has no counter yet; counting then
            ' starts at 0 + 1 = 1, and otherwise at the highest counter + 1.
            DepositReceiptCtr2 = daBRDepositsAdapter.GetMaxRecCounter()
            If DepositReceiptCtr2.ToString <> String.Empty Then
                DepositReceiptCtr = daBRDepositsAdapter.GetMaxRecCounter()
            Else
                DepositReceiptCtr = 0
            End If
            DepositReceiptCtr = DepositReceiptCtr + 1

            'Do post transaction
            For Each dr As CometDatabaseDataSet.GLCRTEMPRow In items2
                'Loading General Ledger Actbaln and SHDAT files
                If frmMain.CometDataSet.SHACT.Rows.Count = 0 Then
                    daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
                End If

                Dim drAct As CometDatabaseDataSet.SHACTRow = frmMain.CometDataSet.SHACT.FindByActAcct(dr.DatAcct)

                If drAct IsNot Nothing Then
                    ActBalnAmount = 0
                    ActBalnAmount2 = 0
                    ActBalnNo = ""

                    ' The balance change depends on the account's ActGroup: for groups 0 and 4 a
                    ' debit adds and a credit subtracts, and for groups 1, 2 and 3 the signs are
                    ' reversed. For example, a debit of 100 on a group 0 account gives +100, and a
                    ' credit of 100 on a group 2 account gives +100.
                    If Not dr.IsDatCrdtNull Then
                        Select Case drAct.ActGroup
                            Case 0, 4
                                ActBalnAmount -= dr.DatCrdt
                            Case 1, 2, 3
                                ActBalnAmount += dr.DatCrdt
                        End Select
                    End If

                    If Not dr.IsDatDbitNull Then
                        Select Case drAct.ActGroup
                            Case 0, 4
                                ActBalnAmount += dr.DatDbit
                            Case 1, 2, 3
                                ActBalnAmount -= dr.DatDbit
                        End Select
                    End If

                    'Which ActBaln file will be affected?
                    ActBalnNo = GetActBalnNo(dr.DatDate)
                    If ActBalnNo <> "NoMatch" Then
                        drAct(ActBalnNo) += ActBalnAmount

                        'Update YTD Profit Row
                        If Not dr.IsDatCrdtNull Then
                            UpdateYTDProfit(dr.DatAcct, dr.DatCrdt, False, dr.DatDate)
                        End If
                        If Not dr.IsDatDbitNull Then
                            UpdateYTDProfit(dr.DatAcct, dr.DatDbit, True, dr.DatDate)
                        End If
                    Else
                        ctrRecsNotPosted += 1

                        'Append to ArrayList if NonFY source is no yet added.
                        If NonFYSources.Contains(dr.DatSor) = False Then
                            NonFYSources.Add(dr.DatSor)
                        End If

                        Continue For
                    End If
                Else
                    ' When the account is not in the chart of accounts, only a message is shown,
                    ' and the row still goes on to the SHDAT, deposit and job steps below.
                    MsgBox("Error: Account '" & dr.DatAcct & "' Not Found.", MsgBoxStyle.Critical, "Validation Error")
                End If

                Dim drSHDAT As CometDatabaseDataSet.SHDATRow = frmMain.CometDataSet.SHDAT.NewSHDATRow

                With drSHDAT
                    .DatSor = dr.DatSor
                    .DatDate = dr.DatDate
                    If Not dr.IsDatRefrNull Then .DatRefr = dr.DatRefr
                    .DatAcct = dr.DatAcct
                    If Not dr.IsDatDbitNull Then .DatDbit = dr.DatDbit
                    If Not dr.IsDatCrdtNull Then .DatCrdt = dr.DatCrdt
                    If Not dr.IsDatComntNull Then .DatComnt = dr.DatComnt
                    ' Each posted row takes its own counter value, which is the same in SHDAT and
                    ' BRDeposits so the two records can be matched.
                    .RecCounter = DepositReceiptCtr
                    .PostedFrom = "CashReceipts"
                End With

                frmMain.CometDataSet.SHDAT.AddSHDATRow(drSHDAT)

                'Populate BRDeposits table
                Dim drDeposit As CometDatabaseDataSet.BRDepositsRow = frmMain.CometDataSet.BRDeposits.NewBRDepositsRow
                With drDeposit
                    .BRSor = dr.DatSor
                    .BRDate = dr.DatDate
                    If Not dr.IsDatRefrNull Then .BRRefr = dr.DatRefr
                    .BRAcct = dr.DatAcct
                    If Not dr.IsDatDbitNull Then .BRDbit = dr.DatDbit
                    If Not dr.IsDatCrdtNull Then .BRCrdt = dr.DatCrdt
                    If Not dr.IsDatComntNull Then .BRComnt = dr.DatComnt
                    .BRRecCounter = DepositReceiptCtr
                    .PostedFrom = "CashReceipts"
                End With
                frmMain.CometDataSet.BRDeposits.AddBRDepositsRow(drDeposit)

                'Update JCProject File
                Dim s_array() As String = Split(dr.DatRefr, "-")
                Dim drProjNo As String = s_array(0)
                Dim drJbNo As String = s_array(1)
                Dim drJCPRJ As CometDatabaseDataSet.JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(drProjNo, drJbNo)

                If drJCPRJ IsNot Nothing Then
                    ' The credit amount is added to a different job total for each source,
                    ' starting from the amount itself when the total is null. Debit rows carry
                    ' DatCrdt = 0 from AcceptRoutine, so only the credit half changes the totals.
                    Select Case dr.DatSor
                        Case "AR"
                            If drJCPRJ.IsDesRecdNull Then
                                drJCPRJ.DesRecd = dr.DatCrdt
                            Else
                                drJCPRJ.DesRecd += dr.DatCrdt
                            End If
                        Case "LD"
                            If drJCPRJ.IsDesDrwsNull Then
                                drJCPRJ.DesDrws = dr.DatCrdt
                            Else
                                drJCPRJ.DesDrws += dr.DatCrdt
                            End If
                        Case "EM"
                            If drJCPRJ.IsDesEMNull Then
                                drJCPRJ.DesEM = dr.DatCrdt
                            Else
                                drJCPRJ.DesEM += dr.DatCrdt
                            End If
                        Case "BI"
                            If drJCPRJ.IsDesBillNull Then
                                drJCPRJ.DesBill = dr.DatCrdt
                            Else
                                drJCPRJ.DesBill += dr.DatCrdt
                            End If
                    End Select
                End If

                'Increment ctr
                DepositReceiptCtr = DepositReceiptCtr + 1

                'Delete GLCRTEMP items
                dr.Delete()

                ctrRecsAffected = ctrRecsAffected + 1
            Next dr

            'Update Database
            Try
                ' All five tables are saved in this order, and AcceptChanges runs only after every
                ' save succeeds; an exception skips the remaining saves and leaves the remaining
                ' changes pending in the DataSet.
                daGLCRTEMPAdapter.Update(frmMain.CometDataSet.GLCRTEMP)
                daSHACTAdapter.Update(frmMain.CometDataSet.SHACT)
                daSHDATAdapter.Update(frmMain.CometDataSet.SHDAT)
                daBRDepositsAdapter.Update(frmMain.CometDataSet.BRDeposits)
                daJCDESAdapter.Update(frmMain.CometDataSet.JCDES)

                frmMain.CometDataSet.GLCRTEMP.AcceptChanges()
                frmMain.CometDataSet.SHACT.AcceptChanges()
                frmMain.CometDataSet.SHDAT.AcceptChanges()
                frmMain.CometDataSet.BRDeposits.AcceptChanges()
                frmMain.CometDataSet.JCDES.AcceptChanges()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Transaction Exception")
            End Try

            btnAccept.Enabled = False
            btnDelete.Enabled = False

            tmpDate = "01/01/0001"
            tmpCheckingAccount = ""

            'Display results
            results = String.Format("{0} record(s) posted successfully.", ctrRecsAffected.ToString)
            ' The result message adds the count of rows held because their date was out of the
            ' fiscal year.
            If ctrRecsNotPosted > 0 Then
                NonFYSources.Sort()
                results &= vbCrLf
                results &= vbCrLf & String.Format("{0} record(s) held because Date is out of Fiscal Year.", ctrRecsNotPosted.ToString)
            End If
            MsgBox(results, MsgBoxStyle.Information, "Post Results")
        End If
    End Sub

    ''' <summary>
    ''' Maps a date to the balance column it updates. Within the fiscal year it gives "ActBaln" plus
    ''' the calendar month, so 15 March gives "ActBaln3"; after the year end up to the period 13
    ''' cutoff it gives "ActBaln13"; any other date gives "NoMatch", which posting treats as held.
    ''' </summary>
    Private Function GetActBalnNo(ByVal DatDate As Date) As String

        'Determine which ActBaln amount is going to be affected in the GLActBaln file
        If DatDate >= frmMain.g_CmpFYStart And DatDate <= frmMain.g_CmpFYEnd Then
            Return "ActBaln" & Month(DatDate).ToString
        ElseIf DatDate > frmMain.g_CmpFYEnd And DatDate <= frmMain.g_CmpPeriod13Cutoff Then
            Return "ActBaln13"
        Else
            Return "NoMatch"
        End If

    End Function

    ''' <summary>
    ''' Deletes the checked grid rows plus the row remembered in AddedRowSelected, after confirming
    ''' the count with the user.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete.Click

        Me.Cursor = Cursors.WaitCursor
        Dim recCount As Integer = 0

        'Make sure that there are records to delete
        Dim rows() As GridEXRow = grdEX1.GetCheckedRows
        recCount = rows.Length
        ' A newly added row with its Selector checked is not among the checked rows returned by
        ' the grid, so it is counted separately.
        If Not AddedRowSelected Is Nothing Then recCount = recCount + 1

        If recCount = 0 Then
            MessageBox.Show("No records selected.", "Delete Entries", MessageBoxButtons.OK)
        Else
            'Confirmation 
            Dim msg As String
            msg = String.Format("You are about to delete {0} cash receipt records(s)." & vbCrLf & "Are you sure you want to continue?", recCount)

            If MessageBox.Show(msg, "Delete Entries", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                'Determine if rows need to be either deduct recCount by 1 or 2 (Debit and Credit rows)
                For Each row As GridEXRow In rows
                    ' A row never stored is only removed from the grid; a stored row also marks
                    ' its debit (SeqNum) and credit (SeqNum + 1) records deleted.
                    If row.Cells("SeqNum").Text = String.Empty Then
                        row.Delete()
                    Else
                        Dim SeqNum1, SeqNum2 As String
                        SeqNum1 = CStr(row.Cells("SeqNum").Value)
                        SeqNum2 = CStr(row.Cells("SeqNum").Value + 1)

                        Dim dr As CometDatabaseDataSet.GLCRTEMPRow

                        dr = frmMain.CometDataSet.GLCRTEMP.FindByDatSqNo(SeqNum1)
                        If dr IsNot Nothing Then
                            dr.Delete()
                        End If

                        dr = frmMain.CometDataSet.GLCRTEMP.FindByDatSqNo(SeqNum2)
                        If dr IsNot Nothing Then
                            dr.Delete()
                        End If

                        row.Delete()
                    End If
                Next row

                If Not AddedRowSelected Is Nothing Then
                    grdEX1.CurrentRow.Delete()
                End If

                ' The deletions are saved at once only when the grid is down to one row; otherwise
                ' they stay pending in the DataSet until the next adapter Update, such as the one
                ' in AcceptRoutine.
                If grdEX1.RowCount = 1 Then
                    'Immediate Delete
                    daGLCRTEMPAdapter.Update(frmMain.CometDataSet.GLCRTEMP)
                    frmMain.CometDataSet.GLCRTEMP.AcceptChanges()
                    daGLCRTEMPAdapter.Fill(frmMain.CometDataSet.GLCRTEMP)
                End If
            End If
        End If

        'Reset AddedRowSelected
        If Not AddedRowSelected Is Nothing Then
            AddedRowSelected = Nothing
        End If
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub grdEX1_RecordAdded(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.RecordAdded
        ' Remembers a new row whose Selector was checked while it was being added, for
        ' btnDelete_Click.
        If grdEX1.GetValue("Selector") = True Then AddedRowSelected = grdEX1.CurrentRow
    End Sub

    Private Sub grdEX1_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdEX1.CurrentCellChanged
        ' Selects the text of the cell just entered, so typing replaces its old value.
        grdEX1.SelectCurrentCellText()
    End Sub

#End Region

End Class
