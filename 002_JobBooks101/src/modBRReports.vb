''' <summary>
''' Fills the bank reconciliation report's formula fields and then shows it through ShowGLReport.
''' The values come from two forms read through their default instances: frmBRBankRec supplies the
''' account, cut-off date and recap amounts, and frmBRBankRecRpt supplies the month, year and
''' computed totals. Both forms must hold their values before the viewer is set up. Text goes in
''' single quotes, amounts go through CStr and dates go through CrDate from modAPReports.
''' </summary>
Module modBRReports

    ''' <summary>
    ''' Formula fields of the bank reconciliation reports: the account and cut-off chosen on
    ''' frmBRBankRec, its recap amounts, and the totals frmBRBankRecRpt worked out.
    ''' </summary>
    Public Sub BRSetupReportFormulaFields(ByVal frmToSetup As frmGNReportView)
        With frmToSetup.oRpt.DataDefinition.FormulaFields
            ' Each apostrophe is doubled so the name stays one string literal, e.g. O'Neil becomes
            ' 'O''Neil'.
            .Item("CmpName").Text = "'" & Replace(frmMain.g_CmpName, "'", "''") & "'"
            .Item("Title").Text = "'" & frmToSetup.Text & "'"
            .Item("Account").Text = "'" & frmBRBankRec.cboAccount.Value & "'"
            .Item("CutOffDate").Text = CrDate(frmBRBankRec.datpkrCutOff.Value)
            .Item("Month").Text = "'" & frmBRBankRecRpt.DateMonth & "'"
            .Item("Year").Text = "'" & frmBRBankRecRpt.DateYear & "'"
            ' Amounts go in unquoted, so the report reads them as numbers; CStr formats them in
            ' the current culture.
            .Item("OpenBal").Text = CStr(frmBRBankRec.txtOpenBal.Value)
            .Item("Deposits").Text = CStr(frmBRBankRec.txtRecapDep.Value)
            .Item("IntEarned").Text = CStr(frmBRBankRec.txtIntEarned.Value)
            .Item("Checks").Text = CStr(frmBRBankRec.txtRecapChks.Value)
            .Item("SvcChg").Text = CStr(frmBRBankRec.txtSvcChg.Value)
            ' These totals are read as frmBRBankRecRpt last left them, so that form must work them
            ' out before this runs.
            .Item("Total").Text = CStr(frmBRBankRecRpt.tot)
            .Item("EndBalance").Text = CStr(frmBRBankRecRpt.endBalance)
            .Item("TotDeposits").Text = CStr(frmBRBankRecRpt.totDeposits)
            .Item("TotUnCleared").Text = CStr(frmBRBankRecRpt.totUnCleared)
            .Item("TotUnclearedJE").Text = CStr(frmBRBankRecRpt.totUnclearedJE)
            .Item("TotBalance").Text = CStr(frmBRBankRecRpt.totBalance)
        End With
    End Sub

    ''' <summary>
    ''' The caller's arguments pass straight through; bNewForm is False unless given.
    ''' </summary>
    Public Sub ShowBRReport(ByVal CalledFrom As String, Optional ByVal bNewForm As Boolean = False)
        ShowGLReport(CalledFrom, bNewForm)
    End Sub

End Module
