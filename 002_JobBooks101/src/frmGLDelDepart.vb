' Deletes a general-ledger department from the company database, where a department is the leading
' characters of account numbers in the SHACT table. Loading fills the shared SHACT table in
' frmMain's dataset, which the OK handler later checks for whether any accounts exist at all. On
' OK, the entered code is length-checked, counted against SHACT with a prefix match, and confirmed
' by the user. Every matching account row is then deleted on a separate connection.
Imports System
Imports System.Data.OleDb
Public Class frmGLDelDepart

    Private Sub frmGLDelDepart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Filling here is what lets btnOK_Click tell an empty chart of accounts apart from a
        ' department that merely has no accounts.
        modGNTableAdapters.daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Me.Cursor = Cursors.Default

        ' Trim means spaces alone don't pass; a short numeric entry such as "12" has normally
        ' already become "012" when the box lost focus.
        If Len(Trim(txtDepartNum.Text)) < 3 Then
            MsgBox("Enter 3 Character Department", MsgBoxStyle.Exclamation, "Delete Department")
            txtDepartNum.Focus()
            txtDepartNum.SelectAll()
            Exit Sub
        End If

        'Check Database to see if record exist.
        Dim strQuery As String
        Dim intrecords As Integer = 0
        'Query the DB

        Using goConnection As OleDb.OleDbConnection = _
                                    New OleDb.OleDbConnection(frmMain.g_CompanyConnection)
            ' The parameter is the entered text plus "%", so "012" matches any account starting
            ' with 012, such as 0124000; the count is zero only when no account carries that
            ' prefix.
            strQuery = "Select Count(ActAcct) as ExistingRecords From " & "[SHACT]" & " where (ActAcct) Like ?"
            Dim loCmd As New OleDb.OleDbCommand(strQuery, goConnection)
            loCmd.Parameters.AddWithValue("@ActAcct", txtDepartNum.Text & "%")
            goConnection.Open()
            intrecords = CInt(loCmd.ExecuteScalar)
        End Using
        If intrecords <= 0 Then
            MessageBox.Show("The GL Department " + txtDepartNum.Text.ToString + " does not exisit.", "Delete Department", MessageBoxButtons.OK)
            txtDepartNum.Focus()
            txtDepartNum.SelectAll()
            Exit Sub
        Else
            ' This tests the in-memory copy filled at load, not the database count found above.
            If frmMain.CometDataSet.SHACT.Count > 0 Then
                If MsgBox("Are you sure you want to delete Department " & txtDepartNum.Text & "? ", vbYesNo, "Delete Department") = vbYes Then
                    Me.Cursor = Cursors.WaitCursor

                    'Delete records from Accounts file, based on the left characters of the account number
                    Dim strDeleteDepartment As String
                    Dim strDepartmentNumber As String
                    Dim goConnectionDelete As OleDb.OleDbConnection

                    strDepartmentNumber = txtDepartNum.Text
                    strDeleteDepartment = ""

                    goConnectionDelete = New OleDb.OleDbConnection(frmMain.g_CompanyConnection)
                    strDeleteDepartment = "DELETE * FROM SHACT Where (((ActAcct) Like ?))"

                    ' On failure the Catch block closes and disposes the connection itself and
                    ' exits, so the cleanup after End Try runs only on success.
                    Try
                        goConnectionDelete.Open()
                        Dim cmdDelete As New OleDbCommand(strDeleteDepartment, goConnectionDelete)
                        cmdDelete.Parameters.AddWithValue("@ActAcct", strDepartmentNumber & "%")
                        cmdDelete.ExecuteNonQuery()
                        MessageBox.Show("Department " & txtDepartNum.Text & " deleted successfully.", "Delete", MessageBoxButtons.OK)

                    Catch ex As Exception
                        MessageBox.Show("Delete Department function failed", "Delete Department", MessageBoxButtons.OK)
                        goConnectionDelete.Close()
                        goConnectionDelete.Dispose()
                        Me.Cursor = Cursors.Default
                        Exit Sub
                    End Try

                    goConnectionDelete.Close()
                    goConnectionDelete.Dispose()
                    Me.Cursor = Cursors.Default
                End If

            Else
                MsgBox("There are no accounts listed in the Chart of Accounts.", MsgBoxStyle.OkOnly, "Delete Department")
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only entries shorter than three characters are touched: CDbl then Format "000" left-pads the
    ''' digits, so "7" becomes "007". Empty text is left alone so the length check in btnOK_Click
    ''' reports it.
    ''' </summary>
    Private Sub txtDepartNum_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDepartNum.LostFocus
        If Len(txtDepartNum.Text) < 3 And txtDepartNum.Text <> "" Then
            Dim varFormat As String
            varFormat = Format(CDbl(txtDepartNum.Text), "000")
            txtDepartNum.Text = varFormat
        End If
    End Sub


End Class
