' Edits the draw schedule detail rows for one project and job, using the project and job IDs held
' on frmJCDrwSch. Load fills the shared JCDrwDetail table, binds the grid, filters it to that
' project and job, and reads the current draw number from the draw header so that only that draw's
' column can be selected. The two draw buttons switch the grid between draws 1–6 and draws 7–12.
' Delete saves at once. Other edits are written to the database when the form closes, after a
' check that the percentages add up to 100.
Imports Janus.Windows.GridEX
Public Class frmJCDrwSchEdit

    ''' <summary>
    ''' Set from the project and job chosen on frmJCDrwSch just before the Add and Change Lender dialogs are shown.
    ''' </summary>
    Public tmpProject As Byte
    Public tmpJob As Long
    ''' <summary>
    ''' Header row for the chosen project and job. It stays Nothing when no header exists.
    ''' </summary>
    Dim DrawHeaderRow As CometDatabaseDataSet.JCDrwHeaderRow
    ''' <summary>
    ''' Drives SetupGridColumns. It stays 0 when no header row is found, so no draw column becomes
    ''' selectable.
    ''' </summary>
    Dim tmpDrawNumber As Integer

    Private Sub frmJCDrwSchDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim DesignationRow As CometDatabaseDataSet.JCDESRow

        'Set the hourglass
        Cursor = Cursors.WaitCursor

        WindowState = FormWindowState.Normal

        'Load Draw Schedule records
        modGNTableAdapters.daJCDrwDetailAdapter.Fill(frmMain.CometDataSet.JCDrwDetail)

        ' Binds to the shared dataset table, which holds details for every job. The filter below
        ' narrows what the grid shows to the chosen project and job.
        Me.grdEX1.SetDataBinding(frmMain.CometDataSet, "JCDrwDetail")

        'Set the grid filter to the project and job numbers selected on the calling window
        Dim perFilterProj As New Janus.Windows.GridEX.GridEXFilterCondition(grdEX1.RootTable.Columns("DtlPrjNo"), Janus.Windows.GridEX.ConditionOperator.Equal, frmJCDrwSch.TempProjectID)
        Dim perFilterJob As New Janus.Windows.GridEX.GridEXFilterCondition(grdEX1.RootTable.Columns("DtlJobNo"), Janus.Windows.GridEX.ConditionOperator.Equal, frmJCDrwSch.TempJobID)

        Dim perSelFilter As New Janus.Windows.GridEX.GridEXFilterCondition()
        perSelFilter.AddCondition(perFilterProj)
        perSelFilter.AddCondition(Janus.Windows.GridEX.LogicalOperator.And, perFilterJob)
        Me.grdEX1.RootTable.FilterCondition = perSelFilter

        ' Get the Draw header row
        DrawHeaderRow = frmMain.CometDataSet.JCDrwHeader.FindByHdrProjNoHdrJobNo(frmJCDrwSch.TempProjectID, CInt(frmJCDrwSch.TempJobID))

        If Not DrawHeaderRow Is Nothing Then
            ' The header's draw number is kept as an Integer for the column mapping and also shown
            ' as text.
            tmpDrawNumber = CInt(GetDBValue(DrawHeaderRow, "HdrDrawNo"))
            txtDrawNo.Text = GetDBValue(DrawHeaderRow, "HdrDrawNo")
        End If

        ' Must run after tmpDrawNumber is read from the header, or draw 0 is assumed.
        SetupGridColumns()
        ' These button states match what btnDrws1_Click leaves, so the form opens as though draws
        ' 1–6 were showing; column visibility itself is not set here.
        btnDrws2.Enabled = True
        btnDrws1.Enabled = False

        'Get Job Name for the screen
        DesignationRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(frmJCDrwSch.TempProjectID, CInt(frmJCDrwSch.TempJobID))

        If Not DesignationRow Is Nothing Then
            txtJobName.Text = DesignationRow.DesName
        Else
            txtJobName.Text = "Job record not found."
        End If

        ' Moves to the first row only when the filtered grid has rows.
        If Me.grdEX1.RowCount <> 0 Then
            Me.grdEX1.Row = 0
        End If

        Me.grdEX1.Focus()
        Me.grdEX1.Select()

        'Re-set to the default cursor
        Cursor = Cursors.Default
    End Sub

    Private Sub frmJCDrwSchEdit_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim chgData As DataTable

        ' Sums DtlPercent over the grid's rows, and CInt rounds the result before the compare. For
        ' example, a total of 99.6 rounds to 100 and passes with no prompt, while 99.4 becomes 99
        ' and prompts.
        If CInt(Me.grdEX1.GetTotal(Me.grdEX1.Tables(0).Columns("DtlPercent"), Janus.Windows.GridEX.AggregateFunction.Sum)) <> 100 Then
            If MessageBox.Show("Total Percentage does not equal 100%.  Continue?", "Draw Percentage", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                'reset the default cursor
                Me.Cursor = Cursors.Default

                ' Keeps the form open. The save below still runs in this case.
                e.Cancel = True
            End If
        End If

        ' Test for changes to the row
        chgData = frmMain.CometDataSet.JCDrwDetail.GetChanges

        ' If changes exist, attempt to save to the database
        If Not chgData Is Nothing Then
            ' GetChanges returns Nothing when there are no pending changes, so both checks are
            ' needed before saving.
            If chgData.Rows.Count > 0 Then
                Try
                    ' Sends every pending insert, update and delete in JCDrwDetail, including rows
                    ' outside the current filter.
                    modGNTableAdapters.daJCDrwDetailAdapter.Update(frmMain.CometDataSet.JCDrwDetail)
                Catch ex As Exception
                    ' A failed save is only reported. The close goes ahead and the changes stay
                    ' pending in the shared dataset.
                    MessageBox.Show("Database update failed with error: " & ex.Message, "Draw Detail", MessageBoxButtons.OK)
                End Try
            End If
        End If
    End Sub

    Private Sub frmJCDrwSchEdit_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Treats root-table columns 6 through 17 as draws 1 through 12, with draw n at index n+5. With
    ''' draw 3, only column 8 is selectable. Because this relies on column positions, reordering the
    ''' grid's columns changes which draw is editable.
    ''' </summary>
    Private Sub SetupGridColumns()
        Dim i As Integer

        For i = 6 To 17
            If i = tmpDrawNumber + 5 Then
                Me.grdEX1.RootTable.Columns(i).Selectable = True
            Else
                Me.grdEX1.RootTable.Columns(i).Selectable = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' Shows draws 1–6 and hides draws 7–12. It then disables its own button so that only the other
    ''' half can be requested.
    ''' </summary>
    Private Sub btnDrws1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDrws1.Click
        'Set the hourglass
        Me.Cursor = Cursors.WaitCursor

        grdEX1.RootTable.Columns("DtlDraw01").Visible = True
        grdEX1.RootTable.Columns("DtlDraw02").Visible = True
        grdEX1.RootTable.Columns("DtlDraw03").Visible = True
        grdEX1.RootTable.Columns("DtlDraw04").Visible = True
        grdEX1.RootTable.Columns("DtlDraw05").Visible = True
        grdEX1.RootTable.Columns("DtlDraw06").Visible = True

        grdEX1.RootTable.Columns("DtlDraw07").Visible = False
        grdEX1.RootTable.Columns("DtlDraw08").Visible = False
        grdEX1.RootTable.Columns("DtlDraw09").Visible = False
        grdEX1.RootTable.Columns("DtlDraw10").Visible = False
        grdEX1.RootTable.Columns("DtlDraw11").Visible = False
        grdEX1.RootTable.Columns("DtlDraw12").Visible = False

        btnDrws1.Enabled = False
        btnDrws2.Enabled = True

        grdEX1.Focus()

        'Set the cursor back to default
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Mirror of btnDrws1_Click: shows draws 7–12, hides draws 1–6 and swaps which button is
    ''' enabled.
    ''' </summary>
    Private Sub btnDrws2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDrws2.Click
        'Set the hourglass
        Me.Cursor = Cursors.WaitCursor

        grdEX1.RootTable.Columns("DtlDraw01").Visible = False
        grdEX1.RootTable.Columns("DtlDraw02").Visible = False
        grdEX1.RootTable.Columns("DtlDraw03").Visible = False
        grdEX1.RootTable.Columns("DtlDraw04").Visible = False
        grdEX1.RootTable.Columns("DtlDraw05").Visible = False
        grdEX1.RootTable.Columns("DtlDraw06").Visible = False

        grdEX1.RootTable.Columns("DtlDraw07").Visible = True
        grdEX1.RootTable.Columns("DtlDraw08").Visible = True
        grdEX1.RootTable.Columns("DtlDraw09").Visible = True
        grdEX1.RootTable.Columns("DtlDraw10").Visible = True
        grdEX1.RootTable.Columns("DtlDraw11").Visible = True
        grdEX1.RootTable.Columns("DtlDraw12").Visible = True

        btnDrws1.Enabled = True
        btnDrws2.Enabled = False

        grdEX1.Focus()

        'Set the cursor back to default
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing this way still passes through FormClosing, so the percentage check and the save
        ' both apply.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim msg As String
        Dim row As GridEXRow
        Dim checkedRows As GridEXRow()

        'Set the hourglass
        Me.Cursor = Cursors.WaitCursor

        ' Only rows whose check boxes are ticked are deleted, not the current row.
        checkedRows = grdEX1.GetCheckedRows

        If checkedRows.Length = 0 Then
            MessageBox.Show("No records selected.", "Delete Draw Schedule Detail", MessageBoxButtons.OK)
            GoTo CleanUpAndExit
        End If

        msg = String.Format("You are about to delete {0} draw schedule detail record(s)." & vbCrLf & "Are you sure you want to continue?", checkedRows.Length)
        If MessageBox.Show(msg, "Delete Draw Schedule Detail", MessageBoxButtons.YesNo) <> Windows.Forms.DialogResult.Yes Then
            GoTo CleanUpAndExit
        End If

        For Each row In checkedRows
            ' Marks each bound row as deleted in the dataset. Nothing leaves the database until
            ' the Update below.
            DirectCast(row.DataRow, DataRowView).Delete()
        Next

        Try
            ' Update also sends any other pending edits in the table along with the deletes. If it
            ' fails, the rows stay marked as deleted in memory.
            modGNTableAdapters.daJCDrwDetailAdapter.Update(frmMain.CometDataSet.JCDrwDetail)
        Catch ex As Exception
            MsgBox("Database update failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Delete Draw Schedule Detail")
        End Try

' Both early exits jump here so the cursor is always restored.
CleanUpAndExit:
        'Set the cursor back to default
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        'Set the hourglass
        Me.Cursor = Cursors.WaitCursor

        ' Get current Project and Job numbers
        tmpProject = CByte(frmJCDrwSch.TempProjectID)
        ' Both values come from the project and job chosen on frmJCDrwSch.
        tmpJob = CLng(frmJCDrwSch.TempJobID)

        ' Uses the dialog's default instance. Disposing it afterwards makes the next ShowDialog
        ' build a fresh form.
        If frmJCDrwSchEditAdd.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Reloads the grid so that a row added by the dialog appears.
            grdEX1.Refetch()
            ' Moves to the first row whose phase begins with the text typed on the add dialog.
            ' This read must happen before that dialog is disposed below.
            Dim foundRow As Boolean = grdEX1.Find(grdEX1.RootTable.Columns("DtlPhase"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, frmJCDrwSchEditAdd.txtPhase.Text, -1, 1)
            Me.BringToFront()
        End If

        frmJCDrwSchEditAdd.Dispose()

        'reset the default cursor
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The current row is saved before the dialog opens so its position can be restored afterwards.
    ''' </summary>
    Private Sub btnChgLender_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChgLender.Click
        Dim Row As GridEXRow

        'Set the hourglass
        Me.Cursor = Cursors.WaitCursor

        ' Save current row
        Row = grdEX1.CurrentRow

        ' Get current Project and Job numbers
        tmpProject = CByte(frmJCDrwSch.TempProjectID)
        tmpJob = CLng(frmJCDrwSch.TempJobID)

        ' On OK the grid returns to the saved row position. On any other result the form is only
        ' brought to the front.
        If frmJCDrwSchEditLndr.ShowDialog = Windows.Forms.DialogResult.OK Then
            If Not Row Is Nothing Then
                grdEX1.Row = Row.Position
            End If
        Else
            Me.BringToFront()
        End If

        ' Disposes the default instance so the next click shows a new dialog.
        frmJCDrwSchEditLndr.Dispose()

        'Set the cursor back to default
        Me.Cursor = Cursors.Default
    End Sub

End Class
