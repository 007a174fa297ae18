' Runs a modal dialog that adds or edits one APWCL row in the CometDataSet shared through frmMain.
' The ShowDialog overload is the entry point: it picks the Add or Edit setup, which clears the
' controls, records the mode in the FormMode field and, for Edit, fills them from the row whose
' key frmAPWCClass.tmpClass holds. OK validates first, then AddRecord or EditRecord writes the
' table through daAPWCLAdapter and commits it. On failure they roll the row back and keep the
' dialog open.
Imports JobBooks101.modGlobal
Imports JobBooks101.modGNTableAdapters

Public Class frmAPWCClassDetail

    ''' <summary>
    ''' Set only by ProcessAddLoad and ProcessEditLoad; btnOK_Click treats any value other than
    ''' "Add" as an edit.
    ''' </summary>
    Private FormMode As String 'Add or Edit  

    Private Sub frmAPWCClassDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor = Cursors.WaitCursor
        gfn_EnterTab(Me) 'Causes enter key to work like tab
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The parameter shares the field's name, so these comparisons read the argument, while the
    ''' field itself is set inside the load routines. A mode other than "Add" or "Edit" skips both
    ''' setups and leaves the field and controls as they were.
    ''' </summary>
    Overloads Function ShowDialog(ByRef FormMode As String) As System.Windows.Forms.DialogResult
        ErrorProvider1.Clear()
        If FormMode = "Add" Then
            ProcessAddLoad()
        ElseIf FormMode = "Edit" Then
            ProcessEditLoad()
        End If
        Return MyBase.ShowDialog
    End Function


    Private Sub ProcessAddLoad()
        ClearFormControls(Me)
        FormMode = "Add"
        Text = "Add Class"
        txtClassNo.ReadOnly = False
        txtClassNo.BackColor = Color.White
        txtClassNo.Select()
    End Sub

    Private Sub ProcessEditLoad()
        ClearFormControls(Me)
        FormMode = "Edit"
        Text = "Edit Class"
        txtClassNo.ReadOnly = True
        txtClassNo.BackColor = Color.LightGray
        ' If no row matches tmpClass, the controls cleared above stay empty.
        Dim drWCClass As CometDatabaseDataSet.APWCLRow = My.Forms.frmMain.CometDataSet.APWCL.FindByWclClas(My.Forms.frmAPWCClass.tmpClass)
        If Not drWCClass Is Nothing Then
            Me.txtClassNo.Text = GetDBValue(drWCClass, "WclClas")
            Me.txtDesc.Text = GetDBValue(drWCClass, "WclDesc")
        End If
        txtDesc.Focus()
        txtDesc.Select()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Cursor = Cursors.WaitCursor
        ' The wait cursor is reset here only when validation fails; after a save attempt, the
        ' record routine closes the dialog or resets the cursor itself.
        If ValidateForm() Then
            If FormMode = "Add" Then
                AddRecord()
            Else
                EditRecord()
            End If
        Else
            Cursor = Cursors.Default
            Exit Sub
        End If

    End Sub

    Private Sub AddRecord()
        Dim drWCClass As DataRow = My.Forms.frmMain.CometDataSet.APWCL.NewRow
        drWCClass("WclClas") = Me.txtClassNo.Text
        drWCClass("WclDesc") = Me.txtDesc.Text
        Try
            My.Forms.frmMain.CometDataSet.APWCL.Rows.Add(drWCClass)
            daAPWCLAdapter.Update(My.Forms.frmMain.CometDataSet.APWCL)
            My.Forms.frmMain.CometDataSet.APWCL.AcceptChanges()
        Catch ex As Exception
            ' Rejecting a row still in the Added state removes it from the table, so a failed
            ' insert leaves no pending row for a later Update to send.
            If drWCClass.RowState = DataRowState.Added Then drWCClass.RejectChanges()
            MsgBox("Add class failed with error: " & ex.Message, , "Add Class")
            Cursor = Cursors.Default
            Exit Sub
        End Try
        DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub EditRecord()
        ' The class box is read-only in Edit mode and holds the key loaded when the dialog opened.
        Dim drWCClass As CometDatabaseDataSet.APWCLRow = My.Forms.frmMain.CometDataSet.APWCL.FindByWclClas(txtClassNo.Text)
        drWCClass.WclDesc = Me.txtDesc.Text
        Try
            daAPWCLAdapter.Update(My.Forms.frmMain.CometDataSet.APWCL)
            My.Forms.frmMain.CometDataSet.APWCL.AcceptChanges()
        Catch ex As Exception
            ' Restores the description to its last accepted value, so the in-memory row matches
            ' what was last committed.
            drWCClass.RejectChanges()
            MsgBox("Edit class failed with error: " & ex.Message, , "Edit Class")
            Cursor = Cursors.Default
            Exit Sub
        End Try
        DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Function ValidateForm()
        ' Errors accumulate instead of returning early, so every failing field is flagged at once.
        ' The last Select call wins, so focus lands on the description when both fields fail.
        Dim OK As Boolean = True
        ErrorProvider1.Clear()

        If FormMode = "Add" Then
            ' Text "0" is also treated as a missing class number, because the text is compared
            ' with the number 0.
            If IsBlank(txtClassNo.Text) OrElse txtClassNo.Text = 0 Then
                OK = False
                ErrorProvider1.SetError(txtClassNo, "Class Number is required.")
                txtClassNo.Select()
            End If

            ' The duplicate check runs only against the rows already loaded in CometDataSet, and
            ' only for a class number that was entered.
            Dim drClass As CometDatabaseDataSet.APWCLRow = Nothing
            If Not IsBlank(txtClassNo.Text) Then drClass = My.Forms.frmMain.CometDataSet.APWCL.FindByWclClas(txtClassNo.Text)
            If Not drClass Is Nothing Then
                OK = False
                ErrorProvider1.SetError(txtClassNo, "Class Number already exists")
                txtClassNo.Select()
            End If
        End If

        If IsBlank(txtDesc.Text) Then
            OK = False
            ErrorProvider1.SetError(txtDesc, "Description is required")
            txtDesc.Select()
        End If

        Return OK
    End Function
End Class
