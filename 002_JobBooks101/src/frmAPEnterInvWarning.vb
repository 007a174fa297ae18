''' <summary>
''' Dialog with three choices for the current batch of AP invoice entries: post, delete or add. Post
''' shows the purchases journal and the job-cost report, each only if its frmMain flag is set. Both
''' reports are built by frmAPEnterInv.SetupReportSQL and shown in frmGNReportView through the
''' shared frmMain report name and path. It then waits until every viewer is closed and asks before
''' calling APPostRoutine. Delete removes unposted rows from APDatTemp: every row for ADMN3,
''' otherwise only the current user's. Each button closes and disposes the dialog.
''' </summary>
Public Class frmAPEnterInvWarning

    Dim JCJTDDatId As Int16 = 0

    Private Sub btnPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPost.Click
        Me.Cursor = Cursors.WaitCursor

        If frmMain.g_CmpAPJnl Then
            'report for all
            frmAPEnterInv.SetupReportSQL()
            frmMain.g_ReportName = "APPurCompleteJnl.rpt"
            frmMain.g_ReportPath = Application.StartupPath & "\Reports\"
            frmGNReportView.Text = "Purchases Journal"
            Call ShowAPReport("frmAPEnterInv", False)
        End If
        If frmMain.g_CmpJCJnl Then

            If frmMain.g_CmpAPJnl Then
                ''have to create time because of refresh from sql
                'Sub is broken into two rpts ( one for cost to Job and and other full
                Application.DoEvents()
                ' Sleep blocks the UI thread for 1000 ms, and the DoEvents calls on either side
                ' let pending window messages run before and after the pause.
                System.Threading.Thread.Sleep(1000) ' wait for 1 seconds
                Application.DoEvents()
            End If
            frmAPEnterInv.SetupReportSQL()
            frmMain.g_ReportName = "APPurJnljob.rpt"
            frmMain.g_ReportPath = Application.StartupPath & "\Reports\"
            frmGNReportView.Text = "Job Cost Over Estimate"
            Call ShowAPReport("frmAPEnterInv", True)

            ' The job-cost report changed the viewer caption, so when both reports were requested
            ' the caption is set back to the purchases journal title.
            If frmMain.g_CmpAPJnl Then
                frmGNReportView.Text = "Purchases Journal"
            End If
        End If
        'Freeze Screen until above reports have closed
        Dim retry As Boolean = True
        ' Polls every pass until no open form has the viewer's name; DoEvents keeps the UI
        ' responsive so the user can close the reports. If no report flag was set and no viewer is
        ' open, the loop ends after one pass.
        While retry = True
            retry = False
            For Each MyForm As Form In Application.OpenForms
                If MyForm.Name Is frmGNReportView.Name Then retry = True
            Next
            Application.DoEvents()
        End While

        ' Answering No leaves the entries unposted, but the dialog still closes.
        If MsgBox("Do you want to post unposted entries?", MsgBoxStyle.YesNo, "Post Entries Confirmation") = MsgBoxResult.Yes Then
            frmAPEnterInv.APPostRoutine()
        End If
        Me.Cursor = Cursors.Default
        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim myDeleteMsg As String = "This option deletes all invoice " & _
                                    "entries in the current batch." & vbCrLf & _
                                    "Are you sure you want to delete?"
        Dim myResponse As DialogResult
        myResponse = MessageBox.Show(myDeleteMsg, "Delete Entries", MessageBoxButtons.YesNo)
        If myResponse = DialogResult.Yes Then
            ' The user ID is compared without regard to case, so "admn3" also deletes every
            ' unposted row, whoever entered it.
            If frmMain.g_UserIDLoggedIn.Equals("ADMN3", StringComparison.CurrentCultureIgnoreCase) Then
                Using gConn As New OleDb.OleDbConnection(frmMain.g_CompanyConnection)
                    ' DatPost=False limits the delete to unposted rows, so posted rows stay.
                    Dim cmd As New OleDb.OleDbCommand("DELETE * FROM APDatTemp WHERE DatPost=False")
                    cmd.Connection = gConn
                    gConn.Open()
                    cmd.CommandType = CommandType.Text
                    cmd.ExecuteNonQuery()
                    gConn.Close()
                    gConn.Dispose()
                End Using
            Else 'user only sees the record that they created
                Using gConn As New OleDb.OleDbConnection(frmMain.g_CompanyConnection)
                    Dim cmd As New OleDb.OleDbCommand("DELETE * FROM APDatTemp WHERE " & _
                                                      "DatPost=False AND " & _
                                                      "DatOptrID=?")
                    ' OleDb binds parameters by position to the ? placeholder, so the name given
                    ' here has no effect.
                    cmd.Parameters.AddWithValue("@DatOptrID", frmMain.g_UserIDLoggedIn)
                    cmd.Connection = gConn
                    gConn.Open()
                    cmd.CommandType = CommandType.Text
                    cmd.ExecuteNonQuery()
                    gConn.Close()
                    gConn.Dispose()
                End Using
            End If
        End If
        ' The dialog closes whether or not the delete was confirmed.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Closes without touching data or reports.
        Me.Close()
        Me.Dispose()
    End Sub

End Class
