' Maintains G/L source descriptions: it loads the GLSOR table of the dataset held by frmMain into
' a Janus grid, deletes checked rows, searches on the grid's sort column and prints a list report.
' Adding and editing go through the modal frmGLSrcDescripDetail, opened with "Add" or "Edit".
' After the dialog returns OK, Find moves the grid to the affected SorCode. The detail form is
' disposed only on that OK path.
Imports Janus.Windows.GridEX.EditControls
Imports JobBooks101.modGNTableAdapters
Imports Janus.Windows.GridEX

Public Class frmGLSrcDescrip
    Dim Row As Janus.Windows.GridEX.GridEXRow
    Dim GridPosition As Integer
    Dim SortColumn As String = String.Empty
    ''' <summary>
    ''' Holds the SorCode of the current row, captured just before the detail form opens for editing
    ''' and used afterwards to find that row again.
    ''' </summary>
    Public TempSrcCode As String

    Private Sub frmSrcDescrip_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        ' The table filled here belongs to frmMain's dataset, so the grid binds to rows that other
        ' forms also see, along with any pending changes.
        daGLSORAdapter.Fill(frmMain.CometDataSet.GLSOR)
        grdEX1.DataSource = frmMain.CometDataSet
        grdEX1.DataMember = frmMain.CometDataSet.GLSOR.TableName
        ' Selects the first row only when the table is not empty.
        If grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If
        grdEX1.Focus()
        grdEX1.Select()
        txtSearch.Text = ""
    End Sub

    Private Sub frmGLSrcDescrip_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Puts the grid 13 pixels below the search box and trims its height and width to fit the
        ' form. For example, a form 800 pixels high gives a grid 675 pixels high.
        grdEX1.Top = txtSearch.Bottom + 13
        grdEX1.Height = Me.Height - 125
        grdEX1.Width = Me.Width - 35
    End Sub

    Private Sub frmGLSrcDescrip_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Dispose()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Me.Cursor = Cursors.WaitCursor
        Dim GridEXSelectedItemList As GridEXRow()

        ' Works on rows ticked by checkbox, not on the highlighted row, so highlighting a row
        ' without ticking it deletes nothing.
        GridEXSelectedItemList = grdEX1.GetCheckedRows() 'Get checkboxed rows

        If GridEXSelectedItemList.Length = 0 Then
            MessageBox.Show("No records selected.", "Delete G/L Source", MessageBoxButtons.OK)
            ' Skips to the shared cleanup so the cursor is restored and the search box is reset
            ' even when nothing is deleted.
            GoTo FormExit
        End If

        'Delete records selected by use of checkmark
        Dim Msg As String = String.Format("You are about to delete {0} Source Description(s)." & vbCrLf & _
                            "Are you sure you want to continue?", GridEXSelectedItemList.Length)

        If MessageBox.Show(Msg, "Delete G/L Source", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

            For Each gridRow As GridEXRow In GridEXSelectedItemList
                ' Only marks the rows as deleted in the dataset; nothing reaches the database
                ' until Update runs below.
                CType(gridRow.DataRow, DataRowView).Delete()
            Next

            Try
                ' Sends every pending GLSOR change in one call. If it fails, RejectChanges undoes
                ' all uncommitted changes in the table, so the deleted rows reappear.
                daGLSORAdapter.Update(frmMain.CometDataSet.GLSOR)
            Catch ex As Exception
                MsgBox("Database update failed with error: " & ex.Message, , "Delete G/L Source(s)")
                frmMain.CometDataSet.GLSOR.RejectChanges()
            End Try
        End If

FormExit:
        Me.Cursor = Cursors.Default

        ' Once the last row is gone there is nothing to edit or delete. A successful add turns
        ' these buttons back on.
        If grdEX1.RowCount = 0 Then
            btnDelete.Enabled = False
            btnEdit.Enabled = False
        End If
        txtSearch.Text = ""
        txtSearch.Select()
    End Sub

    Private Sub grdEX1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick
        Me.Cursor = Cursors.WaitCursor
        Dim sResult As Boolean
        ' Without this guard GetValue would have no current row to read.
        If grdEX1.RowCount = 0 Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        TempSrcCode = grdEX1.GetValue("SorCode").ToString()
        If frmGLSrcDescripDetail.ShowDialog("Edit") = Windows.Forms.DialogResult.OK Then
            'see if current record was edited
            sResult = grdEX1.Find(grdEX1.RootTable.Columns("SorCode"), ConditionOperator.Equal, TempSrcCode)
            'remove session from memory
            frmGLSrcDescripDetail.Dispose()
        End If
        Cursor = Cursors.Default
    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        Dim sResult As Boolean
        Dim SortCol As String = String.Empty

        ' Only the first sort key counts. With no sort, or a sort on another column, no search
        ' runs, sResult stays False, and the grid returns to the first row.
        For Each sortKey As GridEXSortKey In grdEX1.RootTable.SortKeys
            SortCol = sortKey.Column.Key
            Exit For
        Next

        Select Case SortCol
            Case "SorCode"
                ' Equal needs an exact match, and the search reruns on every keystroke. Typing
                ' "GJ" finds a row only when a code is exactly "GJ". Until then the grid sits on
                ' row 0.
                sResult = grdEX1.Find(grdEX1.RootTable.Columns("SorCode"), ConditionOperator.Equal, txtSearch.Text)
            Case "SorDesc"
                sResult = grdEX1.Find(grdEX1.RootTable.Columns("SorDesc"), ConditionOperator.Equal, txtSearch.Text)
        End Select

        If Not sResult = True AndAlso grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Me.Cursor = Cursors.WaitCursor
        Dim sResult As Boolean

        ' On OK the new code is read from the detail form's txtSrcCode before that form is
        ' disposed, so this order must stay.
        If frmGLSrcDescripDetail.ShowDialog("Add") = Windows.Forms.DialogResult.OK Then
            'redraw grid to pickup new record 
            grdEX1.Refresh()
            ' Turns Edit and Delete back on, since deleting the last row disabled them.
            If grdEX1.RowCount <> 0 Then
                btnDelete.Enabled = True
                btnEdit.Enabled = True
            End If
            'locate records using primary key
            sResult = grdEX1.Find(grdEX1.RootTable.Columns("SorCode"), ConditionOperator.Equal, frmGLSrcDescripDetail.txtSrcCode.Text)
            'remove form from memory
            frmGLSrcDescripDetail.Dispose()
        End If

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Me.Cursor = Cursors.WaitCursor
        ' Without this guard GetValue would have no current row to read.
        If grdEX1.RowCount = 0 Then
            MsgBox("There are no Source Descriptions currently set up.", , "Edit Source Description")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        Dim sResult As Boolean
        TempSrcCode = grdEX1.GetValue("SorCode").ToString()
        If frmGLSrcDescripDetail.ShowDialog("Edit") = Windows.Forms.DialogResult.OK Then
            'see if current record was edited
            sResult = grdEX1.Find(grdEX1.RootTable.Columns("SorCode"), ConditionOperator.Equal, TempSrcCode)
            'remove session from memory
            frmGLSrcDescripDetail.Dispose()
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor
        If grdEX1.RowCount = 0 Then
            MsgBox("There are no Source Descriptions currently set up.", , "Print")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        'Load crystal report
        frmMain.g_ReportName = "GLSorLst.rpt"

        ' The report file name is stored on frmMain and the viewer title is set before the output
        ' option is chosen and the report is shown.
        frmGNReportView.Text = "Source Description List"

        'set output to printer or screen
        SetDefaultOutputOption()

        'show the report
        ShowGLReport("frmGLSrcDescrip", False)

        Me.Cursor = Cursors.Default
    End Sub

End Class
