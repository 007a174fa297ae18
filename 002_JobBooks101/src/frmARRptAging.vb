''' <summary>
''' Collects the filters for an accounts-receivable aging report and launches it. The filters are
''' customer, project, job, an invoice date range and a summary or detail layout. Typed numbers and
''' lookup-dialog choices are checked against the ArCus, JCPRJ and JCDES tables cached in
''' frmMain.CometDataSet, and the matching name box beside each field is filled in. On OK the code
''' runs ValidateForm, then CreateTBLARINVBALNTable, then SetupReportSQL, which writes a
''' record-selection formula to frmMain.g_ReportSQL. It then picks the report file in
''' frmMain.g_ReportName and calls ShowARReport, which reads those shared values. In every numeric
''' filter, zero means no filter.
''' </summary>
Public Class frmARRptAging

    Private Sub frmARRptAging_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        gfn_EnterTab(Me)

        ' Every filter starts empty: zero numbers and blank names. The start date is blank, so
        ' there is no lower bound. The end date defaults to today, so the default run covers every
        ' invoice up to today.
        cboSumDetail.SelectedIndex = 0
        txtCustomer.Value = 0
        txtCustName.Text = String.Empty
        txtProjNo.Value = 0
        txtProjectName.Text = String.Empty
        txtJobNo.Value = 0
        txtJobName.Text = String.Empty
        datpkrStartDate.Text = String.Empty
        datpkrEndDate.Text = Today()

        ' Each table is filled only when it has no rows, so rows that other forms already loaded
        ' are reused. The lookups in ValidateForm and the focus handlers depend on these tables
        ' being filled.
        If frmMain.CometDataSet.ArCus.Rows.Count = 0 Then
            daARCusAdapter.Fill(frmMain.CometDataSet.ArCus)
        End If

        If frmMain.CometDataSet.JCPRJ.Rows.Count = 0 Then
            daJCPRJAdapter.Fill(frmMain.CometDataSet.JCPRJ)
        End If

        If frmMain.CometDataSet.JCDES.Rows.Count = 0 Then
            daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
        End If

        SetDefaultOutputOption()

        ' The destination is restored from the shared option that btnOK_Click saves, so the last
        ' choice carries over to the next opening of the form.
        cboReportsDest.SelectedIndex = frmMain.g_SelectedOutputOption

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub frmARRptAging_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' The wait cursor is reset at the end of this handler whether or not validation passes.
        Me.Cursor = Cursors.WaitCursor

        If ValidateForm() = True Then


            ' The order matters: the balance table and the selection formula are set up before
            ' ShowARReport reads the shared report name and formula.
            CreateTBLARINVBALNTable()

            SetupReportSQL()

            ' The cases match the combo's displayed text, so these strings must equal the
            ' cboSumDetail items exactly. Any other text leaves g_ReportName holding its previous
            ' value.
            Select Case cboSumDetail.Text

                Case "Detail"
                    frmMain.g_ReportName = "ARAgeDet.rpt"
                    frmGNReportView.Text = "A/R Aging - Detail"
                Case "Summary"
                    frmMain.g_ReportName = "ARAgeSum.rpt"
                    frmGNReportView.Text = "A/R Aging - Summary"
                Case "Detail by Supervisor"
                    frmMain.g_ReportName = "ARAgeDetBySuper.rpt"
                    frmGNReportView.Text = "A/R Aging - Detail by Supervisor"
                Case "Summary by Supervisor"
                    frmMain.g_ReportName = "ARAgesumBySuper.rpt"
                    frmGNReportView.Text = "A/R Aging - Summary by Supervisor"

            End Select

            ' Saved here so that the next Load of this form selects the same destination again.
            frmMain.g_SelectedOutputOption = cboReportsDest.SelectedIndex

            ShowARReport("frmARRptAging", False)

        End If

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Returns False at the first failing check and puts an ErrorProvider message on the name box
    ''' beside the bad field. The checks run in this order: customer, job without project, project,
    ''' then the project/job pair. Each successful lookup clears earlier messages. For example,
    ''' project 0 with job 5 fails on the second check before any table lookup.
    ''' </summary>
    Private Function ValidateForm() As Boolean

        Dim lblnDataValid As Boolean = True

        'Check if the customer exists.
        If txtCustomer.Value <> 0 Then
            Dim aRowArCus As CometDatabaseDataSet.ArCusRow
            aRowArCus = frmMain.CometDataSet.ArCus.FindByCusNo(CInt(txtCustomer.Value))
            If aRowArCus Is Nothing Then
                ErrorProvider1.SetError(txtCustName, "Invalid Customer selection.")
                lblnDataValid = False
                Me.Cursor = Cursors.Default
                Return False
            Else
                ErrorProvider1.Clear()
            End If
        End If

        ' A zero number means no filter, so any name left from an earlier lookup is blanked to
        ' match.
        If txtProjNo.Value = 0 Then
            txtProjectName.Text = String.Empty
        End If

        If txtJobNo.Value = 0 Then
            txtJobName.Text = String.Empty
        End If

        ' A job row is found only by project and job together (FindByDesPrNoDesJbNo), so a job
        ' with no project cannot be checked and is rejected.
        If txtProjNo.Value = 0 And txtJobNo.Value <> 0 Then
            ErrorProvider1.SetError(txtJobName, "You have to select a Project when you select a Job.")
            lblnDataValid = False
            Me.Cursor = Cursors.Default
            Return lblnDataValid
        End If

        'Check if the Project number is valid.
        If txtProjNo.Value <> 0 Then
            Dim aRowJCPrj As CometDatabaseDataSet.JCPRJRow
            aRowJCPrj = frmMain.CometDataSet.JCPRJ.FindByPrjNo(txtProjNo.Value)
            If aRowJCPrj Is Nothing Then
                ErrorProvider1.SetError(txtProjectName, "Invalid Project.")
                lblnDataValid = False
                Me.Cursor = Cursors.Default
                Return lblnDataValid
            Else
                ErrorProvider1.Clear()
            End If
        End If

        'Check if the Project and Job combination is valid.
        If txtProjNo.Value <> 0 And txtJobNo.Value <> 0 Then
            Dim aRowJCDES As CometDatabaseDataSet.JCDESRow
            aRowJCDES = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(txtProjNo.Value, txtJobNo.Value)
            If aRowJCDES Is Nothing Then
                ErrorProvider1.SetError(txtProjectName, "Invalid Project/Job selection.")
                lblnDataValid = False
                Me.Cursor = Cursors.Default
                Return lblnDataValid

            Else
                ErrorProvider1.Clear()
            End If
        End If

        Me.Cursor = Cursors.Default

        Return lblnDataValid

    End Function

    ''' <summary>
    ''' Builds the report's selection formula from the non-zero filters and any non-blank dates. A
    ''' clause gets a leading " and " only when the formula already has text. For example, customer
    ''' 12, project 3, job 0, blank start and an end date give "{ARJCJTD.CusNo}=12 and
    ''' {ARJCJTD.PrjNo}=3 and {ARJCJTD.InvDate} &lt;= DateTime (y, m, d, 0, 0, 0)".
    ''' </summary>
    Private Sub SetupReportSQL()

        Dim strMonth As String = String.Empty
        Dim strDay As String = String.Empty
        Dim strYear As String = String.Empty

        ' Cleared first so that no clause from an earlier run of the report survives.
        frmMain.g_ReportSQL = String.Empty

        If frmMain.g_ReportSQL <> String.Empty Then
            If txtCustomer.Value <> 0 Then
                frmMain.g_ReportSQL = (frmMain.g_ReportSQL & " and {ARJCJTD.CusNo}=" & CStr(txtCustomer.Value) & "")
            End If
        Else
            If txtCustomer.Value <> 0 Then
                frmMain.g_ReportSQL = ("{ARJCJTD.CusNo}=" & CStr(txtCustomer.Value) & "")
            End If
        End If

        If frmMain.g_ReportSQL <> String.Empty Then
            If txtProjNo.Value <> 0 Then
                frmMain.g_ReportSQL = (frmMain.g_ReportSQL & " and {ARJCJTD.PrjNo}=" & CStr(txtProjNo.Value) & "")
            End If
        Else
            If txtProjNo.Value <> 0 Then
                frmMain.g_ReportSQL = ("{ARJCJTD.PrjNo}=" & CStr(txtProjNo.Value) & "")
            End If
        End If

        If frmMain.g_ReportSQL <> String.Empty Then
            If txtJobNo.Value <> 0 Then
                frmMain.g_ReportSQL = (frmMain.g_ReportSQL & " and {ARJCJTD.JobNo}=" & CStr(txtJobNo.Value) & "")
            End If
        Else
            If txtJobNo.Value <> 0 Then
                frmMain.g_ReportSQL = ("{ARJCJTD.JobNo}=" & CStr(txtJobNo.Value) & "")
            End If
        End If

        ' The date bounds are written as numeric year, month and day arguments, so the values need
        ' no zero padding. Both bounds use midnight, so "<=" on the end date keeps invoices
        ' stamped at midnight on that day.
        If datpkrStartDate.Text <> String.Empty Then

            strMonth = CStr(datpkrStartDate.Value.Month)
            strDay = CStr(datpkrStartDate.Value.Day)
            strYear = CStr(datpkrStartDate.Value.Year)

            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = String.Concat(frmMain.g_ReportSQL, " and {ARJCJTD.InvDate} >= ", "DateTime (", strYear, ", ", strMonth, ", ", strDay, ", 0, 0, 0)")
            Else
                frmMain.g_ReportSQL = String.Concat(frmMain.g_ReportSQL, "{ARJCJTD.InvDate} >= ", "DateTime (", strYear, ", ", strMonth, ", ", strDay, ", 0, 0, 0)")
            End If

        End If

        If datpkrEndDate.Text <> String.Empty Then

            strMonth = CStr(datpkrEndDate.Value.Month)
            strDay = CStr(datpkrEndDate.Value.Day)
            strYear = CStr(datpkrEndDate.Value.Year)

            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = String.Concat(frmMain.g_ReportSQL, " and {ARJCJTD.InvDate} <= ", "DateTime (", strYear, ", ", strMonth, ", ", strDay, ", 0, 0, 0)")
            Else
                frmMain.g_ReportSQL = String.Concat(frmMain.g_ReportSQL, "{ARJCJTD.InvDate} <= ", "DateTime (", strYear, ", ", strMonth, ", ", strDay, ", 0, 0, 0)")
            End If

        End If

    End Sub

    ''' <summary>
    ''' F5 opens the customer lookup, which writes into txtCustomer through DestinationField. Only
    ''' an OK result refreshes the name, and focus moves to the project field either way.
    ''' </summary>
    Private Sub txtCustomer_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCustomer.KeyDown

        If e.KeyCode = Keys.F5 Then

            frmARCustLookup.DestinationField = txtCustomer

            If frmARCustLookup.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Me.BringToFront()

                If txtCustomer.Value <> 0 Then
                    Dim aRowArCus As CometDatabaseDataSet.ArCusRow
                    aRowArCus = frmMain.CometDataSet.ArCus.FindByCusNo(CInt(txtCustomer.Value))
                    If aRowArCus IsNot Nothing Then
                        txtCustName.Text = GetDBValue(aRowArCus, "CusName")
                        ErrorProvider1.Clear()
                    End If
                End If
            End If

            ' Disposing the default instance means the next lookup opens a fresh form.
            frmARCustLookup.Dispose()

            txtProjNo.Select()

        End If

    End Sub

    ''' <summary>
    ''' Checks a typed customer number when the user leaves the box. A match fills the name, no
    ''' match shows an error, and zero simply blanks the name.
    ''' </summary>
    Private Sub txtCustomer_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCustomer.LostFocus

        If txtCustomer.Value <> 0 Then
            Dim aRowArCus As CometDatabaseDataSet.ArCusRow
            aRowArCus = frmMain.CometDataSet.ArCus.FindByCusNo(CInt(txtCustomer.Value))
            If aRowArCus IsNot Nothing Then
                txtCustName.Text = GetDBValue(aRowArCus, "CusName")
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
    ''' Does the same job as the F5 key on txtCustomer, but runs from a click on the lookup picture.
    ''' </summary>
    Private Sub picCustLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCustLookup.Click

        frmARCustLookup.DestinationField = txtCustomer

        If frmARCustLookup.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.BringToFront()
            If txtCustomer.Value <> 0 Then
                Dim aRowArCus As CometDatabaseDataSet.ArCusRow
                aRowArCus = frmMain.CometDataSet.ArCus.FindByCusNo(CInt(txtCustomer.Value))
                txtCustName.Text = GetDBValue(aRowArCus, "CusName")
                ErrorProvider1.Clear()
            End If
        End If

        frmARCustLookup.Dispose()

        ' It's a smaller field, move to the next one.
        txtProjNo.Select()

    End Sub

    ''' <summary>
    ''' The lookup writes into the sender, which is txtProjNo. After the dialog closes, the project
    ''' is looked up again from the box's text. CByte only accepts values from 0 to 255.
    ''' </summary>
    Private Sub txtProjNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtProjNo.KeyDown

        Dim aRowJCProj As CometDatabaseDataSet.JCPRJRow

        If e.KeyCode = Keys.F5 Then

            frmJCProjectLookup.DestinationField = sender

            frmJCProjectLookup.ShowDialog()

            Me.BringToFront()

            ' Runs whether or not the dialog was confirmed, so the name reflects whatever number
            ' is in the box now.
            aRowJCProj = frmMain.CometDataSet.JCPRJ.FindByPrjNo(CByte(txtProjNo.Text))

            If aRowJCProj IsNot Nothing Then
                txtProjectName.Text = GetDBValue(aRowJCProj, "PrjName")
            End If

            txtJobNo.Select()

        End If

    End Sub

    ''' <summary>
    ''' Same pattern as txtCustomer_LostFocus, applied to the project table and the project name
    ''' box.
    ''' </summary>
    Private Sub txtProjNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProjNo.LostFocus

        If txtProjNo.Value <> 0 Then
            Dim aRowJCPrj As CometDatabaseDataSet.JCPRJRow
            aRowJCPrj = frmMain.CometDataSet.JCPRJ.FindByPrjNo(CByte(txtProjNo.Value))
            If aRowJCPrj IsNot Nothing Then
                txtProjectName.Text = GetDBValue(aRowJCPrj, "PrjName")
                ErrorProvider1.Clear()
            Else
                txtProjectName.Text = String.Empty
                ErrorProvider1.SetError(txtProjectName, "Invalid Project Number.")
            End If
        Else
            txtProjectName.Text = String.Empty
        End If

    End Sub

    Private Sub picProjLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picProjLookup.Click

        ' sender is the clicked picture box. Its Tag names the control that should receive the
        ' selected project.
        Dim aPictureBox As PictureBox
        Dim aRowJCProj As CometDatabaseDataSet.JCPRJRow

        aPictureBox = sender

        ' aPictureBox.Tag holds the name of the destination field
        frmJCProjectLookup.DestinationField = Me.Controls.Find(CStr(aPictureBox.Tag), True)(0)

        frmJCProjectLookup.ShowDialog()

        Me.BringToFront()

        ' The name is refreshed only for a non-zero project number.
        If CDbl(txtProjNo.Text) <> 0 Then
            aRowJCProj = frmMain.CometDataSet.JCPRJ.FindByPrjNo(CByte(txtProjNo.Text))
            txtProjectName.Text = GetDBValue(aRowJCProj, "PrjName")
        End If

        txtJobNo.Select()

    End Sub

    ''' <summary>
    ''' The job lookup opens only when a project is set, and the project number is passed to its
    ''' ShowDialog. With no project, F5 only shows an error beside the job name.
    ''' </summary>
    Private Sub txtJobNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtJobNo.KeyDown

        Dim aRowJCDES As CometDatabaseDataSet.JCDESRow

        If e.KeyCode = Keys.F5 Then
            If txtProjNo.Value <> 0 Then

                frmJCJobLookup.DestinationField = sender
                frmJCJobLookup.ShowDialog(txtProjNo.Value)

                Me.BringToFront()

                ' The job row is keyed by project and job together, so both boxes are read after
                ' the dialog closes.
                aRowJCDES = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(CByte(txtProjNo.Text), CInt(txtJobNo.Text))

                If aRowJCDES IsNot Nothing Then
                    txtJobName.Text = GetDBValue(aRowJCDES, "DesName")
                End If

                datpkrStartDate.Select()

                ErrorProvider1.Clear()
            Else
                ErrorProvider1.SetError(txtJobName, "You must enter a valid Project before selecting a Job.")
            End If
        End If

    End Sub

    ''' <summary>
    ''' The project is validated first. If it is invalid, focus goes back to txtProjNo and the job
    ''' is not checked. With a valid project, a non-zero job must exist for it; a zero job blanks
    ''' the name. With project 0 nothing is checked here, and ValidateForm rejects a job without a
    ''' project at OK time.
    ''' </summary>
    Private Sub txtJobNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJobNo.LostFocus
        Dim aRowJCDes As CometDatabaseDataSet.JCDESRow
        If txtProjNo.Value <> 0 Then
            Dim aRowJCPrj As CometDatabaseDataSet.JCPRJRow
            aRowJCPrj = frmMain.CometDataSet.JCPRJ.FindByPrjNo(CByte(txtProjNo.Value))
            If aRowJCPrj Is Nothing Then
                ErrorProvider1.SetError(txtProjectName, "Invalid Project Number.")
                txtProjNo.Focus()
                Exit Sub
            Else
                ErrorProvider1.Clear()
                If txtProjNo.Value <> 0 And txtJobNo.Value <> 0 Then
                    aRowJCDes = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(CByte(txtProjNo.Value), CInt(txtJobNo.Value))
                    If aRowJCDes Is Nothing Then
                        ErrorProvider1.SetError(txtJobName, "Invalid Job Number.")
                        Exit Sub
                    Else
                        txtJobName.Text = GetDBValue(aRowJCDes, "DesName")
                        ErrorProvider1.Clear()
                    End If
                Else
                    txtJobName.Text = String.Empty
                    ErrorProvider1.Clear()
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Same as picProjLookup_Click, but guarded like the job's F5 handler: it needs a project and
    ''' passes that project to the lookup dialog.
    ''' </summary>
    Private Sub picJobLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picJobLookup.Click

        Dim aPictureBox As PictureBox
        Dim aRowJCDES As CometDatabaseDataSet.JCDESRow

        If txtProjNo.Value <> 0 Then

            aPictureBox = sender

            ' aPictureBox.Tag holds the name of the destination field
            frmJCJobLookup.DestinationField = Me.Controls.Find(CStr(aPictureBox.Tag), True)(0)
            frmJCJobLookup.ShowDialog(txtProjNo.Value)

            Me.BringToFront()

            If txtJobNo.Value <> 0 Then

                aRowJCDES = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(CByte(txtProjNo.Value), CInt(txtJobNo.Value))
                txtJobName.Text = GetDBValue(aRowJCDES, "DesName")

            End If
            ErrorProvider1.Clear()

            ' Focus moves on to the start date after a job is chosen.
            datpkrStartDate.Focus()

        Else
            ErrorProvider1.SetError(txtJobName, "You must enter a valid Project before selecting a Job.")

        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        'Closing the form
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

End Class
