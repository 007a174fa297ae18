''' <summary>
''' Prepares the job comparison and job cost reports, then shows them through ShowGLReport.
''' JCSetupReportFormulaFields copies frmJCRptComp's header values and seven numbered job slots into
''' formula fields. JCSetupReportParameterFields picks parameter values from frmJCRptJTD or
''' frmJCRptPhase according to the viewer caption. It acts on the default frmGNReportView instance
''' rather than a passed form. Both methods read only the public fields those forms left behind, so
''' the forms must fill them first.
''' </summary>
Module modJCReports

    ''' <summary>
    ''' Formula fields of the job comparison report: the up to seven jobs frmJCRptComp put in its
    ''' numbered slots, the report name and the basis of the amounts.
    ''' </summary>
    Public Sub JCSetupReportFormulaFields(ByVal frmToSetup As frmGNReportView)
        ' No Title field is set here; the report name travels in ReportName instead.
        With frmToSetup.oRpt.DataDefinition.FormulaFields
            ' The apostrophe doubling keeps a company name such as O'Neil inside one quoted
            ' literal.
            .Item("CmpName").Text = "'" & Replace(frmMain.g_CmpName, "'", "''") & "'"
            .Item("ReportName").Text = "'" & frmJCRptComp.ReportName & "'"
            .Item("BasedOn").Text = "'" & frmJCRptComp.BasedOn & "'"
            ' All seven slots below are written whatever JobCount is, so unused slots carry
            ' whatever frmJCRptComp holds for them.
            .Item("JobCount").Text = CStr(frmJCRptComp.JobCount)
            .Item("Job1").Text = "'" & frmJCRptComp.Job1 & "'"
            .Item("Lot1").Text = "'" & frmJCRptComp.Lot1 & "'"
            .Item("Proj1").Text = "'" & frmJCRptComp.Proj1 & "'"
            .Item("JobNumber1").Text = "'" & frmJCRptComp.JobNumber1 & "'"
            ' Square footage goes in unquoted through CStr, so it reaches the report as a number,
            ' while job, lot, project and job number go in as quoted text.
            .Item("SqFt1").Text = CStr(frmJCRptComp.SqFt1)
            .Item("Job2").Text = "'" & frmJCRptComp.Job2 & "'"
            .Item("Lot2").Text = "'" & frmJCRptComp.Lot2 & "'"
            .Item("Proj2").Text = "'" & frmJCRptComp.Proj2 & "'"
            .Item("JobNumber2").Text = "'" & frmJCRptComp.JobNumber2 & "'"
            .Item("SqFt2").Text = CStr(frmJCRptComp.SqFt2)
            .Item("Job3").Text = "'" & frmJCRptComp.Job3 & "'"
            .Item("Lot3").Text = "'" & frmJCRptComp.Lot3 & "'"
            .Item("Proj3").Text = "'" & frmJCRptComp.Proj3 & "'"
            .Item("JobNumber3").Text = "'" & frmJCRptComp.JobNumber3 & "'"
            .Item("SqFt3").Text = CStr(frmJCRptComp.SqFt3)
            .Item("Job4").Text = "'" & frmJCRptComp.Job4 & "'"
            .Item("Lot4").Text = "'" & frmJCRptComp.Lot4 & "'"
            .Item("Proj4").Text = "'" & frmJCRptComp.Proj4 & "'"
            .Item("JobNumber4").Text = "'" & frmJCRptComp.JobNumber4 & "'"
            .Item("SqFt4").Text = CStr(frmJCRptComp.SqFt4)
            .Item("Job5").Text = "'" & frmJCRptComp.Job5 & "'"
            .Item("Lot5").Text = "'" & frmJCRptComp.Lot5 & "'"
            .Item("Proj5").Text = "'" & frmJCRptComp.Proj5 & "'"
            .Item("JobNumber5").Text = "'" & frmJCRptComp.JobNumber5 & "'"
            .Item("SqFt5").Text = CStr(frmJCRptComp.SqFt5)
            .Item("Job6").Text = "'" & frmJCRptComp.Job6 & "'"
            .Item("Lot6").Text = "'" & frmJCRptComp.Lot6 & "'"
            .Item("Proj6").Text = "'" & frmJCRptComp.Proj6 & "'"
            .Item("JobNumber6").Text = "'" & frmJCRptComp.JobNumber6 & "'"
            .Item("SqFt6").Text = CStr(frmJCRptComp.SqFt6)
            .Item("Job7").Text = "'" & frmJCRptComp.Job7 & "'"
            .Item("Lot7").Text = "'" & frmJCRptComp.Lot7 & "'"
            .Item("Proj7").Text = "'" & frmJCRptComp.Proj7 & "'"
            .Item("JobNumber7").Text = "'" & frmJCRptComp.JobNumber7 & "'"
            .Item("SqFt7").Text = CStr(frmJCRptComp.SqFt7)
        End With
    End Sub

    ''' <summary>
    ''' Parameter fields of the job cost reports, set on the default report viewer: the title and
    ''' filter captions the phase and job-to-date report forms keep in their public fields.
    ''' </summary>
    Public Sub JCSetupReportParameterFields()
        ' Uses the default instance of frmGNReportView; its caption decides which parameters are
        ' set.
        With frmGNReportView
            ' The definitions are fetched once and handed to SetParameter for each name below.
            Dim pf As CrystalDecisions.CrystalReports.Engine.ParameterFieldDefinitions = .oRpt.DataDefinition.ParameterFields
            ' A prefix match, so any caption that begins this way gets the full job-to-date title.
            If .Text.StartsWith("Job to Date Cost") Then
                .SetParameter(pf, "Title", frmJCRptJTD.TempJTDRptTitleFull)
            ' Every phase caption gets FESTJTD, but only those listed below also get Title or
            ' ChkFinal. For example, "Job Cost by Phase - Labor" gets FESTJTD and Title, while
            ' "Job Phase - Job Cost by Phase" gets FESTJTD only.
            ElseIf .Text.StartsWith("Job Cost by Phase") Or .Text = "Job Phase - Job Cost by Phase" Then
                .SetParameter(pf, "FESTJTD", frmJCRptPhase.FESTJTDValue)
                Select Case .Text
                    Case "Job Cost by Phase - Materials", "Job Cost by Phase - Subcontractors", "Job Cost by Phase - Labor", "Job Cost by Phase - Equipment"
                        .SetParameter(pf, "Title", frmJCRptPhase.TempPhaseRptTitle)
                    Case "Job Cost by Phase - Cost to Complete Inspection", "Job Cost by Phase - Completed Phases"
                        ' The value is passed as its ToString text.
                        .SetParameter(pf, "ChkFinal", frmJCRptPhase.TempChkFinal.ToString)
                End Select
            End If
        End With
    End Sub

    ''' <summary>
    ''' Only the caller is passed, so ShowGLReport's second argument keeps its default.
    ''' </summary>
    Public Sub ShowJCReport(ByVal CalledFrom As String)
        ShowGLReport(CalledFrom)
    End Sub

End Module
