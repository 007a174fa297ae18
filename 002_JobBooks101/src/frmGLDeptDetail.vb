Option Explicit On
''' <summary>
''' Add/edit dialog for one G/L department. Changes go into frmMain.CometDataSet.GLDept and to the
''' database in the same step.
''' </summary>
Public Class frmGLDeptDetail
    'PURPOSE: Manage a G/L department

    'Used to define whether this form is in Add or Edit mode
    Private FormMode As String = String.Empty
    '--------------------------------------------------------------------------------------------------
    Private Sub frmGLDeptDetail_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Cursor = Cursors.WaitCursor
        gfn_EnterTab(Me)
        ErrorProvider1.Clear()
        Me.WindowState = FormWindowState.Normal

        Me.Cursor = Cursors.Default
    End Sub
    '----------------------------------------------------------------------------------------------------
    Public Overloads Function ShowDialog(ByRef FormMode As String) As Windows.Forms.DialogResult

        ' Loads the form in either "Add" or "Edit" mode and returns the DialogResult
        ErrorProvider1.Clear()
        ' The ByRef parameter hides the FormMode field. The field is set only inside
        ' ProcessAddLoad and ProcessEditLoad, so any other mode string leaves it as it was.
        If FormMode = "Add" Then
            Call ProcessAddLoad()
        ElseIf FormMode = "Edit" Then
            Call ProcessEditLoad()
        End If
        ' The controls are filled before the base ShowDialog runs, so the Load event fires
        ' afterwards and sees the values already in place.
        Return MyBase.ShowDialog()

    End Function
    '----------------------------------------------------------------------------------------------------
    Private Sub ProcessAddLoad()

        'PURPOSE: Processes the Add button by opening this form in "Add" mode.
        'Set the form to Add mode and set initial default values
        FormMode = "Add"

        Me.Text = "Add Department"
        'Clear text boxes
        Call ClearFormControls(Me)
        ' Zero stands for "no number"; ValidateForm rejects it in Add mode.
        Me.txtNumber.Value = 0

        Me.txtNumber.ReadOnly = False
        Me.txtNumber.BackColor = Color.White
        Me.txtNumber.Select()

    End Sub
    '----------------------------------------------------------------------------------------------------
    Private Sub ProcessEditLoad()

        'PURPOSE: Processes the Edit button by opening this form in "Edit" mode.
        'NOTE: We get here from the G/L Department screen Edit menu button.

        Dim drGLDept As CometDatabaseDataSet.GLDeptRow

        FormMode = "Edit"
        Me.Text = "Edit Department"

        'Clear text boxes
        Call ClearFormControls(Me)

        'Make the Number text box ReadOnly
        Me.txtNumber.ReadOnly = True
        ' The number is locked in Edit mode because EditRecord finds the row by the number in this
        ' box. Changing it would look up a different row.
        Me.txtNumber.BackColor = Color.LightGray

        ' Edit mode takes the department from frmGLDept.TempDeptNo, which must be set before
        ' ShowDialog("Edit"). If no row matches, both boxes stay cleared.
        drGLDept = frmMain.CometDataSet.GLDept.FindByDeptNo(frmGLDept.TempDeptNo)
        If Not (drGLDept Is Nothing) Then
            With drGLDept
                'Number field is converted to DB data type and therefore, CInt (Convert to Integer) is used.
                Me.txtNumber.Text = CInt(.DeptNo)
                Me.txtName.Text = .DeptName
            End With
        End If
        Me.txtName.Select()
    End Sub
    '----------------------------------------------------------------------------------------------------
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        'PURPOSE: Cancels the current data entry and closes the form
        
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Dispose()

    End Sub
    '-----------------------------------------------------------------
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'PURPOSE: Launches the appropriate action to add/edit a record.  FormMode (Add or Edit) determines the action.
        
        Me.Cursor = Cursors.WaitCursor

        ' Every mode other than "Add" takes the edit path.
        If FormMode = "Add" Then
            Call AddRecord()
        Else
            Call EditRecord()
        End If

    End Sub
    '----------------------------------------------------------------------------------------------------
    Private Sub AddRecord()

        'PURPOSE: Adds a new record to the database table and dataset

        Dim drGLDept As DataRow

        'Check for errors in user entries
        If Not ValidateForm() Then
            ' btnOK_Click sets the wait cursor, so every exit path here has to restore it.
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        drGLDept = frmMain.CometDataSet.GLDept.NewRow

        drGLDept("DeptNo") = CInt(Me.txtNumber.Text)
        drGLDept("DeptName") = Me.txtName.Text
        Try
            ' The row must be in the table before Update so the adapter sends it as an insert.
            ' AcceptChanges runs only after Update succeeds. If Update throws, the row is taken
            ' back out of the table while it is still in its Added state.
            frmMain.CometDataSet.GLDept.Rows.Add(drGLDept)

            'Update the database table
            'Submit the batch for all insertions, updates and deletions
            'CometDataSet g/l dept table can then be in sync with database.
            'all updates, inserts and deletes to g/l dept table are on one action update.
            modGNTableAdapters.daGLDeptAdapter.Update(frmMain.CometDataSet.GLDept)

            'Commit changes to dataset
            frmMain.CometDataSet.GLDept.AcceptChanges()
        Catch ex As Exception
            If drGLDept.RowState = DataRowState.Added Then drGLDept.RejectChanges()
            MsgBox("Add department failed with error: " & ex.Message, , "Add Department")
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try

        ' The caller only gets OK after the database update has succeeded.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub
    '----------------------------------------------------------------------------------------------------
    Private Sub EditRecord()

        'PURPOSE: Updates an existing record in the database table
        Dim drGLDept As CometDatabaseDataSet.GLDeptRow

        'Check for errors in user entries
        If Not ValidateForm() Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        'Get current record from the dataset
        drGLDept = frmMain.CometDataSet.GLDept.FindByDeptNo(CShort(Me.txtNumber.Text))
        ' DeptNo is written back with the same value, since the number box is read-only in Edit
        ' mode.
        drGLDept.BeginEdit()
        drGLDept.DeptNo = CInt(Me.txtNumber.Text)     'Number field is converted to DB data type and therefore, CInt (Convert to Integer) is used.
        drGLDept.DeptName = Me.txtName.Text
        drGLDept.EndEdit()

        'Update the database table
        Try
            'Submit the batch for all updates
            'CometDataSet g/l dept table can then be in sync with database.
            'all updates, inserts and deletes to g/l dept table are on one action update.
            modGNTableAdapters.daGLDeptAdapter.Update(frmMain.CometDataSet.GLDept)

            'Commit changes to dataset
            frmMain.CometDataSet.GLDept.AcceptChanges()
        Catch ex As Exception
            drGLDept.RejectChanges()
            MsgBox("Edit department failed with error: " & ex.Message, , "Edit Department")
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub
    '-----------------------------------------------------------------
    Private Sub txtName_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName.DoubleClick
        txtName.SelectAll()
    End Sub
    '-----------------------------------------------------------------
    Private Sub txtName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName.GotFocus
        ' Selecting all on focus makes typing replace the whole value.
        txtName.SelectAll()
    End Sub
    '----------------------------------------------------------------------------------------------------
    Private Function ValidateForm() As Boolean

        'PURPOSE: Vallidate the form entries.
        Dim drGLDept As CometDatabaseDataSet.GLDeptRow

        ' The function starts as True and returns at the first failed check, so only one error
        ' icon is set per attempt.
        ValidateForm = True
        ' Number checks run only in Add mode, where the number is new. The box takes at most three
        ' characters with no decimals, so its text fits CInt and CShort.
        If FormMode = "Add" Then
            'Number
            If IsBlank(Me.txtNumber.Text) OrElse Me.txtNumber.Text = 0 Then
                ValidateForm = False
                ErrorProvider1.SetError(Me.txtNumber, "Department Number is required.")
                Exit Function
            End If
            'Validate if Number already exists
            drGLDept = frmMain.CometDataSet.GLDept.FindByDeptNo(CShort(Me.txtNumber.Text))
            If Not (drGLDept Is Nothing) Then
                ValidateForm = False
                ErrorProvider1.SetError(Me.txtNumber, "Department Number already exists.")
                Exit Function
            End If
        End If

        ' Name
        If IsBlank(Me.txtName.Text) Then
            ValidateForm = False
            ErrorProvider1.SetError(Me.txtName, "Department Name is required.")
            Exit Function
        End If

    End Function

    Private Sub txtNumber_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNumber.DoubleClick
        txtNumber.SelectAll()
    End Sub

    Private Sub txtNumber_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNumber.GotFocus
        txtNumber.SelectAll()
    End Sub
End Class
