''' <summary>
''' Collects the filters for several job-cost reports and launches the one that matches the form's
''' caption. Load fills the project and job tables into the shared dataset on frmMain and sets
''' defaults by caption, so the caption must be set before the form loads. Project and job numbers
''' come from typing or from lookup dialogs opened by F5 or the icons, and their names are then read
''' from those in-memory rows. On OK, ValidateForm checks the numbers against the dataset and
''' SetupReportSQL writes the filter into frmMain.g_ReportSQL. The report file, viewer title and
''' output choice are then stored in frmMain fields before modJCReports.ShowJCReport is called.
''' </summary>
Public Class frmJCRptGP

    Private Sub frmJCRptGP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        gfn_EnterTab(Me)
        ' Both tables are loaded before any lookup because every FindBy call on this form searches
        ' only these in-memory rows, not the database.
        modGNTableAdapters.daJCPRJAdapter.Fill(frmMain.CometDataSet.JCPRJ)
        modGNTableAdapters.daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
        modGNUtil.SetDefaultOutputOption()
        ' The combo is set from frmMain.g_SelectedOutputOption after SetDefaultOutputOption runs,
        ' and btnOK_Click writes the user's choice back into that same field.
        Me.cboReportsDest.SelectedIndex = frmMain.g_SelectedOutputOption
        Me.txtRptDateFrom.Text = ""
        Me.txtRptDateTo.Text = ""
        ' Setting SelectedIndex here raises cboJobStatus_SelectedIndexChanged, which enables the
        ' date boxes only when the chosen status reads "Closed".
        Select Case Me.Text
            Case "Closing Schedule", "Inventory Status", "Inventory Equity"
                Me.cboJobStatus.SelectedIndex = 0
            Case "Closing Statistics", "Closing Stats by Plan", "Sales Trends"
                Me.cboJobStatus.SelectedIndex = 1
            ' Gross Profit by Project is filtered by project only, so job entry and its lookup
            ' icon are switched off.
            Case "Gross Profit by Project"
                Me.cboJobStatus.SelectedIndex = 1
                Me.txtJobName.Enabled = False
                Me.txtJobNo.Enabled = False
                Me.picJobLookup.Enabled = False
        End Select

        ' Lookup icons sit 2 pixels right of their boxes, and the validation code moves them to 16
        ' pixels while an ErrorProvider1 glyph needs that gap.
        Me.picProjLookup.Left = Me.txtProjNo.Right + 2
        Me.picJobLookup.Left = Me.txtJobNo.Right + 2
        Me.cboReportsDest.Select()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub frmJCRptGP_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' Every path through ValidateForm restores the default cursor, so it is not reset again
        ' here.
        Me.Cursor = Cursors.WaitCursor
        If ValidateForm() Then
            ' The filter is built first, then the report file name, and both are left in frmMain
            ' fields for the report call below.
            Call SetupReportSQL()
            ' Each caption maps to one report file and viewer title; a caption not listed leaves
            ' the previous g_ReportName unchanged.
            Select Case Me.Text
                Case "Gross Profit by Project"
                    frmMain.g_ReportName = "JCGPbyPR.rpt"
                    frmGNReportView.Text = "Gross Profit by Project"
                Case "Closing Statistics"
                    frmMain.g_ReportName = "JCClosingStats.rpt"
                    frmGNReportView.Text = "Closing Statistics"
                Case "Closing Stats by Plan"
                    frmMain.g_ReportName = "JCClosingStatsByPlan.rpt"
                    frmGNReportView.Text = "Closing Stats by Plan"
                Case "Closing Schedule"
                    frmMain.g_ReportName = "JCClosingSch.rpt"
                    frmGNReportView.Text = "Closing Schedule"
                Case "Sales Trends"
                    frmMain.g_ReportName = "JCSalesTrends.rpt"
                    frmGNReportView.Text = "Sales Trend"
                Case "Inventory Status"
                    frmMain.g_ReportName = "JCInvStatus.rpt"
                    frmGNReportView.Text = "Inventory Status"
                Case "Inventory Equity"
                    frmMain.g_ReportName = "JCInvEquity.rpt"
                    frmGNReportView.Text = "Inventory Equity"
            End Select
            frmMain.g_SelectedOutputOption = Me.cboReportsDest.SelectedIndex
            Call modJCReports.ShowJCReport("frmJCRptGP")

        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' Setting DialogResult closes a form shown with ShowDialog; a form opened with Show stays
        ' open.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub picProjLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picProjLookup.Click

        Dim pic As PictureBox = CType(sender, PictureBox)
        ' The icon's Tag names the text box to fill, and Controls.Find searches nested containers
        ' too. If no control has that name, the empty result makes index 0 throw.
        frmJCProjectLookup.DestinationField = Me.Controls.Find(CStr(pic.Tag), True)(0)
        frmJCProjectLookup.ShowDialog()
        Me.BringToFront()
        If Me.txtProjNo.Text <> 0 Then
            ' The project number is converted to Byte, so a value outside 0 to 255 raises an
            ' OverflowException.
            Dim dtRow As CometDatabaseDataSet.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(CType(Me.txtProjNo.Text, Byte))
            Me.txtProjectName.Text = GetDBValue(dtRow, "PrjName")
        End If
        ' Focus moves on to the job box, the next field in the entry order.
        Me.txtJobNo.Select()

    End Sub

    Private Sub picJobLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picJobLookup.Click

        ' Jobs are looked up within a project, so a project is required first; Val turns blank or
        ' non-numeric text into 0.
        If Val(Me.txtProjNo.Text) <> 0 Then
            Dim pic As PictureBox = CType(sender, PictureBox)
            frmJCJobLookup.DestinationField = Me.Controls.Find(CStr(pic.Tag), True)(0)
            ' The project number is passed to the job lookup dialog, along with the job box as its
            ' destination field.
            frmJCJobLookup.ShowDialog(Me.txtProjNo.Text)
            Me.BringToFront()
            If Me.txtJobNo.Text <> 0 Then
                ' Jobs are keyed by project and job number together, so the same job number can
                ' exist under different projects.
                Dim dtRow As CometDatabaseDataSet.JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(CType(Me.txtProjNo.Text, Byte), CType(Me.txtJobNo.Text, Integer))
                Me.txtJobName.Text = GetDBValue(dtRow, "DesName")
            End If
            Me.txtRptDateFrom.Focus()
            Me.txtRptDateFrom.Select()
        Else
            MsgBox("You must enter a vaild Project before selecting a Job.", MsgBoxStyle.Exclamation, "Job Cost Summary Reports")
            Me.txtProjNo.Focus()
            Me.txtProjNo.SelectAll()
        End If

    End Sub

    Private Sub txtProjNo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProjNo.DoubleClick

        Me.txtProjNo.SelectAll()

    End Sub

    Private Sub txtProjNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProjNo.GotFocus

        Me.txtProjNo.SelectAll()

    End Sub

    Private Sub txtProjNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtProjNo.KeyDown

        ' F5 does the same as clicking the project icon, but the lookup fills the box that raised
        ' the key event.
        If e.KeyCode = Keys.F5 Then
            frmJCProjectLookup.DestinationField = CType(sender, Control)
            frmJCProjectLookup.ShowDialog()
            Me.BringToFront()
            If Me.txtProjNo.Text <> 0 Then
                Dim dtRow As CometDatabaseDataSet.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(CType(Me.txtProjNo.Text, Byte))
                Me.txtProjectName.Text = GetDBValue(dtRow, "PrjName")
            End If
            Me.txtJobNo.Select()
        End If

    End Sub

    Private Sub txtProjNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProjNo.LostFocus

        ' Blank text is given a Value of 0 while the Text is kept empty.
        If Me.txtProjNo.Text = "" Then
            Me.txtProjNo.Value = 0
            Me.txtProjNo.Text = ""
        End If
        If Me.txtProjNo.Text.Trim <> "" Then
            Dim dtRow As CometDatabaseDataSet.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(CType(Me.txtProjNo.Text, Byte))
            ' An unknown project leaves the previous name showing; ValidateForm reports it when OK
            ' is pressed.
            If dtRow Is Nothing Then Exit Sub
            Me.txtProjectName.Text = GetDBValue(dtRow, "PrjName")
        Else
            Me.txtProjectName.Text = ""
        End If

    End Sub

    Private Sub txtJobNo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJobNo.DoubleClick

        Me.txtJobNo.SelectAll()

    End Sub

    Private Sub txtJobNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJobNo.GotFocus

        Me.txtJobNo.SelectAll()

    End Sub

    Private Sub txtJobNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtJobNo.KeyDown

        ' F5 opens the job lookup for the current project, without the project check that
        ' picJobLookup_Click makes.
        If e.KeyCode = Keys.F5 Then
            frmJCJobLookup.DestinationField = CType(sender, Control)
            frmJCJobLookup.ShowDialog(Me.txtProjNo.Text)
            Me.BringToFront()
            If Me.txtJobNo.Text <> 0 Then
                Dim dtRow As CometDatabaseDataSet.JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(CType(Me.txtProjNo.Text, Byte), CType(Me.txtJobNo.Text, Integer))
                Me.txtJobName.Text = GetDBValue(dtRow, "DesName")
            End If
            Me.txtRptDateFrom.Select()
        End If

    End Sub

    Private Sub txtJobNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJobNo.LostFocus

        ' A blank job becomes Value 0 and its name is cleared, so a stale job name is not left on
        ' screen.
        If Me.txtJobNo.Text = "" Then
            Me.txtJobNo.Value = CType(0, Integer)
            Me.txtJobName.Text = ""
        End If
        ' The pair is checked only when both numbers are non-zero. An unknown pair marks the job
        ' box and pushes the icon 16 pixels right to clear the error glyph.
        If Me.txtProjNo.Text <> 0 And Me.txtJobNo.Value <> 0 Then
            Dim dtRow As CometDatabaseDataSet.JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(CType(Me.txtProjNo.Text, Byte), CType(Me.txtJobNo.Text, Integer))
            If dtRow Is Nothing Then
                Me.ErrorProvider1.Clear()
                Me.picJobLookup.Left = Me.txtJobNo.Right + 16
                Me.ErrorProvider1.SetError(Me.txtJobNo, "Invalid Project/Job combo")
                Exit Sub
            Else
                Me.txtJobName.Text = GetDBValue(dtRow, "DesName")
                Me.picJobLookup.Left = Me.txtJobNo.Right + 2
                Me.ErrorProvider1.Clear()
                Me.txtJobName.Text = dtRow.DesName
            End If
        End If

    End Sub

    Private Sub txtRptDateFrom_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRptDateFrom.DoubleClick

        Me.txtRptDateFrom.Select()

    End Sub

    Private Sub txtRptDateFrom_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRptDateFrom.GotFocus

        Me.txtRptDateFrom.Select()

    End Sub

    Private Sub txtRptDateFrom_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRptDateFrom.LostFocus

    End Sub

    Private Sub txtRptDateTo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRptDateTo.DoubleClick

        Me.txtRptDateTo.Select()

    End Sub

    Private Sub txtRptDateTo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRptDateTo.GotFocus

        Me.txtRptDateTo.Select()

    End Sub

    ''' <summary>
    ''' Builds the selection text by adding " and " before a clause only when earlier text exists.
    ''' For example, Closed status with project 5 and job 12 gives "{JCDes.DesStat} = 1  and
    ''' {JCDes.DesPrNo} =  5 and {JCDes.DesJbNo} =  12".
    ''' </summary>
    Private Sub SetupReportSQL()
        ' Cleared first so a filter from an earlier run on this or another report form is not
        ' carried over.
        frmMain.g_ReportSQL = String.Empty

        ' Any other status text adds no status clause, so jobs of every status are selected.
        Select Case cboJobStatus.Text
            Case "Open"
                frmMain.g_ReportSQL = "{JCDes.DesStat} = 0 "
            Case "Closed"
                frmMain.g_ReportSQL = "{JCDes.DesStat} = 1 "
        End Select

        Dim sMonth As String = String.Empty
        Dim sDay As String = String.Empty
        Dim sYear As String = String.Empty
        ' A project of "0" means all projects, so no project clause is added.
        If Me.txtProjNo.Text <> "0" Then
            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCDes.DesPrNo} =  " & Me.txtProjNo.Text & ""
            Else
                frmMain.g_ReportSQL = "{JCDes.DesPrNo} =  " & Me.txtProjNo.Text & ""
            End If
        End If

        If Me.txtJobNo.Text <> "0" Then
            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCDes.DesJbNo} =  " & Me.txtJobNo.Text & ""
            Else
                frmMain.g_ReportSQL = "{JCDes.DesJbNo} >=  " & Me.txtJobNo.Text & ""
            End If
        End If

        ' Date bounds apply only to Closed jobs, which matches when
        ' cboJobStatus_SelectedIndexChanged enables the date boxes. Closing Schedule filters on
        ' DESClosingDate, five other reports filter on DesSDat, and Gross Profit by Project gets
        ' no date clause.
        Select Case Me.Text
            Case "Closing Statistics", "Closing Stats by Plan", "Sales Trends", "Inventory Status", "Inventory Equity"
                If cboJobStatus.Text = "Closed" Then
                    If txtRptDateFrom.Text <> String.Empty Then
                        ' The parts are read from the control's Value and written year first into
                        ' DateTime(year, month, day, 0, 0, 0), so each bound is midnight of the
                        ' chosen day.
                        sMonth = CStr(Me.txtRptDateFrom.Value.Month)
                        sDay = CStr(Me.txtRptDateFrom.Value.Day)
                        sYear = CStr(Me.txtRptDateFrom.Value.Year)
                        If frmMain.g_ReportSQL <> String.Empty Then
                            frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCDes.DesSDat} >= DateTime (" & sYear & ", " & sMonth & ", " & sDay & ", 0, 0, 0)"
                        Else
                            frmMain.g_ReportSQL = "{JCDes.DesSDat} >= DateTime (" & sYear & ", " & sMonth & ", " & sDay & ", 0, 0, 0)"
                        End If
                    End If
                    ' The To bound is added on its own, so either end of the range may be left
                    ' open.
                    If txtRptDateTo.Text <> String.Empty Then
                        sMonth = CStr(Me.txtRptDateTo.Value.Month)
                        sDay = CStr(Me.txtRptDateTo.Value.Day)
                        sYear = CStr(Me.txtRptDateTo.Value.Year)
                        If frmMain.g_ReportSQL <> String.Empty Then
                            frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCDes.DesSDat} <= DateTime (" & sYear & ", " & sMonth & ", " & sDay & ", 0, 0, 0)"
                        Else
                            frmMain.g_ReportSQL = "{JCDes.DesSDat} <= DateTime (" & sYear & ", " & sMonth & ", " & sDay & ", 0, 0, 0)"
                        End If
                    End If
                End If

            Case "Closing Schedule"
                If cboJobStatus.Text = "Closed" Then
                    ' These steps match the DesSDat branch above but compare against the closing
                    ' date column.
                    If txtRptDateFrom.Text <> String.Empty Then
                        sMonth = CStr(Me.txtRptDateFrom.Value.Month)
                        sDay = CStr(Me.txtRptDateFrom.Value.Day)
                        sYear = CStr(Me.txtRptDateFrom.Value.Year)
                        If frmMain.g_ReportSQL <> String.Empty Then
                            frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCDes.DESClosingDate} >= DateTime (" & sYear & ", " & sMonth & ", " & sDay & ", 0, 0, 0)"
                        Else
                            frmMain.g_ReportSQL = "{JCDes.DESClosingDate} >= DateTime (" & sYear & ", " & sMonth & ", " & sDay & ", 0, 0, 0)"
                        End If
                    End If
                    If txtRptDateTo.Text <> String.Empty Then
                        sMonth = CStr(Me.txtRptDateTo.Value.Month)
                        sDay = CStr(Me.txtRptDateTo.Value.Day)
                        sYear = CStr(Me.txtRptDateTo.Value.Year)
                        If frmMain.g_ReportSQL <> String.Empty Then
                            frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCDes.DESClosingDate} <= DateTime (" & sYear & ", " & sMonth & ", " & sDay & ", 0, 0, 0)"
                        Else
                            frmMain.g_ReportSQL = "{JCDes.DESClosingDate} <= DateTime (" & sYear & ", " & sMonth & ", " & sDay & ", 0, 0, 0)"
                        End If
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Checks, in this order, that a job is not given without a project, that the project exists in
    ''' JCPRJ, and that the project and job pair exists in JCDES. The first failure marks the box
    ''' through ErrorProvider1 and stops; Exit Function returns False because the function's own
    ''' return value was never set.
    ''' </summary>
    Private Function ValidateForm() As Boolean
        Dim bRet As Boolean = True

        ' Blank boxes are given a Value of 0 so the checks below can compare Value against 0.
        If Me.txtProjNo.Text = "" Then
            Me.txtProjNo.Value = 0
            Me.txtProjNo.Text = ""
        End If

        If Me.txtJobNo.Text = "" Then
            Me.txtJobNo.Value = CType(0, Integer)
            Me.txtJobName.Text = ""
        End If

        ' A job number without a project cannot be located, because the job key needs both parts.
        If Me.txtProjNo.Value = 0 And Me.txtJobNo.Value <> 0 Then
            Me.ErrorProvider1.Clear()
            Me.picJobLookup.Left = Me.txtJobNo.Right + 16
            Me.ErrorProvider1.SetError(Me.txtJobNo, "Invalid Project/Job combo")
            Me.Cursor = Cursors.Default
            Return False
        End If

        ' On success the icon returns to 2 pixels and earlier errors are cleared, so fixing the
        ' entry removes the mark on the next OK.
        If Me.txtProjNo.Value <> 0 Then
            Dim dtRow As CometDatabaseDataSet.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(CType(Me.txtProjNo.Text, Byte))
            If dtRow Is Nothing Then
                Me.ErrorProvider1.Clear()
                Me.picProjLookup.Left = Me.txtProjNo.Right + 16
                Me.ErrorProvider1.SetError(Me.txtProjNo, "Invalid Project")
                bRet = False
                Me.Cursor = Cursors.Default
                Exit Function
            Else
                Me.picProjLookup.Left = Me.txtProjNo.Right + 2
                Me.ErrorProvider1.Clear()
            End If
        End If
        ' Both boxes are marked when the pair is unknown, since either number could be the wrong
        ' one.
        If Me.txtProjNo.Value <> 0 And Me.txtJobNo.Value <> 0 Then
            Dim dtRow As CometDatabaseDataSet.JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(CType(Me.txtProjNo.Text, Byte), CType(Me.txtJobNo.Text, Integer))
            If dtRow Is Nothing Then
                Me.ErrorProvider1.Clear()
                Me.picProjLookup.Left = Me.txtProjNo.Right + 16
                Me.picJobLookup.Left = Me.txtJobNo.Right + 16
                Me.ErrorProvider1.SetError(Me.txtProjNo, "Invalid Project/Job combo")
                Me.ErrorProvider1.SetError(Me.txtJobNo, "Invalid Project/Job combo")
                bRet = False
                Me.Cursor = Cursors.Default
                Exit Function
            Else
                Me.picProjLookup.Left = Me.txtProjNo.Right + 2
                Me.picJobLookup.Left = Me.txtJobNo.Right + 2
                Me.ErrorProvider1.Clear()
            End If
        End If

        Me.Cursor = Cursors.Default
        Return bRet
    End Function

    Private Sub cboJobStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboJobStatus.SelectedIndexChanged
        ' Switching away from Closed also clears both dates, so hidden dates are not kept;
        ' SetupReportSQL ignores dates for other statuses in any case.
        If cboJobStatus.Text = "Closed" Then
            Me.txtRptDateFrom.Enabled = True
            Me.txtRptDateTo.Enabled = True
        Else
            Me.txtRptDateFrom.Enabled = False
            Me.txtRptDateFrom.Text = ""
            Me.txtRptDateTo.Enabled = False
            Me.txtRptDateTo.Text = ""
        End If
    End Sub
End Class
