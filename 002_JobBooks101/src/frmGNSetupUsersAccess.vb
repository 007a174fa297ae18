' Shows and edits the access rows for the user picked on frmGNSetupUsers, working directly on the
' SHACC table in the main form's shared dataset. Load refreshes that table and filters the grid to
' the picked user. OK writes any pending changes back through the shared adapter, and Cancel
' discards them.
Imports Janus.Windows.GridEX

Public Class frmGNSetupUsersAccess
    Private Sub frmSetupUsersAccess_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        modGNTableAdapters.daSHACCAdapter.Fill(My.Forms.frmMain.CometDataSet.SHACC)

        grdEX1.SetDataBinding(My.Forms.frmMain.CometDataSet, "SHACC")
        ' The filter only hides other users' rows, and the table still holds all of them.
        grdEX1.RootTable.FilterCondition = New GridEXFilterCondition(grdEX1.RootTable.Columns("AccAccCode"), ConditionOperator.Equal, My.Forms.frmGNSetupUsers.SelectedUser)
        txtUser.Text = My.Forms.frmGNSetupUsers.SelectedUser
        txtSelectedUserName.Text = My.Forms.frmGNSetupUsers.SelectedUserName

        ' Selects the first row only when the filter leaves at least one.
        If grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If
        grdEX1.Focus()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub frmGNSetupUsersAccess_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Cursor = Cursors.WaitCursor

        ' GetChanges returns Nothing when nothing was edited, so the database update is skipped
        ' and OK simply closes.
        Dim dt As DataTable = My.Forms.frmMain.CometDataSet.SHACC.GetChanges()
        If Not dt Is Nothing AndAlso dt.Rows.Count > 0 Then
            Try
                modGNTableAdapters.daSHACCAdapter.Update(My.Forms.frmMain.CometDataSet.SHACC)
            Catch ex As Exception
                ' The dialog stays open after this message so the user can retry or cancel.
                MessageBox.Show("Database update failed." & Environment.NewLine & ex.Message, "User Access Rights", MessageBoxButtons.OK)
                Me.Cursor = Cursors.Default
                Me.DialogResult = Windows.Forms.DialogResult.None
                Exit Sub
            End Try
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' This reverts every unsaved edit in the shared table, including rows hidden by the
        ' filter.
        My.Forms.frmMain.CometDataSet.SHACC.RejectChanges()
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

End Class
