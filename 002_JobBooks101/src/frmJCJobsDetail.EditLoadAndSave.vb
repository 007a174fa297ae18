' Loads one job detail row into the job form for editing, and saves the form back as a new or
' changed job row. ProcessEditLoad finds the row in frmMain.CometDataSet by
' frmJCJobs.TempProjectID and TempJobID, copies its columns into controls on every tab and
' computes the derived totals. btnOK_Click validates, passes the row through SetJCDesRow, and
' writes it with daJCDESAdapter. In Add mode it then writes ledger account and phase rows; in Edit
' mode it updates account descriptions only when the job name differs from savJobName. AddSHACTRec
' and WriteJCJPHRec each build one row, save it at once and take it back out of the table if the
' save fails.
Imports JobBooks101.CometDatabaseDataSet
Imports JobBooks101.CometDatabaseDataSetTableAdapters
Imports System.Windows.Forms
Imports Janus.Windows.UI.Tab
Imports Janus.Windows.CalendarCombo

Partial Public Class frmJCJobsDetail
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears the form first, so if no matching job row exists the form stays in Edit mode with
    ''' empty, locked key fields. GetNeededCompanyData runs before the GL block below reads
    ''' CompanyRow.
    ''' </summary>
    Private Sub ProcessEditLoad()
        '***************************************
        ' sets up edit mode stuff
        '***************************************

        ' figure out which project detail record we need to load
        ClearFormControls(Me)

        ' btnOK_Click tests FormMode for "Add" only, so "Edit" or any other value takes the update
        ' path there.
        Me.FormMode = "Edit"
        Me.Text = "Edit Job"

        ' Get the company data so we don't have to keep looking it up
        GetNeededCompanyData()

        ' disable the key controls so user can't change them
        Me.txtJobNo.ReadOnly = True
        Me.txtProjNo.ReadOnly = True
        Me.txtProjName.ReadOnly = True

        ' change their backcolor so it looks like they cannot be modified
        Me.txtJobNo.BackColor = Color.LightGray
        Me.txtProjNo.BackColor = Color.LightGray
        Me.txtProjName.BackColor = Color.LightGray
        ' Hiding the lookup picture, together with the read-only key boxes, stops the user from
        ' pointing the edit at a different project.
        Me.picProjLookup.Visible = False

        ' The cost phase list is locked in edit mode, the same way as the key fields.
        Me.cboCostPhaseList.ReadOnly = True
        Me.cboCostPhaseList.BackColor = Color.LightGray

        ' Searches the in-memory JCDES table by its two-part key of project number and job number;
        ' a key that isn't found gives Nothing and skips all loading below.
        Dim ProjectDetailRow As JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(frmJCJobs.TempProjectID, frmJCJobs.TempJobID)

        If Not ProjectDetailRow Is Nothing Then
            ' The project name comes from the JCPRJ row, which is keyed by project number alone.
            Dim ProjectRow As JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(frmJCJobs.TempProjectID)

            'populate job controls
            Me.txtProjNo.Text = frmJCJobs.TempProjectID
            Me.txtProjName.Text = GetDBValue(ProjectRow, "PrjName")

            ' The same project name is repeated in each tab's header box, so every tab shows which
            ' project is open.
            Me.txtAddrProj.Text = GetDBValue(ProjectRow, "PrjName")

            Me.txtSuprProj.Text = GetDBValue(ProjectRow, "PrjName")

            Me.txtMaintProj.Text = GetDBValue(ProjectRow, "PrjName")

            Me.txtClosProj.Text = GetDBValue(ProjectRow, "PrjName")

            Me.txtJTDProj.Text = GetDBValue(ProjectRow, "PrjName")

            Me.txtJobNo.Text = GetDBValue(ProjectDetailRow, "DesJbNo")
            Me.txtJobName.Text = GetDBValue(ProjectDetailRow, "DesName")
            ' Keeps the job name as loaded, so btnOK_Click can tell whether the user renamed the
            ' job and the account descriptions must follow.
            savJobName = GetDBValue(ProjectDetailRow, "DesName")

            ' Job number and name are likewise repeated on each tab's header.
            Me.txtAddrJobNo.Text = GetDBValue(ProjectDetailRow, "DesJbNo")
            Me.txtAddrJobName.Text = GetDBValue(ProjectDetailRow, "DesName")

            Me.txtSuprJobNo.Text = GetDBValue(ProjectDetailRow, "DesJbNo")
            Me.txtSuprJobName.Text = GetDBValue(ProjectDetailRow, "DesName")

            Me.txtMaintJobNo.Text = GetDBValue(ProjectDetailRow, "DesJbNo")
            Me.txtMaintJobName.Text = GetDBValue(ProjectDetailRow, "DesName")

            Me.txtClosJobNo.Text = GetDBValue(ProjectDetailRow, "DesJbNo")
            Me.txtClosJobName.Text = GetDBValue(ProjectDetailRow, "DesName")

            Me.txtJTDJobNo.Text = GetDBValue(ProjectDetailRow, "DesJbNo")
            Me.txtJTDJobName.Text = GetDBValue(ProjectDetailRow, "DesName")

            Me.txtLotNo.Text = GetDBValue(ProjectDetailRow, "DesLoNo")
            Me.cboStatus.SelectedValue = GetDBValue(ProjectDetailRow, "DesStat")

            ' Relies on cboStatus.Text having picked up the display text for the SelectedValue set
            ' just above. A closed job hides the close button.
            If Me.cboStatus.Text = "Closed" Then
                btnCloseJob.Visible = False
            Else
                btnCloseJob.Visible = True
            End If

            Me.txtJobDesc.Text = GetDBValue(ProjectDetailRow, "DesDesc")
            Me.txtJobType.Text = GetDBValue(ProjectDetailRow, "DesType")
            Me.cboJobClass.SelectedValue = GetDBValue(ProjectDetailRow, "DesJobType")
            Me.chkCostPlus.Checked = GetDBValue(ProjectDetailRow, "DesCostPlus")
            Me.txtSqFt.Text = GetDBValue(ProjectDetailRow, "DesUnit")
            Me.txtFloorPlan.Text = GetDBValue(ProjectDetailRow, "DesPlan")
            Me.cboPlanType.SelectedValue = GetDBValue(ProjectDetailRow, "DesPlanType")
            Me.txtFoundation.Text = GetDBValue(ProjectDetailRow, "DesFoundation")
            Me.txtElevation.Text = GetDBValue(ProjectDetailRow, "DesElevation")

            Dim tmpGLNo As String = String.Empty
            Dim GLFirst3 As String
            Dim GLLast5 As String

            ' Takes the three characters starting at zero-based index 4 of the account. For
            ' "0100120-00045" that is "120", and Substring(8, 5) below gives "00045". Accounts
            ' shorter than 13 characters make Substring throw.
            tmpGLNo = GetDBValue(ProjectDetailRow, "DesAccount").Substring(4, 3)

            ' Any of the three prefixes sets the index from the company's CmpJC value. The WIP and
            ' COC cases are then overwritten by SelectedValue below, so only a BIL prefix keeps
            ' the value from this block.
            Select Case tmpGLNo
                Case WIPAcctPrefix
                    Me.cboDefaultGL.SelectedIndex = GetDBValue(CompanyRow, "CmpJC")
                Case COCAcctPrefix
                    Me.cboDefaultGL.SelectedIndex = GetDBValue(CompanyRow, "CmpJC")
                Case BILAcctPrefix
                    Me.cboDefaultGL.SelectedIndex = GetDBValue(CompanyRow, "CmpJC")
            End Select

            GLFirst3 = GetDBValue(ProjectDetailRow, "DesAccount").Substring(4, 3)
            GLLast5 = GetDBValue(ProjectDetailRow, "DesAccount").Substring(8, 5)

            ' The last five digits decide between the pair of choices for each prefix. With the
            ' WIP prefix, "00045" gives CDbl 45 > 0 and value 0, while "00000" gives value 1. COC
            ' maps to 2 or 3 the same way. CDbl throws if those five characters aren't numeric.
            If GLFirst3 = WIPAcctPrefix Then
                If CDbl(GLLast5) > 0 Then
                    Me.cboDefaultGL.SelectedValue = 0
                Else
                    Me.cboDefaultGL.SelectedValue = 1
                End If

            ElseIf GLFirst3 = COCAcctPrefix Then
                If CDbl(GLLast5) > 0 Then
                    Me.cboDefaultGL.SelectedValue = 2
                Else
                    Me.cboDefaultGL.SelectedValue = 3
                End If

            End If

            Me.cboCostPhaseList.Text = GetDBValue(ProjectDetailRow, "DesPhase")
            ' An empty department number falls back to department 0 instead of assigning an empty
            ' value to the combo.
            If GetDBValue(ProjectDetailRow, "DesDeptNo") <> "" Then
                Me.cboDept.Value = GetDBValue(ProjectDetailRow, "DesDeptNo")
            Else
                Me.cboDept.Value = 0
            End If

            Me.txtAddress1.Text = GetDBValue(ProjectDetailRow, "DesAddr1")
            Me.txtAddress2.Text = GetDBValue(ProjectDetailRow, "DesAddr2")
            Me.txtAddress3.Text = GetDBValue(ProjectDetailRow, "DesAddr3")
            Me.txtAddrCity.Text = GetDBValue(ProjectDetailRow, "DesCity")
            Me.cboAddrState.Value = GetDBValue(ProjectDetailRow, "DesST")
            Me.txtAddrZip.Text = GetDBValue(ProjectDetailRow, "DesZip")
            Me.cboAddrCounty.Value = GetDBValue(ProjectDetailRow, "DesCounty")
            Me.txtAddrPrimary.Text = GetDBValue(ProjectDetailRow, "DesPrimCont")
            Me.txtAddrSecondary.Text = GetDBValue(ProjectDetailRow, "DesSecCont")
            Me.txtAddrPhone.Text = GetDBValue(ProjectDetailRow, "DesPhNo")
            Me.txtAddrFax.Text = GetDBValue(ProjectDetailRow, "DesFxNo")

            Me.txtSuprJobSupr.Text = GetDBValue(ProjectDetailRow, "DesSupr")
            Me.txtSuprSuprInit.Text = GetDBValue(ProjectDetailRow, "DesSupIn")
            Me.txtSuprProjMgr.Text = GetDBValue(ProjectDetailRow, "DesPrjMn")
            Me.txtSuprProjMgrInit.Text = GetDBValue(ProjectDetailRow, "DesPrjMnI")

            ' Each date column follows this pattern: an empty stored value clears the picker's
            ' text, and anything else is handed to the picker as text for it to parse.
            If GetDBValue(ProjectDetailRow, "DesJobStartDate") = "" Then
                Me.datpkrSuprJobStart.Text = ""
            Else
                Me.datpkrSuprJobStart.Text = GetDBValue(ProjectDetailRow, "DesJobStartDate")
            End If

            If GetDBValue(ProjectDetailRow, "DesDDat") = "" Then
                Me.datpkrSuprDueDate.Text = ""
            Else
                Me.datpkrSuprDueDate.Text = GetDBValue(ProjectDetailRow, "DesDDat")
            End If

            If GetDBValue(ProjectDetailRow, "DesCompDate") = "" Then
                Me.datpkrSuprCompletion.Text = ""
            Else
                Me.datpkrSuprCompletion.Text = GetDBValue(ProjectDetailRow, "DesCompDate")
            End If

            Me.txtSuprPermitNo.Text = GetDBValue(ProjectDetailRow, "DesPmtNbr")
            Me.cboSuprPmtStage.Text = GetDBValue(ProjectDetailRow, "DesPermitStage")
            Me.cboSuprBldStage.Text = GetDBValue(ProjectDetailRow, "DesBuildStage")

            If GetDBValue(ProjectDetailRow, "DesBuildersRisk") = "" Then
                Me.datpkrSuprBldRisk.Text = ""
            Else
                Me.datpkrSuprBldRisk.Text = GetDBValue(ProjectDetailRow, "DesBuildersRisk")
            End If

            If GetDBValue(ProjectDetailRow, "DesPOPackage") = "" Then
                Me.datpkrSuprPOPkg.Text = ""
            Else
                Me.datpkrSuprPOPkg.Text = GetDBValue(ProjectDetailRow, "DesPOPackage")
            End If

            Me.txtMaintTotBilled.Text = GetDBValue(ProjectDetailRow, "DesBill")
            Me.txtMaintTotRecvd.Text = GetDBValue(ProjectDetailRow, "DesRecd")
            Me.txtMaintPctComp.Text = GetDBValue(ProjectDetailRow, "DesCmpl")
            Me.txtMaintLabor.Text = GetDBValue(ProjectDetailRow, "DesLabr")
            Me.txtMaintMaterial.Text = GetDBValue(ProjectDetailRow, "DesMatl")
            Me.txtMaintTotJob.Text = GetDBValue(ProjectDetailRow, "DesTotl")
            Me.txtMaintComments.Text = GetDBValue(ProjectDetailRow, "DesComt")

            Me.txtClosListPrice.Text = GetDBValue(ProjectDetailRow, "DesListPrice")
            Me.txtClosOrigContract.Text = GetDBValue(ProjectDetailRow, "DesCAmt")
            Me.txtClosChgOrd.Text = GetDBValue(ProjectDetailRow, "DesCOCon")
            ' The total contract is original plus change orders, read back from the boxes just
            ' filled. For example, 200000 + 15000 gives 215000. CDec throws if either box holds
            ' non-numeric text.
            Me.txtClosTotContract.Text = CStr(CDec(Me.txtClosOrigContract.Text) + CDec(Me.txtClosChgOrd.Text))
            Me.txtWriteOffAmt.Value = GetDBValue(ProjectDetailRow, "DesWriteOffAmt")

            If GetDBValue(ProjectDetailRow, "DesCDat") = "" Then
                Me.datpkrClosContDate.Text = ""
            Else
                Me.datpkrClosContDate.Text = GetDBValue(ProjectDetailRow, "DesCDat")
            End If

            If GetDBValue(ProjectDetailRow, "DesSDat") = "" Then
                Me.datpkrClosSoldDate.Text = ""
            Else
                Me.datpkrClosSoldDate.Text = GetDBValue(ProjectDetailRow, "DesSDat")
            End If

            Me.cboClosSalesType.Text = GetDBValue(ProjectDetailRow, "DesSalesType")
            Me.txtClosRealtor.Text = GetDBValue(ProjectDetailRow, "DesRealtor")
            Me.txtEMRecd.Text = GetDBValue(ProjectDetailRow, "DesEM")
            Me.txtClosEM.Text = GetDBValue(ProjectDetailRow, "DesEarnestMoney")
            Me.txtClosLender.Text = GetDBValue(ProjectDetailRow, "DesClientLender")
            Me.txtClosLoanType.Text = GetDBValue(ProjectDetailRow, "DesBuyerLoanType")
            Me.txtClosAtty.Text = GetDBValue(ProjectDetailRow, "DesAttorney")

            If GetDBValue(ProjectDetailRow, "DesCertOfOcc") = "" Then
                Me.datpkrClosCODate.Text = ""
            Else
                Me.datpkrClosCODate.Text = GetDBValue(ProjectDetailRow, "DesCertOfOcc")
            End If

            If GetDBValue(ProjectDetailRow, "DesTermiteBondLetter") = "" Then
                Me.datpkrClosTermite.Text = ""
            Else
                Me.datpkrClosTermite.Text = GetDBValue(ProjectDetailRow, "DesTermiteBondLetter")
            End If

            If GetDBValue(ProjectDetailRow, "DesSepticLayoutLetter") = "" Then
                Me.datpkrClosSeptic.Text = ""
            Else
                Me.datpkrClosSeptic.Text = GetDBValue(ProjectDetailRow, "DesSepticLayoutLetter")
            End If

            If GetDBValue(ProjectDetailRow, "DesKeysTurnedIn") = "" Then
                Me.datpkrClosKeys.Text = ""
            Else
                Me.datpkrClosKeys.Text = GetDBValue(ProjectDetailRow, "DesKeysTurnedIn")
            End If

            If GetDBValue(ProjectDetailRow, "DesCompanyWalkThru") = "" Then
                Me.datpkrClosCompWalk.Text = ""
            Else
                Me.datpkrClosCompWalk.Text = GetDBValue(ProjectDetailRow, "DesCompanyWalkThru")
            End If

            If GetDBValue(ProjectDetailRow, "DesClientWalkThru") = "" Then
                Me.datpkrClosClientWalk.Text = ""
            Else
                Me.datpkrClosClientWalk.Text = GetDBValue(ProjectDetailRow, "DesClientWalkThru")
            End If

            If GetDBValue(ProjectDetailRow, "DesClosingDate") = "" Then
                Me.datpkrClosingDate.Text = ""
            Else
                Me.datpkrClosingDate.Text = GetDBValue(ProjectDetailRow, "DesClosingDate")
            End If

            If GetDBValue(ProjectDetailRow, "DesClosingTime") = "" Then
                Me.datpkrClosingTime.Text = ""
            Else
                Me.datpkrClosingTime.Text = GetDBValue(ProjectDetailRow, "DesClosingTime")
            End If

            If GetDBValue(ProjectDetailRow, "DesContractTerm") = "" Then
                Me.datpkrClosContTerm.Text = ""
            Else
                Me.datpkrClosContTerm.Text = GetDBValue(ProjectDetailRow, "DesContractTerm")
            End If

            Me.txtClosTermReason.Text = GetDBValue(ProjectDetailRow, "DesTermReason")
            Me.txtClosComments.Text = GetDBValue(ProjectDetailRow, "DesClosingComments")

            Me.txtJTDEstimate.Text = GetDBValue(ProjectDetailRow, "DesEst")
            Me.txtJTDChgOrd.Text = GetDBValue(ProjectDetailRow, "DesCOEst")
            ' The total estimate adds the row values directly rather than the boxes. For example,
            ' an estimate of 180000 and change orders of 12000 give 192000.
            Me.txtJTDTotEst.Text = CStr(CDec(GetDBValue(ProjectDetailRow, "DesEst")) + CDec(GetDBValue(ProjectDetailRow, "DesCOEst")))
            Me.txtJTDCosts.Text = GetDBValue(ProjectDetailRow, "DesCost")
            Me.cboJTDLoanType.Text = GetDBValue(ProjectDetailRow, "DesJobLoanType")
            Me.txtJTDLoanAmt.Text = GetDBValue(ProjectDetailRow, "DesLoan")
            Me.txtJTDApprDrws.Text = GetDBValue(ProjectDetailRow, "DesDrwsApp")
            Me.txtJTDDrawsToDate.Text = GetDBValue(ProjectDetailRow, "DesDrws")
            ' The draw balance is loan minus draws to date. For example, 150000 − 90000 gives
            ' 60000.
            Me.txtJTDDrawBal.Text = CStr(CDbl(GetDBValue(ProjectDetailRow, "DesLoan")) - CDbl(GetDBValue(ProjectDetailRow, "DesDrws")))

            ' Uses the controls' numeric Value, and the guard keeps a zero loan from dividing by
            ' zero. For example, 90000 / 150000 * 100 gives 60.
            If Me.txtJTDLoanAmt.Value > 0 Then
                Me.txtJTDPctDrawn.Value = (Me.txtJTDDrawsToDate.Value / Me.txtJTDLoanAmt.Value) * 100
            Else
                Me.txtJTDPctDrawn.Value = 0
            End If

            Me.txtJTDCurrLot.Text = GetDBValue(ProjectDetailRow, "DesCurrL")
            Me.txtJTDCurrHard.Text = GetDBValue(ProjectDetailRow, "DesCurrH")
            Me.txtJTDCurrClosing.Text = GetDBValue(ProjectDetailRow, "DesCurrD")
            Me.txtJTDCurrComm.Text = GetDBValue(ProjectDetailRow, "DesCurrM")
            ' Adds the lot, hard, closing and commission amounts; the decimal sum is converted to
            ' text when it is assigned. The job-to-date and estimate rows below use the same
            ' four-part sum.
            Me.txtJTDCurrTotal.Text = CDec(Me.txtJTDCurrLot.Text) + CDec(Me.txtJTDCurrHard.Text) + CDec(Me.txtJTDCurrClosing.Text) + CDec(Me.txtJTDCurrComm.Text)
            Me.txtJTDJTDLot.Text = GetDBValue(ProjectDetailRow, "DesJTDL")
            Me.txtJTDJTDHard.Text = GetDBValue(ProjectDetailRow, "DesJtdH")
            Me.txtJTDJTDClosing.Text = GetDBValue(ProjectDetailRow, "DesJtdD")
            Me.txtJTDJTDComm.Text = GetDBValue(ProjectDetailRow, "DesJtdM")
            Me.txtJTDJTDTotal.Text = CDec(Me.txtJTDJTDLot.Text) + CDec(Me.txtJTDJTDHard.Text) + CDec(Me.txtJTDJTDClosing.Text) + CDec(Me.txtJTDJTDComm.Text)
            Me.txtJTDEstLot.Text = GetDBValue(ProjectDetailRow, "DesEstL")
            Me.txtJTDEstHard.Text = GetDBValue(ProjectDetailRow, "DesEstH")
            Me.txtJTDEstClosing.Text = GetDBValue(ProjectDetailRow, "DesEstD")
            Me.txtJTDEstComm.Text = GetDBValue(ProjectDetailRow, "DesEstM")
            Me.txtJTDEstTotal.Text = CDec(Me.txtJTDEstLot.Text) + CDec(Me.txtJTDEstHard.Text) + CDec(Me.txtJTDEstClosing.Text) + CDec(Me.txtJTDEstComm.Text)


            ' The cost variance is cost minus estimate, so a positive result means spending above
            ' the estimate. For example, 190000 − 180000 gives 10000.
            Me.txtJTDCostVar.Text = CStr(CDbl(GetDBValue(ProjectDetailRow, "DesCost")) - CDbl(GetDBValue(ProjectDetailRow, "DesEst")))

            ' Only a positive variance changes the color; otherwise the box keeps whatever
            ' ForeColor it already had.
            If CDec(Me.txtJTDCostVar.Text) > 0 Then
                Me.txtJTDCostVar.ForeColor = Color.Red
            End If

            ' Cash required is cost minus draws, which is the cost not yet covered by the loan.
            ' For example, 100000 − 90000 gives 10000, which is shown in red; zero or less is
            ' shown in black.
            Me.txtJTDCashReq.Text = CStr(CDbl(GetDBValue(ProjectDetailRow, "DesCost")) - CDbl(GetDBValue(ProjectDetailRow, "DesDrws")))

            If CDec(Me.txtJTDCashReq.Text) > 0 Then
                Me.txtJTDCashReq.ForeColor = Color.Red
            Else
                Me.txtJTDCashReq.ForeColor = Color.Black
            End If

        End If

        'set focus to first control on first tab page
        Me.UiTab1.SelectedTab = Me.UiTabPage1
        ' Runs whether or not a job row was found, so the form always opens on the first tab at
        ' the lot number.
        Me.txtLotNo.Select()
    End Sub

    ''' <summary>
    ''' Saves the form. If ValidateForm fails, the cursor is restored and the form stays open with
    ''' nothing written.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Cursor = Cursors.WaitCursor

        If ValidateForm() Then
            Dim myJCDESRow As JCDESRow

            ' Add path: a new row is built from the table's schema, filled from the controls by
            ' SetJCDesRow, added to the table, then written to the database. AcceptChanges marks
            ' it unchanged so the next Update won't send it again.
            If Me.FormMode = "Add" Then
                'add record
                Try

                    myJCDESRow = frmMain.CometDataSet.JCDES.NewJCDESRow
                    myJCDESRow = SetJCDesRow(myJCDESRow)
                    frmMain.CometDataSet.JCDES.AddJCDESRow(myJCDESRow)
                    daJCDESAdapter.Update(frmMain.CometDataSet.JCDES)
                    frmMain.CometDataSet.JCDES.AcceptChanges()
                Catch ex As Exception
                    ' The RowState test covers failures both before and after AddJCDESRow. A row
                    ' that was never added is not Added and is left alone; an added row the
                    ' database rejected is taken back out of the in-memory table.
                    If myJCDESRow IsNot Nothing AndAlso myJCDESRow.RowState = System.Data.DataRowState.Added Then
                        frmMain.CometDataSet.JCDES.RemoveJCDESRow(myJCDESRow)
                    End If
                    MsgBox("Adding record failed with error: " & ex.Message, Constants.vbOKOnly, "Edit Job")
                    Me.Cursor = Cursors.Default
                    Exit Sub

                End Try

                ' The account and phase rows are written only after the job row saved. The per-row
                ' helpers below catch and report their own errors, so their failures do not stop
                ' the form from closing.
                WriteSHACTRecords()

                WriteJCJPHRecords()

            Else
                'update existing record

                Try
                    'update existing record
                    myJCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(frmJCJobs.TempProjectID, frmJCJobs.TempJobID)
                    ' Edit path: SetJCDesRow copies the controls into the existing row in place,
                    ' and Update sends only the modified rows of the table.
                    myJCDESRow = SetJCDesRow(myJCDESRow)
                    daJCDESAdapter.Update(frmMain.CometDataSet.JCDES)
                    frmMain.CometDataSet.JCDES.AcceptChanges()
                Catch ex As Exception
                    MsgBox("Edit record failed with error: " & ex.Message, Constants.vbOKOnly, "Edit Job")
                    Me.Cursor = Cursors.Default
                    Exit Sub

                End Try

                ' A renamed job triggers UpdateSHACTRecords; an unchanged name skips it.
                If Me.txtJobName.Text <> savJobName Then
                    UpdateSHACTRecords()
                End If
            End If

            ' DialogResult OK tells the caller that the job row was saved.
            Me.DialogResult = Windows.Forms.DialogResult.OK

            Me.Close()
        Else
            Me.Cursor = Cursors.Default
            Exit Sub

        End If
    End Sub

    ''' <summary>
    ''' Adds one ledger account row for the job. It has type "0", the caller's group and
    ''' description, and zero in every budget, balance and prior-year column for periods 1 to 13 and
    ''' the beginning balance. The row is saved to the database at once.
    ''' </summary>
    Private Sub AddSHACTRec(ByVal Account As String, ByVal Description As String, ByVal Group As String)
        Dim myShactRow As DataRow

        myShactRow = frmMain.CometDataSet.SHACT.NewRow

        ' The field writes are grouped between BeginEdit and EndEdit, so column validation events
        ' fire once at EndEdit rather than on each assignment.
        myShactRow.BeginEdit()

        myShactRow("ActAcct") = Account

        myShactRow("ActType") = "0"
        myShactRow("ActGroup") = Group
        myShactRow("ActOpt") = 0
        myShactRow("ActDesc") = Description
        myShactRow("ActBugt1") = 0
        myShactRow("ActBugt2") = 0
        myShactRow("ActBugt3") = 0
        myShactRow("ActBugt4") = 0
        myShactRow("ActBugt5") = 0
        myShactRow("ActBugt6") = 0
        myShactRow("ActBugt7") = 0
        myShactRow("ActBugt8") = 0
        myShactRow("ActBugt9") = 0
        myShactRow("ActBugt10") = 0
        myShactRow("ActBugt11") = 0
        myShactRow("ActBugt11") = 0
        myShactRow("ActBugt12") = 0
        myShactRow("ActBugt13") = 0

        myShactRow("ActBeg") = 0

        myShactRow("ActBaln1") = 0
        myShactRow("ActBaln2") = 0
        myShactRow("ActBaln3") = 0
        myShactRow("ActBaln4") = 0
        myShactRow("ActBaln5") = 0
        myShactRow("ActBaln6") = 0
        myShactRow("ActBaln7") = 0
        myShactRow("ActBaln8") = 0
        myShactRow("ActBaln9") = 0
        myShactRow("ActBaln10") = 0
        myShactRow("ActBaln11") = 0
        myShactRow("ActBaln12") = 0
        myShactRow("ActBaln13") = 0

        myShactRow("ActPrior1") = 0
        myShactRow("ActPrior2") = 0
        myShactRow("ActPrior3") = 0
        myShactRow("ActPrior4") = 0
        myShactRow("ActPrior5") = 0
        myShactRow("ActPrior6") = 0
        myShactRow("ActPrior7") = 0
        myShactRow("ActPrior8") = 0
        myShactRow("ActPrior9") = 0
        myShactRow("ActPrior10") = 0
        myShactRow("ActPrior11") = 0
        myShactRow("ActPrior12") = 0
        myShactRow("ActPrior13") = 0

        myShactRow.EndEdit()

        Try
            ' Rows.Add throws if the account breaks a table constraint such as a duplicate key. If
            ' Update fails after the add, the row is removed from the table again.
            frmMain.CometDataSet.SHACT.Rows.Add(myShactRow)
            daSHACTAdapter.Update(frmMain.CometDataSet.SHACT)
            frmMain.CometDataSet.SHACT.AcceptChanges()

        Catch ex As Exception
            ' If Rows.Add itself threw, the row is still Detached, fails this test, and is not
            ' removed.
            If myShactRow.RowState = System.Data.DataRowState.Added Then
                frmMain.CometDataSet.SHACT.Rows.Remove(myShactRow)
            End If
            ' The error is reported but not rethrown, so the caller goes on to its next record.
            MsgBox("Adding job G/L account failed with error: " & ex.Message, Constants.vbOKOnly, "Job G/L Account")
        End Try

    End Sub

    ''' <summary>
    ''' Adds one phase row for the job in txtProjNo and txtJobNo. It has the given phase number,
    ''' description and type, zero amounts and quantities, status "0", and empty dates. The key
    ''' boxes must already hold the saved job's values when this runs.
    ''' </summary>
    Private Sub WriteJCJPHRec(ByVal PhaseNo As String, ByVal Description As String, ByVal PhaseType As Integer)
        Dim MyJCJPHRow As DataRow

        MyJCJPHRow = frmMain.CometDataSet.JCJPH.NewRow

        MyJCJPHRow.BeginEdit()

        MyJCJPHRow("JPhPrNo") = Me.txtProjNo.Text
        MyJCJPHRow("JPhJbNo") = Me.txtJobNo.Text
        MyJCJPHRow("JPhPhNo") = PhaseNo   'phase no = purchase order no
        MyJCJPHRow("JPhDesc") = Description   'description
        MyJCJPHRow("JPhEstd") = 0
        MyJCJPHRow("JPHCurD") = 0
        MyJCJPHRow("JPhEstU") = 0   'estimated units
        MyJCJPHRow("JPhCurU") = 0
        MyJCJPHRow("JPhJtdD") = 0   'JTD amt = billing amt
        MyJCJPHRow("JPhRevEU") = 0
        MyJCJPHRow("JPhRevED") = 0
        MyJCJPHRow("JPhJtdU") = 0   ' JTD units = qty wold
        MyJCJPHRow("JPhComt") = 0   ' committed amt = po amt
        MyJCJPHRow("JCVPOComt") = 0
        MyJCJPHRow("JPhAddl") = 0
        MyJCJPHRow("JPh%Add") = 0
        MyJCJPHRow("JPh%Cmp") = 0
        MyJCJPHRow("JPhCost") = 0   ' total cost type = 0 always
        MyJCJPHRow("JPhStat") = "0"
        ' Start, completion and related dates are stored as database nulls, not zero dates, so
        ' they read as unset until they are filled later.
        MyJCJPHRow("JPhStDE") = System.DBNull.Value
        MyJCJPHRow("JPhStDR") = System.DBNull.Value
        MyJCJPHRow("JPhStDA") = System.DBNull.Value
        MyJCJPHRow("JPhCpDE") = System.DBNull.Value
        MyJCJPHRow("JPhCpDR") = System.DBNull.Value
        MyJCJPHRow("JPhChOrSumEstAmnt") = 0
        MyJCJPHRow("JPhCpDA") = System.DBNull.Value
        MyJCJPHRow("JPhChOrEstQty") = 0
        MyJCJPHRow("JPhChOrSumConAmnt") = 0
        MyJCJPHRow("JPhType") = PhaseType

        MyJCJPHRow.EndEdit()

        Try
            ' Uses the same add, update and accept sequence as AddSHACTRec. On failure the row is
            ' removed if it was added, and the error is shown but not rethrown.
            frmMain.CometDataSet.JCJPH.Rows.Add(MyJCJPHRow)
            daJCJPHAdapter.Update(frmMain.CometDataSet.JCJPH)
            frmMain.CometDataSet.JCJPH.AcceptChanges()

        Catch ex As Exception
            If MyJCJPHRow.RowState = System.Data.DataRowState.Added Then
                frmMain.CometDataSet.JCJPH.Rows.Remove(MyJCJPHRow)
            End If
            MsgBox("Adding record to JCJPH table failed with error: " & ex.Message, Constants.vbOKOnly, "Job Phase Record")
        End Try

    End Sub


End Class
