' Lists voided checks from the check register and lets the user delete the checked ones from the
' database. On load, the register table in the dataset held by frmMain is filled and bound to the
' grid, which is filtered to voided rows. The delete handler marks rows Deleted, pushes them
' through the same adapter and restores them if the update fails. Typing in the search box jumps
' to the first row matching the text in the grid's current sort column.
Imports Janus.Windows.GridEX

Public Class frmAPUtilDelVoidChk

    Private Sub frmAPUtilDelVoidChk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Because the table belongs to frmMain's shared dataset, deletions made here change what
        ' other forms bound to it see.
        modGNTableAdapters.daAPCHKREGAdapter.Fill(frmMain.CometDataSet.APCHKREG)

        grdEX1.SetDataBinding(frmMain.CometDataSet, "APCHKREG")

        Dim col As GridEXColumn = grdEX1.RootTable.Columns("regVoid")
        ' The filter only hides rows whose regVoid is not True; they remain in the table and are
        ' untouched by Update.
        Dim fc1 As New GridEXFilterCondition(col, ConditionOperator.Equal, True)
        grdEX1.RootTable.FilterCondition = fc1

        If grdEX1.RowCount > 0 Then grdEX1.Row = 0

    End Sub


    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Cursor = Cursors.WaitCursor
        ' Rows come from the grid's checkboxes, not from the current selection.
        Dim aryChecked() As GridEXRow = grdEX1.GetCheckedRows
        If aryChecked.Length = 0 Then
            MessageBox.Show("No records selected.", "Delete Voided Checks", MessageBoxButtons.OK)
        Else
            Dim msgTxt = String.Format("You are about to delete {0} voided checks(s)." & vbCrLf & "Are you sure you want to continue?", aryChecked.Length)
            Dim response = MessageBox.Show(msgTxt, "Delete Voided Checks", MessageBoxButtons.YesNo)
            If response = DialogResult.Yes Then

                Dim r As GridEXRow
                ' The underlying rows are kept so the catch block can still reach them after
                ' Delete marks them Deleted.
                Dim delRows As New List(Of DataRow)
                For Each r In aryChecked
                    Dim drv As DataRowView = DirectCast(r.DataRow, DataRowView)
                    delRows.Add(drv.Row)
                    drv.Delete()
                Next

                Try
                    ' If Update throws, AcceptChanges is skipped and rows still marked Deleted
                    ' in the dataset held by frmMain are restored below.
                    modGNTableAdapters.daAPCHKREGAdapter.Update(frmMain.CometDataSet.APCHKREG)
                    'change status to unmodified
                    frmMain.CometDataSet.APCHKREG.AcceptChanges()
                Catch ex As Exception
                    For Each dr As DataRow In delRows
                        ' RejectChanges returns a Deleted row to its unchanged values, so it
                        ' reappears in the grid.
                        If dr.RowState = DataRowState.Deleted Then dr.RejectChanges()
                    Next
                    MsgBox("Database update failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Delete Voided Checks")
                End Try


            End If
        End If
        Cursor = Cursors.Default
    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged

        Dim found As Boolean
        Dim searchColumn As String = ""
        ' Only the first sort key counts; with no sort key the column stays empty, no case
        ' matches, found stays False and the grid goes to row 0.
        For Each c As GridEXSortKey In grdEX1.RootTable.SortKeys
            searchColumn = c.Column.Key
            Exit For
        Next
        Select Case searchColumn
            Case "regChkAct"
                ' With BeginsWith, typing "10" finds a row whose value starts with "10", such as
                ' "1042".
                found = grdEX1.Find(grdEX1.RootTable.Columns("regChkAct"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "regCheckNo"
                found = grdEX1.Find(grdEX1.RootTable.Columns("regCheckNo"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "regDate"
                found = grdEX1.Find(grdEX1.RootTable.Columns("regDate"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "regVenNo"
                found = grdEX1.Find(grdEX1.RootTable.Columns("regVenNo"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "regVoid"
                found = grdEX1.Find(grdEX1.RootTable.Columns("regVoid"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
        End Select
        If Not found AndAlso grdEX1.RowCount <> 0 Then grdEX1.Row = 0


    End Sub
End Class
