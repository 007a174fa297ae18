' Deletes one cost phase dictionary, meaning every JCSPH row that shares a chosen SPhID. Loading
' the form fills the shared dataset's JCSPH table, and that table's row count later gates the
' delete. The combo box is filled by a fresh query each time it drops down. OK checks the
' selection and refuses "Default". It then asks for confirmation and runs a parameterized DELETE
' on its own OleDb connection.
Imports DAO

Public Class frmJCUtilDelPhDict

    Private Sub frmJCUtilDelPhDict_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        gfn_EnterTab(Me)
        ' The row count of this table is what btnOK_Click checks before it allows any delete.
        daJCSPHAdapter.Fill(frmMain.CometDataSet.JCSPH)
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' ensure required fields are entered
        If cboCostPhaseList.Text = "" Then
            MessageBox.Show("You must select a phase dictionary to delete.", "Delete Cost Phase Dictionary", MessageBoxButtons.OK)
            ErrorProvider1.SetError(cboCostPhaseList, "Select a phase dictionary.")
            Exit Sub
        ElseIf cboCostPhaseList.Text = "Default" Then
            MessageBox.Show("The Default Cost Phase Dictionary cannot be deleted.", "Delete Cost Phase Dictionary", MessageBoxButtons.OK)
            ErrorProvider1.SetError(cboCostPhaseList, "The Default Cost Phase Dictionary cannot be deleted.")
            Exit Sub
        End If

        ' delete from the JCSPH table
        If frmMain.CometDataSet.JCSPH.Count > 0 Then

            ' capture control values
            Dim strOldID As String = cboCostPhaseList.Text
            Dim strSQL As String = String.Empty

            ' confirm before deleting
            If MessageBox.Show("Are you sure you want to delete the " & strOldID & " dictionary? This action can not be undone.", "Delete Cost Phase Dictionary", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

                Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

                Dim cnSelect As New OleDb.OleDbConnection(frmMain.g_CompanyConnection)
                ' OleDb matches "?" placeholders by position, so the name given at AddWithValue
                ' does not matter, only the order. The WHERE clause removes all phase rows of the
                ' dictionary, not a single phase.
                strSQL = "DELETE * FROM JCSPH WHERE SPhID = ?"

                Try
                    cnSelect.Open()
                    Dim cmd As OleDb.OleDbCommand
                    cmd = New OleDb.OleDbCommand(strSQL, cnSelect)
                    cmd.Parameters.AddWithValue("@SPhID", strOldID)
                    cmd.ExecuteNonQuery()
                    MessageBox.Show("Phase dictionary " & strOldID & " was deleted successfully.", "Delete Cost Phase Dictionary", MessageBoxButtons.OK)

                    ' Clearing the selection means a repeat click hits the empty-selection check
                    ' instead of deleting the same ID again.
                    cboCostPhaseList.Text = ""
                    cboCostPhaseList.SelectedItem = Nothing

                Catch ex As Exception
                    ' The failure path resets the cursor and releases the connection itself,
                    ' because it exits before the shared cleanup below.
                    MessageBox.Show("Delete phase dictionary function failed.", "Delete Cost Phase Dictionary", MessageBoxButtons.OK)
                    Me.Cursor = System.Windows.Forms.Cursors.Default
                    cnSelect.Dispose()
                    Exit Sub
                End Try

                cnSelect.Close()
                cnSelect.Dispose()
                Me.Cursor = System.Windows.Forms.Cursors.Default

            Else

                Me.Cursor = System.Windows.Forms.Cursors.Default
                Exit Sub
            End If

        End If

    End Sub
    Private Sub cboCostPhaseList_DroppingDown(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cboCostPhaseList.DroppingDown
        Dim strSQL As String
        ' DISTINCT is needed because each dictionary ID appears on many phase rows. Re-querying on
        ' every dropdown keeps deleted IDs out of the list.
        strSQL = "SELECT DISTINCT SPhID FROM JCSPH ORDER BY SPhID ASC"
        Dim daJCSPH As New OleDb.OleDbDataAdapter(strSQL, frmMain.g_CompanyConnection)
        Dim dtJCSPH As New DataTable

        daJCSPH.Fill(dtJCSPH)
        cboCostPhaseList.DataSource = dtJCSPH
        cboCostPhaseList.DisplayMember = "SPhID"
        cboCostPhaseList.ValueMember = "SPhID"
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Setting the result to Cancel lets the caller tell that nothing was confirmed.
        DialogResult = Windows.Forms.DialogResult.Cancel
        Dispose()
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
End Class
