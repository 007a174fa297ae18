''' <summary>
''' Adds a GL source code with its description, or edits the description of an existing code, in the
''' GLSOR table of the dataset held by frmMain. Callers use the ShowDialog overload with "Add" or
''' "Edit", which fills the controls and records the mode in FormMode before the modal form opens.
''' OK runs ValidateForm, then AddRecord or EditRecord. Each of these pushes GLSOR through
''' daGLSORAdapter and closes the form with DialogResult.OK. Edit mode reads the code to change from
''' frmGLSrcDescrip.TempSrcCode, so the caller must set that value before calling ShowDialog.
''' </summary>
Public Class frmGLSrcDescripDetail
    ''' <summary>
    ''' Holds "Add" or "Edit" after ShowDialog has run; btnOK_Click treats any value other than
    ''' "Add" as an edit.
    ''' </summary>
    Private FormMode As String = String.Empty
    Private Sub frmGLSrcDescripDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Cursor = Cursors.WaitCursor
        gfn_EnterTab(Me)
        ErrorProvider1.Clear()
        Me.WindowState = FormWindowState.Normal
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' The FormMode parameter hides the field of the same name, so the field is set inside
    ''' ProcessAddLoad or ProcessEditLoad. Both run before the base ShowDialog, so the controls are
    ''' already filled when the form appears.
    ''' </summary>
    Public Overloads Function ShowDialog(ByRef FormMode As String) As DialogResult
        If FormMode = "Add" Then
            ProcessAddLoad()
        ElseIf FormMode = "Edit" Then
            ProcessEditLoad()
        End If
        Return MyBase.ShowDialog() 'Call Original Show Dialog Function
    End Function
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        Me.Cursor = Cursors.WaitCursor
        If ValidateForm() Then
            If FormMode = "Add" Then
                AddRecord()
            Else
                EditRecord()
            End If
        End If
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub ProcessAddLoad()
        FormMode = "Add"
        Me.Text = "Add Source Description"
        txtSrcCode.Enabled = True
        txtSrcCode.ReadOnly = False
        txtSrcCode.BackColor = Color.White
        txtSrcCode.Text = String.Empty
        txtDesc.Text = String.Empty
        txtSrcCode.Select()
    End Sub
    Private Sub ProcessEditLoad()
        FormMode = "Edit"
        Me.Text = "Edit Source Description"
        ' FindBySorCode searches on the table's key. The code must exist in GLSOR, because the
        ' row's fields are read straight away.
        Dim rowSrcCode As CometDatabaseDataSet.GLSORRow = frmMain.CometDataSet.GLSOR.FindBySorCode(frmGLSrcDescrip.TempSrcCode)
        ' The code is the row's key, so in edit mode it is locked and only the description can
        ' change.
        txtSrcCode.ReadOnly = True
        txtSrcCode.BackColor = Color.LightGray
        txtSrcCode.Text = rowSrcCode.SorCode
        txtDesc.Text = rowSrcCode.SorDesc
        txtDesc.Select()
    End Sub
    Private Function ValidateForm()
        ' Every check runs without stopping early, so several errors can be flagged at once. The
        ' last failing check gets focus: for example, Add with both boxes blank marks both and
        ' leaves focus in txtDesc.
        ValidateForm = True
        If FormMode = "Add" Then
            If IsBlank(txtSrcCode.Text) Then
                ValidateForm = False
                ErrorProvider1.SetError(txtSrcCode, "Source is required.")
                txtSrcCode.Select()
            End If

            ' Rejects a code already present in GLSOR, which would otherwise clash on the key when
            ' the new row is added.
            Dim rowSrcCode As CometDatabaseDataSet.GLSORRow = frmMain.CometDataSet.GLSOR.FindBySorCode(txtSrcCode.Text)
            If Not (rowSrcCode Is Nothing) Then
                ValidateForm = False
                ErrorProvider1.SetError(txtDesc, "Source Description already exists.")
                txtDesc.Select()
            End If
        End If

        If IsBlank(txtDesc.Text) Then
            ValidateForm = False
            ErrorProvider1.SetError(txtDesc, "Source Description is required.")
            txtDesc.Select()
        End If
    End Function
    Private Sub AddRecord()
        'Create new row 
        Dim rowSrcCode As DataRow = frmMain.CometDataSet.GLSOR.NewRow()
        rowSrcCode.Item("SorCode") = txtSrcCode.Text
        rowSrcCode.Item("SorDesc") = txtDesc.Text
        'then add row
        Try
            'with the Add Method to the DataTable
            frmMain.CometDataSet.GLSOR.Rows.Add(rowSrcCode)
            ' Update sends the pending insert to the database, then AcceptChanges marks the row
            ' unchanged so a later Update does not send it again.
            daGLSORAdapter.Update(frmMain.CometDataSet.GLSOR)
            frmMain.CometDataSet.GLSOR.AcceptChanges()
        Catch ex As Exception
            MsgBox("Add Source Description failed with error: " & ex.Message, , "Add Source")
        End Try
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub EditRecord()
        Dim rowSrcCode As CometDatabaseDataSet.GLSORRow = frmMain.CometDataSet.GLSOR.FindBySorCode(txtSrcCode.Text)
        ' The row can be found because txtSrcCode was filled from it and is read-only in edit
        ' mode.
        rowSrcCode.SorDesc = txtDesc.Text

        Try
            Me.Validate()
            daGLSORAdapter.Update(frmMain.CometDataSet.GLSOR)
            frmMain.CometDataSet.GLSOR.AcceptChanges()
        Catch ex As Exception
            MsgBox("Edit Source Description failed with error: " & ex.Message, , "Edit Source Description")
        End Try
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Dispose()
    End Sub
    Private Sub txtSrcCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSrcCode.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            ' Enter is consumed and replaced by Tab, so pressing it moves focus to the next
            ' control.
            SendKeys.Send("{TAB}")
        End If
    End Sub
    Private Sub txtDesc_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDesc.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            SendKeys.Send("{TAB}")
        End If
    End Sub
    Private Sub txtDesc_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDesc.DoubleClick
        txtDesc.SelectAll()
    End Sub
    Private Sub txtDesc_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDesc.GotFocus
        ' Selecting all the text on focus lets typing replace the whole description.
        txtDesc.SelectAll()
    End Sub
    Private Sub txtSrcCode_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSrcCode.DoubleClick
        txtSrcCode.SelectAll()
    End Sub
    Private Sub txtSrcCode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSrcCode.GotFocus
        txtSrcCode.SelectAll()
    End Sub
    Private Sub txtSrcCode_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSrcCode.LostFocus
        ' A typed code such as "ab" becomes "AB" once focus moves on, for example to the OK
        ' button.
        txtSrcCode.Text = StrConv(txtSrcCode.Text, VbStrConv.Uppercase)
    End Sub
End Class
