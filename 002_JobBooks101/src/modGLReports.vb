''' <summary>
''' Prepares and displays general ledger reports in the shared report viewer form.
''' GLSetupReportFormulaFields fills the viewer's report formula fields with quoted strings and
''' Date(yyyy,MM,dd) expressions. The values come from company settings on frmMain and from the date
''' or balance text boxes of the report's options form, and the viewer's caption decides which
''' fields are set. ShowGLReport then shows either the default viewer instance or a new one copied
''' from it, starting hidden when the selected output option is not 0 or 1. The caption and report
''' object must be set before setup, since the caption picks the fields and the report holds them.
''' </summary>
Module modGLReports

    Public Sub GLSetupReportFormulaFields(ByVal frmToSetup As frmGNReportView)

        With frmToSetup.oRpt.DataDefinition.FormulaFields

            ' Each single quote in the company name is doubled so the name stays one quoted string
            ' literal in the formula; a name such as A'B becomes 'A''B'.
            .Item("CmpName").Text = "'" & Replace(frmMain.g_CmpName, "'", "''") & "'"

            ' The branch is picked by the caption of the default frmGNReportView instance, not of
            ' frmToSetup; a caption matching no case leaves only CmpName set.
            Select Case frmGNReportView.Text
                Case "BALANCE SHEET", "INCOME STATEMENT", "SUPPORTING SCHEDULE", "NET CHANGE BALANCE SHEET"

                    .Item("CmpList").Text = ""
                    .Item("Title").Text = "'" & frmGNReportView.Text & "'"
                    ' Dates become formula Date(year,month,day) calls built by Format with a fixed
                    ' pattern, so month 3 and day 5 appear as 03 and 05.
                    .Item("FYStart").Text = "Date(" & Format(frmMain.g_CmpFYStart, "yyyy,MM,dd") & ")"
                    .Item("FYEnd").Text = "Date(" & Format(frmMain.g_CmpFYEnd, "yyyy,MM,dd") & ")"
                    .Item("FYP13CutOff").Text = "Date(" & Format(frmMain.g_CmpPeriod13Cutoff, "yyyy,MM,dd") & ")"

                    If frmMain.g_ReportWithP13 Then
                        ' Assigning a Boolean to Text converts it to the string True or False.
                        .Item("P13").Text = True
                    Else
                        .Item("P13").Text = False
                    End If

                    ' CDate throws if the text box does not hold a valid date, so the options form
                    ' must be filled in before setup runs.
                    .Item("RptMonth").Text = "Date(" & Format(CDate(frmGLRptFinancials.txtDate.Text), "yyyy,MM,dd") & ")"

                Case "COMPARATIVE INCOME STATEMENT", "BUDGETARY INCOME STATEMENT"

                    .Item("CmpList").Text = ""
                    .Item("Title").Text = "'" & frmGNReportView.Text & "'"
                    .Item("FYStart").Text = "Date(" & Format(frmMain.g_CmpFYStart, "yyyy,MM,dd") & ")"
                    .Item("FYEnd").Text = "Date(" & Format(frmMain.g_CmpFYEnd, "yyyy,MM,dd") & ")"
                    .Item("FYP13CutOff").Text = "Date(" & Format(frmMain.g_CmpPeriod13Cutoff, "yyyy,MM,dd") & ")"
                    .Item("RptMonth").Text = "Date(" & Format(CDate(frmGLRptFinancials.txtDate.Text), "yyyy,MM,dd") & ")"

                Case "General Ledger - Activity Only", "General Ledger"

                    .Item("Title").Text = "'" & frmGNReportView.Text & "'"
                    .Item("FromMonth").Text = "Date(" & Format(CDate(frmGLRptGenLedger.txtRptDateFrom.Text), "yyyy,MM,dd") & ")"
                    .Item("ToMonth").Text = "Date(" & Format(CDate(frmGLRptGenLedger.txtRptDateTo.Text), "yyyy,MM,dd") & ")"
                    .Item("FYEnd").Text = "Date(" & Format(frmMain.g_CmpFYEnd, "yyyy,MM,dd") & ")"
                    .Item("P13CutOff").Text = "Date(" & Format(frmMain.g_CmpPeriod13Cutoff, "yyyy,MM,dd") & ")"

                Case "Trial Balance"

                    .Item("Title").Text = "'" & frmGNReportView.Text & "'"
                    .Item("FromMonth").Text = "Date(" & Format(CDate(frmGLRptGenLedger.txtRptDateFrom.Text), "yyyy,MM,dd") & ")"
                    .Item("ToMonth").Text = "Date(" & Format(CDate(frmGLRptGenLedger.txtRptDateTo.Text), "yyyy,MM,dd") & ")"
                    .Item("Profit&LossAccount").Text = "'" & frmMain.g_CmpProfitAcc & "'"

                Case "Account Balance Inquiry"
                    .Item("CmpName").Text = "'" & Replace(frmMain.g_CmpName, "'", "''") & "'"
                    ' Balances are passed as quoted text exactly as typed in the inquiry form, not
                    ' as numbers.
                    .Item("BegBalance").Text = "'" & frmGLAcctBalInquiry.txtBegBal.Text & "'"
                    .Item("EndBalance").Text = "'" & frmGLAcctBalInquiry.txtEndBal.Text & "'"

                Case "Journal List - Summary", "Journal List - Detail"

                    .Item("FromMonth").Text = "Date(" & Format(CDate(frmGLRptJnlList.txtRptDateFrom.Text), "yyyy,MM,dd") & ")"
                    .Item("ToMonth").Text = "Date(" & Format(CDate(frmGLRptJnlList.txtRptDateTo.Text), "yyyy,MM,dd") & ")"

            End Select
        End With
    End Sub

    Public Sub ShowGLReport(ByVal CalledFrom As String, Optional ByVal bNewForm As Boolean = False)

        ' Output options 0 and 1 show the viewer; any other value marks it to start hidden.
        Select Case frmMain.g_SelectedOutputOption
            Case 0, 1
                'Not hidden
            Case Else
                frmGNReportView.bIsHiddenOnStartup = True
        End Select

        If bNewForm = False Then
            frmGNReportView.Show()
        Else
            ' A separate viewer instance gets the default instance's report, hidden flag and
            ' caption, plus the report name from frmMain.
            Dim frmReport As New frmGNReportView

            frmReport.oRpt = frmGNReportView.oRpt
            frmReport.bIsHiddenOnStartup = frmGNReportView.bIsHiddenOnStartup
            frmReport.Text = frmGNReportView.Text
            frmReport.MyFNameExt = frmMain.g_ReportName

            frmReport.Show()

        End If

        ' The flag on the default instance is cleared afterwards so a later report shown through
        ' it starts visible unless this sub sets it again.
        frmGNReportView.bIsHiddenOnStartup = False

    End Sub


End Module
