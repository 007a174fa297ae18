Imports Janus.Windows.GridEX
Imports System.ComponentModel

Partial Public Class frmGNCompany
    Inherits System.Windows.Forms.Form

#Region "Lookups"
    ''' <summary>
    ''' Each picture box's Tag holds the name of the text box it fills, and the same Tag, through
    ''' LookupString, gives the argument passed to ShowDialog. Find searches child containers too,
    ''' since the boxes sit inside tab pages. Tag must name an existing control, or indexing the
    ''' first match fails.
    ''' </summary>
    Private Sub picAccountLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim picPicture As PictureBox
        picPicture = CType(sender, PictureBox)

        'Set the field in frmGLAcctLookup to populate into
        frmGLAcctLookup.DestinationField = Controls.Find(CType(picPicture.Tag, String), True)(0)

        ' display account lookup
        frmGLAcctLookup.ShowDialog(LookupString(picPicture.Tag))

        'reset focus
        Controls.Find(CType(picPicture.Tag, String), True)(0).Select()

        ' Disposing after each use means the next reference to frmGLAcctLookup gets a new default
        ' instance, so no selection carries over between lookups.
        frmGLAcctLookup.Dispose()

    End Sub

    ''' <summary>
    ''' F5 opens the same lookup as the picture boxes; here the text box's own Tag names the control
    ''' to fill. All other keys are ignored.
    ''' </summary>
    Private Sub txtAccountLookup_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        'User pressed F5 capture account
        If e.KeyCode = Windows.Forms.Keys.F5 Then
            Dim txtbPicture As Janus.Windows.GridEX.EditControls.MaskedEditBox
            txtbPicture = CType(sender, Janus.Windows.GridEX.EditControls.MaskedEditBox)

            'Set the field in frmGLAcctLookup to populate into
            frmGLAcctLookup.DestinationField = Controls.Find(CType(txtbPicture.Tag, String), True)(0)

            'display account lookup
            frmGLAcctLookup.ShowDialog(LookupString(txtbPicture.Tag))

            ' Disposed after each use, as in the picture-box lookup, so the next F5 starts with a
            ' new instance.
            frmGLAcctLookup.Dispose()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' The grid allows a description of up to 25 characters and a GL number of up to 13. All
    ''' problems are gathered into one message, and the add is cancelled if there are any. When the
    ''' grid has no rows yet, the row being added is marked default, so a first checking account
    ''' starts as the default.
    ''' </summary>
    Private Sub grdChkAccts_AddingRecord(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles grdChkAccts.AddingRecord
        Dim sErrMsg As String = ""

        ' test header fields
        If Len(grdChkAccts.CurrentRow.Cells.Item("ChkDesc").Text) > 25 Then sErrMsg = sErrMsg & "Chk Description can only be 25 characters long." & vbCrLf
        If Len(grdChkAccts.CurrentRow.Cells.Item("ChkGlNo").Text) > 13 Then sErrMsg = sErrMsg & "Chk Gl No can only be 13 characters long." & vbCrLf

        ' make first account entry default
        If grdChkAccts.GetRows.Length = 0 Then grdChkAccts.CurrentRow.Cells("ChkDefault").Value = True

        ' Errors are collected first so the user sees every problem in one message rather than one
        ' at a time.
        If Len(sErrMsg) > 0 Then
            ' Cancel the add and alert
            e.Cancel = True
            MsgBox(sErrMsg, Microsoft.VisualBasic.MsgBoxStyle.Exclamation, "Validation Error")
        End If
    End Sub

    ''' <summary>
    ''' Keeps at most one checking account marked default: ticking one clears the flag on every
    ''' other row. Unticking does not pick a replacement, so the grid can be left with no default.
    ''' </summary>
    Private Sub grdChkAccts_CellValueChanged(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles grdChkAccts.CellValueChanged
        If e.Column.DataMember = "ChkDefault" Then
            ' if this is set to true ensure all others are false
            If grdChkAccts.GetValue("ChkDefault") = True Then
                Dim row As GridEXRow
                ' GetRow returns the current row. Rows are compared by reference, so only the row
                ' just ticked keeps its flag.
                For Each row In grdChkAccts.GetRows
                    ' dont do this step for the current row
                    If row IsNot grdChkAccts.GetRow Then
                        ' Set all other rows to the default of false
                        row.BeginEdit()
                        row.Cells.Item("ChkDefault").Value = False
                        row.EndEdit()
                    End If
                Next row
            End If
        End If
    End Sub

    ''' <summary>
    ''' DestinationField is cleared because the chosen account is written into the current grid cell
    ''' below rather than into a form control. The lookup is limited to "Asset" accounts. If the
    ''' dialog is closed without OK, the cell is left unchanged.
    ''' </summary>
    Private Sub grdChkAccts_ColumnButtonClick(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles grdChkAccts.ColumnButtonClick
        'Set the field in frmGLAcctLookup to populate into
        frmGLAcctLookup.DestinationField = Nothing
        'display account lookup
        If frmGLAcctLookup.ShowDialog("Asset") = Windows.Forms.DialogResult.OK Then
            ' Both Text and Value are set so the cell shows the account and its stored value
            ' changes with it.
            grdChkAccts.CurrentRow.Cells.Item("ChkGlNo").Text = frmGLAcctLookup.SelectedAccount
            grdChkAccts.CurrentRow.Cells.Item("ChkGlNo").Value = frmGLAcctLookup.SelectedAccount
        End If

        ' Disposed whether or not an account was chosen, so each button click opens a new lookup.
        frmGLAcctLookup.Dispose()

    End Sub

    ''' <summary>
    ''' Pads a one-character company number to two characters, e.g. "7" becomes "07". Blank entries
    ''' and longer ones are left alone.
    ''' </summary>
    Private Sub txtCompanyNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCompanyNo.LostFocus
        'Used to ensure entries in the company table have a leading zero
        If Len(txtCompanyNo.Text) = 1 Then
            txtCompanyNo.Text = "0" & txtCompanyNo.Text
        End If
    End Sub

    ''' <summary>
    ''' ValidateAccts looks up this text in SHACT as it stands, so it has to be normalized here for
    ''' the key to match.
    ''' </summary>
    Private Sub txtFirstBalance_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFirstBalance.LostFocus

        'Ensures they are all in the same format as in the Shact File
        txtFirstBalance.Text = FormatAccountNumber(txtFirstBalance.Text.ToString)
    End Sub
    Private Sub txtARSalesTaxAcct_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtARSalesTaxAcct.LostFocus

        'Ensures they are all in the same format as in the Shact File
        txtARSalesTaxAcct.Text = FormatAccountNumber(txtARSalesTaxAcct.Text.ToString)
    End Sub
    Private Sub txtLastCash_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLastCash.LostFocus

        'Ensures they are all in the same format as in the Shact File
        txtLastCash.Text = FormatAccountNumber(txtLastCash.Text.ToString)
    End Sub
    Private Sub txtFirstCash_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFirstCash.LostFocus
        'Ensures they are all in the same format as in the Shact File
        txtFirstCash.Text = FormatAccountNumber(txtFirstCash.Text.ToString)
    End Sub
    Private Sub txtLastBalance_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLastBalance.LostFocus
        'Ensures they are all in the same format as in the Shact File
        txtLastBalance.Text = FormatAccountNumber(txtLastBalance.Text.ToString)
    End Sub
    Private Sub txtFirstIncome_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFirstIncome.LostFocus
        'Ensures they are all in the same format as in the Shact File
        txtFirstIncome.Text = FormatAccountNumber(txtFirstIncome.Text.ToString)
    End Sub
    Private Sub txtLastIncome_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLastIncome.LostFocus
        'Ensures they are all in the same format as in the Shact File
        txtLastIncome.Text = FormatAccountNumber(txtLastIncome.Text.ToString)
    End Sub
    Private Sub txtLastRevenue_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLastRevenue.LostFocus
        'Ensures they are all in the same format as in the Shact File
        txtLastRevenue.Text = FormatAccountNumber(txtLastRevenue.Text.ToString)
    End Sub
    Private Sub txtFirstCost_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFirstCost.LostFocus
        'Ensures they are all in the same format as in the Shact File
        txtFirstCost.Text = FormatAccountNumber(txtFirstCost.Text.ToString)
    End Sub
    Private Sub txtFirstExpense_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFirstExpense.LostFocus
        'Ensures they are all in the same format as in the Shact File
        txtFirstExpense.Text = FormatAccountNumber(txtFirstExpense.Text.ToString)
    End Sub
    Private Sub txtAcctsPayable_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAcctsPayable.LostFocus
        'Ensures they are all in the same format as in the Shact File
        txtAcctsPayable.Text = FormatAccountNumber(txtAcctsPayable.Text.ToString)
    End Sub

    Private Sub txtDiscRetained_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDiscRetained.LostFocus
        'Ensures they are all in the same format as in the Shact File
        txtDiscRetained.Text = FormatAccountNumber(txtDiscRetained.Text.ToString)
    End Sub
    Private Sub txtWrkComp_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWrkComp.LostFocus
        'Ensures they are all in the same format as in the Shact File
        txtWrkComp.Text = FormatAccountNumber(txtWrkComp.Text.ToString)
    End Sub
    Private Sub txtGenLiab_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGenLiab.LostFocus
        'Ensures they are all in the same format as in the Shact File
        txtGenLiab.Text = FormatAccountNumber(txtGenLiab.Text.ToString)
    End Sub
    Private Sub txtAPRetainage_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAPRetainage.LostFocus
        'Ensures they are all in the same format as in the Shact File
        txtAPRetainage.Text = FormatAccountNumber(txtAPRetainage.Text.ToString)
    End Sub
    Private Sub txtRetEarnings_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRetEarnings.LostFocus
        'Ensures they are all in the same format as in the Shact File
        txtRetEarnings.Text = FormatAccountNumber(txtRetEarnings.Text.ToString)
    End Sub
    Private Sub txtCurrProfit_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCurrProfit.LostFocus
        'Ensures they are all in the same format as in the Shact File
        txtCurrProfit.Text = FormatAccountNumber(txtCurrProfit.Text.ToString)
    End Sub
    Private Sub txtBankCharges_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBankCharges.LostFocus
        'Ensures they are all in the same format as in the Shact File
        txtBankCharges.Text = FormatAccountNumber(txtBankCharges.Text.ToString)
    End Sub
    Private Sub txtBankInterest_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBankInterest.LostFocus
        'Ensures they are all in the same format as in the Shact File
        txtBankInterest.Text = FormatAccountNumber(txtBankInterest.Text.ToString)
    End Sub
    Private Sub txtARRetainage_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtARRetainage.LostFocus
        'Ensures they are all in the same format as in the Shact File
        txtARRetainage.Text = FormatAccountNumber(txtARRetainage.Text.ToString)
    End Sub

#Region "Validation"


    ''' <summary>
    ''' Like ValidateAccts, this only ever sets bFormValid to False and adds errors. Nothing here
    ''' clears an error once set, so the flag must be True before the checks run. Every failed
    ''' option is marked, and each one moves the form to UiTabPage4.
    ''' </summary>
    Private Sub ValidateAutoAccts()
        If chkWIP.Checked = True AndAlso txtWIP.Text = String.Empty Then
            Me.ErrorProvider1.SetError(Me.picWIP, "Account Number sequence must be entered if Auto Account option is selected.")
            bFormValid = False
            Me.UiTab1.SelectedTab = Me.UiTabPage4
        End If
        If chkCOC.Checked = True AndAlso txtCOC.Text = String.Empty Then
            Me.ErrorProvider1.SetError(Me.picCOC, "Account Number sequence must be entered if Auto Account option is selected.")
            bFormValid = False
            Me.UiTab1.SelectedTab = Me.UiTabPage4
        End If
        If chkBilling.Checked = True AndAlso txtBilling.Text = String.Empty Then
            Me.ErrorProvider1.SetError(Me.picBilling, "Account Number sequence must be entered if Auto Account option is selected.")
            bFormValid = False
            Me.UiTab1.SelectedTab = Me.UiTabPage4
        End If
        If chkConstRev.Checked = True AndAlso txtConstRev.Text = String.Empty Then
            Me.ErrorProvider1.SetError(Me.picConstRev, "Account Number sequence must be entered if Auto Account option is selected.")
            bFormValid = False
            Me.UiTab1.SelectedTab = Me.UiTabPage4
        End If
        If chkEM.Checked = True AndAlso txtEM.Text = String.Empty Then
            Me.ErrorProvider1.SetError(Me.picEM, "Account Number sequence must be entered if Auto Account option is selected.")
            bFormValid = False
            Me.UiTab1.SelectedTab = Me.UiTabPage4
        End If
        If chkConstLoan.Checked = True AndAlso txtConstLoan.Text = String.Empty Then
            Me.ErrorProvider1.SetError(Me.picConstLoan, "Account Number sequence must be entered if Auto Account option is selected.")
            bFormValid = False
            Me.UiTab1.SelectedTab = Me.UiTabPage4
        End If
    End Sub

    ''' <summary>
    ''' Blank fields are optional and skipped. A filled field must match an ActAcct key in
    ''' frmMain.CometDataSet.SHACT exactly as it stands, which is why the boxes are passed through
    ''' FormatAccountNumber on LostFocus. Every failure is marked, not just the first. The tab left
    ''' selected is that of the last failing field, so an AR failure on UiTabPage7 wins over earlier
    ''' ones on UiTabPage3.
    ''' </summary>
    Private Sub ValidateAccts()
        Dim ShActRow As CometDatabaseDataSet.SHACTRow

        If txtFirstBalance.Text <> "" Then
            ' FindByActAcct returns Nothing when no row has that key, which is what marks the
            ' account invalid.
            ShActRow = frmMain.CometDataSet.SHACT.FindByActAcct(txtFirstBalance.Text)
            If ShActRow Is Nothing Then
                Me.ErrorProvider1.SetError(Me.picFirstBalance, "Invalid Account")
                bFormValid = False
                Me.UiTab1.SelectedTab = Me.UiTabPage3
            End If
        End If
        If txtLastBalance.Text <> "" Then
            ShActRow = frmMain.CometDataSet.SHACT.FindByActAcct(txtLastBalance.Text)
            If ShActRow Is Nothing Then
                Me.ErrorProvider1.SetError(Me.picLastBalance, "Invalid Account")
                bFormValid = False
                Me.UiTab1.SelectedTab = Me.UiTabPage3
            End If
        End If
        If txtFirstCash.Text <> "" Then
            ShActRow = frmMain.CometDataSet.SHACT.FindByActAcct(txtFirstCash.Text)
            If ShActRow Is Nothing Then
                Me.ErrorProvider1.SetError(Me.picFirstCash, "Invalid Account")
                bFormValid = False
                Me.UiTab1.SelectedTab = Me.UiTabPage3
            End If
        End If
        If txtLastCash.Text <> "" Then
            ShActRow = frmMain.CometDataSet.SHACT.FindByActAcct(txtLastCash.Text)
            If ShActRow Is Nothing Then
                Me.ErrorProvider1.SetError(Me.picLastCash, "Invalid Account")
                bFormValid = False
                Me.UiTab1.SelectedTab = Me.UiTabPage3
            End If
        End If
        If txtFirstIncome.Text <> "" Then
            ShActRow = frmMain.CometDataSet.SHACT.FindByActAcct(txtFirstIncome.Text)
            If ShActRow Is Nothing Then
                Me.ErrorProvider1.SetError(Me.picFirstIncome, "Invalid Account")
                bFormValid = False
                Me.UiTab1.SelectedTab = Me.UiTabPage3
            End If
        End If
        If txtLastIncome.Text <> "" Then
            ShActRow = frmMain.CometDataSet.SHACT.FindByActAcct(txtLastIncome.Text)
            If ShActRow Is Nothing Then
                Me.ErrorProvider1.SetError(Me.picLastIncome, "Invalid Account")
                bFormValid = False
                Me.UiTab1.SelectedTab = Me.UiTabPage3
            End If
        End If
        If txtLastRevenue.Text <> "" Then
            ShActRow = frmMain.CometDataSet.SHACT.FindByActAcct(txtLastRevenue.Text)
            If ShActRow Is Nothing Then
                Me.ErrorProvider1.SetError(Me.picLastRevenue, "Invalid Account")
                bFormValid = False
                Me.UiTab1.SelectedTab = Me.UiTabPage3
            End If
        End If
        If txtFirstCost.Text <> "" Then
            ShActRow = frmMain.CometDataSet.SHACT.FindByActAcct(txtFirstCost.Text)
            If ShActRow Is Nothing Then
                Me.ErrorProvider1.SetError(Me.picFirstCost, "Invalid Account")
                bFormValid = False
                Me.UiTab1.SelectedTab = Me.UiTabPage3
            End If
        End If
        If txtFirstExpense.Text <> "" Then
            ShActRow = frmMain.CometDataSet.SHACT.FindByActAcct(txtFirstExpense.Text)
            If ShActRow Is Nothing Then
                Me.ErrorProvider1.SetError(Me.picFirstExpense, "Invalid Account")
                bFormValid = False
                Me.UiTab1.SelectedTab = Me.UiTabPage3
            End If
        End If
        If txtAcctsPayable.Text <> "" Then
            ShActRow = frmMain.CometDataSet.SHACT.FindByActAcct(txtAcctsPayable.Text)
            If ShActRow Is Nothing Then
                Me.ErrorProvider1.SetError(Me.picAcctsPayable, "Invalid Account")
                bFormValid = False
                Me.UiTab1.SelectedTab = Me.UiTabPage3
            End If
        End If
        If txtDiscRetained.Text <> "" Then
            ShActRow = frmMain.CometDataSet.SHACT.FindByActAcct(txtDiscRetained.Text)
            If ShActRow Is Nothing Then
                Me.ErrorProvider1.SetError(Me.picDiscRetained, "Invalid Account")
                bFormValid = False
                Me.UiTab1.SelectedTab = Me.UiTabPage3
            End If
        End If
        If txtRetEarnings.Text <> "" Then
            ShActRow = frmMain.CometDataSet.SHACT.FindByActAcct(txtRetEarnings.Text)
            If ShActRow Is Nothing Then
                Me.ErrorProvider1.SetError(Me.picRetEarnings, "Invalid Account")
                bFormValid = False
                Me.UiTab1.SelectedTab = Me.UiTabPage3
            End If
        End If
        If txtCurrProfit.Text <> "" Then
            ShActRow = frmMain.CometDataSet.SHACT.FindByActAcct(txtCurrProfit.Text)
            If ShActRow Is Nothing Then
                Me.ErrorProvider1.SetError(Me.picCurrProfit, "Invalid Account")
                bFormValid = False
                Me.UiTab1.SelectedTab = Me.UiTabPage3
            End If
        End If
        If txtBankCharges.Text <> "" Then
            ShActRow = frmMain.CometDataSet.SHACT.FindByActAcct(txtBankCharges.Text)
            If ShActRow Is Nothing Then
                Me.ErrorProvider1.SetError(Me.picBankCharges, "Invalid Account")
                bFormValid = False
                Me.UiTab1.SelectedTab = Me.UiTabPage3
            End If
        End If
        If txtBankInterest.Text <> "" Then
            ShActRow = frmMain.CometDataSet.SHACT.FindByActAcct(txtBankInterest.Text)
            If ShActRow Is Nothing Then
                Me.ErrorProvider1.SetError(Me.picBankInterest, "Invalid Account")
                bFormValid = False
                Me.UiTab1.SelectedTab = Me.UiTabPage3
            End If
        End If
        If txtARSalesTaxAcct.Text <> "" Then
            ShActRow = frmMain.CometDataSet.SHACT.FindByActAcct(txtARSalesTaxAcct.Text)
            If ShActRow Is Nothing Then
                Me.ErrorProvider1.SetError(Me.picARSalesTax, "Invalid Account")
                bFormValid = False
                ' AR accounts sit on UiTabPage7, so failures here switch to that page instead of
                ' UiTabPage3.
                Me.UiTab1.SelectedTab = Me.UiTabPage7
            End If
        End If
        If txtARRetainage.Text <> "" Then
            ShActRow = frmMain.CometDataSet.SHACT.FindByActAcct(txtARRetainage.Text)
            If ShActRow Is Nothing Then
                Me.ErrorProvider1.SetError(Me.picARRetainage, "Invalid Account")
                bFormValid = False
                Me.UiTab1.SelectedTab = Me.UiTabPage7
            End If
        End If

    End Sub
#End Region

    ''' <summary>
    ''' The fiscal year always spans twelve months and ends the month before it starts. Starting in
    ''' the first month (index 0) ends in the last month (index 11) of the same year. Any later
    ''' start ends one month earlier in the next year. For example, start index 6 in 2023 gives end
    ''' index 5 in 2024. When a later month is picked, txtFYStartYear must already hold a number,
    ''' since CDbl converts it.
    ''' </summary>
    Private Sub cboFYStartMonth_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFYStartMonth.SelectedIndexChanged
        If cboFYStartMonth.SelectedIndex = 0 Then
            cboFYEndMonth.SelectedIndex = 11
            txtFYEndYear.Text = txtFYStartYear.Text
        Else
            cboFYEndMonth.SelectedIndex = cboFYStartMonth.SelectedIndex - 1
            txtFYEndYear.Text = CDbl(txtFYStartYear.Text) + 1
        End If
    End Sub
End Class
