' Shows lender records from the shared data set in a maximized grid, with a type-ahead search box,
' deletion of checked rows, add and edit through a detail form, and a printable list. Load fills
' the JCDrLndr table through the adapter and binds the grid to it, so every find, delete and edit
' later acts on that one table. TempLender holds the ID of the row being edited; it is set before
' the detail dialog opens and used afterwards to select that row again. Deletes are written to the
' database at once, and if that fails, all pending changes to the table are rolled back.
Option Explicit On

Imports System
Imports System.Convert
Imports Janus.Windows.GridEX

Public Class frmJCLender
    ''' <summary>
    ''' Set from the current grid row before the detail form opens in Edit mode, and used afterwards
    ''' to find that row again.
    ''' </summary>
    Public TempLender As Int64

    Private Sub frmJCLender_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        Me.WindowState = FormWindowState.Maximized

        daJCDrLndrAdapter.Fill(frmMain.CometDataSet.JCDrLndr)
        grdEX1.SetDataBinding(frmMain.CometDataSet, "JCDrLndr")
        ' An empty table leaves no current row; otherwise the first row is made current so the
        ' edit and search handlers start from a known position.
        If grdEX1.RowCount = 0 Then
        Else
            grdEX1.Row = 0
        End If

        grdEX1.Focus()
        grdEX1.Select()

        Me.Cursor = System.Windows.Forms.Cursors.Default
        Exit Sub

    End Sub

    Private Sub frmJCLender_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
        Exit Sub
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
        Exit Sub
    End Sub

    Private Sub frmJCLender_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' The grid follows the form's size: it sits 13 pixels below the search box and shrinks by
        ' fixed margins.
        grdEX1.Top = txtSearch.Bottom + 13
        grdEX1.Height = Me.Height - 135
        grdEX1.Width = Me.Width - 35

        Exit Sub
    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles txtSearch.TextChanged
        Dim curr_col As String
        Dim sortk As GridEXSortKey
        Dim bFind As Boolean

        ' Build search based on sort order
        curr_col = ""
        ' Only the first sort key matters, because the loop exits after one pass. With no sort
        ' keys, curr_col stays empty, no Case matches, bFind stays False, and the grid goes back
        ' to row 0.
        For Each sortk In grdEX1.RootTable.SortKeys
            curr_col = sortk.Column.Key
            Exit For
        Next

        ' Only these four columns can be searched. Sorting by any other column makes typing simply
        ' reset the grid to its first row.
        Select Case curr_col
            Case "LenderName"
                bFind = grdEX1.Find(grdEX1.RootTable.Columns("LenderName"), _
                                         ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "ContactName"
                bFind = grdEX1.Find(grdEX1.RootTable.Columns("ContactName"), _
                                         ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "City"
                bFind = grdEX1.Find(grdEX1.RootTable.Columns("City"), _
                                         ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "ST"
                bFind = grdEX1.Find(grdEX1.RootTable.Columns("ST"), _
                                         ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
        End Select
        ' When nothing matches, the first row becomes current instead of the previous match
        ' staying selected.
        If Not bFind AndAlso grdEX1.RowCount <> 0 Then grdEX1.Row = 0
        Exit Sub

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnDelete.Click
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        Dim msg As String
        Dim rowArray As GridEXRow()
        ' Get all the checked rows
        rowArray = grdEX1.GetCheckedRows()
        If rowArray.Length = 0 Then
            MessageBox.Show("No records selected.", "Delete Lender", MessageBoxButtons.OK)
        Else
            msg = String.Format("You are about to delete {0} lender records(s)." & vbCrLf & _
                      "Are you sure you want to continue?", _
                       rowArray.Length)

            If MessageBox.Show(msg, "Delete Lender", _
                          MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then
                'Delete selected form the dataset
                Dim row As Janus.Windows.GridEX.GridEXRow
                For Each row In rowArray
                    ' Deleting through the DataRowView only marks the row as Deleted in the table.
                    ' The database is not changed until Update runs below.
                    CType(row.DataRow, DataRowView).Delete()
                Next

                'Update the database with the updated dataset
                Try
                    daJCDrLndrAdapter.Update(frmMain.CometDataSet.JCDrLndr)
                Catch ex As Exception
                    ' RejectChanges brings the deleted rows back into the grid. It also discards
                    ' any other unsaved change in the table.
                    frmMain.CometDataSet.JCDrLndr.RejectChanges()
                    MsgBox("Database update failed with error: " + ex.Message, _
                                    vbOKOnly, "Delete Lender")
                End Try
            Else

            End If
        End If
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Exit Sub

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim bFind As Boolean

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        With frmJCLenderDetail
            ' After a successful add, the new lender is selected by finding the first row whose
            ' name begins with the text typed in the detail form.
            If .ShowDialog("Add") = System.Windows.Forms.DialogResult.OK Then
                grdEX1.Refresh()
                bFind = grdEX1.Find(grdEX1.RootTable.Columns("LenderName"), _
                       Janus.Windows.GridEX.ConditionOperator.BeginsWith, frmJCLenderDetail.txtName.Text, -1, 1)
                frmJCLenderDetail.Dispose()
            End If
        End With

        Me.Cursor = System.Windows.Forms.Cursors.Default

    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Dim bFind As Boolean

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        ' Verify there is a row to edit
        If grdEX1.RowCount = 0 Then
            MsgBox("There are no Lenders currently set up.", vbOKOnly, "Edit Lender")
            Me.Cursor = System.Windows.Forms.Cursors.Default
            Exit Sub
        Else
            ' The ID is captured before the dialog opens because editing can change the row's sort
            ' position. The later Find searches by ID, not by position.
            TempLender = CLng(grdEX1.GetValue("LenderID").ToString)
        End If

        With frmJCLenderDetail
            If .ShowDialog("Edit") = System.Windows.Forms.DialogResult.OK Then
                bFind = grdEX1.Find(grdEX1.RootTable.Columns("LenderID"), _
                       Janus.Windows.GridEX.ConditionOperator.Equal, TempLender, -1, 1)
                frmJCLenderDetail.Dispose()
            End If
        End With

        Me.Cursor = System.Windows.Forms.Cursors.Default
        Exit Sub

    End Sub

    Private Sub grdEX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick
        Dim bFind As Boolean

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        ' Works like Edit, but an empty grid is ignored without showing a message.
        If grdEX1.RowCount = 0 Then
            Me.Cursor = System.Windows.Forms.Cursors.Default
            Exit Sub
        End If

        TempLender = CLng(grdEX1.GetValue("LenderID").ToString)

        With frmJCLenderDetail
            If .ShowDialog("Edit") = System.Windows.Forms.DialogResult.OK Then
                bFind = grdEX1.Find(grdEX1.RootTable.Columns("LenderID"), _
                       Janus.Windows.GridEX.ConditionOperator.Equal, TempLender, -1, 1)
                frmJCLenderDetail.Dispose()
            End If
        End With

        Me.Cursor = System.Windows.Forms.Cursors.Default
        Exit Sub

    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor


        If grdEX1.RowCount = 0 Then
            MsgBox("There are no Lenders currently set up.", vbOKOnly, "Print")
            Me.Cursor = System.Windows.Forms.Cursors.Default
            Exit Sub
        End If

        ' The report file and its folder are set on frmMain before the viewer is shown. The report
        ' is expected in a Reports folder beside the executable.
        frmMain.g_ReportName = "JCLenderList.rpt"
        frmMain.g_ReportPath = Application.StartupPath & "\Reports\"

        frmGNReportView.Text = "Lender List"


        ' The default output option is set first, and then the report is shown for this form.
        SetDefaultOutputOption()
        ShowJCReport("frmJCLender")

        Me.Cursor = System.Windows.Forms.Cursors.Default

        Exit Sub

    End Sub

End Class
