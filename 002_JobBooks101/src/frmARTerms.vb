''' <summary>
''' Lists the A/R payment terms in a maximized grid bound to the ArTerm table of frmMain's shared
''' dataset. On load the table is refilled through the shared adapter before binding, and deletes go
''' back through that same adapter. Add and edit open frmARTermsDetail as a modal dialog; the term
''' being edited is kept in the public tmpTerm field, and after OK the grid is moved to that term by
''' its number. Typing in the search box jumps to a match in the column that holds the grid's first
''' sort key.
''' </summary>
Public Class frmARTerms
    Dim SortColumn As String = String.Empty
    Dim Row As Janus.Windows.GridEX.GridEXRow
    Dim GridPosition As Integer
    Public tmpTerm As String
    Private Sub frmARTerms_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor

        Me.WindowState = FormWindowState.Maximized

        'REFILL DS
        modGNTableAdapters.daARTermAdapter.Fill(frmMain.CometDataSet.ArTerm)

        'BIND GRID TO DS
        Me.grdEX1.SetDataBinding(frmMain.CometDataSet, "ARTerm")

        ' Makes the first row current so the grid opens on a record; the step is skipped when the
        ' table is empty.
        If grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If

        grdEX1.Focus()
        grdEX1.Select()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub frmARTerms_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' The grid sits 13 pixels below the search box, and its size follows the form minus fixed
        ' margins. For example, a form 600 pixels high gives a grid 465 pixels high.
        Me.grdEX1.Top = txtSearch.Bottom + 13
        Me.grdEX1.Height = (Me.Height - 135)
        Me.grdEX1.Width = (Me.Width - 35)
    End Sub

    Private Sub frmARTerms_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        Dim status As Boolean
        Dim the_col As String = ""

        'DETERMINE WHICH COL HAS THE SORT
        For Each col As Janus.Windows.GridEX.GridEXSortKey In grdEX1.RootTable.SortKeys
            ' Only the first sort key counts. With no sort keys, the_col stays empty and no Case
            ' matches, so status stays False and the grid returns to row 0.
            the_col = col.Column.Key
            Exit For
        Next

        'SELECT THE APPROPRIATE FIND OPTION
        Select Case the_col
            Case "ARTrmNo"
                status = grdEX1.Find(grdEX1.RootTable.Columns("ARTrmNo"), CType(10, Janus.Windows.GridEX.ConditionOperator), txtSearch.Text, -1, 1)

            Case "ARTrmDesc"
                status = grdEX1.Find(grdEX1.RootTable.Columns("ARTrmDesc"), CType(10, Janus.Windows.GridEX.ConditionOperator), txtSearch.Text, -1, 1)

            Case "ARDDay"
                status = grdEX1.Find(grdEX1.RootTable.Columns("ARDDay"), CType(10, Janus.Windows.GridEX.ConditionOperator), txtSearch.Text, -1, 1)
        End Select

        'MOVE TO FIRST LINE IN NOTHING FOUND
        If status = False AndAlso grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Me.Cursor = Cursors.WaitCursor

        Dim strMsg As String
        Dim rowList As Janus.Windows.GridEX.GridEXRow()

        ' Deletion acts on the checked rows, not on the current row.
        rowList = grdEX1.GetCheckedRows()

        If rowList.Length() = 0 Then
            MessageBox.Show("No records selected.", "Delete Term", MessageBoxButtons.OK)
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        strMsg = String.Format("You are about to delete {0} term records(s)." & vbCrLf & "Are you sure you want to continue?", rowList.Length)

        If (MessageBox.Show(strMsg, "Delete Term", MessageBoxButtons.YesNo) = DialogResult.No) Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        Dim Row As Janus.Windows.GridEX.GridEXRow
        For Each Row In rowList
            ' This only marks the rows deleted in the dataset. Nothing reaches the database until
            ' the adapter Update below.
            DirectCast(Row.DataRow, System.Data.DataRowView).Delete()
        Next

        Try
            ' Update sends all pending ArTerm changes. An exception is reported in a message box
            ' rather than rethrown.
            modGNTableAdapters.daARTermAdapter.Update(frmMain.CometDataSet.ArTerm)
        Catch ex As Exception
            MsgBox("Database update failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Delete Term")
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub grdEX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick
        ' GetValue needs a current row, so an empty grid is ignored here.
        If grdEX1.RowCount = 0 Then Exit Sub
        Me.Cursor = Cursors.WaitCursor

        Dim x As Boolean

        ' The key is captured before the dialog opens, because after OK the same key is used to
        ' move the grid back to the edited term.
        tmpTerm = grdEX1.GetValue("ARTrmNo").ToString

        ' The string argument selects the dialog's mode: "Edit" here and in btnEdit_Click, "Add"
        ' in btnAdd_Click.
        If frmARTermsDetail.ShowDialog("Edit") = DialogResult.OK Then
            x = grdEX1.Find(grdEX1.RootTable.Columns("ARTrmNo"), CType(10, Janus.Windows.GridEX.ConditionOperator), tmpTerm, -1, 1)
        End If

        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
        ' after each use.
        frmARTermsDetail.Dispose()

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Me.Cursor = Cursors.WaitCursor

        Dim x As Boolean

        If frmARTermsDetail.ShowDialog("Add") = DialogResult.OK Then
            grdEX1.Refresh()
            ' The new term number is read from the dialog's text box after it closes. This read
            ' must come before the Dispose call below.
            x = grdEX1.Find(grdEX1.RootTable.Columns("ARTrmNo"), CType(10, Janus.Windows.GridEX.ConditionOperator), frmARTermsDetail.txtTermNo.Text, -1, 1)
        End If

        frmARTermsDetail.Dispose()

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Me.Cursor = Cursors.WaitCursor

        Dim x As Boolean

        ' Unlike the double-click handler, an empty grid here produces a message instead of being
        ' silently ignored.
        If grdEX1.RowCount = 0 Then
            MsgBox("There are no Term records currently set up.", MsgBoxStyle.OkOnly, "Edit Term")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        tmpTerm = grdEX1.GetValue("ARTrmNo").ToString

        If frmARTermsDetail.ShowDialog("Edit") = DialogResult.OK Then
            x = grdEX1.Find(grdEX1.RootTable.Columns("ARTrmNo"), CType(10, Janus.Windows.GridEX.ConditionOperator), tmpTerm, -1, 1)
        End If

        frmARTermsDetail.Dispose()

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor

        If grdEX1.RowCount = 0 Then
            MsgBox("There are no Term records currently set up.", MsgBoxStyle.OkOnly, "Print")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        'SHOW REPORT
        frmMain.g_ReportName = "ARTerms.rpt"
        ' The report name and folder are stored on frmMain before ShowARReport runs, and
        ' ShowARReport is given this form's name.
        frmMain.g_ReportPath = Application.StartupPath() & "\Reports\"
        frmGNReportView.Text = "A/R Payment Terms List"

        SetDefaultOutputOption()
        ShowARReport("frmARTerms", False)

        Me.Cursor = Cursors.Default
    End Sub
End Class
