''' <summary>
''' Lets the user add a new AR billing category or edit an existing one, working directly on the
''' shared ArBillCod table in frmMain.CometDataSet. A caller opens it through the ShowDialog
''' overload with "Add" or "Edit", which prepares the fields before the modal display; OK then runs
''' ValidateForm and either AddRecord or EditRecord, which write the row through daARBILLCODEAdapter
''' and close with DialogResult.OK. Validation checks both G/L accounts against the SHACT table,
''' which the Load handler fills on first use, and checks the Revenue By Job option against the
''' current company's profile row. The payment checkbox and its three radio buttons map to the
''' stored class codes 500, 600, 700 or 0.
''' </summary>
Public Class frmARCategoryDetail


    Private Sub frmARCategoryDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' gfn_EnterTab is applied on every load, so Enter moves between fields here like Tab.
        Call gfn_EnterTab(Me) ' Use enter key as tab

        Me.WindowState = FormWindowState.Normal

        ' Load SHACT adapter if necessary
        If frmMain.CometDataSet.SHACT.Rows.Count = 0 Then
            ' SHACT lives on the shared frmMain dataset, so it is filled only while empty;
            ' ValidateForm's account lookups rely on it holding rows.
            daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
        End If

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' FormMode picks Add or Edit on OK; CatgNo holds the category number that ValidateForm checked
    ''' in Add mode and AddRecord saves; the last two fields cache the company's Revenue By Job
    ''' settings, refreshed on each ValidateForm call.
    ''' </summary>
    Private FormMode As String = String.Empty, CatgNo As Long, bRevAutoByJobSelected As Boolean = False, strRevAutoAcctNo As String = String.Empty

    ''' <summary>
    ''' The ByRef parameter hides the FormMode field; the field is set only inside ProcessAddLoad or
    ''' ProcessEditLoad, so any other mode string leaves the field at its value from the previous
    ''' showing.
    ''' </summary>
    Public Overloads Function ShowDialog(ByRef FormMode As String) As DialogResult

        ' Clearing here drops error markers left from an earlier showing of the same form
        ' instance.
        ErrorProvider1.Clear()

        If FormMode = "Add" Then
            ProcessAddLoad()
        ElseIf FormMode = "Edit" Then
            ProcessEditLoad()
        End If

        ' Call the original ShowDialog method in the base class.
        Return MyBase.ShowDialog()

    End Function

    Private Sub ProcessAddLoad()

        FormMode = "Add"
        Me.Text = "Category Description"

        'Enable fields
        txtCatgNo.Enabled = True
        txtCatgNo.ReadOnly = False
        txtCatgNo.BackColor = Color.White

        'Clear fields
        txtCatgNo.Value = 0
        txtDesc.Text = String.Empty
        txtPrice.Value = 0
        txtDebitAcct.Text = String.Empty
        txtCreditAcct.Text = String.Empty
        chkCostPlus.Checked = False
        chkTaxable.Checked = False
        txtMTD.Value = 0
        txtYTD.Value = 0
        chkPayment.Checked = False
        chkRevByJob.Checked = False
        rdoPayment.Checked = False
        rdoCredit.Checked = False
        rdoWriteOff.Checked = False
        ' The radios stay disabled until chkPayment is checked, which enables them through
        ' chkPayment_CheckStateChanged.
        rdoPayment.Enabled = False
        rdoCredit.Enabled = False
        rdoWriteOff.Enabled = False

        'Set pointer on first field
        txtCatgNo.Select()

    End Sub

    Private Sub ProcessEditLoad()

        FormMode = "Edit"
        Me.Text = "Edit Category"

        Dim Category As CometDatabaseDataSet.ArBillCodRow

        ' The caller must set frmARCategory.tmpCategoryNo before showing in Edit mode; if no row
        ' matches, the fields keep whatever they already held, yet the number is still locked
        ' below.
        Category = frmMain.CometDataSet.ArBillCod.FindByBillCodNo(frmARCategory.tmpCategoryNo)

        If Category IsNot Nothing Then

            txtCatgNo.Text = modGlobal.GetDBValue(Category, "BillCodNo")
            txtDesc.Text = modGlobal.GetDBValue(Category, "BillCodDesc")
            txtPrice.Value = modGlobal.GetDBValue(Category, "BillCodPrice")
            txtDebitAcct.Text = modGlobal.GetDBValue(Category, "BillCodPostAcc")
            txtCreditAcct.Text = modGlobal.GetDBValue(Category, "BillCodOffsetAct")
            chkCostPlus.Checked = CBool(modGlobal.GetDBValue(Category, "BillCodCostPlus"))
            chkTaxable.Checked = CBool(modGlobal.GetDBValue(Category, "BillCodTaxble"))
            txtMTD.Value = modGlobal.GetDBValue(Category, "BillCodMtdAmt")
            txtYTD.Value = modGlobal.GetDBValue(Category, "BillCodYtdAmt")
            Dim strClass As String = modGlobal.GetDBValue(Category, "BillCodClass")
            ' Setting chkPayment before the radio matters: its CheckStateChanged handler checks
            ' rdoPayment, so a radio set afterwards, such as rdoCredit for 600, overrides that
            ' default.
            If strClass = "99" Then ' 99 = payment category (old way was to default to 99)
                chkPayment.Checked = True
                rdoPayment.Checked = True
            ElseIf strClass = "500" Then ' 500 = payment category
                ' Classes 99 and 500 both load as Payment, and EditRecord writes Payment back as
                ' 500, so saving an edit of a class 99 row stores it as 500.
                chkPayment.Checked = True
                rdoPayment.Checked = True
            ElseIf strClass = "600" Then ' 600 = credit category
                chkPayment.Checked = True
                rdoCredit.Checked = True
            ElseIf strClass = "700" Then ' 700 = write-off category
                chkPayment.Checked = True
                rdoWriteOff.Checked = True
            Else ' 000 = regular non-paying category
                chkPayment.Checked = False
                rdoPayment.Checked = False
                rdoCredit.Checked = True ' default credit acct since system will not allow credit calcs to a non
                ' payment type category like credit and write-off.
                rdoWriteOff.Checked = True
            End If
            chkRevByJob.Checked = CBool(modGlobal.GetDBValue(Category, "BillCodRevByJob"))

        End If

        ' In Edit mode the number is the row's key and cannot change; EditRecord finds the row by
        ' this displayed value.
        txtCatgNo.ReadOnly = True
        txtCatgNo.BackColor = Color.LightGray
        txtDesc.Select()

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' The wait cursor is reset on every failure path in AddRecord and EditRecord; on success
        ' the form closes instead.
        Me.Cursor = Cursors.WaitCursor

        If FormMode = "Add" Then
            AddRecord()
        Else
            EditRecord()
        End If

    End Sub

    ''' <summary>
    ''' Every check runs rather than stopping at the first failure, so all bad fields show markers
    ''' at once; a later SetError on the same control replaces that control's earlier message.
    ''' </summary>
    Private Function ValidateForm() As Boolean

        ValidateForm = True

        If FormMode = "Add" Then

            ' CategoryNo
            If txtCatgNo.Value = 0 Then
                ValidateForm = False
                ErrorProvider1.SetError(txtCatgNo, "Category No. is required.")
            End If

            ' A negative entry is accepted as its absolute value, so typing -25 yields CatgNo 25;
            ' if 25 already exists, the error is set and the box is rewritten to show 25.
            If Not txtCatgNo.Value = 0 Then

                If txtCatgNo.Value < 0 Then

                    CatgNo = txtCatgNo.Value * -1

                Else

                    CatgNo = txtCatgNo.Value

                End If

                Dim Category As CometDatabaseDataSet.ArBillCodRow
                Category = frmMain.CometDataSet.ArBillCod.FindByBillCodNo(CatgNo)

                If Category IsNot Nothing Then
                    ValidateForm = False
                    ErrorProvider1.SetError(txtCatgNo, "Category already exists.")
                    txtCatgNo.Text = CatgNo
                End If

            End If

        End If

        'Description
        If modGlobal.IsBlank(txtDesc.Text) Then
            ValidateForm = False
            ErrorProvider1.SetError(txtDesc, "Category description is required.")
        End If

        'Debit Account
        If modGlobal.IsBlank(txtDebitAcct.Text) Then
            ValidateForm = False
            ErrorProvider1.SetError(picDebitAcct, "Debit Account is required.")
        End If

        '.....where debit account exists
        Dim GLAccount As CometDatabaseDataSet.SHACTRow
        ' The lookup runs even when the debit box is blank, so both messages target picDebitAcct
        ' and whichever is set last is shown.
        GLAccount = frmMain.CometDataSet.SHACT.FindByActAcct(txtDebitAcct.Text)

        If GLAccount Is Nothing Then
            ValidateForm = False
            ErrorProvider1.SetError(picDebitAcct, "Debit G/L Account does not exist.")
        End If

        'Credit Account
        If modGlobal.IsBlank(txtCreditAcct.Text) Then
            ValidateForm = False
            ErrorProvider1.SetError(picCreditAcct, "Credit Account is required.")
        End If

        '.....where credit account exists
        GLAccount = frmMain.CometDataSet.SHACT.FindByActAcct(txtCreditAcct.Text)

        If GLAccount Is Nothing Then
            ValidateForm = False
            ErrorProvider1.SetError(picCreditAcct, "Credit G/L Account does not exist.")
        End If

        ' The company settings are re-read on every validation, so a change to the profile while
        ' this form is open is honoured on the next OK.
        CheckRevenueByJobAutoAcctSetting()
        If chkRevByJob.Checked Then
            If bRevAutoByJobSelected = False Then
                ' Cannot use this option unless it is turned on in profile card
                MsgBox("The Revenue By Job Auto Account option is turned off on the Company profile. It must be" & vbCrLf & _
                       "enabled in order to use this option.", MsgBoxStyle.OkOnly, "Revenue By Job")
                ErrorProvider1.SetError(chkRevByJob, "This option not allowed when the Auto Account option is disabled.")
                ' Unchecking here also feeds the check below: with the option on, a credit
                ' category whose account did not match loses its Revenue By Job tick and then
                ' triggers the second message as well.
                chkRevByJob.Checked = False ' just reset as this is probably a new setting
                ValidateForm = False
            Else
                ' Account numbers must match on profile and this form
                If strRevAutoAcctNo <> txtCreditAcct.Text Then
                    MsgBox("The Revenue By Job Auto Account Number on the Company profile does not match the Credit Account selected." & vbCrLf & _
                    "These must match in order to use this option.", MsgBoxStyle.OkOnly, "Revenue By Job")
                    ErrorProvider1.SetError(picCreditAcct, "Invalid account selected.")
                    chkRevByJob.Checked = False ' just reset as this is probably a new setting
                    ValidateForm = False
                End If
            End If
        End If
        ' When the company tracks revenue by job, every credit category (rdoCredit) must carry the
        ' Revenue By Job option.
        If bRevAutoByJobSelected = True Then
            If chkRevByJob.Checked = False And rdoCredit.Checked = True Then
                MsgBox("If you are tracking Revenue by Job on your Income Statement, you must select" & vbCrLf & _
                       "the Revenue by Job option here when setting up a credit Category.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Credit Category")
                ValidateForm = False
            End If
        End If

    End Function

    Private Sub AddRecord()

        If ValidateForm() Then

            ' CatgNo was set by ValidateForm in this same call, so it already holds the positive,
            ' unused number.
            Dim newCategoryRow As DataRow = frmMain.CometDataSet.ArBillCod.NewRow

            newCategoryRow.Item("BillCodNo") = CatgNo
            newCategoryRow.Item("BillCodDesc") = txtDesc.Text
            newCategoryRow.Item("BillCodPrice") = txtPrice.Value
            If chkPayment.Checked Then
                If rdoPayment.Checked Then
                    ' If chkPayment is checked but no radio is, no branch runs and BillCodClass is
                    ' not assigned here.
                    newCategoryRow.Item("BillCodClass") = 500 ' 500 = payment category
                ElseIf rdoCredit.Checked Then
                    newCategoryRow.Item("BillCodClass") = 600 ' 600 = credit category
                ElseIf rdoWriteOff.Checked Then
                    newCategoryRow.Item("BillCodClass") = 700 ' 700 = write off category
                End If
            Else
                newCategoryRow.Item("BillCodClass") = 0 ' regular non-paying category (default)
            End If
            ' New categories always start with zero month and year totals, whatever the form
            ' showed.
            newCategoryRow.Item("BillCodMtdAmt") = 0
            newCategoryRow.Item("BillCodYtdAmt") = 0
            newCategoryRow.Item("BillCodPostAcc") = txtDebitAcct.Text
            newCategoryRow.Item("BillCodOffsetAct") = txtCreditAcct.Text

            If chkTaxable.Checked Then
                newCategoryRow.Item("BillCodTaxble") = True
            Else
                newCategoryRow.Item("BillCodTaxble") = False
            End If

            If chkCostPlus.Checked Then
                newCategoryRow.Item("BillCodCostPlus") = True
            Else
                newCategoryRow.Item("BillCodCostPlus") = False
            End If
            If chkRevByJob.Checked Then
                newCategoryRow.Item("BillCodRevByJob") = True
            Else
                newCategoryRow.Item("BillCodRevByJob") = False
            End If

            Try
                frmMain.CometDataSet.ArBillCod.Rows.Add(newCategoryRow)
                ' Update writes the added row to the database, and AcceptChanges then marks it
                ' Unchanged so the next Update does not send it again.
                daARBILLCODEAdapter.Update(frmMain.CometDataSet.ArBillCod)
                frmMain.CometDataSet.ArBillCod.AcceptChanges()
            Catch ex As Exception
                MsgBox("Add Category failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Add Category")
                ' If Rows.Add itself threw, the row is still Detached and is not removed; if
                ' Update failed, it is still Added and is taken back out so the table matches the
                ' database.
                If newCategoryRow.RowState = DataRowState.Added Then
                    frmMain.CometDataSet.ArBillCod.Rows.Remove(newCategoryRow)
                End If
                Me.Cursor = Cursors.Default
                Exit Sub
            End Try


            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()

        Else
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

    End Sub

    Private Sub EditRecord()

        If ValidateForm() Then

            Dim catgRecord As CometDatabaseDataSet.ArBillCodRow

            ' The category number is locked in Edit mode, so this finds the row ProcessEditLoad
            ' loaded.
            catgRecord = frmMain.CometDataSet.ArBillCod.FindByBillCodNo(CInt(txtCatgNo.Value))

            catgRecord.BillCodDesc = txtDesc.Text
            catgRecord.BillCodPrice = CDec(txtPrice.Value)
            If chkPayment.Checked Then
                If rdoPayment.Checked Then
                    catgRecord.BillCodClass = 500 ' 500 = payment category
                ElseIf rdoCredit.Checked Then
                    catgRecord.BillCodClass = 600 ' 600 = credit category
                ElseIf rdoWriteOff.Checked Then
                    catgRecord.BillCodClass = 700 ' 700 = write off category
                End If
            Else
                catgRecord.BillCodClass = 0 ' regular non-paying category (default)
            End If
            ' Saving an edit keeps the MTD and YTD totals shown on the form.
            catgRecord.BillCodMtdAmt = CDec(txtMTD.Value)
            catgRecord.BillCodYtdAmt = CDec(txtYTD.Value)
            catgRecord.BillCodPostAcc = txtDebitAcct.Text
            catgRecord.BillCodOffsetAct = txtCreditAcct.Text

            If chkTaxable.Checked Then
                catgRecord.BillCodTaxble = True
            Else
                catgRecord.BillCodTaxble = False
            End If

            If chkCostPlus.Checked Then
                catgRecord.BillCodCostPlus = True
            Else
                catgRecord.BillCodCostPlus = False
            End If
            If chkRevByJob.Checked Then
                catgRecord.BillCodRevByJob = True
            Else
                catgRecord.BillCodRevByJob = False
            End If

            Try
                ' Validate commits the value of the control that currently has focus before the
                ' row is written.
                Me.Validate()
                daARBILLCODEAdapter.Update(frmMain.CometDataSet.ArBillCod)
                frmMain.CometDataSet.ArBillCod.AcceptChanges()
            Catch ex As Exception
                MsgBox("Edit Category failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Edit Category")
                ' RejectChanges restores the row's values from before this edit, so the shared
                ' table does not keep unsaved changes after a failed Update.
                catgRecord.RejectChanges()
                Me.Cursor = Cursors.Default
                Exit Sub
            End Try


            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()

        Else
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

    End Sub

    Private Sub txtDebitAcct_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDebitAcct.GotFocus

        Me.txtDebitAcct.SelectAll()

    End Sub

    Private Sub txtDebitAcct_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDebitAcct.KeyDown

        If e.KeyCode = Keys.F5 Then

            ' The lookup form writes the chosen account into whatever control is passed as
            ' DestinationField, here the box where F5 was pressed.
            frmGLAcctLookup.DestinationField = sender

            frmGLAcctLookup.ShowDialog("All")

            ' Focus returns to the box after the modal lookup closes, so LostFocus formatting and
            ' further typing apply to it.
            Me.txtDebitAcct.Focus()

        End If

    End Sub

    Private Sub txtDebitAcct_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDebitAcct.KeyPress

        Dim KeyAscii As Int32 = Asc(e.KeyChar)

        Select Case True

            ' Digits and control keys such as Backspace pass through; setting Handled on every
            ' other character drops it, so only digits can be typed.
            Case Char.IsDigit(e.KeyChar) ' allow digits
            Case Char.IsControl(e.KeyChar)
            Case Else
                e.Handled = True
        End Select

    End Sub

    Private Sub txtDebitAcct_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDebitAcct.LostFocus

        If txtDebitAcct.Text = "" Then
        Else
            ' Non-empty text is reformatted through FormatAccountNumber when focus leaves, before
            ' ValidateForm looks the account up in SHACT.
            Me.txtDebitAcct.Text = FormatAccountNumber(Me.txtDebitAcct.Text.ToString)
        End If

    End Sub

    Private Sub txtCreditAcct_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCreditAcct.GotFocus

        Me.txtCreditAcct.SelectAll()

    End Sub

    Private Sub txtCreditAcct_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCreditAcct.KeyDown

        If e.KeyCode = Keys.F5 Then

            ' Same lookup flow as the debit box: the credit box that received F5 becomes the
            ' destination.
            frmGLAcctLookup.DestinationField = sender

            frmGLAcctLookup.ShowDialog("All")

            Me.txtCreditAcct.Focus()

        End If

    End Sub

    Private Sub txtCreditAcct_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCreditAcct.KeyPress

        Dim KeyAscii As Int32 = Asc(e.KeyChar)

        Select Case True

            Case Char.IsDigit(e.KeyChar) ' allow digits
            Case Char.IsControl(e.KeyChar)
            Case Else
                e.Handled = True
        End Select

    End Sub

    Private Sub txtCreditAcct_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCreditAcct.LostFocus

        If txtCreditAcct.Text = "" Then
        Else
            ' The credit text is formatted here as well, because ValidateForm compares it both
            ' with SHACT and with the profile's Revenue By Job account.
            Me.txtCreditAcct.Text = FormatAccountNumber(Me.txtCreditAcct.Text.ToString)
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The caller receives Cancel, and the form is disposed rather than hidden, so nothing
        ' entered here is written to the dataset.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Dispose()
    End Sub

    Private Sub picDebitAcct_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDebitAcct.Click


        ' Capture control pointer and pass it to the lookup form. When text is chosen
        ' in the lookup form, it will be placed in the proper control by referencing
        ' the control that was passed to the lookup form.
        Dim tmpPic As PictureBox = CType(sender, PictureBox)
        ' The picture's Tag must hold the name of an existing control; Find searches nested
        ' containers, and indexing the first match throws if nothing is found.
        frmGLAcctLookup.DestinationField = Me.Controls.Find(tmpPic.Tag, True)(0)

        ' Display the lookup form modally, passing the type of account to look up
        frmGLAcctLookup.ShowDialog("All")

        ' Must set focus here
        Me.txtDebitAcct.Focus()

    End Sub

    Private Sub picCreditAcct_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picCreditAcct.Click


        ' Capture control pointer and pass it to the lookup form. When text is chosen
        ' in the lookup form, it will be placed in the proper control by referencing
        ' the control that was passed to the lookup form.
        Dim tmpPic As PictureBox = CType(sender, PictureBox)
        ' As with the debit picture, the Tag names the text box that the lookup form fills.
        frmGLAcctLookup.DestinationField = Me.Controls.Find(tmpPic.Tag, True)(0)

        ' Display the lookup form modally, passing the type of account to look up
        frmGLAcctLookup.ShowDialog("All")

        ' Must set focus here
        Me.txtCreditAcct.Focus()

    End Sub

    Private Sub CheckRevenueByJobAutoAcctSetting()
        Dim SHCMPRow As MainDataSet.SHCMPRow
        ' Missing company rows and a false CmpRevAccY flag are treated alike: the option counts as
        ' off and the cached account is emptied.
        SHCMPRow = frmMain.MainDataSet.SHCMP.FindByCmpNo(frmMain.g_CurrentCompanyNumber)
        If SHCMPRow IsNot Nothing Then
            If CBool(modGlobal.GetDBValue(SHCMPRow, "CmpRevAccY")) Then
                bRevAutoByJobSelected = True
                ' This account is what ValidateForm requires the credit account to equal when
                ' Revenue By Job is ticked.
                strRevAutoAcctNo = modGlobal.GetDBValue(SHCMPRow, "CmpRevAcc")
            Else
                bRevAutoByJobSelected = False
                strRevAutoAcctNo = String.Empty
            End If
        Else
            bRevAutoByJobSelected = False
            strRevAutoAcctNo = String.Empty
        End If
    End Sub
    ''' <summary>
    ''' This handler also runs when code changes chkPayment, as in ProcessEditLoad, which is why
    ''' radio values there are set after the checkbox.
    ''' </summary>
    Private Sub chkPayment_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPayment.CheckStateChanged
        ' 500 is reserved for a payment
        ' 600 is for credits
        ' 700 is for write-offs
        If chkPayment.Checked Then
            ' Checking the box defaults to Payment, so a payment category always starts with one
            ' radio selected.
            rdoPayment.Checked = True
            rdoPayment.Enabled = True
            rdoCredit.Enabled = True
            rdoWriteOff.Enabled = True
        Else
            ' Unchecking clears and disables all three radios, so the saving code falls through to
            ' class 0.
            rdoPayment.Checked = False
            rdoCredit.Checked = False
            rdoWriteOff.Checked = False
            rdoPayment.Enabled = False
            rdoCredit.Enabled = False
            rdoWriteOff.Enabled = False
        End If
    End Sub
End Class
