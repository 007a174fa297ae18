Option Strict Off
Option Explicit On

''' <summary>
''' Dialog for adding or editing one ArStateTax row. Callers open it with the ShowDialog overload so
''' the mode is set before the form is shown.
''' </summary>
Public Class frmGNStateDetail
#Region " Variables for holding form's current values "
    Private FormMode As String = String.Empty
    ''' <summary>
    ''' Positive state number worked out by ValidateForm in Add mode. AddRecord stores this value,
    ''' not the raw text.
    ''' </summary>
    Private StateNo As Integer
#End Region
#Region "Form Level Validations"
    ''' <summary>
    ''' On the load event set up enter-tab handling, the window state and the cursor.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmGNStateDetail_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        gfn_EnterTab(Me)

        Me.WindowState = FormWindowState.Normal

        'Display the default cursor
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' This function will display the form and along with specific settings based on FormMode.
    ''' Also clear all error providers
    ''' </summary>
    ''' <param name="FormMode">Mode</param>
    ''' <returns>Dialog result based on users selection</returns>
    ''' <remarks></remarks>
    Overloads Function ShowDialog(ByRef FormMode As String) As DialogResult
        ' Clears error icons left over from an earlier showing of the same form instance.
        ErrorProvider1.Clear()
        ' Only "Add" and "Edit" reconfigure the form. Any other value keeps the previous mode and
        ' field values.
        If FormMode = "Add" Then
            ProcessAddLoad()
        ElseIf FormMode = "Edit" Then
            ProcessEditLoad()
        End If
        Return MyBase.ShowDialog()
    End Function
#End Region
#Region "CRUD Methods"
    'Take action according the value of FormMode
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'Change to wait cursor
        Me.Cursor = Cursors.WaitCursor
        ' Any mode other than "Add" is treated as an edit.
        If FormMode = "Add" Then
            'Add the record
            AddRecord()
        Else
            'Edit the current record
            EditRecord()
        End If
    End Sub

    ''' <summary>
    ''' This function will configure this form for adding a record
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ProcessAddLoad()
        'Set the form mode to Add
        FormMode = "Add"
        Me.Text = "Add State"
        txtStNo.Enabled = True
        txtStNo.ReadOnly = False
        txtStNo.BackColor = Color.White
        txtStNo.Text = String.Empty
        txtDesc.Text = String.Empty
        txtStNo.Select()
    End Sub

    ''' <summary>
    ''' This function will configure this form for edit a record
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ProcessEditLoad()
        'Set the form mode to Edit
        FormMode = "Edit"
        Me.Text = "Edit State"

        Dim mDR As CometDatabaseDataSet.ArStateTaxRow   'state data row

        ' The caller must set frmGNState.TempStNo to a number that exists in ArStateTax, because
        ' the row found here is used without a check for Nothing.
        mDR = My.Forms.frmMain.CometDataSet.ArStateTax.FindByStateNo( _
            CType(My.Forms.frmGNState.TempStNo, Short)) 'get selected record
        ' The state number is the lookup key in edit mode, so it is locked and greyed out.
        txtStNo.ReadOnly = True
        txtStNo.BackColor = Color.LightGray
        txtStNo.Text = mDR.StateNo  'fill controls with data from selected record
        txtDesc.Text = mDR.StateName
        txtDesc.Select()
    End Sub

    ''' <summary>
    ''' This function will add the current record to the dataset and database after validation
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddRecord()
        Dim mDR As DataRow  'state data row

        If ValidateForm() = True Then
            'Create a new data row
            mDR = My.Forms.frmMain.CometDataSet.ArStateTax.NewRow

            'Fill with the information
            mDR("StateNo") = StateNo
            mDR("StateName") = txtDesc.Text

            Try
                'Add the row to the dataset
                My.Forms.frmMain.CometDataSet.ArStateTax.Rows.Add(mDR)
                'Update and accept changes
                modGNTableAdapters.daArStateTaxAdapter.Update( _
                    My.Forms.frmMain.CometDataSet.ArStateTax)
                ' Marks the saved row as unchanged, so the next Update does not send it again.
                My.Forms.frmMain.CometDataSet.ArStateTax.AcceptChanges()
            Catch ex As Exception
                MsgBox("Add State failed with error: " & ex.Message, _
                    MsgBoxStyle.OkOnly, "Add State")
                ' Removes the unsaved row from the dataset and keeps the dialog open.
                mDR.RejectChanges()
                Me.Cursor = Cursors.Default
                Exit Sub
            End Try
            'Set the Dialog Result to OK
            Me.DialogResult = DialogResult.OK

            'Close this window
            Me.Close()
        Else
            'Set the cursor to the default
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' This function will change the current record to the dataset and database after validation
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EditRecord()
        Dim mDR As CometDatabaseDataSet.ArStateTaxRow   'state data row

        If ValidateForm() = True Then
            'Find the current record
            mDR = My.Forms.frmMain.CometDataSet.ArStateTax.FindByStateNo( _
                CType(txtStNo.Text, Short))
            ' Only the description changes in edit mode; the number stays as it was.
            mDR.StateName = txtDesc.Text
            Try
                'Call Validate
                Me.Validate()
                'Update database
                modGNTableAdapters.daArStateTaxAdapter.Update( _
                    My.Forms.frmMain.CometDataSet.ArStateTax)
                'Update the dataset
                My.Forms.frmMain.CometDataSet.ArStateTax.AcceptChanges()
            Catch ex As Exception
                MsgBox("Edit State Description failed with error: " & ex.Message, _
                    MsgBoxStyle.OkOnly, "Edit State")
                ' Restores the previous description in the dataset and keeps the dialog open.
                mDR.RejectChanges()
                Me.Cursor = Cursors.Default
                Exit Sub
            End Try
            'Set Dialog Result to OK
            Me.DialogResult = DialogResult.OK

            'Close this window
            Me.Close()
        Else
            'Set the cursor to the default
            Me.Cursor = Cursors.Default
        End If
    End Sub
#End Region
#Region "Managing events,setting focus"

    ''' <summary>
    ''' If cancel button is clicked,set dialog result as cancel
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        'Set Dialog Result to Cancel
        Me.DialogResult = DialogResult.Cancel
        Me.Dispose()
    End Sub

    Private Sub txtDesc_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDesc.DoubleClick
        'Select whole text
        txtDesc.SelectAll()
    End Sub

    Private Sub txtDesc_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDesc.GotFocus
        'Select whole text
        txtDesc.SelectAll()
    End Sub

    Private Sub txtStNo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtStNo.DoubleClick
        'Select whole text
        txtStNo.SelectAll()
    End Sub

    Private Sub txtStNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtStNo.GotFocus
        'Select whole text
        txtStNo.SelectAll()
    End Sub
#End Region
#Region "Validation functions"
    ''' <summary>
    ''' This function does the form level validations
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ValidateForm() As Boolean
        Dim mDR As CometDatabaseDataSet.ArStateTaxRow   'state data row
        ' Every check runs and sets its own error, so all problems show at once instead of
        ' stopping at the first.
        Dim mflag As Boolean = True

        ErrorProvider1.Clear()

        'Check for State Number.
        If FormMode = "Add" Then
            'Checking the emptyness
            If IsBlank(txtStNo.Text) Or _
                txtStNo.Text = "" Then

                'Set the flag
                mflag = False
                'Error Message
                ErrorProvider1.SetError(txtStNo, "State number is required.")
            End If

            'Check whether record already exists
            If txtStNo.Text <> "" AndAlso Not IsNumeric(txtStNo.Text) Then
                mflag = False
                ErrorProvider1.SetError(txtStNo, "State number must be a number.")
            ElseIf txtStNo.Text <> "" AndAlso _
                Math.Abs(CType(txtStNo.Text, Double)) > Short.MaxValue Then
                mflag = False
                ErrorProvider1.SetError(txtStNo, "State number is too large.")
            ElseIf txtStNo.Text <> "" Then
                'Get the state number
                If CType(txtStNo.Text, Double) < 0 Then
                    ' A negative entry is stored as its positive value, for example -12 becomes
                    ' 12.
                    StateNo = CType(txtStNo.Text, Double) * -1
                Else
                    StateNo = CType(txtStNo.Text, Integer)
                End If

                'check
                mDR = My.Forms.frmMain.CometDataSet.ArStateTax.FindByStateNo(CType(StateNo, Short))

                ' The duplicate check looks only at the rows loaded in the dataset.
                If mDR IsNot Nothing Then
                    'set the flag
                    mflag = False
                    'Error Message
                    ErrorProvider1.SetError(txtStNo, "State number already exists.")
                    ' Shows the positive number that clashed, so the box matches the number that
                    ' was checked.
                    txtStNo.Text = StateNo
                End If
            End If
        End If

        'Check for state Description
        If IsBlank(txtDesc.Text) Then
            'Set the flag
            mflag = False
            'Error Message
            ErrorProvider1.SetError(txtDesc, "State description is required.")
        End If

        'Return the result
        Return mflag
    End Function
#End Region

End Class
