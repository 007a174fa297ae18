' Rebuilds each general-ledger account's thirteen period balances in SHACT from the transaction
' rows in SHDAT. GLRecalculate zeroes every balance in the database with a direct UPDATE, refills
' SHACT, then walks every SHDAT row. For each row it works out the period and adds the debit and
' credit with the sign that the account's group calls for. It also feeds UpdateProfitAccount for
' accounts inside the profit-and-loss range. The adapter then writes SHACT back, and bSaveFailed
' records whether that worked. In unattended mode the whole pass runs from Load while the form is
' hidden and the form closes itself; otherwise the user starts it from the Recalculate button.
Imports System.Data.OleDb
Public Class frmGLRecalc
    ''' <summary>
    ''' Must be set before the form loads, because Load reads it. When True, Load runs the
    ''' recalculation with the form hidden, and the form closes itself when done, so no button is
    ''' ever used.
    ''' </summary>
    Public UnattendedMode As Boolean
    Private strMessage As String
    Private strSQL As String
    ''' <summary>
    ''' True when the last run could not save SHACT. Shared, so the year-end can still read it
    ''' after the unattended form has closed itself.
    ''' </summary>
    Public Shared bSaveFailed As Boolean
    ''' <summary>
    ''' Opened only for the zeroing UPDATE and closed again in its Finally; all other reads and
    ''' writes go through the shared table adapters.
    ''' </summary>
    Private objConnection As OleDbConnection
    Private objCommand As OleDbCommand
    ''' <summary>
    ''' Period and AccountGroup hold the current transaction's period and its account's group, so
    ''' both can be handed to UpdateProfitAccount after the account row's edit has ended.
    ''' </summary>
    Private Period As Long
    Private AccountGroup As Integer
    ''' <summary>
    ''' bFirstTime and profacctRow cache the profit account's row: it is looked up once per form
    ''' instance, on the first profit-and-loss transaction, and reused for every later one.
    ''' </summary>
    Private bFirstTime As Boolean = True
    Private profacctRow As CometDatabaseDataSet.SHACTRow

    ''' <summary>
    ''' SHDAT is filled before anything else because GLRecalculate takes both its row count and its
    ''' loop from it; Close stays hidden until a run has been started.
    ''' </summary>
    Private Sub frmGLRecalc_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'We will use our own connection and command objects since we will be sorting by account in SHDAT
        'and updating SHACT.
        modGNTableAdapters.daSHDATAdapter.Fill(frmMain.CometDataSet.SHDAT)


        btnClose.Visible = False
        Me.Cursor = Cursors.Default
        ' Unattended runs start at once with the form hidden; DoEvents lets the hide take effect
        ' before the long loop begins.
        If UnattendedMode = True Then
            Me.Visible = False
            Application.DoEvents()
            GLRecalculate()
        End If
    End Sub
    ''' <summary>
    ''' Recomputes the balances from scratch rather than adjusting them, so each period balance
    ''' comes only from the SHDAT rows that pass the date filter.
    ''' </summary>
    Private Sub GLRecalculate()
        Dim RecCnt As Long
        RecCnt = frmMain.CometDataSet.SHDAT.Rows.Count
        ' Cleared at the start of each run so that a failure from an earlier run is not reported
        ' again.
        bSaveFailed = False
        recalcProgress.Value = 0
        ' The bar advances once per SHDAT row, including rows skipped by the date filter or for
        ' unknown accounts, so it reaches Maximum exactly when the loop ends.
        recalcProgress.Maximum = RecCnt
        recalcProgress.Visible = True
        If UnattendedMode = True Then
            Application.DoEvents()
        End If

        'initialize all balances to zero
        strSQL = "UPDATE SHACT Set ActBaln1=0, ActBaln2=0, ActBaln3=0, ActBaln4=0," & _
                 "ActBaln5=0, ActBaln6=0, ActBaln7=0, ActBaln8=0, ActBaln9=0,ActBaln10=0, " & _
                 "ActBaln11=0, ActBaln12=0, ActBaln13=0"
        ' Zeroing runs as SQL on a separate connection. If it throws, the Finally still closes the
        ' connection, and the exception leaves GLRecalculate before any in-memory balance is
        ' touched.
        objConnection = New OleDbConnection(frmMain.g_CompanyConnection)
        objConnection.Open()

        objCommand = New OleDbCommand(strSQL, objConnection)
        Try
            objCommand.ExecuteNonQuery()
        Finally
            'dispose of the command object
            objCommand = Nothing
            objConnection.Close()
            objConnection = Nothing
        End Try
        ' Must come after the UPDATE so the in-memory rows start from the zeroed balances; adding
        ' onto previously loaded balances would count every transaction a second time.
        modGNTableAdapters.daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
        Dim rowSHDAT As CometDatabaseDataSet.SHDATRow
        Dim rowSHACT As CometDatabaseDataSet.SHACTRow
        With frmMain.CometDataSet.SHDAT
            For Each rowSHDAT In .Rows
                recalcProgress.Value = recalcProgress.Value + 1
                ' Both bounds are inclusive, as in posting: a transaction dated exactly on the
                ' fiscal-year start or on the period-13 cutoff is counted.
                If rowSHDAT.DatDate >= frmMain.g_CmpFYStart And rowSHDAT.DatDate <= frmMain.g_CmpPeriod13Cutoff Then
                    ' DateDiff with "m" counts calendar-month boundaries between the fiscal-year
                    ' start and the transaction, so the start month itself is period 1. For
                    ' example, a transaction two month boundaries after the start gives 2 + 1 =
                    ' period 3. Anything 12 or more boundaries later, up to the cutoff, lands in
                    ' period 13.
                    Period = IIf(DateDiff("m", frmMain.g_CmpFYStart, rowSHDAT.DatDate) + 1 > 12, 13, DateDiff("m", frmMain.g_CmpFYStart, rowSHDAT.DatDate) + 1)
                    'This code fixes the problem in Version 8 where we ended up with negative periods
                    If Period < 0 Then
                        Period = Period * -1
                    End If
                    ' Transactions whose account is not in SHACT are skipped entirely, including
                    ' the profit-account update.
                    rowSHACT = frmMain.CometDataSet.SHACT.FindByActAcct(rowSHDAT.DatAcct)
                    If Not rowSHACT Is Nothing Then
                        With rowSHACT
                            .BeginEdit()
                            AccountGroup = .ActGroup
                            ' Groups 0 and 4 accumulate debit minus credit, and groups 1 to 3
                            ' accumulate credit minus debit, so each balance is positive on its
                            ' normal side. For example, a debit of 100 with a credit of 30 adds 70
                            ' to an expense account but subtracts 70 from a revenue account. A
                            ' group outside 0 to 4 leaves the row unchanged.
                            Select Case .ActGroup 'assets and expenses normally get debits
                                Case 0, 4
                                    ' Period is between 1 and 13 here: the date filter keeps
                                    ' DateDiff at zero or more and the IIf caps the result at 13,
                                    ' so exactly one Case matches.
                                    Select Case Period
                                        Case 1
                                            .ActBaln1 = .ActBaln1 + rowSHDAT.DatDbit
                                            .ActBaln1 = .ActBaln1 - rowSHDAT.DatCrdt
                                        Case 2
                                            .ActBaln2 = .ActBaln2 + rowSHDAT.DatDbit
                                            .ActBaln2 = .ActBaln2 - rowSHDAT.DatCrdt
                                        Case 3
                                            .ActBaln3 = .ActBaln3 + rowSHDAT.DatDbit
                                            .ActBaln3 = .ActBaln3 - rowSHDAT.DatCrdt
                                        Case 4
                                            .ActBaln4 = .ActBaln4 + rowSHDAT.DatDbit
                                            .ActBaln4 = .ActBaln4 - rowSHDAT.DatCrdt
                                        Case 5
                                            .ActBaln5 = .ActBaln5 + rowSHDAT.DatDbit
                                            .ActBaln5 = .ActBaln5 - rowSHDAT.DatCrdt
                                        Case 6
                                            .ActBaln6 = .ActBaln6 + rowSHDAT.DatDbit
                                            .ActBaln6 = .ActBaln6 - rowSHDAT.DatCrdt
                                        Case 7
                                            .ActBaln7 = .ActBaln7 + rowSHDAT.DatDbit
                                            .ActBaln7 = .ActBaln7 - rowSHDAT.DatCrdt
                                        Case 8
                                            .ActBaln8 = .ActBaln8 + rowSHDAT.DatDbit
                                            .ActBaln8 = .ActBaln8 - rowSHDAT.DatCrdt
                                        Case 9
                                            .ActBaln9 = .ActBaln9 + rowSHDAT.DatDbit
                                            .ActBaln9 = .ActBaln9 - rowSHDAT.DatCrdt
                                        Case 10
                                            .ActBaln10 = .ActBaln10 + rowSHDAT.DatDbit
                                            .ActBaln10 = .ActBaln10 - rowSHDAT.DatCrdt
                                        Case 11
                                            .ActBaln11 = .ActBaln11 + rowSHDAT.DatDbit
                                            .ActBaln11 = .ActBaln11 - rowSHDAT.DatCrdt
                                        Case 12
                                            .ActBaln12 = .ActBaln12 + rowSHDAT.DatDbit
                                            .ActBaln12 = .ActBaln12 - rowSHDAT.DatCrdt
                                        Case 13
                                            .ActBaln13 = .ActBaln13 + rowSHDAT.DatDbit
                                            .ActBaln13 = .ActBaln13 - rowSHDAT.DatCrdt
                                    End Select
                                Case 1, 2, 3 'liability, revenue and equity get credits and they have credit balances
                                    Select Case Period
                                        Case 1
                                            .ActBaln1 = .ActBaln1 - rowSHDAT.DatDbit
                                            .ActBaln1 = .ActBaln1 + rowSHDAT.DatCrdt
                                        Case 2
                                            .ActBaln2 = .ActBaln2 - rowSHDAT.DatDbit
                                            .ActBaln2 = .ActBaln2 + rowSHDAT.DatCrdt
                                        Case 3
                                            .ActBaln3 = .ActBaln3 - rowSHDAT.DatDbit
                                            .ActBaln3 = .ActBaln3 + rowSHDAT.DatCrdt
                                        Case 4
                                            .ActBaln4 = .ActBaln4 - rowSHDAT.DatDbit
                                            .ActBaln4 = .ActBaln4 + rowSHDAT.DatCrdt
                                        Case 5
                                            .ActBaln5 = .ActBaln5 - rowSHDAT.DatDbit
                                            .ActBaln5 = .ActBaln5 + rowSHDAT.DatCrdt
                                        Case 6
                                            .ActBaln6 = .ActBaln6 - rowSHDAT.DatDbit
                                            .ActBaln6 = .ActBaln6 + rowSHDAT.DatCrdt
                                        Case 7
                                            .ActBaln7 = .ActBaln7 - rowSHDAT.DatDbit
                                            .ActBaln7 = .ActBaln7 + rowSHDAT.DatCrdt
                                        Case 8
                                            .ActBaln8 = .ActBaln8 - rowSHDAT.DatDbit
                                            .ActBaln8 = .ActBaln8 + rowSHDAT.DatCrdt
                                        Case 9
                                            .ActBaln9 = .ActBaln9 - rowSHDAT.DatDbit
                                            .ActBaln9 = .ActBaln9 + rowSHDAT.DatCrdt
                                        Case 10
                                            .ActBaln10 = .ActBaln10 - rowSHDAT.DatDbit
                                            .ActBaln10 = .ActBaln10 + rowSHDAT.DatCrdt
                                        Case 11
                                            .ActBaln11 = .ActBaln11 - rowSHDAT.DatDbit
                                            .ActBaln11 = .ActBaln11 + rowSHDAT.DatCrdt
                                        Case 12
                                            .ActBaln12 = .ActBaln12 - rowSHDAT.DatDbit
                                            .ActBaln12 = .ActBaln12 + rowSHDAT.DatCrdt
                                        Case 13
                                            .ActBaln13 = .ActBaln13 - rowSHDAT.DatDbit
                                            .ActBaln13 = .ActBaln13 + rowSHDAT.DatCrdt
                                    End Select
                            End Select
                            .EndEdit()
                        End With
                        'here we need to take care of the profit and loss account account
                        'If the transaction occurs between the profit and loss start and end
                        'we need to update the profit and loss account
                        'this is used in period 13!
                        If rowSHDAT.DatAcct >= frmMain.g_CmpPL And rowSHDAT.DatAcct <= frmMain.g_CmpPLL Then
                            ' Passes the group captured before EndEdit together with the same
                            ' period. The account range test is inclusive at both ends, and only
                            ' groups 3 and 4 move the profit row.
                            UpdateProfitAccount(rowSHDAT.DatDbit, rowSHDAT.DatCrdt, AccountGroup, Period)
                        End If
                    End If
                End If
                ' Lets the hidden form process pending window messages after every row, so a long
                ' run does not stall the message loop.
                If UnattendedMode = True Then
                    Application.DoEvents()
                End If
            Next
        End With
        Try
            ' Update writes the changed rows back, and AcceptChanges then marks them unchanged. On
            ' failure the changes stay pending in the dataset, the error box is shown even in
            ' unattended mode, and bSaveFailed is left True.
            modGNTableAdapters.daSHACTAdapter.Update(frmMain.CometDataSet.SHACT)
            frmMain.CometDataSet.SHACT.AcceptChanges()
        Catch ex As Exception
            MsgBox("Update of SHACT ended with error: " & ex.Message, MsgBoxStyle.Critical, "SHACT Update")
            bSaveFailed = True
        End Try
        ' Closes in unattended mode whether or not the save worked, so callers learn the outcome
        ' only from bSaveFailed.
        If UnattendedMode = True Then
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Accumulates one transaction into the profit account's balance for the same period. Groups 3
    ''' and 4 both add credit minus debit; for example, an expense (group 4) debit of 100 lowers
    ''' that period's profit balance by 100 while the expense account itself rises by 100. Any other
    ''' group, or a missing profit account, changes nothing. Month values outside 1 to 13 match no
    ''' Case.
    ''' </summary>
    Private Sub UpdateProfitAccount(ByVal Debit As Decimal, ByVal Credit As Decimal, _
                                    ByVal Group As Integer, ByVal Month As Long)
        ' The lookup happens only once. If the profit account is missing, the row stays Nothing
        ' and no later call retries, because bFirstTime is already False.
        If bFirstTime = True Then
            profacctRow = frmMain.CometDataSet.SHACT.FindByActAcct(frmMain.g_CmpProfitAcc)
            bFirstTime = False
        End If
        If Not profacctRow Is Nothing Then
            With profacctRow
                .BeginEdit()
                'This will cause problems since a debit/credit in the GL is a credit/debit in
                'the profit account when closing the year.  And a credit for a liability account
                'is a debit in the profits account
                Select Case Group
                    Case 3
                        Select Case Month
                            Case 1
                                .ActBaln1 = .ActBaln1 - Debit
                                .ActBaln1 = .ActBaln1 + Credit
                            Case 2
                                .ActBaln2 = .ActBaln2 - Debit
                                .ActBaln2 = .ActBaln2 + Credit
                            Case 3
                                .ActBaln3 = .ActBaln3 - Debit
                                .ActBaln3 = .ActBaln3 + Credit
                            Case 4
                                .ActBaln4 = .ActBaln4 - Debit
                                .ActBaln4 = .ActBaln4 + Credit
                            Case 5
                                .ActBaln5 = .ActBaln5 - Debit
                                .ActBaln5 = .ActBaln5 + Credit
                            Case 6
                                .ActBaln6 = .ActBaln6 - Debit
                                .ActBaln6 = .ActBaln6 + Credit
                            Case 7
                                .ActBaln7 = .ActBaln7 - Debit
                                .ActBaln7 = .ActBaln7 + Credit
                            Case 8
                                .ActBaln8 = .ActBaln8 - Debit
                                .ActBaln8 = .ActBaln8 + Credit
                            Case 9
                                .ActBaln9 = .ActBaln9 - Debit
                                .ActBaln9 = .ActBaln9 + Credit
                            Case 10
                                .ActBaln10 = .ActBaln10 - Debit
                                .ActBaln10 = .ActBaln10 + Credit
                            Case 11
                                .ActBaln11 = .ActBaln11 - Debit
                                .ActBaln11 = .ActBaln11 + Credit
                            Case 12
                                .ActBaln12 = .ActBaln12 - Debit
                                .ActBaln12 = .ActBaln12 + Credit
                            Case 13
                                .ActBaln13 = .ActBaln13 - Debit
                                .ActBaln13 = .ActBaln13 + Credit
                        End Select
                    Case 4
                        Select Case Month
                            Case 1
                                .ActBaln1 = .ActBaln1 - Debit
                                .ActBaln1 = .ActBaln1 + Credit
                            Case 2
                                .ActBaln2 = .ActBaln2 - Debit
                                .ActBaln2 = .ActBaln2 + Credit
                            Case 3
                                .ActBaln3 = .ActBaln3 - Debit
                                .ActBaln3 = .ActBaln3 + Credit
                            Case 4
                                .ActBaln4 = .ActBaln4 - Debit
                                .ActBaln4 = .ActBaln4 + Credit
                            Case 5
                                .ActBaln5 = .ActBaln5 - Debit
                                .ActBaln5 = .ActBaln5 + Credit
                            Case 6
                                .ActBaln6 = .ActBaln6 - Debit
                                .ActBaln6 = .ActBaln6 + Credit
                            Case 7
                                .ActBaln7 = .ActBaln7 - Debit
                                .ActBaln7 = .ActBaln7 + Credit
                            Case 8
                                .ActBaln8 = .ActBaln8 - Debit
                                .ActBaln8 = .ActBaln8 + Credit
                            Case 9
                                .ActBaln9 = .ActBaln9 - Debit
                                .ActBaln9 = .ActBaln9 + Credit
                            Case 10
                                .ActBaln10 = .ActBaln10 - Debit
                                .ActBaln10 = .ActBaln10 + Credit
                            Case 11
                                .ActBaln11 = .ActBaln11 - Debit
                                .ActBaln11 = .ActBaln11 + Credit
                            Case 12
                                .ActBaln12 = .ActBaln12 - Debit
                                .ActBaln12 = .ActBaln12 + Credit
                            Case 13
                                .ActBaln13 = .ActBaln13 - Debit
                                .ActBaln13 = .ActBaln13 + Credit
                        End Select
                End Select
                .EndEdit()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Only a Yes answer runs the recalculation, but the button is hidden either way, so each
    ''' opening of the form allows at most one run and then offers only Close. The success message
    ''' is held back when the save failed, since the failure was already reported.
    ''' </summary>
    Private Sub btnRecalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecalculate.Click
        Me.Cursor = Cursors.WaitCursor
        If MessageBox.Show("Are you sure?", "Recalculate", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            GLRecalculate()
            If Not bSaveFailed Then
                MsgBox("Financials Successfully Updated", MsgBoxStyle.Information, "Recalculate Financials")
            End If
        End If
        btnRecalculate.Visible = False
        Me.Cursor = Cursors.Default
        btnClose.Visible = True
    End Sub

    ''' <summary>
    ''' Setting DialogResult closes the form when it was shown with ShowDialog, and OK is what the
    ''' caller gets back.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Cursor = Cursors.Default
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
