''' <summary>
''' Edits the lender and loan number on one draw schedule header row, found by the project and job
''' values held on frmJCDrwSchEdit. On load, the header and lender tables in frmMain's shared
''' dataset are filled only when they are empty. The lender combo is then bound, and the row's
''' values are copied into the controls. OK checks that a lender is chosen, writes the values back
''' to the row and saves the table through the adapter. The dialog returns OK only when that save
''' does not fail.
''' </summary>
Public Class frmJCDrwSchEditLndr

    ''' <summary>
    ''' UpdateHeaderRecord sets this only when the adapter save throws. btnOK_Click clears it before
    ''' each attempt, so a failure on an earlier attempt does not block a retry.
    ''' </summary>
    Private blnUpdateFailed As Boolean

    Private Sub frmJCDrwSchEditLndr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Cursor = Cursors.WaitCursor

        ' Set the tab to move to the next control when enter is pressed.
        gfn_EnterTab(Me)

        ' Clear the error provider.
        ErrorProvider1.Clear()

        ' Fill the lender combobox if required.
        If frmMain.CometDataSet.JCDrwHeader.Rows.Count = 0 Then
            daJCDrwHeaderAdapter.Fill(frmMain.CometDataSet.JCDrwHeader)
        End If

        If frmMain.CometDataSet.JCDrLndr.Rows.Count = 0 Then
            daJCDrLndrAdapter.Fill(frmMain.CometDataSet.JCDrLndr)
        End If

        ' Bind to existing dataset.
        cboLender.SetDataBinding(frmMain.CometDataSet, "JCDrLndr")

        Dim MyRows As CometDatabaseDataSet.JCDrwHeaderRow
        ' The lookup uses the composite project and job key and returns Nothing when no row
        ' matches.
        MyRows = frmMain.CometDataSet.JCDrwHeader.FindByHdrProjNoHdrJobNo(frmJCDrwSchEdit.tmpProject, frmJCDrwSchEdit.tmpJob)
        If MyRows IsNot Nothing Then
            cboLender.Value = MyRows.HdrLender
            txtLoanNo.Text = MyRows.HdrLoanNo
        Else
            ' Display an error message.
            MsgBox("The header record for the draw schedule does not exist.", MsgBoxStyle.Information, "Draw Schedule - Edit Lender")
            Me.Dispose()
        End If

        cboLender.Select()

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub frmJCDrwSchEditLndr_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        Me.Dispose()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If ValidateForm() Then
            blnUpdateFailed = False
            UpdateHeaderRecord()
            If Not blnUpdateFailed Then
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        End If

    End Sub

    Private Function ValidateForm()

        ' True here means the form is complete. It becomes False only when the lender text is
        ' empty.
        Dim blnIncomplete As Boolean = True

        If cboLender.Text = String.Empty Then
            ErrorProvider1.SetError(cboLender, "Please select a lender.")
            blnIncomplete = False
            cboLender.Focus()
        End If

        Return blnIncomplete

    End Function

    Private Sub UpdateHeaderRecord()

        Dim MyRow As CometDatabaseDataSet.JCDrwHeaderRow
        MyRow = frmMain.CometDataSet.JCDrwHeader.FindByHdrProjNoHdrJobNo(frmJCDrwSchEdit.tmpProject, frmJCDrwSchEdit.tmpJob)
        If MyRow Is Nothing Then

            ' Display an error message.
            MsgBox("The header record for the draw schedule does not exist.", MsgBoxStyle.Information, "Draw Schedule - Edit Lender")
            cboLender.Select()
            Exit Sub

        Else

            ' Update row record.
            MyRow.HdrLender = cboLender.Value
            MyRow.HdrLoanNo = txtLoanNo.Text

        End If

        ' Update sends every pending change in the header table, not just this row. AcceptChanges
        ' then marks the rows as unchanged so the same edits are not sent again.
        Try
            ' Update dataset.
            daJCDrwHeaderAdapter.Update(frmMain.CometDataSet.JCDrwHeader)
            frmMain.CometDataSet.JCDrwHeader.AcceptChanges()
        Catch ex As Exception
            MsgBox("Add draw header record failed with error: " & ex.Message, , "Add Draw Schedule")
            ' Only this row's edits are rolled back. The flag keeps the dialog open so the user
            ' can retry or cancel.
            MyRow.RejectChanges()
            blnUpdateFailed = True
        End Try

    End Sub

End Class
