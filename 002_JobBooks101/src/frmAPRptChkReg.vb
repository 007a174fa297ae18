''' <summary>
''' Collects filters for a check register report (report type, check number range, checking account,
''' vendor type, vendor, check date range and output destination), validates them and launches the
''' chosen report. The account and vendor fields share one pattern: F5 or the picture box opens a
''' lookup dialog that writes the number into the field, and the matching name is then read from the
''' APCHK or APVEN table held in frmMain.CometDataSet. On OK, ValidateForm runs first, then
''' BuildAPRegTemp empties and refills APRegTemp with two parameterized INSERT...SELECT statements,
''' then SetupReportSQL writes a selection formula into frmMain.g_ReportSQL. Finally the report file
''' name and viewer caption are picked from the report type and ShowAPReport is called, with
''' everything passed through frmMain globals rather than arguments.
''' </summary>
Public Class frmAPRptChkReg

    ''' <summary>
    ''' Resets every filter to blank each time the form loads and selects the first entry of both
    ''' combos; vendor type index 0 is the entry that BuildAPRegTemp and SetupReportSQL treat as no
    ''' vendor type filter.
    ''' </summary>
    Private Sub frmAPRptChkReg_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        cboRptType.SelectedIndex = 0

        txtChkAcctNo.Text = ""
        txtChkAcctName.Text = ""
        cboVendorType.SelectedIndex = 0
        txtVenNo.Text = ""
        txtVenName.Text = ""
        txtRptDateFrom.Text = ""
        txtRptDateTo.Text = ""

        'Default selection in the reports destination combobx
        Call SetDefaultOutputOption()
        ' The destination combo reads the shared frmMain.g_SelectedOutputOption after
        ' SetDefaultOutputOption runs; btnOK_Click writes the user's choice back into the same
        ' global.
        cboReportsDest.SelectedIndex = frmMain.g_SelectedOutputOption
    End Sub

    ''' <summary>
    ''' Mouse path to the checking account lookup. The lookup form fills txtChkAcctNo itself through
    ''' DestinationField, and the name is refreshed whenever the box is non-empty afterwards,
    ''' whatever the dialog result.
    ''' </summary>
    Private Sub picChkAcctLookup_Click(sender As System.Object, e As System.EventArgs) Handles picChkAcctLookup.Click

        'Set Destination field properties in lookup form
        frmGNChkAcctLookup.DestinationField = txtChkAcctNo
        frmGNChkAcctLookup.ShowDialog()
        Me.BringToFront()

        If txtChkAcctNo.Text <> "" Then
            'Find the checking account information
            Dim checkingaccount As CometDatabaseDataSet.APCHKRow = frmMain.CometDataSet.APCHK.FindByChkActNo(CByte(txtChkAcctNo.Text))
            txtChkAcctName.Text = GetDBValue(checkingaccount, "ChkDesc")
        End If

        'Dispose lookup form
        frmGNChkAcctLookup.Dispose()

        'Tab worked ok when mouse used for this field
        Me.txtChkFrom.SelectAll()
    End Sub
    ''' <summary>
    ''' F5 in the account box opens the same lookup as the picture box, but here the name is
    ''' refreshed only when the dialog returns OK and a matching row is found.
    ''' </summary>
    Private Sub txtChkAcctNo_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtChkAcctNo.KeyDown
        'Look up records
        If e.KeyCode = Keys.F5 Then

            'Set Destination field properties in lookup form
            frmGNChkAcctLookup.DestinationField = txtChkAcctNo
            If frmGNChkAcctLookup.ShowDialog = DialogResult.OK Then
                Me.BringToFront()

                'Go find the chkacct information
                Dim aspTemp As CometDatabaseDataSet.APCHKRow = frmMain.CometDataSet.APCHK.FindByChkActNo(CByte(txtChkAcctNo.Text))
                If aspTemp IsNot Nothing Then
                    'Setup selected chk acct name
                    txtChkAcctName.Text = GetDBValue(aspTemp, "ChkDesc")
                End If
            End If
            'Dispose lookup form
            frmGNChkAcctLookup.Dispose()

            'Tab worked ok when mouse used for this field
            Me.txtChkFrom.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Leaving the account box either clears the account filter or fills in the account name.
    ''' Unlike the lookup handlers, this path loads APCHK through daAPCHKAdapter when the table has
    ''' no rows, so a typed number can be resolved before any lookup has been opened.
    ''' </summary>
    Private Sub txtChkAcctNo_LostFocus(sender As System.Object, e As System.EventArgs) Handles txtChkAcctNo.LostFocus
        If txtChkAcctNo.Text = "" Then
            ' Value is reset to 0 and then Text is blanked again, so the box ends up empty, which
            ' is the test every other method uses to mean no account filter.
            txtChkAcctNo.Value = 0
            txtChkAcctNo.Text = ""
            txtChkAcctName.Text = ""
        End If

        If txtChkAcctNo.Text <> "" Then

            'Get the checking account dataTable
            If frmMain.CometDataSet.APCHK.Rows.Count = 0 Then
                daAPCHKAdapter.Fill(frmMain.CometDataSet.APCHK)
            End If

            'Find the checking account information
            Dim aspTemp As CometDatabaseDataSet.APCHKRow = frmMain.CometDataSet.APCHK.FindByChkActNo(CByte(txtChkAcctNo.Text))

            ' An unknown number leaves the previous name in place; ValidateForm is what rejects it
            ' when OK is pressed.
            If aspTemp IsNot Nothing Then
                'Setup selected chk acct name
                txtChkAcctName.Text = GetDBValue(aspTemp, "ChkDesc")
            End If
        Else
            txtChkAcctName.Text = ""
            ' Keeps the lookup picture box 2 pixels to the right of the account box and clears any
            ' error icon left by ValidateForm.
            picChkAcctLookup.Left = txtChkAcctNo.Right + 2
            ErrorProvider1.Clear()
        End If

        'Tab worked ok when mouse used
        Me.txtChkFrom.SelectAll()
    End Sub

    Private Sub txtChkAcctNo_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtChkAcctNo.DoubleClick
        Me.txtChkAcctNo.SelectAll()
    End Sub
    ''' <summary>
    ''' Selecting all on focus and on double-click lets a typed number replace the old one instead
    ''' of being appended to it.
    ''' </summary>
    Private Sub txtChkAcctNo_GotFocus(sender As System.Object, e As System.EventArgs) Handles txtChkAcctNo.GotFocus
        Me.txtChkAcctNo.SelectAll()
    End Sub

  
    ''' <summary>
    ''' Vendor lookup by mouse; works like the account lookup but refreshes the name only on an OK
    ''' result, converts with CShort so vendor numbers must fit in -32768 to 32767, and then moves
    ''' focus to the From date.
    ''' </summary>
    Private Sub picVenLookup_Click(sender As System.Object, e As System.EventArgs) Handles picVenLookup.Click
        'Set Destination field properties in lookup form
        frmAPVendorLookup.DestinationField = txtVenNo
        If frmAPVendorLookup.ShowDialog = DialogResult.OK Then
            Me.BringToFront()
            If txtVenNo.Text <> "" Then
                'Find the Vendor information
                Dim vendor As CometDatabaseDataSet.APVENRow = frmMain.CometDataSet.APVEN.FindByVenNo(CShort(txtVenNo.Text))
                txtVenName.Text = GetDBValue(vendor, "VenName")
            End If
        End If

        'Dispose lookup form
        frmAPVendorLookup.Dispose()

        Me.txtRptDateFrom.Focus()
        Me.txtRptDateFrom.Select()
    End Sub

    Private Sub txtVenNo_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtVenNo.DoubleClick
        Me.txtVenNo.SelectAll()
    End Sub
    Private Sub txtVenNo_GotFocus(sender As System.Object, e As System.EventArgs) Handles txtVenNo.GotFocus
        Me.txtVenNo.SelectAll()
    End Sub
    ''' <summary>
    ''' F5 counterpart of picVenLookup_Click, adding a check that the vendor row exists before
    ''' VenName is read from it.
    ''' </summary>
    Private Sub txtVenNo_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtVenNo.KeyDown
        'Look up records
        If e.KeyCode = Keys.F5 Then
            'Set Destination field properties in lookup form
            frmAPVendorLookup.DestinationField = txtVenNo
            If frmAPVendorLookup.ShowDialog = DialogResult.OK Then
                Me.BringToFront()

                If txtVenNo.Text <> "" Then
                    'Find the Vendor information
                    Dim vendor As CometDatabaseDataSet.APVENRow = frmMain.CometDataSet.APVEN.FindByVenNo(CShort(txtVenNo.Text))
                    If vendor IsNot Nothing Then
                        'Setup selected vendor name
                        txtVenName.Text = GetDBValue(vendor, "VenName")
                    End If
                End If
            End If
            'Dispose lookup form
            frmAPVendorLookup.Dispose()


            Me.txtRptDateFrom.Focus()
            Me.txtRptDateFrom.Select()
        End If
    End Sub
    ''' <summary>
    ''' Mirror of txtChkAcctNo_LostFocus for the vendor: a blank box clears the vendor filter and
    ''' name, otherwise APVEN is loaded through daAPVenAdapter if it has no rows and the name is
    ''' looked up. Focus then always moves on to the From date.
    ''' </summary>
    Private Sub txtVenNo_LostFocus(sender As System.Object, e As System.EventArgs) Handles txtVenNo.LostFocus
        If txtVenNo.Text = "" Then
            txtVenNo.Value = 0
            txtVenNo.Text = ""
            txtVenName.Text = ""
        End If

        If txtVenNo.Text <> "" Then

            'Get the vendor dataTable
            If frmMain.CometDataSet.APVEN.Rows.Count = 0 Then
                daAPVenAdapter.Fill(frmMain.CometDataSet.APVEN)
            End If

            'Find the Vendor information
            Dim aspTemp As CometDatabaseDataSet.APVENRow = frmMain.CometDataSet.APVEN.FindByVenNo(CShort(txtVenNo.Text))

            If aspTemp IsNot Nothing Then
                'Setup selected vendor name
                txtVenName.Text = GetDBValue(aspTemp, "VenName")
            End If
        Else
            txtVenName.Text = ""
            picVenLookup.Left = txtVenNo.Right + 2
            ErrorProvider1.Clear()
        End If

        Me.txtRptDateFrom.Focus()
        Me.txtRptDateFrom.Select()
    End Sub

    ''' <summary>
    ''' Runs the report. Order matters: validation must pass before anything is written, APRegTemp
    ''' is rebuilt from the current filters before the report is opened, and g_ReportSQL,
    ''' g_ReportName and g_SelectedOutputOption are all set on frmMain before ShowAPReport is
    ''' called.
    ''' </summary>
    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click

        Me.Cursor = Cursors.WaitCursor

        If ValidateForm() Then

            BuildAPRegTemp()

            Call SetupReportSQL()

            ' The case labels must match the combo item text exactly; each one picks a report file
            ' name and the caption of the shared viewer form.
            Select Case cboRptType.Text
                Case "Summary"
                    frmMain.g_ReportName = "APChkRgSum.rpt"
                    frmGNReportView.Text = "Check Register Report - Summary"
                Case "Detail"
                    frmMain.g_ReportName = "APChkRgDet.rpt"
                    frmGNReportView.Text = "Check Register Report - Detail"
                Case "Summary by Vendor"
                    frmMain.g_ReportName = "APChkRegVenSum.rpt"
                    frmGNReportView.Text = "Check Register Report - Summary by Vendor"
                Case "Detail by Vendor"
                    frmMain.g_ReportName = "APChkRegVenDet.rpt"
                    frmGNReportView.Text = "Check Register Report - Detail by Vendor"
                Case "Summary by Job"
                    frmMain.g_ReportName = "APChkRegJobSum.rpt"
                    frmGNReportView.Text = "Check Register Report - Summary by Job"
                Case "Detail by Job"
                    frmMain.g_ReportName = "APChkRegJobDet.rpt"
                    frmGNReportView.Text = "Check Register Report - Detail by Job"
                Case "Total by Vendor"
                    frmMain.g_ReportName = "APChkRegVenTot.rpt"
                    frmGNReportView.Text = "Check Register Report - Total by Vendor"
                Case "Expense - Summary"
                    frmMain.g_ReportName = "APDistSum.rpt"
                    frmGNReportView.Text = "Check Register Report - Expense-Summary"
                Case "Expense - Detail"
                    frmMain.g_ReportName = "APDistDet.rpt"
                    frmGNReportView.Text = "Check Register Report - Expense-Detail"
            End Select

            'Set value for which reports destination - preview, print, email etc.
            frmMain.g_SelectedOutputOption = cboReportsDest.SelectedIndex

            'CreateReport passing false so does not show parameters on this form
            Call ShowAPReport("frmAPRptChkReg", False)
        End If

        ' The default cursor is restored here whether or not validation passed.
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Rebuilds APRegTemp from scratch: a DELETE clears it, then two INSERT...SELECT statements
    ''' with the same WHERE conditions copy rows into it. The first takes check lines from APCHKREG
    ''' joined to JCJTd on account, check number, vendor and check date; the second takes payment
    ''' rows from APCHKREG joined to APRECPAY on vendor, check number and account. Both also join
    ''' APVEN so the vendor type condition can refer to APVen.VenType.
    ''' </summary>
    Private Sub BuildAPRegTemp()
        'Modfied: 11/6/12 - to add recNo(doc number) to APRegTemp and Select statement for 
        '                   APRecPay, 3/9/12 - to add Amt and GL Acct number as regInNo column and 
        '                   Amt as regGross for Pay Vendors "Not Selected Invoice" section of Select
        '                   statement, 3/29/11 - to use this temp table for both Selected and UnSelected 
        '                   inovices, Checks and Pay "Not Selected Invoice"

        Dim tempSQL As String            'Used to build temp file to get checks to print
        Dim tempSQL1 As String           'Used to build temp file to get checks to print
        Dim sMonth As String
        Dim sDay As String
        Dim sYear As String
        Dim sqlParams As New List(Of Object)   'Values for the ? placeholders, same order in both statements

        sMonth = String.Empty
        sDay = String.Empty
        sYear = String.Empty

        'Clear Temp Table
        Using MyConnection As New OleDb.OleDbConnection(frmMain.g_CompanyConnection)
            'Clear the Temp Table needed before writing to it
            Dim myCommandClr As New OleDb.OleDbCommand("Delete * From APRegTemp", MyConnection)
            MyConnection.Open()
            myCommandClr.CommandType = CommandType.Text
            ' ExecuteScalar is used only to run the statement; its return value is never read.
            myCommandClr.ExecuteScalar()
            MyConnection.Close()
        End Using

        'Setup Temp Export Table - Checks without W/H - temp
        tempSQL = "INSERT INTO APREGTEMP ( regChkAccNo, regChkNo, regVenNo, regInNo, regPrNo, regJbNo, regPhNo, regGlNo, regGross, regDiscount, regChkDate, RegType, regInDate, regGenLiability, regAPRetainage, regAPRetn )"
        ' SELECT columns map to the INSERT column list by position, so the two lists must keep the
        ' same order and count.
        tempSQL = tempSQL & " Select APCHKREG.regChkAccNo, APCHKREG.regCheckNo, APCHKREG.regVenNo, JCJTd.DatIdNo, JCJTd.DatPrNo, JCJTd.DatJbNo, JCJTd.DatPhNo, JCJTd.DatGlNo, JCJTd.DatAmnt, JCJTd.DatPaidDisc, APCHKREG.regDate, APCHKREG.RegType, JCJTd.DatIDat, JCJTd.DatGenLiability, JCJTd.DatAPRetainage, JCJTd.DatAPRetn"
        tempSQL = tempSQL & " FROM (APCHKREG INNER JOIN JCJTd ON (APCHKREG.regChkAccNo = JCJTd.DatCAct) AND (APCHKREG.regCheckNo = JCJTd.DatChNo) AND (APCHKREG.regVenNo = JCJTd.DatVnNo) AND (APCHKREG.regDate = JCJTd.DatCDat)) INNER JOIN APVEN ON APCHKREG.regVenNo = APVEN.VenNo"
        tempSQL = tempSQL & " WHERE("

        'Setup Temp Export Table - Pay Vendors Not Selected Invoice Amts - temp1
        tempSQL1 = "INSERT INTO APREGTEMP ( regChkAccNo, regChkNo, regVenNo, regInNo, regGlNo, regGross, regChkDate, RegType, regInDate )"
        ' The second insert fills only nine temp columns: recNo goes into regInNo, recActNo into
        ' regGlNo and recAmt into regGross, while the job, phase, discount and retainage columns
        ' are not given values.
        tempSQL1 = tempSQL1 & " SELECT APCHKREG.regChkAccNo, APCHKREG.regCheckNo, APCHKREG.regVenNo, APRECPAY.recNo, APRECPAY.recActNo, APRECPAY.recAmt, APCHKREG.regDate, APCHKREG.RegType, APRECPAY.recDate"
        tempSQL1 = tempSQL1 & " FROM (APCHKREG INNER JOIN APRECPAY ON (APCHKREG.regVenNo = APRECPAY.recVend) AND (APCHKREG.regCheckNo = APRECPAY.recChkNo) AND (APCHKREG.regChkAccNo = APRECPAY.recChkAccNo)) INNER JOIN APVEN ON APCHKREG.regVenNo = APVEN.VenNo"
        tempSQL1 = tempSQL1 & " WHERE("

        'Setup SQL string to add to "WHERE" conditions based on screen fields
        'Check/CC number
        If txtChkFrom.Text <> "" Then
            If txtChkTo.Text <> "" Then
                tempSQL = tempSQL & " ((APCHKREG.regCheckNo) >=?)"
                tempSQL = tempSQL & " and ((APCHKREG.regCheckNo) <=?)"
                tempSQL1 = tempSQL1 & " ((APCHKREG.regCheckNo) >=?)"
                tempSQL1 = tempSQL1 & " and ((APCHKREG.regCheckNo) <=?)"
                sqlParams.Add(CLng(txtChkFrom.Text))
                sqlParams.Add(CLng(txtChkTo.Text))
            Else
                tempSQL = tempSQL & "  ((APCHKREG.regCheckNo) =?)"
                tempSQL1 = tempSQL1 & "  ((APCHKREG.regCheckNo) =?)"
                sqlParams.Add(CLng(txtChkFrom.Text))
            End If
        Else
            If txtChkTo.Text <> "" Then
                tempSQL = tempSQL & " ((APCHKREG.regCheckNo) <=?)"
                tempSQL1 = tempSQL1 & " ((APCHKREG.regCheckNo) <=?)"
                sqlParams.Add(CLng(txtChkTo.Text))
            Else
                tempSQL = tempSQL & " ((APCHKREG.regCheckNo) <>0) "
                tempSQL1 = tempSQL1 & " ((APCHKREG.regCheckNo) <>0) "
            End If
        End If

        'Checking Account
        If txtChkAcctNo.Text <> "" Then
            tempSQL = tempSQL & " and ((APCHKREG.regChkAccNo) = ?)"
            tempSQL1 = tempSQL1 & " and ((APCHKREG.regChkAccNo) = ?)"
            sqlParams.Add(CLng(txtChkAcctNo.Text))
        End If

        'Vendor Type-->0=all,1=subcontractor,2=supplier,3=overhead,4=other add-1 to index when creating selection formula
        'Just include "APVen.VenType" if "All" is selected
        Select Case cboVendorType.SelectedIndex
            Case 0
            Case 1 To 4
                tempSQL = tempSQL & " and ((APVen.VenType) = ?)"
                tempSQL1 = tempSQL1 & " and ((APVen.VenType) = ?)"
                sqlParams.Add(CStr(cboVendorType.SelectedIndex - 1))
        End Select

        'Vendor
        If txtVenNo.Text <> "" Then
            tempSQL = tempSQL & "and ((APCHKREG.regVenNo) = ?)"
            tempSQL1 = tempSQL1 & "and ((APCHKREG.regVenNo) = ?)"
            sqlParams.Add(CLng(txtVenNo.Text))
        End If

        'Check Date
        If txtRptDateFrom.Text <> String.Empty Then
            ' Each date adds one placeholder; .Date drops the time part, so the bound is midnight
            ' at the start of the chosen day.
            sMonth = txtRptDateFrom.Value.Month
            sDay = txtRptDateFrom.Value.Day
            sYear = txtRptDateFrom.Value.Year
            tempSQL = tempSQL & " and ((APCHKREG.regDate) >= ?)"
            tempSQL1 = tempSQL1 & " and ((APCHKREG.regDate) >= ?)"
            sqlParams.Add(txtRptDateFrom.Value.Date)
        End If

        'Check Date
        If txtRptDateTo.Text <> String.Empty Then
            sMonth = txtRptDateTo.Value.Month
            sDay = txtRptDateTo.Value.Day
            sYear = txtRptDateTo.Value.Year
            tempSQL = tempSQL & " and ((APCHKREG.regDate) <= ?)"
            tempSQL1 = tempSQL1 & " and ((APCHKREG.regDate) <= ?)"
            sqlParams.Add(txtRptDateTo.Value.Date)
        End If

        ' Closes the parenthesis opened right after WHERE, before the ORDER BY is appended.
        tempSQL = tempSQL & ")"
        tempSQL = tempSQL & " ORDER BY APCHKREG.regChkAccNo, APCHKREG.regCheckNo;"

        tempSQL1 = tempSQL1 & ")"
        tempSQL1 = tempSQL1 & "ORDER BY APCHKREG.regChkAccNo, APCHKREG.regCheckNo;"

        ' Both inserts run on the same connection object, which is opened and closed around each
        ' command.
        Using MyConnection As New OleDb.OleDbConnection(frmMain.g_CompanyConnection)
            'Build temp PR file #1-checks 
            Dim myCommand As New OleDb.OleDbCommand(tempSQL, MyConnection)
            ' OleDb binds ? placeholders by position, not by name, so values must be added in the
            ' order the conditions were appended above; the same list is replayed for the second
            ' command because its conditions were appended in step with the first.
            For Each sqlParam As Object In sqlParams
                myCommand.Parameters.AddWithValue("?", sqlParam)
            Next
            MyConnection.Open()
            myCommand.CommandType = CommandType.Text
            myCommand.ExecuteScalar()
            MyConnection.Close()

            'Build temp PR file #1 - Selected Invoices
            Dim myCommand1 As New OleDb.OleDbCommand(tempSQL1, MyConnection)
            For Each sqlParam As Object In sqlParams
                myCommand1.Parameters.AddWithValue("?", sqlParam)
            Next
            MyConnection.Open()
            myCommand1.CommandType = CommandType.Text
            myCommand1.ExecuteScalar()
            MyConnection.Close()

        End Using
    End Sub

    ''' <summary>
    ''' Builds the report record-selection formula in frmMain.g_ReportSQL from {Table.Field}
    ''' references and literal values taken from the form, not parameters. Only the Summary report
    ''' type gets a formula; for every other type g_ReportSQL stays empty. Example: From 100, To 150
    ''' and account 2 give ' {APChkReg.regCheckNo} &gt;=100 and {APChkReg.regCheckNo} &lt;=150 and
    ''' {APChkReg.regChkAccNo} = 2'.
    ''' </summary>
    Private Sub SetupReportSQL()

        ' Cleared first so a formula from an earlier run never carries into this one.
        frmMain.g_ReportSQL = String.Empty
        Dim sMonth As String = String.Empty
        Dim sDay As String = String.Empty
        Dim sYear As String = String.Empty

        'Summary Report
        If cboRptType.Text = "Summary" Then

            'Checks
            'BuildReportSQL from main form global variable
            If frmMain.g_ReportSQL <> String.Empty Then
                If txtChkFrom.Text <> "" Then
                    If txtChkTo.Text <> "" Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and " & "{APChkReg.regCheckNo} " & ">=" & txtChkFrom.Text & ""
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and " & "{APChkReg.regCheckNo} " & "<=" & txtChkTo.Text & ""
                    Else
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and " & "{APChkReg.regCheckNo} " & "=" & txtChkFrom.Text & ""
                    End If
                Else
                    If txtChkTo.Text <> "" Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " " & "{APChkReg.regCheckNo} " & "<=" & txtChkTo.Text & ""
                    Else
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and " & "{APChkReg.regCheckNo} <> 0"
                    End If
                End If
            Else
                If txtChkFrom.Text <> "" Then
                    If txtChkTo.Text <> "" Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " " & "{APChkReg.regCheckNo} " & ">=" & txtChkFrom.Text & ""
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and " & "{APChkReg.regCheckNo} " & "<=" & txtChkTo.Text & ""
                    Else
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " " & "{APChkReg.regCheckNo} " & "=" & txtChkFrom.Text & ""
                    End If
                Else
                    If txtChkTo.Text <> "" Then
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " " & "{APChkReg.regCheckNo} " & "<=" & txtChkTo.Text & ""
                    Else
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " {APChkReg.regCheckNo} <> 0"
                    End If
                End If
            End If

            'Checking Account 
            If frmMain.g_ReportSQL <> String.Empty Then
                If txtChkAcctNo.Text <> "" Then
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and " & "{APChkReg.regChkAccNo} = " & txtChkAcctNo.Text & ""
                End If
            Else
                If txtChkAcctNo.Text <> "" Then
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & "{APChkReg.regChkAccNo} = " & txtChkAcctNo.Text & ""
                End If
            End If

            'Vendor Type-->0=all,1=subcontractor,2=supplier,3=overhead,4=other add-1 to index when creating selection formula
            'Just include "APVen.VenType" if "All" is selected
            If frmMain.g_ReportSQL <> String.Empty Then
                Select Case cboVendorType.SelectedIndex
                    Case 0
                    Case 1 To 4
                        ' Vendor type is compared as quoted text, e.g. index 3 gives
                        ' {APVen.VenType} = '2', matching the string value BuildAPRegTemp passes
                        ' as its parameter.
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and " & "{APVen.VenType} = '" & cboVendorType.SelectedIndex - 1 & "'"
                End Select
            Else
                Select Case cboVendorType.SelectedIndex
                    Case 0
                    Case 1 To 4
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & "{APVen.VenType} = '" & cboVendorType.SelectedIndex - 1 & "'"
                End Select
            End If

            'Vendor
            If frmMain.g_ReportSQL <> String.Empty Then
                If txtVenNo.Text <> "" Then
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and " & "{APChkReg.regVenNo} = " & txtVenNo.Text & ""
                End If
            Else
                If txtVenNo.Text <> "" Then
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & "{APChkReg.regVenNo} = " & txtVenNo.Text & ""
                End If
            End If

            'Check Date
            If txtRptDateFrom.Text <> String.Empty Then
                ' A From date with year Y, month M and day D becomes DateTime (Y, M, D, 0, 0, 0),
                ' midnight at the start of that day.
                sMonth = txtRptDateFrom.Value.Month
                sDay = txtRptDateFrom.Value.Day
                sYear = txtRptDateFrom.Value.Year
                If frmMain.g_ReportSQL <> String.Empty Then
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and " & "{APChkReg.regDate} " & ">= " & "DateTime (" & sYear & ", " & sMonth & ", " & sDay & ", 0, 0, 0)"
                Else
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & "{APChkReg.regDate} " & ">= " & "DateTime (" & sYear & ", " & sMonth & ", " & sDay & ", 0, 0, 0)"
                End If
            End If

            'Check Date
            If txtRptDateTo.Text <> String.Empty Then
                ' The To bound is also built at midnight, so it compares against the start of the
                ' chosen day, the same bound BuildAPRegTemp uses through .Date.
                sMonth = txtRptDateTo.Value.Month
                sDay = txtRptDateTo.Value.Day
                sYear = txtRptDateTo.Value.Year
                If frmMain.g_ReportSQL <> String.Empty Then
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and " & "{APChkReg.regDate} " & "<= " & "DateTime (" & sYear & ", " & sMonth & ", " & sDay & ", 0, 0, 0)"
                Else
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & "{APChkReg.regDate} " & "<= " & "DateTime (" & sYear & ", " & sMonth & ", " & sDay & ", 0, 0, 0)"
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns False at the first failing check: a typed checking account or vendor number with no
    ''' row in the already loaded APCHK or APVEN table. The error icon goes on the name box beside
    ''' the number, and the cursor is reset because btnOK_Click set the wait cursor. Empty fields
    ''' always pass.
    ''' </summary>
    Private Function ValidateForm() As Boolean

        ValidateForm = True  'Assume success

        'Check for existence of the checking account
        If txtChkAcctNo.Text <> "" Then
            'check field validity
            Dim chk As CometDatabaseDataSet.APCHKRow = frmMain.CometDataSet.APCHK.FindByChkActNo(CByte(txtChkAcctNo.Text))
            If chk Is Nothing Then
                ' Clearing before SetError leaves only one error icon showing at a time.
                ErrorProvider1.Clear()
                ErrorProvider1.SetError(Me.txtChkAcctName, "Invalid Checking Account")
                ValidateForm = False
                Me.Cursor = Cursors.Default
                Exit Function
            Else
                ErrorProvider1.Clear()
            End If
        End If

        'Vendor Number
        If txtVenNo.Text <> "" Then
            Dim vendor As CometDatabaseDataSet.APVENRow = frmMain.CometDataSet.APVEN.FindByVenNo(CShort(txtVenNo.Text))
            If vendor Is Nothing Then
                ErrorProvider1.Clear()
                ErrorProvider1.SetError(Me.txtVenName, "Invalid Vendor Number")
                ValidateForm = False
                Me.Cursor = Cursors.Default
                Exit Function
            Else
                ErrorProvider1.Clear()
            End If
        End If

        'If we got this far then OK
        Return ValidateForm

    End Function

    ''' <summary>
    ''' Sets Cancel as the dialog result before closing, so a caller using ShowDialog sees that the
    ''' form was dismissed.
    ''' </summary>
    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel    'Set cancel and close form
        Me.Close()
    End Sub

   
End Class
