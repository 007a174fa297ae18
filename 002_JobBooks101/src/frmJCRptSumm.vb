''' <summary>
''' Collects filters for a family of job cost summary reports, builds a record-selection formula
''' from them and hands off to the shared report viewer. The form's title picks both the report file
''' and which table's project and job fields the formula uses, so one form serves every summary
''' report. Load fills the project and job tables in the shared dataset, and the lookups and
''' validation then search them in memory. On OK, ValidateForm must pass before SetupReportSQL runs;
''' the report name, viewer title, formula and output option are all left in frmMain globals before
''' ShowJCReport is called.
''' </summary>
Public Class frmJCRptSumm

    Private Sub frmJCRptSumm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Set tab orders
        gfn_EnterTab(Me)

        'The following 2 lines speeds up load of the picking results.
        daJCPRJAdapter.Fill(frmMain.CometDataSet.JCPRJ)
        daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)

        ' Set the default Report Output Option
        SetDefaultOutputOption()
        ' Restores the output option remembered in frmMain; btnOK_Click writes the choice back, so
        ' the next report opens with the last destination used.
        cboReportsDest.SelectedIndex = frmMain.g_SelectedOutputOption

        ' Setting the index raises cboJobStatus_SelectedIndexChanged, which disables and clears
        ' the date boxes because only "Closed" enables them.
        cboJobStatus.SelectedIndex = 0 'Default 'Open' job only
        txtProjNo.Text = ""
        txtProjName.Text = ""
        txtJobNo.Text = ""
        txtJobName.Text = ""
        txtRptDateFrom.Text = ""
        txtRptDateTo.Text = ""
        ' Setting -1 raises cboRptType_SelectedIndexChanged, which disables and clears the
        ' supervisor list; it is enabled only when index 1 is chosen.
        cboRptType.SelectedIndex = -1
        cboRptType.Text = ""
        cboSupervisorList.SelectedIndex = -1 ' No Default
        cboSupervisorList.Text = ""

        ' Only the change order report uses the report type choice; index 0 selects the plain
        ' report and leaves the supervisor list disabled.
        If Me.Text = "Job Cost Summary - Job Change Orders" Then
            cboRptType.Enabled = True
            cboRptType.SelectedIndex = 0
        End If

        ' Set initial focus
        cboReportsDest.Focus()

        ' Restore the cursor
        Me.Cursor = Cursors.Default


    End Sub

    Private Sub frmJCRptSumm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Disposes the form as soon as it closes, releasing its controls and data adapters.
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' Setting DialogResult closes the form when it was shown with ShowDialog; no report is
        ' produced.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel

        ' Restore the cursor
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' Set the cursor to an hourglass
        Me.Cursor = Cursors.WaitCursor

        ' When validation fails the error markers set by ValidateForm stay on screen, nothing is
        ' sent to the report, and the cursor is still restored below.
        If ValidateForm() Then

            ' Set the SQL statement to be sent to the report
            SetupReportSQL()

            ' Set the report to be called
            Select Case Me.Text
                Case "Job Cost Summary - Actual Costs"
                    frmMain.g_ReportName = "JCSumm.rpt"
                    frmGNReportView.Text = Me.Text

                Case "Job Cost Summary - Markup Costs"
                    frmMain.g_ReportName = "JCSummMkup.rpt"
                    frmGNReportView.Text = Me.Text

                Case "Job Cost Summary - Billings vs Cost-to-Date"
                    frmMain.g_ReportName = "JCBilled.rpt"
                    frmGNReportView.Text = Me.Text

                Case "Job Cost Summary - Percentage Complete"
                    frmMain.g_ReportName = "JCPerca.rpt"
                    frmGNReportView.Text = Me.Text

                Case "Job Cost Summary - Draw and Profit"
                    frmMain.g_ReportName = "JCGPDS.rpt"
                    frmGNReportView.Text = Me.Text

                Case "Job Cost Summary - Loan Draw Status"
                    frmMain.g_ReportName = "JCLoan.rpt"
                    frmGNReportView.Text = Me.Text

                Case "Job Cost Summary - Draw Equity"
                    frmMain.g_ReportName = "JCDraw.rpt"
                    frmGNReportView.Text = Me.Text

                Case "Job Cost Summary - Job Cost Profile"
                    frmMain.g_ReportName = "JCProfile.rpt"
                    frmGNReportView.Text = Me.Text

                Case "Job Cost Summary - Job List - By Project"
                    frmMain.g_ReportName = "JCJobListbyProj.rpt"
                    frmGNReportView.Text = Me.Text

                Case "Job Cost Summary - Job List - By Job Number"
                    frmMain.g_ReportName = "JCJobListbyJob.rpt"
                    frmGNReportView.Text = Me.Text

                Case "Job Cost Summary - Job List - By Lot Number"
                    frmMain.g_ReportName = "JCJobListbyLot.rpt"
                    frmGNReportView.Text = Me.Text

                Case "Job Cost Summary - Job Change Orders"
                    ' Index 0 gives the plain change order report; any other index, including 1
                    ' which enables the supervisor filter, gives the by-supervisor report and a
                    ' suffixed viewer title.
                    If cboRptType.SelectedIndex = 0 Then
                        frmMain.g_ReportName = "JCChgOrder.rpt"
                        frmGNReportView.Text = Me.Text
                    Else
                        frmMain.g_ReportName = "JCChgOrderSupr.rpt"
                        frmGNReportView.Text = Me.Text & " - By Supervisor"
                    End If

                Case "Job Cost Summary - Job Cost By Type"
                    frmMain.g_ReportName = "JCTypeSumJob.rpt"
                    frmGNReportView.Text = Me.Text

                Case "Job Cost Summary - Job Address Listing"
                    frmMain.g_ReportName = "JCJobAddrList.rpt"
                    frmGNReportView.Text = Me.Text

                Case "Job Cost Summary - Job Recap Report"
                    frmMain.g_ReportName = "JCJobRecap.rpt"
                    frmGNReportView.Text = Me.Text

                Case "Job Cost Summary - Job Status Report"
                    frmMain.g_ReportName = "JCJobStatus.rpt"
                    frmGNReportView.Text = Me.Text

            End Select

            ' Set the global variable to the report output option
            frmMain.g_SelectedOutputOption = cboReportsDest.SelectedIndex

            ' The report name, viewer title, formula and output option are all set in globals by
            ' this point.
            ShowJCReport("frmJCRptSumm")

        End If

        ' Restore the cursor
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub cboJobStatus_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboJobStatus.GotFocus

        ' Each combo and text box reselects itself on focus; the number boxes use SelectAll
        ' instead, so typing replaces the whole value.
        cboJobStatus.Select()

    End Sub

    Private Sub cboReportsDest_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboReportsDest.GotFocus

        cboReportsDest.Select()

    End Sub

    Private Sub cboRptType_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRptType.GotFocus

        cboRptType.Select()

    End Sub

    Private Sub cboRptType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRptType.SelectedIndexChanged
        ' Index 1 is the by-supervisor choice; any other index disables the list and blanks its
        ' text, so SetupReportSQL adds no supervisor term.
        If cboRptType.SelectedIndex = 1 Then
            cboSupervisorList.Enabled = True
            cboSupervisorList.SelectedIndex = -1 ' No Default
        Else
            cboSupervisorList.Enabled = False
            cboSupervisorList.SelectedIndex = -1
            cboSupervisorList.Text = ""
        End If
    End Sub

    Private Sub cboSupervisorList_DroppingDown(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cboSupervisorList.DroppingDown

        Dim selectSQL As String
        Dim da As OleDb.OleDbDataAdapter
        Dim dt As DataTable

        ' Queries the company database each time the list opens, so supervisors added since the
        ' form loaded appear; DISTINCT and ORDER BY give each name once, sorted.
        selectSQL = "SELECT DISTINCT DesSupr FROM JCDes ORDER BY DesSupr ASC"
        da = New OleDb.OleDbDataAdapter(selectSQL, frmMain.g_CompanyConnection)
        dt = New DataTable()
        da.Fill(dt)
        ' Display and value are the same column, so the selected text is the supervisor name used
        ' in the formula.
        cboSupervisorList.DataSource = dt
        cboSupervisorList.DisplayMember = "DesSupr"
        cboSupervisorList.ValueMember = "DesSupr"

    End Sub

    Private Sub cboSupervisorList_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSupervisorList.GotFocus

        cboSupervisorList.Select()

    End Sub

    Private Sub txtProjNo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProjNo.DoubleClick

        txtProjNo.SelectAll()

    End Sub

    Private Sub txtProjNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProjNo.GotFocus

        txtProjNo.SelectAll()

    End Sub

    Private Sub txtProjNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtProjNo.KeyDown

        ' Check if the user pressed the F5 key for picking from a lookup
        If e.KeyCode = Keys.F5 Then

            ' Show the form
            frmJCProjectLookup.DestinationField = sender
            frmJCProjectLookup.ShowDialog()
            ' Brings this form back in front of the other windows after the modal lookup closes.
            Me.BringToFront()

            ' A project number only has a name to fill in when it is non-zero.
            If txtProjNo.Text <> 0 Then
                Dim projRow As CometDatabaseDataSet.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(txtProjNo.Text)
                txtProjName.Text = GetDBValue(projRow, "PrjName")
            End If

            ' Move to the next control
            txtJobNo.Select()
        End If

    End Sub

    Private Sub txtProjNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProjNo.LostFocus

        ' Declare variables
        Dim projRow As CometDatabaseDataSet.JCPRJRow

        ' Handle null entries
        If txtProjNo.Text = "" Then
            ' A blank box is set to zero so the other checks, which compare against 0, treat it as
            ' no project.
            txtProjNo.Value = 0
            txtProjNo.Text = ""
        End If

        ' Do not perform update
        If txtProjNo.Text.Trim = "" Then
            txtProjName.Text = ""
        Else
            projRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(txtProjNo.Text)
        End If

        ' If record does not exist, exit
        If projRow Is Nothing Then

            ' Exit procedure
            Return

        Else
            ' Fill in the project name
            txtProjName.Text = GetDBValue(projRow, "PrjName")
        End If

    End Sub

    Private Sub txtJobNo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJobNo.DoubleClick

        txtJobNo.SelectAll()

    End Sub

    Private Sub txtJobNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJobNo.GotFocus

        txtJobNo.SelectAll()

    End Sub

    Private Sub txtJobNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtJobNo.KeyDown

        ' Check if the user pressed the F5 key for picking from a lookup
        If e.KeyCode = Keys.F5 Then

            ' Show the form
            frmJCJobLookup.DestinationField = sender
            Dim desRow As CometDatabaseDataSet.JCDESRow
            ' The current project number is passed to the job lookup.
            frmJCJobLookup.ShowDialog(txtProjNo.Text)
            Me.BringToFront()

            If txtJobNo.Text <> 0 Then
                ' Jobs are keyed by project and job together, so the same job number under another
                ' project is a different row.
                desRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(txtProjNo.Text, txtJobNo.Text)
                txtJobName.Text = GetDBValue(desRow, "DesName")
            End If

            ' Move to the next control
            txtRptDateFrom.Select()
        End If

    End Sub

    Private Sub txtJobNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJobNo.LostFocus

        Dim desRow As CometDatabaseDataSet.JCDESRow

        ' Handle null entries
        If txtJobNo.Text = "" Then
            ' A blank job becomes zero and its name is cleared, which means no job filter.
            txtJobNo.Value = 0
            txtJobName.Text = ""
        End If

        ' If both fields are non-zero, test for a valid combination
        If Not txtProjNo.Text = 0 And txtJobNo.Value <> 0 Then

            desRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(txtProjNo.Text, txtJobNo.Text)

            If desRow Is Nothing Then
                ErrorProvider1.Clear()
                ' Shifting the lookup picture 16 to the right leaves room for the error icon
                ' beside the box; a valid pair puts it back at 2.
                picJobLookup.Left = txtJobNo.Right + 16
                ErrorProvider1.SetError(txtJobNo, "Invalid Project/Job combo")
            Else
                txtJobName.Text = GetDBValue(desRow, "DesName")
                picJobLookup.Left = txtJobNo.Right + 2
                ErrorProvider1.Clear()
            End If

        End If

    End Sub

    Private Sub txtRptDateFrom_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRptDateFrom.DoubleClick

        ' The date boxes reselect themselves on focus and on double-click.
        txtRptDateFrom.Select()

    End Sub

    Private Sub txtRptDateFrom_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRptDateFrom.GotFocus

        txtRptDateFrom.Select()

    End Sub

    Private Sub txtRptDateTo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRptDateTo.DoubleClick

        txtRptDateTo.Select()

    End Sub

    Private Sub txtRptDateTo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRptDateTo.GotFocus

        txtRptDateTo.Select()

    End Sub

    Private Sub picProjLookup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picProjLookup.Click

        Dim picLookup As PictureBox = CType(sender, PictureBox)
        ' The picture box's Tag holds the name of the control the lookup fills; Find searches
        ' nested containers too, and (0) takes the first match, so a Tag naming no control throws.
        frmJCProjectLookup.DestinationField = Me.Controls.Find(picLookup.Tag, True)(0)
        frmJCProjectLookup.ShowDialog()
        Me.BringToFront()

        ' Same as the F5 path: fill the name when a project came back, then move to the job box.
        If txtProjNo.Text <> 0 Then
            Dim projRow As CometDatabaseDataSet.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(txtProjNo.Text)
            txtProjName.Text = GetDBValue(projRow, "PrjName")
        End If

        txtJobNo.Select()

    End Sub

    Private Sub picJobLookup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picJobLookup.Click

        ' Val gives 0 for blank or non-numeric text, so the job lookup only opens once a project
        ' number is present.
        If Val(txtProjNo.Text) <> 0 Then
            Dim picLookup As PictureBox = CType(sender, PictureBox)
            frmJCJobLookup.DestinationField = Me.Controls.Find(picLookup.Tag, True)(0)
            Dim desRow As CometDatabaseDataSet.JCDESRow
            frmJCJobLookup.ShowDialog(txtProjNo.Text)
            Me.BringToFront()

            If txtJobNo.Text <> 0 Then
                desRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(txtProjNo.Text, txtJobNo.Text)
                txtJobName.Text = GetDBValue(desRow, "DesName")
            End If

            txtRptDateFrom.Select()
        Else
            ' Without a project the job lookup cannot be opened, so focus goes back to the project
            ' box with its text selected for retyping.
            MsgBox("You must enter a vaild Project before selecting a Job.", MsgBoxStyle.Exclamation, "Job Cost Summary Reports")
            txtProjNo.Focus()
            txtProjNo.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' Builds the filter as a report formula in {Table.Field} syntax, joining terms with " and ";
    ''' each step checks whether the formula is still empty before deciding to prefix " and ".
    ''' Example: status Open, project 12, job 3 on Billings vs Cost-to-Date gives "{JCDes.DesStat} =
    ''' 0  and {JCDes.DesPrNo} =  12 and {JCDes.DesJbNo} =  3".
    ''' </summary>
    Private Sub SetupReportSQL()

        Dim strMonth As String = String.Empty
        Dim strDay As String = String.Empty
        Dim strYear As String = String.Empty

        '*****************************************************************
        ' Set Report SQL statement on the global varible
        '*****************************************************************
        frmMain.g_ReportSQL = String.Empty

        ' Job Status
        If cboJobStatus.Text = "Open" Then
            ' Open maps to status 0 and Closed to 1; All adds no term, so the formula may still be
            ' empty at the next step.
            frmMain.g_ReportSQL = "{JCDes.DesStat} = 0 "
        ElseIf cboJobStatus.Text = "Closed" Then
            frmMain.g_ReportSQL = "{JCDes.DesStat} = 1 "
        ElseIf cboJobStatus.Text = "All" Then
            'No status filtering here
        End If

        ' Reporting Date Range
        If cboJobStatus.Text = "Closed" Then
            If txtRptDateFrom.Text <> String.Empty Then
                ' The parts of the date are written out as numbers into DateTime(year, month, day,
                ' 0, 0, 0), so both limits are compared at the start of the day.
                strMonth = txtRptDateFrom.Value.Month
                strDay = txtRptDateFrom.Value.Day
                strYear = txtRptDateFrom.Value.Year
                If frmMain.g_ReportSQL <> String.Empty Then
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCDes.DesSDat} >= DateTime (" & strYear & ", " & strMonth & ", " & strDay & ", 0, 0, 0)"
                Else
                    frmMain.g_ReportSQL = "{JCDes.DesSDat} >= DateTime (" & strYear & ", " & strMonth & ", " & strDay & ", 0, 0, 0)"
                End If
            End If
            If txtRptDateTo.Text <> String.Empty Then
                strMonth = txtRptDateTo.Value.Month
                strDay = txtRptDateTo.Value.Day
                strYear = txtRptDateTo.Value.Year
                If frmMain.g_ReportSQL <> String.Empty Then
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCDes.DesSDat} <= DateTime (" & strYear & ", " & strMonth & ", " & strDay & ", 0, 0, 0)"
                Else
                    frmMain.g_ReportSQL = "{JCDes.DesSDat} <= DateTime (" & strYear & ", " & strMonth & ", " & strDay & ", 0, 0, 0)"
                End If
            End If
        End If

        ' Project Number
        Select Case Me.Text
            ' The table holding project and job numbers differs per report: JCJPH for these three,
            ' JCDes for the status and listing reports, and JCJTD for cost by type. A title in
            ' none of these cases gets no project or job term.
            Case "Job Cost Summary - Actual Costs", "Job Cost Summary - Markup Costs", "Job Cost Summary - Job Recap Report"
                ' A project or job number of "0" means no filter and adds no term.
                If txtProjNo.Text <> "0" Then
                    If frmMain.g_ReportSQL <> String.Empty Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCJPH.JPhPrNo} =  " & txtProjNo.Text & ""
                    Else
                        frmMain.g_ReportSQL = "{JCJPH.JPhPrNo} =  " & txtProjNo.Text & ""
                    End If
                End If
                If txtJobNo.Text <> "0" Then
                    If frmMain.g_ReportSQL <> String.Empty Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCJPH.JPhJbNo} =  " & txtJobNo.Text & ""
                    Else
                        frmMain.g_ReportSQL = "{JCJPH.JPhJbNo} >=  " & txtJobNo.Text & ""
                    End If
                End If

            Case "Job Cost Summary - Job Status Report"
                If txtProjNo.Text <> "0" Then
                    If frmMain.g_ReportSQL <> String.Empty Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCDes.DesPrNo} =  " & txtProjNo.Text & ""
                    Else
                        frmMain.g_ReportSQL = "{JCDes.DesPrNo} =  " & txtProjNo.Text & ""
                    End If
                End If
                If txtJobNo.Text <> "0" Then
                    If frmMain.g_ReportSQL <> String.Empty Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCDes.DesJbNo} =  " & txtJobNo.Text & ""
                    Else
                        frmMain.g_ReportSQL = "{JCDes.DesJbNo} >=  " & txtJobNo.Text & ""
                    End If
                End If

            Case "Job Cost Summary - Billings vs Cost-to-Date", "Job Cost Summary - Percentage Complete", _
                 "Job Cost Summary - Draw and Profit", "Job Cost Summary - Loan Draw Status", _
                 "Job Cost Summary - Draw Equity", "Job Cost Summary - Job Cost Profile", _
                 "Job Cost Summary - Job List - By Project", "Job Cost Summary - Job List - By Job Number", _
                 "Job Cost Summary - Job List - By Lot Number", "Job Cost Summary - Job Address Listing", _
                 "Job Cost Summary - Job Change Orders"
                If txtProjNo.Text <> "0" Then
                    If frmMain.g_ReportSQL <> String.Empty Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCDes.DesPrNo} =  " & txtProjNo.Text & ""
                    Else
                        frmMain.g_ReportSQL = "{JCDes.DesPrNo} =  " & txtProjNo.Text & ""
                    End If
                End If
                If txtJobNo.Text <> "0" Then
                    If frmMain.g_ReportSQL <> String.Empty Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCDes.DesJbNo} =  " & txtJobNo.Text & ""
                    Else
                        frmMain.g_ReportSQL = "{JCDes.DesJbNo} >=  " & txtJobNo.Text & ""
                    End If
                End If
                ' The supervisor list has a choice only for Job Change Orders by supervisor.
                If cboSupervisorList.Text <> String.Empty Then
                    If frmMain.g_ReportSQL <> String.Empty Then
                        ' Doubling any single quote keeps a name such as one with an apostrophe
                        ' inside the quoted literal of the formula.
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCDes.DesSupr} = '" & cboSupervisorList.Text.Replace("'", "''") & "'"
                    Else
                        frmMain.g_ReportSQL = "{JCDes.DesSupr} = '" & cboSupervisorList.Text.Replace("'", "''") & "'"
                    End If
                End If

            Case "Job Cost Summary - Job Cost By Type"
                ' Cost by type reads project and job from JCJTD, so its terms use the Dat fields.
                If txtProjNo.Text <> "0" Then
                    If frmMain.g_ReportSQL <> String.Empty Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCJTD.DatPrNo} =  " & txtProjNo.Text & ""
                    Else
                        frmMain.g_ReportSQL = "{JCJTD.DatPrNo} =  " & txtProjNo.Text & ""
                    End If
                End If
                If txtJobNo.Text <> "0" Then
                    If frmMain.g_ReportSQL <> String.Empty Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCJTD.DatJbNo} =  " & txtJobNo.Text & ""
                    Else
                        frmMain.g_ReportSQL = "{JCJTD.DatJbNo} >=  " & txtJobNo.Text & ""
                    End If
                End If

        End Select

    End Sub

    Private Sub cboJobStatus_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboJobStatus.SelectedIndexChanged

        ' Only closed jobs take a date range; any other status clears the dates so SetupReportSQL
        ' adds no date terms.
        If cboJobStatus.Text = "Closed" Then
            txtRptDateFrom.Enabled = True
            txtRptDateTo.Enabled = True
        Else
            txtRptDateFrom.Enabled = False
            txtRptDateFrom.Text = ""
            txtRptDateTo.Enabled = False
            txtRptDateTo.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Returns True only when the project exists and, if a job is given, the project and job pair
    ''' exists; on each failure it marks the field with ErrorProvider1 and leaves at once.
    ''' </summary>
    Private Function ValidateForm() As Boolean

        ' Declare variables
        Dim projRow As CometDatabaseDataSet.JCPRJRow
        Dim desRow As CometDatabaseDataSet.JCDESRow
        Dim blnSuccess As Boolean = True

        ' Handle nulls
        If txtProjNo.Text = "" Then
            ' Blank boxes become zero here as well, so validation works even when OK is pressed
            ' before either box has lost focus.
            txtProjNo.Value = 0
            txtProjNo.Text = ""
        End If

        If txtJobNo.Text = "" Then
            txtJobNo.Value = 0
            txtJobName.Text = ""
        End If

        ' A job without a project is not a valid combination
        If txtProjNo.Value = 0 And txtJobNo.Value <> 0 Then

            ErrorProvider1.Clear()
            picJobLookup.Left = txtJobNo.Right + 16
            ErrorProvider1.SetError(txtJobNo, "Invalid Project/Job combo")
            ' Exit Function returns the function's default, False, so btnOK_Click builds no
            ' report.
            Exit Function

        Else

            ' If project was entered, verify the project exists
            If txtProjNo.Value <> 0 Then

                ' Test for valid project
                projRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(txtProjNo.Text)

                If projRow Is Nothing Then
                    ErrorProvider1.Clear()
                    picProjLookup.Left = txtProjNo.Right + 16
                    ErrorProvider1.SetError(txtProjNo, "Invalid Project")
                    ' Setting the flag does not change the result; Exit Function still returns
                    ' False.
                    blnSuccess = False
                    Exit Function
                Else
                    picProjLookup.Left = txtProjNo.Right + 2
                    ErrorProvider1.Clear()
                End If

            End If

            If txtProjNo.Value <> 0 Then
                If txtJobNo.Value <> 0 Then

                    desRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(txtProjNo.Text, txtJobNo.Text)

                    ' When the pair is not found both boxes get the error and both lookup pictures
                    ' shift to make room for the icons.
                    If desRow Is Nothing Then
                        ErrorProvider1.Clear()
                        picProjLookup.Left = txtProjNo.Right + 16
                        picJobLookup.Left = txtJobNo.Right + 16
                        ErrorProvider1.SetError(txtProjNo, "Invalid Project/Job combo")
                        ErrorProvider1.SetError(txtJobNo, "Invalid Project/Job combo")
                        blnSuccess = False
                        Exit Function
                    Else
                        picProjLookup.Left = txtProjNo.Right + 2
                        picJobLookup.Left = txtJobNo.Right + 2
                        ErrorProvider1.Clear()
                    End If
                End If
            End If
        End If

        ' Restore the cursor
        Me.Cursor = Cursors.Default

        ' Every failure path has already left with False, so blnSuccess is still True when this
        ' line is reached.
        Return blnSuccess

    End Function

End Class
