Imports System.Reflection
Imports JobBooks101
Imports Janus.Windows.GridEX

''' <summary>Helpers the system tests share: ribbon menu commands, the company list, grid cells typed as a user does.</summary>
Public MustInherit Class GNTestBase

    ''' <summary>
    ''' The company number and year are joined as strings before the conversion, so a number "01"
    ''' and a year "2024" give "012024" and the integer 12024, the leading zero dropping. The tests
    ''' compare this value with the first cell of the company list and with the company number in
    ''' the main database.
    ''' </summary>
    Protected Shared ReadOnly Cmp As Integer = CInt(CompanyNo & CompanyYear)

    ''' <summary>Clicks a command of the ribbon (its menu entry's click).</summary>
    Protected Shared Sub ClickCommand(ByVal cmd As Janus.Windows.Ribbon.CommandBase)
        ' PerformClick is not public on CommandBase, so it is found by reflection with the
        ' Instance and NonPublic flags. If the method were not found, GetMethod would return
        ' Nothing and the Invoke call would throw, failing the test at once.
        GetType(Janus.Windows.Ribbon.CommandBase).GetMethod("PerformClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(cmd, Nothing)
        ' Pump runs after every ribbon command, before the caller reads what the command did.
        Pump()
    End Sub

    ''' <summary>Open Company on the ribbon menu: the company list, on the company numbered iCmpNo.</summary>
    Protected Shared Function CompanyList(ByVal iCmpNo As Integer) As frmGNCompanies
        ClickCommand(MainForm.cmdOpenCompany)
        Dim f = Forms.frmGNCompanies
        ' First throws when no row's first cell converts to iCmpNo, so a missing company fails the
        ' test here. Setting CurrentCell selects the row that the list's Edit, Open and Copy
        ' buttons then act on.
        f.grdCompanies.CurrentCell = f.grdCompanies.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells(0).Value) = iCmpNo).Cells(0)
        Return f
    End Function

    ''' <summary>Types a value into the grid's current row, in the column of that key, through the grid's own edit path.</summary>
    Protected Shared Sub TypeCell(ByVal grid As GridEX, ByVal key As String, ByVal value As Object)
        ' The GridEX is driven through the DataGridView it holds as a child control, and the first
        ' one found is used.
        Dim dgv As DataGridView = grid.Controls.OfType(Of DataGridView).First
        Dim col As GridEXColumn = grid.RootTable.Columns(key)
        ' The column is made current on the GridEX first, so the grid's current row and column
        ' match the cell that is written below.
        grid.Col = col.Index
        ' Each inner column carries its GridEXColumn in Tag, and the match is by reference. The
        ' value goes into the current row (grid.Row), so callers move to the wanted row first, for
        ' example with MoveToNewRecord or Find.
        dgv(dgv.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Tag Is col).Index, grid.Row).Value = value
    End Sub

    ''' <summary>Answers the next common dialog: a file dialog gets sFile typed in and Open clicked, a folder dialog OK.</summary>
    Protected Shared Sub OnFileDialog(Optional ByVal sFile As String = Nothing)
        ' bDone is captured by the lambda, so only the first DialogForm after this call is
        ' answered and later ones are left alone.
        Dim bDone As Boolean
        OnForm(Of Form)(Sub(d)
                            ' The dialog is recognised by the name of its type, as a string.
                            If bDone OrElse d.GetType.Name <> "DialogForm" Then Exit Sub
                            bDone = True
                            ' With no file given, setting DialogResult closes the dialog as if OK
                            ' were pressed. A folder browser then keeps whatever SelectedPath was
                            ' set beforehand.
                            If sFile Is Nothing Then d.DialogResult = DialogResult.OK : Exit Sub
                            ' The file-name box is taken to be the first ComboBox with the
                            ' DropDown style, and First throws if the dialog has none.
                            d.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = sFile
                            CType(d.AcceptButton, Button).PerformClick()
                        End Sub)
    End Sub

    ''' <summary>Chooses the item of that text in a combo, as the user does.</summary>
    Protected Shared Sub Pick(ByVal cbo As Janus.Windows.EditControls.UIComboBox, ByVal sText As String)
        ' Items are matched on their exact text, and First throws when none matches. Setting
        ' SelectedIndex raises the combo's own selection events, as a user's pick does.
        cbo.SelectedIndex = Enumerable.Range(0, cbo.Items.Count).First(Function(i) cbo.Items(i).Text = sText)
    End Sub

    ''' <summary>OnForm for the next form of type T only; if the steps fail, the form closes (the test fails, not hangs).</summary>
    Protected Shared Sub OnNextForm(Of T As Form)(ByVal act As Action(Of T))
        ' The flag limits the steps to the first form of type T that appears after this call.
        Dim bDone As Boolean
        OnForm(Of T)(Sub(f)
                         If bDone Then Exit Sub
                         bDone = True
                         Try
                             act(f)
                         Catch ex As Exception
                             Messages.Add("Steps on " & f.Name & " failed: " & ex.ToString)
                             Console.Error.WriteLine(Messages.Last)
                             f.Close()
                         End Try
                     End Sub)
    End Sub

    ''' <summary>
    ''' Runs a scalar query against the main database and converts the result to Long, which suits
    ''' the COUNT(*) queries the tests pass to it.
    ''' </summary>
    Protected Shared Function MainCount(ByVal sSQL As String) As Long
        Return CLng(Scalar(MainDB, sSQL))
    End Function

End Class

''' <summary>The company list from Open Company: add, edit, open, copy, back up and restore.</summary>
<Collection("UI")>
Public Class GNCompanyTests
    Inherits GNTestBase

    <Fact>
    Public Sub ACompanyAddedWithoutTheDefaultListsHasNoAccountsNorPhasesAndAsksForPasswords()
        ' StartWithCompany sets up the open company, Cmp, that the whole test works from.
        StartWithCompany()
        Dim f = CompanyList(Cmp)
        ' The steps for the company form are set up before btnAdd is clicked at the end, because
        ' that click is what shows the form.
        OnNextForm(Of frmGNCompany)(Sub(d)
                                        d.txtCompanyNo.Text = "02"
                                        d.txtCompanyYear.Text = CompanyYear
                                        d.txtCompanyName.Text = "Second Builders"
                                        d.chkPasswords.Checked = True
                                        d.btnOK.PerformClick()
                                    End Sub)
        ' These answers go to the message boxes raised during the add and are used in the order
        ' given.
        Answer(MsgBoxResult.No, MsgBoxResult.Ok, MsgBoxResult.No)
        f.btnAdd.PerformClick()
        ' The new company's database is named "C", then the number and the year, then ".mdb". For
        ' example "02" with the year "2024" gives C022024.mdb.
        Dim sDB As String = Path.Combine(DataFolder, "C02" & CompanyYear & ".mdb")
        Assert.True(File.Exists(Path.Combine(DataFolder, "CP02" & CompanyYear & ".mdb")))
        ' The new database has no accounts (SHACT) and no phases (JCSPH).
        Assert.Equal(0L, CLng(Scalar(sDB, "SELECT COUNT(*) FROM SHACT")))
        Assert.Equal(0L, CLng(Scalar(sDB, "SELECT COUNT(*) FROM JCSPH")))
        ' The open company still has its 24 accounts, so the add did not touch it.
        Assert.Equal(24L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM SHACT")))
        Assert.Contains(Messages, Function(s) s.StartsWith("Don't forget to set your G/L"))
        ' The new company's key is built the same way as Cmp: "02" joined with the year, then
        ' converted to an integer.
        Assert.Equal(1L, MainCount("SELECT COUNT(*) FROM SHCMP WHERE CmpResB<>0 AND CmpName='Second Builders' AND CmpNo=" & CInt("02" & CompanyYear)))
        ' The new company gets an ADMN3 row in SHADM, keyed by its number.
        Assert.Equal(1L, MainCount("SELECT COUNT(*) FROM SHADM WHERE UsrAccCode='ADMN3' AND UsrCmpNo=" & CInt("02" & CompanyYear)))
    End Sub

    <Fact>
    Public Sub AnAddOrACopyOntoACompanyNumberInUseIsRefusedWithTheFormsMessage()
        StartWithCompany()
        Dim f = CompanyList(Cmp)
        Dim sAddError As String = Nothing, sCopyError As String = Nothing
        OnNextForm(Of frmGNCompany)(Sub(d)
                                        d.txtCompanyNo.Text = CompanyNo
                                        d.txtCompanyYear.Text = CompanyYear
                                        d.txtCompanyName.Text = "Twice"
                                        d.btnOK.PerformClick()
                                        ' The error is read while the form is still open after the
                                        ' refused OK. Cancel is then needed to close the form.
                                        sAddError = d.ErrorProvider1.GetError(d.txtCompanyNo)
                                        d.btnCancel.PerformClick()
                                    End Sub)
        f.btnAdd.PerformClick()
        OnNextForm(Of frmGNCopyCompany)(Sub(d)
                                            d.txtCompanyNo_New.Text = CompanyNo
                                            d.txtCompanyName_New.Text = "Twice"
                                            d.OK_Button.PerformClick()
                                            ' As with the add, the refused copy leaves its form
                                            ' open, so the error text is read before Cancel closes
                                            ' it.
                                            sCopyError = d.ErrorProvider1.GetError(d.txtCompanyNo_New)
                                            d.Cancel_Button.PerformClick()
                                        End Sub)
        f.btnCopy.PerformClick()
        Assert.Equal("Database already exists.", sAddError)
        Assert.Equal("Database to copy to already exists.", sCopyError)
        ' Only one company row remains in SHCMP, so neither the refused add nor the refused copy
        ' wrote one.
        Assert.Equal(1L, MainCount("SELECT COUNT(*) FROM SHCMP"))
    End Sub

    <Fact>
    Public Sub ACompanyEditedFromTheListOpensWithItsNewSettingsButAnEarlyPeriod13CutoffIsRefused()
        Dim m = StartWithCompany()
        Dim f = CompanyList(Cmp)
        Dim sError As String = Nothing
        OnNextForm(Of frmGNCompany)(Sub(d)
                                        d.txtAddr1.Text = "12 Main St"
                                        d.chkPrtAuditTrails.Checked = True
                                        ' A cutoff of 11/30 in the company's year comes before the
                                        ' fiscal year end and is refused. A cutoff of 01/31 in the
                                        ' next year, for example 01/31/2025 for the year 2024, is
                                        ' then accepted by the second OK.
                                        d.txtPeriod13Cutoff.Text = "11/30/" & CompanyYear
                                        d.btnOK.PerformClick()
                                        sError = d.ErrorProvider1.GetError(d.txtPeriod13Cutoff)
                                        d.txtPeriod13Cutoff.Text = "01/31/" & (CInt(CompanyYear) + 1)
                                        d.btnOK.PerformClick()
                                    End Sub)
        f.btnEdit.PerformClick()
        Assert.StartsWith("Period13Cutoff must be greater than or equal to FYEnd", sError)
        ' SHCMP holds only the one company here, so the query needs no WHERE clause.
        Assert.Equal("12 Main St", Scalar(MainDB, "SELECT CmpAdd1 FROM SHCMP"))
        ' Opening the company reloads its settings into the main form's fields, which the next
        ' asserts read. The audit-trail box shows up as g_CmpAPJnl.
        f.btnOpen.PerformClick()
        Assert.Equal("12 Main St", m.g_CmpAddr1)
        Assert.True(m.g_CmpAPJnl)
        Assert.Equal(New Date(CInt(CompanyYear) + 1, 1, 31), m.g_CmpPeriod13Cutoff)
    End Sub

    <Fact>
    Public Sub ACompanyCopiedToAnotherNumberOpensWithItsAccountsAndAdministrator()
        Dim m = StartWithCompany()
        Dim f = CompanyList(Cmp)
        OnNextForm(Of frmGNCopyCompany)(Sub(d)
                                            d.txtCompanyNo_New.Text = "03"
                                            d.txtCompanyName_New.Text = "Copy Builders"
                                            d.OK_Button.PerformClick()
                                        End Sub)
        f.btnCopy.PerformClick()
        Dim iNew As Integer = CInt("03" & CompanyYear)
        Assert.Contains("Company copied successfully and balances were not cleared.", Messages)
        Assert.Equal(1L, MainCount("SELECT COUNT(*) FROM SHADM WHERE UsrAccCode='ADMN3' AND UsrCmpNo=" & iNew))
        ' The copy has as many accounts as the source company.
        Assert.Equal(Scalar(CompanyDB, "SELECT COUNT(*) FROM SHACT"), Scalar(Path.Combine(DataFolder, "C03" & CompanyYear & ".mdb"), "SELECT COUNT(*) FROM SHACT"))
        ' The new company's row is selected by its number before it is opened, just as CompanyList
        ' does.
        f.grdCompanies.CurrentCell = f.grdCompanies.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells(0).Value) = iNew).Cells(0)
        f.btnOpen.PerformClick()
        Assert.Equal("Copy Builders", m.g_CmpName)
        Assert.Equal("000-205-00000", m.g_CmpAP)
    End Sub

    <Fact>
    Public Sub ACompanyCopiedWithClearBalancesStartsAtZeroWhileTheOldOneKeepsItsBalances()
        Dim m = StartWithCompany()
        Dim sSeed As String = Path.Combine(DataFolder, "balances.sql")
        ' Every statement ends with a semicolon except the last. The script gives each balance
        ' column a non-zero value and leaves the budget and prior-year columns beside them.
        File.WriteAllText(sSeed, "Update SHACT Set ActBeg=5,ActBaln3=7,ActBaln13=1,ActBugt3=9,ActPrior3=11;" &
            "Insert Into APCHK (ChkActNo,ChkDesc,ChkBalance) Values (9,'Payroll',250);" &
            "Insert Into APVEN (VenNo,VenName,VenPurYTD,VenWithYTD,VenGLLabMTD) Values (1,'Lumber Co',500,20,40);" &
            "Insert Into ArBillCod (BillCodNo,BillCodMtdAmt,BillCodYtdAmt) Values (1,30,300);" &
            "Insert Into ArCus (CusNo,CusName,CusChrges,CusPayment,Cus30Days) Values (1,'Smith',800,200,600);" &
            "Insert Into JCDES (DesPrNo,DesJbNo,DesCAmt,DesBill,DesCost,DesJtdH) Values (9,1,90000,800,700,700);" &
            "Insert Into JCJPH (JPhPrNo,JPhJbNo,JPhPhNo,JPhEstD,JPhJtdD,JPhCurD) Values (9,1,100,1000,700,700)")
        ' ExecuteSQLFile returns True when every statement ran.
        Assert.True(ExecuteSQLFile(sSeed, m.g_CompanyConnection))
        Dim f = CompanyList(Cmp)
        OnNextForm(Of frmGNCopyCompany)(Sub(d)
                                            d.txtCompanyNo_New.Text = "03"
                                            d.txtCompanyName_New.Text = "Copy Builders"
                                            d.chkClearBalances.Checked = True
                                            d.OK_Button.PerformClick()
                                        End Sub)
        f.btnCopy.PerformClick()
        ' Messages must hold exactly this one message, so any other message box during the copy
        ' fails the test.
        Assert.Equal({"Company copied successfully and balances were cleared."}, Messages)
        Dim sNew As String = Path.Combine(DataFolder, "C03" & CompanyYear & ".mdb")
        ' Each entry is "columns FROM table". The Replace below closes the SUM before FROM, so the
        ' first entry becomes SELECT SUM(ActBeg+ActBaln3+ActBaln13) FROM SHACT.
        For Each sSum In {"ActBeg+ActBaln3+ActBaln13 FROM SHACT", "ChkBalance FROM APCHK", "VenPurYTD+VenWithYTD+VenGLLabMTD FROM APVEN",
                          "BillCodMtdAmt+BillCodYtdAmt FROM ArBillCod", "CusChrges+CusPayment+Cus30Days FROM ArCus",
                          "DesBill+DesCost+DesJtdH FROM JCDES", "JPhJtdD+JPhCurD FROM JCJPH"}
            ' The source company keeps a non-zero total. For example APCHK sums to 250 and ArCus
            ' to 800+200+600 = 1600, while the copy must sum to zero.
            Assert.NotEqual(0D, CDec(Scalar(CompanyDB, "SELECT SUM(" & sSum.Replace(" FROM", ") FROM"))))
            Assert.Equal(0D, CDec(Scalar(sNew, "SELECT SUM(" & sSum.Replace(" FROM", ") FROM"))))
        Next
        ' Setup and history stay: budgets, prior year, names, contract and estimates.
        For Each sKept In {"SUM(ActBugt3+ActPrior3) FROM SHACT", "VenName FROM APVEN", "DesCAmt FROM JCDES WHERE DesPrNo=9", "JPhEstD FROM JCJPH WHERE JPhPrNo=9"}
            ' These columns must match between the two databases. Only the first entry is a sum;
            ' the others read a single value.
            Assert.Equal(Scalar(CompanyDB, "SELECT " & sKept), Scalar(sNew, "SELECT " & sKept))
        Next
    End Sub

    <Fact>
    Public Sub AScriptRunsEachStatementAfterItsCommentLineAndAnUnreadableScriptFails()
        Dim m = StartWithCompany()
        Dim sScript As String = Path.Combine(DataFolder, "vendors.sql")
        File.WriteAllText(sScript, "-- first vendor" & vbCrLf & "Insert Into APVEN (VenNo,VenName) Values (1,'Lumber Co');" & vbCrLf &
            "-- second vendor" & vbCrLf & "Insert Into APVEN (VenNo,VenName) Values (2,'Steel Co');" & vbCrLf)
        ' Lines that begin with "--" sit between the statements, and both inserts must still run,
        ' giving two vendors.
        Assert.True(ExecuteSQLFile(sScript, m.g_CompanyConnection))
        Assert.Equal(2, CInt(Scalar(CompanyDB, "SELECT COUNT(*) FROM APVEN WHERE VenNo IN (1,2)")))
        ' FileShare.None keeps the script locked while the block runs, so ExecuteSQLFile cannot
        ' read it and returns False. Using releases the lock afterwards.
        Using fsLock As New FileStream(sScript, FileMode.Open, FileAccess.ReadWrite, FileShare.None)
            Assert.False(ExecuteSQLFile(sScript, m.g_CompanyConnection))
        End Using
        ' Exactly one message starts with this text.
        Assert.Single(Messages, Function(s) s.StartsWith("Error: Operation cannot be completed. "))
    End Sub

    ''' <summary>Backs up every company, from the company list f, to companies.zip in a new backups folder; returns the zip's path.</summary>
    Private Shared Function BackUpEveryCompany(ByVal f As frmGNCompanies) As String
        Dim sZipDir As String = Path.Combine(DataFolder, "backups")
        Directory.CreateDirectory(sZipDir)
        ' The form keeps the data folder it was made with: each showing here is a new one.
        Forms.frmGNBackupRestore = Nothing
        OnNextForm(Of frmGNBackupRestore)(Sub(b)
                                              ' The name is typed without an extension; the
                                              ' returned path adds ".zip" in the folder set on the
                                              ' next line.
                                              b.txtBackupFile.Text = "companies"
                                              ' The folder browser is preset here, and
                                              ' OnFileDialog with no file answers it with OK, so
                                              ' this folder is the one used.
                                              b.FolderBrowserDialog1.SelectedPath = sZipDir
                                              b.btnSelectAll.PerformClick()
                                              b.btnOption.PerformClick()
                                          End Sub)
        ' The dialog answers are set up before the click on btnBackup, which shows the backup and
        ' restore form and everything after it.
        OnFileDialog()
        Answer(MsgBoxResult.Yes)
        f.btnBackup.PerformClick()
        Return Path.Combine(sZipDir, "companies.zip")
    End Function

    <Fact>
    Public Sub ACompanyBackedUpToAZipIsRestoredFromIt()
        StartWithCompany()
        Dim f = CompanyList(Cmp)
        Dim sZip As String = BackUpEveryCompany(f)
        Assert.Contains("Backup completed successfully.", Messages)
        Assert.True(File.Exists(sZip))

        ' The account count is kept before the company file is deleted, so the restore has to
        ' bring the file back from the zip to pass.
        Dim iAccounts = Scalar(CompanyDB, "SELECT COUNT(*) FROM SHACT")
        File.Delete(CompanyDB)
        Forms.frmGNBackupRestore = Nothing
        OnNextForm(Of frmGNBackupRestore)(Sub(b)
                                              b.UiTab1.SelectedTab = b.tabRestore
                                              ' Locate opens the file dialog, which OnFileDialog
                                              ' answers below with the zip path.
                                              b.btnLocate.PerformClick()
                                              b.btnSelectAll.PerformClick()
                                              b.btnOption.PerformClick()
                                          End Sub)
        OnFileDialog(sZip)
        ' The same list button opens the form, which here runs the restore on its Restore tab.
        f.btnBackup.PerformClick()
        Assert.Contains("Restore completed successfully.", Messages)
        Assert.Equal(iAccounts, Scalar(CompanyDB, "SELECT COUNT(*) FROM SHACT"))
    End Sub


    <Fact>
    Public Sub EditingAnotherCompanyLeavesTheOpenCompanyOpenInEveryPart()
        Dim m = StartWithCompany()
        AddCompanyThroughList("02", "Second Builders")
        Dim iOther As Integer = CInt("02" & CompanyYear)
        OnNextForm(Of frmGNCompany)(Sub(d)
                                        d.txtAddr1.Text = "9 Side St"
                                        d.chkPasswords.Checked = True
                                        d.btnOK.PerformClick()
                                    End Sub)
        ' The other company is selected and edited. The asserts after it check that the open
        ' company, its connection and its user did not switch to it.
        CompanyList(iOther).btnEdit.PerformClick()
        Assert.Equal("9 Side St", Scalar(MainDB, "SELECT CmpAdd1 FROM SHCMP WHERE CmpNo=" & iOther))
        Assert.Equal(Cmp, CInt(m.g_CurrentCompanyNumber))
        Assert.Equal("Test Builders Inc", m.g_CmpName)
        Assert.EndsWith("\" & Path.GetFileName(CompanyDB), m.g_CompanyConnection)
        ' The log-in command stays off for the open company, even though the edited company now
        ' asks for passwords.
        Assert.False(m.cmdLogInAsDifferentUser.Enabled)
        Assert.Equal("ADMN3", m.g_UserIDLoggedIn)
    End Sub

    <Fact>
    Public Sub ARestoreOfOneCheckedCompanyLeavesTheOtherCompanyInMainAsItIs()
        StartWithCompany()
        AddCompanyThroughList("02", "Second Builders")
        Dim iOther As Integer = CInt("02" & CompanyYear)
        Dim f = CompanyList(Cmp)
        Dim sZip As String = BackUpEveryCompany(f)
        ' The second company gets an address after the backup; only the first is restored.
        OnNextForm(Of frmGNCompany)(Sub(d)
                                        d.txtAddr1.Text = "9 Side St"
                                        d.btnOK.PerformClick()
                                    End Sub)
        CompanyList(iOther).btnEdit.PerformClick()
        Forms.frmGNBackupRestore = Nothing
        OnNextForm(Of frmGNBackupRestore)(Sub(b)
                                              b.UiTab1.SelectedTab = b.tabRestore
                                              b.btnLocate.PerformClick()
                                              ' Only the row whose CmpNo equals Cmp stays checked,
                                              ' and every other row is unchecked.
                                              For i = 0 To b.grdRestore.RowCount - 1
                                                  b.grdRestore.GetRow(i).IsChecked = (CInt(b.grdRestore.GetRow(i).Cells("CmpNo").Value) = Cmp)
                                              Next
                                              b.btnOption.PerformClick()
                                          End Sub)
        OnFileDialog(sZip)
        Answer(MsgBoxResult.Yes)
        f.btnBackup.PerformClick()
        Assert.Contains("Restore completed successfully.", Messages)
        ' The second company keeps the address it got after the backup, so restoring the first did
        ' not write the zip's SHCMP rows over it.
        Assert.Equal("9 Side St", Scalar(MainDB, "SELECT CmpAdd1 FROM SHCMP WHERE CmpNo=" & iOther))
    End Sub

    <Fact>
    Public Sub ACompanyWhoseNumberIsInItsYearIsCopiedWithThatYear()
        StartWithCompany()
        AddCompanyThroughList("02", "Second Builders")
        OnNextForm(Of frmGNCopyCompany)(Sub(d)
                                            d.txtCompanyNo_New.Text = "03"
                                            d.txtCompanyName_New.Text = "Copy Builders"
                                            d.OK_Button.PerformClick()
                                            ' If the OK was refused, the form is still open, and
                                            ' Cancel closes it so the click at the end returns.
                                            ' The asserts then fail.
                                            If Not d.IsDisposed Then d.Cancel_Button.PerformClick()
                                        End Sub)
        ' The copy is started from the second company's row, so the copy takes that company's
        ' year.
        CompanyList(CInt("02" & CompanyYear)).btnCopy.PerformClick()
        Assert.Contains("Company copied successfully and balances were not cleared.", Messages)
        Assert.True(File.Exists(Path.Combine(DataFolder, "C03" & CompanyYear & ".mdb")))
    End Sub

End Class

''' <summary>Define Security, log-in as a different user and System Administration, from the ribbon menu.</summary>
<Collection("UI")>
Public Class GNSecurityTests
    Inherits GNTestBase

    <Fact>
    Public Sub AUserGivenPayablesEntryRightsLogsInAndTheRibbonFollowsThoseRights()
        Dim m = StartWithCompany()
        ' The Payables tab is selected before the rights change, so the ribbon that the later
        ' asserts read is that tab's.
        m.ribbonControl.SelectedTab = m.ribPayables
        OnNextForm(Of frmGNSetupUsers)(Sub(u)
                                           u.grdEX1.MoveToNewRecord()
                                           ' The column keys are the grid's own keys, some given
                                           ' as captions such as "User ID" and others as field
                                           ' names such as UsrAdmin.
                                           TypeCell(u.grdEX1, "User ID", "CLERK")
                                           TypeCell(u.grdEX1, "Name", "Pat Clerk")
                                           TypeCell(u.grdEX1, "Password", "pw1")
                                           TypeCell(u.grdEX1, "Enable", True)
                                           TypeCell(u.grdEX1, "UsrAdmin", False)
                                           ' UpdateData commits the new row before Access is
                                           ' clicked, so the access form works on a saved user.
                                           u.grdEX1.UpdateData()
                                           u.btnAccess.PerformClick()
                                           u.btnOK.PerformClick()
                                       End Sub)
        OnNextForm(Of frmGNSetupUsersAccess)(Sub(a)
                                                 ' Find makes the AP row current, so the TypeCell
                                                 ' that follows ticks data entry for AP only.
                                                 Assert.True(a.grdEX1.Find(a.grdEX1.RootTable.Columns("AccModule"), ConditionOperator.Equal, "AP", -1, 1))
                                                 TypeCell(a.grdEX1, "AccDataEntry", True)
                                                 a.btnOK.PerformClick()
                                             End Sub)
        ClickCommand(m.cmdDefineSecurity)
        Assert.Equal("Pat Clerk", Scalar(CompanyDB, "SELECT UsrAccName FROM SHUSR WHERE UsrAccCode='CLERK'"))
        ' The new user gets 8 rows in SHACC.
        Assert.Equal(8L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM SHACC WHERE AccAccCode='CLERK'")))

        ' The company asks for passwords from now on (Edit Company), so a log-in is offered.
        Assert.False(m.cmdLogInAsDifferentUser.Enabled)
        OnNextForm(Of frmGNCompany)(Sub(d)
                                        d.chkPasswords.Checked = True
                                        d.btnOK.PerformClick()
                                    End Sub)
        CompanyList(Cmp).btnEdit.PerformClick()
        ' The company list stays open after the edit and is closed here.
        Forms.frmGNCompanies.Close()
        OnNextForm(Of frmGNLogIn)(Sub(l)
                                      l.txtUserID.Text = "CLERK"
                                      ' The wrong password is refused and the log-in form stays
                                      ' open, so the second OK with the right password logs in.
                                      l.txtPassword.Text = "wrong"
                                      l.btnOK.PerformClick()
                                      l.txtPassword.Text = "pw1"
                                      l.btnOK.PerformClick()
                                  End Sub)
        ClickCommand(m.cmdLogInAsDifferentUser)
        Assert.Contains("Invalid user ID or password.", Messages)
        Assert.Equal("CLERK", m.g_UserIDLoggedIn)
        ' With only AP data entry granted, AP invoice entry is enabled, while vendors, the AP
        ' reports tree and Define Security are disabled.
        Assert.True(m.cmdAPInvEntry.Enabled)
        Assert.False(m.cmdAPVendors.Enabled)
        Assert.False(m.tvwAPReports.Enabled)
        Assert.False(m.cmdDefineSecurity.Enabled)
    End Sub

    <Fact>
    Public Sub ANewUserWithAnIDInUseOrNoPasswordIsRefused()
        Dim m = StartWithCompany()
        OnNextForm(Of frmGNSetupUsers)(Sub(u)
                                           u.grdEX1.MoveToNewRecord()
                                           ' ADMN3 is already in use. The second row has an ID but
                                           ' no password. Both rows must be refused.
                                           TypeCell(u.grdEX1, "User ID", "ADMN3")
                                           TypeCell(u.grdEX1, "Password", "pw1")
                                           u.grdEX1.UpdateData()
                                           u.grdEX1.MoveToNewRecord()
                                           TypeCell(u.grdEX1, "User ID", "CLERK")
                                           u.grdEX1.UpdateData()
                                           u.btnOK.PerformClick()
                                       End Sub)
        ClickCommand(m.cmdDefineSecurity)
        ' The two messages must appear in this order and no others, one for each refused row.
        Assert.Equal({"User IDs must be unique", "Password cannot be blank."}, Messages.ToArray)
        ' Only the original user row remains in SHUSR.
        Assert.Equal(1L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM SHUSR")))
    End Sub

    <Fact>
    Public Sub SystemAdministrationSavesAnEditedAndADeletedRowOfATable()
        Dim m = StartWithCompany()
        ClickCommand(m.cmdSystemAdmin)
        Dim f = Forms.frmGNSystemAdmin
        Pick(f.cboTable, "GLSOR")
        Pick(f.cboFields, "SorCode")
        ' Filtering SorCode on "CS" must leave one record, which becomes the row that the edit
        ' below changes.
        f.txtFilterText.Text = "CS"
        f.btnFilter.PerformClick()
        Assert.Equal(1, f.grdEX1.RecordCount)
        TypeCell(f.grdEX1, "SorDesc", "Closings")
        f.btnNoFilter.PerformClick()
        ' Find makes the YJ row current, and the Yes answer goes to the delete's confirmation.
        Assert.True(f.grdEX1.Find(f.grdEX1.RootTable.Columns("SorCode"), ConditionOperator.Equal, "YJ", -1, 1))
        Answer(MsgBoxResult.Yes)
        f.btnDelete.PerformClick()
        ' The edited and deleted rows are checked only after Close, so the form's changes must be
        ' saved by the time it closes.
        f.btnClose.PerformClick()
        Assert.Equal("Closings", Scalar(CompanyDB, "SELECT SorDesc FROM GLSOR WHERE SorCode='CS'"))
        ' Four rows remain in GLSOR after the delete.
        Assert.Equal(4L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM GLSOR")))
    End Sub

    <Fact>
    Public Sub SystemAdministrationShowsAndSavesTheCustomersAndTheStateTaxes()
        Dim m = StartWithCompany()
        ' Both tables get two rows, and each grid must then show exactly those two records.
        Query(CompanyDB, "INSERT INTO ArCus (CusNo, CusName) VALUES (120, 'Hill Homes'), (130, 'Oak Homes')")
        Query(CompanyDB, "INSERT INTO ArStateTax (StateNo, StateName) VALUES (12, 'Florida'), (13, 'Georgia')")
        ClickCommand(m.cmdSystemAdmin)
        Dim f = Forms.frmGNSystemAdmin
        Pick(f.cboTable, "ARCUS")
        Assert.Equal(2, f.grdEX1.RecordCount)
        Assert.True(f.grdEX1.Find(f.grdEX1.RootTable.Columns("CusNo"), ConditionOperator.Equal, 130, -1, 1))
        TypeCell(f.grdEX1, "CusName", "Oak Hill Homes")
        ' Switching tables with an edit pending must still keep the edit, as the assert after
        ' Close shows.
        Pick(f.cboTable, "ARSTATETAX")
        Assert.Equal(2, f.grdEX1.RecordCount)
        Assert.True(f.grdEX1.Find(f.grdEX1.RootTable.Columns("StateNo"), ConditionOperator.Equal, 13, -1, 1))
        TypeCell(f.grdEX1, "StateName", "Georgia State")
        f.btnClose.PerformClick()
        Assert.Equal("Oak Hill Homes", Scalar(CompanyDB, "SELECT CusName FROM ArCus WHERE CusNo=130"))
        ' The other customer's name is unchanged, so only the row that Find made current was
        ' written.
        Assert.Equal("Hill Homes", Scalar(CompanyDB, "SELECT CusName FROM ArCus WHERE CusNo=120"))
        Assert.Equal("Georgia State", Scalar(CompanyDB, "SELECT StateName FROM ArStateTax WHERE StateNo=13"))
    End Sub


    <Fact>
    Public Sub CancelOnTheLogInToACompanyWithPasswordsLeavesNoUserNorRightsThere()
        Dim m = StartWithCompany()
        AddCompanyThroughList("02", "Second Builders", True)
        ' The log-in form is cancelled, so the company that asks for passwords is not opened.
        OnNextForm(Of frmGNLogIn)(Sub(l) l.btnCancel.PerformClick())
        CompanyList(CInt("02" & CompanyYear)).btnOpen.PerformClick()
        ' After the cancel, there is no user, no admin right and no Define Security. The navigator
        ' and the ribbon are hidden and disabled.
        Assert.Equal("", m.g_UserIDLoggedIn)
        Assert.False(m.g_UserIsAdmin)
        Assert.False(m.cmdDefineSecurity.Enabled)
        Assert.False(m.uipNavigator.Visible)
        Assert.False(m.ribbonControl.Enabled)
        ' The company list stays for another try; a company without passwords opens as before.
        Forms.frmGNCompanies.grdCompanies.CurrentCell = Forms.frmGNCompanies.grdCompanies.Rows(0).Cells(0)
        Forms.frmGNCompanies.btnOpen.PerformClick()
        Assert.Equal("ADMN3", m.g_UserIDLoggedIn)
        Assert.True(m.uipNavigator.Visible)
        Assert.True(m.ribbonControl.Enabled)
    End Sub

    <Fact>
    Public Sub NewUsersTickedAdminOnTheNewRowAreSavedWithTheirAdminRows()
        Dim m = StartWithCompany()
        OnNextForm(Of frmGNSetupUsers)(Sub(u)
                                           ' The inner grid is needed to move the current cell by
                                           ' hand for the second user.
                                           Dim dgv As DataGridView = u.grdEX1.Controls.OfType(Of DataGridView).First
                                           For Each sUser In {"BOSS", "CHIEF"}
                                               u.grdEX1.MoveToNewRecord()
                                               TypeCell(u.grdEX1, "User ID", sUser)
                                               TypeCell(u.grdEX1, "Name", sUser & " Smith")
                                               TypeCell(u.grdEX1, "Password", "pw1")
                                               TypeCell(u.grdEX1, "Enable", True)
                                               TypeCell(u.grdEX1, "UsrAdmin", True)
                                               ' The first row is kept with the grid's update, the second by a click on the first row.
                                               If sUser = "BOSS" Then
                                                   u.grdEX1.UpdateData()
                                               Else
                                                   ' The column index is kept and only the row changes
                                                   ' to row 0, which moves the focus off the new row.
                                                   dgv.CurrentCell = dgv(dgv.CurrentCell.ColumnIndex, 0)
                                               End If
                                           Next
                                           u.btnOK.PerformClick()
                                       End Sub)
        ClickCommand(m.cmdDefineSecurity)
        Assert.Empty(Messages)
        ' group_concat joins the admin users other than ADMN3 in code order with "|", so both
        ' users must be present, ticked admin and enabled, with these names and passwords.
        Assert.Equal("BOSS BOSS Smith pw1|CHIEF CHIEF Smith pw1", Scalar(MainDB, "SELECT group_concat(UsrAccCode || ' ' || UsrAccName || ' ' || UsrPassword, '|') FROM (SELECT * FROM SHADM WHERE UsrAdmin<>0 AND UsrEnable<>0 AND UsrCmpNo=" & Cmp & " AND UsrAccCode<>'ADMN3' ORDER BY UsrAccCode)"))
        ' Each of the two users has 8 SHACC rows with data entry set, giving 2 × 8 = 16.
        Assert.Equal(16L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM SHACC WHERE AccDataEntry<>0 AND AccAccCode IN ('BOSS', 'CHIEF')")))
    End Sub

    <Fact>
    Public Sub AUserDeletedWhileAnotherIsAddedKeepsTheirRightsWhenSecurityIsCancelled()
        Dim m = StartWithCompany()
        ' UsrEnable is -1, which is True in VB terms.
        Query(CompanyDB, "INSERT INTO SHUSR (UsrAccCode, UsrAccName, UsrEnable, UsrPassword, UsrAdmin) VALUES ('CLERK', 'Pat Clerk', -1, 'pw1', 0)")
        ' CLERK gets a copy of each of ADMN3's module rows, which the assert at the end counts as
        ' 8.
        Query(CompanyDB, "INSERT INTO SHACC (AccModule, AccAccCode) SELECT AccModule, 'CLERK' FROM SHACC WHERE AccAccCode='ADMN3'")
        OnNextForm(Of frmGNSetupUsers)(Sub(u)
                                           u.grdEX1.GetRow(0).IsChecked = True
                                           u.btnDelete.PerformClick()
                                           u.grdEX1.MoveToNewRecord()
                                           TypeCell(u.grdEX1, "User ID", "TEMP")
                                           TypeCell(u.grdEX1, "Password", "pw2")
                                           TypeCell(u.grdEX1, "UsrAdmin", False)
                                           u.grdEX1.UpdateData()
                                           ' The delete and the add are both thrown away by
                                           ' Cancel. The Yes answer, set before the command, goes
                                           ' to the question that the cancel raises.
                                           u.btnCancel.PerformClick()
                                       End Sub)
        Answer(MsgBoxResult.Yes)
        ClickCommand(m.cmdDefineSecurity)
        Assert.Equal("Pat Clerk", Scalar(CompanyDB, "SELECT UsrAccName FROM SHUSR WHERE UsrAccCode='CLERK'"))
        Assert.Equal(8L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM SHACC WHERE AccAccCode='CLERK'")))
    End Sub

End Class

''' <summary>The State and County tables, from the A/R and the Job Cost maintenance trees.</summary>
<Collection("UI")>
Public Class GNTaxTableTests
    Inherits GNTestBase

    <Fact>
    Public Sub AStateIsAddedEditedAndDeletedButABlankOrTakenNumberIsRefused()
        Dim m = StartWithCompany()
        DoubleClickNode(m.tvwARMaint, "State Table")
        Dim f = Forms.frmGNState
        Dim sBlank As String = Nothing, sTaken As String = Nothing
        OnNextForm(Of frmGNStateDetail)(Sub(d)
                                            d.txtDesc.Text = "Florida"
                                            ' The first OK has no state number and is refused, and
                                            ' the form stays open. The second OK, with 12, saves
                                            ' the state.
                                            d.btnOK.PerformClick()
                                            sBlank = d.ErrorProvider1.GetError(d.txtStNo)
                                            d.txtStNo.Text = "12"
                                            d.btnOK.PerformClick()
                                        End Sub)
        f.btnAdd.PerformClick()
        Assert.Equal("State number is required.", sBlank)
        Assert.Equal("Florida", Scalar(CompanyDB, "SELECT StateName FROM ArStateTax WHERE StateNo=12"))
        OnNextForm(Of frmGNStateDetail)(Sub(d)
                                            d.txtStNo.Text = "12"
                                            d.txtDesc.Text = "Again"
                                            d.btnOK.PerformClick()
                                            sTaken = d.ErrorProvider1.GetError(d.txtStNo)
                                            d.btnCancel.PerformClick()
                                        End Sub)
        f.btnAdd.PerformClick()
        Assert.Equal("State number already exists.", sTaken)
        OnNextForm(Of frmGNStateDetail)(Sub(d)
                                            d.txtDesc.Text = "Florida State"
                                            d.btnOK.PerformClick()
                                        End Sub)
        f.btnEdit.PerformClick()
        Assert.Equal("Florida State", Scalar(CompanyDB, "SELECT StateName FROM ArStateTax WHERE StateNo=12"))
        ' Row 0 is the only state, state 12, and the Yes answer goes to the delete's confirmation.
        f.grdEX1.GetRow(0).IsChecked = True
        Answer(MsgBoxResult.Yes)
        f.btnDelete.PerformClick()
        Assert.Equal(0L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM ArStateTax")))
    End Sub

    <Fact>
    Public Sub ACountyTaxIsAddedEditedAndDeletedButATakenStateAndCountyIsRefused()
        Dim m = StartWithCompany()
        ' The state is added first, from the Job Cost tree, so the county's state combo can hold
        ' 12.
        DoubleClickNode(m.tvwJCMaint, "State Table")
        OnNextForm(Of frmGNStateDetail)(Sub(d)
                                            d.txtStNo.Text = "12"
                                            d.txtDesc.Text = "Florida"
                                            d.btnOK.PerformClick()
                                        End Sub)
        Forms.frmGNState.btnAdd.PerformClick()
        DoubleClickNode(m.tvwJCMaint, "County Table")
        Dim f = Forms.frmGNCountyTax
        Dim sTaken As String = Nothing
        ' Both passes use state 12 and county 5. The first is saved. The second is refused, and
        ' its error is read before Cancel closes the form.
        For Each sName In {"Dade", "Dade again"}
            OnNextForm(Of frmGNCountyTaxDetail)(Sub(d)
                                                    ' The combo's value is given as a Short, 12S.
                                                    d.cboStateNo.Value = 12S
                                                    d.txtCntyNo.Text = "5"
                                                    d.txtCntyName.Text = sName
                                                    d.txtTaxDesc.Text = "Sales tax"
                                                    ' The rate is typed as -7.5 and must be stored as
                                                    ' 7.5.
                                                    d.txtTaxRate.Text = "-7.5"
                                                    d.btnOK.PerformClick()
                                                    sTaken = d.ErrorProvider1.GetError(d.cboStateNo)
                                                    If sTaken <> "" Then d.btnCancel.PerformClick()
                                                End Sub)
            f.btnAdd.PerformClick()
        Next
        Assert.Equal("This State/County conbination already exists.", sTaken)
        Assert.Equal(7.5, CDbl(Scalar(CompanyDB, "SELECT Tax1rate FROM ArCountytax WHERE StateNo=12 AND CntyNo=5 AND CntyName='Dade'")))
        OnNextForm(Of frmGNCountyTaxDetail)(Sub(d)
                                                d.txtTaxRate.Text = "6"
                                                d.btnOK.PerformClick()
                                            End Sub)
        f.btnEdit.PerformClick()
        Assert.Equal(6.0, CDbl(Scalar(CompanyDB, "SELECT Tax1rate FROM ArCountytax WHERE StateNo=12 AND CntyNo=5")))
        ' Row 0 is the only county row, the one edited to 6.
        f.grdEX1.GetRow(0).IsChecked = True
        Answer(MsgBoxResult.Yes)
        f.btnDelete.PerformClick()
        Assert.Equal(0L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM ArCountytax")))
    End Sub

End Class

''' <summary>Connect to Database and Data Diagnostics, from the ribbon menu.</summary>
<Collection("UI")>
Public Class GNToolsTests
    Inherits GNTestBase

    <Fact>
    Public Sub ConnectToDatabaseToAFolderWithoutAValidLicenseIsRefusedAsTheStartRefuses()
        Dim m = StartWithCompany()
        ' A new folder with a random GUID name is used, so each run starts from an empty folder.
        Dim sOther As String = Path.Combine(Path.GetTempPath(), "jbtests", Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(sOther)
        MakeDatabase("Main", Path.Combine(sOther, "main.mdb"))
        MakeDatabase("xlic10", Path.Combine(sOther, "xlic10.mdb"))
        ' The licence read at the start (behind the check) stays in memory until another is read.
        m.g_LicNumberRuns = 10
        m.g_LicExpirationDate = Today.AddYears(1)
        Forms.frmGNCompanies.Close()
        ' The file dialog is answered with the other folder's main.mdb.
        OnFileDialog(Path.Combine(sOther, "main.mdb"))
        Answer(MsgBoxResult.Ok, MsgBoxResult.No)
        ClickCommand(m.cmdConnectToDB)
        ' The DBPath setting is switched to the new folder even though the licence check then
        ' refuses it.
        Assert.Equal(sOther, modGNXMLConfigLoad.AppConfig.Settings("DBPath").Value)
        Assert.Contains(Messages, Function(s) s.StartsWith("No valid JobBooks101 license"))
        ' The main form is disposed and the company list is not shown, as when the start itself
        ' refuses.
        Assert.True(m.IsDisposed)
        Assert.False(Forms.frmGNCompanies.Visible)
    End Sub

    <Fact>
    Public Sub DataDiagnosticsMovesNegativeGLAndBankAmountsToTheOtherSide()
        Dim m = StartWithCompany()
        Query(CompanyDB, "INSERT INTO SHDAT (DatAcct, DatDbit, DatCrdt, RecCounter) VALUES ('100', -50, 0, 1), ('200', 0, -30, 2), ('300', 10, 0, 3)")
        Query(CompanyDB, "INSERT INTO BRDeposits (BRAcct, BRDbit, BRCrdt, BRRecCounter) VALUES ('100', -25, 0, 1), ('200', 0, -5, 2)")
        ClickCommand(m.cmdDataDiagnostics)
        ' A negative debit moves to the credit side and a negative credit to the debit side. -50
        ' debit becomes "0 50", -30 credit becomes "30 0", and the positive 10 is left as "10 0".
        Assert.Equal("0 50,30 0,10 0", String.Join(",", Query(CompanyDB, "SELECT DatDbit || ' ' || DatCrdt FROM SHDAT ORDER BY RecCounter").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString)))
        Assert.Equal("0 25,5 0", String.Join(",", Query(CompanyDB, "SELECT BRDbit || ' ' || BRCrdt FROM BRDeposits ORDER BY BRRecCounter").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString)))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub DefinePrinterShowsThePrintDialogAndKeepsWhatIsChosen()
        Dim m = StartWithCompany()
        OnNextForm(Of Form)(Sub(d)
                                ' The print dialog is found through its "Copies" group box and
                                ' that box's only NumericUpDown.
                                Dim grp = d.Controls.OfType(Of GroupBox).First(Function(g) g.Text = "Copies")
                                grp.Controls.OfType(Of NumericUpDown).Single.Value = 2
                                d.Controls.OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
                            End Sub)
        ClickCommand(m.cmdDefinePrinter)
        ' PrinterSettings.Copies is a Short, hence 2S.
        Assert.Equal(2S, m.PrintDialog1.PrinterSettings.Copies)
    End Sub

End Class

''' <summary>The licence jobs (behind the licence check) and the first start of a fresh build.</summary>
<Collection("UI")>
Public Class GNLicenseTests
    Inherits GNTestBase

    <Fact>
    Public Sub MaintainWorkstationsDeletesOneAndAWrongKeyIsRefusedWithNothingStored()
        Dim m = StartWithCompany()
        Dim sLic As String = Path.Combine(DataFolder, "xlic10.mdb")
        MakeDatabase("xlic10", sLic)
        ' The licence database holds one workstation, OLD-PC, which differs from THIS-PC set on
        ' the next line.
        Query(sLic, "INSERT INTO tblWorkstations (WorkstationID, WorkstationName, Username) VALUES ('OLD-PC', '', '')")
        m.g_LicWorkstationID = "THIS-PC"
        Dim iListed As Integer
        ' Its Load shows a message box (no licence information), so the steps wait until it is shown.
        OnNextForm(Of frmGNWorkstations)(Sub(w) AddHandler w.Shown, Sub()
                                                                        ' The count is taken before the delete and must be
                                                                        ' 1, the OLD-PC row.
                                                                        iListed = w.grdWorkstations.RowCount
                                                                        w.grdWorkstations.GetRow(0).IsChecked = True
                                                                        w.btnDelete.PerformClick()
                                                                        w.btnEnterLicense.PerformClick()
                                                                        w.btnOK.PerformClick()
                                                                    End Sub)
        ' The key form is recognised by its caption. OnForm has no done flag here, so any form
        ' with that caption gets the key typed in.
        OnForm(Of Form)(Sub(k)
                            If k.Text <> "Enter License Key" Then Exit Sub
                            k.Controls.OfType(Of TextBox).First.Text = "not-a-key"
                            CType(k.AcceptButton, Button).PerformClick()
                        End Sub)
        ' These answers go to the message boxes raised during the licence steps, in the order
        ' given.
        Answer(MsgBoxResult.Ok, MsgBoxResult.Yes)
        ClickCommand(m.cmdPurchase)
        Assert.Equal(1, iListed)
        ' The workstation is gone from tblWorkstations, while the wrong key left tblLicense's
        ' License field empty.
        Assert.Equal(0L, CLng(Scalar(sLic, "SELECT COUNT(*) FROM tblWorkstations")))
        Assert.Contains(Messages, Function(s) s.StartsWith("You have entered an invalid key."))
        Assert.Equal("", Scalar(sLic, "SELECT License FROM tblLicense"))
    End Sub

    <Fact>
    Public Sub TheFirstStartShowsTheUpgradeWhoseCancelCopiesTheDatabasesToThePublicFolder()
        ' A fresh build: its databases beside the program, the config's first-time flag set.
        For Each s In {"Main", "Company", "Payroll", "xlic10"}
            ' Main becomes main.mdb and xlic10 keeps its name. Company and Payroll become
            ' DBTemplate_Company.mdb and DBTemplate_Payroll.mdb.
            MakeDatabase(s, Path.Combine(StartupFolder, If(s = "Main", "main", If(s = "xlic10", s, "DBTemplate_" & s)) & ".mdb"))
        Next
        File.Copy(Path.Combine(StartupFolder, "main.mdb"), Path.Combine(StartupFolder, "DBTemplate_Main.mdb"), True)
        Dim sPublic As String = Path.Combine(Path.GetTempPath(), "jbtests", Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(sPublic)
        ' The Public environment variable is set for this process only and points at a new
        ' temporary folder. The data folder is then expected under its Documents subfolder.
        Environment.SetEnvironmentVariable("Public", sPublic)
        File.WriteAllText(Path.Combine(StartupFolder, "JobBooks101Config.xml"),
            "<?xml version=""1.0"" encoding=""utf-8""?><JobBooks101Config DBPath="""" DBProvider=""Microsoft.Jet.OLEDB.4.0"" firstTimeLoading=""True"" />")
        WatchDialogs()
        Dim bShown As Boolean
        OnNextForm(Of frmGNUpgrade)(Sub(u)
                                        bShown = True
                                        u.btnNo.PerformClick()
                                    End Sub)
        Answer(MsgBoxResult.Ok, MsgBoxResult.No)
        ' The main window's own start (the test start leaves it out), as its Shown event runs it.
        Dim start As [Delegate] = [Delegate].CreateDelegate(GetType(EventHandler), MainForm, "frmMain_Shown")
        Dim m = MainForm
        ' The handler is attached, OnShown is called by reflection because it is protected, and
        ' the handler is removed again. That way the start runs once and a later Shown does not
        ' run it again.
        GetType(Form).GetEvent("Shown").AddEventHandler(m, start)
        GetType(Form).GetMethod("OnShown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(m, {EventArgs.Empty})
        GetType(Form).GetEvent("Shown").RemoveEventHandler(m, start)
        Dim sData As String = Path.Combine(sPublic, "Documents", "JobBooks101")
        Assert.True(bShown)
        ' The data folder becomes Public\Documents\JobBooks101, and the five databases must be
        ' found there.
        Assert.Equal(sPublic & "\Documents\JobBooks101", modGNXMLConfigLoad.AppConfig.Settings("DBPath").Value)
        Assert.Equal("False", modGNXMLConfigLoad.AppConfig.Settings("firstTimeLoading").Value)
        For Each s In {"main", "xlic10", "DBTemplate_Company", "DBTemplate_Main", "DBTemplate_Payroll"}
            Assert.True(File.Exists(Path.Combine(sData, s & ".mdb")), s)
        Next
        ' The start goes on to the licence check, which the new data folder's licence file fails.
        Assert.Contains(Messages, Function(s) s.StartsWith("No valid JobBooks101 license"))
    End Sub

End Class
