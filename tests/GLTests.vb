Imports JobBooks101
Imports Janus.Windows.GridEX

''' <summary>Helpers the G/L tests share: the G/L tab, typing into a grid cell as a user does, reading the company file.</summary>
Public MustInherit Class GLTestBase

    ''' <summary>Starts on a fresh company and selects the G/L ribbon tab (the report viewer reads it).</summary>
    Protected Shared Function StartOnGL() As frmMain
        Dim m = StartWithCompany()
        ' When StartWithCompany hands back a main window that is already visible, the handler
        ' removal and the Show are skipped, so each of them runs at most once for a given window.
        If Not m.Visible Then
            ' The start already ran behind the licence check: the main window (the forms' MDI parent) shows without running it again.
            RemoveHandler m.Shown, CType([Delegate].CreateDelegate(GetType(EventHandler), m, "frmMain_Shown"), EventHandler)
            m.Show()
        End If
        ' The G/L tab is selected on every call, including when the window was already shown, so
        ' each test starts on the same ribbon tab.
        m.ribbonControl.SelectedTab = m.ribGenLedger
        ' This pump lets the tab change's events run before the caller reaches into the G/L tree
        ' views or the ribbon buttons.
        Pump()
        Return m
    End Function

    ''' <summary>Types a value into the grid's current row, in the column of that key, through the grid's own edit path.</summary>
    Protected Shared Sub TypeCell(ByVal grid As GridEX, ByVal key As String, ByVal value As Object)
        ' The grid holds a DataGridView among its child controls, and the value is written there.
        ' First throws if the grid has no such child.
        Dim dgv As DataGridView = grid.Controls.OfType(Of DataGridView).First
        Dim col As GridEXColumn = grid.RootTable.Columns(key)
        ' Each DataGridView column keeps its GridEX column in Tag. The match is by reference, so a
        ' column is found only if it was tagged with this exact GridEX column object.
        Dim d As DataGridViewColumn = dgv.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Tag Is col)
        ' The GridEX index goes to grid.Col and the DataGridView's own column index addresses the
        ' cell, so the two numberings are never mixed. The current column is set before the value
        ' arrives, as a user's move into the cell would set it.
        grid.Col = col.Index
        ' The row is the grid's current row, so callers must set Row or call MoveToNewRecord
        ' before typing. Writing through the cell's Value runs the grid's own edit handling, not a
        ' direct change to the data.
        dgv(d.Index, grid.Row).Value = value
    End Sub

    ''' <summary>The user leaves the control (its LostFocus handler runs).</summary>
    Protected Shared Sub LeaveControl(ByVal c As Control)
        ' OnLostFocus is protected on Control, so it is reached by reflection with the Instance
        ' and NonPublic flags. Calling it raises LostFocus on the control without moving the real
        ' focus anywhere.
        GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
        ' The pump after the handler lets any work it queued, such as message boxes or grid
        ' refreshes, finish before the next typed value.
        Pump()
    End Sub

    ''' <summary>Clicks the button from a later timer message, as a user's next click comes, after the message boxes the step before opened have closed.</summary>
    Protected Shared Sub ClickLater(ByVal b As Button)
        ' A Windows Forms timer ticks from the UI thread's message loop. The click therefore comes
        ' on a later message, about 20 ms on, and not inside the caller's current call.
        Dim t As New Timer With {.Interval = 20}
        AddHandler t.Tick, Sub()
                               ' The timer is disposed on its first tick, which stops it, so the
                               ' button is clicked exactly once.
                               t.Dispose()
                               RaiseClick(b)
                           End Sub
        t.Start()
    End Sub

    ''' <summary>
    ''' Reads one column of the SHACT row for a full account number. sColumn goes into the select
    ''' list as text, so it can also be an expression, as the recalculation test does with a sum of
    ''' thirteen columns. Tests read a Nothing result as "no such account".
    ''' </summary>
    Protected Shared Function Acct(ByVal sAcct As String, ByVal sColumn As String) As Object
        Return Scalar(CompanyDB, "SELECT " & sColumn & " FROM SHACT WHERE ActAcct='" & sAcct & "'")
    End Function

    ''' <summary>
    ''' Used only with COUNT(*) queries, which return one row even on an empty table, so CLng always
    ''' gets a value.
    ''' </summary>
    Protected Shared Function Count(ByVal sSQL As String) As Long
        Return CLng(Scalar(CompanyDB, sSQL))
    End Function

    ''' <summary>Clicks a button of the ribbon's selected tab, as the user does.</summary>
    Protected Shared Sub ClickGLRibbon(ByVal sText As String)
        ' Walks the ribbon's control tree depth first with an explicit stack. The children are
        ' pushed before the control itself is examined, so any nested ToolStrip is visited as
        ' well.
        Dim todo As New Stack(Of Control)({MainForm.ribbonControl})
        While todo.Count > 0
            Dim c = todo.Pop
            For Each k As Control In c.Controls
                todo.Push(k)
            Next
            If TypeOf c Is ToolStrip Then
                ' Only enabled items count, so a disabled button with the same text is passed over
                ' and the search goes on.
                Dim it = CType(c, ToolStrip).Items.Cast(Of ToolStripItem).FirstOrDefault(Function(x) x.Text = sText AndAlso x.Enabled)
                ' The first match is clicked and pumped, and the sub returns at once, so the
                ' failing assert below runs only when no ToolStrip offered an enabled item with
                ' this text.
                If it IsNot Nothing Then it.PerformClick() : Pump() : Return
            End If
        End While
        ' Assert.True with False always fails, and the message names the button text that was
        ' looked for.
        Assert.True(False, "No ribbon button " & sText)
    End Sub

    ''' <summary>The report viewers open now (the default one and any made for a second report).</summary>
    Protected Shared Function Viewers() As List(Of frmGNReportView)
        ' Reports open from later message work, so ten pump rounds run before OpenForms is read.
        ' The list holds every open viewer, and callers that expect exactly one use Single on it.
        Pump(10)
        Return Application.OpenForms.OfType(Of frmGNReportView).ToList
    End Function

End Class

''' <summary>G/L maintenance: chart of accounts, source descriptions, departments.</summary>
<Collection("UI")>
Public Class GLMaintenanceTests
    Inherits GLTestBase

    ''' <summary>
    ''' Adds account 510 through the detail dialog, edits its description, then deletes it together
    ''' with 000-100-00000. That second account is given a balance first, so the delete must keep
    ''' it. One handler serves both dialog openings and tells add from edit by the dialog's caption.
    ''' </summary>
    <Fact>
    Public Sub AnAccountIsAddedEditedAndDeletedFromTheChart()
        Dim m = StartOnGL()
        ' A nonzero period-1 balance is what makes the later delete refuse this account.
        Query(CompanyDB, "UPDATE SHACT SET ActBaln1=10 WHERE ActAcct='000-100-00000'")
        DoubleClickNode(m.tvwGLMaint, "Chart of Accounts")
        Dim f = Forms.frmGLChartOfAccts
        ' The handler is in place before the Add and Edit clicks, since the dialog is worked on
        ' while that click is still running.
        OnForm(Of frmGLChartOfAcctsDetail)(Sub(d)
                                               If d.Text = "Add G/L Account" Then
                                                   ' The short number 510 becomes 000-510-00000 when
                                                   ' the field is left, which is the number the edit
                                                   ' branch and the query below expect. The leave step
                                                   ' has to come before OK.
                                                   d.txtAccount.Text = "510" : LeaveControl(d.txtAccount)
                                                   d.txtDesc.Text = "Office Supplies"
                                                   d.cboGroup.Text = "Expense"
                                                   d.txtBudJan.Value = 25.0
                                               Else
                                                   Assert.Equal("000-510-00000", d.txtAccount.Text)
                                                   d.txtDesc.Text = "Office Expense"
                                               End If
                                               d.btnOK.PerformClick()
                                           End Sub)
        f.btnAdd.PerformClick()
        Pump()
        Dim r = Query(CompanyDB, "SELECT ActDesc, ActType, ActGroup, ActBugt1 FROM SHACT WHERE ActAcct='000-510-00000'").Rows(0)
        Assert.Equal("Office Supplies", r("ActDesc"))
        ' ActType '0' is how a postable account is stored; the chart-of-accounts report filters on
        ' the same value when postable accounts are chosen.
        Assert.Equal("0", CStr(r("ActType")))
        ' Choosing "Expense" in the group box stores the code '4' in ActGroup.
        Assert.Equal("4", CStr(r("ActGroup")))
        ' The January budget box fills ActBugt1, the first budget period.
        Assert.Equal(25.0, CDbl(r("ActBugt1")))

        ' Find makes the matching row current and returns whether one matched. The Edit click that
        ' follows opens the current row, so it opens this account.
        Assert.True(f.grdEX1.Find(f.grdEX1.RootTable.Columns("ActAcct"), ConditionOperator.Equal, "000-510-00000", -1, 1))
        f.btnEdit.PerformClick()
        Pump()
        Assert.Equal("Office Expense", Acct("000-510-00000", "ActDesc"))

        ' A zero-balance account can go; one with a balance is kept, with the form's message.
        For Each row In f.grdEX1.GetRows
            ' Exactly these two rows end up checked. Every other row is set to False, which also
            ' clears any check left over from before.
            row.IsChecked = {"000-510-00000", "000-100-00000"}.Contains(CStr(row.Cells("ActAcct").Value))
        Next
        ' Yes is set up before the click, for the delete confirmation the click brings up.
        Answer(MsgBoxResult.Yes)
        f.btnDelete.PerformClick()
        Pump()
        Assert.Null(Acct("000-510-00000", "ActAcct"))
        Assert.NotNull(Acct("000-100-00000", "ActAcct"))
        ' The refusal is a message naming the account, while the zero-balance account in the same
        ' batch is still deleted.
        Assert.Contains(Messages, Function(s) s.Contains("Account 000-100-00000 has a balance"))
    End Sub

    ''' <summary>
    ''' An account number that already exists is submitted with an empty description. Both field
    ''' errors are read from the ErrorProvider before Cancel, and the existing account must still
    ''' occur once.
    ''' </summary>
    <Fact>
    Public Sub AnAccountThatExistsOrHasNoDescriptionIsRefused()
        Dim m = StartOnGL()
        DoubleClickNode(m.tvwGLMaint, "Chart of Accounts")
        Dim errs As New List(Of String)
        OnForm(Of frmGLChartOfAcctsDetail)(Sub(d)
                                               ' The full number is typed and the field is never
                                               ' left, so no expansion of a short number takes
                                               ' part.
                                               d.txtAccount.Text = "000-100-00000"
                                               d.txtDesc.Text = ""
                                               d.btnOK.PerformClick()
                                               ' GetError returns the text set on each control. The
                                               ' list is filled account first, then description,
                                               ' which is the order the assertion compares.
                                               errs.Add(d.ErrorProvider1.GetError(d.txtAccount))
                                               errs.Add(d.ErrorProvider1.GetError(d.txtDesc))
                                               ' Cancel ends the dialog after the refused OK, so
                                               ' the Add click can return.
                                               d.btnCancel.PerformClick()
                                           End Sub)
        Forms.frmGLChartOfAccts.btnAdd.PerformClick()
        Pump()
        Assert.Equal({"Account already exists.", "Description is required."}, errs.ToArray)
        ' Exactly one row means the refused OK inserted nothing.
        Assert.Equal(1L, Count("SELECT COUNT(*) FROM SHACT WHERE ActAcct='000-100-00000'"))
    End Sub

    ''' <summary>
    ''' Adds source code GJ, edits its description, then checks and deletes it, reading GLSOR after
    ''' each step.
    ''' </summary>
    <Fact>
    Public Sub ASourceDescriptionIsAddedEditedAndDeleted()
        Dim m = StartOnGL()
        DoubleClickNode(m.tvwGLMaint, "Source Description")
        Dim f = Forms.frmGLSrcDescrip
        OnForm(Of frmGLSrcDescripDetail)(Sub(d)
                                             ' Add sets both the code and the description. Edit
                                             ' only changes the description, since the code is the
                                             ' row's key.
                                             If d.Text = "Add Source Description" Then d.txtSrcCode.Text = "GJ" : d.txtDesc.Text = "General Journal" Else d.txtDesc.Text = "General Journal Entries"
                                             d.btnOK.PerformClick()
                                         End Sub)
        f.btnAdd.PerformClick()
        Pump()
        Assert.Equal("General Journal", Scalar(CompanyDB, "SELECT SorDesc FROM GLSOR WHERE SorCode='GJ'"))
        Assert.True(f.grdEX1.Find(f.grdEX1.RootTable.Columns("SorCode"), ConditionOperator.Equal, "GJ", -1, 1))
        f.btnEdit.PerformClick()
        Pump()
        Assert.Equal("General Journal Entries", Scalar(CompanyDB, "SELECT SorDesc FROM GLSOR WHERE SorCode='GJ'"))
        ' GetRow returns the current row, which the Find above left on GJ.
        f.grdEX1.GetRow.IsChecked = True
        Answer(MsgBoxResult.Yes)
        f.btnDelete.PerformClick()
        Pump()
        Assert.Equal(0L, Count("SELECT COUNT(*) FROM GLSOR WHERE SorCode='GJ'"))
    End Sub

    ''' <summary>
    ''' Adds department 5, renames it, copies the shipped department 000 to 025 with its accounts,
    ''' then deletes 025. The copied accounts go with it while 000's remain.
    ''' </summary>
    <Fact>
    Public Sub ADepartmentIsAddedEditedCopiedAndDeletedWithItsAccounts()
        Dim m = StartOnGL()
        DoubleClickNode(m.tvwGLMaint, "Departments")
        Dim f = Forms.frmGLDept
        OnForm(Of frmGLDeptDetail)(Sub(d)
                                       If d.Text = "Add Department" Then d.txtNumber.Text = "5" : d.txtName.Text = "Shop" Else d.txtName.Text = "Shop Floor"
                                       d.btnOK.PerformClick()
                                   End Sub)
        f.btnAdd.PerformClick()
        Pump()
        ' The number is stored as a number in DeptNo, and Find below matches it with the integer
        ' 5.
        Assert.Equal("Shop", Scalar(CompanyDB, "SELECT DeptName FROM GLDept WHERE DeptNo=5"))
        Assert.True(f.grdEX1.Find(f.grdEX1.RootTable.Columns("DeptNo"), ConditionOperator.Equal, 5, -1, 1))
        f.btnEdit.PerformClick()
        Pump()
        Assert.Equal("Shop Floor", Scalar(CompanyDB, "SELECT DeptName FROM GLDept WHERE DeptNo=5"))

        ' The shipped chart's department 000 is listed and copies to 025 with its 24 accounts.
        OnForm(Of frmGLCopyDepart)(Sub(c)
                                       ' Typing 25 and leaving the field gives the department that
                                       ' shows as the 025 prefix of the new account numbers.
                                       c.txtNewGL.Text = "25"
                                       LeaveControl(c.txtNewGL)
                                       c.txtNewGLName.Text = "North"
                                       c.btnOK.PerformClick()
                                   End Sub)
        ' Three replies are set up, in turn, for the message boxes that the copy brings up.
        Answer(MsgBoxResult.Ok, MsgBoxResult.Yes, MsgBoxResult.Ok)
        ' Making department 000 the current row picks it as the source of the copy.
        Assert.True(f.grdEX1.Find(f.grdEX1.RootTable.Columns("DeptNo"), ConditionOperator.Equal, 0, -1, 1))
        f.btnCopy.PerformClick()
        Pump()
        Assert.Equal("North", Scalar(CompanyDB, "SELECT DeptName FROM GLDept WHERE DeptNo=25"))
        ' All 24 accounts of 000 are copied; for example 000-100-00000 becomes 025-100-00000 and
        ' keeps its description.
        Assert.Equal(24L, Count("SELECT COUNT(*) FROM SHACT WHERE ActAcct LIKE '025-%'"))
        Assert.Equal("Cash in Bank", Acct("025-100-00000", "ActDesc"))

        Assert.True(f.grdEX1.Find(f.grdEX1.RootTable.Columns("DeptNo"), ConditionOperator.Equal, 25, -1, 1))
        f.grdEX1.GetRow.IsChecked = True
        Answer(MsgBoxResult.Yes)
        f.btnDelete.PerformClick()
        Pump()
        Assert.Equal(0L, Count("SELECT COUNT(*) FROM GLDept WHERE DeptNo=25"))
        ' Deleting the department also removes every account with its prefix.
        Assert.Equal(0L, Count("SELECT COUNT(*) FROM SHACT WHERE ActAcct LIKE '025-%'"))
        ' The source department's 24 accounts are untouched by the delete.
        Assert.Equal(24L, Count("SELECT COUNT(*) FROM SHACT WHERE ActAcct LIKE '000-%'"))
        Assert.Contains("Department(s) deleted successfully.", Messages)
    End Sub

    ''' <summary>
    ''' AP already exists among the shipped sources, with the description "Accounts Payable". Adding
    ''' it again must raise only a field error, with no message box and no change to the stored row.
    ''' </summary>
    <Fact>
    Public Sub ASourceCodeUsedTwiceGetsTheFormsMessage()
        Dim m = StartOnGL()
        DoubleClickNode(m.tvwGLMaint, "Source Description")
        Dim sErr As String = Nothing
        OnForm(Of frmGLSrcDescripDetail)(Sub(d)
                                             d.txtSrcCode.Text = "AP"
                                             d.txtDesc.Text = "Payables Again"
                                             d.btnOK.PerformClick()
                                             ' The duplicate is reported on the description field,
                                             ' not on the code field.
                                             sErr = d.ErrorProvider1.GetError(d.txtDesc)
                                             d.btnCancel.PerformClick()
                                         End Sub)
        Forms.frmGLSrcDescrip.btnAdd.PerformClick()
        Pump()
        Assert.Equal("Source Description already exists.", sErr)
        Assert.Empty(Messages)
        Assert.Equal("Accounts Payable", Scalar(CompanyDB, "SELECT SorDesc FROM GLSOR WHERE SorCode='AP'"))
    End Sub

    ''' <summary>
    ''' Two departments are inserted directly, each with one account, and both are checked. One
    ''' delete must remove both departments and both accounts, and leave department 000's accounts
    ''' alone.
    ''' </summary>
    <Fact>
    Public Sub TwoCheckedDepartmentsAreDeletedWithTheAccountsOfBoth()
        Dim m = StartOnGL()
        For Each n In {25, 26}
            Query(CompanyDB, "INSERT INTO GLDept (DeptNo, DeptName) VALUES (" & n & ", 'Dept " & n & "')")
            ' The account number is "0" plus the department number, so 25 gives 025-100-00000 and
            ' 26 gives 026-100-00000.
            Query(CompanyDB, "INSERT INTO SHACT (ActAcct, ActType, ActGroup, ActDesc) VALUES ('0" & n & "-100-00000', '0', '0', 'Cash')")
        Next
        DoubleClickNode(m.tvwGLMaint, "Departments")
        Dim f = Forms.frmGLDept
        ' Department 25 is checked last, so it is the current row.
        For Each n In {26, 25}
            Assert.True(f.grdEX1.Find(f.grdEX1.RootTable.Columns("DeptNo"), ConditionOperator.Equal, n, -1, 1))
            ' Checking goes by the current row, so every Find is followed by a check on GetRow.
            f.grdEX1.GetRow.IsChecked = True
        Next
        Answer(MsgBoxResult.Yes)
        f.btnDelete.PerformClick()
        Pump()
        Assert.Equal(0L, Count("SELECT COUNT(*) FROM GLDept WHERE DeptNo IN (25, 26)"))
        Assert.Equal(0L, Count("SELECT COUNT(*) FROM SHACT WHERE ActAcct LIKE '025-%' OR ActAcct LIKE '026-%'"))
        ' The shipped department's accounts are still there, all 24 of them.
        Assert.Equal(24L, Count("SELECT COUNT(*) FROM SHACT WHERE ActAcct LIKE '000-%'"))
    End Sub

End Class

''' <summary>G/L entry: journal entries and cash receipts, accepted and posted.</summary>
<Collection("UI")>
Public Class GLEntryTests
    Inherits GLTestBase

    ''' <summary>
    ''' Adds one journal line on the grid's new-record row: today's date, a short account number,
    ''' then the debit and credit as text. UpdateData commits the row to the grid's data before the
    ''' next line starts.
    ''' </summary>
    Private Shared Sub AddLine(ByVal g As GridEX, ByVal sAcct As String, ByVal sDebit As String, ByVal sCredit As String)
        g.MoveToNewRecord()
        TypeCell(g, "DatDate", Today.ToShortDateString)
        TypeCell(g, "DatAcct", sAcct)
        TypeCell(g, "DatDbit", sDebit)
        TypeCell(g, "DatCrdt", sCredit)
        g.UpdateData()
    End Sub

    ''' <summary>
    ''' Opens Journal Entry from the tree, types the source and leaves the field so that the form
    ''' checks it. The returned form is the one the tree opened.
    ''' </summary>
    Private Shared Function OpenJournal(ByVal m As frmMain, ByVal sSource As String) As frmGLJournalEntry
        DoubleClickNode(m.tvwGLEntry, "Journal Entry")
        Dim f = Forms.frmGLJournalEntry
        f.txtSource.Text = sSource
        LeaveControl(f.txtSource)
        Return f
    End Function

    ''' <summary>
    ''' Posts a balanced entry: 250 debited to 100 and 250 credited to 350. The test checks the
    ''' month's balance columns, the profit account, two history rows, two deposit rows and an empty
    ''' temporary table.
    ''' </summary>
    <Fact>
    Public Sub ABalancedJournalEntryIsPostedToHistoryAndAccountBalances()
        Dim m = StartOnGL()
        ' The lowercase "ar" is accepted; the history below stores it as "AR".
        Dim f = OpenJournal(m, "ar")
        Assert.True(f.grdEX1.Visible)
        AddLine(f.grdEX1, "100", "250", "0")
        AddLine(f.grdEX1, "350", "0", "250")
        ' Two Yes replies are set up, for the questions Post asks before it writes anything.
        Answer(MsgBoxResult.Yes, MsgBoxResult.Yes)
        f.btnPost.PerformClick()
        Pump()
        ' The column is "ActBaln" plus today's month number, for example ActBaln3 in March.
        Dim baln = "ActBaln" & Today.Month
        Assert.Equal(250.0, CDbl(Acct("000-100-00000", baln)))
        Assert.Equal(250.0, CDbl(Acct("000-350-00000", baln)))
        ' The profit account also moves by 250 when the entry is posted.
        Assert.Equal(250.0, CDbl(Acct(m.g_CmpProfitAcc, baln)))
        ' Ordering by account puts the 000-100 debit line first and the 000-350 credit line
        ' second.
        Dim hist = Query(CompanyDB, "SELECT DatSor, DatAcct, DatDbit, DatCrdt, PostedFrom FROM SHDAT ORDER BY DatAcct")
        Assert.Equal(2, hist.Rows.Count)
        Assert.Equal("AR", hist.Rows(0)("DatSor"))
        Assert.Equal("JournalEntry", hist.Rows(0)("PostedFrom"))
        Assert.Equal(250.0, CDbl(hist.Rows(0)("DatDbit")))
        Assert.Equal(250.0, CDbl(hist.Rows(1)("DatCrdt")))
        ' Each posted line also adds a BRDeposits row, so two lines give two rows.
        Assert.Equal(2L, Count("SELECT COUNT(*) FROM BRDeposits"))
        ' The accepted lines are removed from GLDATTEMP once they are posted.
        Assert.Equal(0L, Count("SELECT COUNT(*) FROM GLDATTEMP"))
        Assert.Contains("2 record(s) posted successfully.", Messages)
    End Sub

    ''' <summary>
    ''' Each bad input gets its message box. An unknown source clears the field, a bad account typed
    ''' in the grid is reported, and an entry out of balance by 40 is not posted.
    ''' </summary>
    <Fact>
    Public Sub AnUnknownSourceAWrongAccountAndAnUnbalancedEntryGetTheFormsMessages()
        Dim m = StartOnGL()
        Dim f = OpenJournal(m, "ZZ")
        Assert.Contains("Invalid Source specified.", Messages)
        ' The refused source is cleared from the field, so AR is typed afresh before any lines are
        ' added.
        Assert.Equal("", f.txtSource.Text)
        f.txtSource.Text = "AR"
        LeaveControl(f.txtSource)
        Dim g = f.grdEX1
        g.MoveToNewRecord()
        ' Two accounts are typed into the same cell. The first draws the "not a valid account"
        ' message and the second the "not a postable account" one.
        TypeCell(g, "DatAcct", "999")
        TypeCell(g, "DatAcct", "98")
        Assert.Contains(Messages, Function(s) s.StartsWith("This is not a valid account."))
        Assert.Contains(Messages, Function(s) s.StartsWith("This is not a postable account."))
        ' 100 debited against 60 credited leaves the entry out of balance by 40.
        AddLine(g, "100", "100", "0")
        AddLine(g, "350", "0", "60")
        ' The replies are set up before Post. The balance check stops before any "Do you want to
        ' post" question is asked, as the assertion below shows.
        Answer(MsgBoxResult.Yes, MsgBoxResult.No)
        f.btnPost.PerformClick()
        Pump()
        Assert.Contains(Messages, Function(s) s.StartsWith("Credit and Debit entries out of balance by"))
        Assert.DoesNotContain(Messages, Function(s) s.StartsWith("Do you want to post"))
        ' Nothing reaches either table, neither the temporary entries nor the history.
        Assert.Equal(0L, Count("SELECT COUNT(*) FROM GLDATTEMP"))
        Assert.Equal(0L, Count("SELECT COUNT(*) FROM SHDAT"))
    End Sub

    ''' <summary>
    ''' Two cash receipts, 500 and 40, for job 7 of project 1. Each is accepted on its own, printed,
    ''' then posted, and the form stays open throughout. The 540 total reaches the checking account,
    ''' account 000-000, the history and the job's received amount.
    ''' </summary>
    <Fact>
    Public Sub CashReceiptsArePostedToHistoryBalancesAndTheJob()
        Dim m = StartOnGL()
        Query(CompanyDB, "INSERT INTO JCPRJ (PrjNo, PrjName) VALUES (1, 'Oak Ridge')")
        ' The job starts with 0 received, so after posting it holds exactly the 540 total.
        Query(CompanyDB, "INSERT INTO JCDES (DesPrNo, DesJbNo, DesRecd) VALUES (1, 7, 0)")
        ' It opens in the main window, not as a dialog (one would close at Accept).
        OnForm(Of frmGLCashReceipts)(Sub(d) d.Close())
        DoubleClickNode(m.tvwGLEntry, "Cash Receipts")
        Dim f = Forms.frmGLCashReceipts
        ' The form has the main window as its MDI parent, which shows it opened inside the main
        ' window and not as a dialog.
        Assert.Same(m, f.MdiParent)
        Dim g = f.grdEX1
        ' Each receipt is accepted on its own; choosing the source again brings back the accepted ones.
        For Each sAmount In {"500", "40"}
            f.cboSource.SelectedValue = "AR"
            g.MoveToNewRecord()
            ' The checking account 100 and the account 0 become the two sides of each receipt, as
            ' the balances 540 and -540 below show.
            TypeCell(g, "CheckingAccount", "100")
            TypeCell(g, "Date", Today.ToShortDateString)
            TypeCell(g, "ProjNum", "1")
            TypeCell(g, "JobNum", "7")
            TypeCell(g, "Amount", sAmount)
            TypeCell(g, "Account", "0")
            g.UpdateData()
            ' Accept, Print and Post leave the form open.
            f.btnAccept.PerformClick()
            Pump()
            Assert.True(f.Visible)
        Next
        ' Four temporary rows are left from two receipts, since each receipt is stored as two
        ' rows, one for each side.
        Assert.Equal(4L, Count("SELECT COUNT(*) FROM GLCRTEMP"))
        f.btnPrint.PerformClick()
        ' Print opens exactly one viewer, on the cash receipts journal report.
        Dim v = Viewers().Single
        Assert.EndsWith("GLCRJournal.rpt", v.oRpt.FileName)
        Assert.True(f.Visible)
        ' The viewer is closed so that it is not counted by any later Viewers call.
        v.Close()
        Answer(MsgBoxResult.Yes)
        f.btnPost.PerformClick()
        Pump()
        Assert.True(f.Visible)
        f.btnClose.PerformClick()
        Dim baln = "ActBaln" & Today.Month
        ' The checking account gets 500 + 40 = 540 in this month's column, and 000-000 gets the
        ' opposite, -540.
        Assert.Equal(540.0, CDbl(Acct("000-100-00000", baln)))
        Assert.Equal(-540.0, CDbl(Acct("000-000-00000", baln)))
        ' All four history rows carry the reference "1-7", the project number and the job number
        ' joined by a dash.
        Assert.Equal(4L, Count("SELECT COUNT(*) FROM SHDAT WHERE PostedFrom='CashReceipts' AND DatRefr='1-7'"))
        Assert.Equal(0L, Count("SELECT COUNT(*) FROM GLCRTEMP"))
        ' The job's received amount grows from 0 by the 540 posted.
        Assert.Equal(540.0, CDbl(Scalar(CompanyDB, "SELECT DesRecd FROM JCDES WHERE DesJbNo=7")))
    End Sub

    ''' <summary>
    ''' An entry of 60 and 40 debits against a 90 credit is refused at Accept, out of balance by 10.
    ''' The credit is then corrected to 100 in the grid, and all three lines post.
    ''' </summary>
    <Fact>
    Public Sub AnEntryRefusedOutOfBalanceIsCorrectedAndPostsItsThreeLines()
        Dim m = StartOnGL()
        Dim f = OpenJournal(m, "ar")
        Dim g = f.grdEX1
        AddLine(g, "100", "60", "0")
        ' A refused account retyped in the same cell of the new line stays.
        g.MoveToNewRecord()
        TypeCell(g, "DatDate", Today.ToShortDateString)
        ' 777 is refused, and 504 typed over it in the same cell is the account that gets posted.
        TypeCell(g, "DatAcct", "777")
        TypeCell(g, "DatAcct", "504")
        TypeCell(g, "DatDbit", "40")
        TypeCell(g, "DatCrdt", "0")
        g.UpdateData()
        AddLine(g, "350", "0", "90")
        ' No is the reply set up for the question Accept asks.
        Answer(MsgBoxResult.No)
        RaiseClick(f.btnAccept)
        Assert.Contains(Messages, Function(s) s.StartsWith("Credit and Debit entries out of balance by"))
        ' Row 2, counting from 0, is the third line, the 350 credit. Setting it to 100 makes the
        ' debits 60 + 40 equal the credits 100.
        g.Row = 2
        TypeCell(g, "DatCrdt", "100")
        Answer(MsgBoxResult.Yes, MsgBoxResult.Yes)
        f.btnPost.PerformClick()
        Pump()
        Assert.Contains("3 record(s) posted successfully.", Messages)
        ' The history is joined in account order as "account debit credit", one entry per line,
        ' with "|" between lines.
        Assert.Equal("000-100-00000 60 0|000-350-00000 0 100|000-504-00000 40 0", Scalar(CompanyDB, "SELECT group_concat(DatAcct || ' ' || DatDbit || ' ' || DatCrdt, '|') FROM (SELECT * FROM SHDAT ORDER BY DatAcct)"))
        Assert.Equal(0L, Count("SELECT COUNT(*) FROM GLDATTEMP"))
    End Sub

    ''' <summary>
    ''' Two AP entries dated ten days before the fiscal year start are put in GLDATTEMP directly. A
    ''' trigger then makes every SHACT update fail, so the first Post must leave all four entries
    ''' unposted. After the trigger is dropped, the AR pair posts once and the AP pair is held.
    ''' </summary>
    <Fact>
    Public Sub PostingKeepsTheHeldEntriesAndAllEntriesWhoseSaveFailed()
        Dim m = StartOnGL()
        ' Two AP entries accepted last year, before the fiscal year moved on, are held at Post.
        For Each l In {({"000-100-00000", 30, 0}), ({"000-350-00000", 0, 30})}
            ' The date is written as "yyyy-MM-dd 00:00:00" and the entries carry the logged-in
            ' user's ID.
            Query(CompanyDB, String.Format("INSERT INTO GLDATTEMP (DatSor, DatDate, DatAcct, DatDbit, DatCrdt, DatOptrID) VALUES ('AP', '{0:yyyy-MM-dd} 00:00:00', '{1}', {2}, {3}, '{4}')", m.g_CmpFYStart.AddDays(-10), l(0), l(1), l(2), m.g_UserIDLoggedIn))
        Next
        ' The first post cannot save the account balances: every entry stays unposted.
        Query(CompanyDB, "CREATE TRIGGER NoSave BEFORE UPDATE ON SHACT BEGIN SELECT RAISE(ABORT, 'database is locked'); END")
        Dim f = OpenJournal(m, "ar")
        AddLine(f.grdEX1, "100", "250", "0")
        AddLine(f.grdEX1, "350", "0", "250")
        Answer(MsgBoxResult.Yes, MsgBoxResult.Yes)
        f.btnPost.PerformClick()
        Pump()
        Assert.Contains(Messages, Function(s) s.Contains("database is locked"))
        Assert.DoesNotContain(Messages, Function(s) s.Contains("posted successfully"))
        ' Four rows: the two AP entries and the two AR lines just added.
        Assert.Equal(4L, Count("SELECT COUNT(*) FROM GLDATTEMP"))
        Assert.Equal(0L, Count("SELECT COUNT(*) FROM SHDAT"))
        ' Posted again once the save works: the two entries of this year post once, the held two stay.
        Query(CompanyDB, "DROP TRIGGER NoSave")
        ' Messages is cleared so that the second post's assertions see only its own messages.
        Messages.Clear()
        Answer(MsgBoxResult.Yes)
        f.btnPost.PerformClick()
        Pump()
        ' A single message reports both results, joined by a blank line: the posted count first,
        ' then the held count.
        Assert.Contains("2 record(s) posted successfully." & vbNewLine & vbNewLine & "2 record(s) held because Date is out of Fiscal Year.", Messages)
        ' The balance is 250 and not 500, so the failed first post left no amount behind.
        Assert.Equal(250.0, CDbl(Acct("000-100-00000", "ActBaln" & Today.Month)))
        Assert.Equal(2L, Count("SELECT COUNT(*) FROM SHDAT"))
        Assert.Equal(2L, Count("SELECT COUNT(*) FROM GLDATTEMP WHERE DatSor='AP'"))
        ' Only the two held AP entries remain in the temporary table.
        Assert.Equal(2L, Count("SELECT COUNT(*) FROM GLDATTEMP"))
    End Sub

    ''' <summary>
    ''' A trigger makes every GLDATTEMP insert fail. Accept must then keep the source and both lines
    ''' on the form. Closing asks whether to accept, fails the same way and stays open, and an
    ''' Accept after the trigger is dropped saves both lines.
    ''' </summary>
    <Fact>
    Public Sub AnAcceptWhoseSaveFailsKeepsTheEntriesToAcceptAgain()
        Dim m = StartOnGL()
        Query(CompanyDB, "CREATE TRIGGER NoSave BEFORE INSERT ON GLDATTEMP BEGIN SELECT RAISE(ABORT, 'database is locked'); END")
        Dim f = OpenJournal(m, "ar")
        AddLine(f.grdEX1, "100", "250", "0")
        AddLine(f.grdEX1, "350", "0", "250")
        RaiseClick(f.btnAccept)
        Assert.Contains(Messages, Function(s) s.Contains("database is locked"))
        ' The source box still reads "AR" after the failed save.
        Assert.Equal("AR", f.txtSource.Text)
        ' Both lines are still in the grid, in the order they were typed.
        Assert.Equal({"000-100-00000", "000-350-00000"}, f.grdEX1.GetRows.Select(Function(r) r.Cells("DatAcct").Text))
        ' The close asks to accept them; the save fails again and the form stays open.
        Messages.Clear()
        Answer(MsgBoxResult.Yes)
        ' Close asks whether to accept the pending lines, and Yes was set up for it. The save
        ' fails and the form is still shown.
        f.Close()
        Assert.Contains(Messages, Function(s) s.Contains("database is locked"))
        Assert.True(f.Visible)
        Query(CompanyDB, "DROP TRIGGER NoSave")
        RaiseClick(f.btnAccept)
        ' Once inserts work again, both AR lines are saved.
        Assert.Equal(2L, Count("SELECT COUNT(*) FROM GLDATTEMP WHERE DatSor='AR'"))
    End Sub

End Class

''' <summary>G/L reports: what reaches the report stand-in, and the inquiry's balances.</summary>
<Collection("UI")>
Public Class GLReportTests
    Inherits GLTestBase

    ''' <summary>
    ''' With a beginning balance of 1000, a 300 debit and a 50 credit on 000-100, the end balance is
    ''' 1000 + 300 - 50 = 1250. A third row, on 000-205, is not part of the inquiry.
    ''' </summary>
    <Fact>
    Public Sub TheInquiryShowsAnAccountsBeginningAndEndingBalance()
        Dim m = StartOnGL()
        Query(CompanyDB, "UPDATE SHACT SET ActBeg=1000 WHERE ActAcct='000-100-00000'")
        ' RecCounter is the highest existing value plus one, with IFNULL making it 1 on an empty
        ' table.
        Query(CompanyDB, "INSERT INTO SHDAT (RecCounter, DatSor, DatDate, DatAcct, DatDbit, DatCrdt) VALUES ((SELECT IFNULL(MAX(RecCounter),0)+1 FROM SHDAT), 'AR', '" & Today.ToString("yyyy-MM-dd") & " 00:00:00', '000-100-00000', 300, 0)")
        Query(CompanyDB, "INSERT INTO SHDAT (RecCounter, DatSor, DatDate, DatAcct, DatDbit, DatCrdt) VALUES ((SELECT IFNULL(MAX(RecCounter),0)+1 FROM SHDAT), 'AP', '" & Today.ToString("yyyy-MM-dd") & " 00:00:00', '000-100-00000', 0, 50)")
        Query(CompanyDB, "INSERT INTO SHDAT (RecCounter, DatSor, DatDate, DatAcct, DatDbit, DatCrdt) VALUES ((SELECT IFNULL(MAX(RecCounter),0)+1 FROM SHDAT), 'AP', '" & Today.ToString("yyyy-MM-dd") & " 00:00:00', '000-205-00000', 0, 50)")
        DoubleClickNode(m.tvwGLReports, "Account Balance Inquiry")
        Dim f = Forms.frmGLAcctBalInquiry
        f.txtAccount.Text = "100"
        LeaveControl(f.txtAccount)
        Assert.Equal("000-100-00000", f.txtAccount.Text)
        Assert.Equal(2, f.grdEX1.RowCount)
        Assert.Equal(1000D, CDec(f.txtBegBal.Value))
        Assert.Equal(1250D, CDec(f.txtEndBal.Value))
    End Sub

    ''' <summary>
    ''' The standard statements fill qrySHACTRpt with one row per account. 000-125 holds the
    ''' schedule of 000-205 to 000-255, so its period-1 sum is 100 + 40 = 140. Three reports open:
    ''' balance sheet, income statement and schedule.
    ''' </summary>
    <Fact>
    Public Sub TheStandardFinancialStatementsBuildTheReportTableAndOpenThreeReports()
        Dim m = StartOnGL()
        Query(CompanyDB, "UPDATE SHACT SET ActBaln1=100 WHERE ActAcct='000-205-00000'")
        Query(CompanyDB, "UPDATE SHACT SET ActBaln1=40 WHERE ActAcct='000-207-00000'")
        Dim ready As Boolean
        ' The handler pumps until the form has loaded, and records whether OK has been shown.
        ' Cancel is clicked later, so the dialog ends after the reports have opened.
        OnForm(Of frmGLRptFinancials)(Sub(f)
                                          Pump(20)
                                          ready = f.btnOK.Visible
                                          f.cboReportsDest.SelectedIndex = 0
                                          f.btnOK.PerformClick()
                                          ClickLater(f.btnCancel)
                                      End Sub)
        DoubleClickNode(m.tvwGLReports, "Financial Statements")
        Assert.True(ready)
        Dim t = Query(CompanyDB, "SELECT ActAcct, SchedMin, SchedMax, SchedActBaln01Sum, UserFilter, ActBaln01 FROM qrySHACTRpt ORDER BY ActAcct")
        ' Every account in the company file has a row in the report table.
        Assert.Equal(Count("SELECT COUNT(*) FROM SHACT"), CLng(t.Rows.Count))
        Assert.Equal(100.0, CDbl(t.Select("ActAcct='000-205-00000'")(0)("ActBaln01")))
        Assert.Equal(40.0, CDbl(t.Select("ActAcct='000-207-00000'")(0)("ActBaln01")))
        Dim wip = t.Select("ActAcct='000-125-00000'")(0)
        Assert.Equal("ADMN3", wip("UserFilter"))
        Assert.Equal({"000-205-00000", "000-255-00000"}, {wip("SchedMin"), wip("SchedMax")})
        Assert.Equal(140.0, CDbl(wip("SchedActBaln01Sum")))
        Dim v = Viewers()
        ' The three report file names are sorted, so the order in which the viewers opened does
        ' not matter.
        Assert.Equal({"GLBalnSheetStd.rpt", "GLIncomeStmtStd.rpt", "GLSchedYTDStd.rpt"}, v.Select(Function(x) Path.GetFileName(x.oRpt.FileName)).OrderBy(Function(x) x).ToArray)
        Dim bs = v.First(Function(x) x.oRpt.FileName.EndsWith("GLBalnSheetStd.rpt"))
        ' The balance sheet is limited to the company's balance-sheet account range, from g_CmpBS
        ' to g_CmpBSL.
        Assert.Equal("{qrySHActRpt.ActAcct} in '" & m.g_CmpBS & "' to '" & m.g_CmpBSL & "'", bs.oRpt.RecordSelectionFormula)
        Assert.Equal("'BALANCE SHEET'", bs.oRpt.DataDefinition.FormulaFields("Title").Text)
    End Sub

    ''' <summary>
    ''' The short numbers 100 and 350 become full account numbers in the record selection. The dates
    ''' are passed as Date(yyyy,MM,dd) formulas, today's date in this case.
    ''' </summary>
    <Fact>
    Public Sub TheGeneralLedgerReportGetsTheUsersAccountRangeAndDates()
        Dim m = StartOnGL()
        OnForm(Of frmGLRptGenLedger)(Sub(f)
                                         f.txtGLAcctFrom.Text = "100" : LeaveControl(f.txtGLAcctFrom)
                                         f.txtGLAcctTo.Text = "350" : LeaveControl(f.txtGLAcctTo)
                                         f.cboReportsDest.SelectedIndex = 0
                                         f.btnOK.PerformClick()
                                         ClickLater(f.btnCancel)
                                     End Sub)
        DoubleClickNode(m.tvwGLReports, "General Ledger")
        Dim r = Viewers().Single.oRpt
        Assert.EndsWith("GenLgr.rpt", r.FileName)
        ' The spacing inside the formula, two spaces after each operator, is the form's own, and
        ' the match is exact.
        Assert.Contains("{SHDAT.DatAcct} >=  '000-100-00000' and {SHDAT.DatAcct} <=  '000-350-00000'", r.RecordSelectionFormula)
        Assert.Equal("'General Ledger'", r.DataDefinition.FormulaFields("Title").Text)
        Assert.Equal("Date(" & Today.ToString("yyyy,MM,dd") & ")", r.DataDefinition.FormulaFields("FromMonth").Text)
    End Sub

    ''' <summary>
    ''' The ribbon's Trial Balance opens the same form type as the General Ledger report. The trial
    ''' balance report gets the postable-account filter and the profit account as a quoted formula.
    ''' </summary>
    <Fact>
    Public Sub TheTrialBalanceFromTheRibbonGetsItsFormulas()
        Dim m = StartOnGL()
        OnForm(Of frmGLRptGenLedger)(Sub(f)
                                         f.cboReportsDest.SelectedIndex = 0
                                         f.btnOK.PerformClick()
                                         ClickLater(f.btnCancel)
                                     End Sub)
        ' The button is found by its text on the G/L tab that StartOnGL selected.
        ClickGLRibbon("Trial Balance")
        Dim r = Viewers().Single.oRpt
        Assert.EndsWith("GLTrialBal.rpt", r.FileName)
        Assert.StartsWith("{SHACT.ActType} = '0' and ({SHACT.ActBeg} <> 0", r.RecordSelectionFormula)
        Assert.Equal("'" & m.g_CmpProfitAcc & "'", r.DataDefinition.FormulaFields("Profit&LossAccount").Text)
    End Sub

    ''' <summary>
    ''' Source QQ is refused with an error on the lookup picture box. AR then passes, and its
    ''' selection reaches the journal list report.
    ''' </summary>
    <Fact>
    Public Sub TheJournalListGetsTheSourceAndRefusesAnUnknownOne()
        Dim m = StartOnGL()
        Dim err As String = Nothing
        OnForm(Of frmGLRptJnlList)(Sub(f)
                                       f.cboReportsDest.SelectedIndex = 0
                                       f.txtSource.Text = "QQ"
                                       f.btnOK.PerformClick()
                                       err = f.ErrorProvider1.GetError(f.picSrcLookup)
                                       f.txtSource.Text = "AR"
                                       f.btnOK.PerformClick()
                                       ClickLater(f.btnCancel)
                                   End Sub)
        m.CometDataSet.GLSOR.Clear()
        ' The main form's GLSOR table is reloaded from the company file before the form opens.
        modGNTableAdapters.daGLSORAdapter.Fill(m.CometDataSet.GLSOR)
        DoubleClickNode(m.tvwGLReports, "Journal List")
        Assert.Equal("Source not valid.", err)
        Dim r = Viewers().Single.oRpt
        Assert.EndsWith("GLJnlListDetail.rpt", r.FileName)
        ' The source clause comes last in the record selection formula.
        Assert.EndsWith("{SHDAT.DatSor} =  'AR'", r.RecordSelectionFormula)
        Assert.Equal("Date(" & Today.ToString("yyyy,MM,dd") & ")", r.DataDefinition.FormulaFields("ToMonth").Text)
    End Sub

    ''' <summary>
    ''' The same handler runs twice. dest is captured by the lambda, so the first opening prints to
    ''' the screen and the second, after dest changes, writes a PDF file to the temp folder.
    ''' </summary>
    <Fact>
    Public Sub TheChartOfAccountsListGoesToTheScreenOrToAPdfFile()
        Dim m = StartOnGL()
        Dim dest As Integer = 0
        OnForm(Of frmGLRptChartOfAccts)(Sub(f)
                                            f.cboReportsDest.SelectedIndex = dest
                                            f.chkPostableAccts.Checked = True
                                            f.btnOK.PerformClick()
                                            ClickLater(f.btnCancel)
                                        End Sub)
        DoubleClickNode(m.tvwGLReports, "Chart of Accounts List")
        Dim v = Viewers().Single
        Assert.Equal("Chart of Accounts List", v.Text)
        Assert.EndsWith("GLActLst.rpt", v.oRpt.FileName)
        ' Checking "postable accounts" becomes the ActType = '0' selection.
        Assert.Equal("{SHACT.ActType} = '0'", v.oRpt.RecordSelectionFormula)
        v.Close()

        dest = 2
        ' The PDFs that exist beforehand are listed, so Except leaves only the file this run made.
        Dim before = Directory.GetFiles(Path.GetTempPath, "GLActLst_*.pdf")
        DoubleClickNode(m.tvwGLReports, "Chart of Accounts List")
        Pump(20)
        Dim pdf = Directory.GetFiles(Path.GetTempPath, "GLActLst_*.pdf").Except(before).Single
        ' The file's text holds the report name, its selection formula and the company name field.
        Dim text = File.ReadAllText(pdf)
        Assert.Contains("GLActLst.rpt", text)
        Assert.Contains("Selection formula: {SHACT.ActType} = '0'", text)
        Assert.Contains("CmpName = 'Test Builders Inc'", text)
    End Sub

    ''' <summary>
    ''' With period index 1 chosen, only the transaction of the fiscal year's first month counts.
    ''' The end balance is 1000 + 300 = 1300, and the 50 credit of the next month is left out.
    ''' </summary>
    <Fact>
    Public Sub TheInquiryOfAnAccountInAChosenMonthEndsWithThatMonthsTransactions()
        Dim m = StartOnGL()
        Query(CompanyDB, "UPDATE SHACT SET ActBeg=1000 WHERE ActAcct='000-100-00000'")
        Query(CompanyDB, "INSERT INTO SHDAT (RecCounter, DatSor, DatDate, DatAcct, DatDbit, DatCrdt) VALUES (1, 'AR', '" & m.g_CmpFYStart.ToString("yyyy-MM-dd") & " 00:00:00', '000-100-00000', 300, 0)")
        Query(CompanyDB, "INSERT INTO SHDAT (RecCounter, DatSor, DatDate, DatAcct, DatDbit, DatCrdt) VALUES (2, 'AP', '" & m.g_CmpFYStart.AddMonths(1).ToString("yyyy-MM-dd") & " 00:00:00', '000-100-00000', 0, 50)")
        DoubleClickNode(m.tvwGLReports, "Account Balance Inquiry")
        Dim f = Forms.frmGLAcctBalInquiry
        f.cboPeriod.SelectedIndex = 1
        f.txtAccount.Text = "100"
        LeaveControl(f.txtAccount)
        ' Only the first month's transaction is listed; the second month's falls outside the
        ' chosen period.
        Assert.Equal(1, f.grdEX1.RowCount)
        Assert.Equal(1000D, CDec(f.txtBegBal.Value))
        Assert.Equal(1300D, CDec(f.txtEndBal.Value))
    End Sub

    ''' <summary>
    ''' Two transactions: 300 within the year and 40 dated after the year's end. "Fiscal Year" shows
    ''' 1000 to 1300. "Period 13" starts at 1300, after all twelve months, and ends at 1340. The
    ''' printed selection uses &lt;= or &gt; the fiscal year end.
    ''' </summary>
    <Fact>
    Public Sub TheInquiryOfTheFiscalYearOrPeriod13ShowsAndPrintsThatPeriodsTransactions()
        Dim m = StartOnGL()
        Query(CompanyDB, "UPDATE SHACT SET ActBeg=1000, ActBaln3=300, ActBaln13=40 WHERE ActAcct='000-100-00000'")
        Query(CompanyDB, "INSERT INTO SHDAT (RecCounter, DatSor, DatDate, DatAcct, DatDbit, DatCrdt) VALUES (1, 'AR', '" & m.g_CmpFYStart.AddMonths(2).ToString("yyyy-MM-dd") & " 00:00:00', '000-100-00000', 300, 0)")
        Query(CompanyDB, "INSERT INTO SHDAT (RecCounter, DatSor, DatDate, DatAcct, DatDbit, DatCrdt) VALUES (2, 'AR', '" & m.g_CmpFYEnd.AddDays(5).ToString("yyyy-MM-dd") & " 00:00:00', '000-100-00000', 40, 0)")
        DoubleClickNode(m.tvwGLReports, "Account Balance Inquiry")
        Dim f = Forms.frmGLAcctBalInquiry
        ' The date is formatted as year, month, day without leading zeros, as the DateTime(...) in
        ' the report formula has it.
        Dim fyEnd = m.g_CmpFYEnd.ToString("yyyy, M, d", Globalization.CultureInfo.InvariantCulture)
        ' Fiscal Year: the year's transaction from the beginning balance; Period 13: the later one after all twelve months.
        For Each p In {({"Fiscal Year", "1000", "1300", "<="}), ({"Period 13", "1300", "1340", ">"})}
            ' The period is picked by the item's displayed text and not by a fixed index.
            f.cboPeriod.SelectedIndex = f.cboPeriod.Items.Cast(Of Object).ToList.FindIndex(Function(x) x.ToString = p(0))
            f.txtAccount.Text = "100"
            LeaveControl(f.txtAccount)
            Assert.Equal(1, f.grdEX1.RowCount)
            Assert.Equal(CDec(p(1)), CDec(f.txtBegBal.Value))
            Assert.Equal(CDec(p(2)), CDec(f.txtEndBal.Value))
            f.btnPrint.PerformClick()
            Dim v = Viewers().Single
            ' The fourth element of each case, "<=" or ">", is the comparison that separates that
            ' period's transactions from the others.
            Assert.Equal("{SHDAT.DatAcct} = '000-100-00000' and {SHDAT.DatDate} " & p(3) & " DateTime (" & fyEnd & ", 0, 0, 0)", v.oRpt.RecordSelectionFormula)
            v.Close()
        Next
    End Sub

    ''' <summary>
    ''' An income statement is run first with the second report option, then the standard
    ''' statements. The flag must not carry over: all three standard reports get P13 = "False".
    ''' </summary>
    <Fact>
    Public Sub TheStandardStatementsAfterAnIncomeStatementWithPeriod13LeavePeriod13Out()
        Dim m = StartOnGL()
        OnForm(Of frmGLRptFinancials)(Sub(f)
                                          Pump(20)
                                          f.cboReportsDest.SelectedIndex = 0
                                          f.btnIncStmt.Checked = True
                                          f.cboRptOption.SelectedIndex = 1
                                          f.btnOK.PerformClick()
                                          ' The income statement's viewer is closed, so that only
                                          ' the three standard reports are counted afterwards.
                                          Viewers().ForEach(Sub(x) x.Close())
                                          f.btnStdRpts.Checked = True
                                          f.btnOK.PerformClick()
                                          ClickLater(f.btnCancel)
                                      End Sub)
        DoubleClickNode(m.tvwGLReports, "Financial Statements")
        Dim v = Viewers()
        Assert.Equal(3, v.Count)
        Assert.All(v, Sub(x) Assert.Equal("False", x.oRpt.DataDefinition.FormulaFields("P13").Text))
    End Sub

End Class

''' <summary>G/L utilities: clearing, inserting, renumbering, recalculating and closing the year.</summary>
<Collection("UI")>
Public Class GLUtilityTests
    Inherits GLTestBase

    ''' <summary>
    ''' Writes the same transaction to SHDAT and BRDeposits. In each table the counter is the
    ''' highest existing value plus one, or 1 when the table is empty.
    ''' </summary>
    Private Shared Sub History(ByVal sSor As String, ByVal d As Date, ByVal sAcct As String, ByVal dbit As Double, ByVal crdt As Double)
        Query(CompanyDB, String.Format("INSERT INTO SHDAT (RecCounter, DatSor, DatDate, DatAcct, DatDbit, DatCrdt) VALUES ((SELECT IFNULL(MAX(RecCounter),0)+1 FROM SHDAT), '{0}', '{1:yyyy-MM-dd} 00:00:00', '{2}', {3}, {4})", sSor, d, sAcct, dbit, crdt))
        Query(CompanyDB, String.Format("INSERT INTO BRDeposits (BRRecCounter, BRSor, BRDate, BRAcct, BRDbit, BRCrdt) VALUES ((SELECT IFNULL(MAX(BRRecCounter),0)+1 FROM BRDeposits), '{0}', '{1:yyyy-MM-dd} 00:00:00', '{2}', {3}, {4})", sSor, d, sAcct, dbit, crdt))
    End Sub

    ''' <summary>
    ''' The first run clears source AR only, in history and deposits, and keeps JC. The second run,
    ''' with an empty source and Yes to the question, clears both tables completely.
    ''' </summary>
    <Fact>
    Public Sub ClearTransactionsRemovesOneSourceThenEverything()
        Dim m = StartOnGL()
        History("AR", Today, "000-100-00000", 10, 0)
        History("JC", Today, "000-100-00000", 0, 10)
        Dim sor As String = "AR"
        OnForm(Of frmGLClearTrans)(Sub(f)
                                       ' sor is read each time the handler runs, so the second
                                       ' opening types an empty source.
                                       f.txtSource.Text = sor
                                       f.btnOK.PerformClick()
                                       ClickLater(f.btnCancel)
                                   End Sub)
        DoubleClickNode(m.tvwGLUtil, "Clear Transactions")
        Assert.Equal(0L, Count("SELECT COUNT(*) FROM SHDAT WHERE DatSor='AR'"))
        Assert.Equal(1L, Count("SELECT COUNT(*) FROM SHDAT WHERE DatSor='JC'"))
        ' The deposit of the cleared source goes as well, which leaves the one from JC.
        Assert.Equal(1L, Count("SELECT COUNT(*) FROM BRDeposits"))
        Assert.Contains("Process completed successfully.", Messages)
        sor = ""
        ' The first form is disposed, so that the second double-click opens a new one and the
        ' handler runs again.
        Forms.frmGLClearTrans.Dispose()
        ' This Yes answers the question about clearing all transactions, which an empty source
        ' brings up.
        Answer(MsgBoxResult.Yes)
        DoubleClickNode(m.tvwGLUtil, "Clear Transactions")
        Assert.Equal(0L, Count("SELECT COUNT(*) FROM SHDAT"))
        Assert.Equal(0L, Count("SELECT COUNT(*) FROM BRDeposits"))
    End Sub

    ''' <summary>
    ''' Period index 3 clears ActBaln2 only. Every account's ActBaln2 becomes 0 while ActBeg 7,
    ''' ActBaln3 9 and ActBugt2 4 are kept on every row.
    ''' </summary>
    <Fact>
    Public Sub ClearAccountAmountsZerosOnlyTheChosenPeriod()
        Dim m = StartOnGL()
        Query(CompanyDB, "UPDATE SHACT SET ActBeg=7, ActBaln2=5, ActBaln3=9, ActBugt2=4")
        OnForm(Of frmGLClearAcctAmts)(Sub(f)
                                          f.btnCurrBals.Checked = True
                                          f.cboPeriod.SelectedIndex = 3
                                          Answer(MsgBoxResult.Yes)
                                          f.btnOK.PerformClick()
                                          ClickLater(f.btnCancel)
                                      End Sub)
        DoubleClickNode(m.tvwGLUtil, "Clear Account Amounts")
        Assert.Equal(0L, Count("SELECT COUNT(*) FROM SHACT WHERE ActBaln2<>0"))
        Assert.Equal(0L, Count("SELECT COUNT(*) FROM SHACT WHERE ActBeg<>7 OR ActBaln3<>9 OR ActBugt2<>4"))
        Assert.Contains("Balances Cleared Successfully", Messages)
    End Sub

    <Fact>
    Public Sub InsertOneDollarPutsOneInTheFirstPeriodOfPostableAccounts()
        Dim m = StartOnGL()
        Answer(MsgBoxResult.Yes)
        DoubleClickNode(m.tvwGLUtil, "Insert $1 in All Accts")
        ' The count of postable accounts equals the count with ActBaln1 = 1, so each postable
        ' account got exactly 1.
        Assert.Equal(Count("SELECT COUNT(*) FROM SHACT WHERE ActType='0'"), Count("SELECT COUNT(*) FROM SHACT WHERE ActBaln1=1"))
        ' Non-postable accounts keep 0 in the first period.
        Assert.Equal(0L, Count("SELECT COUNT(*) FROM SHACT WHERE ActType<>'0' AND ActBaln1<>0"))
    End Sub

    ''' <summary>
    ''' Renumbering 100 to 205, an account that exists, is refused and the account keeps its number.
    ''' Renumbering to 110 moves the account, its history, the check account in APCHK and its
    ''' deposits.
    ''' </summary>
    <Fact>
    Public Sub ChangeAccountNumberRenumbersTheAccountEverywhereAndRefusesOneInUse()
        Dim m = StartOnGL()
        History("AR", Today, "000-100-00000", 10, 0)
        Dim target As String = "205"
        ' target is captured by the lambda, so the second opening types 110.
        OnForm(Of frmGLChgNum)(Sub(f)
                                   f.txtCurGL.Text = "100" : LeaveControl(f.txtCurGL)
                                   f.txtNewGL.Text = target : LeaveControl(f.txtNewGL)
                                   Answer(MsgBoxResult.Yes)
                                   f.btnOK.PerformClick()
                                   ClickLater(f.btnCancel)
                               End Sub)
        DoubleClickNode(m.tvwGLUtil, "Change G/L Acct No")
        ' The refusal's text, spelling included, is compared exactly.
        Assert.Contains("The GL Account 000-205-00000 already exisits.", Messages)
        Assert.NotNull(Acct("000-100-00000", "ActAcct"))
        target = "110"
        Forms.frmGLChgNum.Dispose()
        DoubleClickNode(m.tvwGLUtil, "Change G/L Acct No")
        Assert.Null(Acct("000-100-00000", "ActAcct"))
        Assert.Equal("Cash in Bank", Acct("000-110-00000", "ActDesc"))
        Assert.Equal(1L, Count("SELECT COUNT(*) FROM SHDAT WHERE DatAcct='000-110-00000'"))
        ' The check setup's account follows the renumbering.
        Assert.Equal("000-110-00000", Scalar(CompanyDB, "SELECT ChkGlNo FROM APCHK"))
        Assert.Equal(1L, Count("SELECT COUNT(*) FROM BRDeposits WHERE BRAcct='000-110-00000'"))
    End Sub

    ''' <summary>
    ''' History is dated within period 3, on the first day of the year and on the period-13 cutoff.
    ''' Recalculate must rebuild the balances from that history alone, clearing the stale 77 and 5.
    ''' </summary>
    <Fact>
    Public Sub RecalculateRebuildsThePeriodBalancesFromHistory()
        Dim m = StartOnGL()
        ' The fiscal start plus two months and three days falls in period 3, so the 300 goes to
        ' ActBaln3.
        Dim d = m.g_CmpFYStart.AddMonths(2).AddDays(3)
        History("AR", d, "000-100-00000", 300, 0)
        History("AR", d, "000-350-00000", 0, 300)
        ' Dated on the first day of the year and on the period-13 cutoff: both are counted.
        History("AR", m.g_CmpFYStart, "000-100-00000", 20, 0)
        History("AR", m.g_CmpFYStart, "000-350-00000", 0, 20)
        History("AR", m.g_CmpPeriod13Cutoff, "000-100-00000", 7, 0)
        Query(CompanyDB, "UPDATE SHACT SET ActBaln3=77, ActBaln5=5")
        OnForm(Of frmGLRecalc)(Sub(f)
                                   Answer(MsgBoxResult.Yes)
                                   f.btnRecalculate.PerformClick()
                                   ClickLater(f.btnClose)
                               End Sub)
        DoubleClickNode(m.tvwGLUtil, "Recalculate Financials")
        ' 77 is replaced by the 300 rebuilt from history.
        Assert.Equal(300.0, CDbl(Acct("000-100-00000", "ActBaln3")))
        Assert.Equal(300.0, CDbl(Acct("000-350-00000", "ActBaln3")))
        Assert.Equal(300.0, CDbl(Acct(m.g_CmpProfitAcc, "ActBaln3")))
        Assert.Equal(20.0, CDbl(Acct("000-100-00000", "ActBaln1")))
        Assert.Equal(20.0, CDbl(Acct("000-350-00000", "ActBaln1")))
        ' The column expression is "ActBaln1+ActBaln2+...+ActBaln13", the sum of all thirteen
        ' periods. 300 + 20 + 7 = 327 shows the cutoff day's 7 counted in one of them.
        Assert.Equal(327.0, CDbl(Acct("000-100-00000", String.Join("+", Enumerable.Range(1, 13).Select(Function(i) "ActBaln" & i)))))
        ' No other account keeps a period-3 amount, and period 5 is 0 everywhere.
        Assert.Equal(0L, Count("SELECT COUNT(*) FROM SHACT WHERE ActBaln5<>0 OR (ActBaln3<>0 AND ActAcct NOT IN ('000-100-00000','000-350-00000','" & m.g_CmpProfitAcc & "'))"))
        Assert.Contains("Financials Successfully Updated", Messages)
    End Sub

    ''' <summary>
    ''' Year End makes next year's company file and registers it in the main file. 000-100 carries
    ''' 1000 + 200 = 1200 forward and keeps 200 as prior period 1. The 200 of account 350 goes to
    ''' retained earnings. Only history dated after the year's end moves.
    ''' </summary>
    <Fact>
    Public Sub YearEndMakesNextYearsCompanyWithBalancesCarriedForward()
        Dim m = StartOnGL()
        Query(CompanyDB, "UPDATE SHACT SET ActBeg=1000, ActBaln1=200 WHERE ActAcct='000-100-00000'")
        Query(CompanyDB, "UPDATE SHACT SET ActBaln1=200 WHERE ActAcct='000-350-00000'")
        Query(CompanyDB, "UPDATE SHACT SET ActBaln1=200 WHERE ActAcct='" & m.g_CmpProfitAcc & "'")
        History("AR", m.g_CmpFYEnd.AddDays(-1), "000-100-00000", 200, 0)
        History("AR", m.g_CmpFYEnd, "000-100-00000", 0, 0)
        History("AR", m.g_CmpFYEnd.AddDays(1), "000-100-00000", 0, 0)
        ' This deposit is 561 days old, just past the 560-day limit, so it alone is left out of
        ' next year's deposits.
        History("AR", Today.AddDays(-561), "000-100-00000", 0, 0)
        Answer(MsgBoxResult.Yes)
        DoubleClickNode(m.tvwGLUtil, "Year End Company")
        Pump(20)
        ' The year is incremented as a number and joined as text after the company number.
        Dim nextNo = CompanyNo & (CInt(CompanyYear) + 1)
        Dim nextDB = Path.Combine(DataFolder, "C" & nextNo & ".mdb")
        Assert.Contains("Year-End Company process completed successfully.", Messages)
        Assert.True(File.Exists(nextDB))
        ' CmpNo is compared as an integer, so the text nextNo is converted with CInt.
        Assert.Equal(1L, CLng(Scalar(MainDB, "SELECT COUNT(*) FROM SHCMP WHERE CmpNo=" & CInt(nextNo))))
        Dim nxt = Function(sAcct As String, sCol As String) Scalar(nextDB, "SELECT " & sCol & " FROM SHACT WHERE ActAcct='" & sAcct & "'")
        Assert.Equal(1200.0, CDbl(nxt("000-100-00000", "ActBeg")))
        Assert.Equal(200.0, CDbl(nxt("000-100-00000", "ActPrior1")))
        Assert.Equal(0.0, CDbl(nxt("000-100-00000", "ActBaln1")))
        ' Account 350 starts the new year at 0, and its 200 appears in the retained earnings
        ' account below.
        Assert.Equal(0.0, CDbl(nxt("000-350-00000", "ActBeg")))
        Assert.Equal(200.0, CDbl(nxt(m.g_CmpGLRetnAcc, "ActBeg")))
        ' Next year keeps the history dated after last year's end, and the deposits but the one older than 560 days.
        Assert.Equal(m.g_CmpFYEnd.AddDays(1).ToString("yyyy-MM-dd"), Scalar(nextDB, "SELECT group_concat(substr(DatDate,1,10)) FROM SHDAT"))
        ' Four deposits were written, and the one older than 560 days is dropped.
        Assert.Equal(3L, CLng(Scalar(nextDB, "SELECT COUNT(*) FROM BRDeposits")))
        ' The old company keeps all four history rows.
        Assert.Equal(4L, Count("SELECT COUNT(*) FROM SHDAT"))
        ' PadLeft to six digits lets a number stored without leading zeros compare equal to the
        ' text. The open company is still the old one.
        Assert.Equal(CompanyNo & CompanyYear, m.g_CmpNo.PadLeft(6, "0"c))
    End Sub

    ''' <summary>
    ''' After Year End, the new company is opened from the list. Year-End Journal Entry then works
    ''' on last year's file while the form is open. Two accepted entries and a third re-dated after
    ''' refusal post six lines there, carry into this year's beginning and prior balances, and the
    ''' form switches back on Close.
    ''' </summary>
    <Fact>
    Public Sub YearEndJournalEntryPostsIntoLastYearAndCarriesIntoThisYear()
        Dim m = StartOnGL()
        Dim lastDB = CompanyDB
        Answer(MsgBoxResult.Yes)
        DoubleClickNode(m.tvwGLUtil, "Year End Company")
        Pump(20)
        ' The next year's company, opened from the company list as the user does.
        m.StartAfterLicense()
        Pump()
        Dim nextNo = CompanyNo & (CInt(CompanyYear) + 1)
        Dim thisDB = Path.Combine(DataFolder, "C" & nextNo & ".mdb")
        Dim grd As DataGridView = Forms.frmGNCompanies.grdCompanies
        ' The row is found by comparing the first cell with nextNo as integers.
        grd.CurrentCell = grd.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells(0).Value) = CInt(nextNo)).Cells(0)
        Forms.frmGNCompanies.btnOpen.PerformClick()
        Pump()
        ' OK is the reply for the warning that Year-End Journal Entry shows as it opens.
        Answer(MsgBoxResult.Ok)
        DoubleClickNode(m.tvwGLUtil, "Year-End Journal Entry")
        Dim f = Forms.frmGLJournalEntry
        Assert.Equal("Year End Journal Entry", f.Text)
        Assert.Equal("YJ", f.txtSource.Text)
        ' While the form is open, the program's company path is last year's file.
        Assert.EndsWith(Path.GetFileName(lastDB), m.g_CompanyDBPath)
        ' A first entry dated last year is accepted (its rows stay shown, dated last year's end),
        ' then a second one; a third, dated this year, is refused at Post until it is re-dated.
        For Each sAmount In {"75", "20", "5"}
            For Each l In {({"100", sAmount, "0"}), ({"205", "0", sAmount})}
                f.grdEX1.MoveToNewRecord()
                ' The first two entries are dated a year before this fiscal start, and the third,
                ' amount 5, is dated this fiscal start.
                TypeCell(f.grdEX1, "DatDate", m.g_CmpFYStart.AddYears(If(sAmount = "5", 0, -1)).ToShortDateString)
                TypeCell(f.grdEX1, "DatAcct", l(0))
                TypeCell(f.grdEX1, "DatDbit", l(1))
                TypeCell(f.grdEX1, "DatCrdt", l(2))
                f.grdEX1.UpdateData()
            Next
            ' The third entry is not accepted, so GLDATTEMP holds the 2 x 2 = 4 lines of the first
            ' two.
            If sAmount <> "5" Then RaiseClick(f.btnAccept)
        Next
        Assert.Equal(4L, CLng(Scalar(lastDB, "SELECT COUNT(*) FROM GLDATTEMP")))
        Answer(MsgBoxResult.Yes)
        f.btnPost.PerformClick()
        Pump()
        ' The grid shows all six lines, and row 5, counting from one, is the first line of the
        ' entry dated this year.
        Assert.Equal("Row 5 does not meet validation.  Each row must have a date within the Fiscal Year or Period 13.", Messages.Last)
        Assert.Equal(4L, CLng(Scalar(lastDB, "SELECT COUNT(*) FROM GLDATTEMP")))
        ' Accept refuses row 5, dated this year, and keeps the references typed meanwhile on the accepted rows.
        For Each i In {0, 2}
            ' Rows 0 and 2 are the first lines of the two accepted entries.
            f.grdEX1.Row = i
            TypeCell(f.grdEX1, "DatRefr", "R" & i)
        Next
        Messages.Clear()
        RaiseClick(f.btnAccept)
        Assert.Equal("Row 5 does not meet validation.  Each row must have a date within the Fiscal Year or Period 13.", Messages.Last)
        ' The references typed before the refused Accept are still on the rows.
        Assert.Equal({"R0", "R2"}, {f.grdEX1.GetRow(0).Cells("DatRefr").Text, f.grdEX1.GetRow(2).Cells("DatRefr").Text})
        For Each r In f.grdEX1.GetRows
            ' Every line, the accepted ones included, is moved to last year's final day.
            r.Cells("DatDate").Value = m.g_CmpFYEnd.AddYears(-1)
        Next
        Answer(MsgBoxResult.Yes, MsgBoxResult.Yes)
        f.btnPost.PerformClick()
        Pump()
        ' Six lines: the four accepted and the two re-dated ones.
        Assert.Contains("6 record(s) posted successfully.", Messages)
        Dim baln = "ActBaln" & m.g_CmpFYEnd.Month
        Dim hist = Query(lastDB, "SELECT DatSor, DatDate FROM SHDAT")
        Assert.Equal(6, hist.Rows.Count)
        Assert.Equal("YJ", hist.Rows(0)("DatSor"))
        Assert.Equal(m.g_CmpFYEnd.AddYears(-1), CDate(hist.Rows(0)("DatDate")))
        ' 000-100 gets 75 + 20 + 5 = 100 in the month of last year's end.
        Assert.Equal(100.0, CDbl(Scalar(lastDB, "SELECT " & baln & " FROM SHACT WHERE ActAcct='000-100-00000'")))
        Assert.Equal(0L, CLng(Scalar(lastDB, "SELECT COUNT(*) FROM GLDATTEMP")))
        Dim cur = Function(sAcct As String, sCol As String) CDbl(Scalar(thisDB, "SELECT " & sCol & " FROM SHACT WHERE ActAcct='" & sAcct & "'"))
        ' The 100 posted into last year becomes this year's beginning balance.
        Assert.Equal(100.0, cur("000-100-00000", "ActBeg"))
        ' The same 100 is recorded in this year's prior-year column for that month.
        Assert.Equal(100.0, cur("000-100-00000", "ActPrior" & m.g_CmpFYEnd.Month))
        Assert.Equal(100.0, cur("000-205-00000", "ActBeg"))
        ' This year's history stays empty, since the entry posts only into last year's file.
        Assert.Equal(0L, CLng(Scalar(thisDB, "SELECT COUNT(*) FROM SHDAT")))
        f.btnClose.PerformClick()
        Pump()
        ' Closing the form brings the program back to this year's company file.
        Assert.EndsWith(Path.GetFileName(thisDB), m.g_CompanyDBPath)
    End Sub

    ''' <summary>
    ''' Each opening of Year-End Journal Entry closes without leaving a form open, and the company
    ''' path is unchanged. Cancel stops at the warning, while OK goes on and reports that last
    ''' year's file is missing. That gives three messages in all, the missing file last.
    ''' </summary>
    <Fact>
    Public Sub YearEndJournalEntryClosesWhenItsWarningIsCancelledOrLastYearsFileIsMissing()
        Dim m = StartOnGL()
        ' The missing file's name is "C", the company number and the previous year.
        Dim lastFile = "C" & CompanyNo & (CInt(CompanyYear) - 1) & ".mdb"
        For Each a In {MsgBoxResult.Cancel, MsgBoxResult.Ok}
            Answer(a)
            DoubleClickNode(m.tvwGLUtil, "Year-End Journal Entry")
            Pump(10)
            Assert.Empty(Application.OpenForms.OfType(Of frmGLJournalEntry))
            Assert.EndsWith(Path.GetFileName(CompanyDB), m.g_CompanyDBPath)
        Next
        Assert.Equal("DataBase '" & lastFile & "' does not exist.", Messages.Last)
        Assert.Equal(3, Messages.Count)
    End Sub

    ''' <summary>
    ''' Index 0 of the month box clears all months, and it asks first. No keeps both history rows
    ''' and both deposits, and the question is the only message shown.
    ''' </summary>
    <Fact>
    Public Sub ClearTransactionsForAllMonthsAsksFirstAndKeepsThemOnNo()
        Dim m = StartOnGL()
        History("AR", Today, "000-100-00000", 10, 0)
        History("JC", Today, "000-100-00000", 0, 10)
        OnForm(Of frmGLClearTrans)(Sub(f)
                                       f.cboMonth.SelectedIndex = 0
                                       Answer(MsgBoxResult.No)
                                       f.btnOK.PerformClick()
                                       ClickLater(f.btnCancel)
                                   End Sub)
        DoubleClickNode(m.tvwGLUtil, "Clear Transactions")
        ' The question's text, spelling included, is compared exactly, and it is the only message.
        Assert.Equal({"Are you sure you want to clear all Tranactions?"}, Messages)
        Assert.Equal(2L, Count("SELECT COUNT(*) FROM SHDAT"))
        Assert.Equal(2L, Count("SELECT COUNT(*) FROM BRDeposits"))
    End Sub

End Class
