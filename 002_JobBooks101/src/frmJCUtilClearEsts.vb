' Lets the user pick a project, tick jobs in a grid bound to the shared JCDES table, and zero
' their estimate fields in the database. Load fills the JCDES, JCPRJ and JCJPH tables of frmMain's
' dataset and binds the grid. Leaving the project box validates the number against JCPRJ and
' filters the grid to that project; F5 or the picture box opens the project lookup. The OK handler
' runs two UPDATE statements per checked job, one on JCDES and one on JCJPH, then refills JCDES
' and rebinds the grid.
Imports System.Data.OleDb
Imports Janus.Windows.GridEX

Public Class frmJCUtilClearEsts

#Region "Local Variables"
#End Region

    Private Sub frmJCUtilClearEsts_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Cursor = Cursors.WaitCursor

        txtProject.Text = String.Empty
        txtProjName.Text = String.Empty

        ' JCPRJ is filled here because the project handlers look up names with JCPRJ.FindByPrjNo.
        daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
        grdEX1.SetDataBinding(frmMain.CometDataSet, "JCDES")

        daJCPRJAdapter.Fill(frmMain.CometDataSet.JCPRJ)
        daJCJPHAdapter.Fill(frmMain.CometDataSet.JCJPH)

        Dim grdFilterCondition As GridEXFilterCondition
        ' The text box was just cleared, so this first filter compares DesPrNo with an empty
        ' string until LostFocus replaces it with a real project number.
        Dim ProjectFilterCondition As New GridEXFilterCondition(grdEX1.RootTable.Columns("DesPrNo"), Janus.Windows.GridEX.ConditionOperator.Equal, txtProject.Text)
        grdFilterCondition = New GridEXFilterCondition
        grdFilterCondition.AddCondition(LogicalOperator.And, ProjectFilterCondition)
        grdEX1.RootTable.FilterCondition = grdFilterCondition
        ' Selecting row 0 is skipped on an empty result, since it would not point at an existing
        ' row.
        If grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If

        txtProject.Focus()
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Cursor = Cursors.Default
        Me.Close()
    End Sub
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Cursor = Cursors.WaitCursor
        Dim row As GridEXRow
        Dim rows() As GridEXRow
        row = grdEX1.CurrentRow
        ' Only ticked rows are processed; the highlighted current row alone is not enough.
        rows = grdEX1.GetCheckedRows
        If rows.Length = 0 Then
            MessageBox.Show("No records selected.", "Clear Estimates from Job", MessageBoxButtons.OK)
        Else
            Dim Msg As String
            Msg = String.Format("You are about to clear the estimates for {0} job(s)." & vbNewLine & _
                                "Are you sure you want to continue?", rows.Length)
            If MessageBox.Show(Msg, "Clear Estimates from Job", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                ' The cached tables are filled again only if they are empty, so the shared dataset
                ' is loaded before the updates run.
                If frmMain.CometDataSet.JCDES.Rows.Count = 0 Then
                    daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
                End If
                If frmMain.CometDataSet.JCJPH.Rows.Count = 0 Then
                    daJCJPHAdapter.Fill(frmMain.CometDataSet.JCJPH)
                End If
                Dim intJobNo As Integer
                Dim intProNo As Integer
                For Each row In rows
                    ' Key values go through ToString and CInt, so a cell holding "12" becomes 12.
                    intProNo = CInt(row.Cells("DesPrNo").Value.ToString)
                    intJobNo = CInt(row.Cells("DesJbNo").Value.ToString)
                    Using conJCDESUpd As OleDbConnection = _
                                New OleDbConnection(frmMain.g_CompanyConnection)
                        ' Estimate fields for the job are set to zero here, not deleted; the WHERE
                        ' clause limits the change to one project and job pair.
                        Dim sql As String = "Update(JCDES)" & _
                          "SET " & _
                          " [DesEst]=0," & _
                          "[DesEstL]=0," & _
                          "[DesEstH]=0," & _
                          "[DesEstD]=0," & _
                          "[DesEstM]=0 " & _
                          "WHERE (DesPrNo= @ProNo and DesJbNo= @JobNo) "
                        Dim cmdJCDESUpd As New OleDbCommand(sql, conJCDESUpd)
                        conJCDESUpd.Open()
                        cmdJCDESUpd.CommandType = CommandType.Text
                        ' OleDb binds parameters by position, not by name, so ProNo must be added
                        ' before JobNo to match the order of the placeholders.
                        cmdJCDESUpd.Parameters.AddWithValue("@ProNo", intProNo)
                        cmdJCDESUpd.Parameters.AddWithValue("@JobNo", intJobNo)
                        cmdJCDESUpd.ExecuteNonQuery()
                        conJCDESUpd.Close()
                    End Using

                    ' Each job opens a second connection for JCJPH only after the JCDES connection
                    ' has been closed.
                    Using conJCJPHUpd As OleDbConnection = _
                                New OleDbConnection(frmMain.g_CompanyConnection)
                        Dim sql As String = "Update(JCJPH)" & _
                          "SET " & _
                          " [JphEstD]=0," & _
                          "[JphEstU]=0 " & _
                          "WHERE (JPhPrNo= @ProNo and JPhJbNo= @JobNo) "
                        Dim cmdJCJPHUpd As New OleDbCommand(sql, conJCJPHUpd)
                        conJCJPHUpd.Open()
                        cmdJCJPHUpd.CommandType = CommandType.Text
                        cmdJCJPHUpd.Parameters.AddWithValue("@ProNo", intProNo)
                        cmdJCJPHUpd.Parameters.AddWithValue("@JobNo", intJobNo)
                        cmdJCJPHUpd.ExecuteNonQuery()
                        conJCJPHUpd.Close()
                    End Using
                Next
                MessageBox.Show("Selected estimates were cleared successfully.", "Clear Estimates from Job", MessageBoxButtons.OK)
            End If
        End If

        grdEX1.Refresh()

        txtProject.Focus()
        txtProject.SelectAll()

        ' JCDES is refilled and rebound so the grid shows the zeroed estimates that were written
        ' straight to the database.
        daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
        grdEX1.SetDataBinding(frmMain.CometDataSet, "JCDES")
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub txtProject_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProject.DoubleClick
        txtProject.SelectAll()
    End Sub
    Private Sub txtProject_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProject.GotFocus
        txtProject.SelectAll()
    End Sub
    Private Sub txtProject_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtProject.KeyDown
        If e.KeyCode = Keys.F5 Then
            ' The text box is handed to the modal lookup as DestinationField; after OK, its text
            ' is read as the chosen project number.
            frmJCProjectLookup.DestinationField = CType(sender, Control)
            frmJCProjectLookup.ShowDialog()
            Me.BringToFront()
            If frmJCProjectLookup.DialogResult = Windows.Forms.DialogResult.OK Then
                ' PrjNo is converted to Byte, so only project numbers from 0 to 255 can be found.
                Dim corRow As CometDatabaseDataSet.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(CType(txtProject.Text, Byte))
                If Not corRow Is Nothing Then
                    txtProjName.Text = GetDBValue(corRow, "PrjName")
                End If
            End If
            txtProject.Focus()
            ' Moving focus from the text box to OK raises LostFocus, which validates the project
            ' and applies the grid filter.
            btnOK.Select()
        End If
    End Sub
    ''' <summary>
    ''' An empty box, non-numeric text such as "abc" (InvalidCastException) or a number such as
    ''' "300" (OverflowException, beyond Byte) all leave corRow as Nothing.
    ''' </summary>
    Private Sub txtProject_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProject.LostFocus
        Dim corRow As CometDatabaseDataSet.JCPRJRow
        If txtProject.Text <> String.Empty Then
            Try
                corRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(CType(txtProject.Text, Byte))
            Catch ex As InvalidCastException
                corRow = Nothing
            Catch ex As OverflowException
                corRow = Nothing
            End Try
            If corRow IsNot Nothing Then
                txtProjName.Text = corRow.PrjName
            End If
        Else
            corRow = Nothing
        End If
        ' If no project matches, an error is shown next to the name box and focus returns to the
        ' project box, so the user cannot leave it with a bad number.
        If corRow Is Nothing Then
            ErrorProvider1.SetError(Me.txtProjName, "Invalid Project Number.")
            txtProject.Focus()
        Else
            ErrorProvider1.Clear()
            If txtProject.Text <> String.Empty Then
                'Set the filter for the project
                Dim grdFilterCondition As GridEXFilterCondition
                ' The filter matches DesPrNo against the typed text, so the grid shows only that
                ' project's jobs.
                Dim ProjectFilterCondition As New GridEXFilterCondition(grdEX1.RootTable.Columns("DesPrNo"), Janus.Windows.GridEX.ConditionOperator.Equal, txtProject.Text)
                grdFilterCondition = New GridEXFilterCondition
                grdFilterCondition.AddCondition(LogicalOperator.And, ProjectFilterCondition)
                grdEX1.RootTable.FilterCondition = grdFilterCondition
            End If
        End If
    End Sub
    Private Sub picProjLookup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picProjLookup.Click
        Dim senderItem As PictureBox
        senderItem = CType(sender, PictureBox)
        ' Set up the destination.
        frmJCProjectLookup.DestinationField = Me.Controls.Find(CStr(senderItem.Tag), True)(0)
        frmJCProjectLookup.ShowDialog()
        Me.BringToFront()
        If frmJCProjectLookup.DialogResult = Windows.Forms.DialogResult.OK Then
            ' A project number of 0 skips the name lookup, so the name box keeps its previous
            ' text.
            If txtProject.Text <> 0 Then
                Dim corRow As CometDatabaseDataSet.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(CType(txtProject.Text, Byte))
                txtProjName.Text = GetDBValue(corRow, "PrjName")
            End If
        End If
        txtProject.Focus()
        btnOK.Select()
    End Sub

End Class
