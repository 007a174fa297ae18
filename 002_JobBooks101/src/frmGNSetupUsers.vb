Imports System.ComponentModel
Imports Janus.Windows.GridEX

Public Class frmGNSetupUsers

    Public SelectedUser As String = String.Empty
    Public SelectedUserName As String = String.Empty
    Public UserBeingAdded As String = String.Empty

    Private Sub frmGNSetupUsers_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Me.Cursor = Cursors.WaitCursor

        'fill tables - MUST fill these before setting binding in datagrid else
        'binds ok but doesn't read from table - shows nothing in grid.
        'with sub-tables must ensure primary table has the appropriate header and detail tables.
        '       headers call child records as details (and vice versa)

        daSHUSRAdapter.Fill(frmMain.CometDataSet.SHUSR)

        'To set binding, bind the grid to cometdataset SHUSR
        grdEX1.SetDataBinding(frmMain.CometDataSet, "SHUSR")


        'fill SHACC
        daSHACCAdapter.Fill(frmMain.CometDataSet.SHACC)

        grdEX1.RootTable.FilterCondition = New GridEXFilterCondition(grdEX1.RootTable.Columns("User ID"), ConditionOperator.NotEqual, "ADMN3")      'hides admin3 for the moment.

        'position to 1st row
        If Not (grdEX1.RowCount = 0) Then grdEX1.Row = 0

        grdEX1.Focus()
        grdEX1.Select()

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub frmGNSetupUsers_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Me.Cursor = Cursors.WaitCursor

        Dim rowCurrent As GridEXRow = grdEX1.CurrentRow

        Dim aGridEXRow() As GridEXRow
        aGridEXRow = grdEX1.GetCheckedRows

        If aGridEXRow.Length = 0 Then
            MessageBox.Show("No records selected.", "Delete User", MessageBoxButtons.OK)
        Else
            Dim strQuestion As String = String.Format( _
                    "You are about to delete {0} user records(s)." & vbCrLf & _
                    "Are you sure you want to continue?", aGridEXRow.Length)

            If MessageBox.Show(strQuestion, "Delete User", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

                'this forces initialisation of child tables & their indexes.
                'if indexes not initialised, you can't get complete filter conditions.
                If frmMain.CometDataSet.SHACC.Rows.Count = 0 Then daSHACCAdapter.Fill(frmMain.CometDataSet.SHACC)
                If frmMain.MainDataSet.SHADM.Rows.Count = 0 Then daAdminUsers.Fill(frmMain.MainDataSet.SHADM)

                'whether the delete is in SHACC or SHUSR does not matter, both are edited.
                'SHACCRows not bound to grid so follow existing functions
                For Each aRow As GridEXRow In aGridEXRow
                    'delete the user's rows in SHACC
                    Dim rowSHACC() As CometDatabaseDataSet.SHACCRow
                    rowSHACC = frmMain.CometDataSet.SHACC.Select("AccAccCode='" & aRow.Cells("User ID").Value.ToString.Replace("'", "''") & "'")
                    For Each SHACCRow As CometDatabaseDataSet.SHACCRow In rowSHACC
                        SHACCRow.Delete()
                    Next

                    'admin users only: delete from SHADM
                    If aRow.Cells("UsrAdmin").Value = True Then DeleteAdminUserFromSHADM(aRow.Cells("User ID").Value.ToString)

                    'delete the user row
                    DirectCast(aRow.DataRow, DataRowView).Delete()      '  data row in this case is the SHUSR row
                Next

            End If
        End If

        'reposition current SHUSR row if necessary
        'position grid
        If grdEX1.RowCount > 0 Then
            If (rowCurrent.Position > 0) And (rowCurrent.Position < grdEX1.RowCount) Then
                'user is not deleting the first or last row on the grid - no need to change current position
                grdEX1.MoveTo(rowCurrent.Position)
            Else
                'user is deleting first or last row
                If (rowCurrent.Position - 1) < 0 Then
                    'first row, select first row after delete
                    grdEX1.MoveTo(0)
                Else
                    'last row, select last row after delete
                    grdEX1.MoveTo(rowCurrent.Position - 1)
                End If
            End If
        End If

        grdEX1.Focus()
        grdEX1.Select()

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        DialogResult = Windows.Forms.DialogResult.Cancel
        frmMain.CometDataSet.SHUSR.RejectChanges()
        frmMain.CometDataSet.SHACC.RejectChanges()
        frmMain.MainDataSet.SHADM.RejectChanges()
        Me.Dispose()

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Me.Cursor = Cursors.WaitCursor

        Dim myData As DataTable         'user added or user deleted or passwords/access changed
        myData = frmMain.CometDataSet.SHUSR.GetChanges  'first GetChanges called from form or superform so will include deletes
        If Not myData Is Nothing AndAlso myData.Rows.Count > 0 Then

            'the tables are in referential integrity, the main file is dataset.SHUSR the others
            '   being SHACC & SHADM.  The update order is critical, must be SHUSR first.
            Try
                'All added/edited/marked for deletion rows in dataset.SHUSR are updated
                daSHUSRAdapter.Update(frmMain.CometDataSet.SHUSR)

                frmMain.CometDataSet.SHUSR.AcceptChanges()

                'the child tables are next. first SHACC
                daSHACCAdapter.Update(frmMain.CometDataSet.SHACC)

                frmMain.CometDataSet.SHACC.AcceptChanges()

                'then finally the admin table SHADM
                daAdminUsers.Update(frmMain.MainDataSet.SHADM)

                frmMain.MainDataSet.SHADM.AcceptChanges()

            Catch ex As Exception
                MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                Me.Cursor = Cursors.Default
                Exit Sub

            End Try

        End If

        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub grdEX1_AddingRecord(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles grdEX1.AddingRecord

        Dim rowCurrent As GridEXRow = grdEX1.CurrentRow

        UserBeingAdded = grdEX1.CurrentRow.Cells("User ID").Text.ToString

        If grdEX1.CurrentRow.Cells("Password").Text.ToString = String.Empty Then
            'grid will not let you leave row unless no all required field filled
            MsgBox("Password cannot be blank.", , "Password")
            grdEX1.Row = rowCurrent.Position
            grdEX1.CurrentColumn = grdEX1.RootTable.Columns("Password")
            grdEX1.SelectCurrentCellText()
            e.Cancel = True
            Exit Sub
        End If

        If Not frmMain.CometDataSet.SHUSR.FindByUsrAccCode(grdEX1.CurrentRow.Cells("User ID").Text.ToString) Is Nothing Then
            'SHUSR primary key = USRAccCode so duplicates not allowed.
            MsgBox("User IDs must be unique", , "User ID")
            grdEX1.Row = rowCurrent.Position
            grdEX1.CurrentColumn = grdEX1.RootTable.Columns("User ID")
            grdEX1.SelectCurrentCellText()
            e.Cancel = True
            Exit Sub
        End If

    End Sub

    Private Sub btnAccess_Click(sender As Object, e As System.EventArgs) Handles btnAccess.Click

        Dim rowCurrent As GridEXRow = grdEX1.CurrentRow

        If grdEX1.CurrentRow.RowIndex = -1 Then
            'just to be safe - has happened a lot!
            MsgBox("No user selected.", MsgBoxStyle.Exclamation, "Access")
            Exit Sub
        End If
        SelectedUser = grdEX1.CurrentRow.Cells("User ID").Value.ToString
        SelectedUserName = grdEX1.CurrentRow.Cells("Name").Value.ToString

        Me.Cursor = Cursors.WaitCursor

        frmGNSetupUsersAccess.ShowDialog()
        If frmGNSetupUsersAccess.DialogResult = Windows.Forms.DialogResult.Cancel Then Me.BringToFront()
        frmGNSetupUsersAccess.Dispose()

        grdEX1.Row = rowCurrent.Position

        'added to refresh the grid display
        'could not get it to refresh automatically otherwise.
        'problem appears because the update is done in a different form from where the grid is displayed.
        grdEX1.Refetch()

        'take user back to User grid.
        grdEX1.Focus()

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub AddSHACCRows()

        'new sub required to add user access rights in SHACC.
        'grid bound to SHUSR, flow through to SHACC, must add new recs here though
        'this is called after end record add so no need change from grid any more.

        Dim i As Integer = 0
        Dim strModule As String
        Dim rowSHACC As CometDatabaseDataSet.SHACCRow
        Dim strUser As String

        For i = 0 To 7

            Select Case i
                Case 0
                    strModule = "AP"
                Case 1
                    strModule = "AR"
                Case 2
                    strModule = "BR"
                Case 3
                    strModule = "GL"
                Case 4
                    strModule = "JC"
                Case 5
                    strModule = "PO"
                Case 6
                    strModule = "PR"
                Case 7
                    strModule = "WM"
            End Select

            strUser = grdEX1.CurrentRow.Cells("User ID").Value.ToString

            rowSHACC = frmMain.CometDataSet.SHACC.FindByAccModuleAccAccCode(strModule, strUser)

            If rowSHACC Is Nothing Then
                'if user does not have SHACC access columns, add
                Dim rowNew As DataRow = frmMain.CometDataSet.SHACC.NewRow

                rowNew.BeginEdit()

                Select Case i
                    Case 0
                        rowNew("AccModule") = "AP"
                    Case 1
                        rowNew("AccModule") = "AR"
                    Case 2
                        rowNew("AccModule") = "BR"
                    Case 3
                        rowNew("AccModule") = "GL"
                    Case 4
                        rowNew("AccModule") = "JC"
                    Case 5
                        rowNew("AccModule") = "PO"
                    Case 6
                        rowNew("AccModule") = "PR"
                    Case 7
                        rowNew("AccModule") = "WM"
                End Select

                rowNew("AccAccCode") = grdEX1.CurrentRow.Cells("User ID").Value.ToString

                If CBool(grdEX1.CurrentRow.Cells("UsrAdmin").Value.ToString) = True Then
                    'admin users are granted full use
                    rowNew("AccDataEntry") = True
                    rowNew("AccReports") = True
                    rowNew("AccMaintenance") = True
                    rowNew("AccUtilities") = True
                Else
                    'all others access rights set to false with no help from user
                    rowNew("AccDataEntry") = False
                    rowNew("AccReports") = False
                    rowNew("AccMaintenance") = False
                    rowNew("AccUtilities") = False
                End If

                rowNew.EndEdit()

                'now updates can take place
                'update data adapter
                Try
                    'add new SHACC access rows to SHACC.
                    frmMain.CometDataSet.SHACC.Rows.Add(rowNew)

                    'update only the new user accessrights in shacc (the access form reads them from the database);
                    'other pending changes, such as deletions, wait for the OK button.
                    daSHACCAdapter.Update(CType(frmMain.CometDataSet.SHACC.GetChanges(DataRowState.Added), CometDatabaseDataSet.SHACCDataTable))

                    rowNew.AcceptChanges()

                Catch ex As Exception
                    MsgBox("Add user access rights record failed with error: " & ex.Message, , "User Access Rights")
                End Try

            End If
        Next

    End Sub

    Private Sub AddAdminUsersToSHADM(ByVal UserID As String, ByVal SHUSRRow As CometDatabaseDataSet.SHUSRRow)

        Dim reCode As MainDataSet.SHADMRow
        reCode = frmMain.MainDataSet.SHADM.FindByUsrCmpNoUsrAccCode(frmMain.g_CurrentCompanyNumber, UserID)

        If reCode Is Nothing Then
            Dim rowNew As DataRow = frmMain.MainDataSet.SHADM.NewRow

            rowNew.BeginEdit()
            rowNew("UsrCmpNo") = frmMain.g_CurrentCompanyNumber
            rowNew("UsrAccCode") = grdEX1.CurrentRow.Cells("User ID").Value.ToString
            rowNew("UsrAccName") = grdEX1.CurrentRow.Cells("Name").Value.ToString
            rowNew("UsrEnable") = grdEX1.CurrentRow.Cells("Enable").Value.ToString
            rowNew("UsrPassword") = grdEX1.CurrentRow.Cells("Password").Value.ToString
            rowNew("UsrAdmin") = grdEX1.CurrentRow.Cells("UsrAdmin").Value.ToString
            rowNew.EndEdit()

            Try
                'add new admin row to SHADM.
                'added rows do not need to be updated to database until OK button clicked.
                frmMain.MainDataSet.SHADM.Rows.Add(rowNew)

            Catch ex As Exception
                MsgBox("Add admin user to SHADM failed with error: " & ex.Message, , "Admin User")

            End Try
        Else
            reCode.BeginEdit()
            reCode("UsrAccCode") = SHUSRRow("UsrAccCode")
            reCode("UsrAccName") = SHUSRRow("UsrAccName")
            reCode("UsrEnable") = SHUSRRow("UsrEnable")
            reCode("UsrPassword") = SHUSRRow("UsrPassword")
            reCode.EndEdit()
        End If

    End Sub

    Private Sub DeleteAdminUserFromSHADM(ByVal UserID As String)

        Dim reCode As MainDataSet.SHADMRow
        reCode = frmMain.MainDataSet.SHADM.FindByUsrCmpNoUsrAccCode(frmMain.g_CurrentCompanyNumber, UserID)

        If Not reCode Is Nothing Then reCode.Delete()

    End Sub

    Private Sub grdEX1_RecordAdded(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdEX1.RecordAdded

        'must create data as row added, see updating cell
        AddSHACCRows()

        'does the user become an administrator
        If CBool(grdEX1.CurrentRow.Cells("UsrAdmin").Value.ToString) = True Then
            'user added as administrator
            AddAdminUsersToSHADM(grdEX1.CurrentRow.Cells("User ID").Text.ToString, grdEX1.CurrentRow.DataRow.Row)
        End If

    End Sub

    Private Sub grdEX1_RecordUpdated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdEX1.RecordUpdated

        If grdEX1.CurrentRow.Cells("UsrAdmin").Value = True Then

            'user updates with new or existing administrator
            Dim reCode As MainDataSet.SHADMRow
            reCode = frmMain.MainDataSet.SHADM.FindByUsrCmpNoUsrAccCode(frmMain.g_CurrentCompanyNumber, _
                                                                       grdEX1.CurrentRow.Cells("User ID").Value.ToString)
            If Not reCode Is Nothing Then
                reCode.UsrAccName = grdEX1.CurrentRow.Cells("Name").Value.ToString
                reCode.UsrEnable = CBool(grdEX1.CurrentRow.Cells("Enable").Value.ToString)
                reCode.UsrPassword = grdEX1.CurrentRow.Cells("Password").Value.ToString
                reCode.UsrAdmin = CBool(grdEX1.CurrentRow.Cells("UsrAdmin").Value.ToString)
            End If
        End If

    End Sub

    Private Sub grdEX1_UpdatingCell(ByVal sender As System.Object, ByVal e As Janus.Windows.GridEX.UpdatingCellEventArgs) Handles grdEX1.UpdatingCell

        'Update must happen here not in routine AddSHACCRows  where row has not yet been added to frmMain.CometDataset.SHACC.Rows.
        'AddSHACCRows fails when row already exists and tries to add it again.

        'if user chooses not to be administrator, delete from SHADM.
        'AddAdminusers only adds, does no deleting

        'check password not empty
        Dim rowSHADM As MainDataSet.SHADMRow        'must be here - if declared in case then varible declared in case block not available in other cases! 

        Select Case e.Column.GridEX.CurrentColumn.Key
            Case "Password"
                If e.Value.ToString = "" Then
                    'grid will not let you leave row unless no all required field filled
                    MsgBox("Password cannot be blank.", , "Password")
                    grdEX1.CurrentColumn = grdEX1.RootTable.Columns("Password")
                    grdEX1.SelectCurrentCellText()
                    e.Cancel = True
                End If

            Case "UsrAdmin"
                'admin must become a part of DB even though the primary user table is SHUSR.
                'the other tabels, SHACC & SHADM are child tables to this primary table.
                If e.Value = True Then
                    'new user granted administrator rights
                    'must pass shusr to add admin sub
                    'e value is True/False so cannot compare it to shusr
                    'don't update if add row
                    If Not grdEX1.CurrentRow.DataRow Is Nothing Then
                        AddAdminUsersToSHADM(grdEX1.CurrentRow.Cells("User ID").Value.ToString, grdEX1.CurrentRow.DataRow.Row)
                    End If
                Else
                    'administrator rights removed
                    DeleteAdminUserFromSHADM(grdEX1.CurrentRow.Cells("User ID").Value.ToString)
                End If

            Case "User ID"
                rowSHADM = frmMain.MainDataSet.SHADM.FindByUsrCmpNoUsrAccCode(frmMain.g_CurrentCompanyNumber, e.InitialValue)
                'if administrator, rename the user in SHADM too
                If Not rowSHADM Is Nothing Then rowSHADM.UsrAccCode = e.Value

        End Select

    End Sub

End Class
