Imports JobBooks101.CometDatabaseDataSetTableAdapters
Imports JobBooks101.CometDatabaseDataSet
Imports System.IO
Imports System.Data
Imports System.Data.OleDb


''' <summary>
''' This form queues payment and credit entries in AREntry, then posts them to customers, invoices,
''' the ledger, deposits and jobs.
''' </summary>
Public Class frmARPostPmts

    ''' <summary>
    ''' Set by grdEX1_RowCheckStateChanged when a checked invoice already has one unposted entry.
    ''' </summary>
    Private bEditMode As Boolean = False

    Private bMultipleInv As Boolean = False                 ' Flag for when multiple invoices are selected
    ''' <summary>
    ''' Once True, this skips the remaining posting steps and the final update.
    ''' </summary>
    Private bPostError As Boolean = False
    ''' <summary>
    ''' Holds the unposted entries for the current operator, and is cleared at each post.
    ''' </summary>
    Private tmpAREntryDataTable As New DataTable
    Private RecCounter As Integer = 0           ' RecCounter for form variable for BR and SH transactions
    ''' <summary>
    ''' Set per entry during posting and read by UpdateJCDES.
    ''' </summary>
    Private tmpJCDESRow As JCDESRow
    Private strDeptNo As Integer = 0            ' Department number for job
    ''' <summary>
    ''' The EntId loaded into the fields for editing.
    ''' </summary>
    Private tmpAREntryID As Long = 0            ' Temp variable for AREnry ID being edited
    Private Sub frmARPostPmts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Fill DataSet tables
        Me.Cursor = Cursors.WaitCursor

        gfn_EnterTab(Me)

        ClearFormControls(Me)

        ' Clear all previous errors
        ErrorProvider1.Clear()

        ' The grid stays unbound until a customer is chosen.
        grdEX1.BoundMode = Janus.Windows.GridEX.BoundMode.Unbound
        
        datpkrDate.Value = Today

        ' Fill ARENTRY table
        daAREntryAdapter.Fill(frmMain.CometDataSet.AREntry)

        ' Fill ARCUS table if necessary
        If frmMain.CometDataSet.ArCus.Rows.Count = 0 Then
            daARCusAdapter.Fill(frmMain.CometDataSet.ArCus)
        End If

        ' Fill ARBILLCOD table if necessary
        If frmMain.CometDataSet.ArBillCod.Rows.Count = 0 Then
            daARBILLCODEAdapter.Fill(frmMain.CometDataSet.ArBillCod)
        End If

        ' Fill ARINVMASTER table if necessary
        If frmMain.CometDataSet.ArInvMaster.Count = 0 Then
            daARInvMasterAdapter.Fill(frmMain.CometDataSet.ArInvMaster)
        End If

        ' Fill ARDAT table if necessary
        If frmMain.CometDataSet.ARDAT.Count = 0 Then
            daARDatAdapter.Fill(frmMain.CometDataSet.ARDAT)
        End If

        ' Fill SHACT table if necessary
        If frmMain.CometDataSet.SHACT.Count = 0 Then
            daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
        End If

        ' Fill BRDeposits table if necessary
        If frmMain.CometDataSet.BRDeposits.Count = 0 Then
            daBRDepositsAdapter.Fill(frmMain.CometDataSet.BRDeposits)
        End If

        ' Fill JCDES Table if necessary
        If frmMain.CometDataSet.JCDES.Count = 0 Then
            daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
        End If

        ' Set initial focus
        txtCustomer.Select()

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub frmARPostPmts_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' The form is disposed once closed, so a new instance is needed to show it again.
        Me.Dispose()
    End Sub


    Private Sub picCustLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCustLookup.Click

        ' Specify the destination field for customer number
        frmARCustLookup.DestinationField = txtCustomer

        If frmARCustLookup.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtCustName.Text = frmARCustLookup.SelectedCustName
            ' Fill grid
            GetUnpaidInvoices()
        End If

        ' Because the form is showing as a dialog, a call to Dispose is needed to deallocate
        ' resources
        frmARCustLookup.Dispose()

        ' Required to bring focus back to this form
        Me.BringToFront()
        grdEX1.Focus()
    End Sub

    Private Sub txtCustomer_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCustomer.KeyDown

        If e.KeyCode = Keys.F5 Then
            ' Specify the destination field for customer number
            frmARCustLookup.DestinationField = txtCustomer

            If frmARCustLookup.ShowDialog() = Windows.Forms.DialogResult.OK Then
                txtCustName.Text = frmARCustLookup.SelectedCustName
                ' Fill grid
                GetUnpaidInvoices()
            End If

            ' Because the form is showing as a dialog, a call to Dispose is needed to deallocate
            ' resources
            frmARCustLookup.Dispose()

            ' Required to bring focus back to this form
            Me.BringToFront()
            grdEX1.Focus()
        End If

    End Sub

    Private Sub GetUnpaidInvoices()

        ' No invoice of this customer is ticked yet, so no entry is being edited
        bEditMode = False

        ' Fill the ARINVMASTER table based on customer number
        daARInvMasterAdapter.FillByInvCusNoDatPaid(frmMain.CometDataSet.ArInvMaster, CLng(txtCustomer.Value), False)

        ' Set binding for grid
        grdEX1.BoundMode = Janus.Windows.GridEX.BoundMode.Bound

        ' Populate the grid
        grdEX1.DataSource = "ArInvMaster"
        grdEX1.DataMember = "ArInvMaster"
        ' The grid binds to the DataSet shared through frmMain, so other forms using ArInvMaster
        ' see the same rows.
        grdEX1.SetDataBinding(frmMain.CometDataSet, "ArInvMaster")

        ' Setting Row to 0 gives CheckForUnpostedPayments a current row to read the customer
        ' number from.
        If grdEX1.RowCount <> 0 Then

            grdEX1.Row = 0

            CheckForUnpostedPayments()

        Else

            MsgBox("No open invoices exist for this client.", MsgBoxStyle.Information, "Open Invoices")
            txtCustomer.Select()

        End If

    End Sub

    Private Sub CheckForUnpostedPayments()
        Dim qryText As String = String.Empty
        Dim PmtAdapater As OleDbDataAdapter
        Dim PmtDataTable As New DataTable

        ' CLng keeps the value joined into the query numeric.
        qryText = "SELECT * FROM AREntry WHERE EntCusNo=" & CLng(grdEX1.CurrentRow.Cells("InvCusNo").Value) & " AND EntPost=False"
        PmtAdapater = New OleDbDataAdapter(qryText, frmMain.g_CompanyConnection)

        ' Fill the data table based on values being passed in
        PmtAdapater.Fill(PmtDataTable)

        ' Select All is disabled while the customer has unposted entries.
        If PmtDataTable.Rows.Count = 0 Then
            btnSelectAll.Enabled = True
        Else
            btnSelectAll.Enabled = False
        End If

    End Sub
    Private Sub txtCustomer_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCustomer.LostFocus

        Dim CustRow As ArCusRow

        ' Select All is re-enabled on leaving the box, and CheckForUnpostedPayments may disable it
        ' again.
        btnSelectAll.Enabled = True

        If txtCustomer.Value <> 0 Then

            CustRow = frmMain.CometDataSet.ArCus.FindByCusNo(txtCustomer.Value)

            If CustRow IsNot Nothing Then

                txtCustName.Text = GetDBValue(CustRow, "CusName")

                ' Fill grid
                GetUnpaidInvoices()

            Else

                ' Error; Client record not found for this entry
                txtCustName.Text = String.Empty
                ErrorProvider1.SetError(txtCustName, "Customer record not found.")

            End If

        End If

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()
    End Sub

    Private Sub picCategory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCategory.Click

        ' Specify the destination field for bill category number
        frmARCategoryLookup.DestinationField = txtCategory

        If frmARCategoryLookup.ShowDialog("Payments") = Windows.Forms.DialogResult.OK Then
            txtCatgDesc.Text = frmARCategoryLookup.SelectedCategory
            txtCatgDesc.Text = frmARCategoryLookup.SelectedCatgDesc
        End If

        ' Because the form is showing as a dialog, a call to Dispose is needed to deallocate
        ' resources
        frmARCategoryLookup.Dispose()

        ' Required to bring focus back to this form
        Me.BringToFront()

    End Sub

    Private Sub txtCategory_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCategory.KeyDown

        If e.KeyCode = Keys.F5 Then
            ' Specify the destination field for category number
            frmARCategoryLookup.DestinationField = txtCategory

            If frmARCategoryLookup.ShowDialog("Payments") = Windows.Forms.DialogResult.OK Then
                txtCatgDesc.Text = frmARCategoryLookup.SelectedCategory
                txtCatgDesc.Text = frmARCategoryLookup.SelectedCatgDesc
            End If

            ' Because the form is showing as a dialog, a call to Dispose is needed to deallocate
            ' resources
            frmARCategoryLookup.Dispose()

            ' Required to bring focus back to this form
            Me.BringToFront()
        End If

    End Sub

    Private Sub txtCategory_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCategory.LostFocus

        Dim BillCodRow As ArBillCodRow

        If txtCategory.Value <> 0 Then

            BillCodRow = frmMain.CometDataSet.ArBillCod.FindByBillCodNo(txtCategory.Value)

            If BillCodRow IsNot Nothing Then

                ' Check the category class
                If GetDBValue(BillCodRow, "BillCodClass") >= 99 Then
                    txtCatgDesc.Text = BillCodRow.BillCodDesc
                    ErrorProvider1.Clear()
                Else
                    txtCatgDesc.Text = String.Empty
                    ErrorProvider1.SetError(txtCatgDesc, "Only categories flagged as a payment, credit or write-off allowed.")
                    Exit Sub
                End If

            Else

                ' Error; Category record not found for this entry
                txtCatgDesc.Text = String.Empty
                ErrorProvider1.SetError(txtCatgDesc, "Category record not found.")

            End If


        End If

    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click

        AcceptEntries()

    End Sub

    Private Sub AcceptEntries()

        Dim CusRow As ArCusRow
        Dim CatRow As ArBillCodRow
        Dim RowArr() As Janus.Windows.GridEX.GridEXRow

        ' Data validation
        Me.Cursor = Cursors.WaitCursor
        btnAccept.Select()

        ' Customer Number must be entered
        If txtCustomer.Value = 0 Then
            ErrorProvider1.SetError(txtCustName, "Customer Number required.")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' Validate the existence of the Customer Number in ARCUS Table
        CusRow = frmMain.CometDataSet.ArCus.FindByCusNo(txtCustomer.Value)
        If CusRow Is Nothing Then
            ErrorProvider1.SetError(txtCustName, "Customer Number not found.")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' At least a single invoice from the grid must be checked
        RowArr = grdEX1.GetCheckedRows()
        If RowArr.Length = 0 Then
            ErrorProvider1.SetError(grdEX1, "At least one invoice must be selected for payment.")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        If RowArr.Length > 1 Then
            ' Multiple invoices selected
            bMultipleInv = True
        Else
            bMultipleInv = False
        End If

        ' Date: cannot be before the begining of the active fiscal year
        If datpkrDate.Value <= frmMain.g_CmpFYStart Then
            ErrorProvider1.SetError(datpkrDate, "Payment Date must be within the Fiscal Period or Period 13.")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' Date: cannot be after period 13 cutoff
        If datpkrDate.Value >= frmMain.g_CmpPeriod13Cutoff Then
            ErrorProvider1.SetError(datpkrDate, "Payment Date must be within the Fiscal Period or Period 13.")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' Category number must be entered
        If txtCategory.Value = 0 Then
            ErrorProvider1.SetError(txtCatgDesc, "Category Number required.")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' Validate the existence of the Category Number in ARBILLCOD Table
        CatRow = frmMain.CometDataSet.ArBillCod.FindByBillCodNo(txtCategory.Value)
        If CatRow Is Nothing Then
            ErrorProvider1.SetError(txtCatgDesc, "Category Number not found.")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' Check/Reference No. cannot be blank
        If txtChkNo.Text = String.Empty Then
            ErrorProvider1.SetError(txtChkNo, "Check/Reference Number required.")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' Amount cannot be blank or zero
        If StripChar(txtAmt.Value, "Plus Sign") = 0 Then
            ErrorProvider1.SetError(txtAmt, "Amount required.")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        ' The amount is compared against the sum of the open balances of the checked rows.
        If txtAmt.Value > txtTotalSelected.Value Then
            ErrorProvider1.SetError(txtAmt, "Payment amount cannot exceed selected invoice total.")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        ' Multiple invoices selected
        If bMultipleInv And txtTotalSelected.Value <> StripChar(txtAmt.Value, "Plus Sign") Then
            MsgBox("When selecting multiple invoices, Payment Amount must match the Total Selected Amount.", MsgBoxStyle.Critical, "Payment Amount")
            ErrorProvider1.SetError(txtAmt, "Payment amount.")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        AcceptRoutine()

    End Sub

    Private Sub AcceptRoutine()

        ' Edit mode is for one invoice: with several checked, each gets an entry of its own
        If Not bEditMode Or bMultipleInv Then

            ' Add an AREntry Record for each selected invoice

            ' Get all the checked invoices to be processed for payment
            Dim RowArr() As Janus.Windows.GridEX.GridEXRow = grdEX1.GetCheckedRows()

            ' Ensure at least one invoice is checked
            If RowArr.Length > 0 Then

                ' One AREntry is added per checked invoice, each marked unposted, and they are all
                ' written by the single Update below.
                For Each row As Janus.Windows.GridEX.GridEXRow In RowArr

                    ' Create a new AREntry datarow instance
                    Dim AREntryDataRow As DataRow = frmMain.CometDataSet.AREntry.NewRow

                    AREntryDataRow("EntInvDate") = datpkrDate.Value
                    AREntryDataRow("EntCusNo") = row.Cells("InvCusNo").Value
                    AREntryDataRow("EntProjNo") = row.Cells("PrjNo").Value
                    AREntryDataRow("EntJobNo") = row.Cells("JobNo").Value
                    AREntryDataRow("EntInvNo") = row.Cells("InvNo").Value
                    AREntryDataRow("EntRefNo") = txtChkNo.Text
                    AREntryDataRow("EntPONo") = row.Cells("PoOrder").Value
                    AREntryDataRow("EntBillCatNo") = txtCategory.Value
                    AREntryDataRow("EntBillDesc") = txtCatgDesc.Text
                   
                    ' Handle total selected and individual payments of invoices
                    If bMultipleInv Then
                        AREntryDataRow("EntAmt") = row.Cells("DatInvBal").Value
                    Else
                        AREntryDataRow("EntAmt") = txtAmt.Value
                    End If
                    If txtComment.Text = String.Empty Then
                        ' A blank comment is stored as "Payment".
                        AREntryDataRow("EntComment") = "Payment"
                    Else
                        AREntryDataRow("EntComment") = txtComment.Text
                    End If

                    AREntryDataRow("EntStateNo") = row.Cells("Statetax").Value
                    AREntryDataRow("EntCountyNo") = row.Cells("CntyTax").Value
                    AREntryDataRow("EntTaxAmt") = row.Cells("InvSaleTax").Value
                    AREntryDataRow("EntPost") = False

                    AREntryDataRow("EntOptrId") = frmMain.g_UserIDLoggedIn

                    frmMain.CometDataSet.AREntry.Rows.Add(AREntryDataRow)

                Next

                Try
                    ' Push changes to source table
                    daAREntryAdapter.Update(frmMain.CometDataSet.AREntry)
                    frmMain.CometDataSet.AREntry.AcceptChanges()
                Catch ex As Exception
                    MsgBox("Accept payment failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Accept Payment")
                End Try

            End If

        Else

            ' Edit existing AREntry (1 invoice selected)

            ' Get all the checked invoices to be processed
            Dim RowArr() As Janus.Windows.GridEX.GridEXRow = grdEX1.GetCheckedRows()

            ' Ensure at least one invoice is checked
            If RowArr.Length > 0 Then

                For Each row As Janus.Windows.GridEX.GridEXRow In RowArr

                    ' Update the currently edited AREntry record
                    Dim AREntryRow As AREntryRow = frmMain.CometDataSet.AREntry.FindByEntId(tmpAREntryID)

                    If AREntryRow IsNot Nothing Then

                        ' Editing changes only the date, category, reference, amount and comment.
                        ' The customer, invoice and job stay as entered.
                        AREntryRow.EntInvDate = datpkrDate.Value
                        AREntryRow.EntBillCatNo = txtCategory.Value
                        AREntryRow.EntBillDesc = txtCatgDesc.Text
                        AREntryRow.EntRefNo = txtChkNo.Text
                        AREntryRow.EntAmt = txtAmt.Value
                        AREntryRow.EntComment = txtComment.Text

                    End If

                    Try
                        ' Push changes to source table
                        daAREntryAdapter.Update(frmMain.CometDataSet.AREntry)
                        frmMain.CometDataSet.AREntry.AcceptChanges()
                    Catch ex As Exception
                        MsgBox("Update of payment failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Accept Payment")
                    End Try

                Next

            End If

        End If

        ' Now clear form fields for re-entry

        txtCustomer.Value = 0
        txtCustName.Text = String.Empty
        grdEX1.BoundMode = Janus.Windows.GridEX.BoundMode.Unbound
        txtCategory.Value = 0
        txtCatgDesc.Text = String.Empty
        txtChkNo.Text = String.Empty
        txtAmt.Value = 0.0
        txtComment.Text = String.Empty
        txtTotalSelected.Value = 0.0

        ' Force error provider to clear from any previous validation problems
        ErrorProvider1.Clear()

        ' Set initial focus
        txtCustomer.Select()

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub txtAmt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAmt.KeyPress

        ' The "+" key accepts the entry from the amount, check number and comment boxes.
        If e.KeyChar = "+" Then

            AcceptEntries()

        End If

    End Sub

    Private Sub txtComment_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtComment.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' Enter moves to the next field instead of being handled by the text box.
            SendKeys.Send("{TAB}")
            e.Handled = True
        ElseIf e.KeyCode = Keys.Add Then
            ' Keys.Add on the numeric keypad can leave a "+" in the comment text, so it is
            ' stripped here.
            txtComment.Text = StripChar(txtComment.Text, "Plus Sign")
        End If

    End Sub

    Private Sub txtComment_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtComment.KeyPress

        If e.KeyChar = "+" Then

            ' Strip plus sign from existing text if there is any from an edit
            txtComment.Text = StripChar(txtComment.Text, "Plus Sign")

            AcceptEntries()

        End If

    End Sub

    Private Sub txtChkNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtChkNo.KeyDown

        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
            e.Handled = True
        End If

    End Sub

    Private Sub txtChkNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtChkNo.KeyPress

        If e.KeyChar = "+" Then

            AcceptEntries()

        End If

    End Sub

    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click

        Me.Cursor = Cursors.WaitCursor

        ' Make sure there are invoices listed to select at all
        If grdEX1.RowCount = 0 Then
            MsgBox("No open invoices listed.", MsgBoxStyle.Exclamation, "Select All")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' Every row is checked and the total is then rebuilt from scratch, rather than relying on
        ' per-row adjustments.
        For i As Integer = 0 To grdEX1.RowCount - 1
            grdEX1.GetRow(i).BeginEdit()
            grdEX1.GetRow(i).IsChecked = True
            grdEX1.GetRow(i).EndEdit()
        Next

        ' Update total
        UpdateTotalSelected()

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btnUnselectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnselectAll.Click

        Me.Cursor = Cursors.WaitCursor

        ' Make sure there are invoices listed to select at all
        If grdEX1.RowCount = 0 Then
            MsgBox("No open invoices listed.", MsgBoxStyle.Exclamation, "Select All")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        For i As Integer = 0 To grdEX1.RowCount - 1
            grdEX1.GetRow(i).BeginEdit()
            grdEX1.GetRow(i).IsChecked = False
            grdEX1.GetRow(i).EndEdit()
        Next

        ' Unchecking every row always makes the total zero.
        txtTotalSelected.Value = 0.0

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub UpdateTotalSelected()

        Dim RowArr() As Janus.Windows.GridEX.GridEXRow
        Dim RunningTotal As Decimal = 0

        RunningTotal = 0

        RowArr = grdEX1.GetCheckedRows()

        ' Make sure at least a single invoice is selected
        If RowArr.Length > 0 Then

            For Each row As Janus.Windows.GridEX.GridEXRow In RowArr
                ' Balances are summed, not invoice totals. With nothing checked, the total box is
                ' left as it was.
                RunningTotal += CDec(row.Cells("DatInvBal").Value)
            Next

            txtTotalSelected.Value = RunningTotal

        End If

    End Sub
    Private Sub grdEX1_RowCheckStateChanged(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowCheckStateChangeEventArgs) Handles grdEX1.RowCheckStateChanged
        Me.Cursor = Cursors.WaitCursor

        ' Check to see if the invoice being edited is already here, if so get to edit it
        If e.CheckState = Janus.Windows.GridEX.RowCheckState.Checked Then

            Dim qryText As String = String.Empty
            Dim PmtAdapater As OleDbDataAdapter
            Dim PmtDataTable As New DataTable

            ' An invoice with exactly one unposted entry switches the form into edit mode for that
            ' entry. Zero entries or several entries leave it in add mode.
            qryText = "SELECT * FROM AREntry WHERE EntInvNo=? AND EntPost=False"
            PmtAdapater = New OleDbDataAdapter(qryText, frmMain.g_CompanyConnection)
            PmtAdapater.SelectCommand.Parameters.AddWithValue("@EntInvNo", If(e.Row.Cells("InvNo").Value, String.Empty))

            ' Empty this datatable
            PmtDataTable.Clear()

            ' Fill the data table based on values being passed in
            PmtAdapater.Fill(PmtDataTable)

            If PmtDataTable.Rows.Count = 1 Then
                bEditMode = True
                ' This keeps the key of the entry being edited. AcceptRoutine finds the row again
                ' with FindByEntId when bEditMode is True.
                tmpAREntryID = PmtDataTable.Rows(0)("EntId").ToString
                ' Loading up data information from AREntry table
                datpkrDate.Value = CDate(PmtDataTable.Rows(0)("EntInvDate").ToString)
                txtCategory.Value = CLng(PmtDataTable.Rows(0)("EntBillCatNo").ToString)
                txtCatgDesc.Text = PmtDataTable.Rows(0)("EntBillDesc").ToString
                txtChkNo.Text = PmtDataTable.Rows(0)("EntRefNo").ToString
                txtAmt.Value = CDec(PmtDataTable.Rows(0)("EntAmt").ToString)
                txtComment.Text = PmtDataTable.Rows(0)("EntComment").ToString

            Else
                bEditMode = False
            End If

        End If

        If e.CheckState = Janus.Windows.GridEX.RowCheckState.Checked Then
            ' The running total is adjusted by the balance of the row whose check state changed,
            ' which need not be the grid's current row.
            txtTotalSelected.Value += CDec(e.Row.Cells("DatInvBal").Value)
        Else
            txtTotalSelected.Value -= CDec(e.Row.Cells("DatInvBal").Value)
        End If

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub txtChkNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChkNo.LostFocus

        txtChkNo.Text = StripChar(txtChkNo.Text, "Plus Sign")

    End Sub

    Private Sub txtComment_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtComment.LostFocus

        txtComment.Text = StripChar(txtComment.Text, "Plus Sign")

    End Sub

    Private Sub datpkrDate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles datpkrDate.KeyDown

        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
            e.Handled = True
        End If

    End Sub

    Private Sub GetNeededJCDESDetails(ByVal Project As String, ByVal Job As Long)


        ' Find related department number for project and job number
        tmpJCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(Project, Job)
        ' When no job row exists, strDeptNo keeps its previous value.
        If tmpJCDESRow IsNot Nothing Then
            strDeptNo = GetDBValue(tmpJCDESRow, "DesDeptNo")
        End If

    End Sub

    Private Sub btnPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPost.Click

        Me.Cursor = Cursors.WaitCursor

        Dim qryText As String = String.Empty
        Dim PostingAdapater As OleDbDataAdapter
        Dim PostEntryIndex As Integer
        Dim PostEntryCount As Integer

        ' Clear from previous posting if necessary
        tmpAREntryDataTable.Clear()

        ' Query to get all unposted entries for this user
        qryText = "SELECT * FROM AREntry WHERE EntPost=False AND EntOptrId=?"
        PostingAdapater = New OleDbDataAdapter(qryText, frmMain.g_CompanyConnection)
        ' OleDb binds "?" parameters by position. The parameter name is not matched to the query.
        PostingAdapater.SelectCommand.Parameters.AddWithValue("@EntOptrId", If(frmMain.g_UserIDLoggedIn, String.Empty))

        ' Fill the data table based on values being passed in
        PostingAdapater.Fill(tmpAREntryDataTable)

        If tmpAREntryDataTable.Rows.Count = 0 Then

            ' No entries to post
            Me.Cursor = Cursors.Default()
            MsgBox("There are no unposted payments/credits for your User ID.", MsgBoxStyle.Exclamation, "Post Payments")
            Exit Sub

        End If

        ' The entries may be for several customers, and choosing a customer refilled ArInvMaster with that
        ' customer's invoices only: load them all for UpdateARINVMASTER
        daARInvMasterAdapter.Fill(frmMain.CometDataSet.ArInvMaster)

        ' Fillout RecCounter variable
        Dim RecMaxCount = daBRDepositsAdapter.GetMaxRecCounter

        ' An empty result means BRDeposits has no counter yet, so numbering starts from 0 and the
        ' first row gets 1.
        If RecMaxCount.ToString <> String.Empty Then
            RecCounter = daBRDepositsAdapter.GetMaxRecCounter
        Else
            RecCounter = 0
        End If

        PostEntryIndex = 0
        PostEntryCount = 0
        bPostError = False

        ' Each entry runs its steps in this order. Once bPostError is set, the remaining steps are
        ' skipped. Until the final update, changes stay in frmMain.CometDataSet and nothing is
        ' sent to the database.
        For PostEntryIndex = 1 To tmpAREntryDataTable.Rows.Count

            ' Get appropriate related JCDES details to avoid redundant calls to database
            ' afterwards if necessary
            strDeptNo = 0
            If tmpAREntryDataTable.Rows(PostEntryIndex - 1)("EntProjNo").ToString <> "0" And CLng(tmpAREntryDataTable.Rows(PostEntryIndex - 1)("EntJobNo").ToString) <> 0 Then
                GetNeededJCDESDetails(tmpAREntryDataTable.Rows(PostEntryIndex - 1)("EntProjNo").ToString, CLng(tmpAREntryDataTable.Rows(PostEntryIndex - 1)("EntJobNo").ToString))
                If tmpJCDESRow Is Nothing Then
                    Me.Cursor = Cursors.Default
                    MsgBox("Invoice " & tmpAREntryDataTable.Rows(PostEntryIndex - 1)("EntInvNo").ToString & " was created for a job that does not exist anymore. It cannot be posted.", MsgBoxStyle.Critical, "Job Not Found")
                    ' Exit For does not set bPostError. Entries processed before this one are
                    ' still written by the final update.
                    Exit For
                End If
            End If

            ' shdat and brdeposits
            If bPostError = False Then
                UpdateSHDATandBRDEPOSITS(tmpAREntryDataTable.Rows(PostEntryIndex - 1), tmpAREntryDataTable.Rows(PostEntryIndex - 1)("EntCusNo").ToString)
            End If

            ' arcus
            If bPostError = False Then
                UpdateARCUS(CLng(tmpAREntryDataTable.Rows(PostEntryIndex - 1)("EntCusNo").ToString), CDec(tmpAREntryDataTable.Rows(PostEntryIndex - 1)("EntAmt").ToString), CDate(tmpAREntryDataTable.Rows(PostEntryIndex - 1)("EntInvDate").ToString))
            End If

            ' arinvmaster
            If bPostError = False Then
                UpdateARINVMASTER(tmpAREntryDataTable.Rows(PostEntryIndex - 1)("EntInvNo").ToString, CDec(tmpAREntryDataTable.Rows(PostEntryIndex - 1)("EntAmt").ToString))
            End If

            ' ardat
            If bPostError = False Then
                UpdateARDAT(tmpAREntryDataTable.Rows(PostEntryIndex - 1)("EntInvNo").ToString)
            End If

            ' jcdes
            If bPostError = False Then
                If tmpAREntryDataTable.Rows(PostEntryIndex - 1)("EntProjNo").ToString <> "0" And CLng(tmpAREntryDataTable.Rows(PostEntryIndex - 1)("EntJobNo").ToString) <> 0 Then
                    UpdateJCDES(tmpAREntryDataTable.Rows(PostEntryIndex - 1)("EntProjNo").ToString, CLng(tmpAREntryDataTable.Rows(PostEntryIndex - 1)("EntJobNo").ToString), CDec(tmpAREntryDataTable.Rows(PostEntryIndex - 1)("EntAmt").ToString), CLng(tmpAREntryDataTable.Rows(PostEntryIndex - 1)("EntBillCatNo").ToString))
                End If
            End If

            ' arjcjtd
            If bPostError = False Then
                UpdateARJCJTD(tmpAREntryDataTable.Rows(PostEntryIndex - 1))
            End If

            ' aresntry
            If bPostError = False Then
                UpdateAREntry(tmpAREntryDataTable.Rows(PostEntryIndex - 1))
            End If

            PostEntryCount += 1

        Next

        ' Final update if necessary
        If bPostError = False Then

            Try
                ' Final update
                daARInvMasterAdapter.Update(frmMain.CometDataSet.ArInvMaster)
                daARCusAdapter.Update(frmMain.CometDataSet.ArCus)
                daARDatAdapter.Update(frmMain.CometDataSet.ARDAT)
                daJCDESAdapter.Update(frmMain.CometDataSet.JCDES)
                daARJCJTDAdapter.Update(frmMain.CometDataSet.ARJCJTD)
                daSHACTAdapter.Update(frmMain.CometDataSet.SHACT)
                daSHDATAdapter.Update(frmMain.CometDataSet.SHDAT)
                daBRDepositsAdapter.Update(frmMain.CometDataSet.BRDeposits)
                daAREntryAdapter.Update(frmMain.CometDataSet.AREntry)

                frmMain.CometDataSet.ArInvMaster.AcceptChanges()
                frmMain.CometDataSet.ArCus.AcceptChanges()
                frmMain.CometDataSet.ARDAT.AcceptChanges()
                frmMain.CometDataSet.JCDES.AcceptChanges()
                frmMain.CometDataSet.ARJCJTD.AcceptChanges()
                frmMain.CometDataSet.SHACT.AcceptChanges()
                frmMain.CometDataSet.SHDAT.AcceptChanges()
                frmMain.CometDataSet.BRDeposits.AcceptChanges()
                frmMain.CometDataSet.AREntry.AcceptChanges()

                Me.Cursor = Cursors.Default
                MsgBox(CStr(PostEntryCount) & " payment(s) posted successfully.", MsgBoxStyle.Information, "Post Payments/Credits")
                ' Prepare UI for other work
                txtCustomer.SelectAll()
                txtTotalSelected.Value = 0.0

            Catch ex As Exception
                bPostError = True
                Me.Cursor = Cursors.Default
                MsgBox("Error updating files: " & ex.Message, MsgBoxStyle.Critical, "Post Error")
            End Try

            
        Else

            ' Error
            Me.Cursor = Cursors.Default
            MsgBox("Error posting payments/credits.", MsgBoxStyle.Information, "Post Payments/Credits")

        End If

        ' A failed post leaves none of its changes in the shared tables
        If bPostError = True Then
            frmMain.CometDataSet.ArInvMaster.RejectChanges()
            frmMain.CometDataSet.ArCus.RejectChanges()
            frmMain.CometDataSet.ARDAT.RejectChanges()
            frmMain.CometDataSet.JCDES.RejectChanges()
            frmMain.CometDataSet.ARJCJTD.RejectChanges()
            frmMain.CometDataSet.SHACT.RejectChanges()
            frmMain.CometDataSet.SHDAT.RejectChanges()
            frmMain.CometDataSet.BRDeposits.RejectChanges()
            frmMain.CometDataSet.AREntry.RejectChanges()
        End If

    End Sub


    Private Sub UpdateSHDATandBRDEPOSITS(ByVal row As DataRow, ByVal CustName As String)

        Dim tmpSHDATCreditRow As SHDATRow
        Dim tmpSHDATDebitRow As SHDATRow
        Dim tmpSHDATDebitRowAmount As Double = 0
        Dim tmpSHDATCreditRowAmount As Double = 0
        Dim strActNo As String = String.Empty
        Dim tmpSHACTDebitRow As SHACTRow
        Dim tmpSHACTCreditRow As SHACTRow
        Dim tmpSHDATDebitCreditActNo As String = String.Empty
        Dim tmpSHDATCreditPeriod As String = String.Empty
        Dim tmpSHDATDebitPeriod As String = String.Empty
        Dim BRDebitRow As BRDepositsRow
        Dim BRCreditRow As BRDepositsRow


        ' Debit AR Control account and Credit Income or Prepaid Income accounts

        ' Increment RecCounter
        RecCounter += 1

        ' Get the posting accounts from the setup table
        Dim BillCodRow As ArBillCodRow = frmMain.CometDataSet.ArBillCod.FindByBillCodNo(CInt(row("EntBillCatNo").ToString))

        If BillCodRow IsNot Nothing Then
            If GetDBValue(BillCodRow, "BillCodClass") = 600 Then
                If GetDBValue(BillCodRow, "BillCodRevByJob") = True Then
                    ' Class 600 categories with revenue by job build the account from three parts:
                    ' the department as three digits, characters 5 to 7 of BillCodOffsetAct, and
                    ' the job as five digits. For example, department 12, offset "110-401-00000"
                    ' and job 345 give "012-401-00345". The offset account must be at least 7
                    ' characters long, or Substring throws.
                    strActNo = Format(strDeptNo, "000") & "-" & BillCodRow.BillCodOffsetAct.Substring(4, 3) & "-" & Format(row("EntJobNo"), "00000")
                Else
                    strActNo = GetDBValue(BillCodRow, "BillCodPostAcc")
                End If
            Else
                strActNo = GetDBValue(BillCodRow, "BillCodPostAcc")
            End If
            tmpSHDATDebitCreditActNo = GetDBValue(BillCodRow, "BillCodOffsetAct")
        Else
            bPostError = True
            Me.Cursor = Cursors.Default
            MsgBox("Error updating SHDAT and BRDEPOSITS.", MsgBoxStyle.Critical, "Post Error")
            MsgBox("Billing Category " & row("EntBillCatNo").ToString & " does not exist.", MsgBoxStyle.Critical, "Post Error")
            Exit Sub
        End If


        ' Get the SHACT row properties for increasement or decreasement of amounts
        tmpSHACTDebitRow = frmMain.CometDataSet.SHACT.FindByActAcct(strActNo)
        If tmpSHACTDebitRow IsNot Nothing Then

            ' Only accounts with ActType "0" take postings. Any other type sets bPostError and
            ' stops this entry before any ledger or deposit row is added.
            If tmpSHACTDebitRow.ActType = "0" Then
                ' Set to zero here, since this section of code cannot check for this
                tmpSHDATDebitRowAmount = 0
                tmpSHDATCreditRowAmount = 0
                tmpSHDATCreditPeriod = ""

                ' The sign depends on the account group. Groups 0 and 4 go up by the amount and
                ' groups 1 to 3 go down. Any other group adds 0 to the balance, but the SHDAT and
                ' BRDeposits rows are still added below.
                Select Case tmpSHACTDebitRow.ActGroup
                    Case 0, 4
                        tmpSHDATDebitRowAmount += CDec(row("EntAmt").ToString)
                    Case 1, 2, 3
                        tmpSHDATDebitRowAmount -= CDec(row("EntAmt").ToString)
                End Select

                ' The result names the balance column to change. "NoMatch" skips the balance and
                ' YTD update for this side only. Posting carries on and the ledger rows are still
                ' written.
                tmpSHDATCreditPeriod = GetActBalnNo(CDate(row("EntInvDate").ToString))
                If tmpSHDATCreditPeriod <> "NoMatch" Then
                    tmpSHACTDebitRow.Item(tmpSHDATCreditPeriod) += tmpSHDATDebitRowAmount
                    UpdateYTDProfit(strActNo, CDec(row("EntAmt").ToString), True, CDate(row("EntInvDate").ToString))
                End If

            Else
                bPostError = True
                Me.Cursor = Cursors.Default
                MsgBox("Invoice " & row("EntInvNo").ToString & vbCrLf & "Account '" & strActNo & "' is not a postable account.", MsgBoxStyle.Critical, "Validation Error")
                Exit Sub
            End If

        Else
            bPostError = True
            Me.Cursor = Cursors.Default
            MsgBox("Invoice " & row("EntInvNo").ToString & vbCrLf & "Account '" & strActNo & "' Not Found.", MsgBoxStyle.Critical, "Validation Error")
            Exit Sub
        End If


        ' Get the SHACT row properties for increasement or decreasement of amounts
        tmpSHACTCreditRow = frmMain.CometDataSet.SHACT.FindByActAcct(tmpSHDATDebitCreditActNo)
        If tmpSHACTCreditRow IsNot Nothing Then

            If tmpSHACTCreditRow.ActType = "0" Then
                ' Fill in the amount for crediting of sales cost revenue
                ' Set to zero here, since this section of code cannot check for this
                tmpSHDATCreditRowAmount = 0
                tmpSHDATDebitRowAmount = 0
                tmpSHDATDebitPeriod = ""

                ' This is the mirror of the debit side: groups 0 and 4 go down and groups 1 to 3
                ' go up, so both sides move by the same amount in opposite directions.
                Select Case tmpSHACTCreditRow.ActGroup
                    Case 0, 4
                        tmpSHDATCreditRowAmount -= CDec(row("EntAmt").ToString)
                    Case 1, 2, 3
                        tmpSHDATCreditRowAmount += CDec(row("EntAmt").ToString)
                End Select

                tmpSHDATDebitPeriod = GetActBalnNo(CDate(row("EntInvDate").ToString))
                If tmpSHDATDebitPeriod <> "NoMatch" Then
                    tmpSHACTCreditRow.Item(tmpSHDATDebitPeriod) += tmpSHDATCreditRowAmount
                    UpdateYTDProfit(tmpSHDATDebitCreditActNo, CDec(row("EntAmt").ToString), False, CDate(row("EntInvDate").ToString))
                End If

            Else
                bPostError = True
                Me.Cursor = Cursors.Default
                MsgBox("Invoice " & row("EntInvNo").ToString & vbCrLf & "Account '" & tmpSHDATDebitCreditActNo & "' is not a postable account.", MsgBoxStyle.Critical, "Validation Error")
                Exit Sub
            End If


        Else
            bPostError = True
            Me.Cursor = Cursors.Default
            MsgBox("Error: Account '" & tmpSHDATDebitCreditActNo & "' Not Found.", MsgBoxStyle.Critical, "Validation Error")
            Exit Sub
        End If


        ' Add SHDAT record for AR Control
        tmpSHDATDebitRow = frmMain.CometDataSet.SHDAT.NewSHDATRow
        With tmpSHDATDebitRow
            .DatSor = "AR"
            .DatDate = CDate(row("EntInvDate").ToString)
            .DatRefr = row("EntInvNo").ToString
            .DatAcct = strActNo
            .DatDbit = CDec(row("EntAmt").ToString)
            .DatCrdt = 0
            .DatComnt = CustName
            .RecCounter = RecCounter
            .PostedFrom = "ARPostPmts"
        End With
        frmMain.CometDataSet.SHDAT.AddSHDATRow(tmpSHDATDebitRow)

        ' Add SHDAT record for Income Acct
        tmpSHDATCreditRow = frmMain.CometDataSet.SHDAT.NewSHDATRow
        With tmpSHDATCreditRow
            .DatSor = "AR"
            .DatDate = CDate(row("EntInvDate").ToString)
            .DatRefr = row("EntInvNo").ToString
            .DatAcct = tmpSHDATDebitCreditActNo
            .DatDbit = 0
            .DatCrdt = CDec(row("EntAmt").ToString)
            .DatComnt = CustName
            ' The credit rows take the number after the debit rows, so each SHDAT or BRDeposits
            ' pair shares a counter sequence. The increment at the end of this Sub keeps the next
            ' entry from reusing RecCounter + 1.
            .RecCounter = RecCounter + 1
            .PostedFrom = "ARPostPmts"
        End With
        frmMain.CometDataSet.SHDAT.AddSHDATRow(tmpSHDATCreditRow)


        ' Add BR record for BrDeposits Table (Debit) for AR Control
        BRDebitRow = frmMain.CometDataSet.BRDeposits.NewBRDepositsRow
        With BRDebitRow
            .BRSor = "AR"
            .BRDate = CDate(row("EntInvDate").ToString)
            .BRRefr = row("EntInvNo").ToString
            .BRAcct = strActNo
            .BRDbit = CDec(row("EntAmt").ToString)
            .BRCrdt = 0
            .BRComnt = CustName
            .BRRecCounter = RecCounter
            .PostedFrom = "ARPostPmts"
        End With
        frmMain.CometDataSet.BRDeposits.AddBRDepositsRow(BRDebitRow)

        ' Add BR record for BrDeposits Table (Credit) for Income Acct
        BRCreditRow = frmMain.CometDataSet.BRDeposits.NewBRDepositsRow
        With BRCreditRow
            .BRSor = "AR"
            .BRDate = CDate(row("EntInvDate").ToString)
            .BRRefr = row("EntInvNo").ToString
            .BRAcct = tmpSHDATDebitCreditActNo
            .BRDbit = 0
            .BRCrdt = CDec(row("EntAmt").ToString)
            .BRComnt = CustName
            .BRRecCounter = RecCounter + 1
            .PostedFrom = "ARPostPmts"
        End With
        frmMain.CometDataSet.BRDeposits.AddBRDepositsRow(BRCreditRow)

        ' Incremement RecCounter
        RecCounter += 1

    End Sub

    Private Function GetActBalnNo(ByVal DatDate As Date) As String

        If DatDate >= frmMain.g_CmpFYStart And DatDate <= frmMain.g_CmpFYEnd Then
            ' The column is chosen by calendar month, not by fiscal period. A March date inside
            ' the fiscal year always maps to "ActBaln3", whatever month the year starts in.
            GetActBalnNo = "ActBaln" & Month(DatDate).ToString
        ElseIf DatDate > frmMain.g_CmpFYEnd And DatDate <= frmMain.g_CmpPeriod13Cutoff Then
            GetActBalnNo = "ActBaln13"
        Else
            GetActBalnNo = "NoMatch"
        End If

    End Function

    Private Sub UpdateARCUS(ByVal CustNo As Long, ByVal InvAmount As Decimal, ByVal InvDate As Date)

        Dim CustRow As ArCusRow

        CustRow = frmMain.CometDataSet.ArCus.FindByCusNo(CustNo)

        ' A customer not found in ArCus is skipped without setting bPostError.
        If CustRow IsNot Nothing Then
            With CustRow
                .CusPayment += InvAmount
                .CusPaydate = InvDate
            End With
        End If

    End Sub

    Private Sub UpdateARINVMASTER(ByVal InvNo As String, ByVal PmtAmount As Decimal)

        Dim tmpARINVMASTERRow As ArInvMasterRow

        tmpARINVMASTERRow = frmMain.CometDataSet.ArInvMaster.FindByInvNo(InvNo)

        With tmpARINVMASTERRow
            ' An exact match marks the invoice paid with a zero balance. Any other amount is
            ' subtracted and the invoice stays unpaid, so a larger amount leaves a negative
            ' balance.
            If .DatInvBal = PmtAmount Then
                .DatPaid = True
                .DatInvBal = 0
            Else
                .DatPaid = False
                .DatInvBal -= PmtAmount
            End If
        End With

    End Sub

    Private Sub UpdateARDAT(ByVal InvNo As String)

        Dim IdNo As Integer = 0
        Dim ARDATRow As ARDATRow

        ' Detail lines are marked paid from DatIdNo 0 upward. The walk stops at the first missing
        ' number or after 300, so lines beyond a gap in numbering are not reached.
        Do Until IdNo > 300
            ARDATRow = frmMain.CometDataSet.ARDAT.FindByDatIdNoDatInNo(IdNo, InvNo)
            If ARDATRow Is Nothing Then
                Exit Do
            Else
                With ARDATRow
                    .DatPaid = True
                End With
            End If
            IdNo += 1
        Loop

    End Sub

    Private Sub UpdateJCDES(ByVal Project As String, ByVal Job As Long, ByVal InvAmount As Decimal, ByVal Category As Long)

        Dim CatRow As ArBillCodRow

        CatRow = frmMain.CometDataSet.ArBillCod.FindByBillCodNo(CInt(Category))
        If CatRow IsNot Nothing Then
            ' Only class 99 and class 500 categories add to the job's received amount. The row
            ' used is the tmpJCDESRow found in btnPost_Click, not a lookup by Project and Job.
            If GetDBValue(CatRow, "BillCodClass") = 99 Or GetDBValue(CatRow, "BillCodClass") = 500 Then
                If tmpJCDESRow IsNot Nothing Then
                    With tmpJCDESRow
                        .DesRecd += InvAmount
                    End With
                End If
            End If
        End If

    End Sub


    Private Sub UpdateARJCJTD(ByVal row As DataRow)

        ' Add record to ARJCJTD table 
        Dim ARJCJTDDataRow As DataRow = frmMain.CometDataSet.ARJCJTD.NewRow

        ' The job history row records the payment as paid, with zero price, quantity and tax. Its
        ' amount is the entry amount.
        ARJCJTDDataRow("DatIdNo") = 0
        ARJCJTDDataRow("CusNo") = CLng(row("EntCusNo").ToString)
        ARJCJTDDataRow("InvNo") = row("EntInvNo").ToString
        ARJCJTDDataRow("DatSource") = "AR"
        ARJCJTDDataRow("ARSource") = "M"
        ARJCJTDDataRow("InvDate") = CDate(row("EntInvDate").ToString)
        ARJCJTDDataRow("PrjNo") = row("EntProjNo").ToString
        ARJCJTDDataRow("JobNo") = CLng(row("EntJobNo").ToString)
        ARJCJTDDataRow("StateNo") = 0
        ARJCJTDDataRow("CntyNo") = 0
        ARJCJTDDataRow("WrkBy") = String.Empty
        ARJCJTDDataRow("PoOrder") = String.Empty
        ARJCJTDDataRow("DatBillCod") = row("EntBillCatNo").ToString
        ARJCJTDDataRow("DatDesc") = row("EntBillDesc").ToString
        ARJCJTDDataRow("DatPrice") = 0.0
        ARJCJTDDataRow("DatQty") = 0
        ARJCJTDDataRow("DatTaxble") = False
        ARJCJTDDataRow("DatAmt") = CDec(row("EntAmt").ToString)
        ARJCJTDDataRow("DatSalesTax") = 0.0
        ARJCJTDDataRow("DatPaid") = True

        Try
            ' A constraint failure on Add sets bPostError. That stops the remaining steps and the
            ' final update.
            frmMain.CometDataSet.ARJCJTD.Rows.Add(ARJCJTDDataRow)
        Catch ex As Exception
            bPostError = True
            MsgBox("Error updating ARJCJTD: " & ex.Message, MsgBoxStyle.Critical, "Post Error")
        End Try

    End Sub

    Private Sub UpdateAREntry(ByVal row As DataRow)

        ' In the AREntry fill one record with the appropriate EntId (PK) 
        If frmMain.CometDataSet.AREntry.Rows.Count = 1 Then
            daAREntryAdapter.Fill(frmMain.CometDataSet.AREntry)
        End If

        ' Find a row based on the EntId (must exist)
        Dim AREntryRow As AREntryRow = frmMain.CometDataSet.AREntry.FindByEntId(CLng(row("EntId").ToString))

        If AREntryRow IsNot Nothing Then
            ' Marking happens in the DataSet only. The database row changes in the final update,
            ' and a missing row is skipped without setting bPostError.
            AREntryRow.EntPost = True
        End If


    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Me.Cursor = Cursors.WaitCursor

        ' Setup SQL
        SetupReportSQL()

        ' Prepare report path and file information
        frmMain.g_ReportName = "ARPmtJournal.rpt"
        frmMain.g_ReportPath = Application.StartupPath & "\Reports\"

        ' Set the report viewer caption
        frmGNReportView.Text = "A/R Payment Journal"

        ' Set default report options for Crystal Reports
        SetDefaultOutputOption()

        ' Show Report
        ShowARReport("frmARPostPmts", False)

        ' Restore the cursor
        Me.Cursor = Cursors.Default

    End Sub

    Public Sub SetupReportSQL()

        ' Now init
        frmMain.g_ReportSQL = String.Empty

        ' If the Administerator is logged in, set base level SQL to report all records
        If frmMain.g_UserIDLoggedIn.Equals("ADMN3", StringComparison.CurrentCultureIgnoreCase) Then
            frmMain.g_ReportSQL = String.Empty
        Else
            ' This is a Crystal Reports selection formula, with fields written in braces.
            frmMain.g_ReportSQL = "{AREntry.EntPost}=False AND {AREntry.EntOptrID}='" & frmMain.g_UserIDLoggedIn & "'"
        End If

    End Sub

End Class
