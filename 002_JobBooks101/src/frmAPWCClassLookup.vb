''' <summary>
''' Shows the APWCL rows from the shared frmMain dataset in a Janus grid so the user can pick one
''' class code. Typing in the search box runs an incremental search on whichever column the grid is
''' sorted by. OK, Enter in the search box, or a double-click on the grid copies the current row's
''' WclClas into DestinationField and closes the form.
''' </summary>
Public Class frmAPWCClassLookup

    '---- Declarations ----
    Public DestinationField As Control

    Private Sub frmWCClassLookup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        ' Fills the shared table only when it is empty, so later openings reuse rows already
        ' loaded.
        If frmMain.CometDataSet.APWCL.Rows.Count = 0 Then
            daAPWCLAdapter.Fill(frmMain.CometDataSet.APWCL)
        End If
        grdEX1.SetDataBinding(frmMain.CometDataSet, "APWCL")
        'Select First Row and set focus to the search field (addresses Janus design weirdness)
        If grdEX1.RowCount <> 0 Then grdEX1.Row = 0
        txtSearch.Select()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub frmWCClassLookup_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = DialogResult.OK
        ' DialogResult is OK even when nothing gets copied because there is no DestinationField or
        ' no current row.
        SetDestinationField()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub SetDestinationField()
        If DestinationField IsNot Nothing AndAlso grdEX1.CurrentRow IsNot Nothing Then
            ' Always copies WclClas, even when the search ran on WclDesc.
            DestinationField.Text = grdEX1.CurrentRow.Cells("WclClas").Value.ToString
        End If
    End Sub

    Private Sub grdEX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick
        Me.DialogResult = DialogResult.OK
        SetDestinationField()
        Me.Close()
    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        'Incremental search
        Dim blnFound As Boolean
        Dim strBoundColumn As String = ""
        ' Only the first sort key counts. With no sort keys the string stays empty, no Case
        ' matches, and the selection falls back to row 0.
        For Each s As Janus.Windows.GridEX.GridEXSortKey In grdEX1.RootTable.SortKeys
            strBoundColumn = s.Column.Key
            Exit For
        Next
        ' Search works only when sorted by WclClas or WclDesc. Any other sort column leaves
        ' blnFound False.
        Select Case strBoundColumn
            Case Is = "WclClas"
                blnFound = grdEX1.Find(grdEX1.RootTable.Columns("WclClas"), Janus.Windows.GridEX.ConditionOperator.Contains, txtSearch.Text, -1, 1)
            Case Is = "WclDesc"
                blnFound = grdEX1.Find(grdEX1.RootTable.Columns("WclDesc"), Janus.Windows.GridEX.ConditionOperator.Contains, txtSearch.Text, -1, 1)
        End Select
        If Not blnFound AndAlso grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If
    End Sub

    Private Sub grdEX1_SortKeysChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdEX1.SortKeysChanged
        ' Resets to the first row after a re-sort and returns focus so typing searches the new
        ' sort column.
        If grdEX1.RowCount <> 0 Then grdEX1.Row = 0
        txtSearch.Select()
    End Sub

    Private Sub txtSearch_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown
        Select Case e.KeyCode
            Case Is = Keys.Enter
                Me.DialogResult = DialogResult.OK
                SetDestinationField()
                Me.Close()
        End Select
    End Sub


End Class
