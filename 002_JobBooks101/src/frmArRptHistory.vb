''' <summary>
''' This form collects optional filters and a report style for one of several accounts-receivable
''' history reports. The filters are a customer, a project, a job and an invoice-date range. The
''' report is chosen by the form's caption, so Me.Text must be set before Load, because both
''' SetupReportTypeCombo and btnOK_Click branch on it. Load resets the filters and fills the
''' customer, project and job tables shared through frmMain.CometDataSet when they are empty. The
''' lookup and LostFocus handlers fill the name boxes from those tables. OK validates the filters,
''' calls CreateTBLARINVBALNTable, writes the selection formula to frmMain.g_ReportSQL and the file
''' name to frmMain.g_ReportName, records the output choice, then calls ShowARReport.
''' </summary>
Public Class frmARRptHistory

    Private Sub frmARRptHistory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call modGlobal.gfn_EnterTab(Me)

        ' Initialize fields
        txtCustomer.Value = 0
        txtCustName.Text = String.Empty

        txtProjNo.Value = 0
        txtProjectName.Text = String.Empty

        txtJobNo.Value = 0
        txtJobName.Text = String.Empty

        ' The start date is blanked so that, while its Text stays empty, SetupReportSQL adds no
        ' lower date bound; the end date defaults to today.
        datpkrStartDate.Text = String.Empty
        datpkrEndDate.Text = Today

        ' Setup Report Type combo
        SetupReportTypeCombo()

        ' Fill data tables
        If frmMain.CometDataSet.ArCus.Rows.Count = 0 Then
            daARCusAdapter.Fill(frmMain.CometDataSet.ArCus)
        End If

        If frmMain.CometDataSet.JCPRJ.Rows.Count = 0 Then
            daJCPRJAdapter.Fill(frmMain.CometDataSet.JCPRJ)
        End If

        If frmMain.CometDataSet.JCDES.Rows.Count = 0 Then
            daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
        End If

        ' Set up default output selection
        SetDefaultOutputOption()
        ' This restores the destination chosen on the last run, because btnOK_Click writes
        ' cboReportsDest.SelectedIndex back into frmMain.g_SelectedOutputOption.
        cboReportsDest.SelectedIndex = frmMain.g_SelectedOutputOption

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub frmARRptHistory_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Disposing on close releases the form and its adapters; btnCancel_Click reaches this
        ' handler through Close as well.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The report styles offered depend on the caption: "Invoice Register" gets three, "Sales Tax
    ''' by County" only Detail, and the rest get Detail and Summary. The caption must match one of
    ''' the five cases, otherwise the list is still empty when index 0 is selected below.
    ''' </summary>
    Private Sub SetupReportTypeCombo()
        cboSumDetail.Items.Clear()
        Dim sCurrentReport As String = Me.Text
        Select Case sCurrentReport
            Case "Customer Activity"
                cboSumDetail.Items.Add("Detail", 0)
                cboSumDetail.Items.Add("Summary", 1)
            Case "Invoice Register"
                cboSumDetail.Items.Add("Detail", 0)
                cboSumDetail.Items.Add("Summary", 1)
                cboSumDetail.Items.Add("Summary by Customer", 2)
            Case "Billing History by Job"
                cboSumDetail.Items.Add("Detail", 0)
                cboSumDetail.Items.Add("Summary", 1)
            Case "Payment History"
                cboSumDetail.Items.Add("Detail", 0)
                cboSumDetail.Items.Add("Summary", 1)
            Case "Sales Tax by County"
                cboSumDetail.Items.Add("Detail", 0)
        End Select

        ' btnOK_Click compares cboSumDetail.Text with "Detail" and "Summary", so the labels added
        ' here and those comparisons must stay in step.
        cboSumDetail.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' The order matters: validate, build the support table, build the selection formula, then
    ''' choose the report file and viewer caption before ShowARReport reads the frmMain globals.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Me.Cursor = Cursors.WaitCursor

        ' When validation fails, nothing is built and no report is shown; the message stays on
        ' ErrorProvider1 next to the offending box.
        If ValidateForm() = True Then

            ' Set up TBLARINVBALN table
            CreateTBLARINVBALNTable()

            ' Set up Report sql
            SetupReportSQL()

            Dim sCurrentReport As String = Me.Text
            Select Case sCurrentReport
                Case "Customer Activity"
                    ' Any text other than "Detail" falls to the summary report, so a new style
                    ' added to the combo needs its own branch here.
                    If cboSumDetail.Text = "Detail" Then
                        frmMain.g_ReportName = "ARCustActDet.rpt"
                        frmGNReportView.Text = "Customer Activity Report - Detail"
                    Else
                        frmMain.g_ReportName = "ARCustActSum.rpt"
                        frmGNReportView.Text = "Customer Activity Report - Summary"
                    End If
                Case "Invoice Register"
                    If cboSumDetail.Text = "Detail" Then
                        frmMain.g_ReportName = "ARInvRegDet.rpt"
                        frmGNReportView.Text = "Invoice Register - Detail"
                    ElseIf cboSumDetail.Text = "Summary" Then
                        frmMain.g_ReportName = "ARInvRegSum.rpt"
                        frmGNReportView.Text = "Invoice Register - Summary"
                    Else
                        frmMain.g_ReportName = "ARInvRegSumByCust.rpt"
                        frmGNReportView.Text = "Invoice Register - Summary by Customer"
                    End If
                Case "Billing History by Job"
                    If cboSumDetail.Text = "Detail" Then
                        frmMain.g_ReportName = "ARBillHisByJobDet.rpt"
                        frmGNReportView.Text = "Billing History by Job - Detail"
                    Else
                        frmMain.g_ReportName = "ARBillHisByJobSum.rpt"
                        frmGNReportView.Text = "Billing History by Job - Summary"
                    End If
                Case "Payment History"
                    If cboSumDetail.Text = "Detail" Then
                        frmMain.g_ReportName = "ARPayHisDet.rpt"
                        frmGNReportView.Text = "Payment History - Detail"
                    Else
                        frmMain.g_ReportName = "ARPayHisSum.rpt"
                        frmGNReportView.Text = "Payment History - Summary"
                    End If
                ' This report has only a detail layout, so the combo's value is ignored.
                Case "Sales Tax by County"
                    frmMain.g_ReportName = "ARSalesTaxDetail.rpt"
                    frmGNReportView.Text = "Sales Tax by County"
            End Select

            ' This is saved so the next load of this form starts on the same output destination.
            frmMain.g_SelectedOutputOption = cboReportsDest.SelectedIndex
            ShowARReport("frmARRptHistory", False)
        End If

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The checks run in a fixed order, and the first failure stops the rest. Each failing branch
    ''' leaves through Exit Function, which returns the function's implicit result, the Boolean
    ''' default False, so the caller sees False either way.
    ''' </summary>
    Private Function ValidateForm() As Boolean
        Dim bReturnValue As Boolean = True
        Dim cusRow As CometDatabaseDataSet.ArCusRow
        Dim prjRow As CometDatabaseDataSet.JCPRJRow
        Dim desRow As CometDatabaseDataSet.JCDESRow

        ' Example: customer 1234 typed but absent from ArCus gives an error on txtCustName and
        ' False; customer 0 skips the check entirely.
        If txtCustomer.Value <> 0 Then
            cusRow = frmMain.CometDataSet.ArCus.FindByCusNo(txtCustomer.Value)
            If cusRow Is Nothing Then
                ErrorProvider1.SetError(txtCustName, "Invalid Customer selection.")
                bReturnValue = False
                Me.Cursor = Cursors.Default
                Exit Function
            Else
                ' Clear removes every error on the provider, not just this box's, so earlier
                ' messages from LostFocus handlers vanish once this check passes.
                ErrorProvider1.Clear()
            End If
        End If

        ' Name boxes are blanked for zero numbers so a stale name from a previous lookup does not
        ' remain beside an empty filter.
        If txtProjNo.Value = 0 Then
            txtProjectName.Text = String.Empty
        End If

        If txtJobNo.Value = 0 Then
            txtJobName.Text = String.Empty
        End If

        ' A job number only has meaning within a project: for example project 0 with job 5 is
        ' rejected here, before any table lookup.
        If (txtProjNo.Value = 0 And txtJobNo.Value <> 0) Then
            ErrorProvider1.SetError(txtJobName, "You have to select a Project when you select a Job.")
            bReturnValue = False
            Me.Cursor = Cursors.Default
            Exit Function
        End If

        If txtProjNo.Value <> 0 Then
            prjRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(txtProjNo.Value)
            If prjRow Is Nothing Then
                ErrorProvider1.SetError(txtProjectName, "Invalid Project.")
                bReturnValue = False
                Me.Cursor = Cursors.Default
                Exit Function
            Else
                ErrorProvider1.Clear()
            End If
        End If

        ' JCDES is keyed on project and job together, so project 100 with job 3 passes only if a
        ' row with exactly that pair exists, even when both numbers exist separately.
        If txtProjNo.Value <> 0 And txtJobNo.Value <> 0 Then
            desRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(txtProjNo.Value, txtJobNo.Value)
            If desRow Is Nothing Then
                ErrorProvider1.SetError(txtProjectName, "Invalid Project/Job selection.")
                bReturnValue = False
                Me.Cursor = Cursors.Default
                Exit Function
            Else
                ErrorProvider1.Clear()
            End If
        End If

        Me.Cursor = Cursors.Default
        Return bReturnValue
    End Function

    ''' <summary>
    ''' This builds a Crystal Reports record-selection formula from the non-zero filters and the
    ''' dates. Each clause gets a leading " and " only when the formula already holds text. Example:
    ''' customer 12 and project 40 with no dates give "{ARJCJTD.CusNo}=12 and {ARJCJTD.PrjNo}=40" in
    ''' the default case.
    ''' </summary>
    Private Sub SetupReportSQL()
        ' The formula is reset first so a previous run's filters never carry over; this also means
        ' the customer clause is always the first one appended.
        frmMain.g_ReportSQL = String.Empty

        Select Case Me.Text
            ' Payment History filters the AREntry table and its EntInvDate field; the other
            ' reports use ARJCJTD.
            Case "Payment History"
                If frmMain.g_ReportSQL <> String.Empty Then
                    If txtCustomer.Value <> 0 Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {AREntry.EntCusNo}=" & txtCustomer.Value & ""
                    End If
                Else
                    If txtCustomer.Value <> 0 Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & "{AREntry.EntCusNo}=" & txtCustomer.Value & ""
                    End If
                End If

                If frmMain.g_ReportSQL <> String.Empty Then
                    If (txtProjNo.Value <> 0) Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {AREntry.EntProjNo}=" & txtProjNo.Value & ""
                    End If
                Else
                    If (txtProjNo.Value <> 0) Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & "{AREntry.EntProjNo}=" & txtProjNo.Value & ""
                    End If
                End If

                If frmMain.g_ReportSQL <> String.Empty Then
                    If (txtJobNo.Value <> 0) Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {AREntry.EntJobNo}=" & txtJobNo.Value & ""
                    End If
                Else
                    If (txtJobNo.Value <> 0) Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & "{AREntry.EntJobNo}=" & txtJobNo.Value & ""
                    End If
                End If

                ' The date parts are converted to strings and put into the formula's DateTime
                ' function with a midnight time. Both bounds therefore compare against the very
                ' start of the chosen days.
                Dim strMonth As String = String.Empty
                Dim strDay As String = String.Empty
                Dim strYear As String = String.Empty
                If datpkrStartDate.Text <> String.Empty Then
                    strMonth = datpkrStartDate.Value.Month
                    strDay = datpkrStartDate.Value.Day
                    strYear = datpkrStartDate.Value.Year
                    If frmMain.g_ReportSQL <> String.Empty Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {AREntry.EntInvDate} >= DateTime (" & strYear & ", " & strMonth & ", " & strDay & ", 0, 0, 0)"
                    Else
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & "{AREntry.EntInvDate} >= DateTime (" & strYear & ", " & strMonth & ", " & strDay & ", 0, 0, 0)"
                    End If
                End If

                ' The end bound is added only while the end picker's Text is non-empty; Load sets
                ' it to today, so it normally applies.
                If datpkrEndDate.Text <> String.Empty Then
                    strMonth = datpkrEndDate.Value.Month
                    strDay = datpkrEndDate.Value.Day
                    strYear = datpkrEndDate.Value.Year
                    If frmMain.g_ReportSQL <> String.Empty Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {AREntry.EntInvDate} <= DateTime (" & strYear & ", " & strMonth & ", " & strDay & ", 0, 0, 0)"
                    Else
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & "{AREntry.EntInvDate} <= DateTime (" & strYear & ", " & strMonth & ", " & strDay & ", 0, 0, 0)"
                    End If
                End If
            ' Sales Tax by County uses the same customer, project, job and date filters as the
            ' default case, plus a fixed clause added at the end.
            Case "Sales Tax by County"

                If frmMain.g_ReportSQL <> String.Empty Then
                    If txtCustomer.Value <> 0 Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {ARJCJTD.CusNo}=" & txtCustomer.Value & ""
                    End If
                Else
                    If txtCustomer.Value <> 0 Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & "{ARJCJTD.CusNo}=" & txtCustomer.Value & ""
                    End If
                End If

                If frmMain.g_ReportSQL <> String.Empty Then
                    If (txtProjNo.Value <> 0) Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {ARJCJTD.PrjNo}=" & txtProjNo.Value & ""
                    End If
                Else
                    If (txtProjNo.Value <> 0) Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & "{ARJCJTD.PrjNo}=" & txtProjNo.Value & ""
                    End If
                End If

                If frmMain.g_ReportSQL <> String.Empty Then
                    If (txtJobNo.Value <> 0) Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {ARJCJTD.JobNo}=" & txtJobNo.Value & ""
                    End If
                Else
                    If (txtJobNo.Value <> 0) Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & "{ARJCJTD.JobNo}=" & txtJobNo.Value & ""
                    End If
                End If

                Dim strMonth As String = String.Empty
                Dim strDay As String = String.Empty
                Dim strYear As String = String.Empty
                If datpkrStartDate.Text <> String.Empty Then
                    strMonth = datpkrStartDate.Value.Month
                    strDay = datpkrStartDate.Value.Day
                    strYear = datpkrStartDate.Value.Year
                    If frmMain.g_ReportSQL <> String.Empty Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {ARJCJTD.InvDate} >= DateTime (" & strYear & ", " & strMonth & ", " & strDay & ", 0, 0, 0)"
                    Else
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & "{ARJCJTD.InvDate} >= DateTime (" & strYear & ", " & strMonth & ", " & strDay & ", 0, 0, 0)"
                    End If
                End If

                If datpkrEndDate.Text <> String.Empty Then
                    strMonth = datpkrEndDate.Value.Month
                    strDay = datpkrEndDate.Value.Day
                    strYear = datpkrEndDate.Value.Year
                    If frmMain.g_ReportSQL <> String.Empty Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {ARJCJTD.InvDate} <= DateTime (" & strYear & ", " & strMonth & ", " & strDay & ", 0, 0, 0)"
                    Else
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & "{ARJCJTD.InvDate} <= DateTime (" & strYear & ", " & strMonth & ", " & strDay & ", 0, 0, 0)"
                    End If
                End If

                ' The fixed clause keeps only rows whose ARSource is 'D' and DatTaxble is True.
                ' The If() inserts " and " only when filters precede it, so with no filters the
                ' formula is just this clause.
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & If(frmMain.g_ReportSQL <> String.Empty, " and ", String.Empty) & "{ARJCJTD.ARSource}='D' and {ARJCJTD.DatTaxble}=True"
            ' The default case serves Customer Activity, Invoice Register and Billing History by
            ' Job, which all filter ARJCJTD by customer, project, job and InvDate.
            Case Else

                If frmMain.g_ReportSQL <> String.Empty Then
                    If txtCustomer.Value <> 0 Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {ARJCJTD.CusNo}=" & txtCustomer.Value & ""
                    End If
                Else
                    If txtCustomer.Value <> 0 Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & "{ARJCJTD.CusNo}=" & txtCustomer.Value & ""
                    End If
                End If

                If frmMain.g_ReportSQL <> String.Empty Then
                    If (txtProjNo.Value <> 0) Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {ARJCJTD.PrjNo}=" & txtProjNo.Value & ""
                    End If
                Else
                    If (txtProjNo.Value <> 0) Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & "{ARJCJTD.PrjNo}=" & txtProjNo.Value & ""
                    End If
                End If

                If frmMain.g_ReportSQL <> String.Empty Then
                    If (txtJobNo.Value <> 0) Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {ARJCJTD.JobNo}=" & txtJobNo.Value & ""
                    End If
                Else
                    If (txtJobNo.Value <> 0) Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & "{ARJCJTD.JobNo}=" & txtJobNo.Value & ""
                    End If
                End If

                Dim strMonth As String = String.Empty
                Dim strDay As String = String.Empty
                Dim strYear As String = String.Empty
                If datpkrStartDate.Text <> String.Empty Then
                    strMonth = datpkrStartDate.Value.Month
                    strDay = datpkrStartDate.Value.Day
                    strYear = datpkrStartDate.Value.Year
                    If frmMain.g_ReportSQL <> String.Empty Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {ARJCJTD.InvDate} >= DateTime (" & strYear & ", " & strMonth & ", " & strDay & ", 0, 0, 0)"
                    Else
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & "{ARJCJTD.InvDate} >= DateTime (" & strYear & ", " & strMonth & ", " & strDay & ", 0, 0, 0)"
                    End If
                End If

                If datpkrEndDate.Text <> String.Empty Then
                    strMonth = datpkrEndDate.Value.Month
                    strDay = datpkrEndDate.Value.Day
                    strYear = datpkrEndDate.Value.Year
                    If frmMain.g_ReportSQL <> String.Empty Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {ARJCJTD.InvDate} <= DateTime (" & strYear & ", " & strMonth & ", " & strDay & ", 0, 0, 0)"
                    Else
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & "{ARJCJTD.InvDate} <= DateTime (" & strYear & ", " & strMonth & ", " & strDay & ", 0, 0, 0)"
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' F5 opens the customer lookup with txtCustomer as its DestinationField, so the chosen number
    ''' is written into that box. The name is refreshed only when the dialog returns OK and the
    ''' number is found in ArCus.
    ''' </summary>
    Private Sub txtCustomer_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCustomer.KeyDown
        If e.KeyCode = Keys.F5 Then
            ' Display Customer Lookup
            frmARCustLookup.DestinationField = txtCustomer
            If frmARCustLookup.ShowDialog() = DialogResult.OK Then
                Me.BringToFront()
                If txtCustomer.Value <> 0 Then
                    Dim arcusRow As CometDatabaseDataSet.ArCusRow = frmMain.CometDataSet.ArCus.FindByCusNo(txtCustomer.Value)
                    If arcusRow IsNot Nothing Then
                        txtCustName.Text = GetDBValue(arcusRow, "CusName")
                        ErrorProvider1.Clear()
                    End If
                End If
            End If
            ' The lookup's default instance is disposed after each use, so the next reference
            ' creates a fresh one; focus then moves on to the project box.
            frmARCustLookup.Dispose()
            txtProjNo.Select()
        End If
    End Sub

    ''' <summary>
    ''' Typed customer numbers are checked when focus leaves. An unknown number blanks the name and
    ''' sets an error, but the number stays, so ValidateForm rejects it again on OK.
    ''' </summary>
    Private Sub txtCustomer_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCustomer.LostFocus
        If txtCustomer.Value <> 0 Then
            Dim arcusRow As CometDatabaseDataSet.ArCusRow = frmMain.CometDataSet.ArCus.FindByCusNo(txtCustomer.Value)
            If arcusRow IsNot Nothing Then
                txtCustName.Text = GetDBValue(arcusRow, "CusName")
                ErrorProvider1.Clear()
            Else
                ErrorProvider1.SetError(txtCustName, "Invalid Customer Number.")
                txtCustName.Text = String.Empty
            End If
        Else
            txtCustName.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Clicking the picture repeats the F5 customer lookup, including disposing the lookup and
    ''' moving focus to the project box.
    ''' </summary>
    Private Sub picCustLookup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picCustLookup.Click
        ' Display Customer Lookup
        frmARCustLookup.DestinationField = txtCustomer
        If frmARCustLookup.ShowDialog() = DialogResult.OK Then
            Me.BringToFront()
            If txtCustomer.Value <> 0 Then
                Dim arcusRow As CometDatabaseDataSet.ArCusRow = frmMain.CometDataSet.ArCus.FindByCusNo(txtCustomer.Value)
                txtCustName.Text = GetDBValue(arcusRow, "CusName")
                ErrorProvider1.Clear()
            End If
        End If
        frmARCustLookup.Dispose()
        txtProjNo.Select()
    End Sub

    Private Sub txtProjNo_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtProjNo.KeyDown
        If e.KeyCode = Keys.F5 Then
            ' The project lookup writes into the control that raised the key event. The name is
            ' refreshed after the dialog closes whatever its result, since the box's current
            ' number is looked up either way.
            frmJCProjectLookup.DestinationField = sender
            frmJCProjectLookup.ShowDialog()
            Me.BringToFront()

            Dim projectRow As CometDatabaseDataSet.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(txtProjNo.Text)
            If projectRow IsNot Nothing Then
                txtProjectName.Text = GetDBValue(projectRow, "PrjName")
            End If
            txtJobNo.Select()
        End If
    End Sub

    ''' <summary>
    ''' A zero project blanks the name without error; a non-zero project missing from JCPRJ keeps
    ''' the number and flags txtProjectName.
    ''' </summary>
    Private Sub txtProjNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProjNo.LostFocus
        If txtProjNo.Value <> 0 Then
            Dim projectRow As CometDatabaseDataSet.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(txtProjNo.Value)
            If projectRow IsNot Nothing Then
                txtProjectName.Text = GetDBValue(projectRow, "PrjName")
                ErrorProvider1.Clear()
            Else
                txtProjectName.Text = String.Empty
                ErrorProvider1.SetError(txtProjectName, "Invalid Project Number.")
            End If
        Else
            txtProjectName.Text = String.Empty
        End If
    End Sub

    Private Sub picProjLookup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picProjLookup.Click
        ' The picture box's Tag must hold the name of the destination control. Controls.Find
        ' searches nested containers and takes the first match, so the Tag must name an existing
        ' control.
        Dim oPicBox As PictureBox = sender
        frmJCProjectLookup.DestinationField = Me.Controls.Find(oPicBox.Tag, True)(0)
        frmJCProjectLookup.ShowDialog()
        Me.BringToFront()
        ' The Text is compared with 0 numerically, so the name is looked up only for a non-zero
        ' project number.
        If (txtProjNo.Text <> 0) Then
            Dim projectRow As CometDatabaseDataSet.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(txtProjNo.Text)
            txtProjectName.Text = GetDBValue(projectRow, "PrjName")
        End If
        txtJobNo.Select()
    End Sub

    ''' <summary>
    ''' F5 on the job box requires a project first. The job lookup receives the project number
    ''' through its ShowDialog argument, and focus moves to the start date afterwards.
    ''' </summary>
    Private Sub txtJobNo_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtJobNo.KeyDown
        If e.KeyCode = Keys.F5 Then
            If txtProjNo.Value <> 0 Then
                frmJCJobLookup.DestinationField = sender
                frmJCJobLookup.ShowDialog(txtProjNo.Value)
                Me.BringToFront()

                Dim desRow As CometDatabaseDataSet.JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(txtProjNo.Text, txtJobNo.Text)
                If desRow IsNot Nothing Then
                    txtJobName.Text = GetDBValue(desRow, "DesName")
                End If
                datpkrStartDate.Select()
                ErrorProvider1.Clear()
            Else
                ErrorProvider1.SetError(txtJobName, "You must enter a valid Project before selecting a Job.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Nothing is checked while the project is 0; that case is left to ValidateForm. Otherwise the
    ''' project is checked first and focus is returned to it when invalid, then the project/job pair
    ''' is checked.
    ''' </summary>
    Private Sub txtJobNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJobNo.LostFocus
        If txtProjNo.Value <> 0 Then
            Dim projectRow As CometDatabaseDataSet.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(txtProjNo.Value)
            If projectRow Is Nothing Then
                ErrorProvider1.SetError(txtProjectName, "Invalid Project Number.")
                txtProjNo.Focus()
                Exit Sub
            Else
                ErrorProvider1.Clear()
                If txtProjNo.Value <> 0 And txtJobNo.Value <> 0 Then
                    ' Make sure the job is assigned to the project
                    Dim desRow As CometDatabaseDataSet.JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(txtProjNo.Value, txtJobNo.Value)
                    ' An invalid pair keeps the old job name and sets an error on txtJobName;
                    ' ValidateForm will still reject it on OK.
                    If desRow Is Nothing Then
                        ErrorProvider1.SetError(txtJobName, "Invalid Job Number.")
                        Exit Sub
                    Else
                        txtJobName.Text = GetDBValue(desRow, "DesName")
                        ErrorProvider1.Clear()
                    End If
                Else
                    ' A zero job with a valid project clears the name, meaning all jobs of that
                    ' project.
                    txtJobName.Text = String.Empty
                    ErrorProvider1.Clear()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The job picture follows the same Tag-based destination lookup as the project picture, and is
    ''' refused with an error when no project is entered.
    ''' </summary>
    Private Sub picJobLookup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picJobLookup.Click
        If Me.txtProjNo.Value <> 0 Then
            Dim oPicBox As PictureBox = sender
            frmJCJobLookup.DestinationField = Me.Controls.Find(oPicBox.Tag, True)(0)
            frmJCJobLookup.ShowDialog(Me.txtProjNo.Value)
            Me.BringToFront()
            ' The job name is refreshed only for a non-zero job, using the JCDES project/job key.
            If txtJobNo.Value <> 0 Then
                Dim desRow As CometDatabaseDataSet.JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(txtProjNo.Value, txtJobNo.Value)
                txtJobName.Text = GetDBValue(desRow, "DesName")
            End If
            ErrorProvider1.Clear()
            datpkrStartDate.Focus()
        Else
            ErrorProvider1.SetError(txtJobName, "You must enter a valid Project before selecting a Job.")
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel sets the dialog result before Close, and the FormClosed handler then disposes the
        ' form.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
