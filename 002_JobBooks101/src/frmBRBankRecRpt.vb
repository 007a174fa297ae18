' Prints the bank reconciliation report for the account and cut-off date chosen on frmBRBankRec,
' either as a summary or as a detail report depending on the btnSummary option. btnPrint_Click is
' the entry point. It works out the cut-off year and zero-padded month, points the report path at
' the Reports folder under the startup directory, fills the shared frmMain report name and
' selection formula, and then calls ShowBRReport. For the summary, SetupSummaryReportSQL runs
' OleDb aggregate queries and computes the public balance totals. For the detail,
' SetupDetailReportSQL turns the rows checked in frmBRBankRec's three grids into a report
' selection formula.
Imports System.Data.OleDb
Public Class frmBRBankRecRpt

    ''' <summary>
    ''' SetupSummaryReportSQL fills these totals. Each run resets totUnCleared and totBalance, but
    ''' totDeposits and totUnclearedJE change only when their query sums are non-null, so otherwise
    ''' they keep their earlier values.
    ''' </summary>
    Public totUnCleared As Double
    Public tot As Double
    Public endBalance As Double
    Public totBalance As Double
    Public totDeposits As Double
    Public totUnclearedJE As Double
    Public DateMonth As String
    Public DateYear As String
    ''' <summary>
    ''' btnPrint_Click sets this to True, and closing the form sets it back to False.
    ''' </summary>
    Public bBankRecReport As Boolean = False
    ''' <summary>
    ''' sq holds each summary query's text in turn and is rebuilt from scratch before each data
    ''' adapter is created.
    ''' </summary>
    Dim sq As String = String.Empty
    Dim sq1 As String = String.Empty
    Dim sq2 As String = String.Empty
    Dim accountName As String
    Dim IntervalType As String
    ''' <summary>
    ''' This is the record selection formula for the summary report. It filters only by check
    ''' account number, since the date branch adds nothing but a space.
    ''' </summary>
    Dim strSumSelect As String

    Private Sub frmBRBankRecRpt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        ' Each time the form loads, the summary report is selected by default.
        btnSummary.Checked = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub frmBRBankRecRpt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' However the form is closed, a caller using ShowDialog gets OK back.
        Me.DialogResult = DialogResult.OK
        bBankRecReport = False
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub SetupSummaryReportSQL()
        ' OleDb matches parameters to the ? markers by position and ignores their names, so the
        ' parameters below must be added in the same order the markers appear in this text. This
        ' first half sums the gross of uncleared AP checks for the account.
        sq = "SELECT SUM(regGross) AS TotChecks FROM APChkReg WHERE RegChkAccNo = ?"
        sq = sq & " AND Clr = No"
        strSumSelect = "{APCHKREG.RegChkAccNo} = " & frmBRBankRec.cboAccount.DropDownList.GetValue("ChkActNo").ToString()
        ' When the cut-off picker shows its empty mask, no date filter is applied. The same test
        ' guards both the SQL text and the parameter adds, which keeps the count of ? markers
        ' equal to the count of parameters.
        If (frmBRBankRec.datpkrCutOff.Text <> "__/__/____") Then
            ' Jet date arithmetic subtracts days here, so the window runs from 547 days before the
            ' cut-off up to the cut-off. Both markers receive the same cut-off value.
            sq = sq & " AND RegDate >= ? -547"
            sq = sq & " AND RegDate <= ?"
            strSumSelect = strSumSelect + " "
        End If

        sq = sq & " And IsNull(RecDate) "

        ' UNION ALL appends a second row that sums non-AP credits from SHDAT under the same column
        ' name. The table therefore holds up to two rows, one for each source.
        sq = sq & "UNION ALL SELECT Sum(DatCrdt) AS TotChecks FROM SHDAT " & _
                "Where DatCrdt <> 0 " & _
                " and DatAcct = ? " & _
                "and SHDAT!DatSor <> 'AP' "
        If (frmBRBankRec.datpkrCutOff.Text <> "__/__/____") Then
            sq = sq & " And DatDate >= ? -547"
            sq = sq & " And DatDate <= ?"
        End If
        sq = sq & " AND Clr = 0 AND IsNull(RecDate) "

        ''Get total checks
        Dim TotChecksDA As New OleDbDataAdapter(sq, frmMain.g_CompanyConnection)
        ' Parameter order is account, the two register dates, DatAcct, then the two SHDAT dates,
        ' which matches the markers in sq.
        TotChecksDA.SelectCommand.Parameters.AddWithValue("@ChkActNo", frmBRBankRec.cboAccount.DropDownList.GetValue("ChkActNo"))
        If (frmBRBankRec.datpkrCutOff.Text <> "__/__/____") Then
            TotChecksDA.SelectCommand.Parameters.Add("@RegFrom", OleDbType.Date).Value = frmBRBankRec.datpkrCutOff.Value
            TotChecksDA.SelectCommand.Parameters.Add("@RegTo", OleDbType.Date).Value = frmBRBankRec.datpkrCutOff.Value
        End If
        TotChecksDA.SelectCommand.Parameters.AddWithValue("@DatAcct", frmBRBankRec.cboAccount.Value & "")
        If (frmBRBankRec.datpkrCutOff.Text <> "__/__/____") Then
            TotChecksDA.SelectCommand.Parameters.Add("@DatFrom", OleDbType.Date).Value = frmBRBankRec.datpkrCutOff.Value
            TotChecksDA.SelectCommand.Parameters.Add("@DatTo", OleDbType.Date).Value = frmBRBankRec.datpkrCutOff.Value
        End If
        Dim TotChecksDT As New System.Data.DataTable
        TotChecksDA.Fill(TotChecksDT)
        Dim TotChecks As Decimal = 0
        Dim j As Integer
        ' This adds up the non-null sums from both union rows.
        For j = 0 To TotChecksDT.Rows.Count - 1
            If Not IsDBNull(TotChecksDT.Rows(j).Item("TotChecks")) Then
                TotChecks += CDec(TotChecksDT.Rows(j).Item("TotChecks").ToString)
            End If
        Next


        ''Set up to add discounts to checks
        '''Get Total Discount for Individual checks
        sq = "Select SUM(regDiscount) as TotDiscount" & _
                  " FROM APCHKREG WHERE RegChkAccNo = ?"
        sq = sq & " AND Clr = No"
        If (frmBRBankRec.datpkrCutOff.Text <> "__/__/____") Then
            sq = sq & " And regDate >= ? -547"
            sq = sq & " And regDate <= ?"
        End If
        sq = sq & " And IsNull(RecDate) "

        ' The discount query uses the same account, cleared, date-window and unreconciled filters
        ' as the check half of the first query, so its parameters go in the same order.
        Dim TotDiscountDA As New OleDbDataAdapter(sq, frmMain.g_CompanyConnection)
        TotDiscountDA.SelectCommand.Parameters.AddWithValue("@ChkActNo", frmBRBankRec.cboAccount.DropDownList.GetValue("ChkActNo"))
        If (frmBRBankRec.datpkrCutOff.Text <> "__/__/____") Then
            TotDiscountDA.SelectCommand.Parameters.Add("@RegFrom", OleDbType.Date).Value = frmBRBankRec.datpkrCutOff.Value
            TotDiscountDA.SelectCommand.Parameters.Add("@RegTo", OleDbType.Date).Value = frmBRBankRec.datpkrCutOff.Value
        End If
        Dim TotDiscountDT As New System.Data.DataTable
        TotDiscountDA.Fill(TotDiscountDT)

        'get total credits from journal entries
        sq = "Select sum(BRCrdt) as TotCredits from BRDeposits where BRAcct = ?"
        sq = sq & " and BRSor <> 'AP'"
        If (frmBRBankRec.datpkrCutOff.Text <> "__/__/____") Then
            ' Uncleared journal credits have only an upper date bound, so credits of any age up to
            ' the cut-off are counted.
            sq = sq & " And BRDate <= ?"
        End If
        sq = sq & " And BRClr =False"
        sq = sq & " And IsNull(BRRecDate)"
        Dim TotCreditsDA As New OleDbDataAdapter(sq, frmMain.g_CompanyConnection)
        TotCreditsDA.SelectCommand.Parameters.AddWithValue("@BRAcct", frmBRBankRec.cboAccount.Value & "")
        If (frmBRBankRec.datpkrCutOff.Text <> "__/__/____") Then
            TotCreditsDA.SelectCommand.Parameters.Add("@BRTo", OleDbType.Date).Value = frmBRBankRec.datpkrCutOff.Value
        End If
        Dim TotCreditsDT As New System.Data.DataTable
        TotCreditsDA.Fill(TotCreditsDT)
        ' An aggregate with no GROUP BY returns exactly one row even when nothing matches, with a
        ' NULL sum. That means Rows(0) always exists, and the DBNull test covers the empty case.
        If Not IsDBNull(TotCreditsDT.Rows(0).Item("TotCredits")) Then
            totUnclearedJE = CDec(TotCreditsDT.Rows(0).Item("TotCredits").ToString)
        End If

        'Get total deposits
        sq = "select SUM(BRDbit) as TotDeposits FROM BRDeposits WHERE BRAcct = ?"
        sq = sq & " AND BRClr = No"
        sq = sq & " and BRSor <> 'AP' "
        If (frmBRBankRec.datpkrCutOff.Text <> "__/__/____") Then
            sq = sq & " AND BRDate >= ? -547"
            sq = sq & " And BRDate <= ?"
        End If
        sq = sq & " And IsNull(BRRecDate)"

        Dim TotDepositsDA As New OleDbDataAdapter(sq, frmMain.g_CompanyConnection)
        TotDepositsDA.SelectCommand.Parameters.AddWithValue("@BRAcct", frmBRBankRec.cboAccount.Value & "")
        If (frmBRBankRec.datpkrCutOff.Text <> "__/__/____") Then
            TotDepositsDA.SelectCommand.Parameters.Add("@BRFrom", OleDbType.Date).Value = frmBRBankRec.datpkrCutOff.Value
            TotDepositsDA.SelectCommand.Parameters.Add("@BRTo", OleDbType.Date).Value = frmBRBankRec.datpkrCutOff.Value
        End If
        Dim TotDepositsDT As New System.Data.DataTable
        TotDepositsDA.Fill(TotDepositsDT)
        If Not IsDBNull(TotDepositsDT.Rows(0).Item("TotDeposits")) Then

            totDeposits = CDec(TotDepositsDT.Rows(0).Item("TotDeposits").ToString)

        End If

        totUnCleared = 0
        totBalance = 0
        ' Example: opening 1000 + recap deposits 500 + interest 10 gives tot 1510. Subtracting
        ' recap checks 300 and service charge 5 gives endBalance 1205.
        tot = frmBRBankRec.txtOpenBal.Value
        tot = tot + frmBRBankRec.txtRecapDep.Value
        tot = tot + frmBRBankRec.txtIntEarned.Value
        endBalance = tot
        endBalance = endBalance - frmBRBankRec.txtRecapChks.Value
        endBalance = endBalance - frmBRBankRec.txtSvcChg.Value

        If Not IsDBNull(TotDepositsDT.Rows(0).Item("TotDeposits")) Then
            totBalance += CDec(TotDepositsDT.Rows(0).Item("TotDeposits").ToString)
        End If
        If Not IsDBNull(TotCreditsDT.Rows(0).Item("TotCredits")) Then
            totUnCleared += totUnclearedJE
        End If

        'Add Total Discounts from Individual Checks
        If TotChecks > 0 Then
        End If
        ' totUnCleared is the uncleared journal credits minus the check discounts. Example:
        ' credits 150 and discounts 20 give 130.
        If Not IsDBNull(TotDiscountDT.Rows(0).Item("TotDiscount")) Then
            totUnCleared -= CDec(TotDiscountDT.Rows(0).Item("TotDiscount").ToString)
        End If
        ' Continuing the example: deposits 200 + endBalance 1205 - 130 gives totBalance 1275.
        totBalance = totBalance + endBalance - totUnCleared

    End Sub
    Private Sub SetupDetailReportSQL()
        Dim chkNumber As String
        Dim myBRDRows As Janus.Windows.GridEX.GridEXRow()
        Dim myBRDROTRows As Janus.Windows.GridEX.GridEXRow()
        Dim myBRDRDRows As Janus.Windows.GridEX.GridEXRow()
        Dim arow As Janus.Windows.GridEX.GridEXRow
        Dim BRDRcounter As String
        Dim BROTRcounterJE As String

        frmMain.g_ReportSQL = String.Empty
        ' The formula uses the report engine's {Table.Field} syntax. Later blocks append to this
        ' string in order, so the three grid sections must stay in this sequence.
        frmMain.g_ReportSQL = "{BRDeposits.BRAcct}='" + frmBRBankRec.cboAccount.Value + "'"

        'Add checked Checks to the report.
        '------------------------------------------------------------------
        chkNumber = ""
        myBRDRows = frmBRBankRec.grdEXChecks.GetCheckedRows()
        If myBRDRows.Length > 0 Then
            ' The parenthesis opened here is closed in the deposits block.
            frmMain.g_ReportSQL += " AND ({BRDeposits.BRRefr} in ["
            For Each arow In myBRDRows
                ' Each check number is quoted and followed by a comma, and the Substring below
                ' drops the final comma.
                chkNumber = chkNumber + "'" & (arow.Cells.Item("regCheckNo").Text) & "',"
            Next
            chkNumber = chkNumber.Substring(0, chkNumber.Length - 1)
            frmMain.g_ReportSQL += chkNumber
            frmMain.g_ReportSQL += "]"
        End If

        'Add Other Transactions to selection statement
        '------------------------------------------------------------------
        BROTRcounterJE = ""
        myBRDROTRows = frmBRBankRec.grdEXOtherTrans.GetCheckedRows()
        If myBRDROTRows.Length > 0 Then
            For Each arow In myBRDROTRows
                If arow.Cells.Item("BRRecCounter").Text <> String.Empty Then
                    ' Counters are added unquoted, each with a trailing comma. The bracket opened
                    ' here is not closed in this block; the deposits block or the no-deposits
                    ' branch closes it.
                    BROTRcounterJE = BROTRcounterJE & arow.Cells.Item("BRRecCounter").Value & ","
                End If
            Next
            ' With checks selected, this uses OR, so the result reads account AND (refs in [...]
            ' OR counters in [...]).
            If myBRDRows.Length > 0 Then
                frmMain.g_ReportSQL += " OR {BRDeposits.BRRecCounter} in ["
                frmMain.g_ReportSQL += BROTRcounterJE
            Else
                frmMain.g_ReportSQL += " AND {BRDeposits.BRRecCounter} in ["
                frmMain.g_ReportSQL += BROTRcounterJE
            End If
        End If

        'Add checked Deposits to the report.
        '------------------------------------------------------------------
        BRDRcounter = ""
        myBRDRDRows = frmBRBankRec.grdEXDeposits.GetCheckedRows()
        If myBRDRDRows.Length > 0 Then
            For Each arow In myBRDRDRows
                If arow.Cells.Item("BRRecCounter").Text <> String.Empty Then
                    BRDRcounter = BRDRcounter & arow.Cells.Item("BRRecCounter").Value & ","
                End If
            Next
            If BRDRcounter.Length Then
                BRDRcounter = BRDRcounter.Substring(0, BRDRcounter.Length - 1)
            End If
            ' There are four cases depending on which earlier lists exist. Example: checks 101 and
            ' 102, other counter 7, deposits 9 and 10 give ...AND ({BRDeposits.BRRefr} in
            ' ['101','102'] OR {BRDeposits.BRRecCounter} in [7,9,10]).
            If myBRDRows.Length = 0 And myBRDROTRows.Length = 0 Then
                frmMain.g_ReportSQL += " AND {BRDeposits.BRRecCounter} in ["
                frmMain.g_ReportSQL += BRDRcounter
                frmMain.g_ReportSQL += "]"
            ElseIf myBRDRows.Length > 0 And myBRDROTRows.Length = 0 Then
                frmMain.g_ReportSQL += " AND {BRDeposits.BRRecCounter} in ["
                frmMain.g_ReportSQL += BRDRcounter
                frmMain.g_ReportSQL += "])"
            ElseIf myBRDRows.Length = 0 And myBRDROTRows.Length > 0 Then
                ' The deposit counters continue the list the other-transactions block left open,
                ' and that list's trailing comma acts as the separator.
                frmMain.g_ReportSQL += BRDRcounter
                frmMain.g_ReportSQL += "]"
            ElseIf myBRDRows.Length > 0 And myBRDROTRows.Length > 0 Then
                frmMain.g_ReportSQL += BRDRcounter
                frmMain.g_ReportSQL += "])"
            End If
        Else
            If myBRDROTRows.Length > 0 Then

                ' With no deposits, the other-transactions list still ends in a comma, so that
                ' last character is removed before the bracket is closed.
                frmMain.g_ReportSQL = frmMain.g_ReportSQL.Substring(0, frmMain.g_ReportSQL.Length - 1)
                frmMain.g_ReportSQL += "]"

            End If
            If myBRDRows.Length > 0 Then
                frmMain.g_ReportSQL += ")"
            End If
        End If

        'If no items are selected, do not produce report.
        If BRDRcounter.Length = 0 AndAlso BROTRcounterJE.Length = 0 AndAlso chkNumber.Length = 0 Then
            ' This replaces the whole formula, including the account filter built above.
            frmMain.g_ReportSQL = "{BRDeposits.BRAcct}='99'"
        End If

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor
        bBankRecReport = True

        IntervalType = "d"


        ' Year and Month return integers that are stored as strings. For example, March gives "3",
        ' which the padding below turns into "03".
        DateYear = Year(frmBRBankRec.datpkrCutOff.Value)
        DateMonth = Month(frmBRBankRec.datpkrCutOff.Value)
        If Len(DateMonth) = 1 Then
            DateMonth = "0" + DateMonth
        End If

        frmMain.g_ReportPath = Application.StartupPath + "\Reports\"

        SetDefaultOutputOption()

        ' The summary path runs its queries first and then overwrites g_ReportSQL with
        ' strSumSelect. The detail path writes g_ReportSQL inside SetupDetailReportSQL.
        If btnSummary.Checked = True Then
            SetupSummaryReportSQL()
            frmMain.g_ReportSQL = strSumSelect
            frmMain.g_ReportName = "BRSummary.rpt"
            frmGNReportView.Text = "Bank Reconciliation - Summary"
            ShowBRReport("frmBRBankRecRpt", False)
        Else
            SetupDetailReportSQL()
            frmMain.g_ReportName = "BRDetail.rpt"
            frmGNReportView.Text = "Bank Reconciliation - Detail"
            ShowBRReport("frmBRBankRecRpt", False)
        End If
        Me.Cursor = Cursors.Default
    End Sub

End Class
