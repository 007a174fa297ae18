' Closes a job from the job detail form and, when the job's default G/L option is work-in-process,
' can move the WIP account balance into the cost-of-construction account. The click handler checks
' the status and the sold date. It then builds both account numbers from the department, a prefix
' and the job number, and calls WriteJournalEntryForJob twice: first to credit WIP, then to debit
' COC. Each call changes one period balance column of the account, picked by GetActBalnNo, adds
' matching SHDAT and BRDeposits rows, and saves all three tables. The calls share savAmount,
' RecCounter and bWIPJournalEntryMade as class fields.
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class frmJCJobsDetail
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Posts one side of the closing entry to Account. DebCred must be "Credit" or "Debit"; any
    ''' other value leaves the amounts unset and skips the balance and profit updates. The debit
    ''' side posts savAmount, which only a credit call sets, so the debit must follow a credit in
    ''' the same closing.
    ''' </summary>
    Private Sub WriteJournalEntryForJob(ByVal Account As String, ByVal DebCred As String)
        ' Each table is filled only when it is empty, so rows already in memory are kept and the
        ' new rows are added to them.
        If frmMain.CometDataSet.SHDAT.Rows.Count = 0 Then
            modGNTableAdapters.daSHDATAdapter.Fill(frmMain.CometDataSet.SHDAT)
        End If
        If frmMain.CometDataSet.BRDeposits.Rows.Count = 0 Then
            modGNTableAdapters.daBRDepositsAdapter.Fill(frmMain.CometDataSet.BRDeposits)
        End If

        Dim ActBalnNo As String

        Dim ActBalnAmount As Double
        Dim newBRDepositsRow As CometDatabaseDataSet.BRDepositsRow
        Dim dRow As CometDatabaseDataSet.SHDATRow
        Dim SHACTRow As CometDatabaseDataSet.SHACTRow

        Dim RecCounterObj As Nullable(Of Integer) = modGNTableAdapters.daBRDepositsAdapter.GetMaxRecCounter
        ' A Nullable with no value gives an empty string from ToString, so a BRDeposits table with
        ' no rows starts at 0 and the first entry gets 1. A maximum of 57 gives 58.
        If RecCounterObj.ToString <> String.Empty Then
            RecCounter = CInt(modGNTableAdapters.daBRDepositsAdapter.GetMaxRecCounter)
        Else
            RecCounter = 0
        End If

        RecCounter += 1  'Increment by 1

        If frmMain.CometDataSet.SHACT.Rows.Count = 0 Then
            modGNTableAdapters.daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
        End If

        ActBalnAmount = 0
        ActBalnNo = String.Empty
        ' If the account is not in SHACT, the balance stays 0 and savAmount keeps its earlier
        ' value.
        SHACTRow = frmMain.CometDataSet.SHACT.FindByActAcct(Account)
        If SHACTRow IsNot Nothing Then
            ' The credit amount is the account's full balance including period 13. Keeping it in
            ' savAmount lets the following debit call post the same figure.
            ActBalnAmount = modGLUtil.GetGLAcctBalanceWithP13(Account)
            If DebCred = "Credit" Then
                savAmount = ActBalnAmount
            End If
        End If

        ActBalnNo = GetActBalnNo(datpkrClosSoldDate.Value)

        If ActBalnNo <> "NoMatch" Then
            Select Case DebCred
                Case "Debit"
                    ' The debit adds the amount that was credited and the credit subtracts the
                    ' whole balance. For example, with a WIP balance of 1,250.00 and a March sold
                    ' date inside the fiscal year, ActBaln3 falls by 1,250.00 on WIP and rises by
                    ' 1,250.00 on COC.
                    SHACTRow(ActBalnNo) += savAmount
                Case "Credit"
                    SHACTRow(ActBalnNo) -= ActBalnAmount
                Case Else
            End Select
        End If

        dRow = frmMain.CometDataSet.SHDAT.NewSHDATRow
        With dRow
            .DatSor = "JC"
            .DatDate = datpkrClosSoldDate.Value
            ' Project and job are padded to two and five digits, so project 3, job 42 gives
            ' "Job-03-00042". The same text is used for the comment and on the BRDeposits row,
            ' which ties the entries together.
            .DatRefr = "Job-" & Format(txtProjNo.Value, "00") & "-" & Format(txtJobNo.Value, "00000")
            .DatAcct = Account
            Select Case DebCred
                Case "Debit"
                    .DatDbit = savAmount
                    .DatCrdt = 0
                Case "Credit"
                    .DatDbit = 0
                    .DatCrdt = ActBalnAmount
                Case Else
            End Select
            .DatComnt = "Job-" & Format(txtProjNo.Value, "00") & "-" & Format(txtJobNo.Value, "00000")
            .RecCounter = RecCounter
            .PostedFrom = "SetupJobs"
        End With

        Select Case DebCred
            Case "Debit"
                ' The flag tells UpdateYTDProfit whether the amount is a debit (True) or a credit
                ' (False). It is dated with the sold date, like the journal rows.
                modGLUtil.UpdateYTDProfit(Account, savAmount, True, datpkrClosSoldDate.Value)
            Case "Credit"
                modGLUtil.UpdateYTDProfit(Account, ActBalnAmount, False, datpkrClosSoldDate.Value)
            Case Else
        End Select

        ' The row is only added in memory here and is written to the database in the save block
        ' below.
        frmMain.CometDataSet.SHDAT.AddSHDATRow(dRow)

        ' The BRDeposits row copies the SHDAT row field for field and uses the same counter value.
        newBRDepositsRow = frmMain.CometDataSet.BRDeposits.NewBRDepositsRow
        With newBRDepositsRow
            .BRSor = "JC"
            .BRDate = datpkrClosSoldDate.Value
            .BRRefr = "Job-" & Format(txtProjNo.Value, "00") & "-" & Format(txtJobNo.Value, "00000")
            .BRAcct = Account
            Select Case DebCred
                Case "Debit"
                    .BRDbit = savAmount
                    .BRCrdt = 0
                Case "Credit"
                    .BRDbit = 0
                    .BRCrdt = ActBalnAmount
                Case Else
            End Select
            .BRComnt = "Job-" & Format(txtProjNo.Value, "00") & "-" & Format(txtJobNo.Value, "00000")
            .BRRecCounter = RecCounter
            .PostedFrom = "SetupJobs"
        End With

        frmMain.CometDataSet.BRDeposits.AddBRDepositsRow(newBRDepositsRow)

        ' This leaves the counter one past the value just used. The next call recomputes it from
        ' the adapter's maximum.
        RecCounter += 1

        'Write SHACT, SHDAT and BRDeposits data
        Try
            ' Each table is accepted right after its own save. If a later save fails, the earlier
            ' tables stay saved, a message is shown and the entry is not counted as made.
            modGNTableAdapters.daSHACTAdapter.Update(frmMain.CometDataSet.SHACT)
            frmMain.CometDataSet.SHACT.AcceptChanges()
            modGNTableAdapters.daSHDATAdapter.Update(frmMain.CometDataSet.SHDAT)
            frmMain.CometDataSet.SHDAT.AcceptChanges()
            modGNTableAdapters.daBRDepositsAdapter.Update(frmMain.CometDataSet.BRDeposits)
            frmMain.CometDataSet.BRDeposits.AcceptChanges()
        Catch ex As Exception
            MsgBox("Journal Entry failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Journal Entry")
            bWIPJournalEntryMade = False
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Maps a date to the name of an SHACT period balance column. A date inside the fiscal year
    ''' uses its calendar month, so 15 March gives "ActBaln3" whichever month the year starts in. A
    ''' date after year end, up to and including the period-13 cutoff, gives "ActBaln13". Any other
    ''' date gives "NoMatch", and the caller then leaves period balances alone.
    ''' </summary>
    Private Function GetActBalnNo(ByVal DatDate As Date) As String
        'Depends on the current accounting year being used.
        'Determine a 13 period or not.
        If DatDate >= frmMain.g_CmpFYStart And DatDate <= frmMain.g_CmpFYEnd Then
            Dim month As Integer = DateAndTime.Month(DatDate)
            Return "ActBaln" & month.ToString
        ElseIf DatDate > frmMain.g_CmpFYEnd And DatDate <= frmMain.g_CmpPeriod13Cutoff Then
            Return "ActBaln13"
        Else
            Return "NoMatch"
        End If

    End Function

    ''' <summary>
    ''' Only a job whose status combo reads "Open" can be closed. The new status is set on the
    ''' form's combo here and is not saved by this handler.
    ''' </summary>
    Private Sub btnCloseJob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseJob.Click
        If MsgBox("Are you sure you want to close this job?", MsgBoxStyle.YesNo, "Close Job") = MsgBoxResult.Yes Then
            Me.Cursor = Cursors.WaitCursor
            If cboStatus.Text = "Open" Then
                ' Both the picker's value and its text are checked before anything changes, and
                ' the handler stops with the status still open.
                If Not IsDate(datpkrClosSoldDate.Value) Or datpkrClosSoldDate.Text = String.Empty Then
                    MsgBox("You must enter a Sold Date on the Closing Details tab before closing the job.", MsgBoxStyle.Exclamation, "Sold Date")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
                ' The status is set before the WIP questions. Declining the entry, having no
                ' costs, or missing an account all still leave the combo on "Closed".
                cboStatus.Text = "Closed"
                If cboDefaultGL.Text = "Work-in-Process + Job No." Then
                    Dim retVal
                    Me.Cursor = Cursors.Default
                    retVal = MsgBox("Do you want to journal the balance from the WIP account for this job to the COC account automatically?", MsgBoxStyle.YesNo, "Journal Entry")
                    If retVal = MsgBoxResult.Yes Then
                        ' With no job-to-date costs there is nothing to move, so the handler exits
                        ' before any account lookup.
                        If txtJTDCosts.Value = 0 Then
                            MsgBox("This job currently does not have any job costs.  No journal entry will be made.", MsgBoxStyle.Information, "Journal Entry")
                            Me.Cursor = Cursors.Default
                            Exit Sub
                        End If

                        Me.Cursor = Cursors.WaitCursor

                        Dim SHACTRow As CometDatabaseDataSet.SHACTRow
                        Dim WIPAcct As String = String.Empty
                        ' For example, department 5 and job 42 give "005-" & WIPAcctPrefix &
                        ' "-00042". The COC account below follows the same pattern with its own
                        ' prefix.
                        WIPAcct = Format(cboDept.Value, "000") + "-" + WIPAcctPrefix + "-" + Format(txtJobNo.Value, "00000")
                        SHACTRow = frmMain.CometDataSet.SHACT.FindByActAcct(WIPAcct)
                        If SHACTRow IsNot Nothing Then
                            bWIPAcctFound = True
                        Else
                            bWIPAcctFound = False
                        End If

                        Dim COCAcct As String = String.Empty
                        COCAcct = Format(cboDept.Value, "000") + "-" + COCAcctPrefix + "-" + Format(txtJobNo.Value, "00000")
                        SHACTRow = frmMain.CometDataSet.SHACT.FindByActAcct(COCAcct)
                        If SHACTRow IsNot Nothing Then
                            bCOCAcctFound = True
                        Else
                            bCOCAcctFound = False
                        End If

                        If bWIPAcctFound And bCOCAcctFound Then
                            ' Order matters here. The WIP credit records the balance that the COC
                            ' debit then posts, so both sides carry the same amount; a credit that
                            ' fails to save gets no debit.
                            bWIPJournalEntryMade = True
                            WriteJournalEntryForJob(WIPAcct, "Credit")
                            If bWIPJournalEntryMade Then WriteJournalEntryForJob(COCAcct, "Debit")
                        Else
                            MsgBox("Either the WIP Account or COC Account is not found in the Chart of Accounts." + vbNewLine + "Final Journal Entry for the job was not made.", MsgBoxStyle.Critical, "Close Job")
                            Me.Cursor = Cursors.Default
                        End If

                        'Change cboDefaultGL option to C. O. C. + Job No.
                        cboDefaultGL.Text = "Cost of Construction + Job No."

                        ' The default G/L option above is changed whether or not the entry was
                        ' made. The success message appears only if no save inside
                        ' WriteJournalEntryForJob reset the flag.
                        If bWIPJournalEntryMade = True Then
                            MsgBox("Final Journal Entry completed successfully.  The Job is closed." + vbNewLine + "Default G/L option has been set to COC + Job No.", MsgBoxStyle.Information, "Close Job")
                            Me.Cursor = Cursors.Default
                        End If
                    End If
                End If
            Else
                MsgBox("The Status for this job is already set to closed.", MsgBoxStyle.Exclamation, "Status")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            ' Restores the cursor on every path that reaches the end of the confirmed branch.
            Me.Cursor = Cursors.Default
        End If
    End Sub

End Class
