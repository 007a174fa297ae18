''' <summary>
''' Shows the accounts receivable category records (the ArBillCod table) in a grid and lets the user
''' search, delete, add, edit and print them. The load handler fills frmMain.CometDataSet.ArBillCod
''' through daARBILLCODEAdapter and binds the grid to that shared table, so every other handler
''' works on the same rows. Add and Edit open frmARCategoryDetail as a dialog, and after an OK
''' result the grid moves to the category code that was added or edited. Delete marks the checked
''' rows as deleted in the table and then writes them all back with a single adapter Update.
''' </summary>
Public Class frmARCategory
    Private SortColumn As String = String.Empty
    Private Row As Janus.Windows.GridEX.GridEXRow
    Private GridPosition As Integer
    ''' <summary>
    ''' Set to the current row's BillCodNo just before the edit dialog opens, then used to find that
    ''' row again once the dialog returns OK; it is Public, so it can be read from outside this
    ''' form.
    ''' </summary>
    Public tmpCategoryNo As String
    ''===============================
    Private Sub frmARCategory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Cursor = Cursors.WaitCursor
        Me.WindowState = FormWindowState.Maximized

        'Load category data into dataset
        daARBILLCODEAdapter.Fill(frmMain.CometDataSet.ArBillCod)

        'Load dataset into grid
        grdEX1.SetDataBinding(frmMain.CometDataSet, "ArBillCod")

        ' Picking row 0 is skipped on an empty grid; when rows exist, the first record becomes
        ' current.
        If grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If

        grdEX1.Focus()
        grdEX1.Select()

        Cursor = Cursors.Default

    End Sub
    '======================
    Private Sub frmARCategory_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Dispose()
    End Sub
    '=============================
    Private Sub frmARCategory_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Keeps the grid 13 pixels below the search box and sized to the form less fixed margins;
        ' for example, an 800-pixel-tall form gives a grid 665 pixels high.
        grdEX1.Top = txtSearch.Bottom + 13
        grdEX1.Height = Me.Height - 135
        grdEX1.Width = Me.Width - 35
    End Sub
    '=============================
    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        Dim KeyValue As String = ""
        Dim fColumnSortKey As Janus.Windows.GridEX.GridEXSortKey
        ' Only the first sort key is used, so the search runs on the column the grid is sorted by
        ' first; with no sort keys, KeyValue stays empty, no case matches and found stays False.
        For Each fColumnSortKey In Me.grdEX1.RootTable.SortKeys
            KeyValue = fColumnSortKey.Column.Key
            Exit For
        Next

        Dim found As Boolean
        ' Each case does a BeginsWith match of the typed text against that column; for example,
        ' when sorted by BillCodNo, typing "A1" moves to the first code starting with "A1".
        Select Case KeyValue
            Case "BillCodNo"
                found = grdEX1.Find(grdEX1.RootTable.Columns("BillCodNo"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text)
            Case "BillCodDesc"
                found = grdEX1.Find(grdEX1.RootTable.Columns("BillCodDesc"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text)
            Case "BillCodPrice"
                found = grdEX1.Find(grdEX1.RootTable.Columns("BillCodPrice"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text)
            Case "BillPostAcc"
                found = grdEX1.Find(grdEX1.RootTable.Columns("BillPostAcc"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text)
            Case "BillOffsetAct"
                found = grdEX1.Find(grdEX1.RootTable.Columns("BillOffsetAct"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text)
        End Select

        ' When nothing matches, the grid goes back to the first row instead of staying on the
        ' previous match.
        If Not found AndAlso grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If

    End Sub
    '====================================
    'DELETE CATEGORY
    '====================================
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Cursor = Cursors.WaitCursor

        ' Only rows ticked in the grid are deleted, not merely the highlighted row.
        Dim checkedRows As Janus.Windows.GridEX.GridEXRow() = grdEX1.GetCheckedRows()
        If checkedRows.Length = 0 Then
            MessageBox.Show("No records selected.", "Delete Category", MessageBoxButtons.OK)
        Else
            Dim message As String = String.Format("You are about to delete {0} category records(s)." & vbCrLf & "Are you sure you want to continue?", checkedRows.Length)

            If MessageBox.Show(message, "Delete Category", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                Dim row As Janus.Windows.GridEX.GridEXRow
                For Each row In checkedRows
                    ' Deleting through the DataRowView only marks the row in the dataset; nothing
                    ' reaches the database until the Update below.
                    CType(row.DataRow, DataRowView).Delete()
                Next

                Try
                    ' A single Update sends every pending deletion; if it throws, the error text
                    ' is shown in a message box instead of propagating.
                    daARBILLCODEAdapter.Update(frmMain.CometDataSet.ArBillCod)
                Catch ex As Exception
                    MsgBox("Database update failed with error: " & ex.Message(), MsgBoxStyle.OkOnly, "Delete Category")
                End Try
            End If
        End If

        Cursor = Cursors.Default
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub
    '=================================
    Private Sub grdEX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick
        Dim result As DialogResult
        Dim found As Boolean

        ' Nothing happens on an empty grid, because GetValue below needs a current row.
        If grdEX1.RowCount = 0 Then Exit Sub

        Cursor = Cursors.WaitCursor

        ' The code is captured before the dialog opens so the same record can be found again
        ' afterwards.
        tmpCategoryNo = grdEX1.GetValue("BillCodNo").ToString

        result = frmARCategoryDetail.ShowDialog("Edit")

        If result = DialogResult.OK Then
            found = grdEX1.Find(grdEX1.RootTable.Columns("BillCodNo"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, tmpCategoryNo)
        End If

        ' The detail form's default instance is disposed after each use, so the next Add or Edit
        ' works with a new instance.
        frmARCategoryDetail.Dispose()

        Cursor = Cursors.Default
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim result As DialogResult
        Dim found As Boolean

        Cursor = Cursors.WaitCursor

        result = frmARCategoryDetail.ShowDialog("Add")

        If result = DialogResult.OK Then
            grdEX1.Refresh()
            ' The new record is located by the code typed into the detail form's txtCatgNo box,
            ' which is read here before that form is disposed below.
            found = grdEX1.Find(grdEX1.RootTable.Columns("BillCodNo"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, frmARCategoryDetail.txtCatgNo.Text)
        End If

        frmARCategoryDetail.Dispose()

        Cursor = Cursors.Default
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click

        Dim result As DialogResult
        Dim found As Boolean

        Cursor = Cursors.WaitCursor

        If grdEX1.RowCount = 0 Then
            MsgBox("There are no Categories currently set up.", MsgBoxStyle.OkOnly, "Edit Category")
            ' The cursor is reset in each branch, because there is no shared reset after the If.
            Cursor = Cursors.Default
        Else
            tmpCategoryNo = grdEX1.GetValue("BillCodNo").ToString

            result = frmARCategoryDetail.ShowDialog("Edit")

            If result = DialogResult.OK Then
                found = grdEX1.Find(grdEX1.RootTable.Columns("BillCodNo"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, tmpCategoryNo)
            End If

            frmARCategoryDetail.Dispose()

            Cursor = Cursors.Default
        End If

    End Sub

#Region " a/r activity report logic "

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Cursor = Cursors.WaitCursor

        'no records to report on
        If grdEX1.RowCount = 0 Then
            MsgBox("There are no Categories currently set up.", MsgBoxStyle.OkOnly, "Print")
            Cursor = Cursors.Default
            Exit Sub
        End If

        ' Set the form objects
        frmMain.g_ReportName = "ARBillCatList.rpt"
        ' The report file name and folder go into frmMain globals; the folder is Reports under the
        ' application's startup directory.
        frmMain.g_ReportPath = Application.StartupPath & "\Reports\"
        frmGNReportView.Text = "Category List" ' caption

        'Initializes page layout and sum print for global report class
        SetDefaultOutputOption()

        'Load report
        ShowARReport("frmARCategory", False)

        Cursor = Cursors.Default

    End Sub

#End Region

End Class
