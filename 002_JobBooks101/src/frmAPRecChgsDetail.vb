''' <summary>
''' Add/edit dialog for one recurring accounts-payable charge, which reads and writes the APREC
''' table in the dataset shared through frmMain. The shadowed ShowDialog takes the mode first, so
''' the matching setup routine fills the controls before the base dialog opens and raises Load. Load
''' then fills the vendor (APVEN) and account (SHACT) tables, but only when they are empty. The
''' vendor and account boxes are checked against those tables as focus leaves them, and again in
''' ValidateForm when OK is pressed. After validation passes, OK either adds a new row or updates
''' the existing one, pushes the change through daAPRECAdapter and closes with DialogResult.OK. The
''' frequency combo text maps to RecFreq codes 0 (Annually) through 4 (Weekly), and the same mapping
''' appears in ProcessEditLoad, AddRecord and EditRecord.
''' </summary>
Public Class frmAPRecChgsDetail
    ''' <summary>
    ''' Holds "Add" or "Edit" as set by ProcessAddLoad or ProcessEditLoad; btnOK_Click and
    ''' ValidateForm branch on it, and any value other than "Add" is treated as an edit.
    ''' </summary>
    Private FormMode As String

    ''' <summary>
    ''' Raised inside MyBase.ShowDialog, so it runs after ProcessAddLoad or ProcessEditLoad has
    ''' already filled the controls.
    ''' </summary>
    Private Sub frmAPRecChgsDetail_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor

        Call gfn_EnterTab(Me)

        'fill the ds
        If frmMain.CometDataSet.APVEN.Rows.Count = 0 Then
            daAPVenAdapter.Fill(frmMain.CometDataSet.APVEN)
        End If
        If frmMain.CometDataSet.SHACT.Rows.Count = 0 Then
            daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The parameter hides the FormMode field; the field is only set inside the two setup routines.
    ''' A mode other than "Add" or "Edit" runs neither routine, so the controls and the field keep
    ''' whatever they held before.
    ''' </summary>
    Public Shadows Function ShowDialog(ByRef FormMode As String) As DialogResult

        If FormMode = "Add" Then
            ProcessAddLoad()
        ElseIf FormMode = "Edit" Then
            ProcessEditLoad()
        End If

        ' Setup must come before this call, because the base ShowDialog blocks until the dialog
        ' closes.
        Return MyBase.ShowDialog()
    End Function

    Private Sub ProcessAddLoad()
        ClearFormControls(Me)
        FormMode = "Add"
        Me.Text = "Add Recurring Charge"
        txtChargeNo.ReadOnly = False
        txtChargeNo.BackColor = Color.White
        ' New charges default to monthly; AddRecord writes no RecFreq at all when the combo text
        ' matches none of the five names.
        cboFreq.Text = "Monthly"
        txtChargeNo.Select()
    End Sub

    Private Sub ProcessEditLoad()
        ClearFormControls(Me)
        FormMode = "Edit"
        Me.Text = "Edit Recurring Charge"
        ' The charge number is the APREC key, and EditRecord looks the row up again by this text,
        ' so it must not change while editing.
        txtChargeNo.ReadOnly = True
        txtChargeNo.BackColor = Color.LightGray

        Dim drv As CometDatabaseDataSet.APRECRow

        ' The charge to edit is handed over through frmAPRecChgs.tmpCharge. If no row has that
        ' key, the controls stay cleared apart from the title and key-box styling.
        drv = frmMain.CometDataSet.APREC.FindByRecNo(frmAPRecChgs.tmpCharge)
        If Not drv Is Nothing Then
            txtChargeNo.Text = GetDBValue(drv, "RecNo")
            txtDesc.Text = GetDBValue(drv, "RecDesc")
            Dim drvVen As CometDatabaseDataSet.APVENRow
            ' Load has not run yet at this point, so the vendor table may still be empty and is
            ' filled here before the name lookup.
            If frmMain.CometDataSet.APVEN.Rows.Count = 0 Then
                daAPVenAdapter.Fill(frmMain.CometDataSet.APVEN)
            End If
            drvVen = frmMain.CometDataSet.APVEN.FindByVenNo(GetDBValue(drv, "RecVend"))
            If Not drvVen Is Nothing Then
                txtVenNo.Text = GetDBValue(drv, "RecVend")
                txtVenName.Text = drvVen.VenName
            Else
                txtVenNo.Text = GetDBValue(drv, "RecVend")
                ' This exact text is the sentinel ValidateForm checks to reject the vendor, so it
                ' must match the strings used there and in the vendor handlers.
                txtVenName.Text = "Vendor record not found."
            End If
            If GetDBValue(drv, "RecDate") = String.Empty Then
                txtFirstDueDate.Text = String.Empty
            Else
                txtFirstDueDate.Text = GetDBValue(drv, "RecDate")
            End If
            Dim tmpFreq As String = GetDBValue(drv, "RecFreq")
            ' Stored codes: 0 Annually, 1 Semi-Annually, 2 Quarterly, 3 Monthly, 4 Weekly. Any
            ' other code leaves the combo as ClearFormControls left it.
            If tmpFreq = CStr(0) Then 'Annually
                cboFreq.Text = "Annually"
            ElseIf tmpFreq = CStr(1) Then 'Semi-Annually
                cboFreq.Text = "Semi-Annually"
            ElseIf tmpFreq = CStr(2) Then 'Quarterly
                cboFreq.Text = "Quarterly"
            ElseIf tmpFreq = CStr(3) Then 'Monthly
                cboFreq.Text = "Monthly"
            ElseIf tmpFreq = CStr(4) Then 'Weekly
                cboFreq.Text = "Weekly"
            End If

            txtNoPmts.Text = GetDBValue(drv, "RecNum")
            txtAcct1.Text = GetDBValue(drv, "RecAct1")
            txtAmt1.Text = GetDBValue(drv, "RecAmt1")
            txtAcct2.Text = GetDBValue(drv, "RecAct2")
            txtAmt2.Text = GetDBValue(drv, "RecAmt2")
            txtAcct3.Text = GetDBValue(drv, "RecAct3")
            txtAmt3.Text = GetDBValue(drv, "RecAmt3")

            txtNoPmtsToDate.Text = GetDBValue(drv, "RecPmnt")
            txtAmtPaidToDate.Text = GetDBValue(drv, "RecPTD")
            ' Same sum the amount LostFocus handlers keep up, e.g. 100 + 25.50 + 0 shows 125.5.
            txtTotal.Text = txtAmt1.Value + txtAmt2.Value + txtAmt3.Value
        End If
        txtDesc.Select()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        ' Disposing right after setting the result ends the dialog with Cancel, and no table is
        ' touched.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' On success the cursor is not reset here because AddRecord or EditRecord closes the form; on
    ''' a save failure those routines reset it themselves.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Cursor = Cursors.WaitCursor

        'validate form entries, then
        Dim fv As Boolean = ValidateForm()
        If fv = True Then
            If FormMode = "Add" Then   'add recod to ap recurring table
                Call AddRecord()
            Else    'edit record in ap recurring table
                Call EditRecord()
            End If
        Else
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Builds the new row from the control text and relies on the dataset columns to convert it.
    ''' RecSelect starts unselected and RecPAmt at zero.
    ''' </summary>
    Private Sub AddRecord()
        Dim newRow As DataRow
        newRow = frmMain.CometDataSet.APREC.NewRow

        newRow("RecSelect") = False
        newRow("RecNo") = txtChargeNo.Text
        newRow("RecDesc") = txtDesc.Text
        newRow("RecVend") = txtVenNo.Text
        newRow("RecDate") = txtFirstDueDate.Text
        Dim tmpFreq As String = cboFreq.Text
        If tmpFreq = "Annually" Then
            newRow("RecFreq") = 0
        ElseIf tmpFreq = "Semi-Annually" Then
            newRow("RecFreq") = 1
        ElseIf tmpFreq = "Quarterly" Then
            newRow("RecFreq") = 2
        ElseIf tmpFreq = "Monthly" Then
            newRow("RecFreq") = 3
        ElseIf tmpFreq = "Weekly" Then
            newRow("RecFreq") = 4
        End If
        newRow("RecNum") = txtNoPmts.Text

        newRow("RecPmnt") = txtNoPmtsToDate.Text
        newRow("RecAct1") = txtAcct1.Text
        newRow("RecAmt1") = txtAmt1.Text
        newRow("RecAct2") = txtAcct2.Text
        newRow("RecAmt2") = txtAmt2.Text
        newRow("RecAct3") = txtAcct3.Text
        newRow("RecAmt3") = txtAmt3.Text
        newRow("RecPAmt") = 0
        newRow("RecPTD") = txtAmtPaidToDate.Text

        Try
            ' The row is added to the in-memory table before Update so the adapter sees it as
            ' Added and inserts it. AcceptChanges then marks it unchanged so it is not sent again.
            frmMain.CometDataSet.APREC.Rows.Add(newRow)
            daAPRECAdapter.Update(frmMain.CometDataSet.APREC)
            frmMain.CometDataSet.APREC.AcceptChanges()
        Catch ex As Exception
            ' The message box shows the failure. The new row is dropped and the dialog stays
            ' open.
            MsgBox("Add recurring charge failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Add Recurring Charge")
            ' RejectChanges on an Added row takes it out of the table again, so a failed insert
            ' leaves no orphan row behind.
            If newRow.RowState = DataRowState.Added Then
                newRow.RejectChanges()
            End If
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Edits the existing typed row in place. Unlike AddRecord, a blank first due date is stored as
    ''' DBNull rather than as an empty string.
    ''' </summary>
    Private Sub EditRecord()
        'get ap recurring charge record to be edited, populate, then
        Dim drv As CometDatabaseDataSet.APRECRow
        ' txtChargeNo is read-only in Edit mode, so this finds the same row ProcessEditLoad
        ' loaded.
        drv = frmMain.CometDataSet.APREC.FindByRecNo(txtChargeNo.Text)

        drv.RecDesc = txtDesc.Text
        drv.RecVend = txtVenNo.Text
        If txtFirstDueDate.Text <> "" Then
            drv.RecDate = txtFirstDueDate.Text
        Else
            drv("RecDate") = DBNull.Value
        End If
        Dim tmpFreq As String = cboFreq.Text
        If tmpFreq = "Annually" Then
            drv.RecFreq = 0
        ElseIf tmpFreq = "Semi-Annually" Then
            drv.RecFreq = 1
        ElseIf tmpFreq = "Quarterly" Then 'Quarterly
            drv.RecFreq = 2
        ElseIf tmpFreq = "Monthly" Then 'Monthly
            drv.RecFreq = 3
        ElseIf tmpFreq = "Weekly" Then 'Weekly
            drv.RecFreq = 4
        End If
        drv.RecNum = txtNoPmts.Text

        drv.RecAct1 = txtAcct1.Text
        drv.RecAmt1 = txtAmt1.Text
        drv.RecAct2 = txtAcct2.Text
        drv.RecAmt2 = txtAmt2.Text
        drv.RecAct3 = txtAcct3.Text
        drv.RecAmt3 = txtAmt3.Text

        drv.RecPmnt = txtNoPmtsToDate.Text
        drv.RecPTD = txtAmtPaidToDate.Text

        Try
            daAPRECAdapter.Update(frmMain.CometDataSet.APREC)
            frmMain.CometDataSet.APREC.AcceptChanges()
        Catch ex As Exception
            MsgBox("Edit recurring charge failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Edit Recurring Charge")
            ' Restores the row's original values so the shared table does not keep edits the
            ' database rejected.
            drv.RejectChanges()
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs every check instead of stopping at the first failure, so all bad fields get an error
    ''' icon, and the last failing check decides which control has focus. Returns True only when
    ''' every check passes.
    ''' </summary>
    Private Function ValidateForm()
        ValidateForm = True
        ErrorProvider1.Clear()

        If FormMode = "Add" Then
            'validate charge number
            If IsBlank(txtChargeNo.Text) Or txtChargeNo.Text = "" Then
                ValidateForm = False
                ErrorProvider1.SetError(txtChargeNo, "Charge Number is required for a new record.")
                txtChargeNo.Select()
            End If
            'ensure unique
            Dim drv As CometDatabaseDataSet.APRECRow
            ' Uniqueness is checked only against rows already loaded in the shared APREC table.
            ' drv stays Nothing when the box is blank, so a blank number reports only the required
            ' error.
            If Not IsBlank(txtChargeNo.Text) Then drv = frmMain.CometDataSet.APREC.FindByRecNo(txtChargeNo.Text)
            If Not drv Is Nothing Then
                ValidateForm = False
                ErrorProvider1.SetError(txtChargeNo, "Charge Number already exists")
                txtChargeNo.Select()
            End If
        End If

        'validate vendor
        If txtVenName.Text = "Vendor record not found." Or IsBlank(txtVenName.Text) Then
            ValidateForm = False
            ErrorProvider1.SetError(txtVenName, "Please select a valid vendor.")
            txtVenName.Select()
        End If

        'validate description
        If IsBlank(txtDesc.Text) Then
            ValidateForm = False
            ErrorProvider1.SetError(txtDesc, "Charge Description is required")
            txtDesc.Select()
        End If

        'validate vendor
        If IsBlank(txtVenNo.Text) Or txtVenNo.Text = 0 Then
            ValidateForm = False
            ErrorProvider1.SetError(txtVenName, "Vendor is required")
            txtVenNo.Select()
        End If

        'validate firstduedate
        If txtFirstDueDate.Text = "" Then
            ValidateForm = False
            ErrorProvider1.SetError(txtFirstDueDate, "First Due Date is required")
            txtFirstDueDate.Select()
        End If

        'validate no of pmts
        If txtNoPmts.Text = 0 Then
            ValidateForm = False
            ErrorProvider1.SetError(txtNoPmts, "No. of Payments is required")
            txtNoPmts.Select()
        End If

        'validate account 1
        If IsBlank(txtAcct1.Text) Then
            ValidateForm = False
            ErrorProvider1.SetError(picAcct1, "Account is required")
            txtAcct1.Select()
        End If
        'validate account 1, 45030-00-00000
        If Not IsBlank(txtAcct1.Text) And txtAcct1.Text <> "___-___-_____" Then
            txtAcct1.Text = FormatAccountNumber(txtAcct1.Text.ToString)
            Dim drv As CometDatabaseDataSet.SHACTRow
            drv = frmMain.CometDataSet.SHACT.FindByActAcct(txtAcct1.Text)
            If drv Is Nothing Then
                ValidateForm = False
                ErrorProvider1.SetError(picAcct1, "Invalid Account")
                txtAcct1.Select()
            End If
        End If
        'validate amount 1
        If Not IsBlank(txtAcct1.Text) And txtAcct1.Text <> "___-___-_____" Then
            If txtAmt1.Text = 0 Then
                ValidateForm = False
                ErrorProvider1.SetError(txtAmt1, "Amount must be greater than 0.")
                txtAmt1.Select()
            End If
        End If

        'validate account 2, 45030-00-00000
        If Not IsBlank(txtAcct2.Text) And txtAcct2.Text <> "___-___-_____" Then
            txtAcct2.Text = FormatAccountNumber(txtAcct2.Text.ToString)
            Dim drv As CometDatabaseDataSet.SHACTRow
            drv = frmMain.CometDataSet.SHACT.FindByActAcct(txtAcct2.Text)
            If drv Is Nothing Then
                ValidateForm = False
                ErrorProvider1.SetError(picAcct2, "Invalid Account")
                txtAcct2.Select()
            End If
        End If
        'validate amount 2
        If Not IsBlank(txtAcct2.Text) And txtAcct2.Text <> "___-___-_____" Then
            If txtAmt2.Text = 0 Then
                ValidateForm = False
                ErrorProvider1.SetError(txtAmt2, "Amount must be greater than 0.")
                txtAmt2.Select()
            End If
        End If

        'validate account 3, 45030-00-00000
        If Not IsBlank(txtAcct3.Text) And txtAcct3.Text <> "___-___-_____" Then
            txtAcct3.Text = FormatAccountNumber(txtAcct3.Text.ToString)
            Dim drv As CometDatabaseDataSet.SHACTRow
            drv = frmMain.CometDataSet.SHACT.FindByActAcct(txtAcct3.Text)
            If drv Is Nothing Then
                ValidateForm = False
                ErrorProvider1.SetError(picAcct3, "Invalid Account")
                txtAcct3.Select()
            End If
        End If
        'validate amount 3
        If Not IsBlank(txtAcct3.Text) And txtAcct3.Text <> "___-___-_____" Then
            If txtAmt3.Text = 0 Then
                ValidateForm = False
                ErrorProvider1.SetError(txtAmt3, "Amount must be greater than 0.")
                txtAmt3.Select()
            End If
        End If
    End Function

    ''' <summary>
    ''' Each lookup picture box stores the name of its target control in Tag. Controls.Find searches
    ''' nested containers, and the first match becomes where the GL lookup writes the chosen
    ''' account.
    ''' </summary>
    Private Sub picAcct1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picAcct1.Click
        Dim selectedPictureBox As PictureBox = CType(sender, PictureBox)
        frmGLAcctLookup.DestinationField = Controls.Find(CType(selectedPictureBox.Tag, String), True)(0)

        ' "Postable" is passed to the lookup form as its mode; focus then moves to the matching
        ' amount.
        frmGLAcctLookup.ShowDialog("Postable")

        txtAmt1.Select()
    End Sub
    Private Sub picAcct2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picAcct2.Click
        Dim selectedPictureBox As PictureBox = CType(sender, PictureBox)
        frmGLAcctLookup.DestinationField = Controls.Find(CType(selectedPictureBox.Tag, String), True)(0)

        frmGLAcctLookup.ShowDialog("Postable")

        txtAmt2.Select()
    End Sub
    Private Sub picAcct3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picAcct3.Click
        Dim selectedPictureBox As PictureBox = CType(sender, PictureBox)
        frmGLAcctLookup.DestinationField = Controls.Find(CType(selectedPictureBox.Tag, String), True)(0)

        frmGLAcctLookup.ShowDialog("Postable")

        txtAmt3.Select()
    End Sub

    ''' <summary>
    ''' The total is recomputed from all three amounts each time any one of them loses focus, so it
    ''' stays current whichever field was edited.
    ''' </summary>
    Private Sub txtAmt1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmt1.LostFocus
        txtTotal.Text = txtAmt1.Value + txtAmt2.Value + txtAmt3.Value
    End Sub
    Private Sub txtAmt2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmt2.LostFocus
        txtTotal.Text = txtAmt1.Value + txtAmt2.Value + txtAmt3.Value
    End Sub
    Private Sub txtAmt3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmt3.LostFocus
        txtTotal.Text = txtAmt1.Value + txtAmt2.Value + txtAmt3.Value
    End Sub

    Private Sub txtVenNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtVenNo.KeyDown
        ' F5 opens the vendor lookup, which writes into this box. The lookup's default instance is
        ' disposed so the next opening starts fresh, and the name is then refreshed from APVEN.
        If e.KeyCode = Keys.F5 Then
            frmAPVendorLookup.DestinationField = CType(sender, Control)
            frmAPVendorLookup.ShowDialog()
            frmAPVendorLookup.Dispose()
            Dim drvVen As CometDatabaseDataSet.APVENRow
            drvVen = frmMain.CometDataSet.APVEN.FindByVenNo(txtVenNo.Text)
            If Not drvVen Is Nothing Then
                txtVenName.Text = drvVen.VenName    'NAME
                txtVenName.ForeColor = Color.Black
            Else
                txtVenName.Text = "Vendor record not found."
                txtVenName.ForeColor = Color.Red
            End If
            cboFreq.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Keeps the vendor name, and its red or black colour, in step with whatever number is typed;
    ''' ValidateForm later rejects the red sentinel text.
    ''' </summary>
    Private Sub txtVenNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVenNo.LostFocus
        Dim drvVen As CometDatabaseDataSet.APVENRow
        drvVen = frmMain.CometDataSet.APVEN.FindByVenNo(txtVenNo.Text)
        If Not drvVen Is Nothing Then
            txtVenName.Text = drvVen.VenName    'NAME
            txtVenName.ForeColor = Color.Black
        Else
            txtVenName.Text = "Vendor record not found."
            txtVenName.ForeColor = Color.Red
        End If
    End Sub

    ''' <summary>
    ''' F5 opens the GL account lookup aimed at this box, the same as clicking picAcct1.
    ''' </summary>
    Private Sub txtAcct1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAcct1.KeyDown
        If e.KeyCode = Keys.F5 Then
            frmGLAcctLookup.DestinationField = CType(sender, Control)
            frmGLAcctLookup.ShowDialog("Postable")
            txtAmt1.Select()
        End If
    End Sub
    ''' <summary>
    ''' Formats and checks the account as soon as focus leaves the box, so errors show before OK is
    ''' pressed.
    ''' </summary>
    Private Sub txtAcct1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAcct1.LostFocus
        Cursor = Cursors.WaitCursor
        If Not IsBlank(txtAcct1.Text) And txtAcct1.Text <> "___-___-_____" Then
            txtAcct1.Text = FormatAccountNumber(txtAcct1.Text.ToString)
            Dim drv As CometDatabaseDataSet.SHACTRow
            drv = frmMain.CometDataSet.SHACT.FindByActAcct(txtAcct1.Text)
            If drv Is Nothing Then
                ErrorProvider1.SetError(picAcct1, "Invalid Account")
            Else
                ' Clear removes every error icon on the form, not just the one on picAcct1;
                ' ValidateForm sets again any that still apply.
                ErrorProvider1.Clear()
            End If
        End If
        Cursor = Cursors.Default
    End Sub

    Private Sub txtAcct2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAcct2.KeyDown
        If e.KeyCode = Keys.F5 Then
            frmGLAcctLookup.DestinationField = CType(sender, Control)
            frmGLAcctLookup.ShowDialog("Postable")
            txtAmt2.Select()
        End If
    End Sub
    Private Sub txtAcct2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAcct2.LostFocus
        Cursor = Cursors.WaitCursor
        If Not IsBlank(txtAcct2.Text) And txtAcct2.Text <> "___-___-_____" Then
            txtAcct2.Text = FormatAccountNumber(txtAcct2.Text.ToString)
            Dim drv As CometDatabaseDataSet.SHACTRow
            drv = frmMain.CometDataSet.SHACT.FindByActAcct(txtAcct2.Text)
            If drv Is Nothing Then
                ErrorProvider1.SetError(picAcct2, "Invalid Account")
            Else
                ErrorProvider1.Clear()
            End If
        End If
        Cursor = Cursors.Default
    End Sub

    Private Sub txtAcct3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAcct3.KeyDown
        If e.KeyCode = Keys.F5 Then
            frmGLAcctLookup.DestinationField = CType(sender, Control)
            frmGLAcctLookup.ShowDialog("Postable")
            txtAmt3.Select()
        End If
    End Sub
    Private Sub txtAcct3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAcct3.LostFocus
        Cursor = Cursors.WaitCursor
        If Not IsBlank(txtAcct3.Text) And txtAcct3.Text <> "___-___-_____" Then
            txtAcct3.Text = FormatAccountNumber(txtAcct3.Text.ToString)
            Dim drv As CometDatabaseDataSet.SHACTRow
            drv = frmMain.CometDataSet.SHACT.FindByActAcct(txtAcct3.Text)
            If drv Is Nothing Then
                ErrorProvider1.SetError(picAcct3, "Invalid Account")
            Else
                ErrorProvider1.Clear()
            End If
        End If
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same flow as the F5 key on txtVenNo, but the target control is found through the picture
    ''' box's Tag.
    ''' </summary>
    Private Sub picVenLookup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picVenLookup.Click
        Dim selectedPictureBox As PictureBox = CType(sender, PictureBox)
        frmAPVendorLookup.DestinationField = Controls.Find(CType(selectedPictureBox.Tag, String), True)(0)
        frmAPVendorLookup.ShowDialog()
        frmAPVendorLookup.Dispose()

        Dim drvVen As CometDatabaseDataSet.APVENRow
        drvVen = frmMain.CometDataSet.APVEN.FindByVenNo(txtVenNo.Text)
        If Not drvVen Is Nothing Then
            txtVenName.Text = drvVen.VenName    'NAME
            txtVenName.ForeColor = Color.Black
        Else
            txtVenName.Text = "Vendor record not found."
            txtVenName.ForeColor = Color.Red
        End If
        cboFreq.Focus()
    End Sub

    Private Sub txtDesc_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDesc.KeyDown
        Select Case e.KeyCode
            ' Key code 13 is Enter; sending Tab moves focus to the next control in tab order.
            Case 13
                SendKeys.Send("{TAB}")
        End Select
    End Sub

    Private Sub cboFreq_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboFreq.KeyDown
        Select Case e.KeyCode
            ' Enter moves focus to the next control here too.
            Case 13
                SendKeys.Send("{TAB}")
        End Select
    End Sub
End Class
