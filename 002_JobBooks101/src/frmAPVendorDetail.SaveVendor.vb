' Saves vendor details typed into the form into the APVEN table of the dataset held by frmMain,
' either as a new row in AddRecord or by overwriting the row found by vendor number in EditRecord.
' Both methods then push the table through daAPVenAdapter and close the form with DialogResult OK.
' ValidateForm checks the name and terms, flagging problems with ErrorProvider1. The lookup
' handlers open shared lookup forms, by click or F5, with DestinationField set to a text box so
' the chosen value lands in that box.
Imports System.Data.OleDb
Partial Public Class frmAPVendorDetail
    Inherits System.Windows.Forms.Form

    ''ADD Record to AP Vendor table
    Private Sub AddRecord()

        'wire parameters to data row in dataset 
        Dim drNew As DataRow = frmMain.CometDataSet.APVEN.NewRow

        ' Each column is filled by name from a form control, so these names must match the APVEN
        ' columns; a text value that the column type cannot take throws here, before the Try
        ' below, and reaches the caller.
        drNew("VenNo") = txtVenNo.Text
        drNew("VenName") = txtVenName.Text
        drNew("VenAdd1") = txtAddr1.Text
        drNew("VenAdd2") = txtAddr2.Text
        drNew("VenCity") = txtCity.Text
        drNew("VenSt") = txtState.Text
        drNew("VenZip") = txtZip.Text
        drNew("VenTerm") = txtTerms.Text
        drNew("VenType") = cboVenType.SelectedValue
        drNew("VenCont1") = txtContact1.Text
        drNew("VenCont2") = txtContact2.Text
        drNew("VenFNam") = txtFedName.Text
        drNew("VenGLNo") = txtPhaseGL.Text
        drNew("VenAdd3") = txtChkMemo.Text
        drNew("VenComt") = txtComments.Text
        drNew("VenPhNo1") = txtPhone1.Text
        drNew("VenPhNo2") = txtPhone2.Text
        drNew("VenPagr") = txtPager.Text
        drNew("VenFax") = txtFax.Text
        drNew("VenMobl") = txtMobile.Text
        drNew("VenNextel") = txtNextel.Text
        drNew("VenEMal") = txtEmail.Text
        drNew("VenWeb") = txtWebSite.Text
        drNew("VenSoc") = txtSSN.Text
        drNew("VenFNum") = txtFedID.Text
        ' Check boxes are written through the untyped indexer as 1 or 0 rather than True or False.
        If chkWithholdcomp.Checked = True Then
            drNew("VenWhold") = 1
        Else
            drNew("VenWhold") = 0
        End If
        drNew("VenClass") = txtCompClass.Text
        drNew("VenInsCo") = txtWCInsCo.Text
        drNew("VenPONo") = txtWCPolicy.Text
        'validate effective date
        If txtWCEffDate.Text.Trim = String.Empty Then
            ' A blank date box is stored as a database null instead of being parsed.
            drNew("VenEfd") = DBNull.Value
        Else
            ' The text is parsed with the current culture and written back as a short date string,
            ' so any time of day typed by the user is dropped.
            drNew("VenEfd") = Date.Parse(txtWCEffDate.Text).ToShortDateString
        End If
        'validate expiration date
        If txtWCExpDate.Text.Trim = String.Empty Then
            drNew("VenExp") = DBNull.Value
        Else
            drNew("VenExp") = Date.Parse(txtWCExpDate.Text).ToShortDateString
        End If
        ' CDec throws on a blank or non-numeric box, so each amount field must hold a number;
        ' under a culture using comma grouping, "1,250.50" becomes 1250.5.
        drNew("VenWithMTD") = CDec(txtWCWithMTD.Text)
        drNew("VenLabMTD") = CDec(txtWCLaborMTD.Text)
        drNew("VenWithYTD") = CDec(txtWCWithYTD.Text)
        drNew("VenLabYTD") = CDec(txtWCLaborYTD.Text)
        drNew("VenPurYTD") = CDec(txtYTDPurchases.Text)
        If chk1099.Checked = True Then
            drNew("VenP1099") = 1
        Else
            drNew("VenP1099") = 0
        End If
        ' The VenRet% column is always zeroed here; the retainage rate goes into VenAPRetnPcnt
        ' further down.
        drNew("VenRet%") = 0
        If chkWithholdGL.Checked = True Then
            drNew("VenGLWHold") = 1
        Else
            drNew("VenGLWHold") = 0
        End If
        drNew("VenLRat") = txtGLRate.Text
        drNew("VenCompIns") = txtGLInsCo.Text
        drNew("VenPNo") = txtGLPolicy.Text
        'validate effective date
        If txtGLEffDate.Text.Trim = String.Empty Then
            drNew("VenFd") = DBNull.Value
        Else
            drNew("VenFd") = Date.Parse(txtGLEffDate.Text).ToShortDateString
        End If
        'validate expiration date
        If txtGLExpDate.Text.Trim = String.Empty Then
            drNew("VenXD") = DBNull.Value
        Else
            drNew("VenXD") = Date.Parse(txtGLExpDate.Text).ToShortDateString
        End If
        drNew("VenGLWithMTD") = CDec(txtGLWithMTD.Text)
        drNew("VenGLLabMTD") = CDec(txtGLLaborMTD.Text)
        drNew("VenGLWithYTD") = CDec(txtGLWithYTD.Text)
        drNew("VenGLLabYTD") = CDec(txtGLLaborYTD.Text)
        If chkWithRetainage.Checked = True Then
            drNew("VenAPRetainage") = 1
        Else
            drNew("VenAPRetainage") = 0
        End If
        drNew("VenAPRetnPcnt") = txtRetRate.Text
        drNew("VenShipVia") = cboShipVia.Text
        drNew("VenShipIns") = cboShipInst.Text
        drNew("VenTaxRate") = txtTaxRate.Text
        drNew("VenIntComt") = txtConfCmnts.Text
        drNew("VenPOComt") = txtPOComments.Text

        'submit row to table
        Try
            ' The row is added to the in-memory table first, so the adapter's Update sees it as
            ' Added and inserts it. AcceptChanges then marks every row Unchanged, so a later
            ' Update does not send this row again.
            frmMain.CometDataSet.APVEN.Rows.Add(drNew)
            'save changes to disk
            daAPVenAdapter.Update(frmMain.CometDataSet.APVEN)
            'accept changes on table in ram
            frmMain.CometDataSet.APVEN.AcceptChanges()
        Catch ex As Exception
            MsgBox("Add record failed with error: " & ex.Message, , "Add Vendor")
            ' RejectChanges on an Added row takes it back out of the table, so a failed insert
            ' leaves no orphan row in memory. The form stays open with the user's entries for
            ' another try.
            If drNew.RowState <> DataRowState.Detached Then drNew.RejectChanges()
            Cursor = Cursors.Default
            Exit Sub
        End Try
        ' OK is returned only after the row reached the database.
        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

    ''EDIT Record to AP Vendor table
    Private Sub EditRecord()


        'find record to be edited
        Dim drEdit As CometDatabaseDataSet.APVENRow = frmMain.CometDataSet.APVEN.FindByVenNo(CShort(txtVenNo.Text))
        'update record
        drEdit.BeginEdit()
        ' If any assignment below fails, for example on an unparsable date or amount, CancelEdit
        ' restores the row's original values before the exception is rethrown. This keeps the
        ' shared table from holding a half-edited vendor. The row comes from FindByVenNo after
        ' converting the vendor number with CShort, so that box must hold a number in Short range.
        Try
        With drEdit
            .VenName = txtVenName.Text
            .VenAdd1 = txtAddr1.Text
            .VenAdd2 = txtAddr2.Text
            .VenCity = txtCity.Text
            .VenSt = txtState.Text
            .VenZip = txtZip.Text
            .VenTerm = txtTerms.Text
            .VenType = cboVenType.SelectedIndex
            .VenCont1 = txtContact1.Text
            .VenCont2 = txtContact2.Text
            .VenFNam = txtFedName.Text
            .VenGlNo = txtPhaseGL.Text
            .VenAdd3 = txtChkMemo.Text
            .VenComt = txtComments.Text
            .VenPhNo1 = txtPhone1.Text
            .VenPhNo2 = txtPhone2.Text
            .VenPagr = txtPager.Text
            .VenFax = txtFax.Text
            .VenMobl = txtMobile.Text
            .VenNextel = txtNextel.Text
            .VenEMal = txtEmail.Text
            .VenWeb = txtWebSite.Text
            .VenSoc = txtSSN.Text
            .VenFNum = txtFedID.Text
            ' The typed row properties take Booleans here, whereas AddRecord writes 1 or 0 through
            ' the indexer.
            If chkWithholdcomp.Checked = True Then
                .VenWhold = True
            Else
                .VenWhold = False
            End If
            .VenClass = txtCompClass.Text
            .VenInsCo = txtWCInsCo.Text
            .VenPoNo = txtWCPolicy.Text
            'validate effective date
            If txtWCEffDate.Text.Trim = String.Empty Then
                ' The typed Set...Null method is how a typed row stores a database null for this
                ' column.
                .SetVenEfdNull()
            Else
                .VenEfd = Date.Parse(txtWCEffDate.Text).ToShortDateString
            End If
            'validate expiration date
            If txtWCExpDate.Text.Trim = String.Empty Then
                .SetVenExpNull()
            Else
                .VenExp = Date.Parse(txtWCExpDate.Text).ToShortDateString
            End If
            .VenWithMTD = CDec(txtWCWithMTD.Text)
            .VenLabMTD = CDec(txtWCLaborMTD.Text)
            .VenWithYTD = CDec(txtWCWithYTD.Text)
            .VenLabYTD = CDec(txtWCLaborYTD.Text)
            .VenPurYTD = CDec(txtYTDPurchases.Text)
            If chk1099.Checked = True Then
                .VenP1099 = True
            Else
                .VenP1099 = False
            End If
            ' _VenRet_ is the typed property for the VenRet% column, zeroed as on add.
            ._VenRet_ = 0
            If chkWithholdGL.Checked = True Then
                .VenGLWHold = True
            Else
                .VenGLWHold = False
            End If
            .VenLRat = txtGLRate.Text
            .VenCompIns = txtGLInsCo.Text
            .VenPNo = txtGLPolicy.Text
            'validate effective date
            If txtGLEffDate.Text.Trim = String.Empty Then
                .SetVenFdNull()
            Else
                .VenFd = Date.Parse(txtGLEffDate.Text).ToShortDateString
            End If
            'validate expiration date
            If txtGLExpDate.Text.Trim = String.Empty Then
                .SetVenXDNull()
            Else
                .VenXD = Date.Parse(txtGLExpDate.Text).ToShortDateString
            End If
            .VenGLWithMTD = CDec(txtGLWithMTD.Text)
            .VenGLLabMTD = CDec(txtGLLaborMTD.Text)
            .VenGLWithYTD = CDec(txtGLWithYTD.Text)
            .VenGLLabYTD = CDec(txtGLLaborYTD.Text)
            If chkWithRetainage.Checked = True Then
                .VenAPRetainage = True
            Else
                .VenAPRetainage = False
            End If
            .VenAPRetnPcnt = txtRetRate.Text
            .VenShipVia = cboShipVia.Text
            .VenShipIns = cboShipInst.Text
            .VenTaxRate = txtTaxRate.Text
            .VenIntComt = txtConfCmnts.Text
            .VenPOComt = txtPOComments.Text
        End With
        Catch
            drEdit.CancelEdit()
            Throw
        End Try
        ' EndEdit commits the proposed values and leaves the row Modified, which the adapter's
        ' Update sends as an update.
        drEdit.EndEdit()
        'submit record to table
        Try
            'save changes to disk
            daAPVenAdapter.Update(frmMain.CometDataSet.APVEN)
            'accept changes on table in ram
            frmMain.CometDataSet.APVEN.AcceptChanges()
        Catch ex As Exception
            ' On failure the row keeps its edited values in memory, still marked Modified, and the
            ' form stays open.
            MsgBox("Edit record failed with error: " & ex.Message, , "Edit Vendor")
            Cursor = Cursors.Default
            Exit Sub
        End Try
        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

    ''Perform validations on user entered fields
    Private Function ValidateForm()

        ' Both checks always run, so several fields can be flagged in one pass; the result is True
        ' only when neither check fails.
        Dim Valid As Boolean = True
        'Required Field Server validation
        If IsBlank(txtVenName.Text) Or txtVenName.Text = "" Then
            Valid = False
            ErrorProvider1.SetError(txtVenName, "Vendor Name is required.")
            txtVenName.Select()
        End If

        'Check for blank terms
        If IsBlank(txtTerms.Text) Or txtTerms.Text = "" Or txtTerms.Text = "0" Then
            ' A term of "0" is rejected just like a blank one.
            Valid = False
            ErrorProvider1.SetError(picTerms, "A valid Term is required.")
            ' Selects the tab holding the terms box so the flagged field is visible.
            Me.tabVenInfo.Selected = True
        ElseIf txtTerms.Text <> "" Then
            Dim drTerms As CometDatabaseDataSet.APTRMRow
            ' FindByTrmNo returns Nothing when no APTRM row has this key, which counts as an
            ' invalid term.
            drTerms = frmMain.CometDataSet.APTRM.FindByTrmNo(txtTerms.Text)
            If drTerms Is Nothing Then
                Valid = False
                ErrorProvider1.SetError(picTerms, "A invalid Term was entered.")
                Me.tabVenInfo.Selected = True
            End If
        End If

        Return Valid

    End Function

    'Terms Lookup
    Private Sub picTerms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTerms.Click

        'Setup current term
        frmAPTermsLookup.DestinationField = txtTerms
        ' ShowDialog blocks until the lookup closes, and the lookup writes its pick into
        ' DestinationField. Disposing the default form instance means the next reference to the
        ' class name creates a fresh one.
        frmAPTermsLookup.ShowDialog()
        frmAPTermsLookup.Dispose()
        ' Returns the user to this form with the returned value selected, so typing replaces it.
        Me.BringToFront()
        txtTerms.Focus()
        txtTerms.SelectAll()

    End Sub

#Region " GLPhase Lookup "

    'Phase Lookup
    Private Sub picPhase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picPhase.Click


        Dim BookName As String = "Default"
        'wire parameters and show form to user 
        frmJCPhaseLookupDict.DestinationField = txtPhaseGL
        ' The string goes to the lookup form's own ShowDialog overload.
        frmJCPhaseLookupDict.ShowDialog(BookName)
        frmJCPhaseLookupDict.Dispose()
        Me.BringToFront()
        txtPhaseGL.Focus()
        txtPhaseGL.SelectAll()

    End Sub

    'GL Code Lookup
    Private Sub picGL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picGL.Click
        'wire parameters and show form to user 
        frmGLAcctLookup.DestinationField = txtPhaseGL
        ' The GL lookup also writes into txtPhaseGL, so the field holds whichever code was picked
        ' last, phase or account.
        frmGLAcctLookup.ShowDialog("Postable")
        frmGLAcctLookup.Dispose()
        Me.BringToFront()
        txtPhaseGL.Focus()
        txtPhaseGL.SelectAll()
    End Sub

#End Region

#Region " key down events "

    ''' <summary>
    ''' F5 opens the same terms lookup as the picture box, aimed at the control that raised the key.
    ''' </summary>
    Private Sub txtTerms_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTerms.KeyDown
        If e.KeyCode = Keys.F5 Then
            frmAPTermsLookup.DestinationField = CType(sender, Control)
            frmAPTermsLookup.ShowDialog()
            frmAPTermsLookup.Dispose()
            Me.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' F5 here opens only the phase lookup, never the GL account lookup.
    ''' </summary>
    Private Sub txtPhaseGL_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPhaseGL.KeyDown
        If e.KeyCode = Keys.F5 Then
            Dim Book As String = "Default"
            frmJCPhaseLookupDict.DestinationField = CType(sender, Control)
            frmJCPhaseLookupDict.ShowDialog(Book)
            frmJCPhaseLookupDict.Dispose()
            Me.BringToFront()
        End If

    End Sub

#End Region

#Region "Tab Selection"

    ''tab control user interface logic (set focus on first field of the selected tab)
    Private Sub UiTab1_SelectedTabChanged(ByVal sender As Object, ByVal e As Janus.Windows.UI.Tab.TabEventArgs) Handles UiTab1.SelectedTabChanged


        ' While SWModule is empty, changing tabs moves no focus.
        If SWModule = "" Then
            Exit Sub
        End If

        ' Tabs are matched by control name, so renaming a tab silently stops its focus jump.
        If Me.UiTab1.SelectedTab.Name = "tabVenInfo" Then
            Me.txtAddr1.Select()
        ElseIf Me.UiTab1.SelectedTab.Name = "tabWCGL" Then
            ' Focus and then Select are both called so the first control of the tab ends up
            ' active.
            Me.chkWithholdcomp.Focus()
            Me.chkWithholdcomp.Select()
        ElseIf Me.UiTab1.SelectedTab.Name = "tabPODetails" Then
            Me.cboShipVia.Focus()
            Me.cboShipVia.Select()
        End If

    End Sub

#End Region

    ''' <summary>
    ''' F5 opens the compensation class lookup aimed at txtCompClass.
    ''' </summary>
    Private Sub txtCompClass_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCompClass.KeyDown
        If e.KeyCode = Keys.F5 Then
            frmAPWCClassLookup.DestinationField = CType(sender, Control)
            frmAPWCClassLookup.ShowDialog()
            frmAPWCClassLookup.Dispose()
            Me.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' The click path also focuses and selects the returned value, which the F5 path leaves as is.
    ''' </summary>
    Private Sub picCompClass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCompClass.Click
        frmAPWCClassLookup.DestinationField = txtCompClass
        frmAPWCClassLookup.ShowDialog()
        frmAPWCClassLookup.Dispose()
        Me.BringToFront()
        txtCompClass.Focus()
        txtCompClass.SelectAll()
    End Sub
End Class
