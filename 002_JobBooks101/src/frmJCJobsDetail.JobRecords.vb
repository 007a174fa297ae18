Imports JobBooks101.CometDatabaseDataSet

Partial Public Class frmJCJobsDetail
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the job row from the form's entry fields, the reverse of ProcessEditLoad. The key is
    ''' set only for a new job. Totals the form only shows (costs, estimates, change orders) are
    ''' left to the postings, and an empty number or flag column starts at 0.
    ''' </summary>
    Private Function SetJCDesRow(ByVal row As JCDESRow) As JCDESRow
        ' Only a new job gets its project and job numbers here. In Edit mode the row was found by
        ' that key, and the key boxes are read-only.
        If FormMode = "Add" Then
            row.DesPrNo = txtProjNo.Value
            row.DesJbNo = txtJobNo.Value
        End If
        ' Any null column that is neither text nor a date gets 0 before the fields are copied.
        ' This covers numeric and flag columns the form never writes, such as costs and estimates.
        ' Text and date columns keep their current value until they are assigned below.
        For Each col As DataColumn In row.Table.Columns
            If IsDBNull(row(col)) AndAlso col.DataType IsNot GetType(String) AndAlso col.DataType IsNot GetType(Date) Then row(col) = 0
        Next

        row("DesName") = txtJobName.Text
        row("DesLoNo") = txtLotNo.Text
        ' A list with no choice gives Nothing, and SetValue then keeps the stored code.
        SetValue(row, "DesStat", cboStatus.SelectedValue)
        row("DesDesc") = txtJobDesc.Text
        row("DesType") = txtJobType.Text
        SetValue(row, "DesJobType", cboJobClass.SelectedValue)
        row("DesCostPlus") = chkCostPlus.Checked
        row("DesUnit") = txtSqFt.Value
        row("DesPlan") = txtFloorPlan.Text
        SetValue(row, "DesPlanType", cboPlanType.SelectedValue)
        row("DesFoundation") = txtFoundation.Text
        row("DesElevation") = txtElevation.Text
        ' This reverses the load mapping of cboDefaultGL. Values 0 and 1 use the WIP prefix and 2
        ' and 3 use the COC prefix. Values 0 and 2 get the job number as the last part, while 1
        ' and 3 get "00000". For example, value 3 gives department-COC-00000.
        row("DesAccount") = JobAccount(IIf(cboDefaultGL.SelectedValue < 2, WIPAcctPrefix, COCAcctPrefix), cboDefaultGL.SelectedValue = 0 Or cboDefaultGL.SelectedValue = 2)
        row("DesPhase") = cboCostPhaseList.Text
        SetValue(row, "DesDeptNo", cboDept.Value)

        row("DesAddr1") = txtAddress1.Text
        row("DesAddr2") = txtAddress2.Text
        row("DesAddr3") = txtAddress3.Text
        row("DesCity") = txtAddrCity.Text
        SetValue(row, "DesST", cboAddrState.Value)
        row("DesZip") = txtAddrZip.Text
        SetValue(row, "DesCounty", cboAddrCounty.Value)
        row("DesPrimCont") = txtAddrPrimary.Text
        row("DesSecCont") = txtAddrSecondary.Text
        row("DesPhNo") = txtAddrPhone.Text
        row("DesFxNo") = txtAddrFax.Text

        row("DesSupr") = txtSuprJobSupr.Text
        row("DesSupIn") = txtSuprSuprInit.Text
        row("DesPrjMn") = txtSuprProjMgr.Text
        row("DesPrjMnI") = txtSuprProjMgrInit.Text
        row("DesPmtNbr") = txtSuprPermitNo.Text
        row("DesPermitStage") = cboSuprPmtStage.Text
        row("DesBuildStage") = cboSuprBldStage.Text

        row("DesBill") = txtMaintTotBilled.Value
        row("DesRecd") = txtMaintTotRecvd.Value
        row("DesCmpl") = txtMaintPctComp.Value
        row("DesLabr") = txtMaintLabor.Value
        row("DesMatl") = txtMaintMaterial.Value
        row("DesTotl") = txtMaintTotJob.Value
        row("DesComt") = txtMaintComments.Text

        row("DesListPrice") = txtClosListPrice.Value
        row("DesCAmt") = txtClosOrigContract.Value
        row("DesWriteOffAmt") = txtWriteOffAmt.Value
        row("DesSalesType") = cboClosSalesType.Text
        row("DesRealtor") = txtClosRealtor.Text
        row("DesEM") = txtEMRecd.Value
        row("DesEarnestMoney") = txtClosEM.Text
        row("DesClientLender") = txtClosLender.Text
        row("DesBuyerLoanType") = txtClosLoanType.Text
        row("DesAttorney") = txtClosAtty.Text
        row("DesTermReason") = txtClosTermReason.Text
        row("DesClosingComments") = txtClosComments.Text

        row("DesJobLoanType") = cboJTDLoanType.Text
        row("DesLoan") = txtJTDLoanAmt.Value
        row("DesDrwsApp") = txtJTDApprDrws.Value
        row("DesDrws") = txtJTDDrawsToDate.Value

        ' A blank date box stores no date.
        For Each dateField As Object() In New Object() { _
                New Object() {"DesJobStartDate", datpkrSuprJobStart}, New Object() {"DesDDat", datpkrSuprDueDate}, _
                New Object() {"DesCompDate", datpkrSuprCompletion}, New Object() {"DesBuildersRisk", datpkrSuprBldRisk}, _
                New Object() {"DesPOPackage", datpkrSuprPOPkg}, New Object() {"DesCDat", datpkrClosContDate}, _
                New Object() {"DesSDat", datpkrClosSoldDate}, New Object() {"DesContractTerm", datpkrClosContTerm}, _
                New Object() {"DesCertOfOcc", datpkrClosCODate}, New Object() {"DesTermiteBondLetter", datpkrClosTermite}, _
                New Object() {"DesSepticLayoutLetter", datpkrClosSeptic}, New Object() {"DesKeysTurnedIn", datpkrClosKeys}, _
                New Object() {"DesCompanyWalkThru", datpkrClosCompWalk}, New Object() {"DesClientWalkThru", datpkrClosClientWalk}, _
                New Object() {"DesClosingDate", datpkrClosingDate}, New Object() {"DesClosingTime", datpkrClosingTime}}
            ' Each entry pairs a column name with its picker. The cast expects every second
            ' element to be a CalendarCombo.
            Dim dtp As Janus.Windows.CalendarCombo.CalendarCombo = dateField(1)
            ' A filled box stores the picker's Value, not its Text, so the column receives a date
            ' value.
            If dtp.Text = String.Empty Then row(CStr(dateField(0))) = DBNull.Value Else row(CStr(dateField(0))) = dtp.Value
        Next
        ' The row passed in is filled and returned. For a new job, btnOK still has to add it to
        ' the table.
        Return row
    End Function

    ''' <summary>A list left without a choice leaves the column as it is.</summary>
    Private Sub SetValue(ByVal row As DataRow, ByVal Column As String, ByVal Value As Object)
        If Not Value Is Nothing Then row(Column) = Value
    End Sub

    ''' <summary>
    ''' Department-prefix-job account, e.g. "005-" &amp; prefix &amp; "-00042"; "00000" as the last part
    ''' when the account is not kept per job.
    ''' </summary>
    Private Function JobAccount(ByVal Prefix As String, ByVal PerJob As Boolean) As String
        ' A missing department formats as "000". Format pads but never truncates, so job 42 gives
        ' "00042" and job 123456 keeps all six digits.
        Return Format(IIf(cboDept.Value Is Nothing, 0, cboDept.Value), "000") & "-" & Prefix & "-" & IIf(PerJob, Format(txtJobNo.Value, "00000"), "00000")
    End Function

    ''' <summary>
    ''' The job's own accounts: for each job account the company uses, its prefix and the company
    ''' account whose group the job account takes.
    ''' </summary>
    Private Function JobAccountList() As List(Of String())
        ' Entries follow a fixed order: WIP, COC, BIL, REV, EM, CL. Only accounts whose flag is
        ' set are listed. With no flags set, the list is empty and the writers below do nothing.
        Dim lst As New List(Of String())
        If WIPAcctChecked Then lst.Add(New String() {WIPAcctPrefix, GetDBValue(CompanyRow, "CmpWiPAcc")})
        If COCAcctChecked Then lst.Add(New String() {COCAcctPrefix, GetDBValue(CompanyRow, "CmpConsAcc")})
        If BILAcctChecked Then lst.Add(New String() {BILAcctPrefix, GetDBValue(CompanyRow, "CmpBillAcc")})
        If REVAcctChecked Then lst.Add(New String() {REVAcctPrefix, GetDBValue(CompanyRow, "CmpRevAcc")})
        If EMAcctChecked Then lst.Add(New String() {EMAcctPrefix, GetDBValue(CompanyRow, "CmpEarnAcc")})
        If CLAcctChecked Then lst.Add(New String() {CLAcctPrefix, GetDBValue(CompanyRow, "CmpLoanAcc")})
        Return lst
    End Function

    ''' <summary>Adds the new job's accounts that the chart of accounts does not have yet.</summary>
    Private Sub WriteSHACTRecords()
        For Each acct As String() In JobAccountList()
            ' New job accounts always use the per-job form, whatever cboDefaultGL holds.
            Dim sAcct As String = JobAccount(acct(0), True)
            ' An account that already exists is skipped, so a repeated job number does not add a
            ' duplicate row.
            If frmMain.CometDataSet.SHACT.FindByActAcct(sAcct) Is Nothing Then
                ' The group is copied from the company's matching account. The description is the
                ' job name passed through LimitStr with 35, the same limit UpdateSHACTRecords uses
                ' for renames.
                AddSHACTRec(sAcct, LimitStr(txtJobName.Text, 35), GetDBValue(frmMain.CometDataSet.SHACT.FindByActAcct(acct(1)), "ActGroup"))
            End If
        Next
    End Sub

    ''' <summary>Gives the new job the phases of its cost phase list.</summary>
    Private Sub WriteJCJPHRecords()
        ' Phase templates are filled only when the table is empty in memory. Once filled, they are
        ' reused on later saves rather than reloaded.
        If frmMain.CometDataSet.JCSPH.Rows.Count = 0 Then daJCSPHAdapter.Fill(frmMain.CometDataSet.JCSPH)
        For Each phRow As JCSPHRow In frmMain.CometDataSet.JCSPH.Rows
            ' Every template row whose SPhID equals the chosen list text becomes one phase of the
            ' job. Val turns the type text into a number, so "" gives 0 and "2" gives 2.
            If phRow.SPhID = cboCostPhaseList.Text Then WriteJCJPHRec(phRow.SPhPhNo, GetDBValue(phRow, "SPhDesc"), Val(GetDBValue(phRow, "SPhType")))
        Next
    End Sub

    ''' <summary>Renames the job's accounts after the job name changed.</summary>
    Private Sub UpdateSHACTRecords()
        For Each acct As String() In JobAccountList()
            ' Only existing per-job accounts are renamed. A missing account is not created here.
            Dim actRow As SHACTRow = frmMain.CometDataSet.SHACT.FindByActAcct(JobAccount(acct(0), True))
            ' Renames change only the in-memory rows. The single Update below sends all of them at
            ' once.
            If Not actRow Is Nothing Then actRow.ActDesc = LimitStr(txtJobName.Text, 35)
        Next
        ' A failure only shows a message. btnOK still returns OK because the job row itself was
        ' already saved.
        Try
            daSHACTAdapter.Update(frmMain.CometDataSet.SHACT)
            frmMain.CometDataSet.SHACT.AcceptChanges()
        Catch ex As Exception
            MsgBox("Updating job G/L accounts failed with error: " & ex.Message, Constants.vbOKOnly, "Job G/L Account")
        End Try
    End Sub

End Class
