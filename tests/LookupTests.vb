Imports System.Reflection
Imports JobBooks101
Imports Janus.Windows.GridEX

''' <summary>
''' The lookup dialogs as the entry and maintenance forms open them (a lookup picture clicked, a grid
''' column's button): the lookup lists its table's rows, the user picks one (OK, or a double-click on
''' the row) and the caller's field gets the value as the caller reads it back.
''' </summary>
<Collection("UI")>
Public Class LookupTests

    ''' <summary>What a lookup listed, and the row the user then clicks and either OKs or double-clicks.</summary>
    Private Shared Sub Pick(ByVal grd As GridEX, ByVal btnOK As Button, ByVal sKey As String, ByVal sValue As String, ByVal listed As List(Of String), Optional ByVal bDoubleClick As Boolean = False)
        ' Records the key column of every listed row, joined with commas, before any pick; vendors
        ' 1 and 2 give "1,2", the form the tests' expected lists use.
        listed.Add(String.Join(",", grd.GetRows.Select(Function(r) CStr(r.Cells(sKey).Value))))
        ' The index into GetRows is reused as the row index of the inner grid, so both must list
        ' the rows in the same order.
        Dim i As Integer = Array.FindIndex(grd.GetRows, Function(r) CStr(r.Cells(sKey).Value) = sValue)
        ' The GridEX hosts a DataGridView as a child control, and the mouse events go to that
        ' inner grid.
        Dim dgv As DataGridView = grd.Controls.OfType(Of DataGridView).First
        ' The inner column is the one whose Tag is the GridEX column for sKey; with cutOverflow
        ' False, a partly visible cell still gives its full rectangle.
        Dim cell As Drawing.Rectangle = dgv.GetCellDisplayRectangle(dgv.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Tag Is grd.RootTable.Columns(sKey)).Index, i, False)
        ' Moves the cursor 3 pixels inside the cell's top-left corner, so code reading
        ' Cursor.Position sees the same point as the mouse events built below.
        Cursor.Position = dgv.PointToScreen(New Drawing.Point(cell.X + 3, cell.Y + 3))
        Dim at As New MouseEventArgs(MouseButtons.Left, 1, cell.X + 3, cell.Y + 3, 0)
        ' OnMouseDown and OnMouseUp are protected, so they are invoked through reflection, as a
        ' press and release at that point.
        GetType(DataGridView).GetMethod("OnMouseDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(dgv, {at})
        GetType(DataGridView).GetMethod("OnMouseUp", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(dgv, {at})
        If bDoubleClick Then
            ' A double-click on the selected row has to pick it without OK; the tests pass True
            ' for some lookups and OK for others.
            GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(dgv, {EventArgs.Empty})
        Else
            btnOK.PerformClick()
        End If
    End Sub

    ''' <summary>A double-click on the current row's cell of that column, as the user opens the column's lookup.</summary>
    Private Shared Sub ClickColumnButton(ByVal grd As GridEX, ByVal sKey As String)
        ' ClickColumnButton works on the inner grid, just as Pick does.
        Dim dgv As DataGridView = grd.Controls.OfType(Of DataGridView).First
        Dim col As GridEXColumn = grd.RootTable.Columns(sKey)
        Dim i As Integer = dgv.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Tag Is col).Index
        ' grd.Row is the GridEX's current row, so MoveToNewRecord must come first for the
        ' double-click to land on the new record's cell.
        GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(dgv, {New DataGridViewCellEventArgs(i, grd.Row)})
        ' Pumps so the lookup opened by the double-click runs and closes before the caller reads
        ' the cell.
        Pump()
    End Sub

    <Fact>
    Public Sub VendorDetailAndEnterInvoicesGetTheTermTheClassAndTheVendorPicked()
        Dim m = StartWithCompany()
        ' Two terms, and both vendors use term 1, so picking term 2 in the detail dialog shows a
        ' value that differs from the stored one.
        Query(CompanyDB, "INSERT INTO APTRM (TrmNo, TrmDesc) VALUES (1, 'Net 30'), (2, 'Net 10')")
        Query(CompanyDB, "INSERT INTO APWCL (WclClas, WclDesc) VALUES (5, 'Carpentry'), (8, 'Electrical')")
        Query(CompanyDB, "INSERT INTO APVEN (VenNo, VenName, VenTerm) VALUES (1, 'Acme Lumber', 1), (2, 'Bolt Supply', 1)")
        Dim listed As New List(Of String), got As New List(Of String)
        ' The handlers are set up before the clicks that open the lookups; listed fills in opening
        ' order (terms, class, vendor), giving "1,2", "5,8", "1,2".
        OnDialog(Of frmAPTermsLookup)(Sub(d) Pick(d.grdEX1, d.btnOK, "TrmNo", "2", listed))
        OnDialog(Of frmAPWCClassLookup)(Sub(d) Pick(d.grdEX1, d.btnOK, "WclClas", "8", listed, True))
        ' The vendor detail dialog is opened by Add on the vendor list; its pictures open the term
        ' and class lookups, and both fields are read before Cancel.
        OnDialog(Of frmAPVendorDetail)(Sub(d)
                                         RaiseClick(d.picTerms)
                                         RaiseClick(d.picCompClass)
                                         got.AddRange({d.txtTerms.Text, d.txtCompClass.Text})
                                         d.btnCancel.PerformClick()
                                     End Sub)
        DoubleClickNode(m.tvwAPMaint, "Vendors")
        RaiseClick(Forms.frmAPVendor.btnAdd)
        ' This handler serves the vendor lookup that the invoice entry form's picture opens.
        OnDialog(Of frmAPVendorLookup)(Sub(d) Pick(d.grdEX1, d.btnOK, "VenNo", "2", listed))
        DoubleClickNode(m.tvwAPEntry, "Enter Invoices/Manual Chks")
        RaiseClick(Forms.frmAPEnterInv.picVendorLookup)
        got.Add(Forms.frmAPEnterInv.txtVenNo.Text)
        Assert.Equal({"1,2", "5,8", "1,2"}, listed)
        Assert.Equal({"2", "8", "2"}, got)
    End Sub

    <Fact>
    Public Sub PostPaymentsGetsTheCustomerAndThePaymentCategoryPicked()
        Dim m = StartWithCompany()
        Query(CompanyDB, "INSERT INTO ArCus (CusNo, CusName) VALUES (120, 'Hill Homes'), (130, 'Oak Homes')")
        ' Code 10 has class 99 and codes 90 and 91 have class 500; the test expects the category
        ' lookup to list only "90,91".
        Query(CompanyDB, "INSERT INTO ArBillCod (BillCodNo, BillCodDesc, BillCodClass) VALUES (10, 'Framing', 99), (90, 'Payment', 500), (91, 'Credit', 500)")
        Dim listed As New List(Of String), got As New List(Of String)
        OnDialog(Of frmARCustLookup)(Sub(d) Pick(d.grdEX1, d.btnOK, "CusNo", "130", listed))
        OnDialog(Of frmARCategoryLookup)(Sub(d) Pick(d.grdEX1, d.btnOK, "BillCodNo", "91", listed, True))
        ' Post payments opens as a dialog from its navigator node; each lookup must fill both the
        ' number and its name field.
        OnDialog(Of frmARPostPmts)(Sub(f)
                                     RaiseClick(f.picCustLookup)
                                     RaiseClick(f.picCategory)
                                     got.AddRange({f.txtCustomer.Text, f.txtCustName.Text, f.txtCategory.Text, f.txtCatgDesc.Text})
                                     f.btnClose.PerformClick()
                                 End Sub)
        DoubleClickNode(m.tvwAREntry, "Post Pmts/Credits")
        Assert.Equal({"120,130", "90,91"}, listed)
        Assert.Equal({"130", "Oak Homes", "91", "Credit"}, got)
    End Sub

    <Fact>
    Public Sub JournalEntryGetsTheSourceAndTheAccountPicked()
        Dim m = StartWithCompany()
        Dim listed As New List(Of String)
        ' Sources and accounts here come from the company the program made; the expected lists are
        ' read back from GLSOR and from SHACT rows with ActType '0'.
        OnDialog(Of frmGLSrcLookup)(Sub(d) Pick(d.grdEX1, d.btnOK, "SorCode", "CS", listed))
        OnDialog(Of frmGLAcctLookup)(Sub(d) Pick(d.grdEX1, d.btnOK, "ActAcct", "000-350-00000", listed, True))
        DoubleClickNode(m.tvwGLEntry, "Journal Entry")
        Dim f = Forms.frmGLJournalEntry
        RaiseClick(f.picSrcLookup)
        ' The source field is left as the user leaves it before the grid row is started.
        Leave(f.txtSource)
        f.grdEX1.MoveToNewRecord()
        ClickColumnButton(f.grdEX1, "DatAcct")
        Assert.Equal({CStr(Scalar(CompanyDB, "SELECT group_concat(SorCode) FROM GLSOR")), CStr(Scalar(CompanyDB, "SELECT group_concat(ActAcct) FROM SHACT WHERE ActType='0'"))}, listed)
        Assert.Equal({"CS", "000-350-00000"}, {f.txtSource.Text, CStr(f.grdEX1.GetValue("DatAcct"))})
    End Sub

    <Fact>
    Public Sub WriteChecksAndCashReceiptsGetTheCheckingAccountPicked()
        Dim m = StartWithCompany()
        ' Adds checking account 2 beside account 1, which the lookup's "1,2" shows the
        ' program-made company already holds; Cash Receipts gets the account's GL number, Write
        ' Checks the account number.
        Query(CompanyDB, "INSERT INTO APCHK (ChkActNo, ChkDesc, ChkGlNo) VALUES (2, 'Payroll', '000-205-00000')")
        Dim listed As New List(Of String), got As New List(Of String)
        OnDialog(Of frmGNChkAcctLookup)(Sub(d) Pick(d.grdEX1, d.btnOK, "ChkActNo", "2", listed))
        DoubleClickNode(m.tvwAPChks, "Write Checks")
        RaiseClick(Forms.frmAPChks.picChkActLookup)
        got.Add(Forms.frmAPChks.txtChkAct.Text)
        DoubleClickNode(m.tvwGLEntry, "Cash Receipts")
        Dim f = Forms.frmGLCashReceipts
        ' The source is set before the new record, which the CheckingAccount column's lookup is
        ' opened on.
        f.cboSource.SelectedValue = "AR"
        f.grdEX1.MoveToNewRecord()
        ClickColumnButton(f.grdEX1, "CheckingAccount")
        got.Add(CStr(f.grdEX1.GetValue("CheckingAccount")))
        f.btnClose.PerformClick()
        Assert.Equal({"1,2", "1,2"}, listed)
        Assert.Equal({"2", "000-205-00000"}, got)
    End Sub

    <Fact>
    Public Sub JobPhaseDetailAndEnterJobCostsGetTheProjectTheJobAndThePhasePicked()
        Dim m = StartWithCompany()
        Query(CompanyDB, "INSERT INTO JCPRJ (PrjNo, PrjName) VALUES (3, 'Project 3'), (4, 'Project 4')")
        ' Jobs 42 and 43 belong to project 3 and 44 to project 4, so the expected "42,43" is
        ' project 3's jobs only.
        Query(CompanyDB, "INSERT INTO JCDES (DesPrNo, DesJbNo, DesName, DesPhase) VALUES (3, 42, 'Lot 5 Elm', 'Default'), (3, 43, 'Lot 6 Elm', 'Default'), (4, 44, 'Lot 1 Oak', 'Default')")
        ' This dictionary phase has SPhID 'Other', while the expected dictionary list takes only
        ' SPhID 'Default', so it must not be listed.
        Query(CompanyDB, "INSERT INTO JCSPH (SPhID, SPhPhNo, SPhDesc) VALUES ('Other', 999, 'Other work')")
        ' Job 42 has phases 100 and 200 and job 43 has 300; the phase lookup for project 3, job 42
        ' is expected to list "100,200".
        Query(CompanyDB, "INSERT INTO JCJPH (JPhPrNo, JPhJbNo, JPhPhNo, JPhDesc) VALUES (3, 42, 100, 'Permits'), (3, 42, 200, 'Lot Costs'), (3, 43, 300, 'Framing')")
        Dim listed As New List(Of String), got As New List(Of String)
        ' Each handler serves every opening of its lookup: the project and job lookups open in the
        ' detail dialog and again from the job cost grid, which gives six entries in listed.
        OnDialog(Of frmJCProjectLookup)(Sub(d) Pick(d.grdEX1, d.btnOK, "PrjNo", "3", listed))
        OnDialog(Of frmJCJobLookup)(Sub(d) Pick(d.grdEX1, d.btnOK, "DesJbNo", "42", listed, True))
        OnDialog(Of frmJCPhaseLookupDict)(Sub(d) Pick(d.grdEX1, d.btnOK, "SPhPhNo", "200", listed))
        OnDialog(Of frmJCPhaseLookup)(Sub(d) Pick(d.grdEX1, d.btnOK, "JPhPhNo", "200", listed, True))
        OnDialog(Of frmJCJobPhaseDetail)(Sub(d)
                                             RaiseClick(d.picProjLookup)
                                             RaiseClick(d.picJobLookup)
                                             RaiseClick(d.picPhaseLookup)
                                             got.AddRange({d.txtProjectNo.Text, d.txtJobNo.Text, d.txtJobName.Text, d.txtPhaseNo.Text, d.txtPhaseName.Text})
                                             d.btnCancel.PerformClick()
                                         End Sub)
        DoubleClickNode(m.tvwJCMaint, "Job Cost Phases (All Jobs)")
        RaiseClick(Forms.frmJCJobPhase.btnAdd)
        DoubleClickNode(m.tvwJCEntry, "Enter Job Costs")
        Dim f = Forms.frmJCDataEntry
        f.txtSource.Text = "JC"
        Leave(f.txtSource)
        f.grdEX1.MoveToNewRecord()
        ' Columns are opened in project, job, phase order, and each value is read right after its
        ' lookup closes; Convert.ToString turns a null cell into "".
        For Each sKey In {"DatPrNo", "DatJbNo", "DatPhNo"}
            ClickColumnButton(f.grdEX1, sKey)
            got.Add(Convert.ToString(f.grdEX1.GetValue(sKey)))
        Next
        Assert.Equal({"3,4", "42,43", CStr(Scalar(CompanyDB, "SELECT group_concat(SPhPhNo) FROM JCSPH WHERE SPhID='Default'")), "3,4", "42,43", "100,200"}, listed)
        Assert.Equal({"3", "42", "Lot 5 Elm", "200", "Lot Costs", "3", "42", "200"}, got)
    End Sub

End Class
