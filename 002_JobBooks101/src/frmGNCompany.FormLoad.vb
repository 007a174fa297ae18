' Sets up the company maintenance window in either Add or Edit mode, chosen by FormMode when the
' form loads. In Add mode it clears the controls, shows only the first two tabs and fills in
' defaults. In Edit mode it refills SHCMP, copies the current company's row into the controls,
' switches to that company's database file and binds the check accounts grid to APCHK. Closing the
' form, including the close that follows a missing company row, disposes it, so the load path
' checks IsDisposed before going on. The OK button sends the entry to the add or edit routine for
' the same mode.
Partial Public Class frmGNCompany
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' On closing, the form clears MainDataSet, shows the companies list window again and disposes
    ''' itself, so any code that runs after Close must check IsDisposed.
    ''' </summary>
    Private Sub frmGNCompany_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        MainDataSet = Nothing
        frmGNCompanies.Visible = True
        Me.Dispose()
    End Sub

    Private Sub frmGNCompany_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '=====================================================================
        '
        'This Procedure Handles The On Load Event Of This Window.
        ' 
        '=====================================================================
        '


        If FormMode = "Add" Then
            ' Only "Add" and "Edit" are handled; any other FormMode leaves the controls as the
            ' designer built them.
            LoadAddMode()
        ElseIf FormMode = "Edit" Then

            ' SHCMP is refilled before LoadEditMode so that GetEditData's FindByCmpNo searches
            ' current rows.
            daCompanies.Fill(frmMain.MainDataSet.SHCMP)
            LoadEditMode()
            ' GetEditData closes the form when the company row is missing, and the FormClosing
            ' handler disposes it, so loading stops here.
            If Me.IsDisposed Then Exit Sub
            ' This runs after LoadEditMode, which has already switched the company connection and
            ' reinitialized the company adapters.
            daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
            grdChkAccts.BoundMode = Janus.Windows.GridEX.BoundMode.Bound
            grdChkAccts.DataSource = frmMain.CometDataSet.APCHK
            grdChkAccts.DataMember = frmMain.CometDataSet.APCHK.TableName

            grdChkAccts.Enabled = True
            Dim strFiscalDate As String = "SELECT * FROM SHDAT"
            ' Only the row count of SHDAT is used; it is read through the company connection set
            ' during LoadEditMode.
            Dim tmpadFiscalDate As New OleDb.OleDbDataAdapter(strFiscalDate, frmMain.g_CompanyConnection)
            Dim tmpdtFiscalDate As New DataTable
            tmpadFiscalDate.Fill(tmpdtFiscalDate)

            ' The fiscal year fields are locked only when SHDAT holds at least one row and a
            ' fiscal start or end month was loaded. And and Or here evaluate both sides.
            If tmpdtFiscalDate.Rows.Count > 0 And _
                (cboFYStartMonth.Text <> String.Empty Or _
                cboFYEndMonth.Text <> String.Empty) Then

                txtFYStartYear.ReadOnly = True
                txtFYEndYear.ReadOnly = True
                cboFYStartMonth.ReadOnly = True
                cboFYEndMonth.ReadOnly = True

                txtFYStartYear.BackColor = System.Drawing.Color.LightGray
                txtFYEndYear.BackColor = System.Drawing.Color.LightGray
                cboFYStartMonth.BackColor = System.Drawing.Color.LightGray
                cboFYEndMonth.BackColor = System.Drawing.Color.LightGray


            End If
            ' The account lookups are loaded last, once the company's account fields have been
            ' filled.
            LoadAccountLookups()
        End If
    End Sub


    Private Sub LoadAddMode()
        '=====================================================================
        '
        'This Procedure Sets Up The Form For Adding Records
        ' 
        '=====================================================================
        '
        Me.Text = "Add Company"
        '
        '**************************************************
        '*** Clear All The Form Controls And Variables ***
        '*** Set Form Defaults For Adding Mode         ***
        '**************************************************
        '
        ClearFormControls(Me)
        ' Validation marks left over from an earlier session are cleared after the controls are
        ' reset.
        ErrorProvider1.Clear()
        '
        txtCompanyNo.Enabled = True
        txtCompanyName.Enabled = True
        txtCompanyYear.Enabled = True

        UiTabPage1.TabVisible = True
        UiTabPage2.TabVisible = True

        ' Every tab page from index 2 onward is hidden in Add mode, so the entry starts on the
        ' first tabs only.
        For Index As Integer = 2 To UiTab1.TabPages.Count - 1
            UiTab1.TabPages(Index).TabVisible = False
        Next

        UiTab1.SelectedTab = UiTabPage1
        ' Defaults for a new company: the first job cost type, the first report destination and
        ' one check copy.
        cboJCType.SelectedIndex = 0
        cboReportsDest.SelectedIndex = 0
        txtNoChkCopies.Value = 1
        txtCompanyNo.Focus()
    End Sub

    Private Sub LoadEditMode()
        '=====================================================================
        '
        'This Procedure Sets Up The Form For Editing Records
        '
        '=====================================================================
        '
        ClearFormControls(Me)
        ' GetEditData may close and dispose the form, so nothing below may run once that happens.
        GetEditData()
        If Me.IsDisposed Then Exit Sub


        '
        Me.Text = "Edit Company [" & txtCompanyName.Text & "]"
        ErrorProvider1.Clear()
        '
        '**************************************************************
        '*** Disable All Controls In The I.D. Section On The Form ***
        '*** So That They Cannot Be Modified.                     ***
        '**************************************************************
        '
        txtCompanyNo.Enabled = False
        ' The company number, name and year identify the record, so they stay locked in Edit mode.
        txtCompanyName.Enabled = False
        txtCompanyYear.Enabled = False

        ' Edit mode turns every tab back on, undoing what Add mode hid.
        For Index As Integer = 0 To UiTab1.TabPages.Count - 1
            UiTab1.TabPages(Index).TabVisible = True
        Next
        UiTab1.SelectedTab = UiTabPage1
        txtAddr1.Focus()
    End Sub

    Private Sub GetEditData()
        '=====================================================================
        '
        'This Procedure Retrieves The Appropriate Data For Editing Purposes
        '
        '=====================================================================
        '
        Dim RowCompany As MainDataSet.SHCMPRow
        '
        RowCompany = frmMain.MainDataSet.SHCMP.FindByCmpNo(CInt(frmMain.g_CurrentCompanyNumber))
        ' The lookup uses the number held in frmMain.g_CurrentCompanyNumber, converted with CInt;
        ' a miss goes to the error branch below.
        If Not IsNothing(RowCompany) Then

            txtCompanyNo.Text = GetDBValue(RowCompany, "CmpDBName")
            ' The year is what remains of CmpNo after the first match of CmpDBName as an integer
            ' is removed, starting at position 1. For example, CmpDBName "012" gives "12", and
            ' removing it once from CmpNo "1224" leaves "24". CInt drops leading zeros so the
            ' match works.
            txtCompanyYear.Text = Replace(GetDBValue(RowCompany, "CmpNo"), _
                CStr(CInt(GetDBValue(RowCompany, "CmpDBName"))), "", 1, 1)
            txtCompanyName.Text = GetDBValue(RowCompany, "CmpName")
            txtAddr1.Text = GetDBValue(RowCompany, "CmpAdd1")
            txtAddr2.Text = GetDBValue(RowCompany, "CmpAdd2")
            txtAddr3.Text = GetDBValue(RowCompany, "CmpAdd3")
            txtCity.Text = GetDBValue(RowCompany, "CmpCity")
            txtState.Text = GetDBValue(RowCompany, "CmpSt")
            txtZip.Text = GetDBValue(RowCompany, "CmpZip")
            txtPhoneNo.Text = GetDBValue(RowCompany, "CmpPhon")
            txtFaxNo.Text = GetDBValue(RowCompany, "CmpFax")
            txtEmail.Text = GetDBValue(RowCompany, "CmpEMal")
            txtWebSite.Text = GetDBValue(RowCompany, "CmpWeb")
            txtFedID.Text = GetDBValue(RowCompany, "CmpFedId")
            txtStateID.Text = GetDBValue(RowCompany, "cmpStateID")
            cboJCType.SelectedValue = GetDBValue(RowCompany, "CmpJC")
            chkPasswords.Checked = CBool(GetDBValue(RowCompany, "CmpResB"))
            cboReportsDest.SelectedValue = GetDBValue(RowCompany, "CmpDest")
            txtNoChkCopies.Text = GetDBValue(RowCompany, "CmpCopiesOfAPChk")
            txtNoChkLineFeeds.Text = GetDBValue(RowCompany, "CmpPRPort")
            txtNo1099LineFeeds.Text = GetDBValue(RowCompany, "cmpW2LF")
            chkPrtAuditTrails.Checked = CBool(GetDBValue(RowCompany, "CmpAPJnl"))
            chkPrtOverEstimate.Checked = CBool(GetDBValue(RowCompany, "CmpJCJnl"))
            txtFirstBalance.Text = GetDBValue(RowCompany, "CmpBS")
            txtLastBalance.Text = GetDBValue(RowCompany, "CmpBSL")
            txtFirstCash.Text = GetDBValue(RowCompany, "CmpCsh")
            txtLastCash.Text = GetDBValue(RowCompany, "CmpCshL")
            txtFirstIncome.Text = GetDBValue(RowCompany, "CmpPL")
            txtLastIncome.Text = GetDBValue(RowCompany, "CmpPLL")
            txtLastRevenue.Text = GetDBValue(RowCompany, "CmpSlsL")
            txtFirstCost.Text = GetDBValue(RowCompany, "CmpCst")
            txtFirstExpense.Text = GetDBValue(RowCompany, "CmpExp")
            txtAcctsPayable.Text = GetDBValue(RowCompany, "CmpAPAcc")
            txtDiscRetained.Text = GetDBValue(RowCompany, "CmpDiscAcc")
            txtWrkComp.Text = GetDBValue(RowCompany, "CmpCompAcc")
            txtGenLiab.Text = GetDBValue(RowCompany, "CmpGenLiabilityAcc")
            txtAPRetainage.Text = GetDBValue(RowCompany, "CmpRetnAcc")
            txtRetEarnings.Text = GetDBValue(RowCompany, "CmpGLRetnAcc")
            txtCurrProfit.Text = GetDBValue(RowCompany, "CmpProfitAcc")
            txtBankCharges.Text = GetDBValue(RowCompany, "CmpSerChAcc")
            txtBankInterest.Text = GetDBValue(RowCompany, "CmpIntErndAcc")

            ' A blank flag field means unchecked. CBool raises an error on an empty string, so it
            ' is only called when the field has text. The same guard is used for the other account
            ' flags below.
            If GetDBValue(RowCompany, "CmpWiPAccY") <> "" Then
                chkWIP.Checked = CBool(GetDBValue(RowCompany, "CmpWiPAccY"))
            Else
                chkWIP.Checked = False
            End If
            txtWIP.Text = GetDBValue(RowCompany, "CmpWiPAcc")

            If GetDBValue(RowCompany, "CmpConsAccY") <> "" Then
                chkCOC.Checked = CBool(GetDBValue(RowCompany, "CmpConsAccY"))
            Else
                chkCOC.Checked = False
            End If
            txtCOC.Text = GetDBValue(RowCompany, "CmpConsAcc")

            If GetDBValue(RowCompany, "CmpBillAccY") <> "" Then
                chkBilling.Checked = CBool(GetDBValue(RowCompany, "CmpBillAccY"))
            Else
                chkBilling.Checked = False
            End If
            txtBilling.Text = GetDBValue(RowCompany, "CmpBillAcc")

            If GetDBValue(RowCompany, "CmpRevAccY") <> "" Then
                chkConstRev.Checked = CBool(GetDBValue(RowCompany, "CmpRevAccY"))
            Else
                chkConstRev.Checked = False
            End If
            txtConstRev.Text = GetDBValue(RowCompany, "CmpRevAcc")

            If GetDBValue(RowCompany, "CmpEarnAccY") <> "" Then
                chkEM.Checked = CBool(GetDBValue(RowCompany, "CmpEarnAccY"))
            Else
                chkEM.Checked = False
            End If

            txtEM.Text = GetDBValue(RowCompany, "CmpEarnAcc")

            If GetDBValue(RowCompany, "CmpLoanAccY") <> "" Then
                chkConstLoan.Checked = CBool(GetDBValue(RowCompany, "CmpLoanAccY"))
            Else
                chkConstLoan.Checked = False
            End If
            txtConstLoan.Text = GetDBValue(RowCompany, "CmpLoanAcc")

            ' This flag is passed to CBool without a blank check, so an empty value here would
            ' raise an error.
            If CBool(GetDBValue(RowCompany, "CmpNbrJobs")) = True Then
                chkAutoNbrJobs.CheckState = CheckState.Checked
            Else
                chkAutoNbrJobs.CheckState = CheckState.Unchecked
            End If


            If GetDBValue(RowCompany, "cmpFYStart") <> "" Then
                ' Month() gives 1 to 12, and the combo selects the entry whose value matches that
                ' number. The year is taken from the same stored date in the next block.
                cboFYStartMonth.SelectedValue = Month(CDate(GetDBValue(RowCompany, "cmpFYStart")))
            End If

            If GetDBValue(RowCompany, "cmpFYStart") <> "" Then
                txtFYStartYear.Text = CStr(Year(CDate(GetDBValue(RowCompany, "cmpFYStart"))))
            End If

            If GetDBValue(RowCompany, "cmpFYEnd") <> "" Then
                cboFYEndMonth.SelectedValue = Month(CDate(GetDBValue(RowCompany, "cmpFYEnd")))
            End If

            If GetDBValue(RowCompany, "cmpFYEnd") <> "" Then
                txtFYEndYear.Text = CStr(Year(CDate(GetDBValue(RowCompany, "cmpFYEnd"))))
            End If


            txtPeriod13Cutoff.Text = GetDBValue(RowCompany, "cmpPeriod13Cutoff")


            ' A five-character company number gets a padding zero. For example, "12024" opens
            ' "C012024.mdb", while "123456" opens "C123456.mdb".
            If Len(frmMain.g_CurrentCompanyNumber) = 5 Then
                ChangeCompanyConnection("C0" & frmMain.g_CurrentCompanyNumber.ToString & ".mdb")
            Else
                ChangeCompanyConnection("C" & frmMain.g_CurrentCompanyNumber.ToString & ".mdb")
            End If
            ' The adapters are rebuilt after the connection switch, so APCHK is filled from this
            ' company's file and not from the one opened before.
            InitializeCompanyAdapters()
            daAPCHKAdapter.Fill(frmMain.CometDataSet.APCHK)
            grdChkAccts.DataSource = frmMain.CometDataSet.APCHK
            grdChkAccts.DataMember = frmMain.CometDataSet.APCHK.TableName

            txtPOCopies.Text = GetDBValue(RowCompany, "cmpPONoofInvCopy")
            cboPOFormat.SelectedValue = GetDBValue(RowCompany, "cmpPOInvFormat")
            txtStartInvNo.Text = GetDBValue(RowCompany, "cmpStInvNo")
            txtNoInvCopies.Text = GetDBValue(RowCompany, "cmpNoofInvCopy")
            txtARSalesTaxAcct.Text = GetDBValue(RowCompany, "cmpSalTaxGlAcct")
            txtARRetainage.Text = GetDBValue(RowCompany, "cmpRetainageGlAcct")


        Else
            ' After the message, Close runs the FormClosing handler, which disposes the form;
            ' LoadEditMode and the Load handler both check IsDisposed before going on.
            MsgBox("Error: Company Row Not Found In DataSet", vbOKOnly, "Edit Company Error")
            Me.Close()
            Exit Sub
        End If

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Error marks from an earlier attempt are cleared before the data is validated again.
        ErrorProvider1.Clear()
        ' Only "Add" creates a company; any other mode, Edit included, updates the existing one.
        If FormMode = "Add" Then
            AddCompany()
        Else
            EditCompany()
        End If
    End Sub

End Class
