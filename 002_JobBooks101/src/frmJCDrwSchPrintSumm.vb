''' <summary>
''' Collects an optional project and job number, checks them against the JCPRJ and JCDES tables held
''' in frmMain.CometDataSet, and launches the Draw Schedule Summary report. Load fills both tables
''' first, and every later FindBy lookup on this form relies on that. Pressing F5 in a number box or
''' clicking a lookup picture opens a lookup dialog and then refreshes the matching name box; losing
''' focus does the same refresh without a dialog. On OK, ValidateForm gates SetupReportSQL, which
''' writes the filter into frmMain.g_ReportSQL, and the report name and output option are placed in
''' frmMain globals before ShowJCReport runs.
''' </summary>
Public Class frmJCDrwSchPrintSumm
    '****************************************************************************
    '
    ' Description   : Printing Draw Schedule Summary
    ' Argument      : N/A
    ' Returns       : N/A
    '
    '****************************************************************************
    Private Sub frmJCDrwSchPrintSumm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        gfn_EnterTab(Me)

        ' Both tables must be filled before any lookup or validation, since every name refresh and
        ' ValidateForm search these in-memory rows rather than the database.
        daJCPRJAdapter.Fill(frmMain.CometDataSet.JCPRJ)
        daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)

        ' The default output option is set first so that g_SelectedOutputOption holds a value
        ' before it picks the destination entry; OK writes the user's choice back to the same
        ' global.
        modGNUtil.SetDefaultOutputOption()
        cboReportsDest.SelectedIndex = frmMain.g_SelectedOutputOption

        ' Number boxes start empty; LostFocus and ValidateForm turn an empty number into 0, which
        ' means no filter on that field.
        txtProjNo.Text = "" : txtProjectName.Text = ""
        txtJobNo.Text = "" : txtJobName.Text = ""

        cboReportsDest.Focus()

        Me.Cursor = Cursors.Default

    End Sub
    Private Sub frmJCDrwSchPrintSumm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    '****************************************************************************
    '
    ' Description   : Cancel processing
    ' Argument      : N/A
    ' Returns       : N/A
    '
    '****************************************************************************
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    '****************************************************************************
    '
    ' Description   : OK, run report based on criteria
    ' Argument      : N/A
    ' Returns       : N/A
    '
    '****************************************************************************
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Me.Cursor = Cursors.WaitCursor
        If ValidateForm() Then 'verify criteria exists

            ' The filter must be built before ShowJCReport runs, because the report name, filter
            ' and output choice reach it through frmMain globals and only this form's name is
            ' passed.
            SetupReportSQL() 'Setup SQL (dynamic report criteria)
            'Set report to view, and send to selected output
            frmMain.g_ReportName = "JCDSSchedSum.rpt"
            frmGNReportView.Text = "Draw Schedule Summary"
            frmMain.g_SelectedOutputOption = cboReportsDest.SelectedIndex
            ShowJCReport("frmJCDrwSchPrintSumm")

        End If
        Me.Cursor = Cursors.Default

    End Sub
    Private Sub txtProjNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtProjNo.KeyDown

        If e.KeyCode = Keys.F5 Then
            ' Use the JC Project Lookup Form
            frmJCProjectLookup.DestinationField = CType(sender, Control)
            ' The box that received F5 is given as DestinationField; after the dialog closes the
            ' project name is refreshed from whatever number the box then holds, and focus moves
            ' on to the job number.
            frmJCProjectLookup.ShowDialog()
            Me.BringToFront()
            ' Comparing the text with 0 converts it to a number; a zero project means none was
            ' chosen, so no lookup is made.
            If (txtProjNo.Text <> 0) Then
                ' CByte limits the project numbers used in every FindByPrjNo call on this form to
                ' 0 through 255.
                Dim datarow As CometDatabaseDataSet.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(CByte(txtProjNo.Text))
                txtProjectName.Text = GetDBValue(datarow, "PrjName")
            End If
            txtJobNo.Select()
            Exit Sub
        End If

    End Sub
    Private Sub txtProjNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProjNo.LostFocus

        If txtProjNo.Text = "" Then
            txtProjNo.Value = 0
            txtProjNo.Text = "" 'can be set to "00" by rowdatabound
        End If

        ' An unknown project number leaves the previous name in place; only a blank number clears
        ' it.
        If txtProjNo.Text.Trim <> "" Then
            Dim datarow As CometDatabaseDataSet.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(CByte(txtProjNo.Text))
            If datarow Is Nothing Then
                Exit Sub
            End If
            txtProjectName.Text = GetDBValue(datarow, "PrjName")
        Else
            txtProjectName.Text = ""
        End If
        Exit Sub

    End Sub
    Private Sub txtJobNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtJobNo.KeyDown

        If e.KeyCode = Keys.F5 Then 'If F5 is pressed
            ' Use the JC Job Lookup Form
            frmJCJobLookup.DestinationField = CType(sender, Control)
            ' The current project number is passed to the job lookup, and the job row is then
            ' found by the project and job pair, for example project 12 with job 3.
            frmJCJobLookup.ShowDialog(txtProjNo.Text)
            Me.BringToFront()
            If (txtJobNo.Text <> 0) Then
                Dim datarow As CometDatabaseDataSet.JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(CByte(txtProjNo.Text), CType(txtJobNo.Text, Integer))
                txtJobName.Text = GetDBValue(datarow, "DesName")
            End If
            Exit Sub
        End If

    End Sub
    Private Sub txtJobNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJobNo.LostFocus

        ' A blank job is treated as 0 and its name cleared, so the pair check below is skipped.
        If txtJobNo.Text = "" Then
            txtJobNo.Value = 0
            txtJobName.Text = ""
        End If

        ' The pair is checked only when both numbers are nonzero; a missing pair marks txtJobName
        ' with an error but keeps the typed number so the user can correct it.
        If txtProjNo.Text <> 0 And txtJobNo.Value <> 0 Then
            Dim datarow As CometDatabaseDataSet.JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(CByte(txtProjNo.Text), CType(txtJobNo.Text, Integer))
            If datarow Is Nothing Then
                ErrorProvider1.Clear()
                ErrorProvider1.SetError(txtJobName, "Invalid Project/Job.")
                Exit Sub
            End If
            txtJobName.Text = GetDBValue(datarow, "DesName")
            ErrorProvider1.Clear()
        End If
        Exit Sub

    End Sub
    Private Sub SetupReportSQL()

        ' The filter starts empty on each run, so nothing from an earlier report carries over.
        ' Each nonzero number adds a clause joined by " and "; for project 12 and job 3 the text
        ' becomes {JCDrwHeader.HdrProjNo} =  12 and {JCDrwHeader.HdrJobNo} =  3, and with both
        ' numbers zero it stays empty.
        frmMain.g_ReportSQL = String.Empty

        'Project
        If txtProjNo.Text <> "0" Then
            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = (frmMain.g_ReportSQL & " and {JCDrwHeader.HdrProjNo} =  " & txtProjNo.Text & "")
            Else
                frmMain.g_ReportSQL = ("{JCDrwHeader.HdrProjNo} =  " & txtProjNo.Text & "")
            End If
        End If

        'Job
        If txtJobNo.Text <> "0" Then
            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = (frmMain.g_ReportSQL & " and {JCDrwHeader.HdrJobNo} =  " & txtJobNo.Text & "")
            Else
                ' Reached only when the project clause was skipped; ValidateForm rejects a job
                ' without a project before this method is called.
                frmMain.g_ReportSQL = ("{JCDrwHeader.HdrJobNo} >=  " & txtJobNo.Text & "")
            End If
        End If

    End Sub
    Private Function ValidateForm() As Boolean

        ' Each early Exit Function returns the function's own implicit value, which is False, so
        ' any failed check stops OK from building or showing the report.
        Dim ValidateFormReturn As Boolean
        ValidateFormReturn = True

        If txtProjNo.Text = "" Then
            txtProjNo.Value = 0
            txtProjNo.Text = "" 'can be set to "00" by rowdatabound
        End If
        If txtJobNo.Text = "" Then
            txtJobNo.Value = 0
            txtJobName.Text = ""
        End If

        ' A job cannot be chosen without a project, because jobs are looked up by the project and
        ' job pair.
        If txtProjNo.Value = 0 And txtJobNo.Value <> 0 Then
            ErrorProvider1.Clear()
            ErrorProvider1.SetError(txtJobName, "Invalid Project/Job.")
            Exit Function
        End If

        If txtProjNo.Value <> 0 Then
            Dim ValidProj As CometDatabaseDataSet.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(CByte(txtProjNo.Text))

            If ValidProj Is Nothing Then
                ErrorProvider1.Clear()
                ErrorProvider1.SetError(txtProjectName, "Invalid Project.")
                ValidateFormReturn = False
                Exit Function
            End If
            ErrorProvider1.Clear()
        End If
            ' This runs only after the project itself was found, so a failure here flags both name
            ' boxes as an invalid combination.
            If txtProjNo.Text <> 0 And txtJobNo.Value <> 0 Then
                Dim ValidJD As CometDatabaseDataSet.JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(CByte(txtProjNo.Text), CType(txtJobNo.Text, Integer))

                If ValidJD Is Nothing Then
                    ErrorProvider1.Clear()
                    ErrorProvider1.SetError(txtProjectName, "Invalid Project/Job.")
                    ErrorProvider1.SetError(txtJobName, "Invalid Project/Job.")
                    ValidateFormReturn = False
                    Exit Function
                End If
                ErrorProvider1.Clear()
            End If
        Me.Cursor = Cursors.Default
        Return ValidateFormReturn
    End Function
    '****************************************************************************
    '
    ' Description   : Selects a Project from the Project Lookup screen
    ' Argument      : The sender object
    ' Returns       : N/A
    '
    '****************************************************************************
    Private Sub picProjLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picProjLookup.Click

        ' The picture's Tag must hold the name of the target number box; Controls.Find searches
        ' nested containers too, and the first match becomes the lookup's DestinationField.
        Dim picProjLookup As PictureBox = CType(sender, PictureBox)

        ' Use the JC Projects Lookup Form
        frmJCProjectLookup.DestinationField = Me.Controls.Find(picProjLookup.Tag, True)(0)
        frmJCProjectLookup.ShowDialog()

        Me.BringToFront()
        If (txtProjNo.Text <> 0) Then
            Dim datarow As CometDatabaseDataSet.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(CByte(txtProjNo.Text))
            txtProjectName.Text = GetDBValue(datarow, "PrjName")
        End If

        txtJobNo.Select()

    End Sub
    '****************************************************************************
    '
    ' Description   : Selects a Job from the Job Lookup screen
    ' Argument      : The sender object
    ' Returns       : N/A
    '
    '****************************************************************************
    Private Sub picJobLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picJobLookup.Click

        ' Make sure the Project Number is not empty
        If Me.txtProjNo.Text <> 0 Then

            ' As with the project picture, the Tag names the box that receives the chosen job, and
            ' the project number is passed to the dialog so the job name can then be found by the
            ' pair.
            Dim picJobLookup As PictureBox = CType(sender, PictureBox)

            ' Use the JC Jobs Lookup Form
            frmJCJobLookup.DestinationField = Me.Controls.Find(picJobLookup.Tag, True)(0)
            frmJCJobLookup.ShowDialog(Me.txtProjNo.Text)

            Me.BringToFront()

            If (txtJobNo.Text <> 0) Then
                Dim datarow As CometDatabaseDataSet.JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(CByte(txtProjNo.Text), CType(txtJobNo.Text, Integer))
                txtJobName.Text = GetDBValue(datarow, "DesName")
            End If
        Else
            ' Jobs belong to a project, so without a nonzero project the user is sent back to the
            ' project box with its text selected for retyping.
            MsgBox("You must enter a vaild Project before selecting a Job.", MsgBoxStyle.Exclamation, "Job Cost Summary Reports")
            Me.txtProjNo.Focus()
            Me.txtProjNo.SelectAll()
        End If

    End Sub

End Class
