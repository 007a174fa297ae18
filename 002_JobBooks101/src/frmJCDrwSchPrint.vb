' Prints a draw schedule report for one project/job and can then advance that job's draw number.
' The user picks the job through the lookup dialog, and the matching JCDrwHeader row is found in
' frmMain's shared dataset. OK checks that a job was chosen, builds a record-selection formula
' from that row, and shows the report. Two Yes/No prompts then guard the increment of HdrDrawNo,
' which stops at 12 and is written back through the header adapter. The chosen output destination
' is kept in frmMain between uses of the form.
Imports JobBooks101.CometDatabaseDataSet
Public Class frmJCDrwSchPrint
    ''' <summary>
    ''' Set by the lookup and read by SetupReportSQL, so the report uses the job from the last
    ''' lookup.
    ''' </summary>
    Dim DrawRow As JCDrwHeaderRow
    Dim bSelected As Boolean = False

    ''' <summary>
    ''' Read after the lookup dialog returns OK, together with tmpSelJobValue, as the key for
    ''' FindByHdrProjNoHdrJobNo.
    ''' </summary>
    Public tmpSelProjValue As Int32
    Public tmpSelJobValue As Long
    Public tmpSelJobText As String = String.Empty

#Region " Form Events "

    Private Sub frmJCDrwSchPrint_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Call gfn_EnterTab(Me)
        ' Loads the tables into frmMain's shared dataset, because the header row is found in
        ' memory rather than queried.
        daJCDrwHeaderAdapter.Fill(frmMain.CometDataSet.JCDrwHeader)
        daJCPRJAdapter.Fill(frmMain.CometDataSet.JCPRJ)
        daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
        daJCDrLndrAdapter.Fill(frmMain.CometDataSet.JCDrLndr)


        SetDefaultOutputOption()
        ' Select the last used option
        Me.cboReportsDest.SelectedIndex = frmMain.g_SelectedOutputOption

        Me.txtProjJob.Text = String.Empty
        Me.txtDrawNo.Text = String.Empty

        Me.cboReportsDest.Select()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim strMsg As String

        Me.Cursor = Cursors.WaitCursor

        ' Check that all the required fields are filled
        If ValidateForm() Then
            ' Keep it between calls
            frmMain.g_SelectedOutputOption = Me.cboReportsDest.SelectedIndex

            SetupReportSQL()
            ' Set the report name
            frmMain.g_ReportName = "JCDSDrawSch.rpt"
            ' Set the form caption
            frmGNReportView.Text = "Print Draw Schedule"

            ShowJCReport("frmJCDrwSchPrint")

            ' Update the Draw Job No        
            strMsg = String.Format("Do you want to increase the Draw Number to the next level?")
            If MessageBox.Show(strMsg, "Draw Request", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                strMsg = String.Format("Are you sure?")
                If MessageBox.Show(strMsg, "Draw Request", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                    DrawRow = frmMain.CometDataSet.JCDrwHeader.FindByHdrProjNoHdrJobNo(tmpSelProjValue, tmpSelJobValue)
                    If Not DrawRow Is Nothing Then
                        ' Check the current draw number against the maximum
                        If CDbl(GetDBValue(DrawRow, "HdrDrawNo")) = 12 Then
                            MsgBox("You have reached the maximum of 12 draws on this job.", MsgBoxStyle.Information, "Draw Update")
                            Me.Close()
                            Exit Sub
                        End If
                        DrawRow.BeginEdit()
                        DrawRow.HdrDrawNo = DrawRow.HdrDrawNo + 1
                        DrawRow.EndEdit()
                        Try
                            ' Update writes the edited row to the database, then AcceptChanges
                            ' marks it unchanged. If this fails, the error is shown and the form
                            ' still closes.
                            daJCDrwHeaderAdapter.Update(frmMain.CometDataSet.JCDrwHeader)
                            frmMain.CometDataSet.JCDrwHeader.AcceptChanges()
                        Catch newEx As Exception
                            MsgBox(newEx.Message, MsgBoxStyle.Critical, "Update Draw Number")
                        End Try
                    End If
                End If

            End If
            ' Finished - so, close the form
            Me.Close()
        End If
        Me.Cursor = Cursors.Default
    End Sub

#End Region

#Region " Validation "

    Private Function ValidateForm() As Boolean
        Dim bReturn As Boolean = True

        ' First, clear any error indicators from prior sessions
        ErrorProvider1.Clear()

        ' Only the job text is checked. An empty box flags the lookup icon and the function ends
        ' without a Return, yielding the Boolean default False.
        If Me.txtProjJob.Text = String.Empty Then
            ErrorProvider1.SetError(Me.picSchLookup, "Invalid Project/Job")
            bReturn = False
        Else
            ErrorProvider1.Clear()
            Me.Cursor = Cursors.Default
            Return bReturn
        End If

    End Function

#End Region

#Region " Reporting "
    Private Sub SetupReportSQL()
        ' Initialise the SQL String to empty 
        frmMain.g_ReportSQL = String.Empty


        ' Matches the header row's keys, e.g. {JCDrwHeader.HdrProjNo} = 4 AND
        ' {JCDrwHeader.HdrJobNo} = 17.
        frmMain.g_ReportSQL = "{JCDrwHeader.HdrProjNo} = " & DrawRow.HdrProjNo & " AND " & _
                                            "{JCDrwHeader.HdrJobNo} = " & DrawRow.HdrJobNo

    End Sub

#End Region

#Region "Lookups"
    Private Sub picSchLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picSchLookup.Click
        If frmJCDrwSchLookup.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.txtProjJob.Text = tmpSelJobText
            DrawRow = frmMain.CometDataSet.JCDrwHeader.FindByHdrProjNoHdrJobNo(tmpSelProjValue, tmpSelJobValue)
            If Not DrawRow Is Nothing Then
                Me.txtProjJob.Text = tmpSelJobText
                Me.txtDrawNo.Text = GetDBValue(DrawRow, "HdrDrawNo")
                bSelected = True
            Else
                Me.txtProjJob.Text = String.Empty
                Me.txtDrawNo.Text = String.Empty
                bSelected = False
            End If
            bSelected = True
        Else
            bSelected = True
        End If
        Me.BringToFront()

        ' Disposing the default instance makes the next lookup open a fresh dialog.
        frmJCDrwSchLookup.Dispose()


        Me.btnOK.Focus()

    End Sub

#End Region

End Class
