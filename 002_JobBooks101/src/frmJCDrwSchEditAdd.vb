''' <summary>
''' A dialog that adds one draw-schedule detail row for the project and job held in
''' frmJCDrwSchEdit's tmpProject and tmpJob. On load it fills the header and detail tables of
''' frmMain's shared dataset, but only when they are empty, and then puts focus on the phase ID box.
''' OK runs ValidateForm, builds the row with SetJCDrwDetailRow, adds it to the shared detail table
''' and saves it through the adapter. Cancel closes the dialog with a Cancel result.
''' </summary>
Public Class frmJCDrwSchEditAdd
    Private Sub frmJCDrwSchEditAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        gfn_EnterTab(Me)
        ClearFormControls(Me)
        ' Filling only empty tables keeps rows that other forms have already loaded or changed,
        ' and avoids loading duplicates.
        If frmMain.CometDataSet.JCDrwHeader.Rows.Count = 0 Then
            daJCDrwHeaderAdapter.Fill(frmMain.CometDataSet.JCDrwHeader)
        End If
        If frmMain.CometDataSet.JCDrwDetail.Rows.Count = 0 Then
            daJCDrwDetailAdapter.Fill(frmMain.CometDataSet.JCDrwDetail)
        End If
        'Move focus to the 1st control
        Me.txtPhaseID.Select()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Dispose()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' When validation fails the dialog stays open, and ErrorProvider1 shows the messages
        ' beside the phase box.
        If Not Me.ValidateForm Then Exit Sub
        Dim NewJCDrwDetailR As CometDatabaseDataSet.JCDrwDetailRow = Nothing
        Try
            'Declare and set row to new row
            NewJCDrwDetailR = frmMain.CometDataSet.JCDrwDetail.NewJCDrwDetailRow
            'Update the draw detail row object & add it to the draw detail table
            NewJCDrwDetailR = SetJCDrwDetailRow(NewJCDrwDetailR)
            frmMain.CometDataSet.JCDrwDetail.AddJCDrwDetailRow(NewJCDrwDetailR)
            'Update the draw schedule detail table
            Call daJCDrwDetailAdapter.Update(frmMain.CometDataSet.JCDrwDetail)
            ' Marking the saved rows Unchanged keeps a later Update on the same shared table from
            ' writing them again.
            frmMain.CometDataSet.JCDrwDetail.AcceptChanges()
        Catch ex As Exception
            ' Take the unsaved row back out of the shared table so it is not sent again later.
            If NewJCDrwDetailR IsNot Nothing AndAlso NewJCDrwDetailR.RowState = System.Data.DataRowState.Added Then
                NewJCDrwDetailR.RejectChanges()
            End If
            MsgBox("Adding draw detail record failed with error: " & ex.Message, , "Draw Detail")
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    ''' <summary>
    ''' Sets the key from the edit form's project and job, copies the entered phase values and
    ''' zeroes all twelve draw amounts, so a new phase starts with no draws. BeginEdit and EndEdit
    ''' group the assignments into one edit, and the same row is returned.
    ''' </summary>
    Private Function SetJCDrwDetailRow(ByVal JCDrwDetailRow As CometDatabaseDataSet.JCDrwDetailRow) As Object
        With JCDrwDetailRow
            .BeginEdit()
            .DtlPrjNo = frmJCDrwSchEdit.tmpProject
            .DtlJobNo = frmJCDrwSchEdit.tmpJob
            .DtlPhaseID = Me.txtPhaseID.Value
            .DtlPhase = Me.txtPhase.Text
            .DtlPercent = Me.txtPercent.Value
            .DtlDraw01 = 0D
            .DtlDraw02 = 0D
            .DtlDraw03 = 0D
            .DtlDraw04 = 0D
            .DtlDraw05 = 0D
            .DtlDraw06 = 0D
            .DtlDraw07 = 0D
            .DtlDraw08 = 0D
            .DtlDraw09 = 0D
            .DtlDraw10 = 0D
            .DtlDraw11 = 0D
            .DtlDraw12 = 0D
            .EndEdit()
        End With
        Return JCDrwDetailRow
    End Function
    Private Function ValidateForm() As Boolean
        'Set flag to True - Passed data element validtion
        ValidateForm = True
        'Phase - Required
        If IsBlank(Me.txtPhase.Text) Then
            ValidateForm = False
            'Specify error and update ErrorProvider
            ErrorProvider1.SetError(Me.txtPhase, "Phase is required.")
        Else
            'Clear the error, if any, in the ErrorProvider
            ErrorProvider1.Clear()
        End If
        Dim JCDrwHeaderR As CometDatabaseDataSet.JCDrwHeaderRow
        Dim tmpProject As String = frmJCDrwSchEdit.tmpProject
        Dim tmpJob As Long = frmJCDrwSchEdit.tmpJob
        ' The header key takes an Integer, so CInt throws if the job number is outside Integer
        ' range. Nothing comes back when no header matches, for example after the header was
        ' deleted.
        JCDrwHeaderR = frmMain.CometDataSet.JCDrwHeader.FindByHdrProjNoHdrJobNo(tmpProject, CInt(tmpJob))
        If JCDrwHeaderR Is Nothing Then
            ValidateForm = False
            'Specify error and update ErrorProvider
            ErrorProvider1.SetError(Me.txtPhase, "Draw schedule for Project/Job is no longer valid.")
        End If
    End Function
    Private Sub txtPhase_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPhase.DoubleClick
        txtPhase.SelectAll()
    End Sub
    ''' <summary>
    ''' Selecting the whole text on focus means typing replaces the value instead of adding to it.
    ''' </summary>
    Private Sub txtPhase_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPhase.GotFocus
        txtPhase.SelectAll()
    End Sub
    Private Sub txtPercent_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPercent.DoubleClick
        txtPercent.SelectAll()
    End Sub
    Private Sub txtPercent_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPercent.GotFocus
        txtPercent.SelectAll()
    End Sub
End Class
