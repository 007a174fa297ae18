' Shows the general ledger account table (SHACT) of the main form's shared dataset in a Janus
' GridEX grid, and lets the user search, add, edit, delete and print accounts. On load, the table
' is filled through a shared table adapter and bound to the grid; deletions are written back
' through the same adapter. Adding and editing go through the modal detail form, after which the
' grid seeks the affected account by account number. A row-formatting handler turns stored codes
' into readable text for display, and the search box follows whichever column the grid is sorted
' on.
Imports Janus.Windows.GridEX

Public Class frmGLChartOfAccts

    Private SortColumn As String = String.Empty
    ''' <summary>
    ''' Holds the account number of the row being edited so the grid can seek back to it after the
    ''' detail dialog closes; it is public, so other code can read it.
    ''' </summary>
    Public TempGLAcct As String

    Private Sub frmGLChartOfAccts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        WindowState = FormWindowState.Maximized
        ' The table is filled before binding so the grid opens with current data.
        modGNTableAdapters.daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
        grdEX1.SetDataBinding(frmMain.CometDataSet, "SHACT")
        ' RowCount is used as a Boolean here, so the first row is selected only when at least one
        ' row exists.
        If grdEX1.RowCount Then grdEX1.Row = 0

        grdEX1.Focus()
        grdEX1.Select()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub frmGLChartOfAccts_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

        'Position the grid inside the form
        grdEX1.Top = txtSearch.Bottom + 13
        ' Height and width follow the form by fixed margins; for example, an 800 by 1000 form
        ' gives a 665 by 965 grid.
        grdEX1.Height = Me.Height - 135
        grdEX1.Width = Me.Width - 35

    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged

        Dim bFound As Boolean
        Dim sFieldName As String = ""
        Dim oSortKey As Janus.Windows.GridEX.GridEXSortKey

        ' Only the first sort key matters, because the loop exits after reading it; with no sort
        ' key, sFieldName stays empty and no search runs.
        For Each oSortKey In grdEX1.RootTable.SortKeys
            sFieldName = oSortKey.Column.Key
            Exit For
        Next

        ' The search is a prefix match on the sorted column, and only the account, description and
        ' group columns are searchable; for example, when sorted by ActDesc, typing "Ca" moves to
        ' the first description beginning with "Ca".
        Select Case sFieldName
            Case "ActAcct"
                bFound = grdEX1.Find(grdEX1.RootTable.Columns("ActAcct"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "ActDesc"
                bFound = grdEX1.Find(grdEX1.RootTable.Columns("ActDesc"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "ActGroup"
                bFound = grdEX1.Find(grdEX1.RootTable.Columns("ActGroup"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
        End Select

        ' When nothing matches, including when the sort is on some other column, the selection
        ' goes back to the first row rather than staying where it was.
        If bFound = False AndAlso grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If

    End Sub

    ''' <summary>
    ''' Called once per checked row by the delete handler, it returns True only for a zero balance;
    ''' each blocked account raises its own message box, so three blocked accounts give three
    ''' messages.
    ''' </summary>
    Private Function VerifyDelete(ByVal Account As String)

        Dim bValid As Boolean = True
        Dim Balance As Decimal = 0.0

        Balance = GetGLAcctBalance(Account)

        ' Any nonzero balance, debit or credit, blocks the delete. Only a zero balance lets the
        ' account be deleted.
        If CDbl(Balance) <> 0.0 Then
            bValid = False
            MsgBox("Account " & Account & " has a balance so it can't be deleted until after fiscal year-end.", MsgBoxStyle.Exclamation, "Delete Account")
        End If

        VerifyDelete = bValid

    End Function

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Me.Cursor = Cursors.WaitCursor

        Dim objRow As GridEXRow
        Dim CheckedRows() As GridEXRow
        CheckedRows = grdEX1.GetCheckedRows()

        ' Deletion works on the checked rows, not on the current row.
        If CheckedRows.Length = 0 Then
            MessageBox.Show("No records selected.", "Delete Account", MessageBoxButtons.OK)
        Else
            Dim Msg As String
            Msg = String.Format("You are about to delete {0} account record(s).{1}Are you sure you want to continue?", CheckedRows.Length, vbNewLine)

            ' 6 is DialogResult.Yes, so the deletions run only after the user confirms.
            If MessageBox.Show(Msg, "Delete Account", MessageBoxButtons.YesNo) = 6 Then

                ' Rows that fail VerifyDelete are skipped and the rest still go ahead; at this
                ' point each passing row is only marked as deleted in the dataset.
                For Each objRow In CheckedRows
                    If VerifyDelete(objRow.Cells("ActAcct").Value) Then
                        CType(objRow.DataRow, DataRowView).Delete()
                    End If
                Next

                Try
                    ' One Update call sends all marked deletions to the database; AcceptChanges
                    ' runs only if that succeeds, so on failure the rows stay marked as deleted in
                    ' the table.
                    modGNTableAdapters.daSHACTAdapter.Update(frmMain.CometDataSet.SHACT)
                    frmMain.CometDataSet.SHACT.AcceptChanges()

                Catch ex As Exception
                    MsgBox("Database update failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Delete Account")

                End Try

            End If
        End If

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub grdEX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick

        ' An empty grid has no current row to read an account from, so the handler returns without
        ' opening the dialog.
        If grdEX1.RowCount = 0 Then Exit Sub

        Me.Cursor = Cursors.WaitCursor

        TempGLAcct = grdEX1.GetValue("ActAcct").ToString

        With frmGLChartOfAcctsDetail
            ' The detail form's ShowDialog takes a mode string; after OK, the grid seeks the
            ' edited account by prefix match.
            If .ShowDialog("Edit") = DialogResult.OK Then
                Dim bFound As Boolean
                bFound = grdEX1.Find(grdEX1.RootTable.Columns("ActAcct"), ConditionOperator.BeginsWith, TempGLAcct, -1, 1)
            End If

            'Dispose of the child window so controls will be reinitialized the next time it's invoked
            frmGLChartOfAcctsDetail.Dispose()
        End With

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub grdEX1_FormattingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles grdEX1.FormattingRow

        Dim sType As String
        Dim sGroup As String

        'decode the values
        If e.Row.RowType = RowType.Record Then

            ' Decoding runs only for record rows; only the displayed cell text is replaced, and
            ' codes outside the listed ones are shown as stored.
            sType = CType(e.Row.Cells("ActType").Text, String)

            Select Case sType

                Case "0"
                    e.Row.Cells("ActType").Text = "E - Postable Account"

                Case "1"
                    e.Row.Cells("ActType").Text = "B - Title Account"

                Case "2"
                    e.Row.Cells("ActType").Text = "C - Centered Title"

                Case "3"
                    e.Row.Cells("ActType").Text = "D - Scheduled Account"

                Case "4"
                    e.Row.Cells("ActType").Text = "G - Total Account"

                Case "5"
                    e.Row.Cells("ActType").Text = "N - Net Total Account"
            End Select

            ' Group codes 0 to 4 map to the five account classes; any other value is left as is.
            sGroup = CType(e.Row.Cells("ActGroup").Text, String)

            Select Case sGroup
                Case "0"
                    e.Row.Cells("ActGroup").Text = "Asset"

                Case "1"
                    e.Row.Cells("ActGroup").Text = "Liability"

                Case "2"
                    e.Row.Cells("ActGroup").Text = "Equity"

                Case "3"
                    e.Row.Cells("ActGroup").Text = "Income"

                Case "4"
                    e.Row.Cells("ActGroup").Text = "Expense"
            End Select
        End If

        Dim sOpt As String
        ' This runs for every row type, not just record rows, and it shifts codes 0 to 5 up by one
        ' for display, so a stored 3 shows as 4, while 9 stays 9 and other values are unchanged.
        sOpt = CStr(e.Row.Cells("ActOpt").Text)

        ' This was needed for a customer that has its own bank accounts in ACT.
        Select Case sOpt
            Case "0"
                e.Row.Cells("ActOpt").Text = "1"

            Case "1"
                e.Row.Cells("ActOpt").Text = "2"

            Case "2"
                e.Row.Cells("ActOpt").Text = "3"

            Case "3"
                e.Row.Cells("ActOpt").Text = "4"

            Case "4"
                e.Row.Cells("ActOpt").Text = "5"

            Case "5"
                e.Row.Cells("ActOpt").Text = "6"

            Case "9"
                e.Row.Cells("ActOpt").Text = "9"
        End Select

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Me.Cursor = Cursors.WaitCursor

        ' The detail form opens in add mode; after OK, the grid is refreshed and seeks the account
        ' number typed in the detail form's txtAccount, which is read before the form is disposed.
        With frmGLChartOfAcctsDetail
            If .ShowDialog("Add") = DialogResult.OK Then
                Dim bFound As Boolean

                grdEX1.Refresh()
                bFound = grdEX1.Find(grdEX1.RootTable.Columns("ActAcct"), ConditionOperator.BeginsWith, frmGLChartOfAcctsDetail.txtAccount.Text, -1, 1)
            End If

            'Dispose of the child window so controls will be reinitialized the next time it's invoked
            frmGLChartOfAcctsDetail.Dispose()
        End With

        Me.Cursor = Cursors.Default

    End Sub
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Me.Cursor = Cursors.WaitCursor

        ' With no rows there is no account to edit, so the cursor is reset and the handler returns
        ' before opening the dialog.
        If grdEX1.RowCount = 0 Then
            MsgBox("There are no G/L Accounts currently set up.", MsgBoxStyle.OkOnly, "Edit Account")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' From here on, editing follows the same path as a double-click on the grid.
        TempGLAcct = grdEX1.GetValue("ActAcct").ToString

        With frmGLChartOfAcctsDetail
            If .ShowDialog("Edit") = DialogResult.OK Then
                Dim bFound As Boolean
                bFound = grdEX1.Find(grdEX1.RootTable.Columns("ActAcct"), ConditionOperator.BeginsWith, TempGLAcct, -1, 1)
            End If
            'Dispose of the child window so controls will be reinitialized the next time it's invoked
            frmGLChartOfAcctsDetail.Dispose()
        End With

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Cancel tells any caller that opened this form as a dialog that nothing was chosen.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Me.Cursor = Cursors.WaitCursor

        If grdEX1.RowCount = 0 Then
            MsgBox("There are no G/L Accounts currently set up.", MsgBoxStyle.OkOnly, "Print")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' The report file and viewer caption are set before the output option and report calls,
        ' and all of this runs only when accounts exist.
        frmMain.g_ReportName = "GLActLst.rpt"
        frmGNReportView.Text = "Chart of Accounts Listing"

        SetDefaultOutputOption()
        ShowGLReport("frmGLChartofAccts", False)

        Me.Cursor = Cursors.Default


    End Sub

End Class
