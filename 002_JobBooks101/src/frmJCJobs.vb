''' <summary>
''' Maintains the job list. On load it fills the JCDES and JCPRJ tables of the data set held by
''' frmMain, binds the grid to JCDES and sorts it by project number, then job name. The Add, Edit,
''' Estimate and Change Order actions, and a double-click, copy the current row's project and job
''' numbers (and sometimes the name) into the public Temp fields just before opening a dialog. When
''' the dialog returns OK, the grid finds that job again. Delete works on checked rows:
''' CheckForCurrentYearTransactions reports through bTrans, then JCDES rows are deleted and
''' JCDeleteJobRecsFromJCJTDandJCJPH runs for each key. The search box searches the column of the
''' first sort key.
''' </summary>
Public Class frmJCJobs
    ''' <summary>
    ''' Values reach this field by converting grid values through ToString, so a project number
    ''' outside 0–255 raises an overflow on assignment.
    ''' </summary>
    Public TempProjectID As Byte
    Public TempJobID As Long
    Public TempJobName As String
    ''' <summary>
    ''' Written by CheckForCurrentYearTransactions and read by btnDelete_Click straight after that
    ''' call; True means a checked job has transactions in the fiscal year.
    ''' </summary>
    Dim bTrans As Boolean = False

    Private Sub frmJCJobs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        WindowState = FormWindowState.Maximized
        'Fill the Designation Data Set
        daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
        'Set the Data Source Binding for Jobs Grid
        grdEX1.SetDataBinding(frmMain.CometDataSet, "JCDES")
        'Fill the Projects Table for the Projects Dropdown
        daJCPRJAdapter.Fill(frmMain.CometDataSet.JCPRJ)
        ' JCPRJ must be filled before this call, or the project dropdown would be populated from
        ' an empty view.
        FillProjectsValueList()
        'Set the Sort
        grdEX1.RootTable.SortKeys.Clear()
        ' The order matters: txtSearch_TextChanged searches whatever column is first in SortKeys,
        ' so typing initially matches on project number.
        grdEX1.RootTable.SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(grdEX1.RootTable.Columns("DesPrNo")))
        grdEX1.RootTable.SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(grdEX1.RootTable.Columns("DesName")))
        ' RowCount is used as a Boolean here: any nonzero count selects the first row.
        If grdEX1.RowCount Then grdEX1.Row = 0
        grdEX1.Focus() : grdEX1.Select()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub FillProjectsValueList()
        'Fill the Projects Dropdown
        Dim mColumn As Janus.Windows.GridEX.GridEXColumn
        Dim mValueList As Janus.Windows.GridEX.GridEXValueListItemCollection
        mColumn = grdEX1.RootTable.Columns("DesPrNo")
        mColumn.HasValueList = True
        mValueList = mColumn.ValueList
        ' The grid shows PrjName for each DesPrNo cell, while the cell itself still holds the
        ' PrjNo.
        mValueList.PopulateValueList(frmMain.CometDataSet.JCPRJ.DefaultView, "PrjNo", "PrjName")
    End Sub

    Private Sub frmJCJobs_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Dispose()
    End Sub

    Private Sub frmJCJobs_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Keeps the grid 13 pixels below the search box and fills the form minus fixed margins;
        ' for example, a form 600 high gives a grid 465 high.
        grdEX1.Top = txtSearch.Bottom + 13
        grdEX1.Height = Me.Height - 135
        grdEX1.Width = Me.Width - 35
    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        'Code to replicate search via Find
        Dim m_keycolumn As String = ""
        Dim mKeyStroke As Boolean
        Dim sk As Janus.Windows.GridEX.GridEXSortKey
        ' Only the first sort key is taken. With no sort keys m_keycolumn stays empty, no case
        ' matches and the selection returns to row 0.
        For Each sk In grdEX1.RootTable.SortKeys
            m_keycolumn = sk.Column.Key
            Exit For
        Next

        ' Only these six columns are searched; sorting on any other column, such as TotContract,
        ' skips the search.
        Select Case m_keycolumn
            Case ("DesPrNo")
                mKeyStroke = grdEX1.Find(grdEX1.RootTable.Columns("DesPrNo"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text)
            Case ("DesJbNo")
                mKeyStroke = grdEX1.Find(grdEX1.RootTable.Columns("DesJbNo"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text)
            Case ("DesName")
                mKeyStroke = grdEX1.Find(grdEX1.RootTable.Columns("DesName"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text)
            Case ("DesCAmt")
                mKeyStroke = grdEX1.Find(grdEX1.RootTable.Columns("DesCAmt"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text)
            Case ("DesEstD")
                mKeyStroke = grdEX1.Find(grdEX1.RootTable.Columns("DesEstD"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text)
            Case ("DesJtdD")
                mKeyStroke = grdEX1.Find(grdEX1.RootTable.Columns("DesJtdD"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text)
        End Select

        ' When Find fails the selection goes back to the first row rather than staying on an old
        ' match.
        If Not mKeyStroke AndAlso grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If
    End Sub

    Private Sub grdEX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick
        Me.Cursor = Cursors.WaitCursor
        'Halt if no rows exist in the table
        If grdEX1.RowCount = 0 Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        Dim mFindOK As Boolean
        ' The row's values go through ToString and are converted back into the Byte and Long
        ' fields. Unlike Add and Estimate, this path does not Refetch after OK; it only re-finds
        ' the job by number.
        TempProjectID = grdEX1.GetValue("DesPrNo").ToString
        TempJobID = grdEX1.GetValue("DesJbNo").ToString
        If frmJCJobsDetail.ShowDialog("Edit") = DialogResult.OK Then
            mFindOK = grdEX1.Find(grdEX1.RootTable.Columns("DesJbNo"), Janus.Windows.GridEX.ConditionOperator.Equal, TempJobID)
        End If
        ' Disposing the default instance means the next use of frmJCJobsDetail creates a fresh
        ' form.
        frmJCJobsDetail.Dispose()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub grdEX1_FormattingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles grdEX1.FormattingRow
        If e.Row.RowType = Janus.Windows.GridEX.RowType.Record Then
            Dim mTotCon As Decimal = 0.0

            'Get Original Contract Amt + any Change Orders
            mTotCon = e.Row.Cells("DesCAmt").Value + e.Row.Cells("DesCOCon").Value
            'Update Grid Total Contract Amount
            e.Row.BeginEdit()
            ' BeginEdit/EndEdit wrap the write so the calculated value is committed to the row
            ' being formatted.
            e.Row.Cells("TotContract").Value = mTotCon
            e.Row.EndEdit()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Dispose()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim mFindOK As Boolean
        Me.Cursor = Cursors.WaitCursor
        'Procedure for Adding Jobs    
        If frmJCJobsDetail.ShowDialog("Add") = DialogResult.OK Then
            ' Refetch reloads the grid from JCDES so the new job exists before Find looks for it.
            grdEX1.Refetch()
            'Position the Cursor at the record just added
            mFindOK = grdEX1.Find(grdEX1.RootTable.Columns("DesJbNo"), Janus.Windows.GridEX.ConditionOperator.Equal, frmJCJobsDetail.txtJobNo.Text)
        End If
        frmJCJobsDetail.Dispose()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Dim mFindOK As Boolean
        Me.Cursor = Cursors.WaitCursor
        'Halt if no rows exist in the table
        If grdEX1.RowCount = 0 Then
            MsgBox("There are no Jobs currently set up.", MsgBoxStyle.OkOnly, "Edit Job")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        'Procedure for Editing Jobs
        TempJobID = grdEX1.GetValue("DesJbNo").ToString
        TempProjectID = grdEX1.GetValue("DesPrNo").ToString
        If frmJCJobsDetail.ShowDialog("Edit") = DialogResult.OK Then
            mFindOK = grdEX1.Find(grdEX1.RootTable.Columns("DesJbNo"), Janus.Windows.GridEX.ConditionOperator.Equal, TempJobID)
        End If
        frmJCJobsDetail.Dispose()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Runs one parameterized query on JCJTD per checked row, covering the fiscal year with both
    ''' ends inclusive. It stops at the first job that has rows, leaving bTrans True; otherwise
    ''' bTrans ends False.
    ''' </summary>
    Private Sub CheckForCurrentYearTransactions()
        'Code to check current fiscal year for transactions associated to any of the checked-rows under Delete
        Dim mCheckedRows() As Janus.Windows.GridEX.GridEXRow
        Dim CheckSQLString As String
        Dim CheckDataAdapter As OleDb.OleDbDataAdapter
        mCheckedRows = grdEX1.GetCheckedRows
        ' With nothing checked it returns without touching bTrans, so the previous value stays;
        ' btnDelete_Click only calls it after confirming checked rows exist.
        If mCheckedRows.Length = 0 Then Exit Sub
        For Each SelCheckedRow As Janus.Windows.GridEX.GridEXRow In mCheckedRows
            Dim mDataTable As New DataTable()
            CheckSQLString = "SELECT * FROM JCJTD WHERE DatPrNo=? and DatJbNo=? and DatIDat>=? and DatIDat<=? ORDER BY DatJbNo ASC"
            'Execute Data Adapter
            CheckDataAdapter = New OleDb.OleDbDataAdapter(CheckSQLString, frmMain.g_CompanyConnection)
            ' OleDb binds ? placeholders by position, not by name, so these four AddWithValue
            ' calls must stay in the same order as the placeholders.
            CheckDataAdapter.SelectCommand.Parameters.AddWithValue("DatPrNo", SelCheckedRow.Cells("DesPrNo").Value)
            CheckDataAdapter.SelectCommand.Parameters.AddWithValue("DatJbNo", SelCheckedRow.Cells("DesJbNo").Value)
            CheckDataAdapter.SelectCommand.Parameters.AddWithValue("FYStart", CDate(frmMain.g_CmpFYStart))
            CheckDataAdapter.SelectCommand.Parameters.AddWithValue("FYEnd", CDate(frmMain.g_CmpFYEnd))
            CheckDataAdapter.Fill(mDataTable)
            If mDataTable.Rows.Count > 0 Then
                MsgBox("One or more of the selected job(s) have transactions in the current Fiscal Period." & vbCrLf & _
                    "Cannot delete selected job(s).", MsgBoxStyle.Exclamation, "Delete")
                bTrans = True
                Exit For
            Else
                bTrans = False
            End If
        Next
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Me.Cursor = Cursors.WaitCursor
        Dim mCheckedRows() As Janus.Windows.GridEX.GridEXRow
        mCheckedRows = grdEX1.GetCheckedRows
        'Halt is no rows are selected
        If mCheckedRows.Length = 0 Then
            MessageBox.Show("No records selected.", "Delete Jobs", MessageBoxButtons.OK)
        Else
            Dim m_msg As String = String.Format("You are about to delete {0} job records(s)." & vbCrLf & "Are you sure you want to continue?", mCheckedRows.Length)
            If MessageBox.Show(m_msg, "Delete Jobs", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                'Check for Current Fiscal Year Transactions
                CheckForCurrentYearTransactions()
                ' One job with current-year transactions blocks the whole batch, so nothing is
                ' deleted.
                If bTrans Then
                    'If found then halt code execution
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
                'Mark the checked jobs for deletion
                Dim mKeys As New List(Of String())
                Dim mDeletedRows As New List(Of DataRow)
                For Each selectedRow As Janus.Windows.GridEX.GridEXRow In mCheckedRows
                    ' Keys are captured before Delete, because a deleted DataRow's current values
                    ' can no longer be read.
                    mKeys.Add(New String() {selectedRow.Cells("DesPrNo").Value.ToString, selectedRow.Cells("DesJbNo").Value.ToString})
                    ' The underlying DataRows are kept so the catch block can restore them if
                    ' saving fails.
                    mDeletedRows.Add(DirectCast(selectedRow.DataRow, DataRowView).Row)
                    DirectCast(selectedRow.DataRow, DataRowView).Delete()
                Next
                Try
                    ' JCDES deletions are saved first; related JCJTD and JCJPH records are removed
                    ' only after this Update succeeds.
                    daJCDESAdapter.Update(frmMain.CometDataSet.JCDES)
                    'Delete Associated Data from JCJTD and JCJPH Tables
                    For Each mKey As String() In mKeys
                        Call JCDeleteJobRecsFromJCJTDandJCJPH(mKey(0), mKey(1))
                    Next
                Catch ex As Exception
                    For Each mRow As DataRow In mDeletedRows
                        ' Rows already saved are no longer in the Deleted state, so only rows
                        ' still pending are restored.
                        If mRow.RowState = DataRowState.Deleted Then mRow.RejectChanges()
                    Next
                    MsgBox("Database update failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Delete Jobs")
                End Try
            End If
        End If

        ' JCJPH is reloaded after every path through this handler, including "No records selected"
        ' and a declined confirmation.
        daJCJPHAdapter.Fill(frmMain.CometDataSet.JCJPH)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnEstimate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEstimate.Click
        Dim mFindOK As Boolean
        Me.Cursor = Cursors.WaitCursor
        'Halt if no rows exixt in the table
        If grdEX1.RowCount = 0 Then
            MsgBox("There are no Jobs currently set up.", MsgBoxStyle.OkOnly, "Estimates")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        'Procedure for Estimates Detail    
        TempJobID = grdEX1.GetValue("DesJbNo").ToString
        TempProjectID = grdEX1.GetValue("DesPrNo").ToString
        ' The estimate dialog also gets the job name; after OK the grid is refetched and the same
        ' job is found again.
        TempJobName = grdEX1.GetValue("DesName").ToString
        If frmJCEstimate.ShowDialog() = DialogResult.OK Then
            'Update Grid
            grdEX1.Refetch()
            'Position the Cursor at the record just added
            mFindOK = grdEX1.Find(grdEX1.RootTable.Columns("DesJbNo"), Janus.Windows.GridEX.ConditionOperator.Equal, TempJobID)
        End If
        frmJCEstimate.Dispose()
        Me.Focus()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnChgOrders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChgOrders.Click
        Me.Cursor = Cursors.WaitCursor
        'Halt if no rows exixt in the table
        If grdEX1.RowCount = 0 Then
            MsgBox("There are no Jobs currently set up.", MsgBoxStyle.OkOnly, "Change Orders")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        'Procedure for Change Orders
        TempJobID = grdEX1.GetValue("DesJbNo").ToString
        TempProjectID = grdEX1.GetValue("DesPrNo").ToString
        TempJobName = grdEX1.GetValue("DesName").ToString
        ' Same pattern as Estimate, but ShowDialog receives this form's name as an argument.
        If frmJCChgOrders.ShowDialog("frmJCJobs") = DialogResult.OK Then
            'Update Grid
            grdEX1.Refetch()
            'Position the Cursor at the record just added
            Dim mFindOK As Boolean
            mFindOK = grdEX1.Find(grdEX1.RootTable.Columns("DesJbNo"), Janus.Windows.GridEX.ConditionOperator.Equal, TempJobID)
        End If
        frmJCChgOrders.Dispose()
        Me.Focus()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor
        'Halt if no rows exist in the table
        If grdEX1.RowCount = 0 Then
            MsgBox("There are no Jobs currently set up.", MsgBoxStyle.OkOnly, "Print")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        'Set the Focus back to the first row
        If grdEX1.RowCount > 0 Then grdEX1.Row = 0
        frmJCRptSumm.Text = "Job Cost Summary - Job Cost Profile"
        frmJCRptSumm.ShowDialog()
        frmJCRptSumm.Close()
        frmJCRptSumm.Dispose()
        'Set the Focus back to the first row
        If grdEX1.RowCount > 0 Then grdEX1.Row = 0
        Me.Cursor = Cursors.Default
    End Sub

End Class
