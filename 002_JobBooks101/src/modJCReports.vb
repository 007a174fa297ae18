Module modJCReports

    ''' <summary>
    ''' Formula fields of the job comparison report: the up to seven jobs frmJCRptComp put in its
    ''' numbered slots, the report name and the basis of the amounts.
    ''' </summary>
    Public Sub JCSetupReportFormulaFields(ByVal frmToSetup As frmGNReportView)
        With frmToSetup.oRpt.DataDefinition.FormulaFields
            .Item("CmpName").Text = "'" & frmMain.g_CmpName & "'"
            .Item("ReportName").Text = "'" & frmJCRptComp.ReportName & "'"
            .Item("BasedOn").Text = "'" & frmJCRptComp.BasedOn & "'"
            .Item("JobCount").Text = CStr(frmJCRptComp.JobCount)
            For i As Integer = 1 To 7
                For Each sName As String In New String() {"Job", "Lot", "Proj", "JobNumber"}
                    .Item(sName & i).Text = "'" & CallByName(frmJCRptComp, sName & i, CallType.Get) & "'"
                Next
                .Item("SqFt" & i).Text = CStr(CallByName(frmJCRptComp, "SqFt" & i, CallType.Get))
            Next
        End With
    End Sub

    ''' <summary>
    ''' Parameter fields of the job cost reports, set on the default report viewer: the title and
    ''' filter captions the phase and job-to-date report forms keep in their public fields.
    ''' </summary>
    Public Sub JCSetupReportParameterFields()
        With frmGNReportView
            Dim pf As CrystalDecisions.CrystalReports.Engine.ParameterFieldDefinitions = .oRpt.DataDefinition.ParameterFields
            If .Text.StartsWith("Job to Date Cost") Then
                .SetParameter(pf, "Title", frmJCRptJTD.TempJTDRptTitleFull)
            ElseIf .Text.StartsWith("Job Cost by Phase") Or .Text = "Job Phase - Job Cost by Phase" Then
                .SetParameter(pf, "FESTJTD", frmJCRptPhase.FESTJTDValue)
                Select Case .Text
                    Case "Job Cost by Phase - Materials", "Job Cost by Phase - Subcontractors", "Job Cost by Phase - Labor", "Job Cost by Phase - Equipment"
                        .SetParameter(pf, "Title", frmJCRptPhase.TempPhaseRptTitle)
                    Case "Job Cost by Phase - Cost to Complete Inspection", "Job Cost by Phase - Completed Phases"
                        .SetParameter(pf, "ChkFinal", frmJCRptPhase.TempChkFinal.ToString)
                End Select
            End If
        End With
    End Sub

    Public Sub ShowJCReport(ByVal CalledFrom As String)
        ShowGLReport(CalledFrom)
    End Sub

End Module
