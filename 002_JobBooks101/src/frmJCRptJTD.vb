' Collects filter choices for the job-to-date cost reports, turns them into a report selection
' formula, and opens the chosen report. Load fills the shared project, job-description and vendor
' tables in frmMain.CometDataSet and enables extra filter controls according to the form's
' caption. The project, job and phase boxes check their numbers against those tables through F5
' keys, lookup pictures and LostFocus handlers, and an ErrorProvider icon marks bad entries. On
' OK, ValidateForm must pass before SetupReportSQL builds frmMain.g_ReportSQL; the caption then
' picks the .rpt file, and the title and report name go to frmGNReportView through ShowJCReport.
Imports Janus.Windows.GridEX
Imports Janus.Windows.GridEX.EditControls

Public Class frmJCRptJTD

    ''' <summary>
    ''' Receives the DesPhase value of the job picked through the F5 job lookup in txtJobNo_KeyDown;
    ''' no other code in this form reads it.
    ''' </summary>
    Public TempPhaseDict As String
    ''' <summary>
    ''' Title suffix that SetupReportSQL sets from the invoice-type choice, such as " - Paid Items".
    ''' btnOK_Click clears it before each run so an old suffix cannot carry over.
    ''' </summary>
    Public TempJTDRptTitle As String
    ''' <summary>
    ''' Full report title, built from the viewer caption plus TempJTDRptTitle, e.g. "Job to Date
    ''' Cost - All Cost Items Detail" &amp; " - Unpaid Items".
    ''' </summary>
    Public TempJTDRptTitleFull As String

#Region "/// FORM CONTROL HANDLERS"
    ''' <summary>
    ''' Sets up the form each time it opens. The caller has to set Me.Text to one of the report
    ''' titles before Load, because the Select Case below and later btnOK_Click both depend on that
    ''' caption.
    ''' </summary>
    Private Sub frmJCRptJTD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        gfn_EnterTab(Me)

        ' Load SQL data into data tables
        daJCPRJAdapter.Fill(frmMain.CometDataSet.JCPRJ)
        ' These cached tables back every FindByPrjNo and FindByDesPrNoDesJbNo lookup on this form,
        ' so they have to be filled before any project or job number is checked.
        daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
        daAPVenAdapter.Fill(frmMain.CometDataSet.APVEN)

        ' Setup APVENB bindings
        cboVendor.SetDataBinding(frmMain.CometDataSet, "APVen")
        ' SetupReportSQL uses cboVendor.Value as the vendor number in the filter, so ValueMember
        ' has to stay VenNo.
        cboVendor.DisplayMember = "VenName"
        cboVendor.ValueMember = "VenNo"

        ' Load in default values
        SetDefaultOutputOption()
        ' Brings back the output destination that btnOK_Click saved in
        ' frmMain.g_SelectedOutputOption the last time a report ran.
        cboReportsDest.SelectedIndex = frmMain.g_SelectedOutputOption
        txtRptDateFrom.Text = ""
        txtRptDateTo.Text = ""
        ' Both combos start on their third item. SetupReportSQL reads the item text ("Paid",
        ' "Unpaid", "All", "Open" and so on), so the item order and spelling decide which filter
        ' these defaults produce.
        cboInvType.SelectedIndex = 2
        cboVendor.SelectedIndex = -1
        txtMonth.Text = ""
        txtSource.Text = ""
        cboJobStatus.SelectedIndex = 2
        txtReference.Text = ""
        txtDollarAmt.Text = ""
        txtProjNo.Text = ""
        txtProjectName.Text = ""
        txtJobNo.Text = ""
        txtJobName.Text = ""
        txtPhaseNo.Text = ""
        txtPhaseName.Text = ""
        cboVendorType.SelectedIndex = -1
        chkbx1099.Checked = False
        chkbxRetainage.Checked = False

        ' Depending on Reports Selected enable certain fields
        Select Case Me.Text
            ' SetupReportSQL applies the month, job status, vendor type and 1099 filters only when
            ' their control is Enabled. This block therefore decides which of those filters each
            ' report title can use. A title that matches no case, such as the monthly job cost
            ' report, gets none of them turned on here.
            Case "Job to Date Cost - All Cost Items Detail", "Job to Date Cost - All Cost Items Summary"
                'JCJtdDet.rpt     -     Job to Date Cost - All Cost Items Detail
                'JCJtdSum2.rpt    -     Job to Date Cost - All Cost Items Summary

                cboJobStatus.Enabled = True

            Case "Job to Date Cost - Summary by Date Detail", "Job to Date Cost - Summary by Date by Job" ' E: Month
                'JCJtdSum.rpt     -     Job to Date Cost - Summary by Date Detail
                'JCJTDSumJob.rpt  -     Job to Date Cost - Summary by Date by Job

                txtMonth.Enabled = True
                cboJobStatus.Enabled = True

            ' Only the vendor audit reports turn on the vendor type and 1099 filters. These filter
            ' on APVen fields.
            Case "Job to Date Cost - Vendor Audit Detail", "Job to Date Cost - Vendor Audit Summary"
                'JcJtdDetVend.rpt    -   Job to Date Cost - Vendor Audit 
                'JcJtdSumVend.rpt    -   Job to Date Cost - Vendor Audit
                cboVendorType.Enabled = True
                chkbx1099.Enabled = True

        End Select


        ' Set up button positions
        picSourceLookup.Left = txtSource.Right + 2
        ' Each lookup picture sits 2 pixels to the right of its text box. The validation handlers
        ' move it to +16 while an error icon is shown beside the box, and back to +2 once the
        ' error is cleared.
        picProjLookup.Left = txtProjNo.Right + 2
        picJobLookup.Left = txtJobNo.Right + 2
        picPhaseLookup.Left = txtPhaseNo.Right + 2

        ' Set the cursor to be in the RptDateFrom
        txtRptDateFrom.Focus()
        ' Resets any wait cursor left over from an earlier btnOK_Click run.
        Cursor = Cursors.Default
    End Sub

    Private Sub frmJCRptJTD_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Disposes the form when it closes, so the next use of frmJCRptJTD gets a new instance and
        ' Load runs again with its defaults.
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Clears the shared popup-menu flag. Setting DialogResult then closes the form when it is
        ' shown modally.
        frmMain.g_FromPopupMenu = False

        DialogResult = Windows.Forms.DialogResult.Cancel
        Cursor = Cursors.Default
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The wait cursor stays on through validation, building the filter and opening the report,
        ' and is reset at the end whether or not validation passes.
        Cursor = Cursors.WaitCursor

        ' Reset title variable
        TempJTDRptTitle = String.Empty

        ' If validation fails, nothing is built or shown. ValidateForm has already marked the bad
        ' field with the ErrorProvider.
        If ValidateForm() Then
            ' Has to run before the Select Case below, because it sets TempJTDRptTitle, which each
            ' branch appends to the viewer caption.
            Call SetupReportSQL()

            ' Assign proper RPT file to report=
            Select Case Me.Text
                ' Each caption maps to one .rpt file and the matching viewer caption. For example,
                ' "Job to Date Cost - Vendor Audit Summary" with invoice type "All" gives
                ' JcJtdSumVend.rpt and the full title "Job to Date Cost - Vendor Audit Summary -
                ' All Items".
                Case "Job to Date Cost - All Cost Items Detail"
                    frmMain.g_ReportName = "JCJtdDet.rpt"
                    frmGNReportView.Text = "Job to Date Cost - All Cost Items Detail"
                    TempJTDRptTitleFull = frmGNReportView.Text & TempJTDRptTitle
                Case "Job to Date Cost - All Cost Items Summary"
                    frmMain.g_ReportName = "JCJtdSum2.rpt"
                    frmGNReportView.Text = "Job to Date Cost - All Cost Items Summary"
                    TempJTDRptTitleFull = frmGNReportView.Text & TempJTDRptTitle
                Case "Job to Date Cost - Summary by Date Detail"
                    frmMain.g_ReportName = "JCJtdSum.rpt"
                    frmGNReportView.Text = "Job to Date Cost - Summary by Date Detail"
                    TempJTDRptTitleFull = frmGNReportView.Text & TempJTDRptTitle
                Case "Job to Date Cost - Summary by Date by Job"
                    frmMain.g_ReportName = "JCJTDSumJob.rpt"
                    frmGNReportView.Text = "Job to Date Cost - Summary by Date by Job"
                    TempJTDRptTitleFull = frmGNReportView.Text & TempJTDRptTitle
                Case "Job to Date Cost - Vendor Audit Detail"
                    frmMain.g_ReportName = "JcJtdDetVend.rpt"
                    frmGNReportView.Text = "Job to Date Cost - Vendor Audit Detail"
                    TempJTDRptTitleFull = frmGNReportView.Text & TempJTDRptTitle
                Case "Job to Date Cost - Vendor Audit Summary"
                    frmMain.g_ReportName = "JcJtdSumVend.rpt"
                    frmGNReportView.Text = "Job to Date Cost - Vendor Audit Summary"
                    TempJTDRptTitleFull = frmGNReportView.Text & TempJTDRptTitle
                Case "Job to Date Cost - Monthly Job Cost Report"
                    frmMain.g_ReportName = "JCCostPhByMon.rpt"
                    frmGNReportView.Text = "Job to Date Cost - Monthly Job Cost Report"
                    TempJTDRptTitleFull = frmGNReportView.Text & TempJTDRptTitle
            End Select

            ' Saves the chosen destination so the next Load of this form starts with the same
            ' choice.
            frmMain.g_SelectedOutputOption = cboReportsDest.SelectedIndex
            Call ShowJCReport("frmJCRptJTD")
        End If

        Cursor = Cursors.Default
    End Sub

    Private Sub txtProjNo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProjNo.DoubleClick
        ' Selecting the whole entry lets a new number replace the old one as soon as the user
        ' types.
        txtProjNo.SelectAll()
    End Sub

    Private Sub txtProjNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProjNo.GotFocus
        txtProjNo.SelectAll()
    End Sub

    ''' <summary>
    ''' F5 opens the project lookup, which writes the chosen number into the text box passed as
    ''' DestinationField. The code then shows the project name and moves on to the job number.
    ''' </summary>
    Private Sub txtProjNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtProjNo.KeyDown
        ' Show Project Number Lookup form when F5 has been pressed
        If e.KeyCode = Keys.F5 Then
            frmJCProjectLookup.DestinationField = sender
            frmJCProjectLookup.ShowDialog()
            ' Focus back on this form
            Me.BringToFront()

            ' Validate project no
            Dim row As CometDatabaseDataset.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(CByte(txtProjNo.Text))
            ' CByte limits project numbers to 0–255 and needs numeric text. The name is filled in
            ' only when the project is found, so an unknown number leaves the old name as it was.
            If Not row Is Nothing Then txtProjectName.Text = GetDBValue(row, "PrjName")
            txtJobNo.Select()
        End If
    End Sub

    ''' <summary>
    ''' Runs when the project box loses focus. It turns a blank box into Value 0 so the numeric
    ''' checks below treat it as "no project", then shows the project name or clears the name and
    ''' any error.
    ''' </summary>
    Private Sub txtProjectNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProjNo.LostFocus
        If txtProjNo.Text = "" Then
            ' Value is set to 0 first and Text is then set back to blank, so the box looks empty
            ' while its numeric value is still zero.
            txtProjNo.Value = 0
            txtProjNo.Text = ""
            txtProjectName.Text = ""
        End If

        ' Passes if the field is not blank
        If txtProjNo.Value <> 0 Then
            ' Validate project no
            Dim row As CometDatabaseDataset.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(CByte(txtProjNo.Text))
            ' Unlike the F5 path, the row from FindByPrjNo goes straight to GetDBValue whether or
            ' not it was found.
            txtProjectName.Text = GetDBValue(row, "PrjName")
        Else
            ' No input, so clear everything out.
            txtProjectName.Text = ""
            picProjLookup.Left = txtProjNo.Right + 2
            ErrorProvider1.Clear()
        End If
    End Sub

    Private Sub txtJobNo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJobNo.DoubleClick
        txtJobNo.SelectAll()
    End Sub

    Private Sub txtJobNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJobNo.GotFocus
        txtJobNo.SelectAll()
    End Sub

    ''' <summary>
    ''' A job can only be looked up inside a project. The lookup dialog gets the project number so
    ''' it can list that project's jobs.
    ''' </summary>
    Private Sub txtJobNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtJobNo.KeyDown
        If e.KeyCode = Keys.F5 Then
            ' A blank or zero project shows a message and sends focus back to the project box
            ' instead of opening the job lookup.
            If txtProjNo.Text <> 0 Then
                ' Focus on job number
                frmJCJobLookup.DestinationField = sender
                frmJCJobLookup.ShowDialog(txtProjNo.Text)
                Me.BringToFront()

                ' The job table is keyed by project and job together. The job name and its
                ' DesPhase value are copied only when that pair exists.
                Dim Jobrow As CometDatabaseDataset.JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(CByte(txtProjNo.Text), CInt(txtJobNo.Text))
                If Not Jobrow Is Nothing Then
                    txtJobName.Text = GetDBValue(Jobrow, "DesName")
                    TempPhaseDict = GetDBValue(Jobrow, "DesPhase")
                End If
                txtPhaseNo.Select()
            Else
                MsgBox("You must enter a valid Project before selecting a Job.", MsgBoxStyle.Exclamation, "Job to Date Detail Reports")
                txtProjNo.Focus()
                txtProjNo.SelectAll()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks the project and job pair when the job box loses focus. The project is checked first;
    ''' if the project is invalid, the job is not checked at all.
    ''' </summary>
    Private Sub txtJobNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJobNo.LostFocus
        If txtProjNo.Text = "" Then
            txtProjNo.Value = 0
            txtProjNo.Text = ""
            txtProjectName.Text = ""
        End If

        If txtJobNo.Text = "" Then
            txtJobNo.Value = 0
            txtJobNo.Text = ""
            txtJobName.Text = ""
        End If

        ' Blank boxes were turned into Value 0 above, so a 0 project skips all checks here and
        ' leaves the job name untouched.
        If txtProjNo.Text <> 0 Then       ' Project exists
            Dim ProjRow As CometDatabaseDataset.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(CByte(txtProjNo.Text))

            If ProjRow Is Nothing Then  ' Project not found
                ' Moves the lookup picture further right so it does not overlap the error icon the
                ' ErrorProvider places beside the box.
                picProjLookup.Left = txtProjNo.Right + 16
                ErrorProvider1.SetError(txtProjNo, "Invalid Project Number")
                txtProjNo.Focus()
            Else
                picProjLookup.Left = txtProjNo.Right + 2
                ErrorProvider1.Clear()

                ' Handle when input fields are 0, clear job name if project no is 0
                If txtProjNo.Text <> 0 And txtJobNo.Value <> 0 Then
                    Dim JobRow As CometDatabaseDataset.JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(CByte(txtProjNo.Text), CInt(txtJobNo.Text))

                    If JobRow Is Nothing Then  ' Job not found
                        'Job name is has a null value
                        picJobLookup.Left = txtJobNo.Right + 16
                        ErrorProvider1.SetError(txtJobNo, "Invalid Job Number")
                        txtJobNo.Focus()
                    Else
                        txtJobName.Text = GetDBValue(JobRow, "DesName")
                        picJobLookup.Left = txtJobNo.Right + 2
                        ErrorProvider1.Clear()
                    End If
                Else
                    ' No input, so clear everything out.
                    txtJobName.Text = ""
                    picJobLookup.Left = txtJobNo.Right + 2
                    ErrorProvider1.Clear()
                End If
            End If
        End If
    End Sub

    Private Sub txtPhaseNo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPhaseNo.DoubleClick
        txtPhaseNo.SelectAll()
    End Sub
    Private Sub txtPhaseNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPhaseNo.GotFocus
        txtPhaseNo.SelectAll()
    End Sub

    ''' <summary>
    ''' A phase can only be picked once both a project and a job are given. The lookup dialog gets
    ''' both so it can list that job's phases.
    ''' </summary>
    Private Sub txtPhaseNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPhaseNo.KeyDown
        If e.KeyCode = Keys.F5 Then

            If (txtProjNo.Text <> 0) And (txtJobNo.Text <> 0) Then
                ' Focus on job number
                frmJCPhaseLookup.DestinationField = sender
                frmJCPhaseLookup.ShowDialog(txtProjNo.Text, txtJobNo.Text)
                Me.BringToFront()

                ' The phase table is keyed by project, job and phase number together. Its
                ' description is shown only when that triple exists.
                Dim PhaseRow As CometDatabaseDataset.JCJPHRow = frmMain.CometDataSet.JCJPH.FindByJPhPrNoJPhJbNoJPhPhNo(CByte(txtProjNo.Text), CInt(txtJobNo.Text), CInt(txtPhaseNo.Text))
                If Not PhaseRow Is Nothing Then txtPhaseName.Text = PhaseRow.JPhDesc
                cboVendorType.Select()
            Else
                MsgBox("You must enter a vaild Project and Job before selecting a Phase.", MsgBoxStyle.Exclamation, "Job to Date Detail Reports")
                txtPhaseNo.Focus()
                txtPhaseNo.SelectAll()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks the phase when its box loses focus. A blank box becomes Value 0, which clears the
    ''' phase name and any error.
    ''' </summary>
    Private Sub txtPhaseNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPhaseNo.LostFocus
        If txtPhaseNo.Text = "" Then
            txtPhaseNo.Value = 0
            txtPhaseNo.Text = ""
            txtPhaseName.Text = ""
        End If

        If txtPhaseNo.Text <> 0 Then       ' Phase exists
            ' The phase check also converts the project and job text with CByte and CInt, so it
            ' needs both of those boxes to hold numbers.
            Dim PhaseRow As CometDatabaseDataset.JCJPHRow = frmMain.CometDataSet.JCJPH.FindByJPhPrNoJPhJbNoJPhPhNo(CByte(txtProjNo.Text), CInt(txtJobNo.Text), CInt(txtPhaseNo.Text))
            If PhaseRow Is Nothing Then  ' Phase not found
                picPhaseLookup.Left = txtPhaseNo.Right + 16
                ErrorProvider1.SetError(txtPhaseNo, "Invalid Phase Number")
            Else
                txtPhaseName.Text = PhaseRow.JPhDesc
                picPhaseLookup.Left = txtPhaseNo.Right + 2
                ErrorProvider1.Clear()
            End If
        Else
            ' No input, so clear everything out.
            txtPhaseName.Text = ""
            picPhaseLookup.Left = txtPhaseNo.Right + 2
            ErrorProvider1.Clear()
        End If
    End Sub

    Private Sub txtRptDateFrom_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRptDateFrom.DoubleClick
        ' Select gives the date box focus when it is clicked or focused. The From and To date
        ' boxes have no numeric check here.
        txtRptDateFrom.Select()
    End Sub

    Private Sub txtRptDateFrom_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRptDateFrom.GotFocus
        txtRptDateFrom.Select()
    End Sub

    Private Sub txtRptDateFrom_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRptDateFrom.LostFocus

    End Sub

    Private Sub txtRptDateTo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRptDateTo.DoubleClick
        txtRptDateTo.Select()
    End Sub

    Private Sub txtRptDateTo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRptDateTo.GotFocus
        txtRptDateTo.Select()
    End Sub

    ''' <summary>
    ''' Each lookup picture stores the name of its target text box in Tag. The lookup dialog writes
    ''' the chosen value into that control.
    ''' </summary>
    Private Sub picProjLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picProjLookup.Click
        Dim PictureBox As PictureBox = CType(sender, PictureBox)
        Dim DestinationFieldName As String = CType(PictureBox.Tag, String)
        ' Find searches nested containers as well, because the second argument is True. The (0)
        ' index throws when no control has the name stored in Tag.
        frmJCProjectLookup.DestinationField = Me.Controls.Find(DestinationFieldName, True)(0)
        frmJCProjectLookup.ShowDialog()
        'focus back on this form
        Me.BringToFront()

        'Validate project no
        If txtProjNo.Text <> 0 Then
            Dim row As CometDatabaseDataset.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(CByte(txtProjNo.Text))
            txtProjectName.Text = GetDBValue(row, "PrjName")
        End If
        txtJobNo.Select()
    End Sub

    Private Sub picJobLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picJobLookup.Click

        ' Val returns 0 for blank or non-numeric text, so an empty project box is stopped here
        ' before the job lookup opens.
        If Val(txtProjNo.Text) <> 0 Then
            Dim PictureBox As PictureBox = CType(sender, PictureBox)
            Dim DestinationFieldName As String = CType(PictureBox.Tag, String)
            frmJCJobLookup.DestinationField = Me.Controls.Find(DestinationFieldName, True)(0)
            frmJCJobLookup.ShowDialog(txtProjNo.Text)
            'focus back on this form
            Me.BringToFront()

            'Validate job no
            If txtJobNo.Text <> 0 Then
                Dim row As CometDatabaseDataset.JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(CByte(txtProjNo.Text), CInt(txtJobNo.Text))
                txtJobName.Text = GetDBValue(row, "DesName")
            End If
            txtPhaseNo.Focus()
            txtPhaseNo.SelectAll()
        Else
            MsgBox("You must enter a valid Project before selecting a Job.", MsgBoxStyle.Exclamation, "Job to Date Detail Reports")
            txtProjNo.Focus()
            txtProjNo.SelectAll()
        End If
    End Sub

    Private Sub picPhaseLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picPhaseLookup.Click
        ' Both the project and the job have to be non-zero before the phase lookup opens.
        ' Otherwise the user is told and focus stays on the phase box.
        If (Val(txtProjNo.Text) <> 0) And (Val(txtJobNo.Text) <> 0) Then
            Dim PictureBox As PictureBox = CType(sender, PictureBox)
            Dim DestinationFieldName As String = CType(PictureBox.Tag, String)
            frmJCPhaseLookup.DestinationField = Me.Controls.Find(DestinationFieldName, True)(0)
            frmJCPhaseLookup.ShowDialog(txtProjNo.Text, txtJobNo.Text)
            'focus back on this form
            Me.BringToFront()

            'Validate phase no
            If txtPhaseNo.Text <> 0 Then
                Dim row As CometDatabaseDataset.JCJPHRow = frmMain.CometDataSet.JCJPH.FindByJPhPrNoJPhJbNoJPhPhNo(CByte(txtProjNo.Text), CInt(txtJobNo.Text), CInt(txtPhaseNo.Text))
                txtPhaseName.Text = GetDBValue(row, "JPhDesc")
            End If
            cboVendorType.Select()
        Else
            MsgBox("You must enter a valid Project and Job before selecting a Phase.", MsgBoxStyle.Exclamation, "Job to Date Detail Reports")
            txtPhaseNo.Focus()
            txtPhaseNo.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' The source code lookup has no prerequisite fields. After it closes, focus moves on to the
    ''' job status combo.
    ''' </summary>
    Private Sub picSourceLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picSourceLookup.Click
        Dim PictureBox As PictureBox = CType(sender, PictureBox)
        Dim DestinationFieldName As String = CType(PictureBox.Tag, String)
        frmGLSrcLookup.DestinationField = Me.Controls.Find(DestinationFieldName, True)(0)
        frmGLSrcLookup.ShowDialog()
        'focus back on this form
        Me.BringToFront()

        cboJobStatus.Select()
    End Sub

    ''' <summary>
    ''' The F5 key does the same as clicking picSourceLookup, passing the source box itself as the
    ''' destination.
    ''' </summary>
    Private Sub txtSource_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSource.KeyDown
        'Hitting F5 invokes Source lookup
        If e.KeyCode = Keys.F5 Then
            frmGLSrcLookup.DestinationField = sender
            frmGLSrcLookup.ShowDialog()
            'focus back on this form
            Me.BringToFront()
            cboJobStatus.Select()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Builds frmMain.g_ReportSQL one filter at a time. Each step either starts the formula or
    ''' appends " and " plus its own condition, so the result is all active conditions joined with
    ''' and. Fields go in braces as {Table.Field}. Job status and vendor type conditions refer to
    ''' JCDes and APVen, so the report has to link those tables to JCJTD. As a side effect, the
    ''' invoice type choice also sets TempJTDRptTitle.
    ''' </summary>
    Private Sub SetupReportSQL()
        ' Initialize --------------------------------------------------------------------------
        frmMain.g_ReportSQL = String.Empty
        Dim ReportMonth As String = String.Empty
        Dim ReportDay As String = String.Empty
        Dim Reportyear As String = String.Empty

        ' Setup SQL        ----------------------------------------------------------------------
        ' Check if the Start Posting Date is specified. Found..?
        If txtRptDateFrom.Text <> String.Empty Then
            ' The date parts are stored in string variables, so the VB conversion turns each
            ' number into its text without zero padding.
            ReportMonth = txtRptDateFrom.Value.Month
            ReportDay = txtRptDateFrom.Value.Day
            Reportyear = txtRptDateFrom.Value.Year

            If frmMain.g_ReportSQL <> String.Empty Then
                ' The lower bound is midnight at the start of the From date, so the whole first
                ' day is included, e.g. "{JCJTD.DatIDat} >= DateTime (year, month, day, 0, 0, 0)".
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCJTD.DatIDat} >= DateTime (" & Reportyear & ", " & ReportMonth & ", " & ReportDay & ", 0, 0, 0)"
            Else
                frmMain.g_ReportSQL = "{JCJTD.DatIDat} >= DateTime (" & Reportyear & ", " & ReportMonth & ", " & ReportDay & ", 0, 0, 0)"
            End If
        End If

        ' Check if the End Posting Date is specified. Found..?
        If txtRptDateTo.Text <> String.Empty Then
            ReportMonth = txtRptDateTo.Value.Month
            ReportDay = txtRptDateTo.Value.Day
            Reportyear = txtRptDateTo.Value.Year

            If frmMain.g_ReportSQL <> String.Empty Then
                ' The upper bound is also midnight, so only items stamped exactly at midnight on
                ' the To date pass this test.
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCJTD.DatIDat} <= DateTime (" & Reportyear & ", " & ReportMonth & ", " & ReportDay & ", 0, 0, 0)"
            Else
                frmMain.g_ReportSQL = "{JCJTD.DatIDat} <= DateTime (" & Reportyear & ", " & ReportMonth & ", " & ReportDay & ", 0, 0, 0)"
            End If
        End If

        ' Check SQL for InvType
        Select Case cboInvType.Text
            ' "Paid" and "Unpaid" filter on DatPaidFlag. "All" adds no condition and only sets the
            ' title suffix; any other text leaves both unchanged.
            Case "Paid"
                If frmMain.g_ReportSQL <> String.Empty Then
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and " & "{JCJTD.DatPaidFlag} = True"
                Else
                    frmMain.g_ReportSQL = "({JCJTD.DatPaidFlag}= True)"
                End If
                TempJTDRptTitle = " - Paid Items"
            Case "Unpaid"
                If frmMain.g_ReportSQL <> String.Empty Then
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and " & "{JCJTD.DatPaidFlag} = False"
                Else
                    frmMain.g_ReportSQL = "{JCJTD.DatPaidFlag} = False"
                End If
                TempJTDRptTitle = " - Unpaid Items"
            Case "All"
                TempJTDRptTitle = " - All Items"
        End Select

        ' Check SQL for Vendor No
        If cboVendor.Text <> String.Empty Then
            ' A chosen vendor filters on its VenNo from the bound combo. With no vendor chosen,
            ' the condition DatVnNo <> -1 is added instead.
            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and " & "{JCJTD.DatVnNo}= " & cboVendor.Value & ""
            Else
                frmMain.g_ReportSQL = "{JCJTD.DatVnNo}= " & cboVendor.Value & ""
            End If
        Else ' No vendor selected, so we just want to filter out all vendors not equal to -1
            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and " & "({JCJTD.DatVnNo} <> -1 )"
            Else
                frmMain.g_ReportSQL = "({JCJTD.DatVnNo} <> -1 )"
            End If
        End If

        ' Check SQL for Source
        If txtSource.Text <> String.Empty Then
            ' Single quotes are doubled inside the quoted literal, so a source typed as A'B
            ' becomes 'A''B' in the formula.
            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCJTD.DatSource}= " & "'" & Replace(txtSource.Text, "'", "''") & "'"
            Else
                frmMain.g_ReportSQL = "{JCJTD.DatSource}= " & "'" & Replace(txtSource.Text, "'", "''") & "'"
            End If
        End If

        ' Check SQL for Reference
        If txtReference.Text <> String.Empty Then
            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCJTD.DatInNo}= " & "'" & Replace(txtReference.Text, "'", "''") & "'"
            Else
                frmMain.g_ReportSQL = "{JCJTD.DatInNo}= " & "'" & Replace(txtReference.Text, "'", "''") & "'"
            End If
        End If

        ' Check SQL for Dollar Amount
        If txtDollarAmt.Value <> 0 Then
            ' A zero amount means no amount filter. Any other value must match DatAmnt exactly,
            ' e.g. 125.5 gives "{JCJTD.DatAmnt}= 125.5".
            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCJTD.DatAmnt}= " & txtDollarAmt.Value & ""
            Else
                frmMain.g_ReportSQL = "{JCJTD.DatAmnt}= " & txtDollarAmt.Value & ""
            End If
        End If


        ' Check SQL for Project Number
        If txtProjNo.Value <> 0 Then
            ' The project, job and phase filters use the numeric Value, which the LostFocus
            ' handlers and ValidateForm set to 0 for blank boxes, so blank boxes add no condition.
            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCJTD.DatPrNo} =  " & txtProjNo.Value & ""
            Else
                frmMain.g_ReportSQL = "{JCJTD.DatPrNo} =  " & txtProjNo.Value & ""
            End If
        End If

        ' Check SQL for Job No
        If txtJobNo.Value <> 0 Then
            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCJTD.DatJbNo} =  " & txtJobNo.Value & ""
            Else
                frmMain.g_ReportSQL = "{JCJTD.DatJbNo} >=  " & txtJobNo.Value & ""
            End If
        End If

        ' Check SQL for Phase No
        If txtPhaseNo.Value <> 0 Then
            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCJTD.DatPhNo} =  " & txtPhaseNo.Value & ""
            Else
                frmMain.g_ReportSQL = "{JCJTD.DatPhNo} >=  " & txtPhaseNo.Value & ""
            End If
        End If

        ' Check SQL for Retainage
        If chkbxRetainage.Checked = True Then
            ' Retainage is a one-way filter: a checked box keeps only items with DatAPRetn True,
            ' and an unchecked box adds nothing.
            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and " & "{JCJTD.DatAPRetn} = True"
            Else
                frmMain.g_ReportSQL = "({JCJTD.DatAPRetn}= True)"
            End If
        End If

        ' Check SQL for Month
        If (txtMonth.Enabled = True) And (Val(txtMonth.Text) <> 0) Then
            ' The month filter applies only to the reports that enable txtMonth. It matches the
            ' month number of the item date in any year, e.g. 7 gives "Month({JCJTD.DatIDat}) =7".
            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and Month({JCJTD.DatIDat}) =" & txtMonth.Text
            Else
                frmMain.g_ReportSQL = "Month({JCJTD.DatIDat}) =" & txtMonth.Text
            End If
        End If

        ' Check SQL for Job Status -- Job Status is tied to JCDes in the SQL Command generated in the Central Reports Module "SetupReports"
        If cboJobStatus.Enabled = True Then
            ' Status codes used here: "Open" gives DesStat 0, "Closed" gives 1, and "All" excludes
            ' only status 2. Any other combo text adds nothing.
            If frmMain.g_ReportSQL <> String.Empty Then
                If cboJobStatus.Text = "Open" Then
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and " & "({JCDes.DesStat} = 0)"
                ElseIf cboJobStatus.Text = "Closed" Then
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and " & "({JCDes.DesStat} = 1)"
                ElseIf cboJobStatus.Text = "All" Then
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and " & "({JCDes.DesStat} <> 2)"
                End If
            Else ' no filters have been applied
                If cboJobStatus.Text = "Open" Then
                    frmMain.g_ReportSQL = "{JCDes.DesStat} = 0"
                ElseIf cboJobStatus.Text = "Closed" Then
                    frmMain.g_ReportSQL = "{JCDes.DesStat} = 1"
                ElseIf cboJobStatus.Text = "All" Then
                    frmMain.g_ReportSQL = "{JCDes.DesStat} <> 2"
                End If
            End If
        End If

        ' Check SQL for Vendor Type
        If cboVendorType.Enabled = True Then
            ' Vendor types are matched as quoted text codes: Subcontractor '0', Supplier '1',
            ' Overhead '2', Other '3'. "All" excludes only '99'. An empty selection adds nothing.
            If frmMain.g_ReportSQL <> String.Empty Then
                If cboVendorType.Text = "All" Then
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and " & "({APVen.VenType} <> '99')"
                ElseIf cboVendorType.Text = "Subcontractor" Then
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and " & "({APVen.VenType} = '0')"
                ElseIf cboVendorType.Text = "Supplier" Then
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and " & "{APVen.VenType} = '1'"
                ElseIf cboVendorType.Text = "Overhead" Then
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and " & "{APVen.VenType} = '2'"
                ElseIf cboVendorType.Text = "Other" Then
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and " & "{APVen.VenType} = '3'"
                End If
            Else ' not using our incremental filters
                If cboVendorType.Text = "All" Then
                    frmMain.g_ReportSQL = "{APVen.VenType} <> '99'"
                ElseIf cboVendorType.Text = "Subcontractor" Then
                    frmMain.g_ReportSQL = "{APVen.VenType} = '0'"
                ElseIf cboVendorType.Text = "Supplier" Then
                    frmMain.g_ReportSQL = "{APVen.VenType} = '1'"
                ElseIf cboVendorType.Text = "Overhead" Then
                    frmMain.g_ReportSQL = "{APVen.VenType} = '2'"
                ElseIf cboVendorType.Text = "Other" Then
                    frmMain.g_ReportSQL = "{APVen.VenType} = '3'"
                End If
            End If
        End If

        ' Check SQL for 1099
        If chkbx1099.Enabled = True Then
            ' The 1099 filter is used only on the vendor audit reports, and only when the box is
            ' checked. An unchecked box includes both kinds of vendor.
            If chkbx1099.Checked = True Then
                If frmMain.g_ReportSQL <> String.Empty Then
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and " & "{APVen.VenP1099} = True"
                Else
                    frmMain.g_ReportSQL = "{APVen.VenP1099} = True"
                End If
            End If
        End If

    End Sub


    ''' <summary>
    ''' Returns True only when all checks pass. It stops at the first failure, sets the
    ''' ErrorProvider on the offending box and shifts its lookup picture. Along the way, blank
    ''' project and job boxes get Value 0, which SetupReportSQL relies on to skip those filters.
    ''' </summary>
    Private Function ValidateForm() As Boolean
        '-- +++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        '--    Project No. validation
        Dim PrRow As CometDatabaseDataset.JCPRJRow
        ValidateForm = True

        ' The monthly job cost report is always for a single job, so it needs both a project and a
        ' job before anything else is checked.
        If (Text = "Job to Date Cost - Monthly Job Cost Report") Then
            If (txtProjNo.Text = "") _
            Or (txtJobNo.Text = "") Then
                MsgBox("You must select a project and job for the Monthly Job Cost Report.", vbExclamation, "Monthly Job Cost Report")
                ValidateForm = False
                Cursor = Cursors.Default
                Exit Function
            End If
        End If

        '--    Reset blank text to 0 to avoid mis-read whitespace in database, is interpreted as a string instead of number
        If txtProjNo.Text = "" Then
            ' Giving blank boxes Value 0 lets the checks below, and SetupReportSQL, treat "not
            ' entered" as zero rather than reading blank text.
            txtProjNo.Value = CInt(0)
            txtProjNo.Text = ""
        End If

        If txtJobNo.Text = "" Then
            txtJobNo.Value = CInt(0)
        End If

        ' A job number means nothing without its project, so a job entered alone is rejected.
        If txtProjNo.Value = 0 And txtJobNo.Value <> CInt(0) Then
            ErrorProvider1.Clear()
            picJobLookup.Left = txtJobNo.Right + 16
            ErrorProvider1.SetError(txtJobNo, "Invalid Project/Job selection.")
            ValidateForm = False
            Cursor = Cursors.Default
            Exit Function
        End If

        '--    Project no./Job no. exists handling
        If txtProjNo.Value <> CInt(0) Then
            ' Attempts to find the project no
            PrRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(CByte(txtProjNo.Text))

            ' An unknown project number fails here. A project that is found clears any earlier
            ' error and moves its lookup picture back.
            If PrRow Is Nothing Then   '++++++++Project does not exist
                'Project name is has a null value
                ErrorProvider1.Clear()
                picProjLookup.Left = txtProjNo.Right + 16
                ErrorProvider1.SetError(txtProjNo, "Invalid Project.")
                ValidateForm = False
                Cursor = Cursors.Default
                Exit Function
            Else            '++++++++Project found 
                picProjLookup.Left = txtProjNo.Right + 2
                ErrorProvider1.Clear()
            End If

        End If

        ' The pair is checked against the job table. When it is not found, both boxes are marked,
        ' because the fault may be in either number.
        If txtProjNo.Value <> CInt(0) And txtJobNo.Value <> CInt(0) Then       ' Project exists
            ' Attempts to find Project no and Job no
            Dim JobRow As CometDatabaseDataset.JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(CByte(txtProjNo.Text), CInt(txtJobNo.Text))

            If JobRow Is Nothing Then  ' Job not found
                ErrorProvider1.Clear()
                picProjLookup.Left = txtProjNo.Right + 16
                picJobLookup.Left = txtJobNo.Right + 16
                ErrorProvider1.SetError(txtProjNo, "Invalid Project/Job selection.")
                ErrorProvider1.SetError(txtJobNo, "Invalid Project/Job selection.")
                ValidateForm = False
                Cursor = Cursors.Default
                Exit Function
            Else                ' Project no and Job no are valid
                picProjLookup.Left = txtProjNo.Right + 2
                picJobLookup.Left = txtJobNo.Right + 2
                ErrorProvider1.Clear()

            End If
        End If
        ' The cursor is reset on the success path as well; each early exit above resets it before
        ' returning.
        Cursor = Cursors.Default
    End Function

    ''' <summary>
    ''' Month numbers above 12 are rejected and cleared. Blank or non-numeric text gives Val 0 and
    ''' is kept, and SetupReportSQL then adds no month filter.
    ''' </summary>
    Private Sub txtMonth_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMonth.LostFocus
        If Val(txtMonth.Text) > 12 Then
            MsgBox("Invalid Date", MsgBoxStyle.Exclamation, "JTD Report")
            txtMonth.Text = ""
            txtMonth.Focus()
        End If
    End Sub
End Class
