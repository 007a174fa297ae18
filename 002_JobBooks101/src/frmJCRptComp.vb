' Runs a job cost comparison report for up to seven jobs that share one phase dictionary. The load
' handler fills the project and description tables into frmMain's shared data set and binds the
' grid to the description table. The check-state handler keeps the checked rows to one desPhase
' value and at most seven. On OK, btnOK_Click clears every per-run field, SetupReportSQL copies
' each checked row into numbered slots 1 to 7 and builds the project and job lists, and
' BuildJCTempTable rebuilds the JCTemp table from JCJPH with one amount column per slot. Only
' after that is the JCComp.rpt report shown through ShowJCReport, and the output choice is saved
' back to frmMain.
Option Explicit On

Public Class frmJCRptComp

    ''' <summary>
    ''' desPhase of the first checked row; each later check is compared with it. It is cleared when
    ''' no rows stay checked and by ResetAllUsedValues, then set again in btnOK_Click.
    ''' </summary>
    Private SelectedPhase As String = ""
    ''' <summary>
    ''' desPhase of the row whose check state just changed, held only for the comparison with
    ''' SelectedPhase.
    ''' </summary>
    Private SelectingPhase As String = ""
    ''' <summary>
    ''' Set to True just before a mismatched row is unchecked; while it is True the mismatch branch
    ''' is skipped. It goes back to False at the end of any check event that reaches the seven-row
    ''' test.
    ''' </summary>
    Private SelectMSG As Boolean = False
    ''' <summary>
    ''' Comma list of DesJbNo values in parentheses, for example (101,102), built by SetupReportSQL
    ''' and spliced into the In clause of the JCTemp insert.
    ''' </summary>
    Private SelectedJobs As String = ""
    ''' <summary>
    ''' Same form as SelectedJobs but built from DesPrNo, for the project half of the In clause.
    ''' </summary>
    Private SelectedPrjs As String = ""

    ''' <summary>
    ''' Slots 1 to 7 each hold one checked grid row, in the order GetCheckedRows returns them; the
    ''' JobN fields take the DesName text.
    ''' </summary>
    Public Job1 As String
    Public Job2 As String
    Public Job3 As String
    Public Job4 As String
    Public Job5 As String
    Public Job6 As String
    Public Job7 As String
    ''' <summary>
    ''' DesPrNo text with a P= prefix, for example P=10; the bare value is kept in ProjNClean.
    ''' </summary>
    Public Proj1 As String
    Public Proj2 As String
    Public Proj3 As String
    Public Proj4 As String
    Public Proj5 As String
    Public Proj6 As String
    Public Proj7 As String
    ''' <summary>
    ''' Bare DesPrNo text, spliced unquoted into the per-slot UPDATE filters in BuildJCTempTable, so
    ''' it is compared there as a number.
    ''' </summary>
    Public Proj1Clean As String
    Public Proj2Clean As String
    Public Proj3Clean As String
    Public Proj4Clean As String
    Public Proj5Clean As String
    Public Proj6Clean As String
    Public Proj7Clean As String
    ''' <summary>
    ''' DesLoNo text of each slot.
    ''' </summary>
    Public Lot1 As String
    Public Lot2 As String
    Public Lot3 As String
    Public Lot4 As String
    Public Lot5 As String
    Public Lot6 As String
    Public Lot7 As String
    ''' <summary>
    ''' DesJbNo text with a J= prefix; the bare value is kept in JobNumberNClean.
    ''' </summary>
    Public JobNumber1 As String
    Public JobNumber2 As String
    Public JobNumber3 As String
    Public JobNumber4 As String
    Public JobNumber5 As String
    Public JobNumber6 As String
    Public JobNumber7 As String
    ''' <summary>
    ''' Bare DesJbNo text, used in the per-slot UPDATE filters together with ProjNClean.
    ''' </summary>
    Public JobNumber1Clean As String
    Public JobNumber2Clean As String
    Public JobNumber3Clean As String
    Public JobNumber4Clean As String
    Public JobNumber5Clean As String
    Public JobNumber6Clean As String
    Public JobNumber7Clean As String
    ''' <summary>
    ''' DesUnit of each slot as a whole number; it stays 0 when the cell text is not numeric.
    ''' </summary>
    Public SqFt1 As Long
    Public SqFt2 As Long
    Public SqFt3 As Long
    Public SqFt4 As Long
    Public SqFt5 As Long
    Public SqFt6 As Long
    Public SqFt7 As Long

    ''' <summary>
    ''' Number of checked rows copied into slots. BuildJCTempTable uses it to decide which of the
    ''' seven amount columns get job data and which are set to 0.
    ''' </summary>
    Public JobCount As Long

    ''' <summary>
    ''' Only ever set to 0 in this form; nothing shown here computes it.
    ''' </summary>
    Public RptColAvg As Double

    ''' <summary>
    ''' Report caption text, chosen from the Actual or Estimated radio button on each OK click.
    ''' </summary>
    Public BasedOn As String
    ''' <summary>
    ''' Copied from txtDescription on each OK click; it is empty if the user typed nothing.
    ''' </summary>
    Public ReportName As String

  
    ''' <summary>
    ''' Loads the project and description tables into frmMain's shared data set and binds the grid
    ''' to the description table, so the rows the user checks are JCDes rows.
    ''' </summary>
    Private Sub frmJCRptComp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        gfn_EnterTab(Me) 'sets the Enter Key = Tab key / traverse this form
        daJCPRJAdapter.Fill(frmMain.CometDataSet.JCPRJ)
        daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
        Me.grdEX1.SetDataBinding(frmMain.CometDataSet, "JCDes")

        SetDefaultOutputOption()
        Me.cboReportsDest.SelectedIndex = 0
        ' The option saved by the last run replaces the 0 set just above, so the destination list
        ' opens on the user's previous choice.
        Me.cboReportsDest.SelectedIndex = frmMain.g_SelectedOutputOption
        Me.cboPhaseStatus.SelectedIndex = 3
        txtDescription.Text = ""
        ' Actual (JTD) costs are the default basis; the Estimated button starts unchecked.
        rdbnJTD.Checked = True
        rdbtnEst.Checked = False

        ' Setting Row is skipped on an empty grid, so the first row is selected only when one
        ' exists.
        If Me.grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If
        txtDescription.Focus()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub frmJCRptComp_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Checks that at least one job is ticked, then runs the whole pipeline in order: reset, slot
    ''' fill, temp table rebuild, report display. The buttons stay disabled and the wait cursor
    ''' stays on while the database work runs.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim grdRows As Janus.Windows.GridEX.GridEXRow()
        ' Only checked rows count here; the highlighted row alone is not enough.
        grdRows = Me.grdEX1.GetCheckedRows()

        If grdRows.Length = 0 Then
            MsgBox("You need to select a job.", vbOKOnly, "Comparison Report")
            Me.grdEX1.Focus()
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Me.btnOK.Enabled = False
        Me.btnCancel.Enabled = False

        ' Clears every per-slot field before filling, so a run with fewer jobs than the last one
        ' leaves no old values in the unused slots.
        ResetAllUsedValues()
        ' The reset also clears SelectedPhase, so it is restored from the first checked row and
        ' later check events still compare against the same phase.
        SelectedPhase = grdRows(0).Cells("desPhase").Value

        ' BasedOn and ReportName are set after the reset, which would otherwise blank them.
        Me.ReportName = Me.txtDescription.Text

        If Me.rdbnJTD.Checked = True Then
            BasedOn = "Based on Actual Costs"
        ElseIf Me.rdbtnEst.Checked = True Then
            BasedOn = "Based on Estimated Costs"
        End If

        ' Fills the slots and rebuilds JCTemp before the report is shown.
        SetupReportSQL()

        frmMain.g_ReportName = "JCComp.rpt"
        frmGNReportView.Text = "Job Phase - Job Cost Comparison"
        ' Saved on frmMain so the next load of this form starts on the same destination.
        frmMain.g_SelectedOutputOption = Me.cboReportsDest.SelectedIndex
        ShowJCReport("frmJCRptComp")

        ' Buttons and cursor are restored only after ShowJCReport returns.
        btnOK.Enabled = True
        btnCancel.Enabled = True
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Sets DialogResult to Cancel; nothing is rebuilt or reported.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Keeps the checked rows to one desPhase and to at most seven. Example: rows A and B have
    ''' phase X and row C has phase Y. Checking A sets SelectedPhase to X, and checking B matches.
    ''' Checking C shows the message once and unchecks C.
    ''' </summary>
    Private Sub grdEX1_RowCheckStateChanged(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowCheckStateChangeEventArgs) Handles grdEX1.RowCheckStateChanged
        Dim warnmsg As String = ""
        Dim grdRows As Janus.Windows.GridEX.GridEXRow()
        grdRows = Me.grdEX1.GetCheckedRows()
        ' With no rows left checked, both phase values are cleared, so the next checked row sets a
        ' new phase.
        If grdRows.Length >= 1 Then
            If SelectedPhase = "" Then
                SelectedPhase = grdEX1.CurrentRow.Cells("desPhase").Value
            Else
                ' CurrentRow is the row just checked or unchecked; its desPhase is compared with
                ' the first phase.
                SelectingPhase = grdEX1.CurrentRow.Cells("desPhase").Value

                If Not SelectedPhase = "" And Not SelectingPhase = "" Then
                    If Not SelectedPhase = SelectingPhase Then
                        If SelectMSG = False Then
                            MsgBox("You can only select jobs that are assigned to the same phase dictionary. (" + SelectedPhase + ")", vbExclamation, "Comparison Report")
                            SelectMSG = True
                            ' Unchecking here keeps a mismatched row out. SelectMSG is left True
                            ' on this exit, so the mismatch branch does not run again until a
                            ' later event reaches the end and resets it.
                            grdEX1.CurrentRow.IsChecked = False
                            Exit Sub
                        End If
                    End If
                End If
            End If
        Else
            SelectedPhase = ""
            SelectingPhase = ""
        End If

        'Making sure that no more than 7 jobs are selected at one time
        Dim objRow As Janus.Windows.GridEX.GridEXRow
        objRow = grdEX1.CurrentRow
        ' Checking an eighth row makes the count 8, so that row is unchecked and seven remain.
        If grdRows.Length > 7 Then
            objRow.IsChecked = False
        End If
        SelectMSG = False
    End Sub

    ''' <summary>
    ''' Turns the checked rows into the SQL lists and the numbered slots, then rebuilds JCTemp. It
    ''' does nothing when no rows are checked.
    ''' </summary>
    Private Sub SetupReportSQL()
        Dim grdRows As Janus.Windows.GridEX.GridEXRow()
        Dim objRow As Janus.Windows.GridEX.GridEXRow
        Dim NumRows As Long = 0

        grdRows = Me.grdEX1.GetCheckedRows()

        If grdRows.Length = 0 Then
            Exit Sub
        Else
            SelectedPrjs = "("
            SelectedJobs = "("
            ' Every checked row goes into both lists. Only the first seven also fill a slot, and
            ' the grid handler keeps the count at seven or fewer.
            For Each objRow In grdRows
                SelectedPrjs = SelectedPrjs & objRow.Cells("DesPrNo").Text & ","
                SelectedJobs = SelectedJobs & objRow.Cells("DesJbNo").Text & ","
                NumRows = NumRows + 1
                ' NumRows is already incremented, so the first row lands in Case 1.
                Select Case NumRows
                    Case 1
                        Proj1 = "P=" & objRow.Cells("DesPrNo").Text
                        JobNumber1 = "J=" & objRow.Cells("DesJbNo").Text
                        Lot1 = objRow.Cells("DesLoNo").Text
                        Job1 = objRow.Cells("DesName").Text
                        Proj1Clean = objRow.Cells("DesPrNo").Text
                        JobNumber1Clean = objRow.Cells("DesJbNo").Text
                        ' DesUnit text is converted implicitly to Long. Text that is not
                        ' numeric, including an empty cell, leaves the value at 0.
                        If IsNumeric(objRow.Cells("DesUnit").Text) Then SqFt1 = objRow.Cells("DesUnit").Text
                    Case 2
                        Proj2 = "P=" & objRow.Cells("DesPrNo").Text
                        JobNumber2 = "J=" & objRow.Cells("DesJbNo").Text
                        Lot2 = objRow.Cells("DesLoNo").Text
                        Job2 = objRow.Cells("DesName").Text
                        Proj2Clean = objRow.Cells("DesPrNo").Text
                        JobNumber2Clean = objRow.Cells("DesJbNo").Text
                        If IsNumeric(objRow.Cells("DesUnit").Text) Then SqFt2 = objRow.Cells("DesUnit").Text
                    Case 3
                        Proj3 = "P=" & objRow.Cells("DesPrNo").Text
                        JobNumber3 = "J=" & objRow.Cells("DesJbNo").Text
                        Lot3 = objRow.Cells("DesLoNo").Text
                        Job3 = objRow.Cells("DesName").Text
                        Proj3Clean = objRow.Cells("DesPrNo").Text
                        JobNumber3Clean = objRow.Cells("DesJbNo").Text
                        If IsNumeric(objRow.Cells("DesUnit").Text) Then SqFt3 = objRow.Cells("DesUnit").Text
                    Case 4
                        Proj4 = "P=" & objRow.Cells("DesPrNo").Text
                        JobNumber4 = "J=" & objRow.Cells("DesJbNo").Text
                        Lot4 = objRow.Cells("DesLoNo").Text
                        Job4 = objRow.Cells("DesName").Text
                        Proj4Clean = objRow.Cells("DesPrNo").Text
                        JobNumber4Clean = objRow.Cells("DesJbNo").Text
                        If IsNumeric(objRow.Cells("DesUnit").Text) Then SqFt4 = objRow.Cells("DesUnit").Text
                    Case 5
                        Proj5 = "P=" & objRow.Cells("DesPrNo").Text
                        JobNumber5 = "J=" & objRow.Cells("DesJbNo").Text
                        Lot5 = objRow.Cells("DesLoNo").Text
                        Job5 = objRow.Cells("DesName").Text
                        Proj5Clean = objRow.Cells("DesPrNo").Text
                        JobNumber5Clean = objRow.Cells("DesJbNo").Text
                        If IsNumeric(objRow.Cells("DesUnit").Text) Then SqFt5 = objRow.Cells("DesUnit").Text
                    Case 6
                        Proj6 = "P=" & objRow.Cells("DesPrNo").Text
                        JobNumber6 = "J=" & objRow.Cells("DesJbNo").Text
                        Lot6 = objRow.Cells("DesLoNo").Text
                        Job6 = objRow.Cells("DesName").Text
                        Proj6Clean = objRow.Cells("DesPrNo").Text
                        JobNumber6Clean = objRow.Cells("DesJbNo").Text
                        If IsNumeric(objRow.Cells("DesUnit").Text) Then SqFt6 = objRow.Cells("DesUnit").Text
                    Case 7
                        Proj7 = "P=" & objRow.Cells("DesPrNo").Text
                        JobNumber7 = "J=" & objRow.Cells("DesJbNo").Text
                        Lot7 = objRow.Cells("DesLoNo").Text
                        Job7 = objRow.Cells("DesName").Text
                        Proj7Clean = objRow.Cells("DesPrNo").Text
                        JobNumber7Clean = objRow.Cells("DesJbNo").Text
                        If IsNumeric(objRow.Cells("DesUnit").Text) Then SqFt7 = objRow.Cells("DesUnit").Text
                End Select
            Next
            ' Drops the trailing comma before closing the list. Example: rows with DesPrNo 10 and
            ' 12 give (10,12, which becomes (10,12 and then (10,12).
            SelectedPrjs = SelectedPrjs.Substring(0, SelectedPrjs.Length - 1)
            SelectedJobs = SelectedJobs.Substring(0, SelectedJobs.Length - 1)
            SelectedPrjs = SelectedPrjs + ")"
            SelectedJobs = SelectedJobs + ")"

            ' JobCount equals the number of checked rows, so BuildJCTempTable knows how many slots
            ' hold data.
            JobCount = NumRows

            BuildJCTempTable()
        End If
    End Sub

    ''' <summary>
    ''' Blanks the phase tracking, all seven slots and the report captions. It is called at the
    ''' start of btnOK_Click, before any of them is set for the new run.
    ''' </summary>
    Private Sub ResetAllUsedValues()
        SelectedPhase = ""
        SelectingPhase = ""
        SelectMSG = False
        Job1 = ""
        Job2 = ""
        Job3 = ""
        Job4 = ""
        Job5 = ""
        Job6 = ""
        Job7 = ""
        Proj1 = ""
        Proj2 = ""
        Proj3 = ""
        Proj4 = ""
        Proj5 = ""
        Proj6 = ""
        Proj7 = ""
        Lot1 = ""
        Lot2 = ""
        Lot3 = ""
        Lot4 = ""
        Lot5 = ""
        Lot6 = ""
        Lot7 = ""
        JobNumber1 = ""
        JobNumber2 = ""
        JobNumber3 = ""
        JobNumber4 = ""
        JobNumber5 = ""
        JobNumber6 = ""
        JobNumber7 = ""
        Proj1Clean = ""
        Proj2Clean = ""
        Proj3Clean = ""
        Proj4Clean = ""
        Proj5Clean = ""
        Proj6Clean = ""
        Proj7Clean = ""
        JobNumber1Clean = ""
        JobNumber2Clean = ""
        JobNumber3Clean = ""
        JobNumber4Clean = ""
        JobNumber5Clean = ""
        JobNumber6Clean = ""
        JobNumber7Clean = ""
        SqFt1 = 0
        SqFt2 = 0
        SqFt3 = 0
        SqFt4 = 0
        SqFt5 = 0
        SqFt6 = 0
        SqFt7 = 0
        JobCount = 0
        RptColAvg = 0
        BasedOn = ""
        ReportName = ""
    End Sub

    ''' <summary>
    ''' Rebuilds JCTemp with one row per phase used by the selected jobs and one amount column per
    ''' slot. The steps run in order: empty the table, insert the phases, then fill Job1Amt to
    ''' Job7Amt from JCJPH.
    ''' </summary>
    Private Sub BuildJCTempTable()
        Dim NumberOfCheckedRows As Long
        Dim SQLStr As String
        Dim SQLStr1 As String
        Dim SQLStr2 As String
        Dim SQLStr3 As String
        Dim SQLStr4 As String
        Dim SQLStr5 As String
        Dim SQLStr6 As String
        Dim SQLStrTemp As String

        Using oleDbcon As New OleDb.OleDbConnection(frmMain.g_CompanyConnection)
            ' Removes every row left from an earlier run before the insert; the value returned by
            ' ExecuteScalar is not used.
            Using cmdDelete As New OleDb.OleDbCommand("Delete * From JCTemp", oleDbcon)
                oleDbcon.Open()
                cmdDelete.CommandType = CommandType.Text
                cmdDelete.ExecuteScalar()
                oleDbcon.Close()
            End Using
        End Using

        ' DISTINCT gives one JCTemp row per phase number and description found in JCJPH for the
        ' selected jobs. The two In tests are separate, so a JCJPH row qualifies when its job
        ' number is in SelectedJobs and its project number is in SelectedPrjs, without pairing the
        ' two.
        SQLStrTemp = "INSERT INTO JCTemp ( JPhPhNo, JPhDesc )"
        SQLStrTemp = SQLStrTemp + " SELECT DISTINCT jcjph.JPhPhNo, jcjph.JPhDesc"
        SQLStrTemp = SQLStrTemp + " From JCJPH"
        SQLStrTemp = SQLStrTemp + " WHERE (((jcjph.JPhJbNo) In " + SelectedJobs + ") AND ((jcjph.JPhPrNo) In " + SelectedPrjs + "))"

        Using oleDbcon As New OleDb.OleDbConnection(frmMain.g_CompanyConnection)
            Using cmdInsert As New OleDb.OleDbCommand(SQLStrTemp, oleDbcon)
                oleDbcon.Open()
                cmdInsert.CommandType = CommandType.Text
                cmdInsert.ExecuteScalar()
                oleDbcon.Close()
            End Using
        End Using

        NumberOfCheckedRows = JobCount
        SQLStr = ""
        SQLStr1 = ""
        SQLStr2 = ""
        SQLStr3 = ""
        SQLStr4 = ""
        SQLStr5 = ""
        SQLStr6 = ""

        ' One connection serves all the updates. It is opened only in Case 1, so every later case
        ' relies on Case 1 having run first in the loop.
        Using oledbcon As New OleDb.OleDbConnection(frmMain.g_CompanyConnection)
            ' RowNumber 0 matches no Case, so the first pass does nothing; passes 1 to 7 fill the
            ' matching amount column. The Estimated radio button is read on each pass and chooses
            ' JPhEstD; otherwise JPhJTDD is used.
            For RowNumber As Long = 0 To 7
                If Me.rdbtnEst.Checked = True Then
                    Select Case RowNumber
                        Case 1
                            ' Copies each JCJPH amount for slot 1's project and job into the
                            ' JCTemp row with the same phase number. Slot 1 has no JobCount test
                            ' because btnOK_Click requires at least one checked row.
                            SQLStr = "UPDATE JCTemp RIGHT JOIN JCJPH ON JCTemp.JPhPhNo = JCJPH.JPhPhNo SET JCTemp.Job1Amt = JCJPH.JPhEstD"
                            SQLStr = SQLStr + " WHERE (((JCJPH.JPhPrNo)=" + Proj1Clean + ") AND ((JCJPH.JPhJbNo)=" + JobNumber1Clean + "))"
                            Using cmdJob1 As New OleDb.OleDbCommand(SQLStr, oledbcon)
                                oledbcon.Open()
                                cmdJob1.CommandType = CommandType.Text
                                cmdJob1.ExecuteScalar()
                            End Using
                            ' JCTemp phases that slot 1's job lacks get no value from the join and
                            ' stay Null; this sets them to 0.
                            SQLStr = "UPDATE JCTemp SET JCTemp.Job1Amt = 0 WHERE (((JCTemp.Job1Amt) Is Null))"
                            Using cmdJob1 As New OleDb.OleDbCommand(SQLStr, oledbcon)
                                cmdJob1.CommandType = CommandType.Text
                                cmdJob1.ExecuteScalar()
                            End Using
                        Case 2
                            ' Slots beyond JobCount get 0 in every row. Example: with JobCount 3,
                            ' columns 4 to 7 take the Else branch and are zeroed.
                            If JobCount >= 2 Then
                                SQLStr1 = "UPDATE JCTemp RIGHT JOIN JCJPH ON JCTemp.JPhPhNo = JCJPH.JPhPhNo SET JCTemp.Job2Amt = JCJPH.JPhEstD"
                                SQLStr1 = SQLStr1 + " WHERE (((JCJPH.JPhPrNo)=" + Proj2Clean + ") AND ((JCJPH.JPhJbNo)=" + JobNumber2Clean + "))"
                            Else
                                SQLStr1 = "UPDATE JCTemp SET JCTemp.Job2Amt = 0"
                            End If
                            Using cmdJob2 As New OleDb.OleDbCommand(SQLStr1, oledbcon)
                                cmdJob2.CommandType = CommandType.Text
                                cmdJob2.ExecuteScalar()
                            End Using
                            ' Phases this job lacks are left Null by the join and are set to 0
                            ' here. After the Else branch nothing is Null, so this finds no rows.
                            SQLStr1 = "UPDATE JCTemp SET JCTemp.Job2Amt = 0 WHERE (((JCTemp.Job2Amt) Is Null))"
                            Using cmdJob2 As New OleDb.OleDbCommand(SQLStr1, oledbcon)
                                cmdJob2.CommandType = CommandType.Text
                                cmdJob2.ExecuteScalar()
                            End Using
                        Case 3
                            If JobCount >= 3 Then
                                SQLStr2 = "UPDATE JCTemp RIGHT JOIN JCJPH ON JCTemp.JPhPhNo = JCJPH.JPhPhNo SET JCTemp.Job3Amt = JCJPH.JPhEstD"
                                SQLStr2 = SQLStr2 + " WHERE (((JCJPH.JPhPrNo)=" + Proj3Clean + ") AND ((JCJPH.JPhJbNo)=" + JobNumber3Clean + "))"
                            Else
                                SQLStr2 = "UPDATE JCTemp SET JCTemp.Job3Amt = 0"
                            End If
                            Using cmdJob3 As New OleDb.OleDbCommand(SQLStr2, oledbcon)
                                cmdJob3.CommandType = CommandType.Text
                                cmdJob3.ExecuteScalar()
                            End Using
                            SQLStr2 = "UPDATE JCTemp SET JCTemp.Job3Amt = 0 WHERE (((JCTemp.Job3Amt) Is Null))"
                            Using cmdJob3 As New OleDb.OleDbCommand(SQLStr2, oledbcon)
                                cmdJob3.CommandType = CommandType.Text
                                cmdJob3.ExecuteScalar()
                            End Using
                        Case 4
                            If JobCount >= 4 Then
                                SQLStr3 = "UPDATE JCTemp RIGHT JOIN JCJPH ON JCTemp.JPhPhNo = JCJPH.JPhPhNo SET JCTemp.Job4Amt = JCJPH.JPhEstD"
                                ' Same pattern as slot 2, for project and job of slot 4.
                                SQLStr3 = SQLStr3 + " WHERE (((JCJPH.JPhPrNo)=" + Proj4Clean + ") AND ((JCJPH.JPhJbNo)=" + JobNumber4Clean + "))"
                            Else
                                SQLStr3 = "UPDATE JCTemp SET JCTemp.Job4Amt = 0"
                            End If
                            Using cmdJob4 As New OleDb.OleDbCommand(SQLStr3, oledbcon)
                                cmdJob4.CommandType = CommandType.Text
                                cmdJob4.ExecuteScalar()
                            End Using
                            SQLStr3 = "UPDATE JCTemp SET JCTemp.Job4Amt = 0 WHERE (((JCTemp.Job4Amt) Is Null))"
                            Using cmdJob4 As New OleDb.OleDbCommand(SQLStr3, oledbcon)
                                cmdJob4.CommandType = CommandType.Text
                                cmdJob4.ExecuteScalar()
                            End Using
                        Case 5
                            If JobCount >= 5 Then
                                SQLStr4 = "UPDATE JCTemp RIGHT JOIN JCJPH ON JCTemp.JPhPhNo = JCJPH.JPhPhNo SET JCTemp.Job5Amt = JCJPH.JPhEstD"
                                SQLStr4 = SQLStr4 + " WHERE (((JCJPH.JPhPrNo)=" + Proj5Clean + ") AND ((JCJPH.JPhJbNo)=" + JobNumber5Clean + "))"
                            Else
                                SQLStr4 = "UPDATE JCTemp SET JCTemp.Job5Amt = 0"
                            End If
                            Using cmdJob5 As New OleDb.OleDbCommand(SQLStr4, oledbcon)
                                cmdJob5.CommandType = CommandType.Text
                                cmdJob5.ExecuteScalar()
                            End Using
                            SQLStr4 = "UPDATE JCTemp SET JCTemp.Job5Amt = 0 WHERE (((JCTemp.Job5Amt) Is Null))"
                            Using cmdJob5 As New OleDb.OleDbCommand(SQLStr4, oledbcon)
                                cmdJob5.CommandType = CommandType.Text
                                cmdJob5.ExecuteScalar()
                            End Using
                        Case 6
                            If JobCount >= 6 Then
                                SQLStr5 = "UPDATE JCTemp RIGHT JOIN JCJPH ON JCTemp.JPhPhNo = JCJPH.JPhPhNo SET JCTemp.Job6Amt = JCJPH.JPhEstD"
                                SQLStr5 = SQLStr5 + " WHERE (((JCJPH.JPhPrNo)=" + Proj6Clean + ") AND ((JCJPH.JPhJbNo)=" + JobNumber6Clean + "))"
                            Else
                                SQLStr5 = "UPDATE JCTemp SET JCTemp.Job6Amt = 0"
                            End If
                            Using cmdJob6 As New OleDb.OleDbCommand(SQLStr5, oledbcon)
                                cmdJob6.CommandType = CommandType.Text
                                cmdJob6.ExecuteScalar()
                            End Using
                            SQLStr5 = "UPDATE JCTemp SET JCTemp.Job6Amt = 0 WHERE (((JCTemp.Job6Amt) Is Null))"
                            Using cmdJob6 As New OleDb.OleDbCommand(SQLStr5, oledbcon)
                                cmdJob6.CommandType = CommandType.Text
                                cmdJob6.ExecuteScalar()
                            End Using
                        Case 7
                            ' The last slot; with JobCount 7 every column gets job data and no
                            ' Else branch runs.
                            If JobCount >= 7 Then
                                SQLStr6 = "UPDATE JCTemp RIGHT JOIN JCJPH ON JCTemp.JPhPhNo = JCJPH.JPhPhNo SET JCTemp.Job7Amt = JCJPH.JPhEstD"
                                SQLStr6 = SQLStr6 + " WHERE (((JCJPH.JPhPrNo)=" + Proj7Clean + ") AND ((JCJPH.JPhJbNo)=" + JobNumber7Clean + "))"
                            Else
                                SQLStr6 = "UPDATE JCTemp SET JCTemp.Job7Amt = 0"
                            End If
                            Using cmdJob7 As New OleDb.OleDbCommand(SQLStr6, oledbcon)
                                cmdJob7.CommandType = CommandType.Text
                                cmdJob7.ExecuteScalar()
                            End Using
                            SQLStr6 = "UPDATE JCTemp SET JCTemp.Job7Amt = 0 WHERE (((JCTemp.Job7Amt) Is Null))"
                            Using cmdJob7 As New OleDb.OleDbCommand(SQLStr6, oledbcon)
                                cmdJob7.CommandType = CommandType.Text
                                cmdJob7.ExecuteScalar()
                            End Using
                    End Select
                Else ' this is JTD; User chose to run report using JTD                        
                    ' Same seven steps as the estimate branch, reading JPhJTDD instead of JPhEstD.
                    Select Case RowNumber
                        Case 1
                            SQLStr = "UPDATE JCTemp RIGHT JOIN JCJPH ON JCTemp.JPhPhNo = JCJPH.JPhPhNo SET JCTemp.Job1Amt = JCJPH.JPhJTDD"
                            SQLStr = SQLStr + " WHERE (((JCJPH.JPhPrNo)=" + Proj1Clean + ") AND ((JCJPH.JPhJbNo)=" + JobNumber1Clean + "))"
                            Using cmdJob1 As New OleDb.OleDbCommand(SQLStr, oledbcon)
                                ' Opens the shared connection, as Case 1 does in the estimate
                                ' branch; Cases 2 to 7 below reuse it.
                                oledbcon.Open()
                                cmdJob1.CommandType = CommandType.Text
                                cmdJob1.ExecuteScalar()
                            End Using
                            ' Zero-fills slot 1's Null amounts, so the report always gets numbers
                            ' for every phase row.
                            SQLStr = "UPDATE JCTemp SET JCTemp.Job1Amt = 0 WHERE (((JCTemp.Job1Amt) Is Null))"
                            Using cmdJob1 As New OleDb.OleDbCommand(SQLStr, oledbcon)
                                cmdJob1.CommandType = CommandType.Text
                                cmdJob1.ExecuteScalar()
                            End Using
                        Case 2
                            ' Example: with JobCount 1, this and every later case take the Else
                            ' branch and zero their whole column.
                            If JobCount >= 2 Then
                                SQLStr1 = "UPDATE JCTemp RIGHT JOIN JCJPH ON JCTemp.JPhPhNo = JCJPH.JPhPhNo SET JCTemp.Job2Amt = JCJPH.JPhJTDD"
                                SQLStr1 = SQLStr1 + " WHERE (((JCJPH.JPhPrNo)=" + Proj2Clean + ") AND ((JCJPH.JPhJbNo)=" + JobNumber2Clean + "))"
                            Else
                                SQLStr1 = "UPDATE JCTemp SET JCTemp.Job2Amt = 0"
                            End If
                            Using cmdJob2 As New OleDb.OleDbCommand(SQLStr1, oledbcon)
                                cmdJob2.CommandType = CommandType.Text
                                cmdJob2.ExecuteScalar()
                            End Using
                            SQLStr1 = "UPDATE JCTemp SET JCTemp.Job2Amt = 0 WHERE (((JCTemp.Job2Amt) Is Null))"
                            Using cmdJob2 As New OleDb.OleDbCommand(SQLStr1, oledbcon)
                                cmdJob2.CommandType = CommandType.Text
                                cmdJob2.ExecuteScalar()
                            End Using
                        Case 3
                            If JobCount >= 3 Then
                                SQLStr2 = "UPDATE JCTemp RIGHT JOIN JCJPH ON JCTemp.JPhPhNo = JCJPH.JPhPhNo SET JCTemp.Job3Amt = JCJPH.JPhJTDD"
                                SQLStr2 = SQLStr2 + " WHERE (((JCJPH.JPhPrNo)=" + Proj3Clean + ") AND ((JCJPH.JPhJbNo)=" + JobNumber3Clean + "))"
                            Else
                                SQLStr2 = "UPDATE JCTemp SET JCTemp.Job3Amt = 0"
                            End If
                            Using cmdJob3 As New OleDb.OleDbCommand(SQLStr2, oledbcon)
                                cmdJob3.CommandType = CommandType.Text
                                cmdJob3.ExecuteScalar()
                            End Using
                            SQLStr2 = "UPDATE JCTemp SET JCTemp.Job3Amt = 0 WHERE (((JCTemp.Job3Amt) Is Null))"
                            Using cmdJob3 As New OleDb.OleDbCommand(SQLStr2, oledbcon)
                                cmdJob3.CommandType = CommandType.Text
                                cmdJob3.ExecuteScalar()
                            End Using
                        Case 4
                            If JobCount >= 4 Then
                                SQLStr3 = "UPDATE JCTemp RIGHT JOIN JCJPH ON JCTemp.JPhPhNo = JCJPH.JPhPhNo SET JCTemp.Job4Amt = JCJPH.JPhJTDD"
                                SQLStr3 = SQLStr3 + " WHERE (((JCJPH.JPhPrNo)=" + Proj4Clean + ") AND ((JCJPH.JPhJbNo)=" + JobNumber4Clean + "))"
                            Else
                                SQLStr3 = "UPDATE JCTemp SET JCTemp.Job4Amt = 0"
                            End If
                            Using cmdJob4 As New OleDb.OleDbCommand(SQLStr3, oledbcon)
                                cmdJob4.CommandType = CommandType.Text
                                cmdJob4.ExecuteScalar()
                            End Using
                            SQLStr3 = "UPDATE JCTemp SET JCTemp.Job4Amt = 0 WHERE (((JCTemp.Job4Amt) Is Null))"
                            Using cmdJob4 As New OleDb.OleDbCommand(SQLStr3, oledbcon)
                                cmdJob4.CommandType = CommandType.Text
                                cmdJob4.ExecuteScalar()
                            End Using
                        Case 5
                            If JobCount >= 5 Then
                                SQLStr4 = "UPDATE JCTemp RIGHT JOIN JCJPH ON JCTemp.JPhPhNo = JCJPH.JPhPhNo SET JCTemp.Job5Amt = JCJPH.JPhJTDD"
                                SQLStr4 = SQLStr4 + " WHERE (((JCJPH.JPhPrNo)=" + Proj5Clean + ") AND ((JCJPH.JPhJbNo)=" + JobNumber5Clean + "))"
                            Else
                                SQLStr4 = "UPDATE JCTemp SET JCTemp.Job5Amt = 0"
                            End If
                            Using cmdJob5 As New OleDb.OleDbCommand(SQLStr4, oledbcon)
                                cmdJob5.CommandType = CommandType.Text
                                cmdJob5.ExecuteScalar()
                            End Using
                            SQLStr4 = "UPDATE JCTemp SET JCTemp.Job5Amt = 0 WHERE (((JCTemp.Job5Amt) Is Null))"
                            Using cmdJob5 As New OleDb.OleDbCommand(SQLStr4, oledbcon)
                                cmdJob5.CommandType = CommandType.Text
                                cmdJob5.ExecuteScalar()
                            End Using
                        Case 6
                            If JobCount >= 6 Then
                                SQLStr5 = "UPDATE JCTemp RIGHT JOIN JCJPH ON JCTemp.JPhPhNo = JCJPH.JPhPhNo SET JCTemp.Job6Amt = JCJPH.JPhJTDD"
                                SQLStr5 = SQLStr5 + " WHERE (((JCJPH.JPhPrNo)=" + Proj6Clean + ") AND ((JCJPH.JPhJbNo)=" + JobNumber6Clean + "))"
                            Else
                                SQLStr5 = "UPDATE JCTemp SET JCTemp.Job6Amt = 0"
                            End If
                            Using cmdJob6 As New OleDb.OleDbCommand(SQLStr5, oledbcon)
                                cmdJob6.CommandType = CommandType.Text
                                cmdJob6.ExecuteScalar()
                            End Using
                            SQLStr5 = "UPDATE JCTemp SET JCTemp.Job6Amt = 0 WHERE (((JCTemp.Job6Amt) Is Null))"
                            Using cmdJob6 As New OleDb.OleDbCommand(SQLStr5, oledbcon)
                                cmdJob6.CommandType = CommandType.Text
                                cmdJob6.ExecuteScalar()
                            End Using
                        Case 7
                            ' With fewer than seven jobs, Job7Amt is zeroed across all JCTemp
                            ' rows.
                            If JobCount >= 7 Then
                                SQLStr6 = "UPDATE JCTemp RIGHT JOIN JCJPH ON JCTemp.JPhPhNo = JCJPH.JPhPhNo SET JCTemp.Job7Amt = JCJPH.JPhJTDD"
                                SQLStr6 = SQLStr6 + " WHERE (((JCJPH.JPhPrNo)=" + Proj7Clean + ") AND ((JCJPH.JPhJbNo)=" + JobNumber7Clean + "))"
                            Else
                                SQLStr6 = "UPDATE JCTemp SET JCTemp.Job7Amt = 0"
                            End If
                            Using cmdJob7 As New OleDb.OleDbCommand(SQLStr6, oledbcon)
                                cmdJob7.CommandType = CommandType.Text
                                cmdJob7.ExecuteScalar()
                            End Using
                            ' Final Null cleanup; after this pass all seven amount columns hold a
                            ' number in every JCTemp row.
                            SQLStr6 = "UPDATE JCTemp SET JCTemp.Job7Amt = 0 WHERE (((JCTemp.Job7Amt) Is Null))"
                            Using cmdJob7 As New OleDb.OleDbCommand(SQLStr6, oledbcon)
                                cmdJob7.CommandType = CommandType.Text
                                cmdJob7.ExecuteScalar()
                            End Using
                    End Select
                End If
            Next
            ' End Using also disposes the connection; these calls end it before the Using block
            ' does.
            oledbcon.Close()
            oledbcon.Dispose()
        End Using
    End Sub

End Class
