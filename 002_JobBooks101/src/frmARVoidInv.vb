Public Class frmARVoidInv
    Dim PostMode As String = String.Empty
    Dim bCustNoValidated As Boolean
    Dim InvDataTable As New DataTable
    ''' <summary>
    ''' True after an invoice list or customer check found a problem. It stops the invoice combo
    ''' from being enabled.
    ''' </summary>
    Dim bErrSet As Boolean = False
    Dim bSalesTaxPayableAcctEmpty As Boolean = False
    Dim strSalesTaxAcct As String = String.Empty '*** The A/R Sales Tax account
    Dim strDeptNo As Integer = 0
    Dim bPostError As Boolean = False
    ''' <summary>
    ''' A Byte, like the CByte conversion of PrjNo in GetNeededDetails.
    ''' </summary>
    Dim ProjectNo As Byte = 0
    Dim JobNo As Long = 0
    Dim bGotSalesTax As Boolean = False
    ''' <summary>
    ''' Set from the invoice header in GetNeededDetails. It is the amount taken off customer charges
    ''' and job billing.
    ''' </summary>
    Dim InvoiceTotal As Decimal = 0

    Dim tmpJCDESRow As CometDatabaseDataSet.JCDESRow
    Dim rowARINVMASTER As CometDatabaseDataSet.ArInvMasterRow
    Dim rowARDAT As CometDatabaseDataSet.ARDATRow
    Dim rowARJCJTD As CometDatabaseDataSet.ARJCJTDRow

    Private Sub frmARVoidInv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Me.Cursor = Cursors.WaitCursor

        Call ClearFormControls(Me)

        'Load the tables from the main dataset
        If frmMain.CometDataSet.ArCus.Rows.Count = 0 Then daARCusAdapter.Fill(frmMain.CometDataSet.ArCus)

        ' Each shared table is filled only when it is empty, so rows that another form has already
        ' loaded are reused rather than fetched again.
        If frmMain.CometDataSet.ArInvMaster.Rows.Count = 0 Then daARInvMasterAdapter.Fill(frmMain.CometDataSet.ArInvMaster)
        If frmMain.CometDataSet.ARDAT.Rows.Count = 0 Then daARDatAdapter.Fill(frmMain.CometDataSet.ARDAT)
        If frmMain.CometDataSet.ARJCJTD.Rows.Count = 0 Then daARJCJTDAdapter.Fill(frmMain.CometDataSet.ARJCJTD)

        If frmMain.CometDataSet.JCDES.Rows.Count = 0 Then daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
        If frmMain.CometDataSet.JCJTD.Rows.Count = 0 Then daJCJTDAdapter.Fill(frmMain.CometDataSet.JCJTD)
        If frmMain.CometDataSet.SHDAT.Rows.Count = 0 Then daSHDATAdapter.Fill(frmMain.CometDataSet.SHDAT)
        If frmMain.CometDataSet.BRDeposits.Rows.Count = 0 Then daBRDepositsAdapter.Fill(frmMain.CometDataSet.BRDeposits)
        If frmMain.CometDataSet.ArBillCod.Rows.Count = 0 Then daARBILLCODEAdapter.Fill(frmMain.CometDataSet.ArBillCod)
        If frmMain.CometDataSet.SHACT.Rows.Count = 0 Then daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)

        ' PostMode is set only by the ShowDialog overload. A form opened any other way keeps an
        ' empty PostMode and runs in posted mode.
        If PostMode = "Unposted" Then
            Me.Text = "A/R Void Invoice (Unposted)"
            datpkrVoidDate.Enabled = False
        Else
            Me.Text = "A/R Void Invoice (Posted)"
            datpkrVoidDate.Enabled = True
            ' The default void date is today. btnVoid rejects dates outside the fiscal year or
            ' period 13.
            datpkrVoidDate.Value = Today
            ' The sales tax account is needed only for posted voids, because an unposted void
            ' writes nothing to the ledger.
            Call GetSalesTaxGLAcctNumber()
        End If

        cboCustomer.SetDataBinding(frmMain.CometDataSet, "ARCUS")

        cboInvoice.Enabled = False
        btnVoid.Enabled = False
        btnPrint.Enabled = False
        txtCustNo.Select()

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' After closing, the form is disposed and cannot be shown again.
    ''' </summary>
    Private Sub frmAPVoidInv_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Any value other than exactly "Unposted" selects posted mode. Mode is ByRef but is never
    ''' assigned here.
    ''' </summary>
    Public Overloads Function ShowDialog(ByRef Mode As String) As DialogResult

        If Mode = "Unposted" Then
            PostMode = "Unposted"
        Else
            PostMode = "Posted"
        End If

        Return MyBase.ShowDialog()

    End Function

    ''' <summary>
    ''' The flag is set when the company row is missing or its sales tax account is blank. btnVoid
    ''' blocks a void only when the invoice also carries sales tax.
    ''' </summary>
    Private Sub GetSalesTaxGLAcctNumber()

        Dim SHCompRow As MainDataSet.SHCMPRow

        SHCompRow = frmMain.MainDataSet.SHCMP.FindByCmpNo(CInt(frmMain.g_CurrentCompanyNumber))

        If SHCompRow IsNot Nothing Then
            strSalesTaxAcct = GetDBValue(SHCompRow, "cmpSalTaxGlAcct")
            If strSalesTaxAcct = String.Empty Then
                bSalesTaxPayableAcctEmpty = True
            Else
                bSalesTaxPayableAcctEmpty = False
            End If
        Else
            bSalesTaxPayableAcctEmpty = True
        End If

    End Sub

#Region "Customer Number and Lookup"

    Private Sub txtCustNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCustNo.KeyDown

        Select Case e.KeyCode
            Case Keys.F5
                frmARCustLookup.DestinationField = CType(sender, Control)
                If frmARCustLookup.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' Tabbing away raises LostFocus on txtCustNo, which validates the number now
                    ' in the box.
                    SendKeys.Send("{TAB}")
                Else
                    txtCustNo.Select()
                End If
                frmARCustLookup.Dispose()

            Case Keys.Return
                ' Enter moves on by Tab so that the same LostFocus validation runs.
                SendKeys.Send("{TAB}")

        End Select

    End Sub

    Private Sub txtCustNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCustNo.LostFocus
        Call ValidateCustomerNumber()
    End Sub

    ''' <summary>
    ''' A number of zero means nothing was entered and is ignored without an error. An unknown
    ''' number is reset to zero and flagged in red.
    ''' </summary>
    Private Sub ValidateCustomerNumber()

        If txtCustNo.Value <> 0 Then
            ' Customer Number has been entered.  Validate it
            ' and display the name.
            Dim CusRow As CometDatabaseDataSet.ArCusRow
            Dim CusNumber As Long = CLng(txtCustNo.Value)

            CusRow = frmMain.CometDataSet.ArCus.FindByCusNo(CusNumber)
            If CusRow IsNot Nothing Then
                cboCustomer.Text = GetDBValue(CusRow, "CusName")
                cboCustomer.ForeColor = Color.Black
                bCustNoValidated = True
                ErrorProvider1.Clear()

                If PostMode = "Unposted" Then
                    Call GetListOfUnpostedInvoices()
                Else
                    Call GetListOfPostedInvoices()
                End If

            Else
                txtCustNo.Value = 0
                txtCustNo.Text = 0
                cboCustomer.Text = "Customer record not found."
                cboCustomer.ForeColor = System.Drawing.Color.Red
                bCustNoValidated = False
                ErrorProvider1.SetError(cboCustomer, "Invalid Customer")
                txtCustNo.Select()
            End If
        End If

    End Sub

    Private Sub ValidateCustomerName()

        If cboCustomer.Text = "Select Customer" Then

            'Invalid lookup selection done.
            ErrorProvider1.SetError(cboCustomer, "Invalid Customer.")
            cboCustomer.ForeColor = System.Drawing.Color.Red

        Else

            Dim CusRow As CometDatabaseDataSet.ArCusRow
            Dim SqlSelect As String
            Dim CusNameAdapter As OleDb.OleDbDataAdapter
            Dim CusNameTable As New DataTable

            'Fill a datatable with the Customer for the entered Name
            SqlSelect = "SELECT CusName FROM ARCUS WHERE CusName=?"
            CusNameAdapter = New OleDb.OleDbDataAdapter(SqlSelect, frmMain.g_CompanyConnection)
            CusNameAdapter.SelectCommand.Parameters.AddWithValue("CusName", cboCustomer.Text)
            CusNameAdapter.Fill(CusNameTable)

            'In case there are multiple records with the same name,
            'clear the customer name/number and set focus to the customer number.
            If CusNameTable.Rows.Count > 1 Then
                MsgBox("Multiple customer records exist with this Customer Name.  " & vbLf &
                       "Please enter the Customer No. or use the lookup option " & vbLf &
                       "to select the specific Customer that you want.", MsgBoxStyle.Exclamation, "Customer Selection")
                cboCustomer.Text = "Select Customer"
                cboCustomer.Value = "Select Customer"
                txtCustNo.Value = 0
                txtCustNo.Text = 0
                txtCustNo.Select()
            Else
                ' Single customer name found.
                CusRow = frmMain.CometDataSet.ArCus.FindByCusNo(CInt(cboCustomer.Value))
                If CusRow IsNot Nothing Then
                    cboCustomer.Text = GetDBValue(CusRow, "CusName")
                    cboCustomer.ForeColor = Color.Black
                    txtCustNo.Value = cboCustomer.Value
                    ErrorProvider1.Clear()
                    cboInvoice.Select()
                Else
                    cboCustomer.ForeColor = Color.Black
                    'Invalid customer name is entered.
                    ErrorProvider1.SetError(cboCustomer, "Invalid Customer.")
                End If
            End If

            CusNameTable.Clear()

        End If

    End Sub

    Private Sub picCustLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCustLookup.Click

        Dim txtControl As PictureBox

        txtControl = CType(sender, PictureBox)

        ' The Tag holds the name of the target control. Renaming txtCustNo without changing the
        ' Tag makes Find return nothing, and the index then throws.
        frmARCustLookup.DestinationField = Me.Controls.Find(txtControl.Tag, True)(0)

        If frmARCustLookup.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtCustNo.Focus()
            ' Moving focus to txtCustNo and then away makes it raise LostFocus, which validates
            ' the number in txtCustNo and loads its invoices.
            cboInvoice.Focus()
        Else
            txtCustNo.Select()
        End If

        frmARCustLookup.Dispose()

    End Sub

#End Region

#Region "Invoice Lookup"

    ''' <summary>
    ''' DISTINCT gives one entry per invoice number, even when several master rows share that
    ''' number.
    ''' </summary>
    Private Sub GetListOfUnpostedInvoices()

        Dim SqlSelect As String
        Dim myAdapter As OleDb.OleDbDataAdapter

        SqlSelect = "SELECT DISTINCT InvNo FROM ARInvMaster" & _
                    " WHERE InvCusNo=" & txtCustNo.Value & _
                    " AND DatPost=False"
        myAdapter = New OleDb.OleDbDataAdapter(SqlSelect, frmMain.g_CompanyConnection)

        InvDataTable.Clear()

        myAdapter.Fill(InvDataTable)

        If InvDataTable.Rows.Count = 0 Then
            ErrorProvider1.SetError(cboCustomer, "No unposted invoices exist for this Customer.")
            bErrSet = True
            cboInvoice.Enabled = False
        Else
            ' Detaching first makes the combo rebind, because the same InvDataTable instance is
            ' assigned again with new rows.
            cboInvoice.DataSource = Nothing
            ErrorProvider1.Clear()
            bErrSet = False
            cboInvoice.DataSource = InvDataTable
            cboInvoice.DisplayMember = "InvNo"
            cboInvoice.ValueMember = "InvNo"
            cboInvoice.Enabled = True
            cboInvoice.Select()
        End If

    End Sub

    ''' <summary>
    ''' Only posted invoices that are not paid are listed. A paid invoice needs its payment voided
    ''' first.
    ''' </summary>
    Private Sub GetListOfPostedInvoices()

        Dim SqlSelect As String
        Dim myAdapter As OleDb.OleDbDataAdapter

        SqlSelect = "SELECT DISTINCT InvNo FROM ARInvMaster" & _
                    " WHERE InvCusNo=" & txtCustNo.Value & _
                    " AND DatPost=True" & _
                    " AND DatPaid=False"
        myAdapter = New OleDb.OleDbDataAdapter(SqlSelect, frmMain.g_CompanyConnection)

        InvDataTable.Clear()

        myAdapter.Fill(InvDataTable)

        ' Abort if there are not are any invoices.
        If InvDataTable.Rows.Count = 0 Then
            ErrorProvider1.SetError(cboCustomer, "No posted and unpaid invoices exist for this Customer. " & vbLf &
                                     "If the invoice that you want to void has been paid," & vbLf &
                                     "you must void the payment before voiding the invoice.")
            bErrSet = True
            cboInvoice.Enabled = False
            txtCustNo.Select()
        Else
            ErrorProvider1.Clear()
            bErrSet = False
            cboInvoice.DataSource = InvDataTable
            cboInvoice.DisplayMember = "InvNo"
            cboInvoice.ValueMember = "InvNo"
            cboInvoice.Enabled = True
            cboInvoice.Select()
        End If

    End Sub

    Private Sub cboCustomer_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCustomer.LostFocus
        'If the focus was moved back to the number field after entering data or by 
        'clicking on the number lookup, but the name was not changed, set the flag.
        If txtCustNo.Value <> "0" AndAlso (cboCustomer.Text <> "" Or cboCustomer.Text <> "Select Customer") Then
            ' A number that no longer matches the combo value means the customer was changed by
            ' name, so the name path below runs again.
            If txtCustNo.Value <> cboCustomer.Value Then bCustNoValidated = False
        End If

        ' If bCustNoValidated is true, skip the name validation.
        If bCustNoValidated Then
            ' When focus moved to Close, the fields are cleared instead of loading invoices.
            If btnClose.Focused Then
                ' If the user clicks Cancel after modifying the customer,
                ' reset the screen before exiting.
                txtCustNo.Text = String.Empty
                txtCustNo.Value = Nothing
                cboCustomer.Text = "Select Customer"
                cboCustomer.Value = Nothing
            Else
                ' Clear the error flag (if it is set).
                ' Retrieve the invoice records for the specific customer number.
                ' Get the invoices for the customer number and load the combo.
                ' Set the currently selected item to the first in the list (or blank if no values).
                ErrorProvider1.Clear()
                bErrSet = False
                If PostMode = "Unposted" Then
                    Call GetListOfUnpostedInvoices()
                Else
                    Call GetListOfPostedInvoices()
                End If
                If Not bErrSet Then
                    cboInvoice.Enabled = True
                    cboInvoice.Select()
                End If
            End If

        Else
            If Not cboCustomer.Text = "Select Customer" Then
                If Not IsBlank(cboCustomer.Text) Then
                    ' Set the customer number that matches the selected customer name.
                    txtCustNo.Value = cboCustomer.Value
                    txtCustNo.Text = cboCustomer.Value

                    ' If the selected value is not numeric, validate the customer name;
                    ' otherwise use FindByCusNo to find the Customer Number.
                    If Not IsNumeric(cboCustomer.Value) Then
                        ' Validate the Customer Name.
                        Dim SqlSelect As String
                        Dim CusNameAdapter As OleDb.OleDbDataAdapter
                        Dim CusNameTable As New DataTable

                        'Fill a datatable with the Customer for the entered Name
                        SqlSelect = "SELECT DISTINCT CusName FROM ARCUS WHERE CusName=?"
                        CusNameAdapter = New OleDb.OleDbDataAdapter(SqlSelect, frmMain.g_CompanyConnection)
                        CusNameAdapter.SelectCommand.Parameters.AddWithValue("CusName", cboCustomer.Text)
                        CusNameAdapter.Fill(CusNameTable)

                        ' If no customer names are found, set the error flag.
                        If CusNameTable.Rows.Count = 0 Then
                            ErrorProvider1.SetError(cboCustomer, "Invalid Customer name entered.")
                            bErrSet = True
                        Else
                            ' Clear the error flag, retrieve the invoice records for the specific customer number.
                            ErrorProvider1.Clear()
                            bErrSet = False
                            ' Get the invoices for the customer number and load the combo.
                            ' Set the currently selected item to the first in the list (or blank if no values).
                            If PostMode = "Unposted" Then
                                Call GetListOfUnpostedInvoices()
                            Else
                                Call GetListOfPostedInvoices()
                            End If
                        End If

                    Else
                        ' Find the name of the customer and display it.
                        Dim CustNameAdapter As OleDb.OleDbDataAdapter
                        Dim CustNameTable As New DataTable
                        Dim CustNameSqlSelect As String = "SELECT CusName FROM ARCUS" & _
                                                           " WHERE CusName=?"

                        CustNameAdapter = New OleDb.OleDbDataAdapter(CustNameSqlSelect, frmMain.g_CompanyConnection)
                        CustNameAdapter.SelectCommand.Parameters.AddWithValue("CusName", cboCustomer.Text)

                        CustNameAdapter.Fill(CustNameTable)

                        ' A duplicated name cannot pick one customer, so the user is sent back to
                        ' enter the number.
                        If CustNameTable.Rows.Count > 1 And bCustNoValidated = False Then
                            MsgBox("Multiple customer records exist with this Customer Name.  " & vbLf &
                                   "Please enter the Customer No. or use the lookup options " & vbLf &
                                   "to select the specific Customer that you want.", MsgBoxStyle.Exclamation, "Customer Selection")
                            cboCustomer.Text = "Select Customer"
                            txtCustNo.Value = 0
                            txtCustNo.Text = 0
                            txtCustNo.Select()
                        Else
                            ' Only one customer name found.
                            Dim CusRow As CometDatabaseDataSet.ArCusRow = frmMain.CometDataSet.ArCus.FindByCusNo(CInt(txtCustNo.Value))

                            If CusRow Is Nothing Then
                                ErrorProvider1.SetError(cboCustomer, "Invalid Customer.")
                                bErrSet = True
                            Else
                                ' Clear the error flag, retrieve the invoice records for the specific customer number.
                                ErrorProvider1.Clear()
                                bErrSet = False
                                ' Get the invoices for the customer number and load the combo.
                                ' Set the currently selected item to the first in the list (or blank if no values).
                                If PostMode = "Unposted" Then
                                    Call GetListOfUnpostedInvoices()
                                Else
                                    Call GetListOfPostedInvoices()
                                End If
                            End If

                        End If
                    End If
                ElseIf txtCustNo.Text = "0" Then
                    ' Reset the error flag.
                    ErrorProvider1.Clear()
                    bErrSet = False
                Else
                    ' If the combo cboCustomer.Text is empty and the number is not zero 
                    ' then no customer is selected.  Set the error flag.
                    ErrorProvider1.SetError(cboCustomer, "Invalid Customer.")
                    bErrSet = True
                End If
            End If
        End If

        ' Focus goes to the invoice combo on every path, including after an error.
        cboInvoice.Select()

    End Sub

#End Region


    ''' <summary>
    ''' The grid is bound to the shared ARDAT table, and btnVoid reads its rows for the sales tax
    ''' check and the posting loop. Switching the invoice therefore changes which lines get voided.
    ''' </summary>
    Private Sub cboInvoice_SelectedItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboInvoice.SelectedItemChanged

        ' Guards against the event firing while the combo is rebound before a customer has been
        ' chosen.
        If cboCustomer.Text <> "Select Customer" And cboCustomer.Text <> String.Empty Then

            Call daARDatAdapter.FillByCustInv(frmMain.CometDataSet.ARDAT, txtCustNo.Value, cboInvoice.Text)
            grdEX1.BoundMode = Janus.Windows.GridEX.BoundMode.Bound
            grdEX1.SetDataBinding(frmMain.CometDataSet, "ARDAT")
            grdEX1.Visible = True
            btnVoid.Enabled = True
            btnPrint.Enabled = True

            btnVoid.Focus()

        End If

    End Sub

    Private Sub btnVoid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVoid.Click

        Me.Cursor = Cursors.WaitCursor

        Dim iCtr As Integer = 0

        'Void Unposted Invoice
        If PostMode = "Unposted" Then

            Dim arrayInvMasterData() As System.Data.DataRow
            ' FilterLiteral doubles any quote in the invoice number so that the Select filter
            ' stays a single literal.
            arrayInvMasterData = frmMain.CometDataSet.ArInvMaster.Select("InvNo='" & FilterLiteral(cboInvoice.Text) & "'")
            For iCtr = 0 To (arrayInvMasterData.Length - 1)
                rowARINVMASTER = CType(arrayInvMasterData(iCtr), CometDatabaseDataSet.ArInvMasterRow)
                ' Delete the row from the dataset.
                rowARINVMASTER.Delete()
            Next iCtr

            Dim arrayARDatData() As System.Data.DataRow
            ' The customer number goes into the filter unquoted because it is numeric; the invoice
            ' number is quoted.
            arrayARDatData = frmMain.CometDataSet.ARDAT.Select("DatCusNo=" & txtCustNo.Value & " and DatInNo='" & FilterLiteral(cboInvoice.Text) & "'")
            For iCtr = 0 To (arrayARDatData.Length - 1)
                rowARDAT = CType(arrayARDatData(iCtr), CometDatabaseDataSet.ARDATRow)
                ' Delete the row from the dataset.
                rowARDAT.Delete()
            Next iCtr

            ' The invoice master is written before the lines. If the ARDAT update throws, the
            ' master rows are already deleted in the database.
            Try
                'Update the tables in the database

                'Update InvMaster
                daARInvMasterAdapter.Update(frmMain.CometDataSet.ArInvMaster)
                'Commit the changes
                frmMain.CometDataSet.ArInvMaster.AcceptChanges()

                'Update ARDat
                daARDatAdapter.Update(frmMain.CometDataSet.ARDAT)
                'Commit the changes
                frmMain.CometDataSet.ARDAT.AcceptChanges()

                Me.Cursor = Cursors.Default
                MsgBox("Unposted invoice voided successfully.", MsgBoxStyle.Information, "Void Unposted Invoice")

            Catch ex As Exception

                Me.Cursor = Cursors.Default
                MsgBox("Error updating files: " & ex.Message, MsgBoxStyle.Critical, "Void Unposted Invoice")

            End Try

        Else

            ' Only the posted path asks for confirmation before changing anything.
            If MsgBox("Are you sure you want to void Invoice Number '" & cboInvoice.Text & "'?", MsgBoxStyle.YesNo, "Void Invoice") = MsgBoxResult.Yes Then

                'Void Posted Invoice

                'Check if the selected invoice contains sales tax
                'and stop if the tax account number is empty.

                Dim InvTotal As Decimal = 0
                Dim InvLinesInfo As Janus.Windows.GridEX.GridEXRow()
                Dim InvLineRow As Janus.Windows.GridEX.GridEXRow

                ' Adds up only the sales tax of the lines shown in the grid. For example, 0 + 4.50
                ' + 0 = 4.50, which blocks the void while the Sales Tax Payable account is empty.
                ' A total of zero lets the void go ahead.
                InvLinesInfo = grdEX1.GetRows

                For Each InvLineRow In InvLinesInfo
                    InvTotal = InvTotal + InvLineRow.Cells("DatSalesTax").Value
                Next

                If InvTotal > 0 And bSalesTaxPayableAcctEmpty = True Then

                    Me.Cursor = Cursors.Default
                    MsgBox("The selected invoice contains sales tax and the Sales Tax Payable account is empty." & Chr(13) & Chr(10) & _
                           "Edit the company profile to set the account number and try again.", _
                           MsgBoxStyle.Exclamation, "Void Invoice")

                    ' Leaving here skips the reset below, so the customer and invoice stay
                    ' selected for another try.
                    Exit Sub
                Else

                    ' Both bounds are exclusive, so a void date exactly on the fiscal-year start
                    ' or on the period-13 cutoff is rejected. GetActBalnNo itself accepts both of
                    ' those dates.
                    If datpkrVoidDate.Value > frmMain.g_CmpFYStart And datpkrVoidDate.Value < frmMain.g_CmpPeriod13Cutoff Then
                        Call ARVoidPostedInvoice()
                    Else
                        ErrorProvider1.SetError(datpkrVoidDate, "Void Date must be within the Fiscal Year or Period 13.")
                        Me.Cursor = Cursors.Default
                        Exit Sub
                    End If

                End If

            End If

        End If

        ' This reset also runs when the user answers No, after a failed unposted update, and
        ' whatever bPostError holds after a posted void.
        txtCustNo.Value = 0
        cboCustomer.Text = String.Empty
        cboInvoice.Text = String.Empty
        grdEX1.BoundMode = Janus.Windows.GridEX.BoundMode.Unbound
        grdEX1.Visible = False
        btnPrint.Enabled = False
        btnVoid.Enabled = False
        txtCustNo.Focus()

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub ARVoidPostedInvoice()

        ' This must run first, because it sets InvoiceTotal, ProjectNo, JobNo and strDeptNo, which
        ' the steps below read.
        GetNeededDetails()
        bPostError = False

        Dim InvLinesInfo As Janus.Windows.GridEX.GridEXRow()
        Dim InvLineRow As Janus.Windows.GridEX.GridEXRow

        InvLinesInfo = grdEX1.GetRows

        For Each InvLineRow In InvLinesInfo

            If bPostError = False Then
                Call UpdateSHDATandBRDEPOSITS(cboInvoice.Text, cboCustomer.Text)
            End If

            If bPostError = False Then
                Dim iCtr As Integer = 0
                Dim arrayInvMasterData() As System.Data.DataRow
                arrayInvMasterData = frmMain.CometDataSet.ArInvMaster.Select("InvNo='" & FilterLiteral(cboInvoice.Text) & "'")
                For iCtr = 0 To (arrayInvMasterData.Length - 1)
                    rowARINVMASTER = CType(arrayInvMasterData(iCtr), CometDatabaseDataSet.ArInvMasterRow)
                    ' Delete the row from the dataset.
                    rowARINVMASTER.Delete()
                Next iCtr

                Dim arrayARDatData() As System.Data.DataRow
                arrayARDatData = frmMain.CometDataSet.ARDAT.Select("DatCusNo=" & txtCustNo.Value & " and DatInNo='" & FilterLiteral(cboInvoice.Text) & "'")
                For iCtr = 0 To (arrayARDatData.Length - 1)
                    rowARDAT = CType(arrayARDatData(iCtr), CometDatabaseDataSet.ARDATRow)
                    ' Delete the row from the dataset.
                    rowARDAT.Delete()
                Next iCtr

                Dim arrayJobCostJTDData() As System.Data.DataRow
                arrayJobCostJTDData = frmMain.CometDataSet.ARJCJTD.Select("CusNo=" & txtCustNo.Value & " and InvNo='" & FilterLiteral(cboInvoice.Text) & "'")
                For iCtr = 0 To (arrayJobCostJTDData.Length - 1)
                    rowARJCJTD = CType(arrayJobCostJTDData(iCtr), CometDatabaseDataSet.ARJCJTDRow)
                    ' Delete the row from the dataset.
                    rowARJCJTD.Delete()
                Next iCtr
            End If

        Next

        ' The customer's charges and the job's billing change once for the invoice, not once a line.
        If bPostError = False Then
            Call UpdateARCUS(cboCustomer.Value, InvoiceTotal)
        End If

        'Only update the JCDES files if a project and job number were used for the invoice
        If bPostError = False And ProjectNo <> "0" And JobNo <> 0 Then
            Call UpdateJCDES(ProjectNo, JobNo, InvoiceTotal)
        End If

        'Only update the JCJTD files if a project and job number were used for the invoice
        If bPostError = False And ProjectNo <> "0" And JobNo <> 0 Then
            Call UpdateJCJTD()
        End If

        If bPostError = False Then

            ' Each adapter writes its table on its own. If one throws, the tables before it are
            ' already saved and none of the AcceptChanges calls below run.
            Try

                'Update the tables in the database
                daARInvMasterAdapter.Update(frmMain.CometDataSet.ArInvMaster)
                daARCusAdapter.Update(frmMain.CometDataSet.ArCus)
                daARDatAdapter.Update(frmMain.CometDataSet.ARDAT)
                daJCDESAdapter.Update(frmMain.CometDataSet.JCDES)
                daARJCJTDAdapter.Update(frmMain.CometDataSet.ARJCJTD)
                daSHACTAdapter.Update(frmMain.CometDataSet.SHACT)
                daSHDATAdapter.Update(frmMain.CometDataSet.SHDAT)
                daBRDepositsAdapter.Update(frmMain.CometDataSet.BRDeposits)
                daJCJTDAdapter.Update(frmMain.CometDataSet.JCJTD)

                'Commit the changes
                frmMain.CometDataSet.ArInvMaster.AcceptChanges()
                frmMain.CometDataSet.ArCus.AcceptChanges()
                frmMain.CometDataSet.ARDAT.AcceptChanges()
                frmMain.CometDataSet.JCDES.AcceptChanges()
                frmMain.CometDataSet.ARJCJTD.AcceptChanges()
                frmMain.CometDataSet.SHACT.AcceptChanges()
                frmMain.CometDataSet.SHDAT.AcceptChanges()
                frmMain.CometDataSet.BRDeposits.AcceptChanges()
                frmMain.CometDataSet.JCJTD.AcceptChanges()

                MsgBox("Invoice voided successfully.", MsgBoxStyle.Information, "Void Invoice")

            Catch ex As Exception

                bPostError = True
                MsgBox("Error updating files: " & ex.Message, MsgBoxStyle.Critical, "Post Error")

            End Try

        Else

            MsgBox("Error voiding invoice.", MsgBoxStyle.Information, "Void Invoice")

        End If

        ' A failed void leaves none of its changes in the shared tables
        If bPostError = True Then
            frmMain.CometDataSet.ArInvMaster.RejectChanges()
            frmMain.CometDataSet.ArCus.RejectChanges()
            frmMain.CometDataSet.ARDAT.RejectChanges()
            frmMain.CometDataSet.JCDES.RejectChanges()
            frmMain.CometDataSet.ARJCJTD.RejectChanges()
            frmMain.CometDataSet.SHACT.RejectChanges()
            frmMain.CometDataSet.SHDAT.RejectChanges()
            frmMain.CometDataSet.BRDeposits.RejectChanges()
            frmMain.CometDataSet.JCJTD.RejectChanges()
        End If

    End Sub

    Private Sub GetNeededDetails()

        Dim SqlSelect As String = "SELECT * FROM ARInvMaster" & _
                                  " WHERE InvCusNo=" & txtCustNo.Value & _
                                  " AND InvNo=?"
        Dim myAdapter As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(SqlSelect, frmMain.g_CompanyConnection)
        myAdapter.SelectCommand.Parameters.AddWithValue("InvNo", Convert.ToString(cboInvoice.SelectedValue))
        Dim tblInvoiceInfo As New System.Data.DataTable

        tblInvoiceInfo.Clear()

        myAdapter.Fill(tblInvoiceInfo)

        ' Rows(0) throws if no invoice row matches the customer and invoice. Only the first
        ' matching row is used.
        datpkrInvDate.Value = tblInvoiceInfo.Rows(0).Item("InvDate").ToString
        InvoiceTotal = tblInvoiceInfo.Rows(0).Item("DatInvTotal").ToString

        ' CByte throws for a project number outside 0 to 255. The job fields are filled only when
        ' the JCDES row exists; otherwise ProjectNo and JobNo stay 0.
        ProjectNo = 0
        JobNo = 0
        If CByte(tblInvoiceInfo.Rows(0).Item("PrjNo").ToString) <> 0 And CLng(tblInvoiceInfo.Rows(0).Item("JobNo").ToString) <> 0 Then

            tmpJCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(CByte(tblInvoiceInfo.Rows(0).Item("PrjNo").ToString), CLng(tblInvoiceInfo.Rows(0).Item("JobNo").ToString))

            If tmpJCDESRow IsNot Nothing Then

                ProjectNo = tblInvoiceInfo.Rows(0).Item("PrjNo").ToString
                JobNo = tblInvoiceInfo.Rows(0).Item("JobNo").ToString
                strDeptNo = GetDBValue(tmpJCDESRow, "DesDeptNo")

            End If

        End If

    End Sub

    ''' <summary>
    ''' Builds the reversing journal for every line of InvoiceNo in SHDAT, with mirror rows in
    ''' BRDEPOSITS, and updates SHACT balances. It sets bPostError and returns at the first account
    ''' or billing code that fails.
    ''' </summary>
    Private Sub UpdateSHDATandBRDEPOSITS(ByVal InvoiceNo As String, ByVal CustName As String)

        'Sets DatRefr to the invoice number
        'Sets DatComnt to the Customer Name

        Dim J As Integer

        Dim RecCounterForInv As Integer = 0

        Dim strAccountNo As String 'Offset account number

        Dim tmpDatRow As CometDatabaseDataSet.ARDATRow
        Dim tmpBRDepositsRow1 As CometDatabaseDataSet.BRDepositsRow
        Dim tmpBRDepositsRow2 As CometDatabaseDataSet.BRDepositsRow
        Dim tmpSHDAT1Row As CometDatabaseDataSet.SHDATRow
        Dim tmpSHDAT2Row As CometDatabaseDataSet.SHDATRow
        Dim tmpBillCodeRow As CometDatabaseDataSet.ArBillCodRow
        Dim tmpSHACTRow As CometDatabaseDataSet.SHACTRow

        Dim strDebitAcctNumber As String = ""

        'Get the highest record counter number in the BRDEPOSITS file.  
        'This number will be added to in this procedure and given to SHDAT
        'so that the BRDEPOSITS and SHDAT files will have matching items.
        'These values must match so that if the SHDAT item is deleted, when
        'J/C Matching is Updated in SHOW, the corresponding BRDEPOSITS item will
        'deleted at the same time.
        Dim BRMaxRecCounter As Integer? = daBRDepositsAdapter.GetMaxRecCounter
        ' GetMaxRecCounter returns a nullable Integer. An empty result turns into an empty string
        ' here, so a BRDEPOSITS table with no rows starts the counters at 1.
        If BRMaxRecCounter.ToString <> String.Empty Then
            RecCounterForInv = CInt(daBRDepositsAdapter.GetMaxRecCounter)
        Else
            RecCounterForInv = 0
        End If

        RecCounterForInv = RecCounterForInv + 1

        'Loop for upto 300 detail lines (ARDAT)
        'Jump out of the loop when a match is not found.
        '(This will be when we've updated either GL or Job cost or both)
        J = 0
        Do
            ' Lines are found by line number plus invoice number, counting up from 0; the customer
            ' is not part of the key. The loop stops at the first missing number, so lines after a
            ' gap in the numbering are never reached.
            tmpDatRow = frmMain.CometDataSet.ARDAT.FindByDatIdNoDatInNo(CByte(J), InvoiceNo)

            If tmpDatRow Is Nothing Then
                Exit Do
            Else
                With tmpDatRow

                    'Get the matching item in the billing code table
                    tmpBillCodeRow = frmMain.CometDataSet.ArBillCod.FindByBillCodNo(tmpDatRow.DatBillCod)

                    If tmpBillCodeRow IsNot Nothing Then

                        'Get the information from the matching item
                        strDebitAcctNumber = tmpBillCodeRow.BillCodPostAcc

                        'Check whether to post to GL (BillAcct) or Job Cost (JcCrAcct)
                        If IsDBNull(JobNo) = False And JobNo <> 0 Then

                            'Check whether to post to GL (BillAcct) or Job Cost (JcCrAcct)
                            If GetDBValue(tmpBillCodeRow, "BillCodRevByJob") = True Then
                                ' Job-revenue account is built from three parts: the department as
                                ' three digits, characters 5 to 7 of the offset account, and the
                                ' job as five digits. For example, department 7, offset
                                ' "100-400-00000" and job 123 give "007-400-00123". An offset
                                ' account shorter than 7 characters makes Substring throw.
                                strAccountNo = Format(strDeptNo, "000") & "-" & tmpBillCodeRow.BillCodOffsetAct.Substring(4, 3) & "-" & Format(JobNo, "00000")
                            Else
                                'Use the offset account as is
                                strAccountNo = tmpBillCodeRow.BillCodOffsetAct
                            End If

                        Else
                            'Use the offset account as is
                            strAccountNo = tmpBillCodeRow.BillCodOffsetAct
                        End If

                    Else
                        'Error if the BillCode is not in the billing table
                        bPostError = True
                        ' A billing code missing from ArBillCod stops the void. bPostError keeps
                        ' ARVoidPostedInvoice from writing any table, and it rejects the rows already
                        ' added for earlier lines.
                        MsgBox("Error updating SHDAT and BRDEPOSITS.", MsgBoxStyle.Critical, "Post Error")
                        MsgBox("Billing Category " & tmpDatRow.DatBillCod & " does not exist.", MsgBoxStyle.Critical, "Post Error")
                        Exit Sub
                    End If

                    'Check for sales tax
                    If tmpDatRow.DatSalesTax <> 0 Then

                        ' This flag is set again for every line, so net-of-tax amounts apply only
                        ' to lines that carry their own sales tax.
                        bGotSalesTax = True
                    Else
                        bGotSalesTax = False

                    End If

                    ' The offset account must exist in SHACT and have ActType "0". Otherwise the
                    ' void stops here with bPostError set.
                    tmpSHACTRow = frmMain.CometDataSet.SHACT.FindByActAcct(strAccountNo)

                    If tmpSHACTRow IsNot Nothing Then

                        If tmpSHACTRow.ActType = "0" Then 'It's a GL Account

                            Dim tmpEndingBaln As Double = 0, tmpActBalnNo As String = ""

                            Select Case tmpSHACTRow.ActGroup

                                ' Groups 0 and 4 rise by the line amount net of tax, the debit written
                                ' to SHDAT below, and groups 1 to 3 fall by it. For example, DatAmt 107
                                ' with DatSalesTax 7 gives +100 in group 0 and -100 in group 2. Any
                                ' other group leaves the balance unchanged.
                                Case 0, 4
                                    tmpEndingBaln = tmpEndingBaln + (tmpDatRow.DatAmt - tmpDatRow.DatSalesTax)

                                Case 1, 2, 3 'These categories will never have losses because Allow Showing is always Yes
                                    tmpEndingBaln = tmpEndingBaln - (tmpDatRow.DatAmt - tmpDatRow.DatSalesTax)

                            End Select

                            ' When the void date maps to no period column, the balance and YTD
                            ' updates are skipped, but the SHDAT and BRDEPOSITS entries for the
                            ' line are still added.
                            tmpActBalnNo = GetActBalnNo(datpkrVoidDate.Value)

                            If tmpActBalnNo <> "NoMatch" Then

                                ' The column name comes from GetActBalnNo, so the same balance
                                ' column is used for every account on this line.
                                tmpSHACTRow.Item(tmpActBalnNo) = tmpSHACTRow.Item(tmpActBalnNo) + tmpEndingBaln
                                Call modGLUtil.UpdateYTDProfit(strAccountNo, (tmpDatRow.DatAmt - tmpDatRow.DatSalesTax), True, datpkrVoidDate.Value)

                            End If
                        Else
                            bPostError = True
                            MsgBox("Invoice " & cboInvoice.Text & vbCrLf & _
                                   "Account '" & strAccountNo & "' is not a postable account.", MsgBoxStyle.Critical, "Validation Error")
                            Exit Sub
                        End If
                    Else
                        bPostError = True
                        MsgBox("Invoice " & cboInvoice.Text & vbCrLf & _
                               "Account '" & strAccountNo & "' Not Found.", MsgBoxStyle.Critical, "Validation Error")
                        Exit Sub
                    End If

                    tmpSHACTRow = frmMain.CometDataSet.SHACT.FindByActAcct(strDebitAcctNumber)

                    If tmpSHACTRow IsNot Nothing Then

                        If tmpSHACTRow.ActType = "0" Then 'It's a GL Account

                            Dim tmpEndingBaln As Double = 0, tmpActBalnNo As String = ""

                            'Note: We have a debit, so the coding below is opposite of the "CR" coding above

                            If bGotSalesTax = False Then

                                ' The full DatAmt moves this account, with tax or without, as the
                                ' credit written to SHDAT below does.
                                Select Case tmpSHACTRow.ActGroup

                                    Case 0, 4
                                        tmpEndingBaln = tmpEndingBaln - tmpDatRow.DatAmt

                                    Case 1, 2, 3 'These categories will never have losses because Allow Showing is always Yes

                                        tmpEndingBaln = tmpEndingBaln + tmpDatRow.DatAmt

                                End Select

                            Else

                                Select Case tmpSHACTRow.ActGroup

                                    Case 0, 4
                                        tmpEndingBaln = tmpEndingBaln - tmpDatRow.DatAmt

                                    Case 1, 2, 3 'These categories will never have losses because Allow Showing is always Yes

                                        tmpEndingBaln = tmpEndingBaln + tmpDatRow.DatAmt

                                End Select

                            End If

                            tmpActBalnNo = GetActBalnNo(datpkrVoidDate.Value)

                            If tmpActBalnNo <> "NoMatch" Then

                                tmpSHACTRow.Item(tmpActBalnNo) = tmpSHACTRow.Item(tmpActBalnNo) + tmpEndingBaln
                                If bGotSalesTax = False Then
                                    Call modGLUtil.UpdateYTDProfit(strDebitAcctNumber, tmpDatRow.DatAmt, False, datpkrVoidDate.Value)
                                Else
                                    Call modGLUtil.UpdateYTDProfit(strDebitAcctNumber, tmpDatRow.DatAmt, False, datpkrVoidDate.Value)
                                    Call modGLUtil.UpdateYTDProfit(strSalesTaxAcct, tmpDatRow.DatSalesTax, False, datpkrVoidDate.Value)
                                End If

                            End If
                        Else
                            bPostError = True
                            MsgBox("Invoice " & cboInvoice.Text & vbCrLf & _
                                   "Account '" & strDebitAcctNumber & "' is not a postable account.", MsgBoxStyle.Critical, "Validation Error")
                            Exit Sub
                        End If
                    Else
                        bPostError = True
                        MsgBox("Error: Account '" & strDebitAcctNumber & "' Not Found.", MsgBoxStyle.Critical, "Validation Error")
                        Exit Sub
                    End If

                    'Process the sales tax, if any
                    If bGotSalesTax = True Then

                        tmpSHACTRow = frmMain.CometDataSet.SHACT.FindByActAcct(strSalesTaxAcct)

                        If tmpSHACTRow IsNot Nothing Then

                            If tmpSHACTRow.ActType = "0" Then 'It's a GL Account

                                Dim tmpEndingBaln As Double = 0, tmpActBalnNo As String = ""

                                'Note: We have a debit, so the coding below is opposite of the "CR" coding above

                                Select Case tmpSHACTRow.ActGroup
                                    Case 0, 4
                                        tmpEndingBaln = tmpEndingBaln - tmpDatRow.DatSalesTax

                                    Case 1, 2, 3 'These categories will never have losses because Allow Showing is always Yes

                                        tmpEndingBaln = tmpEndingBaln + tmpDatRow.DatSalesTax

                                End Select

                                tmpActBalnNo = GetActBalnNo(datpkrVoidDate.Value)

                                If tmpActBalnNo <> "NoMatch" Then

                                    tmpSHACTRow.Item(tmpActBalnNo) = tmpSHACTRow.Item(tmpActBalnNo) - tmpEndingBaln
                                    Call modGLUtil.UpdateYTDProfit(strSalesTaxAcct, tmpDatRow.DatSalesTax, True, datpkrVoidDate.Value)

                                End If
                            Else
                                bPostError = True
                                MsgBox("Invoice " & cboInvoice.Text & vbCrLf & _
                                       "Account '" & strSalesTaxAcct & "' is not a postable account.", MsgBoxStyle.Critical, "Validation Error")
                                Exit Sub
                            End If

                        Else
                            bPostError = True
                            MsgBox("Invoice " & cboInvoice.Text & vbCrLf & _
                                   "Account '" & strSalesTaxAcct & "' Not Found.", MsgBoxStyle.Critical, "Validation Error")
                            Exit Sub
                        End If

                    End If

                    'Update the Sales History Detail File (SHDAT)

                    'First Debit
                    tmpSHDAT1Row = frmMain.CometDataSet.SHDAT.NewSHDATRow
                    ' Each invoice line writes a balanced entry. For example, DatAmt 107 with
                    ' DatSalesTax 7 gives Dr 100 to strAccountNo, Dr 7 to strSalesTaxAcct and Cr
                    ' 107 to strDebitAcctNumber. With no tax, the one debit and the one credit
                    ' both equal DatAmt.
                    With tmpSHDAT1Row
                        tmpSHDAT1Row.DatSor = "AR"
                        tmpSHDAT1Row.DatDate = datpkrVoidDate.Value
                        tmpSHDAT1Row.DatRefr = cboInvoice.Text
                        tmpSHDAT1Row.DatAcct = strAccountNo
                        If bGotSalesTax = False Then
                            tmpSHDAT1Row.DatDbit = tmpDatRow.DatAmt
                        Else
                            tmpSHDAT1Row.DatDbit = (tmpDatRow.DatAmt - tmpDatRow.DatSalesTax)
                        End If
                        tmpSHDAT1Row.DatCrdt = 0
                        tmpSHDAT1Row.DatComnt = CustName
                        ' The SHDAT counters RecCounterForInv, +1 and +2 must equal BRRecCounter
                        ' on the matching BRDEPOSITS rows below, entry for entry.
                        tmpSHDAT1Row.RecCounter = RecCounterForInv
                        tmpSHDAT1Row.PostedFrom = "ARVoidPostedInv"

                    End With

                    'Add the row to the SHDAT table
                    frmMain.CometDataSet.SHDAT.AddSHDATRow(tmpSHDAT1Row)

                    'Then Credit
                    tmpSHDAT2Row = frmMain.CometDataSet.SHDAT.NewSHDATRow
                    With tmpSHDAT2Row
                        tmpSHDAT2Row.DatSor = "AR"
                        tmpSHDAT2Row.DatDate = datpkrVoidDate.Value
                        tmpSHDAT2Row.DatRefr = cboInvoice.Text
                        tmpSHDAT2Row.DatAcct = strDebitAcctNumber
                        tmpSHDAT2Row.DatDbit = 0
                        tmpSHDAT2Row.DatCrdt = tmpDatRow.DatAmt
                        tmpSHDAT2Row.DatComnt = CustName
                        tmpSHDAT2Row.RecCounter = RecCounterForInv + 1
                        tmpSHDAT2Row.PostedFrom = "ARVoidPostedInv"
                    End With

                    'Add the row to the SHDAT table
                    frmMain.CometDataSet.SHDAT.AddSHDATRow(tmpSHDAT2Row)

                    If bGotSalesTax = True Then

                        'Update it for the Sales Tax CR
                        tmpSHDAT2Row = frmMain.CometDataSet.SHDAT.NewSHDATRow
                        With tmpSHDAT2Row
                            tmpSHDAT2Row.DatSor = "AR"
                            tmpSHDAT2Row.DatDate = datpkrVoidDate.Value
                            tmpSHDAT2Row.DatRefr = cboInvoice.Text
                            tmpSHDAT2Row.DatAcct = strSalesTaxAcct
                            tmpSHDAT2Row.DatDbit = tmpDatRow.DatSalesTax
                            tmpSHDAT2Row.DatCrdt = 0
                            tmpSHDAT2Row.DatComnt = CustName
                            tmpSHDAT2Row.RecCounter = RecCounterForInv + 2
                            tmpSHDAT2Row.PostedFrom = "ARVoidPostedInv"
                        End With

                        'Add the row to the SHDAT table
                        frmMain.CometDataSet.SHDAT.AddSHDATRow(tmpSHDAT2Row)

                    End If

                    'Update the BankReconciliation Deposits File (BRDEPOSITS)

                    'First Debit
                    tmpBRDepositsRow1 = frmMain.CometDataSet.BRDeposits.NewBRDepositsRow
                    ' BRDEPOSITS gets the same entries as SHDAT, one for one, with the same
                    ' accounts, amounts and counters.
                    With tmpBRDepositsRow1
                        tmpBRDepositsRow1.BRSor = "AR"
                        tmpBRDepositsRow1.BRDate = datpkrVoidDate.Value
                        tmpBRDepositsRow1.BRRefr = cboInvoice.Text
                        tmpBRDepositsRow1.BRAcct = strAccountNo
                        If bGotSalesTax = False Then
                            tmpBRDepositsRow1.BRDbit = tmpDatRow.DatAmt
                        Else
                            tmpBRDepositsRow1.BRDbit = (tmpDatRow.DatAmt - tmpDatRow.DatSalesTax)
                        End If
                        tmpBRDepositsRow1.BRCrdt = 0
                        tmpBRDepositsRow1.BRComnt = CustName
                        tmpBRDepositsRow1.BRRecCounter = RecCounterForInv
                        tmpBRDepositsRow1.PostedFrom = "ARVoidPostedInv"
                    End With

                    'Add the row to the BRDeposits table
                    frmMain.CometDataSet.BRDeposits.AddBRDepositsRow(tmpBRDepositsRow1)

                    'Then Credit
                    tmpBRDepositsRow2 = frmMain.CometDataSet.BRDeposits.NewBRDepositsRow
                    With tmpBRDepositsRow2
                        tmpBRDepositsRow2.BRSor = "AR"
                        tmpBRDepositsRow2.BRDate = datpkrVoidDate.Value
                        tmpBRDepositsRow2.BRRefr = cboInvoice.Text
                        tmpBRDepositsRow2.BRAcct = strDebitAcctNumber
                        tmpBRDepositsRow2.BRDbit = 0
                        tmpBRDepositsRow2.BRCrdt = tmpDatRow.DatAmt
                        tmpBRDepositsRow2.BRComnt = CustName
                        tmpBRDepositsRow2.BRRecCounter = RecCounterForInv + 1
                        tmpBRDepositsRow2.PostedFrom = "ARVoidPostedInv"
                    End With

                    'Add the row to the BRDeposits table
                    frmMain.CometDataSet.BRDeposits.AddBRDepositsRow(tmpBRDepositsRow2)

                    If bGotSalesTax = True Then

                        'Update it for the Sales Tax CR
                        tmpBRDepositsRow2 = frmMain.CometDataSet.BRDeposits.NewBRDepositsRow
                        With tmpBRDepositsRow2
                            tmpBRDepositsRow2.BRSor = "AR"
                            tmpBRDepositsRow2.BRDate = datpkrVoidDate.Value
                            tmpBRDepositsRow2.BRRefr = cboInvoice.Text
                            tmpBRDepositsRow2.BRAcct = strSalesTaxAcct
                            tmpBRDepositsRow2.BRDbit = tmpDatRow.DatSalesTax
                            tmpBRDepositsRow2.BRCrdt = 0
                            tmpBRDepositsRow2.BRComnt = CustName
                            tmpBRDepositsRow2.BRRecCounter = RecCounterForInv + 2
                            tmpBRDepositsRow2.PostedFrom = "ARVoidPostedInv"
                        End With

                        'Add the row to the BRDeposits table
                        frmMain.CometDataSet.BRDeposits.AddBRDepositsRow(tmpBRDepositsRow2)

                    End If

                    ' Advance by the number of entries just written, 3 with tax or 2 without. For
                    ' example, with a table maximum of 120, a line without tax uses 121 and 122, a
                    ' taxed line then uses 123 to 125, and the next line starts at 126. The
                    ' numbers are worked out in memory from one read of the maximum and are not
                    ' reserved in the database.
                    If bGotSalesTax = True Then
                        RecCounterForInv = RecCounterForInv + 3
                    Else
                        RecCounterForInv = RecCounterForInv + 2
                    End If

                End With
            End If

            J = J + 1
        Loop While J <= 300

    End Sub

    Private Function GetActBalnNo(ByVal DatDate As Date) As String

        '*** This code is required in all APCK, ARCK, and BR programs which update the GL

        If DatDate >= frmMain.g_CmpFYStart And DatDate <= frmMain.g_CmpFYEnd Then
            ' The column follows the calendar month, not the fiscal period. A void date in March
            ' inside the fiscal year gives "ActBaln3" even when the year starts in July. Both
            ' bounds are inclusive here.
            Return "ActBaln" & Month(DatDate).ToString
        ElseIf DatDate > frmMain.g_CmpFYEnd And DatDate <= frmMain.g_CmpPeriod13Cutoff Then
            ' Dates after the fiscal year end, up to and including the period-13 cutoff, post to
            ' the thirteenth balance column.
            Return "ActBaln13"
        End If

        Return "NoMatch"

    End Function

    Private Function FilterLiteral(ByVal Value As String) As String

        'Quote characters are doubled inside DataTable filter string literals
        If Value Is Nothing Then Return String.Empty
        ' For example, O'Brien becomes O''Brien. Nothing becomes an empty string.
        Return Value.Replace("'", "''")

    End Function

    ''' <summary>
    ''' Reduces customer charges by the invoice header total. A missing customer row changes nothing
    ''' and raises no error.
    ''' </summary>
    Private Sub UpdateARCUS(ByVal CustNo As Long, ByVal InvAmount As Decimal)

        'Decrease Customer Charges (i.e. Undo the BillBase expense posting)

        Dim arCusRow As CometDatabaseDataSet.ArCusRow

        arCusRow = frmMain.CometDataSet.ArCus.FindByCusNo(CustNo)

        If arCusRow IsNot Nothing Then

            With arCusRow
                .CusChrges = .CusChrges - InvAmount
            End With

        End If

    End Sub

    Private Sub UpdateJCDES(ByVal Project As String, ByVal Job As Long, ByVal InvAmount As Decimal)

        'Decrease the JCDESRow.DesBill value by the invoice amount

        If frmMain.CometDataSet.JCDES.Count = 0 Then daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)

        tmpJCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(ProjectNo, JobNo)

        ' A job with no JCDES row is left unchanged without an error.
        If tmpJCDESRow IsNot Nothing Then

            With tmpJCDESRow
                .DesBill = .DesBill - InvAmount
            End With

        End If

    End Sub

    Private Sub UpdateJCJTD()

        Dim i As Long = 0
        Dim SqlSelect As String = ""

        'Set the AR fields to zero and null in JOBCOSTJTD for the void billing
        'This will release the charge to allow it to be billed again

        Dim myAdapter As OleDb.OleDbDataAdapter
        Dim tmpDataTable As New DataTable
        Dim InvoiceToVoidRow As CometDatabaseDataSet.JCJTDRow

        SqlSelect = "SELECT DatID FROM JCJTD WHERE DatARBillInvNo=?"

        myAdapter = New OleDb.OleDbDataAdapter(SqlSelect, frmMain.g_CompanyConnection)
        myAdapter.SelectCommand.Parameters.AddWithValue("DatARBillInvNo", cboInvoice.Text)
        myAdapter.Fill(tmpDataTable)

        If tmpDataTable.Rows.Count > 0 Then

            For i = 0 To tmpDataTable.Rows.Count - 1

                'Get the record(s) to be updated.
                InvoiceToVoidRow = frmMain.CometDataSet.JCJTD.FindByDatID(CLng(tmpDataTable.Rows(i).Item("DatID").ToString))

                ' Only JCJTD rows already loaded in the shared table are changed. A matching DatID
                ' that is not in memory is skipped.
                If InvoiceToVoidRow IsNot Nothing Then

                    'Set the AR fields to zero and null in JOBCOSTJTD
                    With InvoiceToVoidRow
                        .DatARBillCat = 0
                        .DatARBillInvNo = String.Empty
                        .DatARCustNo = 0
                        .DatARMarkupType = String.Empty
                        .SetDatARBilledDateNull()
                    End With

                End If

            Next

        End If

    End Sub

End Class
