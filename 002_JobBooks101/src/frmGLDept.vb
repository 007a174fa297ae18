' Lists general ledger departments from the shared dataset on frmMain in a grid and lets the user
' add, edit, copy, delete and print them. Add, edit and copy open modal detail dialogs and then
' reload the grid or move it back to the affected department. Delete removes the checked grid
' rows, writes the removals through daGLDeptAdapter, and then deletes SHACT records whose account
' starts with each removed department number. TempDeptNo and TempDeptName hold the current row's
' values and are public while those dialogs are open.
Imports Janus.Windows.GridEX.EditControls.MultiColumnCombo
Imports System.Data.OleDb

Public Class frmGLDept
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Set from the current grid row before edit, copy and delete; in delete it is also zero-padded
    ''' to three digits.
    ''' </summary>
    Public TempDeptNo As String
    Public TempDeptName As String


    Private Sub frmGLDept_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.WindowState = FormWindowState.Maximized

        'This is to update the grid
        daGLDeptAdapter.Fill(frmMain.CometDataSet.GLDept)
        ' Binding comes after Fill so the grid starts with the loaded departments; SHACT is filled
        ' too because delete checks its row count.
        Me.grdEX1.SetDataBinding(frmMain.CometDataSet, "GLDept")


        daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)

        ' Selecting row 0 is skipped on an empty grid, which has no row to select.
        If grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If

        grdEX1.Focus()
        grdEX1.Select()
        Me.Cursor = Cursors.Default


    End Sub


    Private Sub frmGLDept_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize

        ' The grid sits just below the search box and fills the rest of the form, with fixed
        ' margins for the buttons and border.
        grdEX1.Top = Me.txtSearch.Bottom + 13
        grdEX1.Height = Me.Height - 135
        grdEX1.Width = Me.Width - 35
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Returns Cancel to whoever opened this form with ShowDialog.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Me.Cursor = Cursors.WaitCursor

        If (frmGLDeptDetail.ShowDialog("Add") = DialogResult.OK) Then
            grdEX1.Refresh()
            ' The new department is located by the number still in the dialog's text box, so the
            ' lookup has to come before Dispose.
            Dim blnSearch As Boolean = grdEX1.Find(grdEX1.RootTable.Columns("DeptNo"), Janus.Windows.GridEX.ConditionOperator.Equal, frmGLDeptDetail.txtNumber.Text, -1, 1)

            frmGLDeptDetail.Dispose()

        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click


        Me.Cursor = Cursors.WaitCursor

        If Me.grdEX1.RowCount = 0 Then
            MsgBox("There are no Departments currently set up.", Nothing, "Edit Department")
            Me.Cursor = Cursors.Default
            Return
        End If

        ' Captured before the dialog opens so the same department can be found again afterward,
        ' even if the grid reorders.
        TempDeptNo = grdEX1.GetValue("DeptNo").ToString


        If (frmGLDeptDetail.ShowDialog("Edit") = DialogResult.OK) Then
            Dim blnSearch As Boolean = grdEX1.Find(grdEX1.RootTable.Columns("DeptNo"), Janus.Windows.GridEX.ConditionOperator.Equal, TempDeptNo, -1, 1)
            frmGLDeptDetail.Dispose()

        End If

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click


        Dim CheckCount As Integer

        Me.Cursor = Cursors.WaitCursor
        Dim transObject As Janus.Windows.GridEX.GridEXRow()


        'Get the number of check marked records
        transObject = grdEX1.GetCheckedRows()

        ' Only checked rows are deleted, not the highlighted row.
        CheckCount = transObject.Length

        'no check marked records found.
        If CheckCount = 0 Then
            MessageBox.Show("No records selected.", "Delete Department", MessageBoxButtons.OK)

        Else
            'need to confirm this as users have grumbled about accidental
            Dim strDelete As String = String.Format("You are about to delete {0} department record(s)." & vbCrLf & "Are you sure you want to continue?", CheckCount)

            If MessageBox.Show(strDelete, "Delete Department", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then


                ' The current row's number and name are captured here; the account cleanup below
                ' keys on the number of each checked row.
                TempDeptNo = grdEX1.GetValue("DeptNo").ToString
                ' The captured name is not used later in this handler.
                TempDeptName = grdEX1.GetValue("DeptName").ToString
                Dim DeptNos As New System.Collections.Generic.List(Of String)

                Dim GrdRow As Janus.Windows.GridEX.GridEXRow
                For Each GrdRow In transObject

                    'the user wants to delete
                    'now to delete the Department from the data table
                    Dim RowDeptNo As String = CType(GrdRow.DataRow, DataRowView)("DeptNo").ToString
                    ' Numbers shorter than three characters are padded so the account prefix
                    ' matches, e.g. "7" becomes "007" and "42" becomes "042"; the value must be
                    ' numeric for CInt.
                    If Len(Trim(RowDeptNo)) < 3 Then
                        RowDeptNo = Microsoft.VisualBasic.Strings.Format(CInt(RowDeptNo), "000")
                    End If
                    DeptNos.Add(RowDeptNo)
                    ' This only marks the bound row deleted; the database is changed by the Update
                    ' below.
                    CType(GrdRow.DataRow, DataRowView).Delete()

                Next

                ' A failed update is reported, the rows not deleted come back, and the delete stops
                ' before the account cleanup.
                Try
                    'update the data table and see what happens
                    daGLDeptAdapter.Update(frmMain.CometDataSet.GLDept)
                Catch ex As Exception
                    MsgBox("Database update failed with error: " & ex.Message, Nothing, "Delete Departments")
                    ' RejectChanges restores every pending change in GLDept, bringing back all
                    ' rows marked in the loop.
                    frmMain.CometDataSet.GLDept.RejectChanges()
                    Me.Cursor = Cursors.Default
                    Return
                End Try


                If Len(Trim(TempDeptNo)) < 3 Then
                    TempDeptNo = Microsoft.VisualBasic.Strings.Format(CInt(TempDeptNo), "000")
                End If

                ' The cleanup runs only when the in-memory SHACT table, filled at load, has rows;
                ' otherwise no success message is shown.
                If frmMain.CometDataSet.SHACT.Count > 0 Then


                    Dim DeptString As String = TempDeptNo
                    Dim strSQL As String = String.Empty
                    Dim scnSQL As New OleDbConnection(frmMain.g_CompanyConnection)

                    Dim DeleteChildrenStmt As String = "DELETE * FROM(SHACT) WHERE (((SHACT.ActAcct) Like '" & TempDeptNo & "*'));"

                    ' The positional ? parameter receives a prefix pattern, so every account that
                    ' starts with the department number is removed.
                    strSQL = "DELETE * FROM SHACT Where (((ActAcct) Like ?))"

                    Try

                        scnSQL.Open()
                        Using scmSQL As New OleDbCommand(strSQL, scnSQL)
                            ' One command is reused for all departments; the initial value is
                            ' replaced on each pass. For department "007" the value is "007%",
                            ' which removes accounts such as 007100.
                            scmSQL.Parameters.AddWithValue("@ActAcct", TempDeptNo & "%")
                            For Each RowDeptNo As String In DeptNos
                                scmSQL.Parameters(0).Value = RowDeptNo & "%"
                                ' Each checked department gets its own delete, and all of them
                                ' share one open connection.
                                Dim Value As Integer = scmSQL.ExecuteNonQuery()
                            Next
                        End Using
                        MessageBox.Show("Department(s) deleted successfully.", "Delete Department", MessageBoxButtons.OK)
                    Catch ex As Exception
                        ' The department rows are already gone from the database at this point;
                        ' only the account cleanup failed.
                        MessageBox.Show("Delete Department function failed", "Delete Department", MessageBoxButtons.OK)
                        Me.Cursor = Cursors.Default
                        Return
                    Finally
                        ' The Finally block closes and disposes the connection on success and on
                        ' failure.
                        scnSQL.Close()
                        scnSQL.Dispose()
                    End Try
                End If


            Else
                ' Answering No leaves the checked rows unchanged.
                Me.Cursor = Cursors.Default
                Return

            End If

        End If
        Me.Cursor = Cursors.Default
    End Sub


    Private Sub grdEX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick
        Me.Cursor = Cursors.WaitCursor

        If Me.grdEX1.RowCount = 0 Then
            Me.Cursor = Cursors.Default
            Return
        End If

        TempDeptNo = grdEX1.GetValue("DeptNo").ToString


        ' Double-clicking a row works like Edit but shows no message when the grid is empty.
        If (frmGLDeptDetail.ShowDialog("Edit") = DialogResult.OK) Then
            Dim blnSearch As Boolean = grdEX1.Find(grdEX1.RootTable.Columns("DeptNo"), Janus.Windows.GridEX.ConditionOperator.Equal, TempDeptNo, -1, 1)

            frmGLDeptDetail.Dispose()

        End If

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        'Sets the column

        Dim strColumnName As String = ""
        ' Only the first sort key decides which column is searched, and the loop exits at once.
        For Each column As Janus.Windows.GridEX.GridEXSortKey In grdEX1.RootTable.SortKeys
            strColumnName = column.Column.Key
            Exit For
        Next

        Dim blnSearch As Boolean
        ' With no sort key, or a sort on another column, no search runs. blnSearch stays False, so
        ' the grid moves to the first row.
        Select Case strColumnName
            Case "DeptNo"
                blnSearch = grdEX1.Find(grdEX1.RootTable.Columns("DeptNo"), Janus.Windows.GridEX.ConditionOperator.Equal, txtSearch.Text, -1, 1)
            Case "DeptName"
                blnSearch = grdEX1.Find(grdEX1.RootTable.Columns("DeptName"), Janus.Windows.GridEX.ConditionOperator.Equal, txtSearch.Text, -1, 1)

        End Select
        ' An unmatched search term moves the grid to the first row instead of leaving the old
        ' position.
        If blnSearch = False AndAlso grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If

    End Sub

    Private Sub btnCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        Me.Cursor = Cursors.WaitCursor

        If Me.grdEX1.RowCount = 0 Then
            MsgBox("There are no Departments currently set up.", Nothing, "Copy Department")
            Me.Cursor = Cursors.Default
            Return
        End If

        TempDeptNo = grdEX1.GetValue("DeptNo").ToString
        TempDeptName = grdEX1.GetValue("DeptName").ToString


        frmGLCopyDepart.ShowDialog()
        frmGLCopyDepart.Dispose()


        ' Reloading and rebinding after the copy dialog shows any rows written while it was open.
        daGLDeptAdapter.Fill(frmMain.CometDataSet.GLDept)
        grdEX1.SetDataBinding(frmMain.CometDataSet, "GLDept")


        Me.Cursor = Cursors.Default


    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Me.Cursor = Cursors.WaitCursor

        If Me.grdEX1.RowCount = 0 Then
            MsgBox("There are no Departments currently set up.", Nothing, "Print")
            Me.Cursor = Cursors.Default
            Return
        End If

        ' The report name and caption are set before ShowGLReport so the viewer uses them.
        frmMain.g_ReportName = "GLDeptList.rpt"
        frmGNReportView.Text = "G/L Department List"
        SetDefaultOutputOption()
        ShowGLReport("frmGLDept", False)
        Me.Cursor = Cursors.Default

    End Sub
End Class
