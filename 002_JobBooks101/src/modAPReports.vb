Module modAPReports

    ''' <summary>
    ''' Fills the formula fields of the A/P report about to be shown, picked by the viewer caption
    ''' the calling form set. Text goes in single quotes, dates as Date(yyyy,MM,dd).
    ''' </summary>
    Public Sub APSetupReportFormulaFields(ByVal frmToSetup As frmGNReportView)

        With frmToSetup.oRpt.DataDefinition.FormulaFields

            .Item("CmpName").Text = "'" & Replace(frmMain.g_CmpName, "'", "''") & "'"
            .Item("Title").Text = "'" & frmToSetup.Text & "'"

            Select Case frmToSetup.Text
                Case "1099 Preview"
                    ' Company address lines read by frmAPRpt1099.
                    .Item("Formula1").Text = "'" & frmAPRpt1099.Formula1 & "'"
                    .Item("Formula2").Text = "'" & frmAPRpt1099.Formula2 & "'"
                    .Item("Formula3").Text = "'" & frmAPRpt1099.Formula3 & "'"
                    .Item("Formula4").Text = "'" & frmAPRpt1099.Formula4 & "'"
                    .Item("Formula5").Text = "'" & frmAPRpt1099.Formula5 & "'"
                    .Item("Formula6").Text = "'" & frmAPRpt1099.Formula6 & "'"
                    .Item("Formula7").Text = "'" & frmAPRpt1099.Formula7 & "'"
                Case "Cash Flow Forecast"
                    .Item("Formula1").Text = frmAPRptCashFlow.Formula1
                    .Item("Formula2").Text = frmAPRptCashFlow.Formula2
                    .Item("Formula3").Text = frmAPRptCashFlow.Formula3
                    .Item("Formula4").Text = CStr(frmAPRptCashFlow.txtProjPRCost.Value)
                    .Item("Formula5").Text = CStr(frmAPRptCashFlow.txtAddRedCash.Value)
                    .Item("Formula6").Text = frmAPRptCashFlow.Formula6
                    .Item("RptDate").Text = CrDate(frmAPRptCashFlow.txtDate.Value)
                Case "Vendor List Report", "Vendor Activity Report", "Telephone Book Report", "Vendor Profile Report", _
                     "Card List Report", "Label Type 5160", "Label Type 5162", "Label Type 5366", "Label Type 5385"
                    ' Formula1 to Formula5 already hold formula text (a quoted literal or True).
                    .Item("Formula1").Text = frmAPRptVenLst.Formula1
                    .Item("Formula2").Text = frmAPRptVenLst.Formula2
                    .Item("Formula3").Text = frmAPRptVenLst.Formula3
                    .Item("Formula4").Text = frmAPRptVenLst.Formula4
                    .Item("Formula5").Text = frmAPRptVenLst.Formula5
                    .Item("SortOrder").Text = frmAPRptVenLst.crSortOrder
                Case "Worker's Compensation Insurance", "Worker's Compensation Ins. Status", "General Liability Insurance", _
                     "General Liability Insurance Status", "Subcontractor Payment Summary"
                    .Item("SortOrder").Text = frmAPRptWCGL.crSortOrder
                Case Else
                    If frmToSetup.Text.StartsWith("Open Item Aging") Then
                        .Item("RptDate").Text = CrDate(frmAPRptAging.txtRptDateFrom.Value)
                        .Item("IncremDays").Text = CStr(frmAPRptAging.txtIncremDays.Value)
                    ElseIf frmToSetup.Text.StartsWith("Check Register Report") Then
                        ' An empty date box means no bound on that side.
                        If frmAPRptChkReg.txtRptDateFrom.Text <> String.Empty Then .Item("FromDate").Text = CrDate(frmAPRptChkReg.txtRptDateFrom.Value)
                        If frmAPRptChkReg.txtRptDateTo.Text <> String.Empty Then .Item("ToDate").Text = CrDate(frmAPRptChkReg.txtRptDateTo.Value)
                    End If
            End Select
        End With
    End Sub

    ''' <summary>
    ''' A date as a Crystal date literal, e.g. Date(2008,03,31).
    ''' </summary>
    Public Function CrDate(ByVal dtDate As Date) As String
        Return "Date(" & Format(dtDate, "yyyy,MM,dd") & ")"
    End Function

    ''' <summary>
    ''' Shows the A/P report set up in frmMain.g_ReportName the same way as the G/L reports.
    ''' </summary>
    Public Sub ShowAPReport(ByVal CalledFrom As String, Optional ByVal bNewForm As Boolean = False)
        ShowGLReport(CalledFrom, bNewForm)
    End Sub

End Module
