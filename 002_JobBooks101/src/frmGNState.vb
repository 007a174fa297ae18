' Shows the state tax table, filled into frmMain's shared data set by a table adapter, in a Janus
' GridEX grid. Typing in the search box jumps to the first row whose sort column begins with the
' text. Add and edit open frmGNStateDetail as a dialog with a mode string, then find the affected
' row again by state number. Delete removes checked rows and writes them back through the same
' adapter. Print sets report globals on frmMain before showing the report.
Imports Janus.Windows.GridEX

Public Class frmGNState

    Private SortColumn As String = String.Empty
    Private Row As GridEXRow
    Private GridPosition As Integer

    Public TempStNo As String

	Private Sub frmGNState_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Cursor = Cursors.WaitCursor
        Me.WindowState = FormWindowState.Maximized

        ' The table is filled before binding, so the grid opens on current database rows.
        modGNTableAdapters.daArStateTaxAdapter.Fill(frmMain.CometDataSet.ArStateTax)
		grdEX1.SetDataBinding(frmMain.CometDataSet, "ArStateTax")
		' Row 0 is selected only when rows exist, because an empty grid has no row to select.
		If grdEX1.RowCount <> 0 Then grdEX1.Row = 0

		grdEX1.Focus()
		grdEX1.Select()
		txtSearch.Text = ""
		txtSearch.Select()
		Cursor = Cursors.Default
	End Sub

	Private Sub frmGNState_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

		Me.Dispose()

	End Sub

	Private Sub frmGNState_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
		' The grid sits 13 pixels below the search box and fills the form less fixed margins; an
		' 800-wide form gives a 765-wide grid.
		grdEX1.Top = txtSearch.Bottom + 13
		grdEX1.Height = Me.Height - 135
        grdEX1.Width = Me.Width - 35
    End Sub

	Private Sub txtSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged

		Dim found As Boolean
		Dim sortCol As String = ""
		Dim SearchColumn As String

		'Determines which field/column to combine-search on
		For Each jgs As GridEXSortKey In grdEX1.RootTable.SortKeys
			' Only the first sort key counts. With no sort keys, sortCol stays empty, no case
			' matches, found stays False and the selection falls back to row 0.
			sortCol = jgs.Column.Key
			Exit For
		Next

		'Update now that we know which field/column to search on
		SearchColumn = sortCol

		Select Case SearchColumn

			Case "StateNo"
				found = grdEX1.Find(grdEX1.RootTable.Columns("StateNo"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
			Case "StateName"
				found = grdEX1.Find(grdEX1.RootTable.Columns("StateName"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
			Case "StateAbbr"
				found = grdEX1.Find(grdEX1.RootTable.Columns("StateAbbr"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)

		End Select

		' When there is no match, the first row is selected.
		If found = False AndAlso grdEX1.RowCount <> 0 Then
			grdEX1.Row = 0
		End If

	End Sub

	Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
		Dim checked() As GridEXRow
		Me.Cursor = Cursors.WaitCursor

		' Only checked rows are deleted, not the current row.
		checked = grdEX1.GetCheckedRows
		If checked.Length = 0 Then
			MessageBox.Show("No records selected.", "Delete State Tax", MessageBoxButtons.OK)
		Else
			Dim msg As String = String.Format("You are about to delete {0} State records(s).{1}Are you sure you want to continue?", checked.Length, vbCrLf)
			If MessageBox.Show(msg, "Delete State Tax", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
				For Each selectedRow As GridEXRow In checked
					' This only marks rows deleted in the data set; the database changes at Update
					' below.
					DirectCast(selectedRow.DataRow, DataRowView).Delete()
				Next

	            Try
	                modGNTableAdapters.daArStateTaxAdapter.Update(frmMain.CometDataSet.ArStateTax)

	            Catch ex As Exception
	                MsgBox("Database update failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Delete State Tax")
	                ' If the update fails, RejectChanges rolls back every pending change in the
	                ' table, so the deleted rows come back into the grid.
	                frmMain.CometDataSet.ArStateTax.RejectChanges()

	            End Try
            End If
        End If

		Me.Cursor = Cursors.Default
	End Sub

	Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
		'Close for frmGNState
		DialogResult = DialogResult.Cancel
		Close()
	End Sub

	Private Sub grdEX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick
        'Edit function for frmGNState

		Me.Cursor = Cursors.WaitCursor

		' An empty grid has no current row for GetValue to read.
		If grdEX1.RowCount = 0 Then
			Me.Cursor = Cursors.Default
			Exit Sub
		End If

		' The state number is kept before the dialog so the row can be found again afterwards.
		' BeginsWith can also match a longer number that starts with the same characters.
		TempStNo = grdEX1.GetValue("StateNo").ToString

		If frmGNStateDetail.ShowDialog("Edit") = System.Windows.Forms.DialogResult.OK Then
			Dim found As Boolean = grdEX1.Find(grdEX1.RootTable.Columns("StateNo"), ConditionOperator.BeginsWith, TempStNo, -1, 1)
		End If
		' Disposing the default instance makes the next open build a fresh detail form.
		frmGNStateDetail.Dispose()

		Me.Cursor = Cursors.Default

	End Sub

	Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        'Add function for frmGNState
		Dim found As Boolean

		Me.Cursor = Cursors.WaitCursor

		If frmGNStateDetail.ShowDialog("Add") = System.Windows.Forms.DialogResult.OK Then
			grdEX1.Refresh()
			' The new number is read from the detail form's text box, so this must run before its
			' disposal below.
			found = grdEX1.Find(grdEX1.RootTable.Columns("StateNo"), ConditionOperator.BeginsWith, frmGNStateDetail.txtStNo.Text, -1, 1)
        End If

		frmGNStateDetail.Dispose()
		Me.Cursor = Cursors.Default
	End Sub



	Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
		'Edit function for frmGNState
        Me.Cursor = Cursors.WaitCursor

		If grdEX1.RowCount = 0 Then
			MsgBox("There are no States currently set up.", MsgBoxStyle.OkOnly, "Edit State")
			Me.Cursor = Cursors.Default
			Exit Sub
		End If

		' Like the double-click path, the state number is captured so the edited row can be found
		' again after the dialog.
		TempStNo = grdEX1.GetValue("StateNo").ToString

        If frmGNStateDetail.ShowDialog("Edit") = System.Windows.Forms.DialogResult.OK Then

            Dim found As Boolean = grdEX1.Find(grdEX1.RootTable.Columns("StateNo"), ConditionOperator.BeginsWith, TempStNo, -1, 1)

        End If
        frmGNStateDetail.Dispose()
		Me.Cursor = Cursors.Default

	End Sub


	Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
		'Print function for frmGNState

		Me.Cursor = Cursors.WaitCursor

		If grdEX1.RowCount = 0 Then
			MsgBox("There are no States currently set up.", MsgBoxStyle.OkOnly, "Print")
			Me.Cursor = Cursors.Default
			Exit Sub
		End If

		' The report file and folder are stored on frmMain before the report calls below.
		frmMain.g_ReportName = "ARStateList.rpt"
        frmMain.g_ReportPath = Application.StartupPath & "\Reports\"

		frmGNReportView.Text = "State List"

		SetDefaultOutputOption()
		ShowJCReport("frmGNState")

		Me.Cursor = Cursors.Default

	End Sub

End Class
