''' <summary>
''' Lists job phase records from the shared dataset's JCJPH table in a grid sorted by project, job
''' and phase number, with the project and job columns showing names looked up from JCPRJ and JCDES.
''' Add, Edit and double-click open frmJCJobPhaseDetail as a dialog. Before an edit dialog opens,
''' the current row's keys and description are copied into the public Temp fields. Delete removes
''' the checked rows and saves them through the adapter, rolling back the table's pending changes if
''' the save fails. Typing in the search box moves to the first row that matches on the first sort
''' column.
''' </summary>
Public Class frmJCJobPhase
    ''' <summary>
    ''' Filled from the grid row's text just before an edit dialog opens. The implicit string
    ''' conversion means a project number outside 0 to 255 fails when it is assigned.
    ''' </summary>
    Public TempProjectID As Byte
    Public TempJobID As Long
    Public TempJobName As String
    Public TempPhaseID As Long
    Public TempPhaseName As String

    Private Sub frmJobPhase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        gfn_EnterTab(Me)
        Me.Cursor = Cursors.WaitCursor
        Me.WindowState = FormWindowState.Maximized

        ' The phase table is filled before the grid is bound to it, so the grid opens with data.
        daJCJPHAdapter.Fill(frmMain.CometDataSet.JCJPH)
        Me.grdEX1.SetDataBinding(frmMain.CometDataSet, "JCJPH")

        ' Both lookup tables must be loaded first because the value lists below are built from
        ' their default views.
        daJCPRJAdapter.Fill(frmMain.CometDataSet.JCPRJ)
        daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
        Call FillProjectsValueList()
        Call FillJobsValueList()

        '''''
        '   SORT THE JOB PHASES
        '''''
        Me.grdEX1.RootTable.SortKeys.Clear()
        ' The key order gives project, then job, then phase. The first key also decides which
        ' column txtSearch_TextChanged searches.
        Me.grdEX1.RootTable.SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(Me.grdEX1.RootTable.Columns("JPhPrNo")))
        Me.grdEX1.RootTable.SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(Me.grdEX1.RootTable.Columns("JPhJbNo")))
        Me.grdEX1.RootTable.SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(Me.grdEX1.RootTable.Columns("JPhPhNo")))

        ' The row is only set when there is a row to select.
        If Me.grdEX1.RowCount <> 0 Then
            Me.grdEX1.Row = 0
        End If

        Me.grdEX1.Focus()
        Me.grdEX1.Select()
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub FillProjectsValueList()
        Dim JHphProject As Janus.Windows.GridEX.GridEXColumn
        Dim JHphProjectItems As Janus.Windows.GridEX.GridEXValueListItemCollection
        JHphProject = Me.grdEX1.RootTable.Columns("JPhPrNo")
        JHphProject.HasValueList = True
        JHphProjectItems = JHphProject.ValueList
        ' Lets the stored PrjNo values in JPhPrNo be shown by their PrjName.
        JHphProjectItems.PopulateValueList(frmMain.CometDataSet.JCPRJ.DefaultView, "PrjNo", "PrjName")

    End Sub
    Private Sub FillJobsValueList()
        Dim JHphJob As Janus.Windows.GridEX.GridEXColumn
        Dim JHphJobItems As Janus.Windows.GridEX.GridEXValueListItemCollection
        JHphJob = Me.grdEX1.RootTable.Columns("JPhJbNo")
        JHphJob.HasValueList = True
        JHphJobItems = JHphJob.ValueList
        ' Lets the stored DesJbNo values in JPhJbNo be shown by their DesName.
        JHphJobItems.PopulateValueList(frmMain.CometDataSet.JCDES.DefaultView, "DesJbNo", "DesName")

    End Sub

    Private Sub frmJCJobPhase_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Keeps the grid 13 pixels below the search box and stretches it to the form, leaving 135
        ' pixels of height and 35 of width for the surrounding controls.
        Me.grdEX1.Top = Me.txtSearch.Bottom + 13
        Me.grdEX1.Height = Me.Height - 135
        Me.grdEX1.Width = Me.Width - 35
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim PhaseNo As Boolean
        Me.Cursor = Cursors.WaitCursor
        If frmJCJobPhaseDetail.ShowDialog("Add") = Windows.Forms.DialogResult.OK Then
            Me.grdEX1.Refetch()
            ' After the grid reloads, the grid moves to the first row whose job number equals the
            ' job entered in the dialog.
            PhaseNo = Me.grdEX1.Find(Me.grdEX1.RootTable.Columns("JPhJbNo"), Janus.Windows.GridEX.ConditionOperator.Equal, frmJCJobPhaseDetail.txtJobNo.Text)
        End If
        ' The dialog is disposed whether it returned OK or not.
        frmJCJobPhaseDetail.Dispose()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Me.Cursor = Cursors.WaitCursor
        If Me.grdEX1.RowCount = 0 Then
            MsgBox("There are no Job Phases.", 0, "Edit Phase")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' The row is captured before the dialog so its position can be reselected afterwards. For
        ' example, a JPhJbNo of "1024" becomes the Long 1024 in TempJobID.
        Dim row As Janus.Windows.GridEX.GridEXRow = Me.grdEX1.CurrentRow
        TempProjectID = Me.grdEX1.GetValue("JPhPrNo").ToString
        TempJobID = Me.grdEX1.GetValue("JPhJbNo").ToString
        TempPhaseID = Me.grdEX1.GetValue("JPhPhNo").ToString
        TempPhaseName = Me.grdEX1.GetValue("JPhDesc").ToString

        If frmJCJobPhaseDetail.ShowDialog("Edit") = Windows.Forms.DialogResult.OK Then
            Me.grdEX1.Row = row.Position
        End If
        frmJCJobPhaseDetail.Dispose()

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Me.Cursor = Cursors.WaitCursor
        ' Only rows whose check boxes are ticked are deleted, not the highlighted row.
        Dim rows() As Janus.Windows.GridEX.GridEXRow = Me.grdEX1.GetCheckedRows()
        If rows.Length = 0 Then
            MessageBox.Show("No records selected.", "Delete Job Phase", MessageBoxButtons.OK)
        Else
            Dim msg As String = String.Format("You are about to delete {0} job phase record(s)." & vbCrLf & "Are you sure you want to continue?", rows.Length)
            If MessageBox.Show(msg, "Delete Job Phase", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                Dim row As Janus.Windows.GridEX.GridEXRow
                For Each row In rows
                    ' Each row is only marked deleted in the dataset. Nothing reaches the database
                    ' until Update runs.
                    CType(row.DataRow, System.Data.DataRowView).Delete()
                Next
                Try
                    daJCJPHAdapter.Update(frmMain.CometDataSet.JCJPH)
                Catch x As Exception
                    ' RejectChanges restores the deleted rows, but it also discards any other
                    ' unsaved edits in JCJPH.
                    frmMain.CometDataSet.JCJPH.RejectChanges()
                    MsgBox("Database update failed with error: " & x.Message, 0, "Delete Job Phase")
                End Try
            End If
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Cursor = Cursors.Default
        ' The cancel result is set before the form is disposed.
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Dispose()
    End Sub

#Region "Search Functions"

    Private Sub txtSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        Dim SortKey As Janus.Windows.GridEX.GridEXSortKey
        Dim OneSortKey As String = ""
        Dim found As Boolean

        ' Only the first sort key is read. If the user re-sorts by clicking a column header, the
        ' search follows that column. For example, when sorted by JPhPhNo, typing 3 jumps to the
        ' first phase number beginning with 3.
        For Each SortKey In grdEX1.RootTable.SortKeys
            OneSortKey = SortKey.Column.Key
            Exit For
        Next
        ' If the first key is some other column, or there are no sort keys, no case runs and found
        ' stays False.
        Select Case OneSortKey

            Case "JPhPrNo"
                found = Me.grdEX1.Find(Me.grdEX1.RootTable.Columns("JPhPrNo"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, Me.txtSearch.Text)

            Case "JPhJbNo"
                found = Me.grdEX1.Find(Me.grdEX1.RootTable.Columns("JPhJbNo"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, Me.txtSearch.Text)

            Case "JPhPhNo"
                found = Me.grdEX1.Find(Me.grdEX1.RootTable.Columns("JPhPhNo"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, Me.txtSearch.Text)

            Case "JPhDesc"
                found = Me.grdEX1.Find(Me.grdEX1.RootTable.Columns("JPhDesc"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, Me.txtSearch.Text)

        End Select
        ' Any failed or skipped search sends the grid back to the first row.
        If found = False Then
            Me.grdEX1.Row = 0
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Works like the Edit button, except that an empty grid is silently ignored.
    ''' </summary>
    Private Sub grdEX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick
        Me.Cursor = Cursors.WaitCursor
        If Me.grdEX1.RowCount = 0 Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        Dim row As Janus.Windows.GridEX.GridEXRow = Me.grdEX1.CurrentRow
        TempProjectID = Me.grdEX1.GetValue("JPhPrNo").ToString
        TempJobID = Me.grdEX1.GetValue("JPhJbNo").ToString
        TempPhaseID = Me.grdEX1.GetValue("JPhPhNo").ToString
        TempPhaseName = Me.grdEX1.GetValue("JPhDesc").ToString

        If frmJCJobPhaseDetail.ShowDialog("Edit") = Windows.Forms.DialogResult.OK Then
            Me.grdEX1.Row = row.Position
        End If
        frmJCJobPhaseDetail.Dispose()

        Me.Cursor = Cursors.Default
    End Sub

End Class
