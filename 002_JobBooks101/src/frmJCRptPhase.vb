Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports System.XML.XMLReader
Imports System.Xml.XPath

Public Class frmJCRptPhase

    ''' <summary>
    ''' FESTJTDValue holds the caption describing the estimate and JTD filter chosen in
    ''' SetupReportSQL. TempChkFinal holds the projected-final checkbox state.
    ''' </summary>
    Public FESTJTDValue As String
    Public TempPhaseRptTitle As String
    Public TempChkFinal As Boolean
    Private SelectedProject As String
    Private SelectedJobStatus As String

    Private Sub frmJCRptPhase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call gfn_EnterTab(Me)  'Tell the form to respond to the Enter Key

        'Fill Project table
        modGNTableAdapters.daJCPRJAdapter.Fill(frmMain.CometDataSet.JCPRJ)
        modGNTableAdapters.daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)

        ' The job grid binds to JCDes, so JCDES must be filled before this line.
        ' PopulateFilterGrid later narrows it with a filter.
        grdEX1.SetDataBinding(frmMain.CometDataSet, "JCDes")

        'Set Reports Destination to user option
        Call SetDefaultOutputOption()            'reset the value if selection is from context menu
        ' SetDefaultOutputOption runs first so that g_SelectedOutputOption holds the user's
        ' default before it picks the combo index.
        cboReportsDest.SelectedIndex = frmMain.g_SelectedOutputOption

        'Set the check boxes/comboboxes to their default value
        cboJobStatus.SelectedIndex = 2 'All
        cboPhaseStatus.SelectedIndex = 3 'All

        txtProjNo.Text = ""
        txtProjectName.Text = ""
        chkbxWEst.Checked = False
        chkbxWJTD.Checked = False

        chkbxProjFinal.Enabled = False

        ' The caller sets the form title to pick the report. These strings must match those in
        ' btnOK_Click and SetupReportSQL exactly.
        Select Case Me.Text

            Case "Job Phase - Job Cost by Phase", _
                    "Job Cost by Phase - Dollars Only", "Job Cost by Phase - Dollars and Units", _
                    "Job Cost by Phase - By Type Cost", "Job Cost by Phase - Materials", "Job Cost by Phase - Subcontractors", _
                    "Job Cost by Phase - Labor", "Job Cost by Phase - Equipment", _
                    "Job Cost by Phase - Projected Final Cost Summary", "Job Cost by Phase - Costs by Square Ft", _
                    "Job Cost by Phase - Over Estimate", "Job Cost by Phase - Under Estimate", _
                    "Job Cost by Phase - Projected Final - Absolute"

                chkbxWEst.Enabled = True
                lblWEst.Enabled = True
                chkbxWJTD.Enabled = True
                lblWJTD.Enabled = True

            ' VB Select Case does not fall through. This empty case leaves the worksheet with
            ' every checkbox disabled; it does not share the next case's body.
            Case "Job Cost by Phase - Projected Final Cost Worksheet"
            Case "Job Cost by Phase - Cost to Complete Inspection", "Job Cost by Phase - Completed Phases"

                chkbxProjFinal.Enabled = True
                lblProjFinal.Enabled = True

                ' These two reports always run on complete phases, so the status is fixed and
                ' locked.
                cboPhaseStatus.SelectedIndex = 2 'Complete
                cboPhaseStatus.Enabled = False

            Case "Job Cost by Phase - Comparison"

        End Select

        ' The lookup icon and project name are placed 2 pixels right of the project box, so they
        ' follow its width.
        picProjLookup.Left = txtProjNo.Right + 2
        txtProjectName.Left = picProjLookup.Right + 2

        'Fill the junk grid with all jobs for the project
        Call PopulateFilterGrid()          'populate the grid 

        'put cursor in text box
        txtProjNo.Focus()
        txtProjNo.SelectAll()

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub frmJCRptPhase_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Setting DialogResult closes a form that was shown with ShowDialog.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Cursor = Cursors.WaitCursor

        If ValidateForm() = True Then
            ' Set up all the variables above
            Call SetupReportSQL()

            ' A title with no case here leaves g_ReportName and the viewer title unchanged.
            Select Case Me.Text
                Case "Job Phase - Job Cost by Phase"
                    '   this is a workaround since a JobPhase is also a REPORT name and must be prefixed with Job
                    frmMain.g_ReportName = "JCPhase.rpt"
                    frmGNReportView.Text = "Job Phase - Job Cost by Phase"
                Case "Job Cost by Phase - Dollars Only"
                    frmMain.g_ReportName = "JCDol.rpt"
                    frmGNReportView.Text = "Job Cost by Phase - Dollars Only"
                Case "Job Cost by Phase - Dollars and Units"
                    frmMain.g_ReportName = "JCDollars.rpt"
                    frmGNReportView.Text = "Job Cost by Phase - Dollars and Units"
                Case "Job Cost by Phase - By Type Cost"
                    frmMain.g_ReportName = "JCType.rpt"
                    frmGNReportView.Text = "Job Cost by Phase - By Type Cost"
                Case "Job Cost by Phase - Materials"
                    frmMain.g_ReportName = "JCMat.rpt"
                    frmGNReportView.Text = "Job Cost by Phase - Materials"
                    ' Only the JCMat-based reports set TempPhaseRptTitle. For the others it keeps
                    ' whatever value it already had.
                    TempPhaseRptTitle = "Job Cost by Phase - Materials"
                Case "Job Cost by Phase - Subcontractors"
                    frmMain.g_ReportName = "JCMat.rpt" 'need a report name, but JCMat is the generic solution
                    frmGNReportView.Text = "Job Cost by Phase - Subcontractors" 'same for form title
                    TempPhaseRptTitle = "Job Cost by Phase - Subcontractors" 'same for report title
                Case "Job Cost by Phase - Labor"
                    frmMain.g_ReportName = "JCMat.rpt" 'need a report name, but JCMat is the generic solution
                    frmGNReportView.Text = "Job Cost by Phase - Labor" 'same for form title
                    TempPhaseRptTitle = "Job Cost by Phase - Labor" 'same for report title
                Case "Job Cost by Phase - Equipment"
                    frmMain.g_ReportName = "JCMat.rpt" 'need a report name, but JCMat is the generic solution
                    frmGNReportView.Text = "Job Cost by Phase - Equipment" 'same for form title
                    TempPhaseRptTitle = "Job Cost by Phase - Equipment" 'same for report title
                Case "Job Cost by Phase - Projected Final Cost Worksheet"
                    frmMain.g_ReportName = "JCProjWrk.rpt"
                    frmGNReportView.Text = "Job Cost by Phase - Projected Final Cost Worksheet"
                Case "Job Cost by Phase - Projected Final Cost Summary"
                    frmMain.g_ReportName = "JCProjSu.rpt"
                    frmGNReportView.Text = "Job Cost by Phase - Projected Final Cost Summary"
                Case "Job Cost by Phase - Cost to Complete Inspection"
                    frmMain.g_ReportName = "JCIns.rpt"
                    frmGNReportView.Text = "Job Cost by Phase - Cost to Complete Inspection"
                Case "Job Cost by Phase - Completed Phases"
                    frmMain.g_ReportName = "JCCmplph.rpt"
                    frmGNReportView.Text = "Job Cost by Phase - Completed Phases"
                Case "Job Cost by Phase - Costs by Square Ft"
                    frmMain.g_ReportName = "JCSq.rpt"
                    frmGNReportView.Text = "Job Cost by Phase - Costs by Square Ft"
                Case "Job Cost by Phase - Over Estimate"
                    frmMain.g_ReportName = "JCPhase_OverEst.rpt"
                    frmGNReportView.Text = "Job Cost by Phase - Over Estimate"
                Case "Job Cost by Phase - Under Estimate"
                    frmMain.g_ReportName = "JCPhase_UnderEst.rpt"
                    frmGNReportView.Text = "Job Cost by Phase - Under Estimate"
                Case "Job Cost by Phase - Projected Final - Absolute"
                    frmMain.g_ReportName = "JCProjSumCmt.rpt"
                    frmGNReportView.Text = "Job Cost by Phase - Projected Final - Absolute"

            End Select

            ' The chosen destination is stored globally, so the next report dialog defaults to it
            ' in Load.
            frmMain.g_SelectedOutputOption = cboReportsDest.SelectedIndex
            ' The report name, viewer title, SQL and output option must all be set before this
            ' call.
            Call ShowJCReport("frmJCRptPhase")
        End If

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub picProjLookup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picProjLookup.Click
        Dim picProjLookup_Clicked As PictureBox

        ' Determine which picture was clicked on and set the lookup's DestinationField to the control named in its Tag
        picProjLookup_Clicked = CType(sender, PictureBox)
        ' The icon's Tag names the target control ("txtProjNo"). Find searches child controls too,
        ' and index 0 assumes a match exists.
        frmJCProjectLookup.DestinationField = Me.Controls.Find(CStr(picProjLookup_Clicked.Tag), True)(0)

        ' Display the lookup popup form
        frmJCProjectLookup.ShowDialog()

        Me.BringToFront()

        'get Children values
        If txtProjNo.Text <> 0 Then

            Dim SelectedPrjRow As CometDatabaseDataSet.JCPRJRow
            SelectedPrjRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(txtProjNo.Text)

            txtProjectName.Text = GetDBValue(SelectedPrjRow, "PrjName")
            If txtProjNo.Text <> "" Or txtProjNo.Value <> 0 Then
                'Fill the junk grid with all projects
                Call PopulateFilterGrid()   'populate the grid 
            End If
            'Set focus on the job grid so the user can select multiple jobs
            grdEX1.Focus()
            grdEX1.Select()
        End If
    End Sub

    Private Sub txtProjNo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProjNo.DoubleClick
        txtProjNo.SelectAll()
    End Sub

    Private Sub txtProjNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProjNo.GotFocus
        txtProjNo.SelectAll()
    End Sub

    Private Sub txtProjNo_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtProjNo.KeyDown

        If e.KeyCode = Keys.F5 Then

            ' F5 opens the same project lookup as clicking the icon, aimed at this box.
            frmJCProjectLookup.DestinationField = CType(sender, Control)
            frmJCProjectLookup.ShowDialog()

            'bring the form to the front after lookup is done
            Me.BringToFront()

            'get Children values
            Dim SelectedPrjRow As CometDatabaseDataSet.JCPRJRow
            SelectedPrjRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(txtProjNo.Text)

            txtProjectName.Text = GetDBValue(SelectedPrjRow, "PrjName")

            'load the junk grid
            If txtProjNo.Text <> "" Or txtProjNo.Value <> 0 Then
                'Fill the junk grid with all projects
                Call PopulateFilterGrid()   'populate the grid 
            End If

            'Set focus on the job grid so the user can select multiple jobs
            grdEX1.Focus()
            grdEX1.Select()

        End If

    End Sub

    Private Sub txtProjNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProjNo.LostFocus
        'If Project is all blank
        If txtProjNo.Text = "" Then    'if project already is all blanks
            ' Value is set to 0 and the text is then blanked, so the box shows empty while Value
            ' reads 0. ValidateForm and SetupReportSQL treat 0 as "no project".
            txtProjNo.Value = 0
            txtProjNo.Text = ""
            txtProjectName.Text = ""
        End If

        'If project is not all blanks
        If txtProjNo.Text <> "" Then
            ' "0" means no project, so no lookup or grid reload is done.
            If txtProjNo.Text <> "0" Then   'if project already is not zero's or blanks

                Dim SelectedPrjRow As CometDatabaseDataSet.JCPRJRow
                SelectedPrjRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(txtProjNo.Text)

                'get Children values
                txtProjectName.Text = GetDBValue(SelectedPrjRow, "PrjName")

                'load the junk grid
                If txtProjNo.Text <> "" Or txtProjNo.Value <> 0 Then
                    'Fill the junk grid with all projects
                    Call PopulateFilterGrid()   'populate the grid 
                End If

                'Set focus on the job grid so the user can select multiple jobs
                grdEX1.Focus()
                grdEX1.Select()

            End If
        Else
            txtProjectName.Text = ""
            ' This puts the lookup icon back at its normal offset. ValidateForm moves it right to
            ' make room for the error icon.
            picProjLookup.Left = txtProjNo.Right + 2
            ErrorProvider1.Clear()
        End If
    End Sub

    ''' <summary>
    ''' This filters the job grid to the entered project and, unless status is All, to the chosen
    ''' job status.
    ''' </summary>
    Public Sub PopulateFilterGrid()
        'populate the filter grid based on the selected project and job status

        'Set the JobStatus string needed to set the filter properly
        If cboJobStatus.Text = "Open" Then
            ' "0" and "1" match the Value of the Open and Closed items in cboJobStatus and are
            ' compared against the DesStat column.
            SelectedJobStatus = "0"
        ElseIf cboJobStatus.Text = "Closed" Then
            SelectedJobStatus = "1"
        ElseIf cboJobStatus.Text = "All" Then
            SelectedJobStatus = "xx"
        End If

        ' "xx" stands for "All", so only the project condition is applied and job status is
        ' ignored.
        If SelectedJobStatus.ToString = "xx" Then
            'show all records regardless of status and selected project
            SelectedProject = txtProjNo.Text
            Dim conSelectedProject1 As New Janus.Windows.GridEX.GridEXFilterCondition(grdEX1.RootTable.Columns("DesPrNo"), Janus.Windows.GridEX.ConditionOperator.Equal, SelectedProject.ToString)
            Dim conCombinedSelections As Janus.Windows.GridEX.GridEXFilterCondition
            conCombinedSelections = New Janus.Windows.GridEX.GridEXFilterCondition
            conCombinedSelections.AddCondition(conSelectedProject1)
            grdEX1.RootTable.FilterCondition = conCombinedSelections
            grdEX1.Refetch()
        Else
            'get the records for the selected status and project
            SelectedProject = txtProjNo.Text
            Dim conSelectedProject As New Janus.Windows.GridEX.GridEXFilterCondition(grdEX1.RootTable.Columns("DesPrNo"), Janus.Windows.GridEX.ConditionOperator.Equal, SelectedProject.ToString)
            Dim conSelectedJobStatus As New Janus.Windows.GridEX.GridEXFilterCondition(grdEX1.RootTable.Columns("DesStat"), Janus.Windows.GridEX.ConditionOperator.Equal, SelectedJobStatus.ToString)
            Dim conCombinedSelections As Janus.Windows.GridEX.GridEXFilterCondition
            conCombinedSelections = New Janus.Windows.GridEX.GridEXFilterCondition
            conCombinedSelections.AddCondition(conSelectedProject)
            ' Project and status are joined with And, so a job must match both.
            conCombinedSelections.AddCondition(Janus.Windows.GridEX.LogicalOperator.And, conSelectedJobStatus)
            grdEX1.RootTable.FilterCondition = conCombinedSelections
            grdEX1.Refetch()
        End If
    End Sub

    ''' <summary>
    ''' A new status changes the grid filter. The grid reloads only when a project has been entered.
    ''' </summary>
    Private Sub cboJobStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboJobStatus.SelectedIndexChanged
        'When changing the status, need to reload the junk grid filtered on the new status
        If txtProjNo.Text <> "" Or txtProjNo.Value <> 0 Then
            'Fill the junk grid with all projects
            Call PopulateFilterGrid()   'populate the grid 
        End If

    End Sub

    ''' <summary>
    ''' This returns False and flags txtProjNo when a nonzero project is not in JCPRJ. A blank
    ''' project passes as 0.
    ''' </summary>
    Private Function ValidateForm() As Boolean
        ValidateForm = True         '   Assume Success

        'Validate the project number
        If txtProjNo.Text = "" Then    'if project already is all blanks
            txtProjNo.Value = 0
            txtProjNo.Text = ""
        End If

        ' A zero project means all projects and needs no lookup.
        If txtProjNo.Value <> 0 Then

            Dim SelectedPrjRow As CometDatabaseDataSet.JCPRJRow
            SelectedPrjRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(txtProjNo.Text)
            If SelectedPrjRow Is Nothing Then
                ErrorProvider1.Clear()
                picProjLookup.Left = txtProjNo.Right + 16
                ErrorProvider1.SetError(txtProjNo, "Invalid Project")
                ValidateForm = False
                ' Exiting here skips the cursor reset below, but btnOK_Click resets the cursor
                ' itself.
                Exit Function
            Else
                picProjLookup.Left = txtProjNo.Right + 2
                ErrorProvider1.Clear()
            End If
        End If


        Me.Cursor = Cursors.Default
    End Function
    ''' <summary>
    ''' This builds frmMain.g_ReportSQL as a Crystal record selection formula from the form's
    ''' choices, and sets FESTJTDValue and TempChkFinal.
    ''' </summary>
    Private Sub SetupReportSQL()
        '   Set the SQL command to pass to the report viewer
        'Reset the strings each time report previewed
        frmMain.g_ReportSQL = String.Empty
        'set up a gridex checked rows thingy 

        frmMain.g_ReportSQL = " {JCJPH.JPhPhNo} <> 0 "  'basic, all the time sql statement all diems are grouped around, don't look too close

        Select Case Me.Text
            'these are all the reports that work for all phases before a project report is run
            Case "Job Phase - Job Cost by Phase", "Job Cost by Phase - Dollars Only", "Job Cost by Phase - Dollars and Units", _
                    "Job Cost by Phase - By Type Cost", "Job Cost by Phase - Materials", "Job Cost by Phase - Subcontractors", _
                    "Job Cost by Phase - Labor", "Job Cost by Phase - Equipment", _
                    "Job Cost by Phase - Projected Final Cost Summary", "Job Cost by Phase - Costs by Square Ft", _
                    "Job Cost by Phase - Projected Final - Absolute"

                ' The estimate and JTD boxes are enabled in Load only for these titles. When
                ' disabled, they add no criteria.
                If chkbxWEst.Enabled = True Then

                    If chkbxWEst.Checked = True And chkbxWJTD.Checked = True Then
                        ' Crystal formulas evaluate "and" before "or", so this reads as (Est + JTD
                        ' <> 0 and Est > 0) or JTD <> 0. For example, Est 0 and JTD 50 passes
                        ' through the JTD test, and Est 100 and JTD 0 passes through the estimate
                        ' test.
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and (({JCJPH.JPhEstD} + {JCJPH.JPhJtdD}) <> 0 and {JCJPH.JPhEstD} > 0 or {JCJPH.JPhJtdD} <> 0) "
                        FESTJTDValue = "Only Phases With Estimates and/or JTD Cost"
                    ElseIf chkbxWEst.Checked = True And chkbxWJTD.Checked = False Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and ({JCJPH.JPhEstD} + {JCJPH.JPhJtdD}) <> 0 and {JCJPH.JPhEstD} > 0 "
                        FESTJTDValue = "Only Phases With Estimates"
                    ElseIf chkbxWEst.Checked = False And chkbxWJTD.Checked = True Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCJPH.JPhJtdD} <> 0 "
                        FESTJTDValue = "Only Phases With JTD Cost"
                    Else
                        ' With neither box checked, there is no extra filter and the caption stays
                        ' blank.
                        FESTJTDValue = ""
                    End If
                Else
                    FESTJTDValue = ""
                End If

            Case "Job Cost by Phase - Projected Final Cost Worksheet"
            Case "Job Cost by Phase - Cost to Complete Inspection"
                ' TempChkFinal only carries the projected-final checkbox. It adds nothing to the
                ' SQL.
                If chkbxProjFinal.Checked = True Then
                    TempChkFinal = True
                Else
                    TempChkFinal = False
                End If
            Case "Job Cost by Phase - Completed Phases"
                If chkbxProjFinal.Checked = True Then
                    TempChkFinal = True
                Else
                    TempChkFinal = False
                End If
            Case "Job Cost by Phase - Comparison"
            ' This title is not handled in Load, so it gets only the base and project criteria.
            Case "Job Cost by Phase - Estimate Worksheet"
            Case "Job Cost by Phase - Over Estimate"

                ' This keeps phases whose JTD cost exceeds the estimate. For example, Est 1000 and
                ' JTD 1200 is kept, while Est 1000 and JTD 900 is dropped.
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and ({JCJPH.JPhEstD} < {JCJPH.JPhJtdD}) "

                If chkbxWEst.Enabled = True Then
                    If chkbxWEst.Checked = True And chkbxWJTD.Checked = True Then
                        ' Here both boxes checked requires both the estimate and JTD to be
                        ' positive. The general reports above accept either one.
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and ({JCJPH.JPhEstD} > 0) and ({JCJPH.JPhJtdD} > 0) "
                        FESTJTDValue = "Only Phases With Estimates and/or JTD Cost"
                    ElseIf chkbxWEst.Checked = True And chkbxWJTD.Checked = False Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and ({JCJPH.JPhEstD} > 0) "
                        FESTJTDValue = "Only Phases With Estimates"
                    ElseIf chkbxWEst.Checked = False And chkbxWJTD.Checked = True Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and ({JCJPH.JPhJtdD} > 0) "
                        FESTJTDValue = "Only Phases With JTD Cost"
                    Else
                        FESTJTDValue = ""
                    End If
                Else
                    FESTJTDValue = ""
                End If
            Case "Job Cost by Phase - Under Estimate"

                ' This keeps phases still under the estimate. For example, Est 1000 and JTD 900 is
                ' kept.
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and ({JCJPH.JPhEstD} > {JCJPH.JPhJtdD}) "

                If chkbxWEst.Enabled = True Then
                    If chkbxWEst.Checked = True And chkbxWJTD.Checked = True Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and ({JCJPH.JPhEstD} > 0) and ({JCJPH.JPhJtdD} > 0) "
                        FESTJTDValue = "Only Phases With Estimates and/or JTD Cost"
                    ElseIf chkbxWEst.Checked = True And chkbxWJTD.Checked = False Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and ({JCJPH.JPhEstD} > 0) "
                        FESTJTDValue = "Only Phases With Estimates"
                    ElseIf chkbxWEst.Checked = False And chkbxWJTD.Checked = True Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and ({JCJPH.JPhJtdD} > 0) "
                        FESTJTDValue = "Only Phases With JTD Cost"
                    Else
                        FESTJTDValue = ""
                    End If
                Else
                    FESTJTDValue = ""
                End If

        End Select

        'Now that we have the default SQL, add the project criteria
        If Val(txtProjNo.Text) <> 0 Then
            ' The project number is appended as a bare number, with no quotes. This runs only for
            ' a nonzero project, so a zero project reports all projects.
            frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCJPH.JPhPrNo} =  " & txtProjNo.Text & ""

            'Here is the child criteria for the report to pick up
            Dim strChildCriteria As String = ""
            Dim arrCheckedRows As Janus.Windows.GridEX.GridEXRow()

            Dim selectedRow As Janus.Windows.GridEX.GridEXRow

            arrCheckedRows = grdEX1.GetCheckedRows()

            'use the string from above here if there are any
            If arrCheckedRows.Length > 0 Then
                ' This builds a Crystal list filter. For example, checked jobs 3 and 7 give " and
                ' {JCJPH.JPhJbNo} in [3,7]". With no rows checked, no job filter is added, so
                ' every job of the project is reported.
                strChildCriteria = " and {JCJPH.JPhJbNo} in ["
                For Each selectedRow In arrCheckedRows
                    strChildCriteria = strChildCriteria & selectedRow.Cells("DesJbNo").Text & ","
                Next

                ' need to eliminate the last comma on the string before adding the closing parenthesis
                strChildCriteria = strChildCriteria.Substring(0, strChildCriteria.Length - 1)
                ' The trailing comma was cut off above, and "]" closes the list. There is at least
                ' one entry because of the Length check.
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & strChildCriteria & "]"
            End If
        End If

    End Sub
End Class
