''' <summary>
''' Add/edit dialog for one ArCountytax row, keyed by state number and county number. Rows are read
''' from and saved to frmMain.CometDataSet.
''' </summary>
Public Class frmGNCountyTaxDetail
    ''' <summary>
    ''' Set only by ProcessAddLoad or ProcessEditLoad. The ShowDialog parameter of the same name
    ''' hides this field, so a mode other than "Add" or "Edit" leaves it at its earlier value.
    ''' </summary>
    Dim FormMode As String = String.Empty
    ''' <summary>
    ''' In Add mode ValidateForm fills this, and AddRecord saves it. ValidateForm must therefore run
    ''' before the row is built.
    ''' </summary>
    Dim CountyNo As Integer
    Dim TaxRate As Double

    '*******************************************************************************
    '*******************************************************************************
    ' purpose: loading the county tax form initially
    '*******************************************************************************
    '*******************************************************************************
    Private Sub frmGNCountyTaxDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        gfn_EnterTab(Me)
        Me.WindowState = FormWindowState.Normal

        ' The state table is filled before binding so the combo has rows to offer.
        daArStateTaxAdapter.Fill(frmMain.CometDataSet.ArStateTax)

        cboStateNo.SetDataBinding(frmMain.CometDataSet, "ArStateTax")
        ' This replaces the designer's "StateNo". The list shows the state name, while ValueMember
        ' stays "StateNo", so cboStateNo.Value gives the number that is saved.
        cboStateNo.DisplayMember = "StateName"

        Cursor = Cursors.Default
    End Sub

    '*******************************************************************************
    '*******************************************************************************
    ' purpose: opens the form
    '*******************************************************************************
    '*******************************************************************************
    Public Overloads Function ShowDialog(ByRef FormMode As String) As System.Windows.Forms.DialogResult
        ' Clears error icons left by an earlier showing of this same instance.
        ErrorProvider1.Clear()
        '***********************************************************************************
        '  If the form was called with an Add FormMode, calls the procedure to run the add
        '  form. If the form was called with an Edit FormMode, calls the procedure to run
        '  the edit form.
        '***********************************************************************************
        If FormMode = "Add" Then
            ProcessAddLoad()
        ElseIf FormMode = "Edit" Then
            ProcessEditLoad()
        End If

        Return MyBase.ShowDialog()
    End Function

    '*******************************************************************************
    '*******************************************************************************
    ' purpose: calls procedure either to add or update the record
    '*******************************************************************************
    '*******************************************************************************
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
     Handles btnOK.Click
        ' Reset only on a validation failure; on success the form closes.
        Cursor = Cursors.WaitCursor

        ' Any mode other than "Add" is treated as an edit.
        If FormMode = "Add" Then            'Calls the method to add a new county in the database
            Call AddRecord()
        Else                                'Calls the method to update an existing county
            Call EditRecord()
        End If
    End Sub

    '*******************************************************************************
    '*******************************************************************************
    ' purpose: loading the county tax form in adding mode initially
    '*******************************************************************************
    '*******************************************************************************
    Private Sub ProcessAddLoad()
        '***********************************************************************************
        '  Sets up the form attributes for an addition
        '***********************************************************************************
        FormMode = "Add"
        Me.Text = "Add County"
        cboStateNo.Enabled = True
        cboStateNo.ReadOnly = False
        cboStateNo.BackColor = Color.White
        txtCntyNo.Enabled = True
        txtCntyNo.ReadOnly = False
        txtCntyNo.BackColor = Color.White
        ' Both the selection and the text are cleared because ValidateForm tests the combo's Text
        ' for a blank state.
        cboStateNo.SelectedItem = Nothing
        cboStateNo.Text = ""
        txtCntyNo.Text = String.Empty
        txtCntyName.Text = String.Empty
        txtTaxDesc.Text = String.Empty
        txtTaxRate.Text = String.Empty

        cboStateNo.Select()
    End Sub

    '*******************************************************************************
    '*******************************************************************************
    ' purpose: loading the county tax form in editing mode initially
    '*******************************************************************************
    '*******************************************************************************
    Private Sub ProcessEditLoad()
        '***********************************************************************************
        '  Sets up the form attributes for an edit
        '***********************************************************************************
        Dim CountyRow As CometDatabaseDataSet.ArCountytaxRow

        FormMode = "Edit"
        Me.Text = "Edit County"

        ' The caller must have set frmGNCountyTax.TempStateNo and TempCountyNo to an existing
        ' row's key before showing the form.
        CountyRow = frmMain.CometDataSet.ArCountytax.FindByStateNoCntyNo _
            (frmGNCountyTax.TempStateNo, frmGNCountyTax.TempCountyNo)

        ' State and county number make up the row key, so they are locked while editing.
        cboStateNo.ReadOnly = True
        cboStateNo.BackColor = Color.LightGray
        txtCntyNo.ReadOnly = True
        txtCntyNo.BackColor = Color.LightGray

        cboStateNo.Value = CountyRow.StateNo
        ' Shows the county number as a whole number.
        txtCntyNo.Text = CStr(CInt(CountyRow.CntyNo))
        txtCntyName.Text = CountyRow.CntyName
        txtTaxDesc.Text = CountyRow.Tax1Desc
        txtTaxRate.Text = CStr(CountyRow.Tax1rate)

        txtCntyName.Select()
    End Sub

    '*******************************************************************************
    '*******************************************************************************
    ' purpose: add new record
    '*******************************************************************************
    '*******************************************************************************
    Private Sub AddRecord()
        Dim NewCountyRow As DataRow

        If ValidateForm() = True Then
            '***********************************************************************************
            '  Data is valid, so first add a new row to the CountyTax table in the Data Set.
            '  Then populate the new row with the supplied fields, and post the data back to
            '  the database adapter.
            '**********************************************************************************
            NewCountyRow = frmMain.CometDataSet.ArCountytax.NewRow
            ' A negative rate is saved as its absolute value, e.g. -7.25 is stored as 7.25.
            If CDbl(txtTaxRate.Text) < 0 Then
                TaxRate = (txtTaxRate.Value * -1)
            Else
                TaxRate = txtTaxRate.Value
            End If

            ' This is the state number, because the combo's ValueMember is "StateNo".
            NewCountyRow.Item("StateNo") = cboStateNo.Value
            NewCountyRow.Item("CntyNo") = CountyNo
            NewCountyRow.Item("CntyName") = txtCntyName.Text
            NewCountyRow.Item("Tax1Desc") = txtTaxDesc.Text
            NewCountyRow.Item("Tax1rate") = TaxRate

            Try
                ' The row is added to the table, Update sends the insert to the database, and
                ' AcceptChanges then marks the row unchanged.
                frmMain.CometDataSet.ArCountytax.Rows.Add(NewCountyRow)
                daArCountyTaxAdapter.Update(frmMain.CometDataSet.ArCountytax)
                frmMain.CometDataSet.ArCountytax.AcceptChanges()

            Catch ex As Exception
                MsgBox("Add County failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Add County")
                If NewCountyRow.RowState <> DataRowState.Detached Then NewCountyRow.RejectChanges()
                Cursor = Cursors.Default
                Exit Sub

            End Try

            DialogResult = Windows.Forms.DialogResult.OK
            Close()
        Else
            Cursor = Cursors.Default
            Exit Sub
        End If
    End Sub

    '*******************************************************************************
    '*******************************************************************************
    ' purpose: update existing record
    '*******************************************************************************
    '*******************************************************************************
    Private Sub EditRecord()
        If ValidateForm() = True Then
            '***********************************************************************************
            '  Data is valid, so find the row in the Data Set and update with the values
            '  from the form. Then post the data back to the Data Adapter.
            '***********************************************************************************
            Dim CountyRow As CometDatabaseDataSet.ArCountytaxRow

            ' The row is found by its key before any field is overwritten.
            CountyRow = frmMain.CometDataSet.ArCountytax.FindByStateNoCntyNo(CShort(cboStateNo.Value), txtCntyNo.Text)

            ' A negative county number is stored as its absolute value, e.g. -12 becomes 12.
            If txtCntyNo.Text < 0 Then
                CountyNo = txtCntyNo.Text * -1
            Else
                CountyNo = CInt(txtCntyNo.Text)
            End If

            ' Same sign rule as in AddRecord: -7.25 is stored as 7.25.
            If txtTaxRate.Value < 0 Then
                TaxRate = txtTaxRate.Value * -1
            Else
                TaxRate = txtTaxRate.Value
            End If

            CountyRow.StateNo = cboStateNo.Value
            CountyRow.CntyNo = CountyNo
            CountyRow.CntyName = txtCntyName.Text
            CountyRow.Tax1Desc = txtTaxDesc.Text
            CountyRow.Tax1rate = TaxRate

            Try
                Me.Validate()
                daArCountyTaxAdapter.Update(frmMain.CometDataSet.ArCountytax)
                frmMain.CometDataSet.ArCountytax.AcceptChanges()

            Catch ex As Exception
                MsgBox("Edit County Tax failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Edit County Tax")
                CountyRow.RejectChanges()
                Cursor = Cursors.Default
                Exit Sub

            End Try

            DialogResult = Windows.Forms.DialogResult.OK
            Close()
        Else
            Cursor = Cursors.Default
            Exit Sub
        End If
    End Sub

    '*******************************************************************************
    '*******************************************************************************
    ' purpose: cancel adding or editing county tax
    '*******************************************************************************
    '*******************************************************************************
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
     Handles btnCancel.Click
        ' After Dispose this instance can't be shown again. A new form is needed after a Cancel.
        DialogResult = Windows.Forms.DialogResult.Cancel
        Dispose()
    End Sub

    Private Sub txtCntyNo_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCntyNo.DoubleClick
        ' Selecting all on double-click or focus lets typing replace the whole value. The same
        ' applies to the handlers below.
        txtCntyNo.SelectAll()
    End Sub

    Private Sub txtCntyNo_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCntyNo.GotFocus
        txtCntyNo.SelectAll()
    End Sub

    Private Sub txtCntyName_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCntyName.DoubleClick
        txtCntyName.SelectAll()
    End Sub

    Private Sub txtCntyName_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCntyName.GotFocus
        txtCntyName.SelectAll()
    End Sub

    Private Sub txtTaxDesc_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTaxDesc.DoubleClick
        txtTaxDesc.SelectAll()
    End Sub

    Private Sub txtTaxDesc_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTaxDesc.GotFocus
        txtTaxDesc.SelectAll()
    End Sub

    Private Sub txtTaxRate_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTaxRate.DoubleClick
        txtTaxRate.SelectAll()
    End Sub

    Private Sub txtTaxRate_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTaxRate.GotFocus
        txtTaxRate.SelectAll()
    End Sub

    '************************************************************************************
    '  Routine to validate the user-entered data.  Fields that cannot be blank are tested.
    '  When a field is found to be blank, an error is shown beside that field.
    '  The county number is tested to ensure that it is unique.
    ' 
    '  The procedure returns true or false.  If false, one or more fields contain
    '  invalid data or cannot be blank.
    '
    '  The checking for a blank state or county number is done when adding a record only.
    '  The county name and tax rate are checked on both adding and editing a record.
    '  The checking for a unique county number is done when adding only.
    '************************************************************************************
    Private Function ValidateForm() As Boolean

        Dim CountyRow As CometDatabaseDataSet.ArCountytaxRow

        ' Starts true. Each failed check sets it false but keeps going, so every blank field gets
        ' its error icon at once.
        ValidateForm = True

        If FormMode = "Add" Then                'Add mode form validation
            If IsBlank(cboStateNo.Text) Or _
               cboStateNo.Text = "" Then
                ValidateForm = False
                ErrorProvider1.SetError(cboStateNo, "State number is required.")
            End If

            If IsBlank(txtCntyNo.Text) Or _
               txtCntyNo.Text = "" Then
                ValidateForm = False
                ErrorProvider1.SetError(txtCntyNo, "County number is required.")
            End If

            ' Uniqueness is checked only when both key fields hold text, so a blank key field
            ' shows just the "required" error.
            If cboStateNo.Text <> "" And _
                txtCntyNo.Text <> "" Then
                ' The sign is dropped before the lookup. The same CountyNo is what AddRecord
                ' saves, e.g. -12 is checked and saved as 12.
                Dim CntyValue As Double
                If Not Double.TryParse(txtCntyNo.Text, CntyValue) Then
                    ValidateForm = False
                    ErrorProvider1.SetError(txtCntyNo, "County number must be numeric.")
                    Exit Function
                ElseIf txtCntyNo.Text < 0 Then
                    CountyNo = txtCntyNo.Text * -1
                Else
                    CountyNo = CInt(txtCntyNo.Text)
                End If

                CountyRow = frmMain.CometDataSet.ArCountytax.FindByStateNoCntyNo(cboStateNo.Value, CountyNo)

                ' A duplicate key exits at once, so the county name and tax rate checks are
                ' skipped on this pass.
                If Not CountyRow Is Nothing Then             'Not unique
                    ValidateForm = False
                    ErrorProvider1.SetError(cboStateNo, "This State/County conbination already exists.")
                    ' Writes the positive county number back into the box.
                    txtCntyNo.Text = CStr(CountyNo)
                    Exit Function
                End If
            End If
        End If

        ' Checked in both Add and Edit modes.
        If IsBlank(txtCntyName.Text) Or _
           txtCntyName.Text = "" Then
            ValidateForm = False
            ErrorProvider1.SetError(txtCntyName, "County name is required.")
        End If

        If IsBlank(txtTaxRate.Text) Or _
           txtTaxRate.Text = "" Then
            ' Refills the empty rate box with the absolute value of the control's Value.
            ' Validation still fails for this pass.
            If txtTaxRate.Value < 0 Then
                TaxRate = txtTaxRate.Value * -1
            Else
                TaxRate = txtTaxRate.Value
            End If

            ValidateForm = False
            ErrorProvider1.SetError(txtTaxRate, "Tax rate is required.")
            txtTaxRate.Text = CStr(TaxRate)
        End If
    End Function
End Class
