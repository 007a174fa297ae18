' Maintains the W/C class list: the APWCL table in the dataset held by frmMain is loaded into the
' grid, and the user can search it, delete checked rows, add or edit a class, or print a listing.
' Deletions are made in the shared dataset and then sent to the database through daAPWCLAdapter.
' Add and edit go through the frmAPWCClassDetail dialog, and on OK the grid moves to the affected
' class by its WclClas value. The tmpClass field carries the key of the row being edited across
' that dialog call.
Imports Janus.Windows.GridEX

Public Class frmAPWCClass

    Dim SortColumn As String = String.Empty               'default value   
    ''' <summary>
    ''' Set to the current row's WclClas before the detail dialog opens for an edit, and used
    ''' afterwards to find that row again; it is Public, so other code can read it.
    ''' </summary>
    Public tmpClass As String

    Private Sub frmAPWCClass_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        WindowState = FormWindowState.Maximized

        ' Fills the APWCL table owned by frmMain, so this grid and the detail dialog share the
        ' same rows; the binding comes after the fill so the grid shows the loaded data.
        daAPWCLAdapter.Fill(frmMain.CometDataSet.APWCL)
        grdEX1.SetDataBinding(frmMain.CometDataSet, "APWCL")
        ' Moves to the first row only when rows exist.
        If grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If
        grdEX1.Focus()
        grdEX1.Select()
        Cursor = Cursors.Default

    End Sub

    Private Sub frmAPWCClass_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyClass.FormClosed
        Dispose()
    End Sub

    Private Sub frmAPWCClass_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Keeps the grid 13 pixels below the search box and sizes it from the form; for example, a
        ' form 800 high and 1000 wide gives a grid 665 high and 965 wide.
        grdEX1.Top = txtSearch.Bottom + 13
        grdEX1.Height = Height - 135
        grdEX1.Width = Width - 35

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtSearch.TextChanged

        'Locates the record in the grdEX1 by allowing a user to type a 
        'letter into the search box and locating the first matching record
        Dim SortColumn As String = String.Empty        'default value    
        Dim found As Boolean
        ' Only the first sort key is read; if the grid is unsorted, SortColumn stays empty, no
        ' case below matches and found stays False.
        For Each sortk As GridEXSortKey In grdEX1.RootTable.SortKeys
            SortColumn = sortk.Column.Key
            Exit For
        Next
        ' Searching works only when the grid is sorted by WclClas or WclDesc; for example, sorted
        ' by WclDesc, typing "Co" moves to the first description beginning with "Co".
        Select Case SortColumn
            Case "WclClas"
                found = grdEX1.Find(grdEX1.RootTable.Columns("WclClas"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "WclDesc"
                found = grdEX1.Find(grdEX1.RootTable.Columns("WclDesc"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
        End Select

        ' With no match, the grid goes back to the first row.
        If found = False AndAlso grdEX1.RowCount <> 0 Then grdEX1.Row = 0

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Cursor = Cursors.WaitCursor
        ' Acts on the checked rows, not the highlighted one.
        Dim rowc() As GridEXRow = grdEX1.GetCheckedRows()
        If rowc.Length = 0 Then
            MessageBox.Show("No records selected.", "Delete Class", MessageBoxButtons.OK)
        Else
            Dim delWC As String = String.Format("You are about to delete {0} WC Class record(s)." & vbCrLf & "Are you sure you want to continue?", rowc.Length)
            If MessageBox.Show(delWC, "Delete Term", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                For Each row As GridEXRow In rowc
                    ' This marks each row as deleted in the dataset only; nothing reaches the
                    ' database until the adapter's Update.
                    CType(row.DataRow, DataRowView).Delete()
                Next
                Try
                    ' AcceptChanges runs only after Update succeeds; if Update fails, the rows
                    ' stay marked as deleted in the dataset and the error is shown.
                    daAPWCLAdapter.Update(frmMain.CometDataSet.APWCL)
                    frmMain.CometDataSet.APWCL.AcceptChanges()
                Catch ex As Exception
                    MsgBox("Database update failed with error: " + ex.Message, MsgBoxStyle.OkOnly, "Delete Class")
                End Try
            End If
        End If
        Cursor = Cursors.Default

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Cursor = Cursors.WaitCursor
        Dim newclass As Boolean
        ' On OK, the new class is located by the number typed in the dialog's txtClassNo, which is
        ' read before the dialog is disposed.
        If frmAPWCClassDetail.ShowDialog("Add") = DialogResult.OK Then
            grdEX1.Refresh()
            newclass = grdEX1.Find(grdEX1.RootTable.Columns("WclClas"), Janus.Windows.GridEX.ConditionOperator.Equal, frmAPWCClassDetail.txtClassNo.Text, -1, 1)
        End If
        ' The dialog is disposed whatever result it returned.
        frmAPWCClassDetail.Dispose()
        Cursor = Cursors.Default

    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click

        Cursor = Cursors.WaitCursor
        ' GetValue below needs a current row, so an empty grid stops here.
        If grdEX1.RowCount = 0 Then
            MsgBox("There are no WC Classes currently set up.", MsgBoxStyle.OkOnly, "Edit Class")
            Cursor = Cursors.Default
            Exit Sub
        End If

        tmpClass = grdEX1.GetValue("WclClas").ToString
        Dim newclass As Boolean
        If frmAPWCClassDetail.ShowDialog("Edit") = DialogResult.OK Then
            grdEX1.Refresh()
            newclass = grdEX1.Find(grdEX1.RootTable.Columns("WclClas"), Janus.Windows.GridEX.ConditionOperator.Equal, tmpClass, -1, 1)
        End If
        frmAPWCClassDetail.Dispose()
        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Edits the current row like btnEdit, but an empty grid exits silently and the grid is not
    ''' refreshed after OK.
    ''' </summary>
    Private Sub grdEX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick

        Cursor = Cursors.WaitCursor
        If grdEX1.RowCount = 0 Then
            Cursor = Cursors.Default
            Exit Sub
        End If
        tmpClass = grdEX1.GetValue("WclClas").ToString
        Dim newclass As Boolean
        If frmAPWCClassDetail.ShowDialog("Edit") = DialogResult.OK Then
            newclass = grdEX1.Find(grdEX1.RootTable.Columns("WclClas"), Janus.Windows.GridEX.ConditionOperator.Equal, tmpClass, -1, 1)
        End If
        frmAPWCClassDetail.Dispose()
        Cursor = Cursors.Default

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Cursor = Cursors.WaitCursor
        If grdEX1.RowCount = 0 Then
            MsgBox("There are no WC Classes currently set up.", MsgBoxStyle.OkOnly, "Print")
            Cursor = Cursors.Default
            Exit Sub
        End If
        ' The report name is set on frmMain before ShowAPReport is called with this form's name.
        frmMain.g_ReportName = "APWCLLst.rpt"
        frmGNReportView.Text = "W/C Class Listing"
        SetDefaultOutputOption()
        ShowAPReport("frmAPWCClass", False)
        Cursor = Cursors.Default

    End Sub

End Class
