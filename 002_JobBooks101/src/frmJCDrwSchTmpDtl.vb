Imports Janus.Windows.GridEX
Public Class frmJCDrwSchTmpDtl

    Public tmpDrawSchID As String
    Public tmpDrawPhaseID As Long

    Private Sub frmDrwSchTemplate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Cursor = Cursors.WaitCursor

        'make sure form is in Normal mode
        Me.WindowState = FormWindowState.Normal

        'fill the template detail table
        daJCDrwTemplateAdapter.Fill(frmMain.CometDataSet.JCDrwTemplate)

        'set the grid to the template table
        grdEX1.SetDataBinding(frmMain.CometDataSet, "JCDrwTemplate")

        'filter based on the draw template id
        Dim col As GridEXColumn
        col = grdEX1.RootTable.Columns("DrwID")
        ' The filter is set at load from the current template text. Later changes to
        ' txtTemplate re-filter the grid when a phase is added.
        Dim gf As New GridEXFilterCondition(col, ConditionOperator.Equal, txtTemplate.Text)
        grdEX1.RootTable.FilterCondition = gf

        'if no records in detail table, disable btn's
        If grdEX1.RowCount = 0 Then
            'nothing yet set up, disable btnEdit
            btnEdit.Enabled = False
            ' The button state is set at load and refreshed after adds, but not after deletes.
            btnDelete.Enabled = False
        Else
            btnEdit.Enabled = True
            btnDelete.Enabled = True
        End If

        'set focus on the template name textbox
        txtTemplate.Select()

        Me.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' The mode is applied before MyBase.ShowDialog, so txtTemplate is already set when Load runs
    ''' and builds the DrwID filter from it. Any mode other than "Add" or "Edit" leaves the template
    ''' text as it was.
    ''' </summary>
    Public Overloads Function ShowDialog(ByRef FormMode As String) As System.Windows.Forms.DialogResult

        If FormMode = "Add" Then
            'set up form for adding a new record
            ProcessAddLoad()
        ElseIf FormMode = "Edit" Then
            Call ProcessEditLoad()
        End If

        'show the form
        Return MyBase.ShowDialog()

    End Function
    Private Sub ProcessAddLoad()

        'clear error provider
        Me.ErrorProvider1.Clear()

        ' set form appearance
        Me.Text = "Add Draw Schedule Template"

        'set template id textbox
        txtTemplate.Text = String.Empty
        txtTemplate.ReadOnly = False
        txtTemplate.BackColor = Color.White
        txtTemplate.Focus()
        txtTemplate.Select()
        ' The grid stays disabled in Add mode until the template text changes. Any change, even
        ' clearing the text, enables it.
        grdEX1.Enabled = False

    End Sub
    Private Sub ProcessEditLoad()

        Me.Text = "Edit Draw Schedule Template"
        txtTemplate.Text = frmJCDrwSchTmp.tmpDrawID
        txtTemplate.ReadOnly = True
        txtTemplate.BackColor = Color.LightGray

        'set position on grid
        grdEX1.Row = 0
        grdEX1.CurrentColumn = grdEX1.RootTable.Columns("DrwPhase")
        grdEX1.SelectCurrentCellText()

    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Me.Cursor = Cursors.WaitCursor
        ' Delete works on checked rows, not on the highlighted row.
        Dim row() As GridEXRow = grdEX1.GetCheckedRows()

        If row.Length = 0 Then
            MessageBox.Show("No records selected.", "Delete Draw Phase", MessageBoxButtons.OK)
        Else

            Dim deleteMsg As String = [String].Format("You are about to delete {0} draw phase records(s).{1}Are you sure you want to continue?", row.Length, ControlChars.CrLf)

            If MessageBox.Show(deleteMsg, "Delete Draw Phase", MessageBoxButtons.YesNo) = DialogResult.Yes Then

                Dim checkRow As GridEXRow
                For Each checkRow In row
                    ' This only marks the rows as deleted. Nothing reaches the database until the
                    ' Update below.
                    DirectCast(checkRow.DataRow, System.Data.DataRowView).Delete()
                Next

                'write to database
                Try
                    ' Update writes every pending change in the table, not just these deletes. If
                    ' it fails, the rows stay marked deleted and are retried on the next Update.
                    daJCDrwTemplateAdapter.Update(frmMain.CometDataSet.JCDrwTemplate)
                Catch ex As Exception
                    MsgBox("Database update failed with error: " & ex.Message, , "Delete Draw Phase")
                End Try

            End If

        End If

        Me.Cursor = Cursors.Default

    End Sub
    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged

        Dim keyword As String = txtSearch.Text
        Dim bFound As Boolean

        ' startup does not default search grid to sorted column
        ' in order for search to work, need to determine current sort column
        Dim searchField As String = ""
        Dim gridSortKeys As Janus.Windows.GridEX.GridEXSortKey
        ' Only the first sort key decides the search column. With no sort key, no case matches,
        ' bFound stays False, and the grid returns to row 0.
        For Each gridSortKeys In grdEX1.RootTable.SortKeys
            searchField = gridSortKeys.Column.Key
            ' exit after get first sort column
            Exit For
        Next

        Select Case searchField

            Case Is = "DrwPhaseID"

                bFound = grdEX1.Find(grdEX1.RootTable.Columns("DrwPhaseID"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)

            Case Is = "DrwPhase"

                bFound = grdEX1.Find(grdEX1.RootTable.Columns("DrwPhase"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)

            Case Is = "DrwPercent"

                ' BeginsWith compares text here, so typing "1" matches 10 and 15.
                bFound = grdEX1.Find(grdEX1.RootTable.Columns("DrwPercent"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)

        End Select

        If Not bFound AndAlso grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If

    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Me.Cursor = Cursors.WaitCursor

        'if percentage does not total 100%, warn user
        If CInt(grdEX1.GetTotal(grdEX1.Tables(0).Columns("DrwPercent"), AggregateFunction.Sum)) <> 100 Then

            ' Answering No keeps the dialog open and saves nothing.
            If MessageBox.Show("Total Percentage does not equal 100%.  Continue?", "Draw Percentage", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

        End If

        ' save changes, if updates exist
        Dim updateDt As DataTable = frmMain.CometDataSet.JCDrwTemplate.GetChanges()
        ' GetChanges returns Nothing when the table has no pending changes, so both checks are
        ' needed before Update.
        If Not updateDt Is Nothing AndAlso updateDt.Rows.Count > 0 Then
            ' Update the database
            Try
                daJCDrwTemplateAdapter.Update(frmMain.CometDataSet.JCDrwTemplate)
            Catch ex As Exception
                ' On failure the form stays open, and the unsaved changes stay pending
                ' in the shared dataset.
                MessageBox.Show("Database update failed.", "Draw Phases", MessageBoxButtons.OK)
                Me.Cursor = Cursors.Default
                Exit Sub
            End Try
        End If

        'now close form
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

        Me.Cursor = Cursors.Default

    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub
    Private Sub lblTemplate_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTemplate.DoubleClick

        txtTemplate.SelectAll()

    End Sub
    Private Sub lblTemplate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTemplate.GotFocus

        txtTemplate.SelectAll()

    End Sub
    Private Sub txtTemplate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTemplate.TextChanged

        grdEX1.Enabled = True

    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Me.Cursor = Cursors.WaitCursor

        'check that template name is not null
        If IsBlank(txtTemplate.Text) Then
            ErrorProvider1.SetError(txtTemplate, "Template Name is required.")
            Me.Cursor = Cursors.Default
            Exit Sub
        Else
            ErrorProvider1.Clear()
        End If

        'pass the template id
        tmpDrawSchID = txtTemplate.Text
        grdEX1.RootTable.FilterCondition = New GridEXFilterCondition(grdEX1.RootTable.Columns("DrwID"), ConditionOperator.Equal, txtTemplate.Text)

        If frmJCDrwSchTmpDtlDtl.ShowDialog("Add") = Windows.Forms.DialogResult.OK Then
            ' Refresh the grid
            grdEX1.Refresh()
            ' Make the new row the current row
            Dim bFound As Boolean
            ' txtPhaseID is read before the child dialog is disposed below.
            bFound = grdEX1.Find(grdEX1.RootTable.Columns("DrwPhaseID"), ConditionOperator.Equal, frmJCDrwSchTmpDtlDtl.txtPhaseID.Value, -1, 1)
            btnEdit.Enabled = grdEX1.RowCount > 0
            btnDelete.Enabled = grdEX1.RowCount > 0
        End If
        ' Disposing the default instance means the next access creates a fresh form, so no values
        ' carry over between opens.
        frmJCDrwSchTmpDtlDtl.Dispose()

        Me.Cursor = Cursors.Default
    End Sub
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click

        Me.Cursor = Cursors.WaitCursor

        'make sure there is a record to edit
        If grdEX1.RowCount = 0 Then
            MsgBox("There are currently no detail records set up.", , "Edit")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        'make sure no errors in the error provider
        ErrorProvider1.Clear()

        'pass the template id and current record phase id
        tmpDrawSchID = txtTemplate.Text
        tmpDrawPhaseID = CLng(grdEX1.CurrentRow.Cells("DrwPhaseID").Value)

        If frmJCDrwSchTmpDtlDtl.ShowDialog("Edit") = Windows.Forms.DialogResult.OK Then
            ' Refresh the grid
            grdEX1.Refresh()
            ' Make the new row the current row
            Dim bFound As Boolean
            bFound = grdEX1.Find(grdEX1.RootTable.Columns("DrwPhaseID"), ConditionOperator.Equal, frmJCDrwSchTmpDtlDtl.txtPhaseID.Value, -1, 1)
        End If
        frmJCDrwSchTmpDtlDtl.Dispose()

        Me.Cursor = Cursors.Default
    End Sub
    Private Sub grdEX1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick

        Me.Cursor = Cursors.WaitCursor

        'make sure there is a record to edit
        If grdEX1.RowCount = 0 Then
            MsgBox("There are currently no detail records set up.", , "Edit")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        'pass the template id and current record phase id
        tmpDrawSchID = txtTemplate.Text
        ' This mirrors btnEdit_Click, except the error provider is not cleared.
        tmpDrawPhaseID = CLng(grdEX1.CurrentRow.Cells("DrwPhaseID").Value)


        If frmJCDrwSchTmpDtlDtl.ShowDialog("Edit") = Windows.Forms.DialogResult.OK Then
            ' Refresh the grid
            grdEX1.Refresh()
            ' Make the new row the current row
            Dim bFound As Boolean
            bFound = grdEX1.Find(grdEX1.RootTable.Columns("DrwPhaseID"), ConditionOperator.Equal, frmJCDrwSchTmpDtlDtl.txtPhaseID.Value, -1, 1)
        End If
        frmJCDrwSchTmpDtlDtl.Dispose()

        Me.Cursor = Cursors.Default


    End Sub
End Class
