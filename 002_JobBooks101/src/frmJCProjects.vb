''' <summary>
''' Lists job-cost project records in a grid bound to the JCPRJ table of frmMain's shared dataset,
''' and lets the user search, add, edit, delete and print them. Load fills the table through
''' daJCPRJAdapter and binds the grid to it. Add and edit open frmJCProjectsDetail as a dialog; for
''' edits, TempPrjNo is set to the current project number first, and after an OK result the grid is
''' moved back to that project. Deletes go back to the database through the same adapter, and only
''' when no checked project is still used by jobs.
''' </summary>
Public Class frmJCProjects
    Dim SortColumn As String = String.Empty
    Dim Row As Janus.Windows.GridEX.GridEXRow
    Dim GridPosition As Integer
    ''' <summary>
    ''' Project number of the row being edited; it is set just before the Edit dialog opens and is
    ''' searched for again after the dialog closes.
    ''' </summary>
    Public TempPrjNo As String

    Private Sub frmJCProjects_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor

        Me.WindowState = FormWindowState.Maximized

        'Get the projects.
        daJCPRJAdapter.Fill(frmMain.CometDataSet.JCPRJ)
        ' Binding to the shared dataset means the grid shows whatever the JCPRJ table holds,
        ' including changes made through other forms.
        Me.grdEX1.SetDataBinding(frmMain.CometDataSet, "JCPRJ")

        ' RowCount is used as a Boolean, so any nonzero count selects the first row and an empty
        ' table leaves the position unset.
        If Me.grdEX1.RowCount Then Me.grdEX1.Row = 0

        Me.grdEX1.Focus()
        Me.grdEX1.Select()

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub frmJCProjects_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub


    Private Sub frmJCProjects_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        'Resize the grid.
        Me.grdEX1.Top = Me.txtSearch.Bottom + 13
        Me.grdEX1.Height = Me.Height - 135
        Me.grdEX1.Width = Me.Width - 35
    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        'Find the column being sorted on.
        Dim SortColumn As String = ""
        Dim Found As Boolean
        ' Only the first sort key is used; with no sort keys SortColumn stays empty, no case
        ' matches, Found stays False and the grid goes to row 0.
        For Each sc As Janus.Windows.GridEX.GridEXSortKey In Me.grdEX1.RootTable.SortKeys
            SortColumn = sc.Column.Key
            Exit For
        Next
        Select Case SortColumn
            Case "PrjNo"
                ' BeginsWith matching means typing "10" moves to the first row whose project
                ' number starts with "10".
                Found = Me.grdEX1.Find(Me.grdEX1.RootTable.Columns("PrjNo"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, Me.txtSearch.Text, -1, 1)
            Case "PrjName"
                Found = Me.grdEX1.Find(Me.grdEX1.RootTable.Columns("PrjName"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, Me.txtSearch.Text, -1, 1)
            Case "PrjAbr"
                Found = Me.grdEX1.Find(Me.grdEX1.RootTable.Columns("PrjAbr"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, Me.txtSearch.Text, -1, 1)
        End Select

        If Not Found Then Me.grdEX1.Row = 0
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Me.Cursor = Cursors.WaitCursor
        Dim selectedRows() As Janus.Windows.GridEX.GridEXRow = Me.grdEX1.GetCheckedRows()

        'check to see if the selected project is currently contained in a job
        Dim c As Long   'number of times the project code is used in JCDES
        ' Every checked row is checked before anything is deleted, so one project that is in use
        ' cancels the whole batch.
        For Each gridRow As Janus.Windows.GridEX.GridEXRow In selectedRows
            ' CByte requires each project number to convert to a whole number from 0 to 255.
            c = daJCDESAdapter.ProjectCount(CByte(gridRow.Cells("PrjNo").Value))
            If c > 0 Then
                MsgBox(gridRow.Cells("PrjName").Value & " has jobs assigned to it.  It can't be deleted.", MsgBoxStyle.Information, "Delete Project")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
        Next

        ' With nothing checked, the loop above did nothing and only this message is shown.
        If selectedRows.Length = 0 Then
            MessageBox.Show("No records selected.", "Delete Project", MessageBoxButtons.OK)
        Else
            Dim Message As String = String.Format("You are about to delete {0} project records(s)." & vbCrLf & "Are you sure you want to continue?", selectedRows.Length)
            If MessageBox.Show(Message, "Delete Project", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

                For Each gridRow As Janus.Windows.GridEX.GridEXRow In selectedRows
                    Dim dr As DataRowView = gridRow.DataRow   'Get the current data row.
                    ' Delete only marks the row as deleted; nothing reaches the database until the
                    ' Update call below.
                    dr.Delete()                               'Delete the row.
                Next

                Try
                    'Update the changes to the database.
                    daJCPRJAdapter.Update(frmMain.CometDataSet.JCPRJ)
                Catch ex As Exception
                    ' RejectChanges undoes every pending change in JCPRJ, including these
                    ' deletions, so the rows show in the grid again.
                    frmMain.CometDataSet.JCPRJ.RejectChanges()
                    MsgBox("Database update failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Delete Project")
                End Try
            End If
        End If

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub grdEX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick
        Me.Cursor = Cursors.WaitCursor

        If Me.grdEX1.RowCount = 0 Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' GetValue reads the current row, which is the row that was double-clicked.
        Me.TempPrjNo = grdEX1.GetValue("PrjNo").ToString

        If frmJCProjectsDetail.ShowDialog("Edit") = Windows.Forms.DialogResult.OK Then
            ' The grid is searched by project number after the dialog so the edited project stays
            ' selected.
            Dim Found As Boolean = Me.grdEX1.Find(Me.grdEX1.RootTable.Columns("PrjNo"), Janus.Windows.GridEX.ConditionOperator.Equal, Me.TempPrjNo, -1, 1)
        End If

        ' Disposing the default form instance means the next ShowDialog call works on a fresh
        ' form.
        frmJCProjectsDetail.Dispose()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Me.Cursor = Cursors.WaitCursor

        If frmJCProjectsDetail.ShowDialog("Add") = Windows.Forms.DialogResult.OK Then
            Me.grdEX1.Refresh()
            ' The new project is located by the number typed in the detail form; this read has to
            ' happen before that form is disposed on the next line.
            Dim Found As Boolean = Me.grdEX1.Find(Me.grdEX1.RootTable.Columns("PrjNo"), Janus.Windows.GridEX.ConditionOperator.Equal, frmJCProjectsDetail.txtPrjNo.Text, -1, 1)
        End If

        frmJCProjectsDetail.Dispose()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Me.Cursor = Cursors.WaitCursor

        If Me.grdEX1.RowCount = 0 Then
            MsgBox("There are no Projects currently set up.", MsgBoxStyle.OkOnly, "Edit Project")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        Me.TempPrjNo = grdEX1.GetValue("PrjNo").ToString

        If frmJCProjectsDetail.ShowDialog("Edit") = Windows.Forms.DialogResult.OK Then
            Dim Found As Boolean = Me.grdEX1.Find(Me.grdEX1.RootTable.Columns("PrjNo"), Janus.Windows.GridEX.ConditionOperator.Equal, Me.TempPrjNo, -1, 1)
        End If

        frmJCProjectsDetail.Dispose()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor

        If Me.grdEX1.RowCount = 0 Then
            MsgBox("There are no Projects currently set up.", MsgBoxStyle.OkOnly, "Print")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' The report file name and its Reports folder under the startup path are stored on frmMain
        ' before the viewer is shown.
        frmMain.g_ReportName = "JCProjeLst.rpt"
        frmMain.g_ReportPath = Application.StartupPath & "\Reports\"

        frmGNReportView.Text = "Project List"
        SetDefaultOutputOption()
        ShowGLReport("frmJCProjects", False)

        Me.Cursor = Cursors.Default
    End Sub

End Class
