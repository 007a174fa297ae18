''' <summary>
''' A modal dialog that adds or edits one phase row (phase ID, description, percent) of a draw
''' schedule template in the shared dataset on frmMain. The caller opens it through the ShowDialog
''' overload with "Add" or "Edit", which fills the fields before the modal loop starts. The template
''' and phase keys are read from shared members of frmJCDrwSchTmpDtl. OK validates the fields,
''' changes the dataset table, saves it through the table adapter and accepts the changes. If the
''' save fails, the row is rolled back and the dialog stays open.
''' </summary>
Public Class frmJCDrwSchTmpDtlDtl

    ''' <summary>
    ''' Set only by ProcessAddLoad or ProcessEditLoad. btnOK_Click treats any value other than "Add"
    ''' as an edit.
    ''' </summary>
    Dim FormMode As String = String.Empty

    Private Sub frmDrwSchTmpDtlDtl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        gfn_EnterTab(Me)
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Fields are set up before MyBase.ShowDialog runs, so the Load handler runs after them. A mode
    ''' other than "Add" or "Edit" leaves the fields untouched.
    ''' </summary>
    Overloads Function ShowDialog(ByRef FormMode As String) As System.Windows.Forms.DialogResult
        If FormMode = "Add" Then
            ProcessAddLoad()
        ElseIf FormMode = "Edit" Then
            ProcessEditLoad()
        End If

        Return MyBase.ShowDialog()

    End Function

    Private Sub ProcessAddLoad()
        Me.FormMode = "Add"
        ErrorProvider1.Clear()
        Me.Text = "Add Template Detail"

        txtTemplate.Text = frmJCDrwSchTmpDtl.tmpDrawSchID
        txtPhaseID.BackColor = Color.White
        txtPhaseID.ReadOnly = False
        ' Zero stands for "not entered", and ValidateForm rejects it in add mode.
        txtPhaseID.Value = 0
        txtDesc.Text = String.Empty
        txtPct.Value = 0
        txtPhaseID.Focus()
    End Sub

    Private Sub ProcessEditLoad()
        Dim tmpDrawTemplate As JobBooks101.CometDatabaseDataSet.JCDrwTemplateRow

        Me.FormMode = "Edit"
        ErrorProvider1.Clear()
        Me.Text = "Edit Template Detail"

        ' The phase ID is part of the row key, so it is locked while editing.
        txtPhaseID.BackColor = Color.LightGray
        txtPhaseID.ReadOnly = True

        ' Finds the row by the composite key of template ID and phase ID.
        tmpDrawTemplate = frmMain.CometDataSet.JCDrwTemplate.FindByDrwIDDrwPhaseID(frmJCDrwSchTmpDtl.tmpDrawSchID, frmJCDrwSchTmpDtl.tmpDrawPhaseID)
        txtTemplate.Text = tmpDrawTemplate.DrwID
        txtPhaseID.Value = tmpDrawTemplate.DrwPhaseID
        txtDesc.Text = tmpDrawTemplate.DrwPhase
        txtPct.Value = tmpDrawTemplate.DrwPercent
        txtDesc.Select()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Cursor = Cursors.WaitCursor

        If FormMode = "Add" Then
            AddRecord()
        Else
            EditRecord()
        End If
    End Sub

    Private Sub AddRecord()

        If Not ValidateForm() = True Then
            ' btnOK_Click set the wait cursor, so each early exit restores it.
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        'Format data to save into database
        Dim drTemplate As DataRow
        drTemplate = frmMain.CometDataSet.JCDrwTemplate.NewRow()
        drTemplate("DrwID") = txtTemplate.Text
        drTemplate("DrwPhaseID") = txtPhaseID.Value
        drTemplate("DrwPhase") = txtDesc.Text
        drTemplate("DrwPercent") = txtPct.Value

        Try
            ' The row must be in the table before Update can send it as an insert. AcceptChanges
            ' then marks it unchanged so it is not sent again.
            frmMain.CometDataSet.JCDrwTemplate.Rows.Add(drTemplate)
            daJCDrwTemplateAdapter.Update(frmMain.CometDataSet.JCDrwTemplate)
            frmMain.CometDataSet.JCDrwTemplate.AcceptChanges()

        Catch ex As Exception
            MsgBox("Add template record failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Add Template Detail")
            ' A row still in the Added state is removed, so pressing OK again does not leave a
            ' duplicate pending row.
            If drTemplate.RowState = DataRowState.Added Then drTemplate.RejectChanges()
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try

        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub EditRecord()

        If Not ValidateForm() = True Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' Only the description and percent change. The key fields stay as loaded.
        Dim drTemplate As JobBooks101.CometDatabaseDataSet.JCDrwTemplateRow = frmMain.CometDataSet.JCDrwTemplate.FindByDrwIDDrwPhaseID(frmJCDrwSchTmpDtl.tmpDrawSchID, frmJCDrwSchTmpDtl.tmpDrawPhaseID)
        drTemplate.DrwPhase = txtDesc.Text
        drTemplate.DrwPercent = txtPct.Value

        Try
            Validate()

            daJCDrwTemplateAdapter.Update(frmMain.CometDataSet.JCDrwTemplate)
            frmMain.CometDataSet.JCDrwTemplate.AcceptChanges()

        Catch ex As Exception
            MsgBox("Edit template record failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Edit Draw Template")
            ' Restores the row's original values after a failed save.
            drTemplate.RejectChanges()
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try

        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Function ValidateForm() As Boolean
        Dim tmpDrawPhaseID As Long
        Dim tmpDrawTemplate As JobBooks101.CometDatabaseDataSet.JCDrwTemplateRow
        Dim IsValid As Boolean = True


        ' PhaseID
        If FormMode = "Add" Then
            If txtPhaseID.Value = 0 Then
                IsValid = False
                ErrorProvider1.SetError(txtPhaseID, "Phase ID is required.")
            End If
            If Not txtPhaseID.Text = "" Then
                'If the user entered a negative number convert it to a positive number
                If txtPhaseID.Text < 0 Then
                    tmpDrawPhaseID = txtPhaseID.Value * -1
                    txtPhaseID.Value = tmpDrawPhaseID
                Else
                    tmpDrawPhaseID = txtPhaseID.Value
                End If

                ' If the template already has phase 5, entering either 5 or -5 is rejected.
                tmpDrawTemplate = frmMain.CometDataSet.JCDrwTemplate.FindByDrwIDDrwPhaseID(txtTemplate.Text, tmpDrawPhaseID)
                If Not tmpDrawTemplate Is Nothing Then
                    IsValid = False
                    ErrorProvider1.SetError(txtPhaseID, "Phase ID already exists for this template.")
                    txtPhaseID.Value = tmpDrawPhaseID
                End If
            End If
        End If

        ' Description
        If IsBlank(txtDesc.Text) Then
            IsValid = False
            ErrorProvider1.SetError(txtDesc, "Phase Description is required.")
        End If

        Return IsValid
    End Function

End Class
