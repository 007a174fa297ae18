' Runs a general ledger balance inquiry: the user types an account number or picks one with a
' lookup dialog, and a grid bound to SHDAT is filtered to that account for the chosen period.
' GetTransactions formats the number and looks it up in SHACT, storing the row in AcctRow. It then
' applies the grid filter, fills SHDAT for the period and calls SetBalances, which reads AcctRow
' and the grid's debit and credit totals. Changing the period refills SHDAT and recomputes both
' balances. Printing puts a selection formula and a report name into frmMain fields before showing
' the report.
Imports Janus.Windows.GridEX
Imports Janus.Windows.GridEX.EditControls

Public Class frmGLAcctBalInquiry
    Dim bFormValid As Boolean = True
    ''' <summary>
    ''' Set by GetTransactions to the account's SHACT row, or Nothing when the number is not found;
    ''' SetBalances leaves the balance boxes untouched while it is Nothing.
    ''' </summary>
    Dim AcctRow As CometDatabaseDataSet.SHACTRow

    Private Sub frmGLAcctBalInquiry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        Me.WindowState = FormWindowState.Maximized

        gfn_EnterTab(Me) 'Setup the Enter key to act as a Tab key
        ErrorProvider1.Clear()
        ' DatePart gives the month as a number, so the comparison with "01" is a numeric test for
        ' month 1. Only a fiscal year that starts in another month rebuilds the period list in
        ' fiscal order and adds the two extra entries; otherwise the combo keeps the items it
        ' already has.
        If DatePart(DateInterval.Month, frmMain.g_CmpFYStart) <> "01" Then
            SetupPeriodCombo()
            ' The second argument is the item value that FillTransactionsForPeriod and
            ' SetupReportSQL switch on. After "All" and twelve months, these two land at indexes
            ' 13 and 14, which SetBalances reads by position.
            cboPeriod.Items.Add("Fiscal Year", 13)
            cboPeriod.Items.Add("Period 13", 14)
        End If
        cboPeriod.Text = "All"
        ' The grid is bound before any account is chosen because the filters built later refer to
        ' its root table's DatAcct column.
        grdEX1.SetDataBinding(frmMain.CometDataSet, "SHDAT")
        ' Loads the accounts so txtAccount_LostFocus can check a number against the in-memory
        ' table.
        daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
        txtAccount.SelectAll()
        txtAccount.Focus()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub frmGLAcctBalInquiry_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Keeps the grid just under the account box and stretches it with the form.
        grdEX1.Top = txtAccount.Bottom + 13
        grdEX1.Height = Me.Height - 155
        grdEX1.Width = Me.Width - 32
    End Sub 'frmGLAcctBalInquiry_Resize

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The Close button disposes the form directly; FormClosed disposes it again if the form is
        ' closed another way.
        Me.DialogResult() = DialogResult.OK
        Me.Dispose()
    End Sub

    Private Sub SetupPeriodCombo()
        cboPeriod.Items.Clear()
        cboPeriod.Items.Add("All", 0)
        Dim monthsofyear() As String = {"January", "February", "March", "April", "May", _
                                        "June", "July", "August", "September", "October", "November", "December"}
        Dim monthsnum() As Integer = {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12}
        Dim iCtr As Byte
        Dim FYStart As Byte
        Dim FYEnd As Byte

        ' Counters run one above the fiscal start month, so the first counter maps to the start
        ' month through the "- 2" branch below. For example, a July start gives 8, and 8 - 2 = 6
        ' selects "July".
        FYStart = Month(frmMain.g_CmpFYStart) + 1
        ' The period 13 cutoff month decides where the loop stops. A December cutoff stops at 13
        ' (December). For any other month, 11 is added, so a June cutoff gives 17.
        If Month(frmMain.g_CmpPeriod13Cutoff) = 12 Then
            FYEnd = 13
        Else
            FYEnd = Month(frmMain.g_CmpPeriod13Cutoff) + 11
        End If

        ' Every counter is mapped back to a calendar month. Counter 13 is December, 14 (mod 13 =
        ' 1) is January, and counters above 13 use (mod 13) - 1, so 15 is February and 17 is
        ' April. The item value is the calendar month number, while the item's position follows
        ' fiscal order.
        For iCtr = FYStart To FYEnd
            If iCtr Mod 13 = 0 Then
                cboPeriod.Items.Add(monthsofyear(11), monthsnum(11))
            ElseIf (iCtr Mod 13) - 2 < 0 Or iCtr > 13 Then
                cboPeriod.Items.Add(monthsofyear((iCtr Mod 13) - 1), monthsnum((iCtr Mod 13) - 1))
            Else
                cboPeriod.Items.Add(monthsofyear((iCtr Mod 13) - 2), monthsnum((iCtr Mod 13) - 2))
            End If
        Next

    End Sub

    Private Sub frmGLAcctBalInquiry_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        '==================================================================================
        '   Unload this form
        '_________________________
        Me.Dispose()
        '==================================================================================================
    End Sub

#Region "Account Control Events"

    Private Sub txtAccount_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAccount.GotFocus
        'Select the contents of the control...
        txtAccount.SelectAll()
    End Sub

    Private Sub txtAccount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAccount.KeyDown
        'Call the Account Lookup Form & set the Destination Control...
        If e.KeyCode = Keys.F5 Then
            ' The lookup dialog writes the chosen account into the control that raised F5.
            frmGLAcctLookup.DestinationField = sender
            frmGLAcctLookup.ShowDialog("Postable")
            GetTransactions()
            ' Value 0 is "All". If this changes the selection, cboPeriod_SelectedItemChanged
            ' refills SHDAT and recomputes the balances for the new account.
            cboPeriod.SelectedValue = 0
            cboPeriod.Focus()
        End If
    End Sub

    Private Sub picAcctLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picAcctLookup.Click
        Dim Img As PictureBox = CType(sender, System.Windows.Forms.PictureBox)
        ' The picture's Tag holds the name of the control that receives the lookup result. The
        ' search is recursive, and the first match found is used.
        frmGLAcctLookup.DestinationField = Me.Controls.Find(Img.Tag, True)(0)
        frmGLAcctLookup.ShowDialog("Postable")
        GetTransactions()
        cboPeriod.SelectedValue = 0
        cboPeriod.Focus()
    End Sub

    Private Sub txtAccount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAccount.KeyPress
        'make sure the only allowable keys are digits or control chars
        Dim KAscii As Integer = Asc(e.KeyChar)
        ' Digits and control characters such as Backspace fall through the empty cases. Any other
        ' key is swallowed, so typing cannot add letters or dashes.
        Select Case True
            Case Char.IsDigit(e.KeyChar)
            Case Char.IsControl(e.KeyChar)
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub txtAccount_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAccount.LostFocus
        Dim temprow As CometDatabaseDataSet.SHACTRow
        '==============================================================================
        '   Format and Validate the Account Number
        '   ____________________________
        Me.Cursor = Cursors.WaitCursor
        If txtAccount.Text <> "" Then
            ' The number is reformatted before the lookup so it matches the key format held in
            ' SHACT.
            txtAccount.Text = FormatAccountNumber(txtAccount.Text.ToString)
            temprow = frmMain.CometDataSet.SHACT.FindByActAcct(txtAccount.Text)
            If temprow Is Nothing Then
                ErrorProvider1.SetError(picAcctLookup, "Invalid Account")
                bFormValid = False
            End If
        End If
        ' Runs even for an empty box; GetTransactions then does nothing because the text length is
        ' 0.
        GetTransactions()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub GetTransactions()
        Dim myexpression As Janus.Windows.GridEX.GridEXFilterCondition
        Dim mycolumn As Janus.Windows.GridEX.GridEXColumn
        ' A short, digits-only entry is padded into the 3-3-5 layout. For example, 10100001
        ' becomes 000-101-00001. A 13-character entry is taken as already formatted.
        If Len(txtAccount.Text) < 13 And txtAccount.Text <> "" Then
            Dim temp As String
            temp = Format(CDbl(txtAccount.Text), "000-000-00000")
            txtAccount.Text = temp
        End If
        If Len(txtAccount.Text) = 13 Then
            ' SHACT is refilled from the database before the lookup, so the balances come from
            ' current stored values.
            daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
            AcctRow = frmMain.CometDataSet.SHACT.FindByActAcct(txtAccount.Text)
            If Not AcctRow Is Nothing Then
                ErrorProvider1.Clear()
                ' Existing filters are cleared so only the account condition applies.
                grdEX1.RemoveFilters()
                mycolumn = grdEX1.RootTable.Columns("DatAcct")
                myexpression = New Janus.Windows.GridEX.GridEXFilterCondition(mycolumn, Janus.Windows.GridEX.ConditionOperator.Equal, txtAccount.Text)
                grdEX1.RootTable.FilterCondition = myexpression
                ' The filter is set before the fill and before SetBalances because the ending
                ' balance is taken from the grid totals over the filtered rows.
                FillTransactionsForPeriod()
                SetBalances()
            Else
                ErrorProvider1.SetError(picAcctLookup, "Account Number not found.")
                ' The grid is still filtered on the unknown number. AcctRow is now Nothing, so the
                ' balances are blanked here and stay blank.
                mycolumn = grdEX1.RootTable.Columns("DatAcct")
                myexpression = New Janus.Windows.GridEX.GridEXFilterCondition(mycolumn, Janus.Windows.GridEX.ConditionOperator.Equal, txtAccount.Text)
                grdEX1.RootTable.FilterCondition = myexpression
                txtBegBal.Text = String.Empty
                txtEndBal.Text = String.Empty
                txtAccount.Select()
            End If
        End If
    End Sub

#End Region

    Private Sub SetBalances()
        Dim dBalance As Decimal = 0
        Dim dTTLDebit As Decimal = 0

        If Not AcctRow Is Nothing Then
            ' The balance starts from ActBeg and adds the per-period amounts that come before the
            ' selected entry.
            dBalance = AcctRow.ActBeg
            ' This keys on the item's position, not its value. Index n adds ActBaln1 through
            ' ActBaln(n-1) to ActBeg, so index 4 gives ActBeg + ActBaln1 + ActBaln2 + ActBaln3.
            ' "All" (index 0) and "Fiscal Year" (index 13) match no case and show ActBeg alone;
            ' "Period 13" (index 14) starts after all twelve months.
            Select Case cboPeriod.SelectedIndex
                Case 1
                    dBalance = dBalance
                Case 2
                    dBalance += AcctRow.ActBaln1
                Case 3
                    dBalance += AcctRow.ActBaln1
                    dBalance += AcctRow.ActBaln2
                Case 4
                    dBalance += AcctRow.ActBaln1
                    dBalance += AcctRow.ActBaln2
                    dBalance += AcctRow.ActBaln3
                Case 5
                    dBalance += AcctRow.ActBaln1
                    dBalance += AcctRow.ActBaln2
                    dBalance += AcctRow.ActBaln3
                    dBalance += AcctRow.ActBaln4
                Case 6
                    dBalance += AcctRow.ActBaln1
                    dBalance += AcctRow.ActBaln2
                    dBalance += AcctRow.ActBaln3
                    dBalance += AcctRow.ActBaln4
                    dBalance += AcctRow.ActBaln5
                Case 7
                    dBalance += AcctRow.ActBaln1
                    dBalance += AcctRow.ActBaln2
                    dBalance += AcctRow.ActBaln3
                    dBalance += AcctRow.ActBaln4
                    dBalance += AcctRow.ActBaln5
                    dBalance += AcctRow.ActBaln6
                Case 8
                    dBalance += AcctRow.ActBaln1
                    dBalance += AcctRow.ActBaln2
                    dBalance += AcctRow.ActBaln3
                    dBalance += AcctRow.ActBaln4
                    dBalance += AcctRow.ActBaln5
                    dBalance += AcctRow.ActBaln6
                    dBalance += AcctRow.ActBaln7
                Case 9
                    dBalance += AcctRow.ActBaln1
                    dBalance += AcctRow.ActBaln2
                    dBalance += AcctRow.ActBaln3
                    dBalance += AcctRow.ActBaln4
                    dBalance += AcctRow.ActBaln5
                    dBalance += AcctRow.ActBaln6
                    dBalance += AcctRow.ActBaln7
                    dBalance += AcctRow.ActBaln8
                Case 10
                    dBalance += AcctRow.ActBaln1
                    dBalance += AcctRow.ActBaln2
                    dBalance += AcctRow.ActBaln3
                    dBalance += AcctRow.ActBaln4
                    dBalance += AcctRow.ActBaln5
                    dBalance += AcctRow.ActBaln6
                    dBalance += AcctRow.ActBaln7
                    dBalance += AcctRow.ActBaln8
                    dBalance += AcctRow.ActBaln9
                Case 11
                    dBalance += AcctRow.ActBaln1
                    dBalance += AcctRow.ActBaln2
                    dBalance += AcctRow.ActBaln3
                    dBalance += AcctRow.ActBaln4
                    dBalance += AcctRow.ActBaln5
                    dBalance += AcctRow.ActBaln6
                    dBalance += AcctRow.ActBaln7
                    dBalance += AcctRow.ActBaln8
                    dBalance += AcctRow.ActBaln9
                    dBalance += AcctRow.ActBaln10
                Case 12
                    dBalance += AcctRow.ActBaln1
                    dBalance += AcctRow.ActBaln2
                    dBalance += AcctRow.ActBaln3
                    dBalance += AcctRow.ActBaln4
                    dBalance += AcctRow.ActBaln5
                    dBalance += AcctRow.ActBaln6
                    dBalance += AcctRow.ActBaln7
                    dBalance += AcctRow.ActBaln8
                    dBalance += AcctRow.ActBaln9
                    dBalance += AcctRow.ActBaln10
                    dBalance += AcctRow.ActBaln11
                Case 14
                    dBalance += AcctRow.ActBaln1
                    dBalance += AcctRow.ActBaln2
                    dBalance += AcctRow.ActBaln3
                    dBalance += AcctRow.ActBaln4
                    dBalance += AcctRow.ActBaln5
                    dBalance += AcctRow.ActBaln6
                    dBalance += AcctRow.ActBaln7
                    dBalance += AcctRow.ActBaln8
                    dBalance += AcctRow.ActBaln9
                    dBalance += AcctRow.ActBaln10
                    dBalance += AcctRow.ActBaln11
                    dBalance += AcctRow.ActBaln12
            End Select

            txtBegBal.Text = dBalance
            ' The ending balance is the beginning balance plus the grid's DatDbit total minus its
            ' DatCrdt total. For example, a beginning balance of 100 with 40 in debits and 15 in
            ' credits shows 125.
            txtEndBal.Text = CDbl(CStr(dBalance)) + CDec(grdEX1.GetTotal(grdEX1.RootTable.Columns("DatDbit"), AggregateFunction.Sum)) - CDec(grdEX1.GetTotal(grdEX1.RootTable.Columns("DatCrdt"), AggregateFunction.Sum))
        End If

    End Sub


    ''' <summary>Fills SHDAT with the transactions of the period chosen in cboPeriod.</summary>
    Private Sub FillTransactionsForPeriod()
        ' Item values are numbers, and they are matched here against string cases through VB's
        ' implicit conversion. Fiscal Year and Period 13 both pass the company's fiscal year end
        ' date to the adapter.
        Select Case cboPeriod.SelectedValue
            Case "0"
                daSHDATAdapter.Fill(frmMain.CometDataSet.SHDAT)
            Case "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"
                daSHDATAdapter.FillByMonth(frmMain.CometDataSet.SHDAT, cboPeriod.SelectedValue)
            Case "13"
                daSHDATAdapter.FillByFiscalYear(frmMain.CometDataSet.SHDAT, frmMain.g_CmpFYEnd)
            Case "14"
                daSHDATAdapter.FillByPeriod13(frmMain.CometDataSet.SHDAT, frmMain.g_CmpFYEnd)
        End Select
    End Sub

    Private Sub cboPeriod_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPeriod.SelectedItemChanged
        grdEX1.RemoveFilters()
        ' Each fill replaces SHDAT's rows rather than appending, so the totals cover only the new
        ' period.
        daSHDATAdapter.ClearBeforeFill = True

        FillTransactionsForPeriod()

        Dim mycolumn As GridEXColumn
        ' RemoveFilters above dropped the account condition, so it is rebuilt from the current
        ' text before refreshing and totalling.
        mycolumn = grdEX1.RootTable.Columns("DatAcct")
        Dim myexpression As New GridEXFilterCondition(mycolumn, ConditionOperator.Equal, txtAccount.Text)
        grdEX1.RootTable.FilterCondition = myexpression
        grdEX1.Refresh()
        SetBalances()
        txtAccount.SelectAll()
        ' The cursor is reset here in case a caller such as txtAccount_LostFocus set it to wait.
        Me.Cursor = Cursors.Default
    End Sub

    '-------------------------------------------------------------------------------------
    Private Sub SetupReportSQL()
        Dim FYEnd As Date
        Dim FYEndMonth, FYEndDay, FYEndYear As String
        'Pass a complete SQL statement to the Report Engine...
        'set initial value to ensure device will return something...
        frmMain.g_ReportSQL = String.Empty

        FYEndMonth = String.Empty : FYEndDay = String.Empty : FYEndYear = String.Empty
        If txtAccount.Text <> String.Empty Then
            ' Single quotes are doubled so an embedded quote cannot end the quoted literal. For
            ' example, account 000-101-00001 yields {SHDAT.DatAcct} = '000-101-00001'.
            frmMain.g_ReportSQL = "{SHDAT.DatAcct} = '" & Replace(txtAccount.Text, "'", "''") & "'"
        End If

        FYEnd = frmMain.g_CmpFYEnd
        ' DatePart returns numbers that are stored as strings and spliced into the DateTime call.
        ' The time is midnight, so Fiscal Year keeps dates up to that moment and Period 13 keeps
        ' later ones.
        FYEndMonth = DatePart("m", FYEnd)
        FYEndDay = DatePart("d", FYEnd)
        FYEndYear = DatePart("yyyy", FYEnd)

        ' Month values, "13" (Fiscal Year) and "14" (Period 13) narrow the date as the grid's
        ' fill does. "0" adds nothing to the account clause.
        Select Case cboPeriod.SelectedValue
            Case "0"
                'Nothing...
            Case "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"
                frmMain.g_ReportSQL += " and DatePart (""m"", {SHDAT.DatDate}) = " & cboPeriod.SelectedValue
            Case "13"
                frmMain.g_ReportSQL += " and {SHDAT.DatDate} <= DateTime (" & FYEndYear & ", " & FYEndMonth & ", " & FYEndDay & ", 0, 0, 0)"
            Case "14"
                frmMain.g_ReportSQL += " and {SHDAT.DatDate} > DateTime (" & FYEndYear & ", " & FYEndMonth & ", " & FYEndDay & ", 0, 0, 0)"
        End Select
        ' With no account, the date clause begins with " and ", and those five characters are cut
        ' off. With no account and "All" selected, the formula stays empty.
        If frmMain.g_ReportSQL.StartsWith(" and ") Then frmMain.g_ReportSQL = frmMain.g_ReportSQL.Substring(5)
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor
        ' The selection formula and report name are placed in frmMain fields before ShowGLReport
        ' runs, so they are in place when the report is shown.
        SetupReportSQL()
        frmMain.g_ReportName = "GLAcctBalInq.rpt"
        frmGNReportView.Text = "Account Balance Inquiry"
        SetDefaultOutputOption()
        ShowGLReport("frmGLAcctBalInquiry", False)
        Me.Cursor = Cursors.Default

    End Sub
End Class
