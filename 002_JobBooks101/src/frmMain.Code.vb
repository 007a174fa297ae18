Partial Class frmMain

#Region "Members created in InitializeComponent"

    ''' <summary>
    ''' Container for the designer-created components; Dispose releases it only when disposing is
    ''' True and it has been created.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Holds the open company's tables; LogIn refills its SHUSR table and looks users up there when
    ''' the main SHADM table has no match.
    ''' </summary>
    Friend WithEvents CometDataSet As JobBooks101.CometDatabaseDataSet
    ''' <summary>
    ''' Holds tables of the main database: OpenCompany refills SHCMP on every call and LogIn refills
    ''' SHADM, so both reflect the database at the time of the call.
    ''' </summary>
    Friend WithEvents MainDataSet As JobBooks101.MainDataSet
    ''' <summary>
    ''' Filled by SetPopupMenuOptions and shown at the mouse pointer for the job cost report
    ''' commands; a clicked item is opened as an entry of the tvwJCReports tree.
    ''' </summary>
    Friend WithEvents PopupMenu As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' The selected tab's Text decides the module in ShowModule and is passed to
    ''' UpdateUserAccessOptions, so tab captions must match the strings tested there.
    ''' </summary>
    Friend WithEvents ribbonControl As Janus.Windows.Ribbon.Ribbon
    Friend WithEvents ribPayables, ribJobCost, ribGenLedger, ribReceivables As Janus.Windows.Ribbon.RibbonTab
    Friend WithEvents grpAPEntry, grpAPMaint, grpAPReports, grpAREntry, grpARMaint, grpARReports, grpGLEntry, grpGLMaint, grpGLReports, grpJCEntry, grpJCEstimates, grpJCMaint, grpJCReports As Janus.Windows.Ribbon.RibbonGroup
    Friend WithEvents cmdAPBankRec, cmdAPChkReg, cmdAPInvEntry, cmdAPJTDDetails, cmdAPOpenItem, cmdAPQuickPay, cmdAPTerms, cmdAPVendors, cmdAPWriteChecks, cmdARCatg, cmdARCust, cmdARCustList, cmdAREntInv, cmdAROpnItm, cmdARPostPmts, cmdARPrtInv, cmdGLAcctInq, cmdGLCashRec, cmdGLChOfAcct, cmdGLFinan, cmdGLGenLedg, cmdGLJE, cmdGLSrcDesc, cmdGLTrial, cmdJCEnterClos, cmdJCEnterCosts, cmdJCEnterEst, cmdJCLoadEst, cmdJCRptJTD, cmdJCRptPhase, cmdJCRptSumm, cmdJCSetupJobs, cmdJCSetupProjects As Janus.Windows.Ribbon.ButtonCommand
    Friend WithEvents cmdAbout, cmdConnectToDB, cmdDataDiagnostics, cmdDefinePrinter, cmdDefineSecurity, cmdDocumentation, cmdHelp, cmdHelpContents, cmdLogInAsDifferentUser, cmdOpenCompany, cmdPurchase, cmdSystemAdmin, cmdTools, cmdWebSite As Janus.Windows.Ribbon.DropDownCommand
    ''' <summary>
    ''' These trees are among those whose leaf nodes open entries through tvw_DoubleClick;
    ''' ShowModule shows or hides them by the module code in their names.
    ''' </summary>
    Friend WithEvents tvwAPUtil, tvwARUtil, tvwGLUtil, tvwJCUtil, tvwPOUtil, tvwPRUtil As System.Windows.Forms.TreeView
    Friend WithEvents uipReporting, uipReporting2 As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uipReportingContainer, uipReporting2Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents pnlOutputOptions As System.Windows.Forms.Panel
    ''' <summary>
    ''' Any change to these buttons runs SetDefaultOutputOption.
    ''' </summary>
    Friend WithEvents btnPreview, btnPrint, btnPDF, btnMSWord, btnMSExcel, btnHTML As System.Windows.Forms.RadioButton
    Friend WithEvents picPreview, picPrint, picPDF, picMSWord, picMSExcel, picHTML As System.Windows.Forms.PictureBox
    Friend WithEvents StatusBar As Janus.Windows.UI.StatusBar.UIStatusBar
    Friend WithEvents VisualStyleManager1 As Janus.Windows.Common.VisualStyleManager
    ''' <summary>
    ''' Shown on its own by the Define Printer command.
    ''' </summary>
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    ''' <summary>
    ''' Used by the Connect to Database command to pick the main database file.
    ''' </summary>
    Friend WithEvents objFileDialog As System.Windows.Forms.OpenFileDialog

#End Region

#Region "Globals"

    ''' <summary>
    ''' g_CompanyConnection is switched by ChangeCompanyConnection inside OpenCompany and is the
    ''' connection OpenEntry uses for its direct A/R query.
    ''' </summary>
    Public g_MainConnection, g_DatabasePath, g_DBProvider, g_MainDBPath, g_CompanyConnection, g_CompanyDBPath, g_PayrollConnection As String
    ''' <summary>
    ''' g_CurrentCompanyNumber holds the number as stored; g_CmpNo is the same number zero-padded to
    ''' six characters.
    ''' </summary>
    Public g_CurrentCompanyNumber, g_CmpNo As String
    Public g_CmpDataRow As JobBooks101.MainDataSet.SHCMPRow
    ''' <summary>
    ''' A null column leaves the Date default (Date.MinValue), which code reading these must treat
    ''' as "not set".
    ''' </summary>
    Public g_CmpFYStart, g_CmpFYEnd, g_CmpPeriod13Cutoff As Date
    ''' <summary>
    ''' Set with Equals(True), so a null column gives False rather than an error.
    ''' </summary>
    Public g_CmpAPJnl, g_CmpJCJnl, g_NumberJobs As Boolean
    ''' <summary>
    ''' Account codes copied as text from the company row each time a company is opened.
    ''' </summary>
    Public g_CmpAP, g_CmpAPRetn, g_CmpDiscount, g_CmpWC, g_CmpGenLiab, g_CmpBS, g_CmpBSL, g_CmpPL, g_CmpPLL, g_CmpProfitAcc, g_CmpGLRetnAcc As String
    Public g_CmpName, g_CmpAddr1, g_CmpCSZ, g_CmpPhone, g_CmpFedID As String
    ''' <summary>
    ''' Read with Val, so text without leading digits gives 0.
    ''' </summary>
    Public g_CmpW2LF As Integer
    ''' <summary>
    ''' An empty g_UserIDLoggedIn means nobody is logged in; ShowModule then skips setting user
    ''' rights.
    ''' </summary>
    Public g_UserIDLoggedIn, g_UserNameLoggedIn As String
    Public g_UserIsAdmin As Boolean
    Public g_LicDBPath, g_LicCompanyName, g_LicWorkstationID As String
    ''' <summary>
    ''' g_LicNumberRuns of zero or less makes LicenseIsValid fail, which is why the database switch
    ''' sets it to 0 before rechecking.
    ''' </summary>
    Public g_LicNumLicensedWorkstations, g_LicNumberRuns As Integer
    Public g_LicExpirationDate As Date
    Public g_ReportName, g_ReportPath, g_ReportSQL As String
    ''' <summary>
    ''' Set by SetDefaultOutputOption whenever an output radio button changes.
    ''' </summary>
    Public g_SelectedOutputOption As Integer
    ''' <summary>
    ''' g_FromPopupMenu is True only while PopupMenu_ItemClicked runs OpenEntry, so a report form
    ''' opened in that call can tell it came from the menu.
    ''' </summary>
    Public g_ReportWithP13, g_FinancialReport, g_FromPopupMenu As Boolean

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is Nothing when the designer added no components, so it is checked before
        ' being disposed.
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

#Region "Start"

    ''' <summary>
    ''' Start-up order matters: settings are loaded first because they give g_MainConnection, the
    ''' main database must pass its version check before adapters are built on it, and the licence
    ''' must pass before the company list opens; any failed step closes the form.
    ''' </summary>
    Private Sub frmMain_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        LoadAppConfig()
        ' The setting is converted with CBool, so a value that is not a Boolean string raises an
        ' exception here.
        If CBool(AppConfig.Settings.Item("firstTimeLoading").Value) Then frmGNUpgrade.ShowDialog()
        If Not CheckDBVersion(g_MainConnection, "Main") Then
            Close()
            Exit Sub
        End If
        InitializeMainAdapters()
        If Not LicenseIsValid() Then
            Close()
            Exit Sub
        End If
        StartAfterLicense()
    End Sub

    ''' <summary>
    ''' True when the licence on file has runs left and has not expired; the workstation is then
    ''' registered and one run is used. Otherwise the key entry (frmGNWorkstations) is offered.
    ''' </summary>
    Public Function LicenseIsValid() As Boolean
        ' The licence location is set before the licence is read, as LoadLicenseInfo fills the
        ' g_Lic* values used below.
        SetLicDBPath()
        LoadLicenseInfo()
        ' A licence dated today still passes, because only a date earlier than Today fails; zero
        ' or negative runs fail regardless of the date.
        If g_LicNumberRuns <= 0 Or g_LicExpirationDate < Today Then
            If MsgBox("No valid JobBooks101 license is on file (expired or no runs left)." & vbNewLine & "Do you want to enter a license key now?", MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, "License") = MsgBoxResult.Yes Then frmGNWorkstations.ShowDialog()
            ' The second test reads the g_Lic* values again, so it passes only if the key dialog
            ' changed them; a declined or cancelled dialog returns False.
            If g_LicNumberRuns <= 0 Or g_LicExpirationDate < Today Then Return False
        End If
        frmGNWorkstations.CheckIfLicensedWorkstation()
        ' Each successful check uses one run, including the recheck made after connecting to
        ' another database.
        SubtractLicRun()
        Return True
    End Function

    ''' <summary>
    ''' The start after the licence check: the navigator for the selected tab, then the company list.
    ''' </summary>
    Public Sub StartAfterLicense()
        ' The navigator is set for the current tab before the company list appears.
        ShowModule()
        ' Making the main form the owner keeps the company list in front of it and lets Activate
        ' bring it forward.
        frmGNCompanies.Owner = Me
        frmGNCompanies.Show()
        frmGNCompanies.Activate()
    End Sub

    ''' <summary>
    ''' Opens company CmpNo (SHCMP): its database, adapters and version check, and the g_Cmp* values.
    ''' </summary>
    Public Function OpenCompany(ByVal CmpNo As String) As Boolean
        daCompanies.Fill(MainDataSet.SHCMP)
        ' CInt raises an exception for a non-numeric CmpNo; an unknown number makes FindByCmpNo
        ' return Nothing, and the method returns False.
        Dim RowCompany As JobBooks101.MainDataSet.SHCMPRow = MainDataSet.SHCMP.FindByCmpNo(CInt(CmpNo))
        If RowCompany Is Nothing Then
            Return False
        End If
        g_CurrentCompanyNumber = RowCompany.CmpNo.ToString
        ' For example company 12 gives g_CurrentCompanyNumber "12" and g_CmpNo "000012".
        g_CmpNo = g_CurrentCompanyNumber.PadLeft(6, "0"c)
        ' The connection is switched before InitializeCompanyAdapters so the adapters are built on
        ' the new company's database.
        ChangeCompanyConnection(GetCompanyDB(g_CurrentCompanyNumber))
        InitializeCompanyAdapters()
        ' A failed version check returns False after the company number and connection have
        ' already changed, while the g_Cmp* values below still hold the earlier company's data.
        If Not CheckDBVersion(g_CompanyConnection, "Company") Then
            Return False
        End If

        g_CmpDataRow = RowCompany

        ' A blank date is left as an empty date (Nothing).
        If IsDBNull(RowCompany("cmpFYStart")) Then
            g_CmpFYStart = Nothing
        Else
            g_CmpFYStart = CDate(RowCompany("cmpFYStart"))
        End If
        If IsDBNull(RowCompany("cmpFYEnd")) Then
            g_CmpFYEnd = Nothing
        Else
            g_CmpFYEnd = CDate(RowCompany("cmpFYEnd"))
        End If
        If IsDBNull(RowCompany("cmpPeriod13Cutoff")) Then
            g_CmpPeriod13Cutoff = Nothing
        Else
            g_CmpPeriod13Cutoff = CDate(RowCompany("cmpPeriod13Cutoff"))
        End If

        ' Equals(True) treats DBNull and False alike, so a null flag column reads as off without
        ' an exception.
        g_CmpAPJnl = RowCompany("CmpAPJnl").Equals(True)
        g_CmpJCJnl = RowCompany("CmpJCJnl").Equals(True)
        g_NumberJobs = RowCompany("CmpNbrJobs").Equals(True)

        g_CmpAP = GetDBValue(RowCompany, "CmpAPAcc")
        g_CmpAPRetn = GetDBValue(RowCompany, "CmpRetnAcc")
        g_CmpDiscount = GetDBValue(RowCompany, "CmpDiscAcc")
        g_CmpWC = GetDBValue(RowCompany, "CmpCompAcc")
        g_CmpGenLiab = GetDBValue(RowCompany, "CmpGenLiabilityAcc")
        g_CmpBS = GetDBValue(RowCompany, "CmpBS")
        g_CmpBSL = GetDBValue(RowCompany, "CmpBSL")
        g_CmpPL = GetDBValue(RowCompany, "CmpPL")
        g_CmpPLL = GetDBValue(RowCompany, "CmpPLL")
        g_CmpProfitAcc = GetDBValue(RowCompany, "CmpProfitAcc")
        g_CmpGLRetnAcc = GetDBValue(RowCompany, "CmpGLRetnAcc")

        g_CmpName = GetDBValue(RowCompany, "CmpName")
        g_CmpAddr1 = GetDBValue(RowCompany, "CmpAdd1")
        g_CmpPhone = GetDBValue(RowCompany, "CmpPhon")
        g_CmpFedID = GetDBValue(RowCompany, "CmpFedId")
        ' With city "A", state "B" and zip "C" this gives "A, B C".
        g_CmpCSZ = GetDBValue(RowCompany, "CmpCity") & ", " & GetDBValue(RowCompany, "CmpSt") & " " & GetDBValue(RowCompany, "CmpZip")
        ' Val reads only leading digits, so "12x" gives 12 and an empty value gives 0.
        g_CmpW2LF = Val(GetDBValue(RowCompany, "cmpW2LF"))

        ' The company's "passwords" setting (CmpResB), as frmGNCompany sets it.
        cmdLogInAsDifferentUser.Enabled = RowCompany("CmpResB").Equals(True)
        ' Only reached when the row was found and the company database passed its version check.
        Return True
    End Function

    ''' <summary>
    ''' Logs in to the open company: the log-in dialog when the company uses passwords, else ADMN3.
    ''' A cancelled log-in leaves no user, with the rights of none (UpdateUserAccessOptions hides the
    ''' navigator and locks the ribbon), and shows the company list again.
    ''' </summary>
    Public Sub ShowLogIn()
        ' A log-in shows the navigator again that a cancelled one hid.
        uipNavigator.Show()
        ' The Enabled state set by OpenCompany is the switch between a password log-in and the
        ' fixed ADMN3 user.
        If cmdLogInAsDifferentUser.Enabled Then
            ' Any result other than OK counts as cancelled, including closing the dialog.
            If frmGNLogIn.ShowDialog() <> Windows.Forms.DialogResult.OK Then
                g_UserIDLoggedIn = ""
                g_UserNameLoggedIn = ""
                g_UserIsAdmin = False
                ' Reopens the company list; its ShowModule call skips user rights because the user
                ' ID is empty, so the rights of no user are applied on the next line.
                StartAfterLicense()
                UpdateUserAccessOptions(ribbonControl.SelectedTab.Text, g_UserIDLoggedIn)
            End If
            ' The default instance is disposed after either result, so the next ShowDialog gets a
            ' fresh log-in form.
            frmGNLogIn.Dispose()
        Else
            ' Without passwords every session runs as the admin ADMN3, and ShowModule applies
            ' rights as "NotRequired".
            g_UserIDLoggedIn = "ADMN3"
            g_UserNameLoggedIn = "ADMN3"
            g_UserIsAdmin = True
            ShowModule()
        End If
    End Sub

    ''' <summary>
    ''' Checks user and password against the company's admin users (main SHADM), then its users
    ''' (SHUSR); on success sets the g_User* values and the rights of the selected tab.
    ''' </summary>
    Public Function LogIn(ByVal UserID As String, ByVal Password As String) As Boolean
        ' Both user tables are refilled on each attempt, so users added since the last log-in are
        ' found.
        daAdminUsers.Fill(MainDataSet.SHADM)
        daSHUSRAdapter.Fill(CometDataSet.SHUSR)
        ' Admin users are keyed by company and user code; g_CurrentCompanyNumber must hold a
        ' number, so OpenCompany must have run first.
        Dim tmpRow As DataRow = MainDataSet.SHADM.FindByUsrCmpNoUsrAccCode(CInt(g_CurrentCompanyNumber), UserID)
        If tmpRow Is Nothing Then
            tmpRow = CometDataSet.SHUSR.FindByUsrAccCode(UserID)
        End If
        ' Fails when the user is in neither table, the password differs, or UsrEnable is not True
        ' (a null UsrEnable counts as disabled).
        If tmpRow Is Nothing OrElse GetDBValue(tmpRow, "UsrPassword") <> Password OrElse Not tmpRow("UsrEnable").Equals(True) Then
            Return False
        End If
        ' The stored code from the row is kept rather than the typed UserID.
        g_UserIDLoggedIn = tmpRow("UsrAccCode").ToString
        g_UserNameLoggedIn = GetDBValue(tmpRow, "UsrAccName")
        g_UserIsAdmin = tmpRow("UsrAdmin").Equals(True)
        ' Applies the new user's rights to the tab now shown.
        ShowModule()
        Return True
    End Function

    ''' <summary>
    ''' Shows the navigator trees of the selected ribbon tab and sets the user's rights for it.
    ''' </summary>
    Private Sub ShowModule() Handles ribbonControl.SelectedTabChanged
        ' Stays Nothing when the tab text matches none of the cases; then only controls with names
        ' of three characters or fewer match, because Mid returns "" and VB compares Nothing equal
        ' to "".
        Dim strModule As String = Nothing

        ' The trees and panels of a module are named with its code at the 4th character (tvwAPEntry).
        Select Case ribbonControl.SelectedTab.Text
            Case "Payables"
                strModule = "AP"
            Case "Job Cost"
                strModule = "JC"
            Case "G/L"
                strModule = "GL"
            Case "Receivables"
                strModule = "AR"
        End Select

        ' Each child of these four containers is visible only when its 4th and 5th name characters
        ' equal the module code; for example tvwAPEntry gives "AP" and shows on the Payables tab.
        For Each tmpContainer As Control In New Control() {uipAPEntry1Container, uipReportingContainer, uipAPMaint1Container, uipReportsContainer}
            For Each tmpControl As Control In tmpContainer.Controls
                tmpControl.Visible = (Mid(tmpControl.Name, 4, 2) = strModule)
            Next
        Next
        uiChkWriting.Visible = (strModule = "AP")
        uiDrawSch.Visible = (strModule = "JC")
        ' Hidden on every tab change, whatever the module.
        uiProcessing.Visible = False

        ' Admin only (UpdateUserAccessOptions' "Tools" case is no tab).
        cmdDefineSecurity.Enabled = g_UserIsAdmin
        cmdDataDiagnostics.Enabled = g_UserIsAdmin
        cmdSystemAdmin.Enabled = g_UserIsAdmin

        ' Before any log-in the user ID is empty and rights are left untouched.
        If g_UserIDLoggedIn <> "" Then
            If cmdLogInAsDifferentUser.Enabled Then
                UpdateUserAccessOptions(ribbonControl.SelectedTab.Text, g_UserIDLoggedIn)
            Else
                UpdateUserAccessOptions(ribbonControl.SelectedTab.Text, "NotRequired")
            End If
        End If
    End Sub

#End Region

#Region "Navigation"

    Private Sub tvw_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tvwAPChks.DoubleClick, tvwAPEntry.DoubleClick, tvwAPMaint.DoubleClick, tvwAPReports.DoubleClick, tvwAPUtil.DoubleClick,
            tvwAREntry.DoubleClick, tvwARMaint.DoubleClick, tvwARReports.DoubleClick, tvwARUtil.DoubleClick, tvwGLEntry.DoubleClick, tvwGLMaint.DoubleClick, tvwGLReports.DoubleClick, tvwGLUtil.DoubleClick,
            tvwJCDraw.DoubleClick, tvwJCEntry.DoubleClick, tvwJCMaint.DoubleClick, tvwJCReports.DoubleClick, tvwJCUtil.DoubleClick
        ' Only a leaf node opens an entry, so double-clicking a parent node just expands or
        ' collapses it.
        Dim tmpNode As TreeNode = CType(sender, TreeView).SelectedNode
        If tmpNode IsNot Nothing AndAlso tmpNode.Nodes.Count = 0 Then
            ' The tree name is passed along because OpenEntry takes the module code from it.
            OpenEntry(CType(sender, TreeView).Name, tmpNode.Text)
        End If
    End Sub

    Private Sub ribbonControl_CommandClick(ByVal sender As Object, ByVal e As Janus.Windows.Ribbon.CommandEventArgs) Handles ribbonControl.CommandClick
        ' Ribbon commands are mapped onto the same tree name and entry text as the navigator, so
        ' each form is opened in one place (OpenEntry) and these texts must match its cases
        ' exactly.
        Select Case e.Command.Name
            Case "cmdAPInvEntry"
                OpenEntry("tvwAPEntry", "Enter Invoices/Manual Chks")
            Case "cmdAPWriteChecks"
                OpenEntry("tvwAPChks", "Write Checks")
            Case "cmdAPBankRec"
                ' Bank reconciliation has no navigator entry and is shown directly.
                ShowForm(frmBRBankRec)
            Case "cmdAPVendors"
                OpenEntry("tvwAPMaint", "Vendors")
            Case "cmdAPTerms"
                OpenEntry("tvwAPMaint", "Terms")
            Case "cmdAPOpenItem"
                OpenEntry("tvwAPReports", "Open Item Aging")
            Case "cmdAPChkReg"
                OpenEntry("tvwAPReports", "Check Register")
            ' Both commands open the same JTD Detail menu.
            Case "cmdAPJTDDetails", "cmdJCRptJTD"
                ShowPopupMenu("JTD Detail")
            Case "cmdJCRptPhase"
                ShowPopupMenu("Job Cost by Phase")
            Case "cmdJCRptSumm"
                ShowPopupMenu("Job Cost Summary")
            Case "cmdJCEnterCosts"
                OpenEntry("tvwJCEntry", "Enter Job Costs")
            Case "cmdJCEnterClos"
                OpenEntry("tvwJCEntry", "Enter Closing Statements")
            Case "cmdJCEnterEst"
                OpenEntry("tvwJCMaint", "Enter Estimates")
            Case "cmdJCLoadEst"
                OpenEntry("tvwJCMaint", "Load Estimates")
            Case "cmdJCSetupProjects"
                OpenEntry("tvwJCMaint", "Projects")
            Case "cmdJCSetupJobs"
                OpenEntry("tvwJCMaint", "Jobs")
            Case "cmdGLJE"
                OpenEntry("tvwGLEntry", "Journal Entry")
            Case "cmdGLCashRec"
                OpenEntry("tvwGLEntry", "Cash Receipts")
            Case "cmdGLChOfAcct"
                OpenEntry("tvwGLMaint", "Chart of Accounts")
            Case "cmdGLSrcDesc"
                OpenEntry("tvwGLMaint", "Source Description")
            Case "cmdGLAcctInq"
                OpenEntry("tvwGLReports", "Account Balance Inquiry")
            Case "cmdGLGenLedg"
                OpenEntry("tvwGLReports", "General Ledger")
            Case "cmdGLFinan"
                OpenEntry("tvwGLReports", "Financial Statements")
            Case "cmdGLTrial"
                OpenEntry("tvwGLReports", "Trial Balance")
            Case "cmdAREntInv"
                OpenEntry("tvwAREntry", "Enter Invoices")
            Case "cmdARPrtInv"
                OpenEntry("tvwAREntry", "Print/Post Invoices")
            Case "cmdARPostPmts"
                OpenEntry("tvwAREntry", "Post Pmts/Credits")
            Case "cmdARCust"
                OpenEntry("tvwARMaint", "Customers")
            Case "cmdARCatg"
                OpenEntry("tvwARMaint", "Categories")
            Case "cmdAROpnItm"
                OpenEntry("tvwARReports", "Open Item Aging")
            Case "cmdARCustList"
                OpenEntry("tvwARReports", "Customer Lists")
            Case "cmdOpenCompany"
                ' Reopens the company list without a licence check.
                StartAfterLicense()
            Case "cmdLogInAsDifferentUser"
                ShowLogIn()
            Case "cmdConnectToDB"
                ' AndAlso stops at the first failure: nothing is validated unless a file was
                ' chosen, and the version check runs only on a file that passed validation.
                If objFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK AndAlso isValidJobBooks101Database(objFileDialog.FileName) AndAlso
                   CheckDBVersion("Provider=" & g_DBProvider & ";Data Source=" & objFileDialog.FileName, "Main") Then
                    ' Only the folder of the chosen file is saved, and it is committed before
                    ' LoadAppConfig reads the settings back.
                    AppConfig.Settings.Item("DBPath").Value = IO.Path.GetDirectoryName(objFileDialog.FileName)
                    AppConfig.Commit()
                    LoadAppConfig()
                    InitializeMainAdapters()
                    ' The licence file moved with the data folder: the start's check on it, not on the
                    ' licence read from the folder left behind.
                    g_LicNumberRuns = 0
                    ' A failed licence at the new location closes the application.
                    If LicenseIsValid() Then
                        StartAfterLicense()
                    Else
                        Close()
                    End If
                End If
            Case "cmdDefinePrinter"
                PrintDialog1.ShowDialog()
            Case "cmdDefineSecurity"
                ShowForm(frmGNSetupUsers)
            Case "cmdDataDiagnostics"
                ' Runs ConvertNegativeGLEntries at once, with no form in between.
                ConvertNegativeGLEntries()
            Case "cmdSystemAdmin"
                ShowForm(frmGNSystemAdmin)
            Case "cmdWebSite"
                Process.Start("http://www.fabrikam.example")
            Case "cmdPurchase"
                ' Opens the licence key form used by LicenseIsValid.
                frmGNWorkstations.ShowDialog()
        End Select
    End Sub

    Private Sub ShowPopupMenu(ByVal sMenu As String)
        ' Items are set for the chosen menu before it is shown at the mouse pointer.
        SetPopupMenuOptions(sMenu)
        PopupMenu.Show(Cursor.Position)
    End Sub

    Private Sub PopupMenu_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles PopupMenu.ItemClicked
        ' The menu is closed before the entry opens, so it does not stay over a modal form.
        PopupMenu.Close()
        g_FromPopupMenu = True
        OpenEntry("tvwJCReports", e.ClickedItem.Text)
        ' Reset once OpenEntry returns, so later openings from the tree or ribbon are not taken as
        ' menu openings.
        g_FromPopupMenu = False
    End Sub

    Private Sub OutputOption_CheckedChanged() Handles btnPreview.CheckedChanged, btnPrint.CheckedChanged, btnPDF.CheckedChanged, btnMSWord.CheckedChanged, btnMSExcel.CheckedChanged, btnHTML.CheckedChanged
        ' CheckedChanged fires both on the button being cleared and on the one being set, so a
        ' switch runs this twice.
        SetDefaultOutputOption()
    End Sub

    ''' <summary>The WorkSpace panel gives its room to the MDI forms once one opens.</summary>
    Private Sub frmMain_MdiChildActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MdiChildActivate
        ' Hidden on every child activation; nothing here shows it again.
        uipWorkSpace.Hide()
    End Sub

    ''' <summary>
    ''' A dialog form is shown modal; any other opens in this MDI window (HideNav: it shows the
    ''' navigator again itself when it closes).
    ''' </summary>
    Private Sub ShowForm(ByVal frm As Form, Optional ByVal Title As String = Nothing, Optional ByVal HideNav As Boolean = False)
        ' A Title of Nothing keeps the form's own caption.
        If Title IsNot Nothing Then
            frm.Text = Title
        End If
        If HideNav Then
            uipNavigator.Hide()
        End If
        ' A FixedDialog form blocks here until closed; any other form is shown in this window and
        ' the call returns at once.
        If frm.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog Then
            frm.ShowDialog()
        Else
            frm.MdiParent = Me
            frm.Show()
            frm.Activate()
        End If
    End Sub

    ''' <summary>
    ''' Opens what a navigator entry stands for: Tree is the tree's name (tvwAPEntry...), Entry the
    ''' entry's text (node texts repeat across trees and their Names repeat, so both are needed).
    ''' </summary>
    Public Sub OpenEntry(ByVal Tree As String, ByVal Entry As String)
        ' Surrounding spaces in node text are removed before matching.
        Entry = Trim(Entry)
        ' The key joins the tree's module code and the entry text, e.g. tvwJCReports with "Actual
        ' Costs" gives "JC:Actual Costs"; a key with no case does nothing.
        Select Case Mid(Tree, 4, 2) & ":" & Entry
            ' Payables
            Case "AP:Enter Invoices/Manual Chks"
                ' The warning dialog is shown before the entry form whenever the temporary invoice
                ' table still has rows.
                If frmAPEnterInv.APDatTempHasRows() Then frmAPEnterInvWarning.ShowDialog()
                ShowForm(frmAPEnterInv, , True)
            Case "AP:Void Unposted Entry"
                ' Mode is set on the shared instance before it is shown, so each opening states
                ' its own mode.
                frmAPVoidInv.Mode = "Unposted"
                ShowForm(frmAPVoidInv)
            Case "AP:Void Posted Entry"
                frmAPVoidInv.Mode = "Posted"
                ShowForm(frmAPVoidInv)
            Case "AP:Void Unpaid Rec. Charge"
                ShowForm(frmAPVoidUnpaidRec)
            Case "AP:Write Checks"
                ShowForm(frmAPChks, , True)
            Case "AP:Open Item Aging"
                ShowForm(frmAPRptAging)
            Case "AP:Check Register"
                ShowForm(frmAPRptChkReg)
            Case "AP:Vendor Lists"
                ShowForm(frmAPRptVenLst)
            Case "AP:Worker's Comp Insurance"
                ShowForm(frmAPRptWCGL, "Worker's Compensation Insurance")
            Case "AP:Worker's Comp Status"
                ShowForm(frmAPRptWCGL, "Worker's Compensation Ins. Status")
            Case "AP:General Liability Insurance"
                ' Here the entry text itself is the form title.
                ShowForm(frmAPRptWCGL, Entry)
            Case "AP:General Liability Status"
                ShowForm(frmAPRptWCGL, "General Liability Insurance Status")
            Case "AP:Sub. Payment Summary"
                ShowForm(frmAPRptWCGL, "Subcontractor Payment Summary")
            Case "AP:Cash Flow Forecast"
                ShowForm(frmAPRptCashFlow)
            Case "AP:1099 Processing"
                ShowForm(frmAPRpt1099)
            Case "AP:Vendors"
                ShowForm(frmAPVendor)
            Case "AP:Terms"
                ShowForm(frmAPTerms)
            Case "AP:Worker's Comp Classes"
                ShowForm(frmAPWCClass)
            Case "AP:Recurring Charges"
                ShowForm(frmAPRecChgs)
            Case "AP:Clear Vendor Balances"
                ShowForm(frmAPUtilClrVenBal)
            Case "AP:Clear Check History"
                ShowForm(frmAPUtilClrChkHist)
            Case "AP:Change Check Number"
                ShowForm(frmAPUtilChgChkNum)
            Case "AP:Delete Voided Check"
                ShowForm(frmAPUtilDelVoidChk)
            ' Receivables
            Case "AR:Enter Invoices"
                ' No A/R invoice-entry form exists; its pre-step shows when unposted invoices wait.
                Dim strSQL As String = "SELECT COUNT(*) FROM ArInvMaster WHERE DatPost=False"
                ' A connection is opened for this one count and closed again when the Using block
                ' ends.
                Using oConn As New System.Data.OleDb.OleDbConnection(g_CompanyConnection)
                    oConn.Open()
                    Dim cmd As New System.Data.OleDb.OleDbCommand(strSQL, oConn)
                    ' The warning appears only when at least one invoice has not been posted.
                    If CInt(cmd.ExecuteScalar()) > 0 Then
                        frmARInvEntryWarning.ShowDialog()
                    End If
                End Using
            Case "AR:Print/Post Invoices"
                ShowForm(frmARInvPrintPost)
            Case "AR:Post Pmts/Credits"
                ShowForm(frmARPostPmts)
            Case "AR:Void Unposted Invoice"
                ' The mode is passed through the form's own ShowDialog taking a string.
                frmARVoidInv.ShowDialog("Unposted")
            Case "AR:Void Posted Invoice"
                frmARVoidInv.ShowDialog("Posted")
            Case "AR:Open Item Aging"
                ShowForm(frmARRptAging)
            Case "AR:Customer Lists"
                ShowForm(frmARRptCustList)
            Case "AR:Customer Activity", "AR:Invoice Register", "AR:Billing History by Job", "AR:Payment History", "AR:Sales Tax by County"
                ShowForm(frmARRptHistory, Entry)
            Case "AR:Customers"
                ShowForm(frmARCust)
            Case "AR:Payment Terms"
                ShowForm(frmARTerms)
            Case "AR:Categories"
                ShowForm(frmARCategory)
            ' A/R and Job Cost share one state form and one county tax form.
            Case "AR:State Table", "JC:State Table"
                ShowForm(frmGNState)
            Case "AR:County Table", "JC:County Table"
                ShowForm(frmGNCountyTax)
            Case "AR:Clear Category Balances"
                ShowForm(frmARUtilClearCatg)
            ' G/L
            Case "GL:Journal Entry"
                ' The flag is set on every opening so a previous year-end opening does not carry
                ' over.
                frmGLJournalEntry.bYearEndJournalMode = False
                ShowForm(frmGLJournalEntry)
            Case "GL:Year-End Journal Entry"
                frmGLJournalEntry.bYearEndJournalMode = True
                ShowForm(frmGLJournalEntry)
            Case "GL:Cash Receipts"
                ' Its Accept, Post and Print buttons carry a DialogResult: it opens in this window, not as a dialog.
                frmGLCashReceipts.MdiParent = Me
                frmGLCashReceipts.Show()
                frmGLCashReceipts.Activate()
            Case "GL:Financial Statements"
                ShowForm(frmGLRptFinancials)
            Case "GL:General Ledger", "GL:Trial Balance"
                ' One form serves both reports; the entry text tells it which.
                frmGLRptGenLedger.ShowDialog(Entry)
            Case "GL:Account Balance Inquiry"
                ShowForm(frmGLAcctBalInquiry)
            Case "GL:Journal List"
                ShowForm(frmGLRptJnlList)
            Case "GL:Chart of Accounts List"
                ShowForm(frmGLRptChartOfAccts)
            Case "GL:Chart of Accounts"
                ShowForm(frmGLChartOfAccts)
            Case "GL:Source Description"
                ShowForm(frmGLSrcDescrip)
            Case "GL:Departments"
                ShowForm(frmGLDept)
            Case "GL:Clear Transactions"
                ShowForm(frmGLClearTrans)
            Case "GL:Year End Company"
                ' Runs the year end directly, with no form opened here.
                gfn_GLYearEnd()
            Case "GL:Clear Account Amounts"
                ShowForm(frmGLClearAcctAmts)
            Case "GL:Insert $1 in All Accts"
                InsertIntoAccts()
            Case "GL:Change G/L Acct No"
                ShowForm(frmGLChgNum)
            Case "GL:Recalculate Financials"
                ' Set False on each opening, as the same form also has an unattended mode.
                frmGLRecalc.UnattendedMode = False
                ShowForm(frmGLRecalc)
            ' Job Cost
            Case "JC:Enter Job Costs"
                ' The navigator is hidden while this form is open.
                ShowForm(frmJCDataEntry, , True)
            Case "JC:Enter Closing Statements"
                ShowForm(frmJCClosingStmt)
            Case "JC:Maintain Draw Schedules"
                ShowForm(frmJCDrwSch)
            Case "JC:Draw Schedule Template"
                ShowForm(frmJCDrwSchTmp)
            Case "JC:Print Draw Schedule"
                ShowForm(frmJCDrwSchPrint)
            Case "JC:Summary Report"
                ShowForm(frmJCDrwSchPrintSumm)
            Case "JC:Projects"
                ShowForm(frmJCProjects)
            Case "JC:Jobs"
                ShowForm(frmJCJobs)
            Case "JC:Job Cost Phases (All Jobs)"
                ShowForm(frmJCJobPhase)
            Case "JC:Enter Estimates"
                ShowForm(frmJCEstimate, , True)
            Case "JC:Load Estimates"
                ShowForm(frmJCLoadEstimate, , True)
            Case "JC:Lenders"
                ShowForm(frmJCLender)
            Case "JC:Clear Estimates from Jobs"
                ShowForm(frmJCUtilClearEsts)
            Case "JC:Delete Cost Phase Dictionary"
                ShowForm(frmJCUtilDelPhDict)
            ' Job Cost reports (tree entries and PopupMenu items)
            Case "JC:Actual Costs", "JC:Markup Costs", "JC:Billings vs Cost-to-Date", "JC:Percentage Complete", "JC:Draw and Profit", "JC:Loan Draw Status",
                 "JC:Draw Equity", "JC:Job Cost Profile", "JC:By Project", "JC:By Job Number", "JC:By Lot Number", "JC:Job List by Project",
                 "JC:Job List by Job Number", "JC:Job List by Lot Number", "JC:Job Change Orders", "JC:Job Cost By Type", "JC:Job Cost by Type",
                 "JC:Address Listing", "JC:Job Recap", "JC:Job Status"
                ' Entry texts from the tree and the popup menu are turned into one report name:
                ' "By Project" and "Job List by Project" both give "Job List - By Project", "Job
                ' Cost by Type" gives "Job Cost By Type", and "Job Recap" gives "Job Recap
                ' Report".
                Select Case Entry
                    Case "By Project", "By Job Number", "By Lot Number"
                        Entry = "Job List - " & Entry
                    Case "Job List by Project", "Job List by Job Number", "Job List by Lot Number"
                        Entry = Replace(Entry, " by ", " - By ")
                    Case "Job Cost by Type"
                        Entry = "Job Cost By Type"
                    Case "Address Listing"
                        Entry = "Job Address Listing"
                    Case "Job Recap", "Job Status"
                        Entry &= " Report"
                End Select
                ' For "By Lot Number" the title becomes "Job Cost Summary - Job List - By Lot
                ' Number".
                ShowForm(frmJCRptSumm, "Job Cost Summary - " & Entry)
            Case "JC:Job Cost by Phase", "JC:Dollars Only", "JC:Dollars and Units", "JC:By Type Cost", "JC:Materials", "JC:Subcontractors", "JC:Labor",
                 "JC:Equipment", "JC:Projected Final Cost Worksheet", "JC:Projected Final Cost Summary", "JC:Cost to Complete Inspection",
                 "JC:Completed Phases", "JC:Costs by Square Ft", "JC:Over Estimate", "JC:Under Estimate", "JC:Projected Final - Absolute"
                ' "Job Cost by Phase" gets "Job Phase - Job Cost by Phase"; any other entry, e.g.
                ' "Labor", gets "Job Cost by Phase - Labor".
                ShowForm(frmJCRptPhase, If(Entry = "Job Cost by Phase", "Job Phase - Job Cost by Phase", "Job Cost by Phase - " & Entry))
            Case "JC:Comparison"
                ShowForm(frmJCRptComp)
            Case "JC:All Cost Items Detail", "JC:All Cost Items Summary", "JC:Summary by Date Detail", "JC:Summary by Date by Job",
                 "JC:Vendor Audit Detail", "JC:Vendor Audit Summary", "JC:Monthly Report"
                ' "Monthly Report" becomes "Job to Date Cost - Monthly Job Cost Report"; other
                ' entries are added unchanged, e.g. "Job to Date Cost - Vendor Audit Detail".
                ShowForm(frmJCRptJTD, "Job to Date Cost - " & Replace(Entry, "Monthly Report", "Monthly Job Cost Report"))
            Case "JC:Summary by Plan"
                ' Both plan reports use one form, told apart by their titles.
                ShowForm(frmJCRptPlan, "Job Cost Summary by Plan")
            Case "JC:By Plan - YTD"
                ShowForm(frmJCRptPlan, "Job Cost By Plan - YTD")
            Case "JC:Gross Profit by Project", "JC:Closing Statistics", "JC:Closing Stats by Plan", "JC:Closing Schedule", "JC:Sales Trends",
                 "JC:Inventory Status", "JC:Inventory Equity"
                ' The entry text is the title that the gross profit form is opened with.
                ShowForm(frmJCRptGP, Entry)
        End Select
    End Sub

#End Region

End Class
