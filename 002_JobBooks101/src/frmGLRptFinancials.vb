' Builds a per-user report table of general-ledger account figures, then runs Crystal financial
' statements over it: balance sheets, income statements, supporting schedules, and comparative and
' budget statements. On Shown, the form rebuilds table qrySHACTRpt from SHACT.
' CreateTable_qrySHACTRpt shapes the table, and SetupReportTable fills every account, copies
' balances and quarter totals, sums the ranges under schedule accounts through a typed DataSet and
' writes them back. Only after that do the OK and Cancel buttons appear. btnOK_Click checks the
' date with IsValid, passes the choice through shared fields on frmMain and calls ShowGLReport
' once per report.
Imports CrystalDecisions.CrystalReports.Engine


Imports System.Data.OleDb

Public Class frmGLRptFinancials

    ''' <summary>
    ''' Runs before the form is shown. The report table is built in the Shown handler instead, so
    ''' the buttons that start a report stay hidden until that work finishes.
    ''' </summary>
    Private Sub frmGLRptFinancials_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Cursor = Cursors.WaitCursor

        'Set Tab key to act as Enter key
        gfn_EnterTab(Me)

        'Set Defaults
        btnStdRpts.Checked = True
        ' Today's date is the default; IsValid rejects it unless it lies between the company's
        ' fiscal year start and the period 13 cutoff.
        txtDate.Text = Today()
        ' Set directly as well, because btnStdRpts_CheckedChanged only fires when the Checked
        ' value actually changes.
        cboRptOption.Enabled = False

        SetDefaultOutputOption()
        ' SetDefaultOutputOption runs first so g_SelectedOutputOption holds a value before it
        ' picks the destination; btnOK_Click stores the user's choice back into the same field.
        cboReportsDest.SelectedIndex = frmMain.g_SelectedOutputOption

        'Make OK and Cancel buttons invisible until page is initialized
        btnOK.Visible = False
        ' btnOK and btnCancel become visible only in frmGLRptFinancials_Shown, after
        ' SetupReportTable has rebuilt the report table, so no report can run against a half-built
        ' table.
        btnCancel.Visible = False

        'Set Department dropdown
        SetupDepartmentDropDown()

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The standard package takes no option, so its list is emptied and locked. Each other report
    ''' button's handler refills the list when checked, and this handler re-enables it when the
    ''' standard package is unchecked.
    ''' </summary>
    Private Sub btnStdRpts_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStdRpts.CheckedChanged
        If btnStdRpts.Checked = True Then
            cboRptOption.Items.Clear()
            cboRptOption.Enabled = False
        Else
            cboRptOption.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' Fills the department filter with "All" followed by each distinct three-character prefix of
    ''' the SHACT account codes. When anything but "All" is picked, btnOK_Click adds a
    ''' Left(ActAcct,3) test to the income-type report formulas.
    ''' </summary>
    Private Sub SetupDepartmentDropDown()
        Dim sqlAdapter As OleDbDataAdapter
        Dim sqlDataTable As DataTable
        Dim i As Integer, iCount As Integer
        Dim sSql As String


        'Setup the combo
        cboDept.Items.Clear()
        cboDept.Items.Add("All")

        ' Left(...,3) makes the department the account prefix, so accounts 100-10-1 and 100-20-1
        ' collapse through DISTINCT into a single "100" entry.
        sSql = "SELECT DISTINCT Left([ActAcct],3) AS DepartmentCode FROM SHACT"

        'Create the new Data adapter
        sqlAdapter = New OleDbDataAdapter(sSql, frmMain.g_CompanyConnection)
        sqlDataTable = New DataTable()
        sqlAdapter.Fill(sqlDataTable)
        iCount = sqlDataTable.Rows.Count

        ' Codes are added only when there are two or more. With a single distinct prefix, or none,
        ' the list holds just "All", so every report runs without a department test.
        If iCount > 1 Then
            For i = 1 To iCount
                ' DataTable rows are zero-based while the loop counts from 1, hence i - 1; for
                ' three rows the loop reads rows 0, 1 and 2.
                cboDept.Items.Add(sqlDataTable.Rows(i - 1)("DepartmentCode").ToString)
            Next
        End If

        'Set Default Value
        cboDept.SelectedIndex = 0
    End Sub


    ''' <summary>
    ''' Loads the four balance-sheet options, whose numbers 0 to 3 are what the Select Case in
    ''' btnOK_Click matches. The department list is locked while this is checked, since
    ''' balance-sheet formulas never use it, and unlocked again when the button is unchecked.
    ''' </summary>
    Private Sub btnBalSheet_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBalSheet.CheckedChanged
        If btnBalSheet.Checked = True Then
            cboRptOption.Items.Clear()
            cboRptOption.Items.Add("Standard Format", 0)
            cboRptOption.Items.Add("Standard with Period 13", 1)
            cboRptOption.Items.Add("With Account Numbers", 2)
            cboRptOption.Items.Add("Net Change", 3)
            cboRptOption.SelectedIndex = 0

            'Disable Department Dropdown
            cboDept.Enabled = False
        Else
            'Enable Department Dropdown
            cboDept.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Options 0 to 2 match the cases under btnIncStmt in btnOK_Click. This handler leaves cboDept
    ''' alone; the list is unlocked by the balance-sheet handler, so the department filter stays
    ''' usable here.
    ''' </summary>
    Private Sub btnIncStmt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIncStmt.CheckedChanged
        If btnIncStmt.Checked = True Then
            cboRptOption.Items.Clear()
            cboRptOption.Items.Add("Current and Year-to-Date", 0)
            cboRptOption.Items.Add("Current and YTD with Period 13", 1)
            cboRptOption.Items.Add("With Account Numbers", 2)
            cboRptOption.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Five schedule options numbered 0 to 4. The schedule reports run with an empty selection
    ''' formula, so the department choice has no effect on them.
    ''' </summary>
    Private Sub btnSchedule_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSchedule.CheckedChanged
        If btnSchedule.Checked = True Then
            cboRptOption.Items.Clear()
            cboRptOption.Items.Add("Year-to-Date", 0)
            cboRptOption.Items.Add("Year-to-Date with Period 13", 1)
            cboRptOption.Items.Add("Year-to-Date with Account Numbers", 2)
            cboRptOption.Items.Add("Current and Year-to-Date", 3)
            cboRptOption.Items.Add("Current and YTD with Account Numbers", 4)
            cboRptOption.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Three comparative options. Each runs with the g_CmpPL to g_CmpPLL range plus the department
    ''' test when one is chosen, but none of them sets the period 13 flag.
    ''' </summary>
    Private Sub btnCompIncStmt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompIncStmt.CheckedChanged
        If btnCompIncStmt.Checked = True Then
            cboRptOption.Items.Clear()
            cboRptOption.Items.Add("Last Month, MTD, QTD and YTD", 0)
            cboRptOption.Items.Add("Current Month, Quarter and YTD", 1)
            cboRptOption.Items.Add("This Year vs. Last Year", 2)
            cboRptOption.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' A single budget option, index 0, matched by the Case 0 under btnBudgIncStmt in btnOK_Click.
    ''' </summary>
    Private Sub btnBudgIncStmt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBudgIncStmt.CheckedChanged
        If btnBudgIncStmt.Checked = True Then
            cboRptOption.Items.Clear()
            cboRptOption.Items.Add("Month, YTD and Annual Budget", 0)
            cboRptOption.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Sets the dialog result for a caller that showed the form modally, then disposes the form.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Every report is launched the same way. The choice is written into shared fields on frmMain
    ''' (report file name, Crystal selection formula, period 13 flag) and into the title of
    ''' frmGNReportView, then ShowGLReport is called with this form's name. Nothing runs when
    ''' IsValid fails, and the cursor is reset at the end either way.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Me.Cursor = Cursors.WaitCursor

        If IsValid() = True Then
            ' Report files are looked up in the Reports folder beside the executable, so
            ' GLBalnSheetStd.rpt resolves to that folder's GLBalnSheetStd.rpt.
            frmMain.g_ReportPath = Application.StartupPath & "\Reports\"

            frmMain.g_SelectedOutputOption = cboReportsDest.SelectedValue()

            'Set condition that this is a financial statement report
            frmMain.g_FinancialReport = True
            ' Reset to False up front, and only the "with Period 13" cases set it True. The
            ' comparative and budget cases never touch it, so they always run with False.
            frmMain.g_ReportWithP13 = False

            If btnStdRpts.Checked Then
                frmMain.g_ReportName = "GLBalnSheetStd.rpt"
                ' A Crystal selection formula that limits qrySHActRpt to the account range g_CmpBS
                ' through g_CmpBSL. The quotes make it a string range, so account codes are
                ' compared as text.
                frmMain.g_ReportSQL = "{qrySHActRpt.ActAcct} in '" & frmMain.g_CmpBS & "' to '" & frmMain.g_CmpBSL & "'"
                frmGNReportView.Text = "BALANCE SHEET"
                ' The standard package runs three reports in a row (balance sheet, income
                ' statement, schedule), each with its own file, formula and title. Only this first
                ' call passes False as the second argument.
                ShowGLReport("frmGLRptFinancials", False)
                Application.DoEvents()
                ' Pause the process by suspending the current thread
                ' for 1 second (1000 milliseconds) to allow all reports
                ' in the queue to complete before initializing the next
                ' report.
                System.Threading.Thread.Sleep(1000)
                Application.DoEvents()

                frmMain.g_ReportName = "GLIncomeStmtStd.rpt"
                ' "All" means no department test. Otherwise the formula also requires the first
                ' three characters of the account to equal the chosen code; picking 100 keeps
                ' 100-10-1 but drops 200-10-1.
                If cboDept.SelectedItem.Text = "All" Then
                    frmMain.g_ReportSQL = "{qrySHActRpt.ActAcct} in '" & frmMain.g_CmpPL & "' to '" & frmMain.g_CmpPLL & "'"
                Else
                    frmMain.g_ReportSQL = "{qrySHActRpt.ActAcct} in '" & frmMain.g_CmpPL & "' to '" & frmMain.g_CmpPLL & "' AND Left({qrySHActRpt.ActAcct},3) = '" & cboDept.SelectedItem.Text & "'"
                End If
                frmGNReportView.Text = "INCOME STATEMENT"
                ShowGLReport("frmGLRptFinancials", True)
                Application.DoEvents()
                ' Pause the process by suspending the current thread
                ' for 1 second (1000 milliseconds) to allow all reports
                ' in the queue to complete before initializing the next
                ' report.
                System.Threading.Thread.Sleep(1000)
                Application.DoEvents()

                frmMain.g_ReportName = "GLSchedYTDStd.rpt"
                frmMain.g_ReportWithP13 = False
                ' No selection formula is set for the schedule, so neither the account range nor
                ' the department applies to it.
                frmMain.g_ReportSQL = ""
                frmGNReportView.Text = "SUPPORTING SCHEDULE"
                ShowGLReport("frmGLRptFinancials", True)
                Application.DoEvents()
                ' Pause the process by suspending the current thread
                ' for 1 second (1000 milliseconds) to allow all reports
                ' in the queue to complete before initializing the next
                ' report.
                System.Threading.Thread.Sleep(1000)
                Application.DoEvents()
                ' Puts the window title back to the first report's title once all three reports
                ' have been started.
                frmGNReportView.Text = "BALANCE SHEET"

            ElseIf btnBalSheet.Checked Then
                ' The cases mirror the option numbers added in btnBalSheet_CheckedChanged, and all
                ' of them use the same balance-sheet range. Cases 0 and 1 share a report file and
                ' differ only in the period 13 flag.
                Select Case cboRptOption.SelectedValue
                    Case 0     'Standard Balance Sheet
                        frmMain.g_ReportName = "GLBalnSheetStd.rpt"
                        frmMain.g_ReportSQL = "{qrySHActRpt.ActAcct} in '" & frmMain.g_CmpBS & "' to '" & frmMain.g_CmpBSL & "'"
                        frmGNReportView.Text = "BALANCE SHEET"
                        frmMain.g_ReportWithP13 = False
                        ShowGLReport("frmGLRptFinancials", False)
                    Case 1     'Standard Balance Sheet with Period 13
                        frmMain.g_ReportName = "GLBalnSheetStd.rpt"
                        frmMain.g_ReportSQL = "{qrySHActRpt.ActAcct} in '" & frmMain.g_CmpBS & "' to '" & frmMain.g_CmpBSL & "'"
                        frmGNReportView.Text = "BALANCE SHEET"
                        frmMain.g_ReportWithP13 = True
                        ShowGLReport("frmGLRptFinancials", False)
                    Case 2    'Standard Balance Sheet with Account Numbers
                        frmMain.g_ReportName = "GLBalnSheetStdWAcct.rpt"
                        frmMain.g_ReportSQL = "{qrySHActRpt.ActAcct} in '" & frmMain.g_CmpBS & "' to '" & frmMain.g_CmpBSL & "'"
                        frmGNReportView.Text = "BALANCE SHEET"
                        frmMain.g_ReportWithP13 = False
                        ShowGLReport("frmGLRptFinancials", False)
                    Case 3 'Balance Sheet compare current balance with prior year.
                        ' A separate report file with its own title; the account filter is the
                        ' same balance-sheet range.
                        frmMain.g_ReportName = "GLBalnSheetNetChg.rpt"
                        frmMain.g_ReportSQL = "{qrySHActRpt.ActAcct} in '" & frmMain.g_CmpBS & "' to '" & frmMain.g_CmpBSL & "'"
                        frmGNReportView.Text = "NET CHANGE BALANCE SHEET"
                        frmMain.g_ReportWithP13 = False
                        ShowGLReport("frmGLRptFinancials", False)
                End Select

            ElseIf btnIncStmt.Checked Then
                ' Case 1 reuses the case 0 report file with the period 13 flag set, while case 2
                ' switches to the WAcct file. All three cases apply the same range and department
                ' rule.
                Select Case cboRptOption.SelectedValue
                    Case 0      'Standard Income Statement
                        frmMain.g_ReportName = "GLIncomeStmtStd.rpt"
                        If cboDept.SelectedItem.Text = "All" Then
                            frmMain.g_ReportSQL = "{qrySHActRpt.ActAcct} in '" & frmMain.g_CmpPL & "' to '" & frmMain.g_CmpPLL & "'"
                        Else
                            frmMain.g_ReportSQL = "{qrySHActRpt.ActAcct} in '" & frmMain.g_CmpPL & "' to '" & frmMain.g_CmpPLL & "' AND Left({qrySHActRpt.ActAcct},3) = '" & cboDept.SelectedItem.Text & "'"
                        End If
                        frmGNReportView.Text = "INCOME STATEMENT"
                        frmMain.g_ReportWithP13 = False
                        ShowGLReport("frmGLRptFinancials", False)
                    Case 1      'Income Statement with Period 13
                        frmMain.g_ReportName = "GLIncomeStmtStd.rpt"
                        If cboDept.SelectedItem.Text = "All" Then
                            frmMain.g_ReportSQL = "{qrySHActRpt.ActAcct} in '" & frmMain.g_CmpPL & "' to '" & frmMain.g_CmpPLL & "'"
                        Else
                            frmMain.g_ReportSQL = "{qrySHActRpt.ActAcct} in '" & frmMain.g_CmpPL & "' to '" & frmMain.g_CmpPLL & "' AND Left({qrySHActRpt.ActAcct},3) = '" & cboDept.SelectedItem.Text & "'"
                        End If
                        frmGNReportView.Text = "INCOME STATEMENT"
                        frmMain.g_ReportWithP13 = True
                        ShowGLReport("frmGLRptFinancials", False)
                    Case 2    'Income Statement with Account Numbers
                        frmMain.g_ReportName = "GLIncomeStmtStdWAcct.rpt"
                        If cboDept.SelectedItem.Text = "All" Then
                            frmMain.g_ReportSQL = "{qrySHActRpt.ActAcct} in '" & frmMain.g_CmpPL & "' to '" & frmMain.g_CmpPLL & "'"
                        Else
                            frmMain.g_ReportSQL = "{qrySHActRpt.ActAcct} in '" & frmMain.g_CmpPL & "' to '" & frmMain.g_CmpPLL & "' AND Left({qrySHActRpt.ActAcct},3) = '" & cboDept.SelectedItem.Text & "'"
                        End If
                        frmGNReportView.Text = "INCOME STATEMENT"
                        frmMain.g_ReportWithP13 = False
                        ShowGLReport("frmGLRptFinancials", False)
                End Select

            ElseIf btnSchedule.Checked Then
                ' Cleared once before the Select Case, so every schedule option runs without a
                ' selection formula.
                frmMain.g_ReportSQL = ""
                Select Case cboRptOption.SelectedValue
                    Case 0     'Standard Supporting Schedule Report
                        frmMain.g_ReportName = "GLSchedYTDStd.rpt"
                        frmGNReportView.Text = "SUPPORTING SCHEDULE"
                        frmMain.g_ReportWithP13 = False
                        ShowGLReport("frmGLRptFinancials", False)
                    Case 1        'Schedule with Period 13
                        frmMain.g_ReportName = "GLSchedYTDStd.rpt"
                        frmGNReportView.Text = "SUPPORTING SCHEDULE"
                        frmMain.g_ReportWithP13 = True
                        ShowGLReport("frmGLRptFinancials", False)
                    Case 2      'Schedule with Account Numbers
                        frmMain.g_ReportName = "GLSchedYTDWAcct.rpt"
                        frmGNReportView.Text = "SUPPORTING SCHEDULE"
                        frmMain.g_ReportWithP13 = False
                        ShowGLReport("frmGLRptFinancials", False)
                    Case 3   'Schedule w/ YTD and Current amounts
                        frmMain.g_ReportName = "GLSchedYTD&CurStd.rpt"
                        frmGNReportView.Text = "SUPPORTING SCHEDULE"
                        frmMain.g_ReportWithP13 = False
                        ShowGLReport("frmGLRptFinancials", False)
                    Case 4  'Schedule w/ YTD and Current amounts w Account Numbers
                        frmMain.g_ReportName = "GLSchedYTD&CurWAcct.rpt"
                        frmGNReportView.Text = "SUPPORTING SCHEDULE"
                        frmMain.g_ReportWithP13 = False
                        ShowGLReport("frmGLRptFinancials", False)
                End Select

            ElseIf btnCompIncStmt.Checked Then
                ' These cases set no g_ReportWithP13 value, so they keep the False assigned before
                ' the report type was examined.
                Select Case cboRptOption.SelectedValue
                    Case 0  'Compare Last Month, Current Month, Quarter and Year-to-date
                        frmMain.g_ReportName = "GLCompLMonMtdQtdYtd.rpt"
                        If cboDept.SelectedItem.Text = "All" Then
                            frmMain.g_ReportSQL = "{qrySHActRpt.ActAcct} in '" & frmMain.g_CmpPL & "' to '" & frmMain.g_CmpPLL & "'"
                        Else
                            frmMain.g_ReportSQL = "{qrySHActRpt.ActAcct} in '" & frmMain.g_CmpPL & "' to '" & frmMain.g_CmpPLL & "' AND Left({qrySHActRpt.ActAcct},3) = '" & cboDept.SelectedItem.Text & "'"
                        End If
                        frmGNReportView.Text = "COMPARATIVE INCOME STATEMENT"
                        ShowGLReport("frmGLRptFinancials", False)
                    Case 1 'Compare Current Month, Current Quarter and Year-to-date amounts.
                        frmMain.g_ReportName = "GLCompCurMonQtdYtd.rpt"
                        If cboDept.SelectedItem.Text = "All" Then
                            frmMain.g_ReportSQL = "{qrySHActRpt.ActAcct} in '" & frmMain.g_CmpPL & "' to '" & frmMain.g_CmpPLL & "'"
                        Else
                            frmMain.g_ReportSQL = "{qrySHActRpt.ActAcct} in '" & frmMain.g_CmpPL & "' to '" & frmMain.g_CmpPLL & "' AND Left({qrySHActRpt.ActAcct},3) = '" & cboDept.SelectedItem.Text & "'"
                        End If
                        frmGNReportView.Text = "COMPARATIVE INCOME STATEMENT"
                        ShowGLReport("frmGLRptFinancials", False)
                    Case 2
                        'Compare This Year vs Last Year
                        frmMain.g_ReportName = "GLCompCurYrLYr.rpt"
                        If cboDept.SelectedItem.Text = "All" Then
                            frmMain.g_ReportSQL = "{qrySHActRpt.ActAcct} in '" & frmMain.g_CmpPL & "' to '" & frmMain.g_CmpPLL & "'"
                        Else
                            frmMain.g_ReportSQL = "{qrySHActRpt.ActAcct} in '" & frmMain.g_CmpPL & "' to '" & frmMain.g_CmpPLL & "' AND Left({qrySHActRpt.ActAcct},3) = '" & cboDept.SelectedItem.Text & "'"
                        End If
                        frmGNReportView.Text = "COMPARATIVE INCOME STATEMENT"
                        ShowGLReport("frmGLRptFinancials", False)
                End Select

            ElseIf btnBudgIncStmt.Checked Then
                ' The single budget option uses the same range and department rule as the income
                ' statements.
                Select Case cboRptOption.SelectedValue
                    Case 0
                        'Month, YTD and Annual Budget - Current, YTD and Budget
                        frmMain.g_ReportName = "GLBugtMonYtdBaln.rpt"
                        If cboDept.SelectedItem.Text = "All" Then
                            frmMain.g_ReportSQL = "{qrySHActRpt.ActAcct} in '" & frmMain.g_CmpPL & "' to '" & frmMain.g_CmpPLL & "'"
                        Else
                            frmMain.g_ReportSQL = "{qrySHActRpt.ActAcct} in '" & frmMain.g_CmpPL & "' to '" & frmMain.g_CmpPLL & "' AND Left({qrySHActRpt.ActAcct},3) = '" & cboDept.SelectedItem.Text & "'"
                        End If
                        frmGNReportView.Text = "BUDGETARY INCOME STATEMENT"
                        ShowGLReport("frmGLRptFinancials", False)
                End Select
            End If
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Returns False when the text is not a date or falls outside the fiscal year window, after
    ''' showing a message and putting focus back on the date box. It also restores the cursor,
    ''' because btnOK_Click sets the wait cursor before calling it.
    ''' </summary>
    Private Function IsValid() As Boolean

        'Validate date
        If Not IsDate(txtDate.Text) Then
            MsgBox("Please Enter a Valid Date", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Invalid Date")
            txtDate.Select()
            Me.Cursor = Cursors.Default
            Return False
        End If

        ' Both ends are inclusive: a date equal to g_CmpFYStart or to g_CmpPeriod13Cutoff passes,
        ' while one day outside either end fails. The upper bound is the period 13 cutoff rather
        ' than g_CmpFYEnd, so dates after the fiscal year end but up to the cutoff are accepted.
        If Not ((CDate(txtDate.Text) >= frmMain.g_CmpFYStart) And (CDate(txtDate.Text) <= frmMain.g_CmpPeriod13Cutoff)) Then
            MsgBox("Enter a date within the current company fiscal year (" & frmMain.g_CmpFYStart.ToShortDateString & " - " & frmMain.g_CmpPeriod13Cutoff.ToShortDateString & ")", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Invalid Date")
            txtDate.Select()
            Me.Cursor = Cursors.Default
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Rebuilds qrySHACTRpt in three stages while moving the progress bar from 0 to 100. Stage 1
    ''' recreates the table (to 10), stage 2 inserts one row per SHACT account and copies its
    ''' figures (to 20), and stage 3 sums the detail accounts under each schedule account (20 to
    ''' 100). Each statement opens and closes the connection around itself, except stage 3, which
    ''' keeps it open across the count query and the whole read loop.
    ''' </summary>
    Private Sub SetupReportTable()
        '============================================================================
        'IMPORTANT NOTES
        'UserFilter field is used to filter for a certain user based on UserID
        'RptDate field is used to filter the last day of the selected or current month
        'SchedMin and SchedMax fields are to cover the scheduling
        '============================================================================
        Dim oConnection As OleDbConnection
        Dim oCommand As OleDbCommand
        Dim sqlCmd As String
        Dim oReader As OleDbDataReader
        Dim iData As Integer
        Dim iValue As Integer
        Dim iProgress As Integer
        Dim sUserFilter As String
        Dim sUserFilterQuoted As String

        ProgressBar.Value = 0
        oConnection = New OleDbConnection(frmMain.g_CompanyConnection)
        oCommand = New OleDbCommand

        ' Makes two escaped copies of the user ID. sUserFilter doubles single quotes for use
        ' inside '...' literals in the WHERE clauses, and sUserFilterQuoted doubles double quotes
        ' for the "..." literal in the INSERT; an ID of ab'c becomes ab''c in the first copy.
        sUserFilter = Replace(CStr(frmMain.g_UserIDLoggedIn), "'", "''")
        sUserFilterQuoted = Replace(CStr(frmMain.g_UserIDLoggedIn), """", """""")

        '===========================================================
        'STEP 1 - DO MAINTENANCE ON REPORT TABLE
        'CREATE TABLE IF IT DOES NOT ALREADY EXIST
        'OR DELETE TABLE ROWS FOR CURRENT USER
        '===========================================================

        'Create table if not exists; if exists drop and re-create it
        If Not TableExists("qrySHACTRpt") Then
            ' A fresh table is made with SELECT ... INTO, which fails if the table already exists;
            ' that is why the other branch drops it first.
            CreateTable_qrySHACTRpt()
        Else
            ' The DROP removes the rows of every user, not only this one, and the table is then
            ' recreated from the current SHACT layout.
            sqlCmd = "DROP TABLE qrySHACTRpt"
            oCommand.CommandText = sqlCmd
            oCommand.Connection = oConnection
            oConnection.Open()
            oCommand.ExecuteNonQuery()
            oConnection.Close()

            CreateTable_qrySHACTRpt()
        End If
        ' Stage 1 is done once the table exists again; the DELETE below brings the bar to 10.
        ProgressBar.Value = 5

        'Delete rows by filter
        sqlCmd = "DELETE qrySHACTRpt.* " & _
                    "FROM qrySHACTRpt " & _
                    "WHERE UserFilter = '" & sUserFilter & "'"

        ' The new table holds the seed rows that CreateTable_qrySHACTRpt tagged with the current
        ' user's ID. This DELETE clears them so the INSERT below does not add a second row for
        ' those accounts.
        oCommand.CommandText = sqlCmd
        oCommand.Connection = oConnection
        oConnection.Open()
        oCommand.ExecuteNonQuery()
        oConnection.Close()
        ProgressBar.Value = 10


        '===========================================================
        'STEP 2 - POPULATE THE REPORT TABLE
        'DETAIL POSTING SECTION
        '===========================================================

        'Query that will populate the report table first with all the data from the SHAct table for each user

        sqlCmd = "INSERT INTO qrySHACTRpt " & _
                    "( RptDate, ActAcct, SchedMin, SchedMax, UserFilter )"
        ' RptDate is the last day of the current month, found as the first of next month minus one
        ' day. For a run in December, the month wraps to 1 and the year moves forward before
        ' stepping back to December's last day. For type 3 accounts, SchedMin is the first later
        ' account of type 0 or 1, and SchedMax is the first account after SchedMin whose type is
        ' neither 0 nor 1. Other types get empty strings, which stage 3 skips.
        sqlCmd = sqlCmd & " SELECT DateAdd('d',-1,Format(Month(DateAdd('m',1,Date())) & '/01/' & Year(DateAdd('m',1,Date())),'mm/dd/yyyy')) AS RptDate, SHACT.ActAcct, IIf(Val([ActType])=3,DMin('[ActAcct]','[qrySHACT]',""[ActAcct] > '"" & [ActAcct] & ""' And (val([ActType]) = 0 Or val([ActType]) = 1)""),'') AS SchedMin, IIf(Val([ActType])=3,DMax('[ActAcct]','[qrySHACT]',""[ActAcct] = '"" & DMin('[ActAcct]','[qrySHACT]',""[ActAcct] > '"" & [SchedMin] & ""' And val([ActType]) <> 0 And val([ActType]) <> 1"") & ""'""),'') AS SchedMax, """ & sUserFilterQuoted & """ AS UserFilter"
        sqlCmd = sqlCmd & " From SHACT"
        sqlCmd = sqlCmd & " ORDER BY SHACT.ActAcct;"

        oCommand.CommandText = sqlCmd
        oConnection.Open()
        oCommand.ExecuteNonQuery()
        oConnection.Close()
        ProgressBar.Value = 15


        'Include data for report table that requires processing
        'Update the report table with the data for each user
        '===================================================================================================================
        'NOTE: FOR PERFORMANCE REASONS, DON'T CALCULATE MONTHS IF NOT REQUIRED TO BE REPORTED ON THAT PARTICULAR REPORT
        '===================================================================================================================
        sqlCmd = "UPDATE qrySHACTRpt INNER JOIN SHACT ON qrySHACTRpt.ActAcct = SHACT.ActAcct " & _
                    "SET qrySHACTRpt.ActAcct = [qrySHACTRpt].[ActAcct], qrySHACTRpt.ActType = [SHACT].[ActType], qrySHACTRpt.ActGroup = [SHACT].[ActGroup], qrySHACTRpt.ActOpt = [SHACT].[ActOpt], qrySHACTRpt.ActDesc = [SHACT].[ActDesc]"
        ' Copies the account details and the thirteen period budgets from SHACT into the user's
        ' rows. Source columns are numbered 1 to 13, while the report columns are zero-padded 01
        ' to 13.
        sqlCmd = sqlCmd & ", qrySHACTRpt.ActBugt01 = [SHACT].[ActBugt1], qrySHACTRpt.ActBugt02 = [SHACT].[ActBugt2], qrySHACTRpt.ActBugt03 = [SHACT].[ActBugt3], qrySHACTRpt.ActBugt04 = [SHACT].[ActBugt4], qrySHACTRpt.ActBugt05 = [SHACT].[ActBugt5], qrySHACTRpt.ActBugt06 = [SHACT].[ActBugt6], qrySHACTRpt.ActBugt07 = [SHACT].[ActBugt7], qrySHACTRpt.ActBugt08 = [SHACT].[ActBugt8], qrySHACTRpt.ActBugt09 = [SHACT].[ActBugt9], qrySHACTRpt.ActBugt10 = [SHACT].[ActBugt10], qrySHACTRpt.ActBugt11 = [SHACT].[ActBugt11], qrySHACTRpt.ActBugt12 = [SHACT].[ActBugt12], qrySHACTRpt.ActBugt13 = [SHACT].[ActBugt13]"
        ' Quarters are three-period sums, from Qtr1 (periods 1 to 3) through Qtr4 (periods 10 to
        ' 12), and Qtr5 holds period 13 alone. Budgets of 10, 20 and 30 in periods 1 to 3 give
        ' ActBugtQtr1 = 60. The same pattern repeats for balances and prior-year amounts.
        sqlCmd = sqlCmd & ", qrySHACTRpt.ActBugtQtr1 = [SHACT].[ActBugt1]+[SHACT].[ActBugt2]+[SHACT].[ActBugt3], qrySHACTRpt.ActBugtQtr2 = [SHACT].[ActBugt4]+[SHACT].[ActBugt5]+[SHACT].[ActBugt6], qrySHACTRpt.ActBugtQtr3 = [SHACT].[ActBugt7]+[SHACT].[ActBugt8]+[SHACT].[ActBugt9], qrySHACTRpt.ActBugtQtr4 = [SHACT].[ActBugt10]+[SHACT].[ActBugt11]+[SHACT].[ActBugt12], qrySHACTRpt.ActBugtQtr5 = [SHACT].[ActBugt13]"
        sqlCmd = sqlCmd & ", qrySHACTRpt.ActBeg = [SHACT].[ActBeg], qrySHACTRpt.ActBaln01 = [SHACT].[ActBaln1], qrySHACTRpt.ActBaln02 = [SHACT].[ActBaln2], qrySHACTRpt.ActBaln03 = [SHACT].[ActBaln3], qrySHACTRpt.ActBaln04 = [SHACT].[ActBaln4], qrySHACTRpt.ActBaln05 = [SHACT].[ActBaln5], qrySHACTRpt.ActBaln06 = [SHACT].[ActBaln6], qrySHACTRpt.ActBaln07 = [SHACT].[ActBaln7], qrySHACTRpt.ActBaln08 = [SHACT].[ActBaln8], qrySHACTRpt.ActBaln09 = [SHACT].[ActBaln9], qrySHACTRpt.ActBaln10 = [SHACT].[ActBaln10], qrySHACTRpt.ActBaln11 = [SHACT].[ActBaln11], qrySHACTRpt.ActBaln12 = [SHACT].[ActBaln12], qrySHACTRpt.ActBaln13 = [SHACT].[ActBaln13]"
        sqlCmd = sqlCmd & ", qrySHACTRpt.ActBalnQtr1 = [SHACT].[ActBaln1]+[SHACT].[ActBaln2]+[SHACT].[ActBaln3], qrySHACTRpt.ActBalnQtr2 = [SHACT].[ActBaln4]+[SHACT].[ActBaln5]+[SHACT].[ActBaln6], qrySHACTRpt.ActBalnQtr3 = [SHACT].[ActBaln7]+[SHACT].[ActBaln8]+[SHACT].[ActBaln9], qrySHACTRpt.ActBalnQtr4 = [SHACT].[ActBaln10]+[SHACT].[ActBaln11]+[SHACT].[ActBaln12], qrySHACTRpt.ActBalnQtr5 = [SHACT].[ActBaln13]"
        sqlCmd = sqlCmd & ", qrySHACTRpt.ActPrior01 = [SHACT].[ActPrior1], qrySHACTRpt.ActPrior02 = [SHACT].[ActPrior2], qrySHACTRpt.ActPrior03 = [SHACT].[ActPrior3], qrySHACTRpt.ActPrior04 = [SHACT].[ActPrior4], qrySHACTRpt.ActPrior05 = [SHACT].[ActPrior5], qrySHACTRpt.ActPrior06 = [SHACT].[ActPrior6], qrySHACTRpt.ActPrior07 = [SHACT].[ActPrior7], qrySHACTRpt.ActPrior08 = [SHACT].[ActPrior8], qrySHACTRpt.ActPrior09 = [SHACT].[ActPrior9], qrySHACTRpt.ActPrior10 = [SHACT].[ActPrior10], qrySHACTRpt.ActPrior11 = [SHACT].[ActPrior11], qrySHACTRpt.ActPrior12 = [SHACT].[ActPrior12], qrySHACTRpt.ActPrior13 = [SHACT].[ActPrior13]"
        sqlCmd = sqlCmd & ", qrySHACTRpt.ActPriorQtr1 = [SHACT].[ActPrior1]+[SHACT].[ActPrior2]+[SHACT].[ActPrior3], qrySHACTRpt.ActPriorQtr2 = [SHACT].[ActPrior4]+[SHACT].[ActPrior5]+[SHACT].[ActPrior6], qrySHACTRpt.ActPriorQtr3 = [SHACT].[ActPrior7]+[SHACT].[ActPrior8]+[SHACT].[ActPrior9], qrySHACTRpt.ActPriorQtr4 = [SHACT].[ActPrior10]+[SHACT].[ActPrior11]+[SHACT].[ActPrior12], qrySHACTRpt.ActPriorQtr5 = [SHACT].[ActPrior13]"

        ' Fiscal dates are embedded as #MM/dd/yyyy# literals formatted with the invariant culture,
        ' so the database reads the month first whatever the Windows locale. MidAcct is the
        ' segment between the first and second hyphen: for 100-200-30 the hyphens sit at 4 and 8,
        ' so Mid starts at 5 and takes 8 - 1 - 4 = 3 characters, giving 200.
        sqlCmd = sqlCmd & ", qrySHACTRpt.FYStart = #" & frmMain.g_CmpFYStart.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#, qrySHACTRpt.FYEnd = #" & frmMain.g_CmpFYEnd.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#, qrySHACTRpt.FYP13CO = #" & frmMain.g_CmpPeriod13Cutoff.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#, qrySHACTRpt.MidAcct = Mid([SHACT].[ActAcct],InStr(1,[SHACT].[ActAcct],'-')+1,InStr(InStr(1,[SHACT].[ActAcct],'-')+1,[SHACT].[ActAcct],'-')-1-InStr(1,[SHACT].[ActAcct],'-'))"

        ' Limits the update to this user's rows; after the rebuild above, those are the only rows
        ' in the table.
        sqlCmd = sqlCmd & " WHERE (((qrySHACTRpt.UserFilter)='" & sUserFilter & "'));"
        oCommand.CommandText = sqlCmd
        oConnection.Open()
        oCommand.ExecuteNonQuery()
        oConnection.Close()
        ProgressBar.Value = 20


        '====================================================
        'STEP 3 - PERFORM SCHEDULE NODES POSTING
        '=====================================================
        oConnection.Open()

        'First I need to get the count to determine the progressbar value
        sqlCmd = "SELECT Count(*) FROM (SELECT qrySHACTRpt.ActAcct "
        sqlCmd = sqlCmd & " From qrySHACTRpt, SHACT"
        ' Counts the schedule accounts that will be summed. The report table is cross-joined with
        ' SHACT and kept only where the row has both bounds and the SHACT account lies between
        ' them, inclusive. The result is grouped back to one row per report account, and the outer
        ' Count(*) returns the number of groups.
        sqlCmd = sqlCmd & " Where (((qrySHACTRpt.UserFilter) = '" & sUserFilter & "') And ((qrySHACTRpt.RptDate) = DateAdd('d',-1,Format(Month(DateAdd('m',1,Date())) & '/01/' & Year(DateAdd('m',1,Date())),'mm/dd/yyyy'))) And ((qrySHACTRpt.SchedMin) Is Not Null And (qrySHACTRpt.SchedMin) <> '') And ((qrySHACTRpt.SchedMax) Is Not Null And (qrySHACTRpt.SchedMax) <> '') And ((SHACT.ActAcct) <= [qrySHACTRpt].[SchedMax] And (SHACT.ActAcct) >= [qrySHACTRpt].[SchedMin]))"
        sqlCmd = sqlCmd & " GROUP BY qrySHACTRpt.UserFilter, qrySHACTRpt.RptDate, qrySHACTRpt.ActAcct, qrySHACTRpt.SchedMin, qrySHACTRpt.SchedMax )"
        oCommand.CommandText = sqlCmd
        ' The outer count returns the number of schedule rows, which is the progress denominator.
        ' With no match it returns 0, and the loop below gets no rows to divide by.
        iData = oCommand.ExecuteScalar


        'SQL command to look for all parent nodes in the report table that needs to get posting data from the detail nodes
        'AND POSTS THAT PARENT NODE
        '==========================================================
        'NOTE: FOR PERFORMANCE REASONS, DON'T CALCULATE MONTHS IF NOT REQUIRED TO BE REPORTED ON THAT PARTICULAR REPORT
        '==========================================================

        sqlCmd = "SELECT qrySHACTRpt.UserFilter, qrySHACTRpt.RptDate, qrySHACTRpt.ActAcct, qrySHACTRpt.SchedMin, qrySHACTRpt.SchedMax"

        'Sum of Budget Amounts
        sqlCmd = sqlCmd & ", Sum(SHACT.ActBugt1) AS SchedActBugt01Sum, Sum(SHACT.ActBugt2) AS SchedActBugt02Sum, Sum(SHACT.ActBugt3) AS SchedActBugt03Sum, Sum(SHACT.ActBugt4) AS SchedActBugt04Sum, Sum(SHACT.ActBugt5) AS SchedActBugt05Sum, Sum(SHACT.ActBugt6) AS SchedActBugt06Sum, Sum(SHACT.ActBugt7) AS SchedActBugt07Sum, Sum(SHACT.ActBugt8) AS SchedActBugt08Sum, Sum(SHACT.ActBugt9) AS SchedActBugt09Sum, Sum(SHACT.ActBugt10) AS SchedActBugt10Sum, Sum(SHACT.ActBugt11) AS SchedActBugt11Sum, Sum(SHACT.ActBugt12) AS SchedActBugt12Sum, Sum(SHACT.ActBugt13) AS SchedActBugt13Sum"
        ' Each quarter sum adds the three period columns per account inside Sum, so it equals the
        ' total of the three matching period sums.
        sqlCmd = sqlCmd & ", Sum([SHACT].[ActBugt1]+[SHACT].[ActBugt2]+[SHACT].[ActBugt3]) AS SchedActBugtQtr1, Sum([SHACT].[ActBugt4]+[SHACT].[ActBugt5]+[SHACT].[ActBugt6]) AS SchedActBugtQtr2, Sum([SHACT].[ActBugt7]+[SHACT].[ActBugt8]+[SHACT].[ActBugt9]) AS SchedActBugtQtr3, Sum([SHACT].[ActBugt10]+[SHACT].[ActBugt11]+[SHACT].[ActBugt12]) AS SchedActBugtQtr4, Sum(SHACT.ActBugt13) AS SchedActBugtQtr5"

        'Sum of Beginning Balance Amounts
        sqlCmd = sqlCmd & ", Sum(SHACT.ActBeg) AS SchedActBegSum, Sum(SHACT.ActBaln1) AS SchedActBaln01Sum, Sum(SHACT.ActBaln2) AS SchedActBaln02Sum, Sum(SHACT.ActBaln3) AS SchedActBaln03Sum, Sum(SHACT.ActBaln4) AS SchedActBaln04Sum, Sum(SHACT.ActBaln5) AS SchedActBaln05Sum, Sum(SHACT.ActBaln6) AS SchedActBaln06Sum, Sum(SHACT.ActBaln7) AS SchedActBaln07Sum, Sum(SHACT.ActBaln8) AS SchedActBaln08Sum, Sum(SHACT.ActBaln9) AS SchedActBaln09Sum, Sum(SHACT.ActBaln10) AS SchedActBaln10Sum, Sum(SHACT.ActBaln11) AS SchedActBaln11Sum, Sum(SHACT.ActBaln12) AS SchedActBaln12Sum, Sum(SHACT.ActBaln13) AS SchedActBaln13Sum"
        sqlCmd = sqlCmd & ", Sum([SHACT].[ActBaln1]+[SHACT].[ActBaln2]+[SHACT].[ActBaln3]) AS SchedActBalnQtr1, Sum([SHACT].[ActBaln4]+[SHACT].[ActBaln5]+[SHACT].[ActBaln6]) AS SchedActBalnQtr2, Sum([SHACT].[ActBaln7]+[SHACT].[ActBaln8]+[SHACT].[ActBaln9]) AS SchedActBalnQtr3, Sum([SHACT].[ActBaln10]+[SHACT].[ActBaln11]+[SHACT].[ActBaln12]) AS SchedActBalnQtr4, Sum(SHACT.ActBaln13) AS SchedActBalnQtr5"

        'Sum of Prior Year Balance Amounts
        sqlCmd = sqlCmd & ", Sum(SHACT.ActPrior1) AS SchedActPrior01Sum, Sum(SHACT.ActPrior2) AS SchedActPrior02Sum, Sum(SHACT.ActPrior3) AS SchedActPrior03Sum, Sum(SHACT.ActPrior4) AS SchedActPrior04Sum, Sum(SHACT.ActPrior5) AS SchedActPrior05Sum, Sum(SHACT.ActPrior6) AS SchedActPrior06Sum, Sum(SHACT.ActPrior7) AS SchedActPrior07Sum, Sum(SHACT.ActPrior8) AS SchedActPrior08Sum, Sum(SHACT.ActPrior9) AS SchedActPrior09Sum, Sum(SHACT.ActPrior10) AS SchedActPrior10Sum, Sum(SHACT.ActPrior11) AS SchedActPrior11Sum, Sum(SHACT.ActPrior12) AS SchedActPrior12Sum, Sum(SHACT.ActPrior13) AS SchedActPrior13Sum"
        sqlCmd = sqlCmd & ", Sum([SHACT].[ActPrior1]+[SHACT].[ActPrior2]+[SHACT].[ActPrior3]) AS SchedActPriorQtr1, Sum([SHACT].[ActPrior4]+[SHACT].[ActPrior5]+[SHACT].[ActPrior6]) AS SchedActPriorQtr2, Sum([SHACT].[ActPrior7]+[SHACT].[ActPrior8]+[SHACT].[ActPrior9]) AS SchedActPriorQtr3, Sum([SHACT].[ActPrior10]+[SHACT].[ActPrior11]+[SHACT].[ActPrior12]) AS SchedActPriorQtr4, Sum(SHACT.ActPrior13) AS SchedActPriorQtr5"
        ' The same cross join, filter and grouping as the count query, which is why iData equals
        ' the number of rows this reader returns. The RptDate test repeats the INSERT's
        ' expression, so the two must stay identical.
        sqlCmd = sqlCmd & " From qrySHACTRpt, SHACT"
        sqlCmd = sqlCmd & " Where (((qrySHACTRpt.UserFilter) = '" & sUserFilter & "') And ((qrySHACTRpt.RptDate) = DateAdd('d',-1,Format(Month(DateAdd('m',1,Date())) & '/01/' & Year(DateAdd('m',1,Date())),'mm/dd/yyyy'))) And ((qrySHACTRpt.SchedMin) Is Not Null And (qrySHACTRpt.SchedMin) <> '') And ((qrySHACTRpt.SchedMax) Is Not Null And (qrySHACTRpt.SchedMax) <> '') And ((SHACT.ActAcct) <= [qrySHACTRpt].[SchedMax] And (SHACT.ActAcct) >= [qrySHACTRpt].[SchedMin]))"
        ' One output row per schedule account. With accounts 500 of type 3, 510 and 520 of type 0,
        ' and 600 of type 3, row 500 has SchedMin 510 and SchedMax 600, so its sums cover SHACT
        ' accounts 510, 520 and 600 with both ends included.
        sqlCmd = sqlCmd & " GROUP BY qrySHACTRpt.UserFilter, qrySHACTRpt.RptDate, qrySHACTRpt.ActAcct, qrySHACTRpt.SchedMin, qrySHACTRpt.SchedMax "
        oCommand.CommandText = sqlCmd
        oReader = oCommand.ExecuteReader()

        ' Loads the table, including the rows just inserted, into the shared typed DataSet. The
        ' sums are written into those rows and saved with a single Update call after the loop.
        daQrySHACTRptAdapter.Fill(frmMain.CometDataSet.qrySHACTRpt)

        Dim udrSummary As CometDatabaseDataSet.qrySHACTRptRow

        iValue = 1
        ' Fill all the DataReader values into the DataSet table.
        While oReader.Read()
            ' FindByActAcctUserFilter looks the row up by account and user ID. When a reader row
            ' has no match, it gets no sums and does not advance the progress bar.
            udrSummary = frmMain.CometDataSet.qrySHACTRpt.FindByActAcctUserFilter(oReader("ActAcct").ToString, frmMain.g_UserIDLoggedIn.ToString)

            If Not udrSummary Is Nothing Then
                udrSummary.BeginEdit()
                With udrSummary
                    'Budget Amounts
                    '==============
                    .Item("SchedActBugt01Sum") = oReader("SchedActBugt01Sum")
                    .Item("SchedActBugt02Sum") = oReader("SchedActBugt02Sum")
                    .Item("SchedActBugt03Sum") = oReader("SchedActBugt03Sum")
                    .Item("SchedActBugt04Sum") = oReader("SchedActBugt04Sum")
                    .Item("SchedActBugt05Sum") = oReader("SchedActBugt05Sum")
                    .Item("SchedActBugt06Sum") = oReader("SchedActBugt06Sum")
                    .Item("SchedActBugt07Sum") = oReader("SchedActBugt07Sum")
                    .Item("SchedActBugt08Sum") = oReader("SchedActBugt08Sum")
                    .Item("SchedActBugt09Sum") = oReader("SchedActBugt09Sum")
                    .Item("SchedActBugt10Sum") = oReader("SchedActBugt10Sum")
                    .Item("SchedActBugt11Sum") = oReader("SchedActBugt11Sum")
                    .Item("SchedActBugt12Sum") = oReader("SchedActBugt12Sum")
                    .Item("SchedActBugt13Sum") = oReader("SchedActBugt13Sum")
                    ' The target columns are spelled ShedActBugtQtr, the names
                    ' CreateTable_qrySHACTRpt gives them, while the reader aliases are
                    ' SchedActBugtQtr; each side must keep its own spelling.
                    .Item("ShedActBugtQtr1") = oReader("SchedActBugtQtr1")
                    .Item("ShedActBugtQtr2") = oReader("SchedActBugtQtr2")
                    .Item("ShedActBugtQtr3") = oReader("SchedActBugtQtr3")
                    .Item("ShedActBugtQtr4") = oReader("SchedActBugtQtr4")
                    .Item("ShedActBugtQtr5") = oReader("SchedActBugtQtr5")

                    'Current and YTD Amounts
                    '=======================
                    .Item("SchedActBegSum") = oReader("SchedActBegSum")
                    .Item("SchedActBaln01Sum") = oReader("SchedActBaln01Sum")
                    .Item("SchedActBaln02Sum") = oReader("SchedActBaln02Sum")
                    .Item("SchedActBaln03Sum") = oReader("SchedActBaln03Sum")
                    .Item("SchedActBaln04Sum") = oReader("SchedActBaln04Sum")
                    .Item("SchedActBaln05Sum") = oReader("SchedActBaln05Sum")
                    .Item("SchedActBaln06Sum") = oReader("SchedActBaln06Sum")
                    .Item("SchedActBaln07Sum") = oReader("SchedActBaln07Sum")
                    .Item("SchedActBaln08Sum") = oReader("SchedActBaln08Sum")
                    .Item("SchedActBaln09Sum") = oReader("SchedActBaln09Sum")
                    .Item("SchedActBaln10Sum") = oReader("SchedActBaln10Sum")
                    .Item("SchedActBaln11Sum") = oReader("SchedActBaln11Sum")
                    .Item("SchedActBaln12Sum") = oReader("SchedActBaln12Sum")
                    .Item("SchedActBaln13Sum") = oReader("SchedActBaln13Sum")
                    ' For balances, the quarter columns keep the Sched spelling in both the table
                    ' and the reader.
                    .Item("SchedActBalnQtr1") = oReader("SchedActBalnQtr1")
                    .Item("SchedActBalnQtr2") = oReader("SchedActBalnQtr2")
                    .Item("SchedActBalnQtr3") = oReader("SchedActBalnQtr3")
                    .Item("SchedActBalnQtr4") = oReader("SchedActBalnQtr4")
                    .Item("SchedActBalnQtr5") = oReader("SchedActBalnQtr5")

                    'Last Year and Last Year YTD Amounts
                    '===================================
                    .Item("SchedActPrior01Sum") = oReader("SchedActPrior01Sum")
                    .Item("SchedActPrior02Sum") = oReader("SchedActPrior02Sum")
                    .Item("SchedActPrior03Sum") = oReader("SchedActPrior03Sum")
                    .Item("SchedActPrior04Sum") = oReader("SchedActPrior04Sum")
                    .Item("SchedActPrior05Sum") = oReader("SchedActPrior05Sum")
                    .Item("SchedActPrior06Sum") = oReader("SchedActPrior06Sum")
                    .Item("SchedActPrior07Sum") = oReader("SchedActPrior07Sum")
                    .Item("SchedActPrior08Sum") = oReader("SchedActPrior08Sum")
                    .Item("SchedActPrior09Sum") = oReader("SchedActPrior09Sum")
                    .Item("SchedActPrior10Sum") = oReader("SchedActPrior10Sum")
                    .Item("SchedActPrior11Sum") = oReader("SchedActPrior11Sum")
                    .Item("SchedActPrior12Sum") = oReader("SchedActPrior12Sum")
                    .Item("SchedActPrior13Sum") = oReader("SchedActPrior13Sum")
                    ' The prior-year quarter columns use the Shed spelling from
                    ' CreateTable_qrySHACTRpt again.
                    .Item("ShedActPriorQtr1") = oReader("SchedActPriorQtr1")
                    .Item("ShedActPriorQtr2") = oReader("SchedActPriorQtr2")
                    .Item("ShedActPriorQtr3") = oReader("SchedActPriorQtr3")
                    .Item("ShedActPriorQtr4") = oReader("SchedActPriorQtr4")
                    .Item("ShedActPriorQtr5") = oReader("SchedActPriorQtr5")
                End With
                ' EndEdit commits the change to the DataSet row only; the database is not touched
                ' until the Update call after the loop.
                udrSummary.EndEdit()

                'Update progressbar
                'NOTE: At this point, the progressbar should be at 20 so start adding to it here
                'till it hits 100% so taking (iValue/iData * 80) + 20 should put the correct value on the bar
                iProgress = CInt(iValue / iData * 80) + 20

                ' The / operator divides as floating point before CInt rounds. With iData 40, the
                ' tenth updated row gives 10 / 40 * 80 + 20 = 40. The cap keeps the bar within its
                ' maximum of 100.
                If iProgress > 100 Then
                    ProgressBar.Value = 100
                Else
                    ProgressBar.Value = iProgress
                End If
                ' Counts only rows found in the DataSet, so rows that were skipped do not move the
                ' bar.
                iValue = iValue + 1
            End If
        End While
        oConnection.Close()

        ' Writes the edited rows back through daQrySHACTRptAdapter. A failure is reported in a
        ' message box and the method returns normally, so the Shown handler still reveals the
        ' buttons.
        Try
            ' Finally, update the data source with the changes in the DataSet.
            daQrySHACTRptAdapter.Update(frmMain.CometDataSet.qrySHACTRpt)
        Catch Ex As Exception
            MsgBox("Error occured while creating report table. Please close and re-open the report form.  If the problem persists, please contact your administrator." & vbNewLine & vbNewLine & "Error: " & Ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Database Error")

        End Try
    End Sub

    ''' <summary>
    ''' Reads the column schema for qrySHACTRpt and treats any returned row as proof that the table
    ''' exists.
    ''' </summary>
    Private Function TableExists(ByVal TableName) As Boolean
        Dim cn As OleDb.OleDbConnection
        Dim dtTable As DataTable

        cn = New OleDb.OleDbConnection(frmMain.g_CompanyConnection)
        cn.Open()
        ' The Columns restriction array is ordered catalog, schema, table; the two Nothing entries
        ' leave catalog and schema open.
        dtTable = cn.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Columns, New Object() {Nothing, Nothing, "qrySHACTRpt"})
        cn.Close()

        If dtTable.Rows.Count = 0 Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Creates qrySHACTRpt with a make-table query, so each column's name and type come from the
    ''' expressions in the SELECT. It also leaves the TOP 10 seed rows from SHACT, tagged with the
    ''' current user, which SetupReportTable deletes right after calling this.
    ''' </summary>
    Private Sub CreateTable_qrySHACTRpt()
        Dim oConnection As OleDb.OleDbConnection
        Dim oCommand As OleDb.OleDbCommand
        Dim sqlCmd As String

        oConnection = New OleDb.OleDbConnection(frmMain.g_CompanyConnection)
        oConnection.Open()

        oCommand = New OleDb.OleDbCommand

        ' Date() and the # literals make RptDate, FYStart, FYEnd and FYP13CO date columns. The
        ' MidAcct expression is the same one the UPDATE in SetupReportTable uses, so the column
        ' always receives values of the same form.
        sqlCmd = "SELECT Top 10 Date() AS RptDate, #" & frmMain.g_CmpFYStart.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# AS FYStart, #" & frmMain.g_CmpFYEnd.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# AS FYEnd, #" & frmMain.g_CmpPeriod13Cutoff.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# AS FYP13CO, SHACT.ActAcct, Mid([ActAcct],InStr(1,[ActAcct],'-')+1,InStr(InStr(1,[ActAcct],'-')+1,[ActAcct],'-')-1-InStr(1,[ActAcct],'-')) AS MidAcct, SHACT.ActType, SHACT.ActGroup, SHACT.ActOpt, SHACT.ActDesc"
        sqlCmd = sqlCmd & ", SHACT.ActBeg, SHACT.ActBaln1 AS ActBaln01, SHACT.ActBaln2 AS ActBaln02, SHACT.ActBaln3 AS ActBaln03, SHACT.ActBaln4 AS ActBaln04, SHACT.ActBaln5 AS ActBaln05, SHACT.ActBaln6 AS ActBaln06, SHACT.ActBaln7 AS ActBaln07, SHACT.ActBaln8 AS ActBaln08, SHACT.ActBaln9 AS ActBaln09, SHACT.ActBaln10, SHACT.ActBaln11, SHACT.ActBaln12, SHACT.ActBaln13"
        ' '' AS SchedMin and '' AS SchedMax create text columns, which the INSERT later fills with
        ' account codes or empty strings.
        sqlCmd = sqlCmd & ", [ActBaln1]+[ActBaln2]+[ActBaln3] AS ActBalnQtr1, [ActBaln4]+[ActBaln5]+[ActBaln6] AS ActBalnQtr2, [ActBaln7]+[ActBaln8]+[ActBaln9] AS ActBalnQtr3, [ActBaln10]+[ActBaln11]+[ActBaln12] AS ActBalnQtr4, SHACT.ActBaln13 AS ActBalnQtr5, '' AS SchedMin, '' AS SchedMax"
        ' CCur(0) gives each sum column the Currency type, so the DataSet rows can hold the summed
        ' amounts that stage 3 copies in.
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActBegSum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActBaln01Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActBaln02Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActBaln03Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActBaln04Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActBaln05Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActBaln06Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActBaln07Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActBaln08Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActBaln09Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActBaln10Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActBaln11Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActBaln12Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActBaln13Sum"
        ' These quarter columns are computed from the zero sums, so they start at 0 and take their
        ' type from the sum columns. Stage 3 overwrites them on schedule rows.
        sqlCmd = sqlCmd & ", [SchedActBaln01Sum]+[SchedActBaln02Sum]+[SchedActBaln03Sum] AS SchedActBalnQtr1, [SchedActBaln04Sum]+[SchedActBaln05Sum]+[SchedActBaln06Sum] AS SchedActBalnQtr2, [SchedActBaln07Sum]+[SchedActBaln08Sum]+[SchedActBaln09Sum] AS SchedActBalnQtr3, [SchedActBaln10Sum]+[SchedActBaln11Sum]+[SchedActBaln12Sum] AS SchedActBalnQtr4, [SchedActBaln13Sum] AS SchedActBalnQtr5"
        sqlCmd = sqlCmd & ", SHACT.ActBugt1 AS ActBugt01, SHACT.ActBugt2 AS ActBugt02, SHACT.ActBugt3 AS ActBugt03, SHACT.ActBugt4 AS ActBugt04, SHACT.ActBugt5 AS ActBugt05, SHACT.ActBugt6 AS ActBugt06, SHACT.ActBugt7 AS ActBugt07, SHACT.ActBugt8 AS ActBugt08, SHACT.ActBugt9 AS ActBugt09, SHACT.ActBugt10, SHACT.ActBugt11, SHACT.ActBugt12, SHACT.ActBugt13"
        sqlCmd = sqlCmd & ", [ActBugt1]+[ActBugt2]+[ActBugt3] AS ActBugtQtr1, [ActBugt4]+[ActBugt5]+[ActBugt6] AS ActBugtQtr2, [ActBugt7]+[ActBugt8]+[ActBugt9] AS ActBugtQtr3, [ActBugt10]+[ActBugt11]+[ActBugt12] AS ActBugtQtr4, SHACT.ActBugt13 AS ActBugtQtr5"
        sqlCmd = sqlCmd & ", SHACT.ActPrior1 As ActPrior01, SHACT.ActPrior2 As ActPrior02, SHACT.ActPrior3 As ActPrior03, SHACT.ActPrior4 As ActPrior04, SHACT.ActPrior5 As ActPrior05, SHACT.ActPrior6 As ActPrior06, SHACT.ActPrior7 As ActPrior07, SHACT.ActPrior8 As ActPrior08, SHACT.ActPrior9 As ActPrior09, SHACT.ActPrior10 As ActPrior10, SHACT.ActPrior11 As ActPrior11, SHACT.ActPrior12 As ActPrior12, SHACT.ActPrior13 As ActPrior13"
        sqlCmd = sqlCmd & ", [ActPrior1]+[ActPrior2]+[ActPrior3] As ActPriorQtr1, [ActPrior4]+[ActPrior5]+[ActPrior6] As ActPriorQtr2, [ActPrior7]+[ActPrior8]+[ActPrior9] As ActPriorQtr3, [ActPrior10]+[ActPrior11]+[ActPrior12] As ActPriorQtr4, SHACT.ActPrior13 As ActPriorQtr5"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActBugt01Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActBugt02Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActBugt03Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActBugt04Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActBugt05Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActBugt06Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActBugt07Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActBugt08Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActBugt09Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActBugt10Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActBugt11Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActBugt12Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActBugt13Sum"
        sqlCmd = sqlCmd & ", [SchedActBugt01Sum]+[SchedActBugt02Sum]+[SchedActBugt03Sum] AS ShedActBugtQtr1, [SchedActBugt04Sum]+[SchedActBugt05Sum]+[SchedActBugt06Sum] AS ShedActBugtQtr2, [SchedActBugt07Sum]+[SchedActBugt08Sum]+[SchedActBugt09Sum] AS ShedActBugtQtr3, [SchedActBugt10Sum]+[SchedActBugt11Sum]+[SchedActBugt12Sum] AS ShedActBugtQtr4, [SchedActBugt13Sum] AS ShedActBugtQtr5"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActPrior01Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActPrior02Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActPrior03Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActPrior04Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActPrior05Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActPrior06Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActPrior07Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActPrior08Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActPrior09Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActPrior10Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActPrior11Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActPrior12Sum"
        sqlCmd = sqlCmd & ", CCur(0) AS SchedActPrior13Sum"
        sqlCmd = sqlCmd & ", [SchedActPrior01Sum]+[SchedActPrior02Sum]+[SchedActPrior03Sum] AS ShedActPriorQtr1, [SchedActPrior04Sum]+[SchedActPrior05Sum]+[SchedActPrior06Sum] AS ShedActPriorQtr2, [SchedActPrior07Sum]+[SchedActPrior08Sum]+[SchedActPrior09Sum] AS ShedActPriorQtr3, [SchedActPrior10Sum]+[SchedActPrior11Sum]+[SchedActPrior12Sum] AS ShedActPriorQtr4, [SchedActPrior13Sum] AS ShedActPriorQtr5"
        ' The user ID goes in as a double-quoted literal with embedded double quotes doubled.
        ' SetupReportTable's INSERT uses the same escaping, so both write the same UserFilter
        ' text.
        sqlCmd = sqlCmd & ", """ & Replace(frmMain.g_UserIDLoggedIn.ToString, """", """""") & """ AS UserFilter"

        ' INTO names the new table. The statement fails if qrySHACTRpt already exists, which is
        ' why SetupReportTable drops the table first.
        sqlCmd = sqlCmd & " Into qrySHACTRpt"
        sqlCmd = sqlCmd & " From SHACT"
        sqlCmd = sqlCmd & " ORDER BY SHACT.ActAcct;"


        oCommand.CommandText = sqlCmd
        oCommand.Connection = oConnection
        oCommand.ExecuteNonQuery()
        oConnection.Close()

    End Sub

    ''' <summary>
    ''' Runs after the form first appears, so the user sees the progress bar while SetupReportTable
    ''' works. Once it returns, the bar is hidden and OK and Cancel are shown, even when the final
    ''' Update reported an error.
    ''' </summary>
    Private Sub frmGLRptFinancials_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        SetupReportTable()
        ProgressBar.Visible = False
        btnOK.Visible = True
        btnCancel.Visible = True
    End Sub
End Class
