' Lists draw schedule headers in a Janus grid and lets the user search, add, edit, print and
' delete them. Load fills the shared dataset's header table and, only when they are empty, the
' project, job and lender tables behind the grid's value lists. The first sort key picks which
' column the search box searches. Add, edit and print open other forms modally, then move the grid
' back to the affected row. Delete removes each checked schedule's detail rows in the database
' first, then saves the header deletions through the table adapter.
Imports Janus.Windows.GridEX
Public Class frmJCDrwSch
    ''' <summary>
    ''' Set from the current grid row just before the edit dialog opens; CByte accepts only 0 to
    ''' 255, so a larger project number raises an OverflowException there.
    ''' </summary>
    Public TempProjectID As Byte
    Public TempJobID As Long

    Private Sub frmJCDrwSch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor

        Me.WindowState = FormWindowState.Maximized

        ' The header table is refilled on every load so the grid shows current data, while the
        ' lookup tables below stay cached in the shared dataset once filled.
        modGNTableAdapters.daJCDrwHeaderAdapter.Fill(frmMain.CometDataSet.JCDrwHeader)
        grdEX1.SetDataBinding(frmMain.CometDataSet, "JCDrwHeader")
        If frmMain.CometDataSet.JCPRJ.Rows.Count = 0 Then
            modGNTableAdapters.daJCPRJAdapter.Fill(frmMain.CometDataSet.JCPRJ)
        End If
        If frmMain.CometDataSet.JCDES.Rows.Count = 0 Then
            modGNTableAdapters.daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
        End If
        If frmMain.CometDataSet.JCDrLndr.Rows.Count = 0 Then
            modGNTableAdapters.daJCDrLndrAdapter.Fill(frmMain.CometDataSet.JCDrLndr)
        End If

        ' These must run after the lookup tables are filled, or the value lists are built from
        ' empty views and the grid shows raw numbers instead of names.
        FillProjectsValueList()
        FillJobsValueList()
        FillLendersValueList()

        'Clear existing sort order, set sort order and set focus to first record
        grdEX1.RootTable.SortKeys.Clear()
        grdEX1.RootTable.SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(grdEX1.RootTable.Columns("HdrProjNo")))
        grdEX1.RootTable.SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(grdEX1.RootTable.Columns("HdrJobNo")))
        If grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
            btnEdit.Enabled = True
            btnDelete.Enabled = True
            btnPrint.Enabled = True
        Else
            btnEdit.Enabled = False
            btnDelete.Enabled = False
            btnPrint.Enabled = False
        End If

        grdEX1.Focus()
        grdEX1.Select()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub frmJCDrwSch_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Fixed pixel offsets keep the grid below the search box and inside the form's borders as
        ' the window changes size.
        grdEX1.Top = txtSearch.Bottom + 13
        grdEX1.Height = Me.Height - 135
        grdEX1.Width = Me.Width - 35
    End Sub

    Private Sub frmJCDrwSch_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        Me.Dispose()
    End Sub


    Private Sub FillProjectsValueList()
        With grdEX1.RootTable.Columns("HdrProjNo")
            .HasValueList = True
            With .ValueList
                .PopulateValueList(frmMain.CometDataSet.JCPRJ.DefaultView, "PrjNo", "PrjName")
            End With
        End With
    End Sub
    Private Sub FillJobsValueList()
        With grdEX1.RootTable.Columns("HdrJobNo")
            .HasValueList = True
            With .ValueList
                .PopulateValueList(frmMain.CometDataSet.JCDES.DefaultView, "DesJbNo", "DesName")
            End With
        End With
    End Sub
    Private Sub FillLendersValueList()
        With grdEX1.RootTable.Columns("HdrLender")
            .HasValueList = True
            With .ValueList
                .PopulateValueList(frmMain.CometDataSet.JCDrLndr.DefaultView, "LenderID", "LenderName")
            End With
        End With
    End Sub


    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        Dim sk As GridEXSortKey
        Dim i As Boolean
        Dim v As String = ""

        ' Only the first sort key is read; for example, if the user re-sorts by HdrLoanNo, typing
        ' "45" jumps to the first loan number beginning with "45".
        For Each sk In grdEX1.RootTable.SortKeys
            v = sk.Column.Key
            Exit For
        Next
        Select Case v
            Case "HdrProjNo"
                i = grdEX1.Find(grdEX1.RootTable.Columns("HdrProjNo"), ConditionOperator.BeginsWith, Me.txtSearch.Text, -1, 1)
            Case "HdrJobNo"
                i = grdEX1.Find(grdEX1.RootTable.Columns("HdrJobNo"), ConditionOperator.BeginsWith, Me.txtSearch.Text, -1, 1)
            Case "HdrDrawNo"
                i = grdEX1.Find(grdEX1.RootTable.Columns("HdrDrawNo"), ConditionOperator.BeginsWith, Me.txtSearch.Text, -1, 1)
            Case "HdrLender"
                i = grdEX1.Find(grdEX1.RootTable.Columns("HdrLender"), ConditionOperator.BeginsWith, Me.txtSearch.Text, -1, 1)
            Case "HdrLoanNo"
                i = grdEX1.Find(grdEX1.RootTable.Columns("HdrLoanNo"), ConditionOperator.BeginsWith, Me.txtSearch.Text, -1, 1)
        End Select

        ' If the sort column is none of the five cases, or nothing matches, i stays False and the
        ' grid returns to the first row.
        If Not i AndAlso grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Me.Cursor = Cursors.WaitCursor

        ' The default form instance is used, so its txtJob text can still be read here before
        ' Dispose resets it for the next call.
        If frmJCDrwSchAdd.ShowDialog() = DialogResult.OK Then
            ' Refetch picks up the row saved by the add form before Find looks for it by job
            ' number.
            grdEX1.Refetch()
            Dim i As Boolean = grdEX1.Find(grdEX1.RootTable.Columns("HdrJobNo"), ConditionOperator.Equal, frmJCDrwSchAdd.txtJob.Text, -1, 1)
            ' A successful add means at least one row now exists, so the buttons disabled on an
            ' empty grid are turned back on.
            btnEdit.Enabled = True
            btnDelete.Enabled = True
            btnPrint.Enabled = True
        End If
        frmJCDrwSchAdd.Dispose()

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Me.Cursor = Cursors.WaitCursor

        If grdEX1.RowCount = 0 Then
            MsgBox("There are no Draw Schedules currently set up.", MsgBoxStyle.OkOnly, "Edit Draw Schedule")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        TempProjectID = CByte(grdEX1.GetValue("HdrProjNo").ToString)
        TempJobID = CLng(grdEX1.GetValue("HdrJobNo").ToString)

        If frmJCDrwSchEdit.ShowDialog() = DialogResult.OK Then
            ' Finds by job number only, so when two schedules share a job number the first match
            ' in the grid order is selected.
            Dim i As Boolean = grdEX1.Find(grdEX1.RootTable.Columns("HdrJobNo"), ConditionOperator.Equal, TempJobID, -1, 1)
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Mirrors btnEdit_Click so a double-clicked row opens the same edit dialog with the same keys.
    ''' </summary>
    Private Sub grdEX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick
        'row double clicked to edit
        Me.Cursor = Cursors.WaitCursor

        If grdEX1.RowCount = 0 Then
            MsgBox("There are no Draw Schedules currently set up.", MsgBoxStyle.OkOnly, "Edit Draw Schedule")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        TempProjectID = CByte(grdEX1.GetValue("HdrProjNo").ToString)
        TempJobID = CLng(grdEX1.GetValue("HdrJobNo").ToString)

        If frmJCDrwSchEdit.ShowDialog() = DialogResult.OK Then
            Dim i As Boolean = grdEX1.Find(grdEX1.RootTable.Columns("HdrJobNo"), ConditionOperator.Equal, TempJobID, -1, 1)
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Me.Cursor = Cursors.WaitCursor

        ' Works on rows whose check boxes are ticked, not on the highlighted row.
        Dim rows() As Janus.Windows.GridEX.GridEXRow = grdEX1.GetCheckedRows
        If rows.Length = 0 Then
            MessageBox.Show("No records selected.", "Delete Draw Schedules", MessageBoxButtons.OK)
        Else
            Dim message As String = [String].Format("You are about to delete {0} draw schedule(s)." & vbCrLf & "Are you sure you want to continue?", rows.Length)
            If MessageBox.Show(message, "Delete Draw Schedules", MessageBoxButtons.YesNo) = DialogResult.Yes Then

                For Each row As Janus.Windows.GridEX.GridEXRow In rows
                    'delete transactions for that job
                    DeleteDrawSchDetail(CStr(CInt(row.Cells("HdrProjNo").Value.ToString)), CStr(CLng(row.Cells("HdrJobNo").Value.ToString)))
                    ' Marks the header row as deleted in the dataset only; the database sees it
                    ' when the adapter's Update runs below.
                    CType(row.DataRow, DataRowView).Delete()
                Next

                'To refect changes from deleting detail rows
                modGNTableAdapters.daJCDrwDetailAdapter.Fill(frmMain.CometDataSet.JCDrwDetail)

                Try
                    ' AcceptChanges is called only after Update succeeds; a failed update takes
                    ' the deletions back, so the grid keeps the schedules the database still holds.
                    modGNTableAdapters.daJCDrwHeaderAdapter.Update(frmMain.CometDataSet.JCDrwHeader)
                    frmMain.CometDataSet.JCDrwHeader.AcceptChanges()
                Catch ex As Exception
                    frmMain.CometDataSet.JCDrwHeader.RejectChanges()
                    MsgBox("Database update failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Delete Draw Schedules")
                End Try
            End If
        End If

        ' Checked after every path, including a cancelled or failed delete, so the buttons match
        ' whatever rows remain.
        If grdEX1.RowCount = 0 Then
            btnEdit.Enabled = False
            btnDelete.Enabled = False
            btnPrint.Enabled = False
        End If

        grdEX1.Focus()
        grdEX1.Select()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Deletes directly in the database with its own connection, outside the dataset; a failure is
    ''' reported only by the message box, and the method returns nothing to the caller.
    ''' </summary>
    Private Sub DeleteDrawSchDetail(ByVal Project As String, ByVal Job As String)
        Dim strSQL As String = ""
        Dim sqlConnection = New OleDb.OleDbConnection(frmMain.g_CompanyConnection)
        ' OleDb parameters are positional, so the order of the AddWithValue calls below must match
        ' the order of the question marks; the names given are not used to match them.
        strSQL = "DELETE * FROM JCDrwDetail WHERE DtlPrjNo=? and DtlJobNo=?"
        Try
            sqlConnection.Open()
            Using DeleteCommand As New OleDb.OleDbCommand(strSQL, sqlConnection)
                DeleteCommand.Parameters.AddWithValue("@DtlPrjNo", CLng(Project))
                DeleteCommand.Parameters.AddWithValue("@DtlJobNo", CLng(Job))
                DeleteCommand.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            MessageBox.Show("Delete Draw Detail function failed", "Delete Draw Detail", MessageBoxButtons.OK)
            sqlConnection.Close()
            sqlConnection.Dispose()
            Exit Sub
        End Try
        sqlConnection.Close()
        sqlConnection.Dispose()
    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Setting DialogResult lets a caller that opened this form with ShowDialog see a cancel.
        Me.DialogResult = DialogResult.Cancel
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor

        ' The summary print form is shown modally and disposed afterwards, so its default instance
        ' starts fresh on the next print.
        frmJCDrwSchPrintSumm.ShowDialog()
        frmJCDrwSchPrintSumm.Dispose()

        Me.Cursor = Cursors.Default
    End Sub
End Class
