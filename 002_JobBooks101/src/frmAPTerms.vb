''' <summary>
''' Lists the rows of the APTRM table in frmMain's shared CometDataSet in the grid grdEX1, which
''' every other handler reads from. The table is filled through daAPTRMAdapter when the form loads.
''' Add, Edit and double-click open frmAPTermsDetail as a dialog with an "Add" or "Edit" mode and
''' "AP". After a successful save, the grid moves back to the saved term by its TrmNo. Delete
''' removes the checked rows and writes them back through the same adapter. Typing in txtSearch
''' jumps to a matching row in whichever column the grid is sorted on, and Print passes a report
''' name to frmMain before the report helpers run.
''' </summary>
Public Class frmAPTerms
    Dim SortColumn As String = String.Empty
    ''' <summary>
    ''' Holds the TrmNo of the row being edited; it is set before the detail dialog opens and used
    ''' afterwards to find that row again, and being Public it can be read from outside this form.
    ''' </summary>
    Public tmpTerm As String

    Private Sub frmAPTerms_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub frmAPTerms_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized

        ' Fills the table held by frmMain, which is the same table the delete path later writes
        ' back to the database.
        daAPTRMAdapter.Fill(frmMain.CometDataSet.APTRM)
        Me.grdEX1.SetDataBinding(frmMain.CometDataSet, "APTRM")
        ' Setting Row on an empty grid is skipped by the count check.
        If Me.grdEX1.RowCount <> 0 Then Me.grdEX1.Row = 0
        Me.grdEX1.Focus()
        Me.grdEX1.Select()
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub frmAPTerms_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Keeps the grid 13 pixels below the search box and sized to the form; for example, a form
        ' 800 pixels high gives a grid 665 pixels high.
        Me.grdEX1.Top = Me.txtSearch.Bottom + 13
        Me.grdEX1.Height = Me.Height - 135
        Me.grdEX1.Width = Me.Width - 35
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    'This code finds a term in the sorted column based on user input
    Private Sub txtSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        Dim found As Boolean
        Dim sSortCol As String = ""
        ' Only the first sort key is used; if the grid is unsorted, sSortCol stays empty, no case
        ' matches and found stays False.
        For Each SortKey As Janus.Windows.GridEX.GridEXSortKey In Me.grdEX1.RootTable.SortKeys
            sSortCol = SortKey.Column.Key
            Exit For
        Next
        Select Case sSortCol
            Case "TrmNo"
                found = Me.grdEX1.Find(Me.grdEX1.RootTable.Columns("TrmNo"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, Me.txtSearch.Text, -1, 1)
            Case "TrmDesc"
                found = Me.grdEX1.Find(Me.grdEX1.RootTable.Columns("TrmDesc"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, Me.txtSearch.Text, -1, 1)
        End Select
        ' With no match or no sort column, the grid returns to the first row; for example, typing
        ' text that no term starts with sends the user back to the top.
        If Not found Then
            Me.grdEX1.Row = 0
        End If
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Me.Cursor = Cursors.WaitCursor
        ' Acts on the rows whose checkboxes are ticked, not on the highlighted row.
        Dim selectedRows() As Janus.Windows.GridEX.GridEXRow = Me.grdEX1.GetCheckedRows
        If (selectedRows.Length = 0) Then
            MessageBox.Show("No records selected.", "Delete Term", MessageBoxButtons.OK)
        Else

            'Ask the user to confirm the delete
            Dim message As String = String.Format("You are about to delete {0} term record(s)." & vbCrLf & "Are you sure you want to continue?", selectedRows.Length)
            Dim saveChanges As DialogResult
            saveChanges = MessageBox.Show(message, "Delete Term", MessageBoxButtons.YesNo)
            If (saveChanges = Windows.Forms.DialogResult.Yes) Then
                For Each row As Janus.Windows.GridEX.GridEXRow In selectedRows
                    ' This only marks the rows as Deleted in the dataset; nothing reaches the
                    ' database until Update runs.
                    CType(row.DataRow, DataRowView).Delete()
                Next
                Try
                    ' Update sends the deletes, and AcceptChanges only runs if it succeeds; on an
                    ' error the rows stay marked Deleted in the dataset.
                    daAPTRMAdapter.Update(frmMain.CometDataSet.APTRM)
                    frmMain.CometDataSet.APTRM.AcceptChanges()
                Catch ex As Exception
                    MsgBox("Database update failed with error: " & ex.Message, , "Delete Term")
                End Try
            End If
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim Found As Boolean
        Me.Cursor = Cursors.WaitCursor
        If frmAPTermsDetail.ShowDialog("Add", "AP") = Windows.Forms.DialogResult.OK Then
            Me.grdEX1.Refresh()
            ' The new term number is read from the dialog's text box before the Dispose call
            ' below, so this lookup must come first.
            Found = Me.grdEX1.Find(Me.grdEX1.RootTable.Columns("TrmNo"), Janus.Windows.GridEX.ConditionOperator.Equal, frmAPTermsDetail.txtTermNo.Text, -1, 1)
        End If
        frmAPTermsDetail.Dispose()
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Dim found As Boolean

        Me.Cursor = Cursors.WaitCursor
        If Me.grdEX1.RowCount = 0 Then
            MsgBox("There are no Terms currently set up.", , "Edit Term")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        ' The key is captured from the current row before the dialog opens, so the same term can
        ' be found again after the grid refreshes.
        tmpTerm = Me.grdEX1.GetValue("TrmNo").ToString

        If frmAPTermsDetail.ShowDialog("Edit", "AP") = Windows.Forms.DialogResult.OK Then
            Me.grdEX1.Refresh()
            found = Me.grdEX1.Find(Me.grdEX1.RootTable.Columns("TrmNo"), Janus.Windows.GridEX.ConditionOperator.Equal, Me.tmpTerm, -1, 1)
        End If
        frmAPTermsDetail.Dispose()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub grdEX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick
        'This is the same code as the Edit button click
        Dim found As Boolean
        Me.Cursor = Cursors.WaitCursor
        If Me.grdEX1.RowCount = 0 Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' get the unique identifier
        Me.tmpTerm = Me.grdEX1.GetValue("TrmNo").ToString

        ' Unlike the Edit button, this path does not refresh the grid before searching for the
        ' row.
        If frmAPTermsDetail.ShowDialog("Edit", "AP") = Windows.Forms.DialogResult.OK Then
            ' if the record was updated position on the record in the search column
            found = Me.grdEX1.Find(Me.grdEX1.RootTable.Columns("TrmNo"), Janus.Windows.GridEX.ConditionOperator.Equal, Me.tmpTerm, -1, 1)
        End If
        frmAPTermsDetail.Dispose()
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub grdEX1_FormattingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles grdEX1.FormattingRow
        If e.Row.RowType = Janus.Windows.GridEX.RowType.Record Then
            ' Stored values "0" and "1" are shown as No and Yes; only the displayed text changes,
            ' and any other value is shown as it is.
            Select Case e.Row.Cells("Trmdisc").Text
                Case "0"
                    e.Row.Cells("Trmdisc").Text = "No"
                Case "1"
                    e.Row.Cells("Trmdisc").Text = "Yes"
            End Select
        End If
    End Sub
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor
        If Me.grdEX1.RowCount = 0 Then
            MsgBox("There are no Terms currently set up.", , "Print")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        ' The report name and window title are set before SetDefaultOutputOption and ShowAPReport
        ' run.
        frmMain.g_ReportName = "APTrmLst.rpt"
        frmGNReportView.Text = "Terms Listing"
        SetDefaultOutputOption()
        ShowAPReport("frmAPTerms", False)
        Me.Cursor = Cursors.Default
    End Sub
End Class
