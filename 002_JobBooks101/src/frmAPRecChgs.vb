' Shows the APREC rows of the shared dataset on frmMain in a grid sorted by RecVend, with vendor
' names drawn from APVEN. Typing in the search box jumps to the first row whose sort column begins
' with the typed text. Add, Edit and double-click open frmAPRecChgsDetail modally and then
' reselect the affected row by its RecNo. Delete marks the checked rows as deleted and writes them
' through the adapter. Print sets the report name on frmMain before calling the report routines.
Option Strict Off
Option Explicit On

Imports Janus.Windows.GridEX
Imports System.Data.OleDb


Public Class frmAPRecChgs

    Dim SortColumn As String = String.Empty
    ''' <summary>
    ''' Public field. It is set to the current row's RecNo just before the Edit dialog opens, and
    ''' read again after the dialog closes to find that row.
    ''' </summary>
    Public tmpCharge As String

    Private Sub frmAPRecChgs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.WindowState = FormWindowState.Maximized

        ' APREC is refilled on every load into the dataset owned by frmMain, then bound to the
        ' grid.
        daAPRECAdapter.Fill(frmMain.CometDataSet.APREC)
        grdEX1.SetDataBinding(frmMain.CometDataSet, "APREC")

        ' APVEN is filled only when empty, so vendor rows already loaded elsewhere are reused.
        ' FillVendorsValueList needs them in place before it runs.
        If (frmMain.CometDataSet.APVEN.Rows.Count = 0) Then
            daAPVenAdapter.Fill(frmMain.CometDataSet.APVEN)
        End If

        Call FillVendorsValueList()

        ' With RecVend as the sort key, the search box searches vendors until the user sorts by
        ' another column.
        Me.grdEX1.RootTable.SortKeys.Add(New GridEXSortKey(Me.grdEX1.RootTable.Columns("RecVend")))

        ' The first row is selected only when the grid has rows.
        If Not (Me.grdEX1.RowCount = 0) Then Me.grdEX1.Row = 0

        Me.grdEX1.Focus()
        Me.grdEX1.Select()
        Me.Cursor = System.Windows.Forms.Cursors.Default

    End Sub

    Private Sub frmAPRecChgs_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Me.Dispose()

    End Sub

    Private Sub frmAPRecChgs_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

        ' The grid sits 13 pixels below the search box. It keeps a 135-pixel margin in height and
        ' 35 in width as the form resizes.
        grdEX1.Top = txtSearch.Bottom + 13
        grdEX1.Height = Me.Height - 135
        grdEX1.Width = Me.Width - 35

    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged

        Dim SortColumn As String = ""
        Dim FindResult As Boolean

        ' Only the first sort key is read. It decides which column the typed text is matched
        ' against.
        For Each SortKey As GridEXSortKey In Me.grdEX1.RootTable.SortKeys
            SortColumn = SortKey.Column.Key
            Exit For ' Just get the first sort key as only 1 sort key can be in effect at any time.
        Next

        ' For a sort column outside these four, FindResult stays False. Any text then moves the
        ' grid to row 0.
        Select Case SortColumn

            Case "RecNo"
                FindResult = Me.grdEX1.Find(Me.grdEX1.RootTable.Columns("RecNo"), Janus.Windows.GridEX.ConditionOperator.BeginsWith _
                    , Me.txtSearch.Text, -1, 1)

            Case "RecVend"
                FindResult = Me.grdEX1.Find(Me.grdEX1.RootTable.Columns("RecVend"), Janus.Windows.GridEX.ConditionOperator.BeginsWith _
                    , Me.txtSearch.Text, -1, 1)

            Case "RecDesc"
                FindResult = Me.grdEX1.Find(Me.grdEX1.RootTable.Columns("RecDesc"), Janus.Windows.GridEX.ConditionOperator.BeginsWith _
                    , Me.txtSearch.Text, -1, 1)

            Case "RecFreq"
                FindResult = Me.grdEX1.Find(Me.grdEX1.RootTable.Columns("RecFreq"), Janus.Windows.GridEX.ConditionOperator.BeginsWith _
                    , Me.txtSearch.Text, -1, 1)
        End Select

        ' A failed search, or one on an unhandled column, returns the selection to the first row.
        If Not FindResult = True Then Me.grdEX1.Row = 0

    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Me.Cursor = Cursors.WaitCursor
        Dim checkedRows() As GridEXRow
        Dim row As Janus.Windows.GridEX.GridEXRow

        checkedRows = Me.grdEX1.GetCheckedRows

        If checkedRows.Length = 0 Then
            MessageBox.Show("No records selected.", "Delete Recurring Charge", MessageBoxButtons.OK)

        Else
            ' Chr(13)+Chr(10) puts the question on a second line. For example, three checked rows
            ' give "You are about to delete 3 Recurring Charge record(s)." followed by the
            ' question.
            Dim message As String = String.Format("You are about to delete {0} Recurring Charge record(s).{1}Are you sure you want to continue?", checkedRows.Length, Chr(13) + Chr(10))

            If MessageBox.Show(message, "Delete Recurring Charge", Windows.Forms.MessageBoxButtons.YesNo) = _
                System.Windows.Forms.DialogResult.Yes Then

                ' DataRowView.Delete only marks each APREC row as deleted. Nothing reaches the
                ' database until the adapter Update below.
                For Each row In checkedRows
                    CType(row.DataRow, DataRowView).Delete()
                Next

                Try
                    ' AcceptChanges runs only after Update succeeds. On failure the rows stay
                    ' marked as deleted in the dataset and the error is shown.
                    daAPRECAdapter.Update(frmMain.CometDataSet.APREC)
                    frmMain.CometDataSet.APREC.AcceptChanges()
                Catch ex As Exception
                    MsgBox("Database update failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Delete Recurring Charge")
                End Try
            End If
        End If
        Me.Cursor = Cursors.Default

    End Sub


    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Me.Cursor = Cursors.WaitCursor

        Dim addChange As Boolean
        ' The charge number is read from the detail form's text box after the dialog closes but
        ' before Dispose, because the order matters. The grid then moves to the newly added
        ' record.
        If frmAPRecChgsDetail.ShowDialog("Add") = Windows.Forms.DialogResult.OK Then

            grdEX1.Refresh()
            addChange = Me.grdEX1.Find(Me.grdEX1.RootTable.Columns("RecNo"), Janus.Windows.GridEX.ConditionOperator.Equal _
                , frmAPRecChgsDetail.txtChargeNo.Text, -1, 1)
        End If

        frmAPRecChgsDetail.Dispose()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.Click

        Me.Cursor = Cursors.WaitCursor

        ' The wait cursor was already set, so it is reset before the early exit.
        If Me.grdEX1.RowCount = 0 Then
            MsgBox("There are no Recurring Charge records currently set up.", MsgBoxStyle.OkOnly, "Edit")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' The RecNo is captured before the dialog, so the edited record can be found again once
        ' the grid refreshes.
        tmpCharge = ((grdEX1.GetValue("RecNo")).ToString)
        Dim editChange As Boolean
        If frmAPRecChgsDetail.ShowDialog("Edit") = Windows.Forms.DialogResult.OK Then

            grdEX1.Refresh()
            editChange = Me.grdEX1.Find(Me.grdEX1.RootTable.Columns("RecNo"), Janus.Windows.GridEX.ConditionOperator.Equal _
                , tmpCharge, -1, 1)
        End If

        frmAPRecChgsDetail.Dispose()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub grdEX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick

        Dim FindResult As Boolean

        ' This check comes before the wait cursor is set, so an empty grid needs no cursor reset.
        If Me.grdEX1.RowCount = 0 Then Exit Sub

        Me.Cursor = Cursors.WaitCursor

        tmpCharge = ((grdEX1.GetValue("RecNo")).ToString)
        If frmAPRecChgsDetail.ShowDialog("Edit") = Windows.Forms.DialogResult.OK Then
            FindResult = Me.grdEX1.Find(Me.grdEX1.RootTable.Columns("RecNo"), Janus.Windows.GridEX.ConditionOperator.Equal, tmpCharge, -1, 1)
        End If

        frmAPRecChgsDetail.Dispose()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub grdEX1_FormattingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles grdEX1.FormattingRow

        ' Only the displayed text of record rows changes; the stored code is untouched. For
        ' example, a stored "3" shows as "Monthly". Values other than 0 to 4 are shown unchanged.
        If e.Row.RowType = RowType.Record Then

            Select Case e.Row.Cells.Item("RecFreq").Text

                Case "0" : e.Row.Cells.Item("RecFreq").Text = "Annually"
                Case "1" : e.Row.Cells.Item("RecFreq").Text = "Semi-Annually"
                Case "2" : e.Row.Cells.Item("RecFreq").Text = "Quarterly"
                Case "3" : e.Row.Cells.Item("RecFreq").Text = "Monthly"
                Case "4" : e.Row.Cells.Item("RecFreq").Text = "Weekly"

            End Select

        End If


    End Sub

    Private Sub FillVendorsValueList()

        ' The value list maps each VenNo to its VenName, so the RecVend column shows names. It is
        ' built from APVEN's DefaultView, which depends on the fill done at load.
        Dim GridColumn = Me.grdEX1.RootTable.Columns("RecVend")
        GridColumn.HasValueList = True
        Dim myValueList = GridColumn.ValueList
        myValueList.PopulateValueList(frmMain.CometDataSet.APVEN.DefaultView, "VenNo", "VenName")

    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Me.Cursor = Cursors.WaitCursor

        If Me.grdEX1.RowCount = 0 Then
            MsgBox("There are no Recurring Charge records currently set up.", MsgBoxStyle.OkOnly, "Print")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' The report name and viewer caption are set first, because SetDefaultOutputOption and
        ' ShowAPReport run after them.
        frmMain.g_ReportName = "APRecLst.rpt"
        frmGNReportView.Text = "Recurring Charges Listing"

        Call SetDefaultOutputOption()
        Call ShowAPReport("frmAPRecChgs", False)

        Me.Cursor = Cursors.Default

    End Sub

End Class
