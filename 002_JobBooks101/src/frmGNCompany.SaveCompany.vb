' Creates and edits company records for the add/edit company dialog, and wires its G/L account
' lookup controls. AddCompany and EditCompany both call ValidateForm first and then SetCompanyRow,
' which copies the form into an SHCMP row. Both then save through the form's adapters, set
' DialogResult and close. Adding a company also creates two database files from templates and
' switches the company connection to the new file. It can then empty the copied accounts or
' phases, and it inserts an admin user row before saving the company row. FormMode ("Add" or
' "Edit") decides which fields SetCompanyRow writes and which checks ValidateForm applies.
Imports System.IO

Partial Public Class frmGNCompany
    Inherits System.Windows.Forms.Form

    Private Sub AddCompany()
        If ValidateForm() Then
            ' The row is created detached and is only added to SHCMP after the database files,
            ' adapters and admin user are set up, so a failure before that leaves no company row
            ' in the table.
            Dim CompanyRow As MainDataSet.SHCMPRow = frmMain.MainDataSet.SHCMP.NewSHCMPRow()
            CompanyRow = SetCompanyRow(CompanyRow)

            Dim sourceFile As String = frmMain.g_DatabasePath & "\DBTemplate_Company.mdb"
            ' The file name joins the number and year text with no separator: company 12, year
            ' 2024 gives C122024.mdb here and CP122024.mdb below. File.Copy without overwrite
            ' throws if the target exists; ValidateForm rejects an existing C file only in Add
            ' mode.
            File.Copy(sourceFile, frmMain.g_DatabasePath & "\C" & Me.txtCompanyNo.Text & Me.txtCompanyYear.Text & ".mdb")

            sourceFile = frmMain.g_DatabasePath & "\DBTemplate_Payroll.mdb"
            File.Copy(sourceFile, frmMain.g_DatabasePath & "\CP" & Me.txtCompanyNo.Text & Me.txtCompanyYear.Text & ".mdb")

            ' The connection must point at the new C file before InitializeCompanyAdapters, so
            ' that the SHACT and JCSPH adapters below read and write the copied database and not
            ' the previous company's.
            Call ChangeCompanyConnection("C" & Me.txtCompanyNo.Text & Me.txtCompanyYear.Text & ".mdb")
            InitializeCompanyAdapters()

            'Copy Default Accounts and Phases
            If MsgBox("Do you want to use the Default Chart of Accounts?", MsgBoxStyle.YesNo, "Default Chart of Accounts") = MsgBoxResult.No Then
                ' Fill leaves every loaded row Unchanged, so Delete only marks it Deleted and the
                ' loop's collection keeps its size. The Update that follows sends the deletes,
                ' leaving the new company with an empty chart of accounts.
                daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
                Dim DefaultAcct As CometDatabaseDataSet.SHACTRow
                For Each DefaultAcct In frmMain.CometDataSet.SHACT
                    DefaultAcct.Delete()
                Next

                daSHACTAdapter.Update(frmMain.CometDataSet.SHACT)
                MsgBox("Don't forget to set your G/L and Auto Account defaults on the company" & vbLf & "setup screen once you get your Chart Of Accounts completed.", MsgBoxStyle.OkOnly, "G/L Accounts")
            Else
                ' Only the Yes branch fills the company row's G/L defaults; after No those fields
                ' are left as SetCompanyRow set them, which in Add mode is nothing.
                CompanyRow = SetDefaultAccounts(CompanyRow)
            End If
            If MsgBox("Do you want to use the Default Cost Phase List?", MsgBoxStyle.YesNo, "Default Chart of Accounts") = MsgBoxResult.No Then
                ' The same fill, mark-deleted and update sequence as above, this time emptying the
                ' cost phase table copied from the template.
                daJCSPHAdapter.Fill(frmMain.CometDataSet.JCSPH)
                Dim DefaultAcct As CometDatabaseDataSet.JCSPHRow
                For Each DefaultAcct In frmMain.CometDataSet.JCSPH
                    DefaultAcct.Delete()
                Next

                daJCSPHAdapter.Update(frmMain.CometDataSet.JCSPH)
            End If

            Dim newRow As MainDataSet.SHADMRow = frmMain.MainDataSet.SHADM.NewSHADMRow()
            With newRow
                ' UsrCmpNo uses the same number-and-year value as CmpNo (12 and 2024 give 122024),
                ' which ties this admin user to the new company.
                .UsrCmpNo = CInt(txtCompanyNo.Text & txtCompanyYear.Text)
                .UsrAccCode = "ADMN3"
                .UsrAccName = "ADMN3"
                .UsrPassword = "<DEFAULT_ADMIN_PASSWORD>"
                .UsrEnable = True
                .UsrAdmin = True
            End With
            frmMain.MainDataSet.SHADM.AddSHADMRow(newRow)

            ' The admin user is saved before the company row is added and saved, so the user row
            ' is written even if the company update then fails.
            daAdminUsers.Update(frmMain.MainDataSet.SHADM)

            frmMain.MainDataSet.SHCMP.AddSHCMPRow(CompanyRow)
            daCompanies.Update(frmMain.MainDataSet.SHCMP)

            ' The login-as-different-user button follows the password checkbox, which
            ' SetCompanyRow also stores in CmpResB.
            If chkPasswords.Checked = True Then
                frmMain.cmdLogInAsDifferentUser.Enabled = True
            Else
                frmMain.cmdLogInAsDifferentUser.Enabled = False
            End If

            DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Fills the G/L range and special-account fields with fixed account numbers and turns on every
    ''' special-account flag. Used only when a new company keeps the default chart, so the numbers
    ''' match the accounts copied from the template.
    ''' </summary>
    Private Function SetDefaultAccounts(ByVal CompanyRow As MainDataSet.SHCMPRow) As MainDataSet.SHCMPRow
        CompanyRow.BeginEdit()
        With CompanyRow
            .CmpBS = "000-098-00000"
            .CmpBSL = "000-299-99999"
            .CmpCsh = "000-100-00000"
            .CmpCshL = "000-100-99999"
            .CmpPL = "000-300-00000"
            .CmpPLL = "000-999-99998"
            .CmpSlsL = "000-399-99998"
            .CmpCst = "000-400-00000"
            .CmpExp = "000-500-00000"
            .CmpAPAcc = "000-205-00000"
            .CmpDiscAcc = "000-490-00000"
            .CmpCompAcc = "000-206-00000"
            .CmpGenLiabilityAcc = "000-206-00100"
            .CmpRetnAcc = "000-207-00000"
            .CmpGLRetnAcc = "000-279-00000"
            .CmpProfitAcc = "000-280-00000"
            .CmpSerChAcc = "000-504-00000"
            .CmpIntErndAcc = "000-350-00000"
            .CmpWiPAccY = True
            .CmpWiPAcc = "000-125-00000"
            .CmpConsAccY = True
            .CmpConsAcc = "000-420-00000"
            .CmpBillAccY = True
            .CmpBillAcc = "000-000-00000"
            .CmpRevAccY = True
            .CmpRevAcc = "000-301-00000"
            .CmpEarnAccY = True
            .CmpEarnAcc = "000-255-00000"
            .CmpLoanAccY = True
            .CmpLoanAcc = "000-260-00000"
        End With
        CompanyRow.EndEdit()
        Return CompanyRow
    End Function

    Private Sub EditCompany()
        If ValidateForm() Then
            ' Looks the row up by the current company number, so that company must already be in
            ' SHCMP; SetCompanyRow uses the returned row directly.
            Dim CompanyRow As MainDataSet.SHCMPRow = frmMain.MainDataSet.SHCMP.FindByCmpNo(CInt(frmMain.g_CurrentCompanyNumber))
            CompanyRow = SetCompanyRow(CompanyRow)
            daCompanies.Update(frmMain.MainDataSet.SHCMP)

            ' APCHK is saved together with the company record, so any pending changes in that
            ' table are written on each successful edit.
            daAPCHKAdapter.Update(frmMain.CometDataSet.APCHK)

            If chkPasswords.Checked = True Then
                frmMain.cmdLogInAsDifferentUser.Enabled = True
            Else
                frmMain.cmdLogInAsDifferentUser.Enabled = False
            End If

            DialogResult = Windows.Forms.DialogResult.OK
            Close()
        End If
    End Sub

    ''' <summary>
    ''' Copies the form into the given row and returns the same row. Numeric conversions such as
    ''' CByte, CShort and CSng throw on text they cannot convert, and CByte also throws above 255.
    ''' </summary>
    Private Function SetCompanyRow(ByVal CompanyRow As MainDataSet.SHCMPRow) As MainDataSet.SHCMPRow
        CompanyRow.BeginEdit()
        With CompanyRow
            ' CmpNo is rebuilt from the number and year text on every save, while CmpDBName keeps
            ' only the number part.
            .CmpNo = CInt(Me.txtCompanyNo.Text & Me.txtCompanyYear.Text)
            .CmpDBName = txtCompanyNo.Text
            .CmpName = txtCompanyName.Text
            .CmpAdd1 = txtAddr1.Text
            .CmpAdd2 = txtAddr2.Text
            .CmpAdd3 = txtAddr3.Text
            .CmpCity = txtCity.Text
            .CmpSt = txtState.Text
            .CmpZip = txtZip.Text
            .CmpPhon = txtPhoneNo.Text
            .CmpFax = txtFaxNo.Text
            .CmpEMal = txtEmail.Text
            .CmpWeb = txtWebSite.Text
            .CmpFedId = txtFedID.Text
            .cmpStateID = txtStateID.Text
            ' The combo values are only written when an item is selected, so with no selection the
            ' row keeps its earlier value.
            If cboJCType.SelectedIndex >= 0 Then
                .CmpJC = CStr(cboJCType.SelectedItem.Value)
            End If
            .CmpResB = chkPasswords.Checked
            If cboReportsDest.SelectedIndex >= 0 Then
                .CmpDest = CStr(cboReportsDest.SelectedItem.Value)
            End If
            .CmpCopiesOfAPChk = CByte(txtNoChkCopies.Text)
            .CmpPRPort = txtNoChkLineFeeds.Text
            .cmpW2LF = CShort(txtNo1099LineFeeds.Text)
            .CmpAPJnl = chkPrtAuditTrails.Checked
            .CmpJCJnl = chkPrtOverEstimate.Checked
            ' A new company's fiscal year is the calendar year typed in: year 2024 gives
            ' 01/01/2024 to 12/31/2024, with period 13 cutoff 12/31/2024. CDate parses these
            ' strings with the current culture's date order.
            If FormMode = "Add" Then
                .cmpFYStart = CDate("01/01/" & txtCompanyYear.Text)
                .cmpFYEnd = CDate("12/31/" & txtCompanyYear.Text)
                .cmpPeriod13Cutoff = CDate("12/31/" & txtCompanyYear.Text)
            End If
            If FormMode = "Edit" Then
                .CmpBS = txtFirstBalance.Text
                .CmpBSL = txtLastBalance.Text
                .CmpCsh = txtFirstCash.Text
                .CmpCshL = txtLastCash.Text
                .CmpPL = txtFirstIncome.Text
                .CmpPLL = txtLastIncome.Text
                .CmpSlsL = txtLastRevenue.Text
                .CmpCst = txtFirstCost.Text
                .CmpExp = txtFirstExpense.Text
                .CmpAPAcc = txtAcctsPayable.Text
                .CmpDiscAcc = txtDiscRetained.Text
                .CmpCompAcc = txtWrkComp.Text
                .CmpGenLiabilityAcc = txtGenLiab.Text
                .CmpRetnAcc = txtAPRetainage.Text
                .CmpGLRetnAcc = txtRetEarnings.Text
                .CmpProfitAcc = txtCurrProfit.Text
                .CmpSerChAcc = txtBankCharges.Text
                .CmpIntErndAcc = txtBankInterest.Text
                .CmpWiPAccY = CBool(chkWIP.Checked)
                .CmpWiPAcc = txtWIP.Text
                .CmpConsAccY = chkCOC.Checked
                .CmpConsAcc = txtCOC.Text
                .CmpBillAccY = chkBilling.Checked
                .CmpBillAcc = txtBilling.Text
                .CmpRevAccY = chkConstRev.Checked
                .CmpRevAcc = txtConstRev.Text
                .CmpEarnAccY = chkEM.Checked
                .CmpEarnAcc = txtEM.Text
                .CmpLoanAccY = chkConstLoan.Checked
                .CmpLoanAcc = txtConstLoan.Text
                .CmpNbrJobs = chkAutoNbrJobs.Checked
                ' The FY start is the first of the chosen month. The FY end is the last day of its
                ' month, found with DaysInMonth; for example, month 2 of 2024 gives 29, so
                ' "2/29/2024".
                .cmpFYStart = CDate(cboFYStartMonth.SelectedItem.Value.ToString & "/01/" & txtFYStartYear.Text.ToString)
                .cmpFYEnd = CDate(cboFYEndMonth.SelectedItem.Value.ToString & "/" & _
                Date.DaysInMonth(CInt(txtFYEndYear.Text), CInt(cboFYEndMonth.SelectedValue.ToString)).ToString & "/" & _
                txtFYEndYear.Text.ToString)
                .cmpPeriod13Cutoff = CDate(txtPeriod13Cutoff.Text)
                .cmpPONoofInvCopy = txtPOCopies.Text
                If cboPOFormat.SelectedIndex >= 0 Then
                    .cmpPOInvFormat = CStr(cboPOFormat.SelectedItem.Value)
                End If
                .cmpStInvNo = txtStartInvNo.Text
                .cmpNoofInvCopy = CSng(txtNoInvCopies.Text)
                ' Blank sales tax and retainage boxes leave the stored accounts unchanged rather
                ' than clearing them.
                If Not IsBlank(txtARSalesTaxAcct.Text) Then
                    .cmpSalTaxGlAcct = txtARSalesTaxAcct.Text
                End If
                If Not IsBlank(txtARRetainage.Text) Then
                    .cmpRetainageGlAcct = txtARRetainage.Text
                End If
            End If
        End With
        CompanyRow.EndEdit()
        Return CompanyRow
    End Function

    ''' <summary>
    ''' Resets the shared bFormValid flag to True, and each failing check clears it and puts a
    ''' message on the control concerned. The flag is returned only after ValidateAccts and
    ''' ValidateAutoAccts run, so whatever they set on it counts too. Where several checks fail, the
    ''' last one to select a tab decides which tab is shown.
    ''' </summary>
    Private Function ValidateForm() As Boolean
        bFormValid = True

        If Not IsNumeric(txtCompanyNo.Text) Then
            bFormValid = False
            ErrorProvider1.SetError(txtCompanyNo, "Company No. must be a valid numeric value.")
        End If

        If IsBlank(txtCompanyName.Text) Then
            bFormValid = False
            ErrorProvider1.SetError(txtCompanyName, "Company Name is required.")
        End If

        If Not IsNumeric(txtCompanyYear.Text) Then
            bFormValid = False
            ErrorProvider1.SetError(txtCompanyYear, "Company Year must be a valid numeric value.")
        End If

        If FormMode = "Add" Then
            ' This existence check is made only in Add mode and only for the C file, which is the
            ' first file AddCompany copies.
            If File.Exists(frmMain.g_DatabasePath & "\C" & txtCompanyNo.Text & txtCompanyYear.Text & ".mdb") Then
                bFormValid = False
                ErrorProvider1.SetError(txtCompanyNo, "Database already exists.")
            End If
        End If

        If txtNoChkCopies.Value = 0 Then
            bFormValid = False
            ErrorProvider1.SetError(txtNoChkCopies, "No. of Check Copies must be at least 1.")
            UiTabPage2.Selected = True
        End If
        Dim firstdayFY As Date
        Dim lastdayFY As Date
        If FormMode = "Edit" Then
            'back end validation for non-date fields that need to be date fields:
            If cboFYStartMonth.SelectedItem Is Nothing OrElse Not IsDate(cboFYStartMonth.SelectedItem.Value.ToString & "/01/" & txtFYStartYear.Text.ToString) Then
                bFormValid = False
                ErrorProvider1.SetError(txtFYStartYear, "FYStart must be a valid month and year.")
                UiTabPage4.Selected = True
            End If
            If cboFYEndMonth.SelectedItem Is Nothing OrElse Not IsDate(cboFYEndMonth.SelectedItem.Value.ToString & "/01/" & txtFYEndYear.Text.ToString) Then
                bFormValid = False
                ErrorProvider1.SetError(txtFYEndYear, "FYEnd must be a valid month and year.")
                UiTabPage4.Selected = True
            End If
            If Not IsDate(txtPeriod13Cutoff.Text) Then
                bFormValid = False
                ErrorProvider1.SetError(txtPeriod13Cutoff, "Period13Cutoff must be a valid date.")
                UiTabPage4.Selected = True
            End If

            'Make sure period13cutoff is greater than or equal to FYEnd
            If cboFYEndMonth.SelectedItem IsNot Nothing AndAlso IsDate(cboFYEndMonth.SelectedItem.Value.ToString & "/01/" & txtFYEndYear.Text.ToString) AndAlso IsDate(txtPeriod13Cutoff.Text) Then
                ' Despite its name, firstdayFY holds the last day of the FY end month. With month
                ' 12 and year 2024 it is 12/31/2024, and a cutoff before that fails.
                firstdayFY = CDate(cboFYEndMonth.SelectedItem.Value.ToString & "/" & Date.DaysInMonth(CInt(txtFYEndYear.Text), CInt(cboFYEndMonth.SelectedValue.ToString)).ToString & "/" & txtFYEndYear.Text.ToString)
                If CDate(txtPeriod13Cutoff.Text) < firstdayFY Then
                    bFormValid = False
                    ErrorProvider1.SetError(txtPeriod13Cutoff, "Period13Cutoff must be greater than or equal to FYEnd: " & firstdayFY.Date.ToShortDateString & ".")
                    UiTabPage4.Selected = True
                End If
            End If

            If cboFYEndMonth.SelectedValue IsNot Nothing AndAlso cboFYEndMonth.Text <> String.Empty AndAlso IsDate(cboFYEndMonth.SelectedValue.ToString & "/1" & "/" & txtFYEndYear.Text.ToString) _
                And IsDate(txtPeriod13Cutoff.Text) Then
                ' The first of the FY end month, plus one month, minus one day gives that month's
                ' last day. For 12/2024 that is 12/31/2024, and AddMonths(2) gives 2/28/2025,
                ' clamped because February 2025 has 28 days. So the cutoff must fall between
                ' 12/31/2024 and 2/28/2025.
                lastdayFY = CDate(cboFYEndMonth.SelectedValue.ToString & "/1" & "/" & txtFYEndYear.Text.ToString).AddMonths(1).AddDays(-1).Date
                If CDate(txtPeriod13Cutoff.Text) > lastdayFY.AddMonths(2) Then
                    bFormValid = False
                    ErrorProvider1.SetError(txtPeriod13Cutoff, "Period13Cutoff cannot be greater than " & lastdayFY.AddMonths(2).Date.ToShortDateString)
                    UiTabPage4.Selected = True
                End If
            End If

        End If

        ValidateAccts()
        ValidateAutoAccts()

        Return bFormValid
    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel closes the dialog without validating or saving anything.
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    ''' <summary>
    ''' Attaches one shared click handler to 26 lookup pictures and one shared KeyDown handler to
    ''' the 26 matching account boxes. AddHandler does not check for earlier attachments, so calling
    ''' this twice would run each handler twice per event.
    ''' </summary>
    Private Sub LoadAccountLookups()
        AddHandler Me.picFirstBalance.Click, AddressOf picAccountLookup_Click
        AddHandler Me.picLastBalance.Click, AddressOf picAccountLookup_Click
        AddHandler Me.picFirstCash.Click, AddressOf picAccountLookup_Click
        AddHandler Me.picLastCash.Click, AddressOf picAccountLookup_Click
        AddHandler Me.picFirstIncome.Click, AddressOf picAccountLookup_Click
        AddHandler Me.picLastIncome.Click, AddressOf picAccountLookup_Click
        AddHandler Me.picLastRevenue.Click, AddressOf picAccountLookup_Click
        AddHandler Me.picFirstCost.Click, AddressOf picAccountLookup_Click
        AddHandler Me.picFirstExpense.Click, AddressOf picAccountLookup_Click
        AddHandler Me.picAcctsPayable.Click, AddressOf picAccountLookup_Click
        AddHandler Me.picDiscRetained.Click, AddressOf picAccountLookup_Click
        AddHandler Me.picWrkComp.Click, AddressOf picAccountLookup_Click
        AddHandler Me.picGenLiab.Click, AddressOf picAccountLookup_Click
        AddHandler Me.picAPRetainage.Click, AddressOf picAccountLookup_Click
        AddHandler Me.picRetEarnings.Click, AddressOf picAccountLookup_Click
        AddHandler Me.picCurrProfit.Click, AddressOf picAccountLookup_Click
        AddHandler Me.picBankCharges.Click, AddressOf picAccountLookup_Click
        AddHandler Me.picBankInterest.Click, AddressOf picAccountLookup_Click
        AddHandler Me.picWIP.Click, AddressOf picAccountLookup_Click
        AddHandler Me.picCOC.Click, AddressOf picAccountLookup_Click
        AddHandler Me.picBilling.Click, AddressOf picAccountLookup_Click
        AddHandler Me.picConstRev.Click, AddressOf picAccountLookup_Click
        AddHandler Me.picEM.Click, AddressOf picAccountLookup_Click
        AddHandler Me.picConstLoan.Click, AddressOf picAccountLookup_Click
        AddHandler Me.picARSalesTax.Click, AddressOf picAccountLookup_Click
        AddHandler Me.picARRetainage.Click, AddressOf picAccountLookup_Click

        AddHandler Me.txtFirstBalance.KeyDown, AddressOf txtAccountLookup_KeyDown
        AddHandler Me.txtLastBalance.KeyDown, AddressOf txtAccountLookup_KeyDown
        AddHandler Me.txtFirstCash.KeyDown, AddressOf txtAccountLookup_KeyDown
        AddHandler Me.txtLastCash.KeyDown, AddressOf txtAccountLookup_KeyDown
        AddHandler Me.txtFirstIncome.KeyDown, AddressOf txtAccountLookup_KeyDown
        AddHandler Me.txtLastIncome.KeyDown, AddressOf txtAccountLookup_KeyDown
        AddHandler Me.txtLastRevenue.KeyDown, AddressOf txtAccountLookup_KeyDown
        AddHandler Me.txtFirstCost.KeyDown, AddressOf txtAccountLookup_KeyDown
        AddHandler Me.txtFirstExpense.KeyDown, AddressOf txtAccountLookup_KeyDown
        AddHandler Me.txtAcctsPayable.KeyDown, AddressOf txtAccountLookup_KeyDown
        AddHandler Me.txtDiscRetained.KeyDown, AddressOf txtAccountLookup_KeyDown
        AddHandler Me.txtWrkComp.KeyDown, AddressOf txtAccountLookup_KeyDown
        AddHandler Me.txtGenLiab.KeyDown, AddressOf txtAccountLookup_KeyDown
        AddHandler Me.txtAPRetainage.KeyDown, AddressOf txtAccountLookup_KeyDown
        AddHandler Me.txtRetEarnings.KeyDown, AddressOf txtAccountLookup_KeyDown
        AddHandler Me.txtCurrProfit.KeyDown, AddressOf txtAccountLookup_KeyDown
        AddHandler Me.txtBankCharges.KeyDown, AddressOf txtAccountLookup_KeyDown
        AddHandler Me.txtBankInterest.KeyDown, AddressOf txtAccountLookup_KeyDown
        AddHandler Me.txtWIP.KeyDown, AddressOf txtAccountLookup_KeyDown
        AddHandler Me.txtCOC.KeyDown, AddressOf txtAccountLookup_KeyDown
        AddHandler Me.txtBilling.KeyDown, AddressOf txtAccountLookup_KeyDown
        AddHandler Me.txtConstRev.KeyDown, AddressOf txtAccountLookup_KeyDown
        AddHandler Me.txtEM.KeyDown, AddressOf txtAccountLookup_KeyDown
        AddHandler Me.txtConstLoan.KeyDown, AddressOf txtAccountLookup_KeyDown
        AddHandler Me.txtARSalesTaxAcct.KeyDown, AddressOf txtAccountLookup_KeyDown
        AddHandler Me.txtARRetainage.KeyDown, AddressOf txtAccountLookup_KeyDown

    End Sub
    ''' <summary>
    ''' Maps an account text box name to a string naming a group of accounts, which can be shared by
    ''' several boxes. Any name not listed, txtBilling among them, gives Nothing.
    ''' </summary>
    Private Function LookupString(ByVal Tag As String) As Object
        Select Case Tag
            Case "txtFirstBalance" : Return "All Asset"
            Case "txtLastBalance" : Return "Asset_Liab_and_Equity"
            Case "txtFirstCash" : Return "All Asset"
            Case "txtLastCash" : Return "All Asset"
            Case "txtFirstIncome" : Return "Income_and_Expense"
            Case "txtLastIncome" : Return "Inc_and_Exp_and_Equity"
            Case "txtLastRevenue" : Return "All Income"
            Case "txtFirstCost" : Return "All Expense"
            Case "txtFirstExpense" : Return "All Expense"
            Case "txtAcctsPayable" : Return "Liability"
            Case "txtDiscRetained" : Return "Income_and_Expense"
            Case "txtWrkComp" : Return "Liability"
            Case "txtGenLiab" : Return "Liability"
            Case "txtAPRetainage" : Return "Liability"
            Case "txtRetEarnings" : Return "Equity"
            Case "txtCurrProfit" : Return "Equity"
            Case "txtBankCharges" : Return "Expense"
            Case "txtBankInterest" : Return "Income"
            Case "txtWIP" : Return "Sch_Asset"
            Case "txtCOC" : Return "Sch_Expense"
            Case "txtConstRev" : Return "Sch_Income"
            Case "txtEM" : Return "Sch_Liability"
            Case "txtConstLoan" : Return "Sch_Liability"
            Case "txtARSalesTaxAcct" : Return "Postable"
            Case "txtARRetainage" : Return "Postable"
        End Select
        Return Nothing
    End Function


End Class
