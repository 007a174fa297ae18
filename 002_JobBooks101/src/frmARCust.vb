' Lists the customer records of the ArCus table in a grid and lets the user search, add, edit,
' delete and print them. On load the shared adapter fills the ArCus table of frmMain's dataset,
' and the grid is bound to it. Add and edit open frmARCustDetail as a dialog; after OK the grid
' moves back to the affected customer by its number. Deletes are made on the bound rows first and
' then sent to the database through the same adapter. Printing stores the report name and path on
' frmMain before calling the shared report routines.
Imports Janus.Windows.GridEX

Public Class frmARCust

    Dim SortColumn As String = String.Empty
    Dim Row As GridEXRow
    Dim GridPosition As Integer

    Public tmpCustNo As String

    Private Sub frmARCust_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Cursor = Cursors.WaitCursor
        WindowState = FormWindowState.Maximized

        'Fill Table adapter here
        modGNTableAdapters.daARCusAdapter.Fill(frmMain.CometDataSet.ArCus)

        'Set the dataFields here
        grdEX1.SetDataBinding(frmMain.CometDataSet, "ArCus")
        ' Setting Row on an empty grid is skipped, so the first row is only selected when the fill
        ' returned records.
        If grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If
        grdEX1.Focus()
        grdEX1.Select()

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub frmARCust_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub frmARCust_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Keeps the grid 13 pixels below the search box and stretches it to fill the form as it
        ' resizes.
        grdEX1.Top = txtSearch.Bottom + 13
        grdEX1.Height = Me.Height - 135
        grdEX1.Width = Me.Width - 35
    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        Dim Found As Boolean
        Dim FilterField As String = ""
        ' Only the first sort key counts. For example, when the grid is sorted by CusName, typing
        ' "Sm" moves to the first name beginning with "Sm". With no sort key, or a sort on another
        ' column, no case matches and Found stays False.
        For Each Sortkey As GridEXSortKey In grdEX1.RootTable.SortKeys
            FilterField = Sortkey.Column.Key
            Exit For
        Next
        Select Case FilterField
            Case "CusNo"
                Found = grdEX1.Find(grdEX1.RootTable.Columns("CusNo"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "CusName"
                Found = grdEX1.Find(grdEX1.RootTable.Columns("CusName"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "CusPhNo1"
                Found = grdEX1.Find(grdEX1.RootTable.Columns("CusPhNo1"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "CusEmal"
                Found = grdEX1.Find(grdEX1.RootTable.Columns("CusEmal"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
        End Select
        ' A failed search, including an empty search text or an unsupported sort column, sends the
        ' grid back to its first row.
        If Found = False AndAlso grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Me.Cursor = Cursors.WaitCursor

        ' Only checked rows are deleted, not the highlighted row. Each DataRowView.Delete marks a
        ' row in the dataset, and the Update call below sends those deletions to the database in
        ' one pass.
        Dim gRows() As GridEXRow = grdEX1.GetCheckedRows
        If gRows.Length = 0 Then
            MessageBox.Show("No records selected.", "Delete Customer", MessageBoxButtons.OK)
        Else
            Dim sMsg As String = String.Format("You are about to delete {0} customer records(s)." & vbNewLine & "Are you sure you want to continue?", gRows.Length)
            If MessageBox.Show(sMsg, "Delete Customer", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

                'Delete Record 
                Dim gRow As GridEXRow
                For Each gRow In gRows
                    CType(gRow.DataRow, DataRowView).Delete()
                Next
                'Update database
                Try
                    modGNTableAdapters.daARCusAdapter.Update(frmMain.CometDataSet.ArCus)
                Catch ex As Exception
                    MsgBox("Database update failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Delete Customer")
                End Try

            End If
        End If

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub grdEX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick
        If grdEX1.RowCount = 0 Then
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        ' The customer number is kept before the dialog opens so the grid can be moved back to
        ' that customer after an OK result.
        tmpCustNo = grdEX1.GetValue("CusNo").ToString
        If frmARCustDetail.ShowDialog("Edit") = Windows.Forms.DialogResult.OK Then
            Dim found As Boolean
            found = grdEX1.Find(grdEX1.RootTable.Columns("CusNo"), ConditionOperator.BeginsWith, tmpCustNo, -1, 1)
        End If
        ' Disposing the default instance means the next ShowDialog starts with a fresh detail
        ' form.
        frmARCustDetail.Dispose()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Me.Cursor = Cursors.WaitCursor
        If frmARCustDetail.ShowDialog("Add") = Windows.Forms.DialogResult.OK Then
            grdEX1.Refresh()

            Dim found As Boolean
            ' The new number is read from txtCustNo before Dispose below. Reading it afterwards
            ' would reach a new default instance without the typed text.
            found = grdEX1.Find(grdEX1.RootTable.Columns("CusNo"), ConditionOperator.BeginsWith, frmARCustDetail.txtCustNo.Text, -1, 1)

        End If
        frmARCustDetail.Dispose()

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Me.Cursor = Cursors.WaitCursor
        ' The wait cursor was already set, so it is reset here before leaving on an empty grid.
        If grdEX1.RowCount = 0 Then
            MsgBox("There are no Customer records currently set up.", MsgBoxStyle.OkOnly, "Edit Customer")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        tmpCustNo = grdEX1.GetValue("CusNo").ToString
        If frmARCustDetail.ShowDialog("Edit") = Windows.Forms.DialogResult.OK Then
            Dim found As Boolean
            found = grdEX1.Find(grdEX1.RootTable.Columns("CusNo"), ConditionOperator.BeginsWith, tmpCustNo, -1, 1)
        End If
        frmARCustDetail.Dispose()

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor

        If grdEX1.RowCount = 0 Then
            MsgBox("There are no Customers currently set up.", MsgBoxStyle.OkOnly, "Print")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' The report file is looked up in the Reports folder under the application's startup path.
        ' Both values are placed on frmMain before SetDefaultOutputOption and ShowARReport run.
        frmMain.g_ReportName = "ARCustList.rpt"
        frmMain.g_ReportPath = Application.StartupPath & "\Reports\"
        frmGNReportView.Text = "Customer List"

        SetDefaultOutputOption()
        ShowARReport("frmARCust", False)

        Me.Cursor = Cursors.Default
    End Sub

End Class
