' Gathers general helpers used across the application's forms: registration lookup, form clearing
' and Enter-as-Tab wiring, path and connection-string building, account-number formatting, ribbon
' permission toggling, grid and popup-menu utilities, distinct-row selection, amount-to-words
' conversion, file and database checks, OS naming and event logging. Most helpers are stateless,
' but the connection, permission, fiscal-year and popup routines read or write shared fields and
' controls on frmMain, so frmMain and its dataset must already be loaded. The only module state is
' the two word tables built once from comma lists, which ConvertDollarsToWords reaches through
' convertHundreds and convertTens.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO
Imports System.Data.Common
Imports System.Security.Cryptography
Imports System.Windows.Forms
Imports Microsoft.VisualBasic
Imports Janus.Windows.Ribbon
Imports Janus.Windows.GridEX
Imports Microsoft.Win32
Imports System.Management

Module modGlobal
    ' this module contains all functions that DON'T have to do with data processing/management
    ' database and table functions go in modData

    Private oneWords As String = ",One,Two,Three,Four,Five,Six,Seven,Eight,Nine,Ten,Eleven,Twelve,Thirteen,Fourteen,Fifteen,Sixteen,Seventeen,Eighteen,Nineteen"
    ''' <summary>
    ''' Splitting the list gives 20 entries: index 0 is empty so zero adds no word, and index n
    ''' holds the word for n from 1 to 19.
    ''' </summary>
    Private ones() As String = oneWords.Split(","c)
    Private tenWords As String = ",Ten,Twenty,Thirty,Forty,Fifty,Sixty,Seventy,Eighty,Ninety"
    ''' <summary>
    ''' Index 0 is empty and index n holds the word for n times ten, so tens(3) is "Thirty"; only
    ''' indexes 2 to 9 are reached by convertTens.
    ''' </summary>
    Private tens() As String = tenWords.Split(","c)

    ''' <summary>
    ''' Queries WMI for every adapter configuration and keeps overwriting the result, so the MAC
    ''' address of the last IP-enabled adapter in enumeration order wins; an empty string comes back
    ''' when no adapter is IP-enabled.
    ''' </summary>
    Public Function GetMACAddress() As String
        ' This function is used for registration
        Dim mc As ManagementClass = New ManagementClass("Win32_NetworkAdapterConfiguration")
        Dim moc As ManagementObjectCollection = mc.GetInstances()
        GetMACAddress = String.Empty

        ' The function name doubles as the result variable, so each match replaces the previous
        ' one.
        For Each mo As ManagementObject In moc
            If CBool(mo("IPEnabled")) = True Then
                GetMACAddress = mo("MacAddress").ToString()
            End If
        Next
        Return GetMACAddress
    End Function

    ''' <summary>
    ''' Resets input controls to an empty state, recursing into the children of each control before
    ''' resetting that control by its type.
    ''' </summary>
    Public Sub ClearFormControls(ByVal frm As Control)
        ' this subroutine clears all text boxes, combo boxes, date time pickers,
        ' check box, radio button and list box on the active form
        ' enhancing the ability to wipe these out for various other modules

        Dim ctlControl As Control
        Dim ctlContained As Control

        ' The type tests are independent Ifs, so a control matching more than one type test gets
        ' each matching reset.
        For Each ctlControl In frm.Controls
            For Each ctlContained In ctlControl.Controls
                ClearFormControls(ctlContained)
            Next ctlContained
            ' RichTextBox does not derive from TextBox, which is why it has its own branch further
            ' down.
            If TypeOf ctlControl Is TextBox Then
                Dim p_ctl As TextBox = TryCast(ctlControl, TextBox)
                If p_ctl IsNot Nothing Then
                    p_ctl.Text = ""
                End If
            End If
            If TypeOf ctlControl Is ComboBox Then
                Dim p_ctl As ComboBox = TryCast(ctlControl, ComboBox)
                If p_ctl IsNot Nothing Then
                    p_ctl.SelectedIndex = -1
                End If
            End If
            ' The text is cleared first, but the following block sets Value to the current date
            ' and time, so that is what the picker finally shows.
            If TypeOf ctlControl Is DateTimePicker Then
                Dim p_ctl As DateTimePicker = TryCast(ctlControl, DateTimePicker)
                If p_ctl IsNot Nothing Then
                    p_ctl.Text = ""
                End If
            End If
            If TypeOf ctlControl Is DateTimePicker Then
                Dim p_ctl As DateTimePicker = TryCast(ctlControl, DateTimePicker)
                If p_ctl IsNot Nothing Then
                    p_ctl.Value = Now
                End If
            End If
            If TypeOf ctlControl Is CheckBox Then
                Dim p_ctl As CheckBox = TryCast(ctlControl, CheckBox)
                If p_ctl IsNot Nothing Then
                    p_ctl.Checked = False
                End If
            End If
            If TypeOf ctlControl Is RadioButton Then
                Dim p_ctl As RadioButton = TryCast(ctlControl, RadioButton)
                If p_ctl IsNot Nothing Then
                    p_ctl.Checked = False
                End If
            End If
            ' SelectedIndex of -1 removes the selection without removing any list items.
            If TypeOf ctlControl Is ListBox Then
                Dim p_ctl As ListBox = TryCast(ctlControl, ListBox)
                If p_ctl IsNot Nothing Then
                    p_ctl.SelectedIndex = -1
                End If
            End If
            If TypeOf ctlControl Is RichTextBox Then
                Dim p_ctl As RichTextBox = TryCast(ctlControl, RichTextBox)
                If p_ctl IsNot Nothing Then
                    p_ctl.Text = ""
                End If
            End If
        Next ctlControl

    End Sub

    ''' <summary>
    ''' Wires every control to GeneralKeyHandler, recursing into child collections the same way as
    ''' ClearFormControls; containers such as panels receive the handler too.
    ''' </summary>
    Public Sub gfn_EnterTab(ByVal frm As Control)
        ' this subroutine allows us to use the enter key as a TAB key
        ' group all data entry forms for generic use

        Dim ctlControl As Control
        Dim ctlContained As Control

        For Each ctlControl In frm.Controls
            For Each ctlContained In ctlControl.Controls
                gfn_EnterTab(ctlContained)
            Next ctlContained
            ' AddHandler does not check for an existing subscription, so calling this twice on the
            ' same form makes one Enter press send two TABs.
            AddHandler ctlControl.KeyDown, AddressOf GeneralKeyHandler
        Next ctlControl

    End Sub

    ''' <summary>
    ''' Turns Enter into a TAB press so focus moves to the next control in tab order.
    ''' </summary>
    Public Sub GeneralKeyHandler(ByVal sender As Object, ByVal e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
            ' Marking the key handled keeps the control from also processing Enter itself, such as
            ' triggering a default button.
            e.Handled = True

        End If
    End Sub

    ''' <summary>
    ''' Returns a Boolean typed as Object: True for Nothing, an empty string or one made only of
    ''' spaces, since VB Trim turns Nothing into an empty string before the check.
    ''' </summary>
    Public Function IsBlank(ByVal inString As String) As Object
        ' this function tests for blank strings

        If String.IsNullOrEmpty(Trim(inString)) = True Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Reads a column as text, turning both a missing row and a database null into an empty string
    ''' so callers can compare without null checks; a column name absent from the row's table raises
    ''' an exception from the DataRow indexer.
    ''' </summary>
    Public Function GetDBValue(ByVal dataRow As DataRow, ByVal itemName As String) As String
        ' This function is used to receive a value from the 
        ' database passed in a data row and column name, and to return the value.
        '
        Dim columnValue As String = ""
        '
        ' determine if dataRow is null
        If dataRow Is Nothing Then
            Return ""
        End If
        '
        ' determine if value is null in the database
        If (IsDBNull(dataRow(itemName)) = True) Then
            Return ""
        End If
        ' Non-string column values are converted to their string form by the implicit assignment.
        columnValue = dataRow(itemName)
        '
        ' return value
        Return columnValue
    End Function

    ''' <summary>
    ''' Builds a company database file name from a company number, for example "12345" becomes
    ''' "012345" and then "C012345.mdb".
    ''' </summary>
    Public Function GetCompanyDB(ByVal CmpNo As String) As String
        Dim Cmp As String = CmpNo

        ' database file: 01XXX must be five digits
        If Len(Cmp) = 5 Then
            ' Only five-character numbers are padded; any other length is used as given, so
            ' "012345" also yields "C012345.mdb".
            Cmp = "0" & Cmp
        End If

        Return "C" & Cmp & ".mdb"
    End Function

    Public Function GetDBPathFromODBC(ByVal ODBCString As String) As String
        Dim intLoc As Integer
        Dim objFile As FileInfo
        '
        intLoc = InStr(ODBCString, "Data Source=", CompareMethod.Text) + 12
        ' A |DataDirectory| placeholder means the database sits beside the executable, so the
        ' startup folder is returned instead of parsing a path.
        If ODBCString.Contains("|DataDirectory|") Then
            Return Application.StartupPath
        Else
            ' Takes everything from intLoc to the end as the file path, so Data Source must be the
            ' last item in the string; FileInfo then yields its folder, "C:\Data" in the example.
            objFile = New FileInfo(Mid(ODBCString, intLoc, Len(ODBCString) - intLoc + 1))
            Return objFile.DirectoryName
        End If
    End Function

    ''' <summary>
    ''' Points the shared company and payroll connection strings at another company file in the
    ''' shared database folder; later data access that reads these frmMain fields uses the new
    ''' company.
    ''' </summary>
    Public Sub ChangeCompanyConnection(ByVal newDB As String)

        frmMain.g_CompanyDBPath = frmMain.g_DatabasePath & "\" & newDB
        frmMain.g_CompanyConnection = "Provider=" & frmMain.g_DBProvider & ";Data Source=" & frmMain.g_CompanyDBPath
        ' Replace with count 1 and text comparison changes only the first "C" or "c", so
        ' "C012345.mdb" becomes the payroll file "CP012345.mdb".
        frmMain.g_PayrollConnection = "Provider=" & frmMain.g_DBProvider & ";Data Source=" & frmMain.g_DatabasePath & "\" & Replace(newDB, "C", "CP", , 1, CompareMethod.Text)

    End Sub

    ''' <summary>
    ''' Normalizes an account number to the 3-3-5 digit pattern, with or without dashes on input.
    ''' </summary>
    Public Function FormatAccountNumber(ByVal minAcctNum As String) As String
        Dim fmtAcctNum As String = ""
        '
        If minAcctNum.ToString = String.Empty Then
            Return ""
        End If
        '
        minAcctNum = Replace(minAcctNum, "-", "")
        ' Up to three digits are treated as the middle group: "123" pads left to "000123", then
        ' right to "00012300000", giving "000-123-00000".
        If Len(minAcctNum) <= 3 Then
            fmtAcctNum = minAcctNum.PadLeft(6, "0")
            fmtAcctNum = fmtAcctNum.PadRight(11, "0")
        Else
            ' Longer input is right-aligned: "12-345" becomes "12345", then "00000012345", giving
            ' "000-000-12345".
            fmtAcctNum = minAcctNum.PadLeft(11, "0")
        End If
        ' Mid keeps only characters 1 to 11, so a twelve-digit input such as "123456789012" loses
        ' its last digit and becomes "123-456-78901".
        fmtAcctNum = Mid(fmtAcctNum, 1, 3) & "-" & Mid(fmtAcctNum, 4, 3) & "-" & Mid(fmtAcctNum, 7, 5)
        Return fmtAcctNum
        '
    End Function

    ''' <summary>
    ''' Enables or disables frmMain ribbon and navigator commands from the SHACC access row for the
    ''' user and module; "NotRequired" bypasses all checks and enables everything.
    ''' </summary>
    Public Sub UpdateUserAccessOptions(ByVal cboModule As String, ByVal User As String)
        Dim ModuleNum As String

        ' Both tables are refilled on every call, so permission changes saved elsewhere take
        ' effect the next time this runs.
        If User <> "NotRequired" Then

            ' load the SHUSR table 
            daSHUSRAdapter.Fill(frmMain.CometDataSet.SHUSR)
            ' load the SHACC table from the COMPANY database
            daSHACCAdapter.Fill(frmMain.CometDataSet.SHACC)

            Dim datViewRow As CometDatabaseDataSet.SHACCRow
            Dim datViewRowBK As CometDatabaseDataSet.SHACCRow

            ' set permissions based on user access
            Select Case frmMain.ribbonControl.SelectedTab.Text
                ' The module code for the lookup comes from the selected ribbon tab's text, while
                ' the later per-module switch uses cboModule, so the two are expected to name the
                ' same module.
                Case "Payables"
                    ModuleNum = "AP"

                Case "Job Cost"
                    ModuleNum = "JC"

                Case "G/L"
                    ModuleNum = "GL"

                Case "Receivables"
                    ModuleNum = "AR"

                ' Tools and Help have no SHACC lookup: Tools only toggles the administrator
                ' commands from g_UserIsAdmin, and both leave the sub here.
                Case "Tools"
                    ' lock out unauthorized personnel from doing certain functions
                    If frmMain.g_UserIsAdmin = True Then
                        frmMain.cmdDefineSecurity.Enabled = True
                        frmMain.cmdDataDiagnostics.Enabled = True
                        frmMain.cmdSystemAdmin.Enabled = True
                    Else
                        frmMain.cmdDefineSecurity.Enabled = False
                        frmMain.cmdDataDiagnostics.Enabled = False
                        frmMain.cmdSystemAdmin.Enabled = False
                    End If
                    Exit Sub

                Case "Help"
                    Exit Sub


            End Select

            ' test returned values
            datViewRow = frmMain.CometDataSet.SHACC.FindByAccModuleAccAccCode(ModuleNum, User)

            ' No row, or a row with all four access flags False, counts as no access to the
            ' module; the string results of GetDBValue are compared with False through VB's
            ' implicit conversion.
            If datViewRow Is Nothing OrElse ((GetDBValue(datViewRow, "AccDataEntry") = False) And
                                         (GetDBValue(datViewRow, "AccReports") = False) And
                                         (GetDBValue(datViewRow, "AccMaintenance") = False) And
                                         (GetDBValue(datViewRow, "AccUtilities") = False)) = True Then

                ' if we did not find a value return, then the user does not
                ' have rights to access the functions in the module
                frmMain.uipNavigator.Hide()

                ' disable ribbon menu and exit sub
                frmMain.ribbonControl.Enabled = False
                ' With no access the navigator is hidden and the whole ribbon disabled, and none
                ' of the per-command settings below are applied.
                Exit Sub
            Else
                ' user has some level of access
                ' set enabled / disabled options based on access for
                ' the administrator of the company files
                frmMain.ribbonControl.Enabled = True

                ' Each access flag governs one group: data entry, reports, maintenance and
                ' utilities each enable or disable their tree view and the commands under it.
                Select Case cboModule
                    Case "Payables"
                        If GetDBValue(datViewRow, "AccDataEntry") = False Then
                            frmMain.tvwAPEntry.Enabled = False
                            frmMain.tvwAPChks.Enabled = False
                            frmMain.cmdAPInvEntry.Enabled = False
                            frmMain.cmdAPWriteChecks.Enabled = False
                            frmMain.cmdAPQuickPay.Enabled = False
                        Else
                            frmMain.tvwAPEntry.Enabled = True
                            frmMain.tvwAPChks.Enabled = True
                            frmMain.cmdAPInvEntry.Enabled = True
                            frmMain.cmdAPWriteChecks.Enabled = True
                            frmMain.cmdAPQuickPay.Enabled = True
                        End If
                        If GetDBValue(datViewRow, "AccReports") = False Then
                            frmMain.tvwAPReports.Enabled = False
                            frmMain.cmdAPOpenItem.Enabled = False
                            frmMain.cmdAPChkReg.Enabled = False
                        Else
                            frmMain.tvwAPReports.Enabled = True
                            frmMain.cmdAPOpenItem.Enabled = True
                            frmMain.cmdAPChkReg.Enabled = True
                        End If
                        If GetDBValue(datViewRow, "AccMaintenance") = False Then
                            frmMain.tvwAPMaint.Enabled = False
                            frmMain.cmdAPVendors.Enabled = False
                            frmMain.cmdAPTerms.Enabled = False
                        Else
                            frmMain.tvwAPMaint.Enabled = True
                            frmMain.cmdAPVendors.Enabled = True
                            frmMain.cmdAPTerms.Enabled = True
                        End If
                        If GetDBValue(datViewRow, "AccUtilities") = False Then
                            frmMain.tvwAPUtil.Enabled = False
                        Else
                            frmMain.tvwAPUtil.Enabled = True
                        End If
                        ' Bank reconciliation sits on the Payables tab but is gated by the
                        ' separate "BR" module row, enabled when any of its four flags is set.
                        datViewRowBK = frmMain.CometDataSet.SHACC.FindByAccModuleAccAccCode("BR", User)
                        If datViewRowBK Is Nothing OrElse ((datViewRowBK.AccDataEntry = False) And
                                                       (datViewRowBK.AccMaintenance = False) And
                                                       (datViewRowBK.AccReports = False) And
                                                       (datViewRowBK.AccUtilities = False)) = True Then
                            frmMain.cmdAPBankRec.Enabled = False
                        Else
                            frmMain.cmdAPBankRec.Enabled = True
                        End If
                        ' The job-to-date details command on Payables is gated by the "JC"
                        ' module's reports flag, not by the Payables row.
                        datViewRowBK = frmMain.CometDataSet.SHACC.FindByAccModuleAccAccCode("JC", User)
                        If datViewRowBK Is Nothing OrElse datViewRowBK.AccReports = False Then
                            frmMain.cmdAPJTDDetails.Enabled = False
                        Else
                            frmMain.cmdAPJTDDetails.Enabled = True
                        End If

                    Case "Job Cost"
                        ' check each option; if no access set menu/submenu to disabled
                        ' set command button to disabled

                        If (GetDBValue(datViewRow, "AccDataEntry") = False) Then
                            frmMain.tvwJCEntry.Enabled = False
                            frmMain.tvwJCDraw.Enabled = False
                            frmMain.cmdJCEnterCosts.Enabled = False
                            frmMain.cmdJCEnterClos.Enabled = False
                            frmMain.cmdJCEnterEst.Enabled = False
                            frmMain.cmdJCLoadEst.Enabled = False
                        Else
                            frmMain.tvwJCEntry.Enabled = True
                            frmMain.tvwJCDraw.Enabled = True
                            frmMain.cmdJCEnterCosts.Enabled = True
                            frmMain.cmdJCEnterClos.Enabled = True
                            frmMain.cmdJCEnterEst.Enabled = True
                            frmMain.cmdJCLoadEst.Enabled = True
                        End If
                        If (GetDBValue(datViewRow, "AccReports") = False) Then
                            frmMain.tvwJCReports.Enabled = False
                            frmMain.cmdJCRptPhase.Enabled = False
                            frmMain.cmdJCRptJTD.Enabled = False
                            frmMain.cmdJCRptSumm.Enabled = False
                        Else
                            frmMain.tvwJCReports.Enabled = True
                            frmMain.cmdJCRptPhase.Enabled = True
                            frmMain.cmdJCRptJTD.Enabled = True
                            frmMain.cmdJCRptSumm.Enabled = True
                        End If
                        If (GetDBValue(datViewRow, "AccMaintenance") = False) Then
                            frmMain.tvwJCMaint.Enabled = False
                            frmMain.cmdJCSetupProjects.Enabled = False
                            frmMain.cmdJCSetupJobs.Enabled = False
                        Else
                            frmMain.tvwJCMaint.Enabled = True
                            frmMain.cmdJCSetupProjects.Enabled = True
                            frmMain.cmdJCSetupJobs.Enabled = True
                        End If
                        If (GetDBValue(datViewRow, "AccUtilities") = False) Then
                            frmMain.tvwJCUtil.Enabled = False
                        Else
                            frmMain.tvwJCUtil.Enabled = True
                        End If

                    Case "G/L"
                        If (GetDBValue(datViewRow, "AccDataEntry") = False) Then
                            frmMain.tvwGLEntry.Enabled = False
                            frmMain.cmdGLJE.Enabled = False
                            frmMain.cmdGLCashRec.Enabled = False
                        Else
                            frmMain.tvwGLEntry.Enabled = True
                            frmMain.cmdGLJE.Enabled = True
                            frmMain.cmdGLCashRec.Enabled = True
                        End If
                        If (GetDBValue(datViewRow, "AccReports") = False) Then
                            frmMain.tvwGLReports.Enabled = False
                            frmMain.cmdGLAcctInq.Enabled = False
                            frmMain.cmdGLGenLedg.Enabled = False
                            frmMain.cmdGLFinan.Enabled = False
                            frmMain.cmdGLTrial.Enabled = False
                        Else
                            frmMain.tvwGLReports.Enabled = True
                            frmMain.cmdGLAcctInq.Enabled = True
                            frmMain.cmdGLGenLedg.Enabled = True
                            frmMain.cmdGLFinan.Enabled = True
                            frmMain.cmdGLTrial.Enabled = True
                        End If
                        If (GetDBValue(datViewRow, "AccMaintenance") = False) Then
                            frmMain.tvwGLMaint.Enabled = False
                            frmMain.cmdGLChOfAcct.Enabled = False
                        Else
                            frmMain.tvwGLMaint.Enabled = True
                            frmMain.cmdGLChOfAcct.Enabled = True
                        End If
                        If (GetDBValue(datViewRow, "AccUtilities") = False) Then
                            frmMain.tvwGLUtil.Enabled = False
                        Else
                            frmMain.tvwGLUtil.Enabled = True
                        End If

                    ' Receivables has no per-command settings; reaching here leaves only the
                    ' ribbon enabled.
                    Case "Receivables"
                End Select
            End If


        Else
            ' user access is of NotRequired, so set menu/submenu to enabled 
            ' and set command button to enabled
            frmMain.ribbonControl.Enabled = True

            ' In the bypass branch every listed Payables, Job Cost and G/L tree view and command
            ' is enabled regardless of the selected tab.
            frmMain.tvwAPEntry.Enabled = True
            frmMain.tvwAPChks.Enabled = True
            frmMain.tvwAPReports.Enabled = True
            frmMain.tvwAPMaint.Enabled = True
            frmMain.tvwAPUtil.Enabled = True
            frmMain.cmdAPInvEntry.Enabled = True
            frmMain.cmdAPWriteChecks.Enabled = True
            frmMain.cmdAPQuickPay.Enabled = True
            frmMain.cmdAPBankRec.Enabled = True
            frmMain.cmdAPOpenItem.Enabled = True
            frmMain.cmdAPChkReg.Enabled = True
            frmMain.cmdAPVendors.Enabled = True
            frmMain.cmdAPTerms.Enabled = True

            frmMain.tvwJCEntry.Enabled = True
            frmMain.tvwJCReports.Enabled = True
            frmMain.tvwJCMaint.Enabled = True
            frmMain.tvwJCUtil.Enabled = True
            frmMain.tvwJCDraw.Enabled = True
            frmMain.cmdJCEnterCosts.Enabled = True
            frmMain.cmdJCEnterClos.Enabled = True
            frmMain.cmdJCEnterEst.Enabled = True
            frmMain.cmdJCLoadEst.Enabled = True
            frmMain.cmdJCRptPhase.Enabled = True
            frmMain.cmdJCRptJTD.Enabled = True
            frmMain.cmdJCRptSumm.Enabled = True
            frmMain.cmdJCSetupProjects.Enabled = True
            frmMain.cmdJCSetupJobs.Enabled = True

            frmMain.tvwGLEntry.Enabled = True
            frmMain.tvwGLReports.Enabled = True
            frmMain.tvwGLMaint.Enabled = True
            frmMain.tvwGLUtil.Enabled = True
            frmMain.cmdGLJE.Enabled = True
            frmMain.cmdGLCashRec.Enabled = True
            frmMain.cmdGLAcctInq.Enabled = True
            frmMain.cmdGLGenLedg.Enabled = True
            frmMain.cmdGLFinan.Enabled = True
            frmMain.cmdGLTrial.Enabled = True
            frmMain.cmdGLChOfAcct.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Returns True as soon as any row has a visible, non-image column whose cell is not null and
    ''' shows non-empty text; an empty grid or one with only blank or image cells returns False.
    ''' </summary>
    Public Function HasGridExValues(ByVal GridEx As GridEX) As Boolean
        Dim IsValued As Boolean = False

        For Each row As GridEXRow In GridEx.GetRows()
            For Each col As GridEXColumn In GridEx.RootTable.Columns
                ' Image columns are skipped because their cells hold pictures, not entered data.
                If GridEx.RootTable.Columns(col.Key).Visible = True And GridEx.RootTable.Columns(col.Key).ColumnType <> Janus.Windows.GridEX.ColumnType.Image AndAlso
                   Not IsDBNull(row.Cells(col).Value) AndAlso row.Cells(col).Text <> String.Empty Then
                    IsValued = True
                    Return IsValued
                End If
            Next
        Next

        Return IsValued

    End Function

    ''' <summary>
    ''' Replaces the shared popup menu's items with the report variants for the named report; an
    ''' unrecognised name leaves the current items in place.
    ''' </summary>
    Public Sub SetPopupMenuOptions(ByVal Menu As String)

        Select Case Menu
            Case "JTD Detail"
                ' Clearing first keeps items from a previous report out of the new list.
                frmMain.PopupMenu.Items.Clear()
                frmMain.PopupMenu.Items.Add("All Cost Items Detail")
                frmMain.PopupMenu.Items.Add("All Cost Items Summary")
                frmMain.PopupMenu.Items.Add("Summary by Date Detail")
                frmMain.PopupMenu.Items.Add("Summary by Date by Job")
                frmMain.PopupMenu.Items.Add("Vendor Audit Detail")
                frmMain.PopupMenu.Items.Add("Vendor Audit Summary")
                frmMain.PopupMenu.Items.Add("Monthly Report")
            Case "Job Cost by Phase"
                frmMain.PopupMenu.Items.Clear()
                frmMain.PopupMenu.Items.Add("Job Cost by Phase")
                frmMain.PopupMenu.Items.Add("Dollars Only")
                frmMain.PopupMenu.Items.Add("Dollars and Units")
                frmMain.PopupMenu.Items.Add("By Type Cost")
                frmMain.PopupMenu.Items.Add("Materials")
                frmMain.PopupMenu.Items.Add("Subcontractors")
                frmMain.PopupMenu.Items.Add("Labor")
                frmMain.PopupMenu.Items.Add("Equipment")
                frmMain.PopupMenu.Items.Add("Projected Final Cost Worksheet")
                frmMain.PopupMenu.Items.Add("Projected Final Cost Summary")
                frmMain.PopupMenu.Items.Add("Cost to Complete Inspection")
                frmMain.PopupMenu.Items.Add("Completed Phases")
                frmMain.PopupMenu.Items.Add("Costs by Square Ft")
                frmMain.PopupMenu.Items.Add("Comparison")
                frmMain.PopupMenu.Items.Add("Estimate Worksheet")
                frmMain.PopupMenu.Items.Add("Over Estimate")
                frmMain.PopupMenu.Items.Add("Under Estimate")
                frmMain.PopupMenu.Items.Add("Projected Final - Absolute")
            Case "Job Cost Summary"
                frmMain.PopupMenu.Items.Clear()
                frmMain.PopupMenu.Items.Add("Actual Costs")
                frmMain.PopupMenu.Items.Add("Markup Costs")
                frmMain.PopupMenu.Items.Add("Billings vs Cost-to-Date")
                frmMain.PopupMenu.Items.Add("Percentage Complete")
                frmMain.PopupMenu.Items.Add("Draw and Profit")
                frmMain.PopupMenu.Items.Add("Loan Draw Status")
                frmMain.PopupMenu.Items.Add("Draw Equity")
                frmMain.PopupMenu.Items.Add("Job Cost Profile")
                frmMain.PopupMenu.Items.Add("Job List by Project")
                frmMain.PopupMenu.Items.Add("Job List by Job Number")
                frmMain.PopupMenu.Items.Add("Job List by Lot Number")
                frmMain.PopupMenu.Items.Add("Job Change Orders")
                frmMain.PopupMenu.Items.Add("Job Cost by Type")
                frmMain.PopupMenu.Items.Add("Address Listing")
                frmMain.PopupMenu.Items.Add("Job Recap")
                frmMain.PopupMenu.Items.Add("Job Status")
        End Select
    End Sub

    ''' <summary>
    ''' Both bounds are inclusive; with IncludePeriod13 the upper bound moves from g_CmpFYEnd to
    ''' g_CmpPeriod13Cutoff, so a date after year end but on or before the cutoff passes only when
    ''' the flag is True.
    ''' </summary>
    Public Function gfn_WithinFiscalYear(ByVal datToCheck As Date, ByVal IncludePeriod13 As Boolean) As Boolean
        ' test to see if date being checked is within the current fiscal year
        ' @datToCheck = date to be checked
        ' @includePeriod13 = True or False as to whether or not to check for a period 13 date

        If datToCheck >= frmMain.g_CmpFYStart And datToCheck <= frmMain.g_CmpFYEnd And IncludePeriod13 = False Then
            Return True
        ElseIf datToCheck >= frmMain.g_CmpFYStart And datToCheck <= frmMain.g_CmpPeriod13Cutoff And IncludePeriod13 = True Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Returns a new table with one row per distinct combination of the named columns, keeping
    ''' those columns' data types; at least one field name is required.
    ''' </summary>
    Public Function SelectDistinct(SourceTable As DataTable, ParamArray FieldNames() As String) As DataTable
        If FieldNames Is Nothing OrElse FieldNames.Length = 0 Then
            Throw New ArgumentNullException("FieldNames")
        End If

        ' Holds the values of the last row kept; all entries start as Nothing so the first row is
        ' always taken.
        Dim lastValues() As Object = New Object(FieldNames.Length - 1) {}
        Dim newTable As DataTable = New DataTable()
        Dim field As String

        For Each field In FieldNames
            newTable.Columns.Add(field, SourceTable.Columns(field).DataType)
        Next

        Dim row As DataRow
        ' Sorting by all the fields puts equal combinations next to each other, so comparing each
        ' row only with the last kept row is enough: rows (A,1),(B,2),(A,1) sort to
        ' (A,1),(A,1),(B,2) and yield (A,1),(B,2).
        For Each row In SourceTable.[Select]("", String.Join(", ", FieldNames))
            If fieldValuesAreEqual(lastValues, row, FieldNames) = False Then
                newTable.Rows.Add(createRowClone(row, newTable.NewRow(), FieldNames))

                ' Updating lastValues only when a row is added keeps the comparison against the
                ' most recent distinct combination.
                setLastValues(lastValues, row, FieldNames)
            End If
        Next

        Return newTable
    End Function

    ''' <summary>
    ''' Returns False if any stored value is Nothing or differs from the row's value; Equals on the
    ''' boxed values compares by value, and DBNull matches DBNull.
    ''' </summary>
    Private Function fieldValuesAreEqual(lastValues() As Object, currentRow As DataRow, fieldNames() As String) As Boolean
        Dim areEqual As Boolean = True

        For i As Integer = 0 To fieldNames.Length - 1
            If lastValues(i) Is Nothing OrElse Not lastValues(i).Equals(currentRow(fieldNames(i))) Then
                areEqual = False
                Exit For
            End If
        Next

        Return areEqual
    End Function

    ''' <summary>
    ''' Copies only the listed fields into the new row, which must come from a table containing
    ''' those columns.
    ''' </summary>
    Private Function createRowClone(sourceRow As DataRow, newRow As DataRow, fieldNames() As String) As DataRow
        For Each field As String In fieldNames
            newRow(field) = sourceRow(field)
        Next

        Return newRow
    End Function

    ''' <summary>
    ''' Records the row's values so the next row can be compared against them.
    ''' </summary>
    Private Sub setLastValues(lastValues() As Object, sourceRow As DataRow, fieldNames() As String)
        For i As Integer = 0 To fieldNames.Length - 1
            lastValues(i) = sourceRow(fieldNames(i))
        Next
    End Sub

    ''' <summary>
    ''' Writes a dollar amount in words for check printing; in this code "cents" holds the
    ''' whole-dollar digits and "dollars" holds the digits after the point.
    ''' </summary>
    Public Function ConvertDollarsToWords(ByVal input As String) As String

        ' Parameter check
        Dim dollars As String
        Dim cents As String

        ' Dollar signs and thousands separators are removed first, so "$1,234.50" is measured and
        ' split as "1234.50".
        input = input.Replace("$", "").Replace(",", "")
        ' After cleanup, more than twelve characters returns an error text instead of words.
        If input.Length > 12 Then Return "Error in input value"

        ' Chop the input into the dollars and cents portions
        If input.IndexOf(".") > 0 Then
            ' The part before the point is left-padded to nine digits so it splits into three
            ' groups of three: "1234" becomes "000001234".
            cents = input.Substring(0, input.IndexOf(".")).PadLeft(9, "0")
            ' The part after the point is right-padded to two digits, so ".5" reads as 50 cents.
            dollars = input.Substring(input.IndexOf(".") + 1).PadRight(2, "0")
            ' A point is only recognised when it is not the first character; without one the
            ' amount has no cents.
            If dollars = "00" Then dollars = "0"
        Else
            cents = input.PadLeft(9, "0")
            dollars = "0"
        End If

        ' Message building variable
        Dim message As String

        ' Set strMillions equal to the value of the millions
        Dim millions As Integer = cents.Substring(0, 3)
        ' The first three digits are millions, the next three thousands and the last three
        ' hundreds; "000001234" gives 0, 1 and 234.
        Dim strMillions As String = convertHundreds(millions)
        Dim thousands As Integer = cents.Substring(3, 3)
        Dim strThousands As String = convertHundreds(thousands)

        ' Set strCents equal to the value of the hundreds
        Dim hundreds As Integer = cents.Substring(6, 3)
        Dim strCents As String = convertHundreds(hundreds)

        ' The fractional digits are converted like any number up to 999, so 50 reads "Fifty".
        Dim dolars As Integer = dollars
        ' Set strDollars equal to the value of the cents digits
        Dim strDollars As String = convertHundreds(dolars)
        '''''''''''''''''''''''''''''''''''''''''
        ' Add a part to the message if needed 
        '''''''''''''''''''''''''''''''''''''''''
        strMillions = IIf(strMillions.Trim = "", "", strMillions & " Million ")

        ' Empty groups are skipped: for 1234.50 this builds "One Thousand Two Hundred
        ' Thirty-Four".
        message = strMillions + IIf(strThousands.Trim = "", "", strThousands & " Thousand ")
        message = message + IIf(strCents.Trim = "", "", strCents)

        ' Adds a line break if the message is long
        message = IIf(message.Length > 45, message & vbNewLine, message)

        ' Add the ending string
        message = IIf(message.Length = 0, "Zero Dollars and ", message & " Dollars and ")

        ' ---fix the english, so if you want 1 dollar and not 1 dollars
        message = IIf(message = "One Dollars and ", "One Dollar and ", message)
        ' A blank cents word becomes "Zero", so 1234.50 ends as "One Thousand Two Hundred
        ' Thirty-Four Dollars and Fifty Cents" and 1.00 as "One Dollar and Zero Cents".
        message += IIf(strDollars = "", "Zero", strDollars) + " Cents"

        ' Set the output to message
        Return message

    End Function

    ''' <summary>
    ''' Converts 0 to 999 into words; inputs under 100 go straight to convertTens, and 0 yields an
    ''' empty string.
    ''' </summary>
    Private Function convertHundreds(ByVal input As Integer) As String
        ' if the input is one or two digits, then send it to convertTens
        If input <= 99 Then
            convertHundreds = convertTens(input)
        Else
            ' The hundreds digit picks the word: for 234, Floor(2.34) is 2, giving "Two Hundred ".
            convertHundreds = ones(Math.Floor(input / 100))
            convertHundreds += " Hundred "
            ' If there is no remainder, then do not add anything
            If input - (Math.Floor(input / 100) * 100) = 0 Then
                ' An even hundred such as 300 adds nothing, leaving "Three Hundred " with its
                ' trailing space.
                convertHundreds += ""
            Else
                ' otherwise, strip off the digits already covered and send the rest to convertTens
                convertHundreds = convertHundreds + "" + convertTens(input - (Math.Floor(input / 100) * 100))
            End If
        End If

        Return convertHundreds
    End Function

    ''' <summary>
    ''' Converts 0 to 99 into words: 0 gives "", 15 gives "Fifteen", 34 gives "Thirty-Four", 50
    ''' gives "Fifty".
    ''' </summary>
    Private Function convertTens(ByVal input As Integer) As String

        If input < 20 Then
            ' no need to add a " -" (dash) when using numbers from one to nineteen (ones() values)
            convertTens = ones(input)
            ' Setting input to zero makes the dash step below add nothing, since teens are single
            ' words.
            input = 0
        Else
            convertTens = tens(Math.Floor(input / 10))
            ' Keeps the units digit, so 34 leaves 4, later appended as "-Four".
            input = input - (Math.Floor(input / 10) * 10)
        End If

        ' add a dash, if the ones has a value
        ' otherwise, if the value is zero, just return and exit; no need for adding a dash
        convertTens = convertTens + IIf(ones(input).Trim = "", "", "-" + ones(input))

        Return convertTens

    End Function

    ''' <summary>
    ''' Cuts a string down to max characters, for example "ABCDEFG" with max 4 becomes "ABCD";
    ''' shorter strings come back as they are.
    ''' </summary>
    Public Function LimitStr(ByVal str As String, ByVal max As Integer) As String
        ' This function enables the ability have strings of certain maximum lengths (max)
        ' Otherwise, pass back the original string
        Dim strRet As String = str
        If str.Length > max Then
            strRet = str.Substring(0, max)
        End If
        Return strRet
    End Function

    ''' <summary>
    ''' Sets every row's check box to CheckValue, as for check-all and uncheck-all.
    ''' </summary>
    Public Sub SetGridExChecks(ByVal grdEx As GridEX, ByVal CheckValue As Boolean)
        ' update the check all/uncheck boxes
        ' @CheckValue = boolean
        '
        Dim dgRow As GridEXRow

        For Each dgRow In grdEx.GetRows
            ' Each change is wrapped in BeginEdit and EndEdit so the grid commits the checked
            ' state row by row.
            dgRow.BeginEdit()
            dgRow.IsChecked = CheckValue
            dgRow.EndEdit()
        Next

    End Sub

    ''' <summary>
    ''' Opens the file with an exclusive read/write lock; if another process holds it the open fails
    ''' and True comes back, while a missing file or a successful open falls through and returns the
    ''' default False.
    ''' </summary>
    Public Function FileInUse(ByVal sFile As String) As Boolean

        If System.IO.File.Exists(sFile) Then
            Try
                Dim ff As Short
                ff = FreeFile()
                ' The lock is released at once by FileClose, so the check does not keep the file
                ' locked.
                FileOpen(ff, sFile, OpenMode.Binary, OpenAccess.ReadWrite, OpenShare.LockReadWrite)
                FileClose(ff)
            Catch
                Return True
            End Try
        End If
    End Function

    ''' <summary>
    ''' Treats a file as one of this application's databases when it opens through the Jet OLE DB
    ''' provider and contains a user table named "000DBVersion".
    ''' </summary>
    Public Function isValidJobBooks101Database(ByVal strFilePath As String) As Boolean

        Dim blnIsValid As Boolean = False
        Dim strConnection As String = ""
        Dim objConnection As OleDbConnection
        Dim drTable As DataRow
        Dim dtUserTables As DataTable

        Try
            strConnection = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strFilePath
            objConnection = New OleDbConnection(strConnection)
            objConnection.Open()

            ' The "TABLE" restriction limits the schema rows to user tables, leaving out system
            ' tables and views.
            dtUserTables = objConnection.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, "TABLE"})
            For Each drTable In dtUserTables.Rows
                ' The match returns True at once without reaching the Close call below.
                If drTable("TABLE_NAME").ToString = "000DBVersion" Then
                    blnIsValid = True
                    Return blnIsValid
                End If
            Next

            objConnection.Close()

        Catch ex As Exception
            Dim ErrMsg As String
            ErrMsg = ex.Message
            ' Any failure to open or read the schema is shown to the user, and the function then
            ' returns False.
            MsgBox(ErrMsg, MsgBoxStyle.OkOnly + MsgBoxStyle.OkOnly, "Open Database")
        End Try

        Return blnIsValid
    End Function

    ''' <summary>
    ''' Maps Environment.OSVersion platform and version numbers to a short display name, with
    ''' "Unknown" for unlisted combinations.
    ''' </summary>
    Public Function GetOSVersion() As String

        Select Case Environment.OSVersion.Platform
            Case PlatformID.Win32S
                Return "Win 3.1"
            Case PlatformID.Win32Windows
                ' On the Windows 9x platform the minor version tells the releases apart: 0, 10 and
                ' 90.
                Select Case Environment.OSVersion.Version.Minor
                    Case 0
                        Return "Win95"
                    Case 10
                        Return "Win98"
                    Case 90
                        Return "WinME"
                    Case Else
                        Return "Unknown"
                End Select

            Case PlatformID.Win32NT
                Select Case Environment.OSVersion.Version.Major
                    Case 3
                        Return "NT 3.51"
                    Case 4
                        Return "NT 4.0"
                    Case 5
                        ' A major version of 5 with a minor other than 0, 1 or 2 leaves this inner
                        ' Select and ends at the final "Unknown".
                        Select Case Environment.OSVersion.Version.Minor
                            Case 0
                                Return "Win2000"
                            Case 1
                                Return "WinXP"
                            Case 2
                                Return "Win2003"
                        End Select
                    Case 6
                        Return "Vista/Win2008Server"
                    Case Else
                        Return "Unknown"
                End Select
            Case PlatformID.WinCE
                Return "Win CE"
        End Select
        Return "Unknown"
    End Function

    ''' <summary>
    ''' Removes every occurrence of one character picked by descriptive name, for example "O'Brien"
    ''' with "Single Quote" becomes "OBrien".
    ''' </summary>
    Public Function StripChar(ByVal strText As String, ByVal strCharacterToStrip As String) As String
        ' This function strips a single character named in strCharacterToStrip
        ' from input string in strText
        ' if the value is "Double Quote", then the character is a double quote
        ' if the value is "Single Quote", then the character is "'"
        ' if the value is "Asterisk", then the character is "*"
        ' if the value is "Percent", then the character is "%"
        ' if the value is "Plus Sign", then the character is "+"
        Dim strChar As String = String.Empty
        Dim strCharToStrip As String = String.Empty
        Dim str As String = String.Empty
        Dim strRet As String

        Dim numPos As Long = 0

        Dim i As Integer

        ' VB string equality treats Nothing as equal to an empty string, so Nothing also returns
        ' an empty string.
        If strText = String.Empty Then
            strRet = String.Empty
        Else
            Select Case strCharacterToStrip
                Case "Single Quote"
                    strCharToStrip = "'"
                Case "Double Quote"
                    strCharToStrip = """"
                Case "Asterisk"
                    strCharToStrip = "*"
                Case "Percent"
                    strCharToStrip = "%"
                Case "Plus Sign"
                    strCharToStrip = "+"
            End Select
            ' An unrecognised name leaves strCharToStrip empty; both branches then copy the text
            ' unchanged, because no single character equals an empty string.
            numPos = InStr(1, strText, strCharToStrip, CompareMethod.Binary)
            If numPos = 0 Then
                strRet = strText
            Else
                ' Builds the result character by character, skipping exact matches of the chosen
                ' character.
                For i = 1 To Len(strText)
                    strChar = Mid(strText, i, 1)
                    If Not strChar = strCharToStrip Then
                        str += strChar
                    End If
                Next
                strRet = str
            End If
        End If

        Return strRet

    End Function

    ''' <summary>
    ''' Writes a message to the Windows Application log under the "JobBooks101" source, registering
    ''' that source on first use.
    ''' </summary>
    Public Sub LogWindowsEvent(ByVal strMessage As String, ByVal evtType As EventLogEntryType)
        ' creates application event messages in the windows event log
        Try
            Dim EventLog1 As EventLog = New EventLog()
            ' The source must exist before writing; registering it usually needs administrative
            ' rights, and any failure here goes to the Catch block.
            If Not EventLog.SourceExists("JobBooks101") Then
                EventLog.CreateEventSource("JobBooks101", "Application")
            End If
            EventLog1.Source = "JobBooks101"
            EventLog1.WriteEntry(strMessage, evtType)

        Catch ex As Exception
            ' Logging errors are shown as a message box with the full exception text instead of
            ' being raised to the caller.
            MsgBox(ex.ToString())
        End Try
    End Sub

End Module
