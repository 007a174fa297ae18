' Lists draw schedule templates in a Janus GridEX grid that is bound to the shared dataset's
' JCDrwTemplate table, which the FillByDistinct adapter query loads. The user can add, edit and
' delete templates from here. Add and Edit hide this form, open frmJCDrwSchTmpDtl modally with a
' mode string, dispose it, refill the table and show this form again. Delete runs one
' parameterized OleDb DELETE per checked row on the company connection, then refills the table.
' After load, add and delete, Edit and Delete are enabled only when the grid has rows.
Imports Janus.Windows.GridEX
Imports System.Data.OleDb


Public Class frmJCDrwSchTmp
    ''' <summary>
    ''' Holds the DrwID of the row being edited, set before the detail dialog opens and used
    ''' afterwards to find that row in the grid again.
    ''' </summary>
    Public tmpDrawID As String


    Private Sub frmJCDrwSchTmp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor

        Me.WindowState = FormWindowState.Maximized

        ' The shared table is filled before binding so the grid opens on the current distinct
        ' templates.
        modGNTableAdapters.daJCDrwTemplateAdapter.FillByDistinct(frmMain.CometDataSet.JCDrwTemplate)
        grdEX1.SetDataBinding(frmMain.CometDataSet, "JCDrwTemplate")

        If grdEX1.RowCount <> 0 Then
            ' Making the first row current gives Edit a row to read DrwID from.
            grdEX1.Row = 0
            btnEdit.Enabled = True
            btnDelete.Enabled = True
        Else
            btnEdit.Enabled = False
            btnDelete.Enabled = False
        End If
        grdEX1.Focus()
        grdEX1.Select()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub frmJCDrwSchTmp_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' The grid sits 13 pixels below the search box and fills the form with fixed margins; for
        ' example, a 900-pixel-high form gives a 765-pixel grid.
        grdEX1.Top = txtSearch.Bottom + 13
        grdEX1.Height = Me.Height - 135
        grdEX1.Width = Me.Width - 35
    End Sub


    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        ' Moves the current row to the first DrwID that begins with the typed text; the Boolean
        ' result only tells whether a match was found.
        Dim rowIndex As Boolean = grdEX1.Find(grdEX1.RootTable.Columns("DrwID"), ConditionOperator.BeginsWith, txtSearch.Text)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim rowIndex As Boolean
        Me.Cursor = Cursors.WaitCursor
        ' The list is hidden while the detail dialog is open and shown again below.
        Me.Hide()
        If frmJCDrwSchTmpDtl.ShowDialog("Add") = Windows.Forms.DialogResult.OK Then
            rowIndex = grdEX1.Find(grdEX1.RootTable.Columns("DrwID"), ConditionOperator.Equal, frmJCDrwSchTmpDtl.txtTemplate.Text)
        End If
        frmJCDrwSchTmpDtl.Dispose()

        ' Refilling after the dialog shows any rows the detail form saved or changed.
        modGNTableAdapters.daJCDrwTemplateAdapter.FillByDistinct(frmMain.CometDataSet.JCDrwTemplate)
        Me.WindowState = FormWindowState.Maximized
        ' The form is set back as an MDI child of frmMain before it is shown again.
        Me.MdiParent = frmMain
        Me.Show()
        If grdEX1.RowCount = 0 Then
            btnEdit.Enabled = False
            btnDelete.Enabled = False
        Else
            btnEdit.Enabled = True
            btnDelete.Enabled = True
        End If
        grdEX1.Focus()
        grdEX1.Select()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Dim rowIndex As Boolean
        Me.Cursor = Cursors.WaitCursor
        If grdEX1.RowCount = 0 Then
            MsgBox("There are no Draw Schedule Templates currently set up.", , "Edit Template")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        ' GetValue reads DrwID from the grid's current row, so Edit works on the highlighted row,
        ' not on checked rows.
        tmpDrawID = grdEX1.GetValue("DrwID").ToString
        Me.Hide()
        If frmJCDrwSchTmpDtl.ShowDialog("Edit") = Windows.Forms.DialogResult.OK Then
            rowIndex = grdEX1.Find(grdEX1.RootTable.Columns("DrwID"), ConditionOperator.Equal, tmpDrawID)
        End If
        frmJCDrwSchTmpDtl.Dispose()

        modGNTableAdapters.daJCDrwTemplateAdapter.FillByDistinct(frmMain.CometDataSet.JCDrwTemplate)
        Me.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim checkedRows As GridEXRow()
        Me.Cursor = Cursors.WaitCursor
        ' Delete works on the rows whose checkboxes are ticked, not on the current row.
        checkedRows = grdEX1.GetCheckedRows
        If checkedRows.Length = 0 Then
            MessageBox.Show("No records selected.", "Delete Draw Template", MessageBoxButtons.OK)
        Else
            Dim message As String
            message = String.Format("You are about to delete {0} draw template(s)." & vbCrLf & _
                                    "Are you sure you want to continue?", checkedRows.Length)

            If MessageBox.Show(message, "Delete Cost Phase", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                Dim selectStr As String
                selectStr = String.Empty

                Dim jdw_CompanyConnection As New OleDbConnection(frmMain.g_CompanyConnection)
                jdw_CompanyConnection.Open()

                Dim deleteCmd As OleDbCommand
                Dim jdw_row As GridEXRow
                For Each jdw_row In checkedRows
                    ' The ? placeholder is filled by position, so the parameter name given below
                    ' does not affect the binding.
                    selectStr = "DELETE * FROM JCDrwTemplate WHERE DrwID=?"
                    Try
                        deleteCmd = New OleDbCommand(selectStr, jdw_CompanyConnection)
                        deleteCmd.Parameters.AddWithValue("DrwID", jdw_row.Cells("DrwID").Text)
                        deleteCmd.ExecuteNonQuery()

                    Catch ex As Exception
                        ' On a failure the loop stops, rows already deleted stay deleted, and the
                        ' table is not refilled.
                        MessageBox.Show("Delete Draw Detail function failed with error: " & ex.Message, "Delete Draw Detail", MessageBoxButtons.OK)
                        jdw_CompanyConnection.Close()
                        jdw_CompanyConnection.Dispose()
                        Me.Cursor = Cursors.Default
                        Exit Sub
                    End Try
                Next
                jdw_CompanyConnection.Close()
                jdw_CompanyConnection.Dispose()
                ' The refill after every row is deleted lets the grid row count below show the
                ' result.
                modGNTableAdapters.daJCDrwTemplateAdapter.FillByDistinct(frmMain.CometDataSet.JCDrwTemplate)
            End If
        End If

        If grdEX1.RowCount = 0 Then
            btnEdit.Enabled = False
            btnDelete.Enabled = False
        Else
            btnEdit.Enabled = True
            btnDelete.Enabled = True
        End If
        grdEX1.Focus()
        grdEX1.Select()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub grdEX1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick
        ' Repeats the Edit button's steps so double-clicking a row edits it.
        Dim rowIndex As Boolean
        Me.Cursor = Cursors.WaitCursor
        If grdEX1.RowCount = 0 Then
            MsgBox("There are no Draw Schedule Templates currently set up.", , "Edit Template")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        tmpDrawID = grdEX1.GetValue("DrwID").ToString
        Me.Hide()
        If frmJCDrwSchTmpDtl.ShowDialog("Edit") = Windows.Forms.DialogResult.OK Then
            rowIndex = grdEX1.Find(grdEX1.RootTable.Columns("DrwID"), ConditionOperator.Equal, tmpDrawID)
        End If
        frmJCDrwSchTmpDtl.Dispose()

        modGNTableAdapters.daJCDrwTemplateAdapter.FillByDistinct(frmMain.CometDataSet.JCDrwTemplate)
        Me.Show()
        Me.Cursor = Cursors.Default
    End Sub
End Class
