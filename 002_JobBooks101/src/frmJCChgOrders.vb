''' <summary>
''' Lists the change orders for one project and job, taking the project and job keys from frmJCJobs
''' and keeping the rows in the shared frmMain.CometDataSet. Callers open it through the
''' ShowDialog(String) overload, which fills and binds CODAT before the form shows; the Load handler
''' then sets the captions and the grid sort. Add and edit open frmJCChgOrdersDetail after copying
''' the grid keys into this form's public Temp fields, and then find the affected row in the grid
''' again. Delete writes the checked rows back through the CODAT adapter, and every close
''' recalculates the job's change order totals.
''' </summary>
Public Class frmJCChgOrders
    Dim strCaller As String = String.Empty
    ''' <summary>
    ''' Keys of the row being added or edited, set just before frmJCChgOrdersDetail is shown; as a
    ''' Byte the project number can only be 0 to 255.
    ''' </summary>
    Public TempProjectID As Byte
    Public TempJobID As Long
    Public TempPhaseNumber As Long
    Public TempCONumber As String

    Private Sub frmJCChgOrders_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor

        'Fill the datasets .
        If frmMain.CometDataSet.JCPRJ.Rows.Count = 0 Then modGNTableAdapters.daJCPRJAdapter.Fill(frmMain.CometDataSet.JCPRJ)

        ' A project key that is not found returns Nothing, which gives a placeholder caption
        ' instead of an exception.
        Dim PrjRow As CometDatabaseDataSet.JCPRJRow = _
            frmMain.CometDataSet.JCPRJ.FindByPrjNo(frmJCJobs.TempProjectID)
        If Not PrjRow Is Nothing Then
            txtProject.Text = PrjRow.PrjName
        Else
            txtProject.Text = "Project Number Not Found"
        End If

        txtJobName.Text = frmJCJobs.TempJobName

        'Set the default sort.
        grdEX1.RootTable.SortKeys.Clear()
        grdEX1.RootTable.SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(grdEX1.RootTable.Columns("PhNo")))
        grdEX1.RootTable.SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(grdEX1.RootTable.Columns("CONo")))

        If grdEX1.RowCount() <> 0 Then grdEX1.Row = 0
        grdEX1.Focus()
        grdEX1.Select()
        Me.Cursor = Cursors.Default
    End Sub
    Overloads Function ShowDialog(ByRef CalledFrom As String) As DialogResult
        ' CODAT is filled with only this project and job's rows before binding; CInt throws if the
        ' job number is larger than an Int32.
        modGNTableAdapters.daCODATAdapter.FillByProjectJob(frmMain.CometDataSet.CODAT, _
              frmJCJobs.TempProjectID, CInt(frmJCJobs.TempJobID))

        grdEX1.SetDataBinding(frmMain.CometDataSet, "CODAT")

        Return MyBase.ShowDialog()
    End Function

    Private Sub frmJCChgOrders_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        'Update totals.
        modJCUtil.JCUpdateChangeOrderTotals(frmJCJobs.TempProjectID, frmJCJobs.TempJobID)
    End Sub

    Private Sub frmJCChgOrders_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' The parent may still have a reference to this form ... or maybe not.
        ' In any case we will let the parent dispose the form (if he wants).
        Me.Dispose()
    End Sub

    Private Sub frmJCChgOrders_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' The grid sits 13 pixels below the search box and follows the form size less fixed
        ' margins; for example, a 600-pixel-high form gives a 465-pixel grid.
        grdEX1.Top = txtSearch.Bottom + 13
        grdEX1.Height = Me.Height - 135
        grdEX1.Width = Me.Width - 35
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Me.Cursor = Cursors.WaitCursor
        Dim rowArray() As Janus.Windows.GridEX.GridEXRow

        ' Only checked rows are deleted, not the highlighted row; three checked rows give the
        ' prompt "delete 3 change order records(s)".
        rowArray = grdEX1.GetCheckedRows
        If rowArray.Length = 0 Then
            MessageBox.Show("No records selected.", "Delete Change Orders", MessageBoxButtons.OK)
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        Dim intResponse As DialogResult
        Dim strMsg As String = String.Format("You are about to delete {0} change order records(s)." & vbCrLf & _
            "Are you sure you want to continue?", rowArray.Length)
        intResponse = MessageBox.Show(strMsg, "Delete Change Orders", MessageBoxButtons.YesNo)
        If intResponse <> DialogResult.Yes Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        For Each itmRow As Janus.Windows.GridEX.GridEXRow In rowArray
            ' Delete only marks each row as deleted in CODAT; nothing reaches the database until
            ' the Update below.
            CType(itmRow.DataRow, DataRowView).Delete()
        Next

        'Update the database.
        Try
            modGNTableAdapters.daCODATAdapter.Update(frmMain.CometDataSet.CODAT)
        Catch ex As Exception
            ' RejectChanges undoes every pending CODAT change, so the deleted rows come back in
            ' the grid when the save fails.
            frmMain.CometDataSet.CODAT.RejectChanges()
            MsgBox("Database update failed with error: " & ex.Message, , "Delete Change Orders")
        End Try

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Dispose()
    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        'Find the first row that has the val specified and set as the current record.
        Dim bFound As Boolean
        Dim sKey As String = ""
        ' Only the first sort key matters, because the loop exits after reading it.
        For Each csK As Janus.Windows.GridEX.GridEXSortKey In grdEX1.RootTable.SortKeys
            sKey = csK.Column.Key
            Exit For
        Next

        ' When the first sort key is a column not listed here, bFound stays False and the
        ' selection goes back to row 0.
        Select Case sKey
            Case Is = "PhNo"
                bFound = grdEX1.Find(grdEX1.RootTable.Columns("PhNo"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case Is = "CONo"
                bFound = grdEX1.Find(grdEX1.RootTable.Columns("CONo"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case Is = "EstDate"
                bFound = grdEX1.Find(grdEX1.RootTable.Columns("EstDate"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case Is = "EstAmnt"
                bFound = grdEX1.Find(grdEX1.RootTable.Columns("EstAmnt"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case Is = "EstQty"
                bFound = grdEX1.Find(grdEX1.RootTable.Columns("EstQty"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case Is = "EstNotes"
                bFound = grdEX1.Find(grdEX1.RootTable.Columns("EstNotes"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
        End Select

        ' A failed search returns the grid to its first row, unless the grid is empty.
        If bFound = False AndAlso grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Me.Cursor = Cursors.WaitCursor
        ' The current job keys are copied here so they are set before the detail dialog is shown.
        TempProjectID = frmJCJobs.TempProjectID
        TempJobID = frmJCJobs.TempJobID
        If frmJCChgOrdersDetail.ShowDialog("Add") = Windows.Forms.DialogResult.OK Then
            grdEX1.Refetch()

            'Locate the added record.
            Dim PhaseFilter As New Janus.Windows.GridEX.GridEXFilterCondition(grdEX1.RootTable.Columns("PhNo"), Janus.Windows.GridEX.ConditionOperator.Equal, frmJCChgOrdersDetail.txtCostPhase.Text)
            Dim CONoFilter As New Janus.Windows.GridEX.GridEXFilterCondition(grdEX1.RootTable.Columns("CONo"), Janus.Windows.GridEX.ConditionOperator.Equal, frmJCChgOrdersDetail.txtCONumber.Text)
            Dim filters As New Janus.Windows.GridEX.GridEXFilterCondition
            filters.AddCondition(PhaseFilter)
            filters.AddCondition(Janus.Windows.GridEX.LogicalOperator.And, CONoFilter)
            Dim bFound As Boolean = grdEX1.Find(filters, -1, 1)
        End If
        ' Disposing the default instance means the next Add or Edit creates a fresh detail form.
        frmJCChgOrdersDetail.Dispose()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Me.Cursor = Cursors.WaitCursor
        ProcessEditButton()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ProcessEditButton()
        ' With no rows there is no current row, and GetValue would have nothing to read.
        If grdEX1.RowCount = 0 Then Exit Sub
        TempCONumber = grdEX1.GetValue("CONo").ToString
        ' CByte throws if PrNo is outside 0 to 255.
        TempProjectID = CByte(grdEX1.GetValue("PrNo").ToString)
        TempJobID = CLng(grdEX1.GetValue("JbNo").ToString)
        TempPhaseNumber = CLng(grdEX1.GetValue("PhNo").ToString)
        If frmJCChgOrdersDetail.ShowDialog("Edit") = Windows.Forms.DialogResult.OK Then
            'Locate the edited record.
            Dim PhaseFilter As New Janus.Windows.GridEX.GridEXFilterCondition(grdEX1.RootTable.Columns("PhNo"), Janus.Windows.GridEX.ConditionOperator.Equal, TempPhaseNumber)
            Dim CONoFilter As New Janus.Windows.GridEX.GridEXFilterCondition(grdEX1.RootTable.Columns("CONo"), Janus.Windows.GridEX.ConditionOperator.Equal, TempCONumber)
            Dim filters As New Janus.Windows.GridEX.GridEXFilterCondition
            filters.AddCondition(PhaseFilter)
            filters.AddCondition(Janus.Windows.GridEX.LogicalOperator.And, CONoFilter)
            Dim bFound As Boolean = grdEX1.Find(filters, -1, 1)
        End If
        frmJCChgOrdersDetail.Dispose()
    End Sub
    Private Sub grdEX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick
        Me.Cursor = Cursors.WaitCursor
        ProcessEditButton()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub SetupReportSQL()
        frmMain.g_ReportSQL = String.Empty 'Initialize report sql string.

        ' Builds a report selection formula from the current row; for example, PrNo 4 and JbNo 120
        ' give "{CODAT.PrNo} =  4 and {CODAT.JbNo} =  120".
        frmMain.g_ReportSQL = "{CODAT.PrNo} =  " & grdEX1.GetValue("PrNo").ToString & ""
        frmMain.g_ReportSQL = frmMain.g_ReportSQL & _
            " and {CODAT.JbNo} =  " & grdEX1.GetValue("JbNo").ToString & ""
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor

        ' This check also protects SetupReportSQL, which reads values from the current grid row.
        If grdEX1.RowCount = 0 Then
            MsgBox("There are no Change Orders currently set up.", , "Print")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' The report name, caption and filter are all set in shared state before the report is
        ' shown.
        frmMain.g_ReportName = "JCChgOrder.rpt"
        frmGNReportView.Text = "Change Order Listing"
        Call SetupReportSQL()

        modGNUtil.SetDefaultOutputOption()
        modAPReports.ShowAPReport("frmJCChgOrders", False)

        Me.Cursor = Cursors.Default
    End Sub

End Class
