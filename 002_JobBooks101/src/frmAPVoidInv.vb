' Voids an A/P invoice for one vendor, either as unposted temporary entries or as posted job-cost
' entries, depending on the public Mode field. Picking a vendor by name or number validates it
' against APVEN and fills the invoice combo; picking an invoice fills the grid. btnVoid_Click then
' either deletes the APDATTemp rows, or runs VoidInvoice or VoidCredit to build reversing SHDAT
' and BRDeposits rows and adjust SHACT balances, job cost buckets and vendor totals in the dataset
' held by frmMain, before deleting the JCJTD rows and saving each changed table. RecCounter,
' numSuccessful and the tmp* fields are shared between btnVoid_Click and the two void methods.
' btnPrint_Click writes the grid as a void journal into GLVOIDINVTEMP and opens a report on it.
Imports System.Data.OleDb
Public Class frmAPVoidInv

    ''' <summary>
    ''' "Unposted" selects the APDATTemp path everywhere in the form; any other value selects the
    ''' posted JCJTD path. frmAPVoidInv_Load reads it, so it must be set before the form is shown.
    ''' </summary>
    Public Mode As String

    ''' <summary>
    ''' Holds the distinct invoice numbers of the current vendor and is bound to cboInvoice. Both
    ''' invoice-list methods reuse this one instance, clearing it before each fill so the lists
    ''' don't merge.
    ''' </summary>
    Dim InvDataTable As New DataTable
    ''' <summary>
    ''' In posted mode this is the grid's data source, so the validation loop, the type dispatch and
    ''' btnPrint_Click all read these rows. It holds only non-retainage rows of the chosen invoice.
    ''' </summary>
    Dim tmpJCJTDDataTable As New DataTable

    ''' <summary>
    ''' Set True only by ValidateVendorNumber when the typed number matches an APVEN row. While
    ''' True, cboVendor_LostFocus skips the name checks and just reloads invoices.
    ''' txtVenNo_ValueChanged, a number and name mismatch and the reset after a void clear it.
    ''' </summary>
    Dim bVenNoValidated As Boolean = False
    ''' <summary>
    ''' Tracks whether ErrorProvider1 currently shows an error. cboVendor_LostFocus reads it after
    ''' reloading invoices to decide whether to enable the invoice combo.
    ''' </summary>
    Dim bErrSet As Boolean = False

    ''' <summary>
    ''' Per-row amounts copied from each JCJTD row by VoidInvoice or VoidCredit, then read later in
    ''' the same loop pass for the vendor totals. VoidCredit stores them negated.
    ''' </summary>
    Dim tmpAmt As Double = 0, tmpWC As Double = 0, tmpGL As Double = 0
    Dim tmpIDate As Date
    Dim tmpVenNo As Integer = 0, tmpType As Integer = 0, tmpTerm As Integer = 0
    ''' <summary>
    ''' btnVoid_Click seeds this from the highest BRDeposits counter. The void methods add 1 before
    ''' each journal pair, so the SHDAT row and its BRDeposits twin share one number.
    ''' </summary>
    Dim RecCounter As Integer = 0

    ''' <summary>
    ''' Set by GetCheckingAcctNumber to the G/L number of the matching APCHK row, or to an empty
    ''' string when no row matches.
    ''' </summary>
    Dim ChkAcctGLNo As String  'account number used in pymt entry.

    ''' <summary>
    ''' btnVoid_Click resets it before each posted void. Only non-retainage rows that reach the end
    ''' of a loop pass are counted, so rows skipped by Continue For are not included.
    ''' </summary>
    Private numSuccessful As Integer = 0   'keeps track of void postings

#Region " Form Events "

    ''' <summary>
    ''' Puts the form in its starting state. The vendor combo is bound to APVEN; the invoice combo
    ''' and the Void button stay disabled until a vendor and an invoice have been chosen.
    ''' </summary>
    Private Sub frmAPVoidInv_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Cursor = Cursors.WaitCursor

        gfn_EnterTab(Me)
        ClearFormControls(Me)           'clear any existing data from controls on the form.
        WindowState = FormWindowState.Maximized

        ' Unposted voids write no journal rows, so the void date is disabled there. Posted voids
        ' need the date to pick the balance column and to date the reversing entries.
        If Mode = "Unposted" Then
            Text = "A/P Void Entry (Unposted)"
            datpkrVoidDate.Enabled = False
        Else
            Text = "A/P Void Entry (Posted)"
            datpkrVoidDate.Enabled = True
        End If

        ' Filling APVEN here also lets the FindByVenNo lookups in the vendor handlers and in the
        ' void methods find the vendor.
        daAPVenAdapter.Fill(frmMain.CometDataSet.APVEN)
        cboVendor.SetDataBinding(frmMain.CometDataSet, "APVEN")
        cboInvoice.Enabled = False
        btnVoid.Enabled = False

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Keeps the grid just under the invoice combo and stretches it to the form, using fixed pixel
    ''' margins.
    ''' </summary>
    Private Sub frmAPVoidInv_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize

        grdEX1.Top = cboInvoice.Bottom + 13
        grdEX1.Height = Me.Height - 160
        grdEX1.Width = Me.Width - 35

    End Sub

    ''' <summary>
    ''' Disposing on close means a later use of the form starts over from frmAPVendorLookup-style
    ''' default state with Mode set again.
    ''' </summary>
    Private Sub frmAPVoidInv_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub


#End Region

#Region " Methods "

    ''' <summary>
    ''' Lists the vendor's invoice numbers that still have APDATTemp rows with DATPOST False. When
    ''' none exist, the error is shown on the vendor combo and the invoice combo is disabled.
    ''' Otherwise the combo is rebound, enabled and given focus.
    ''' </summary>
    Private Sub GetListOfUnpostedInvoices()

        ' DISTINCT gives one combo entry per invoice, even when the invoice has several detail
        ' lines.
        Dim sSQL As String = "SELECT DISTINCT DatInNo FROM APDATTemp WHERE DatVnNo=" & _
                             txtVenNo.Value & " AND DATPOST=False ORDER BY DatInNo ASC"
        Dim daInvNo As New OleDbDataAdapter(sSQL, frmMain.g_CompanyConnection)
        InvDataTable.Clear()
        daInvNo.Fill(InvDataTable)
        If InvDataTable.Rows.Count = 0 Then
            ErrorProvider1.SetError(cboVendor, "No unposted invoices exist for this Vendor.")
            bErrSet = True
            cboInvoice.Enabled = False
        Else
            ' Detaching the combo first makes the assignment below a fresh binding, even though it
            ' receives the same table instance as before.
            cboInvoice.DataSource = Nothing
            ErrorProvider1.Clear()
            bErrSet = False
            cboInvoice.DataSource = InvDataTable
            cboInvoice.DisplayMember = "DatInNo"
            cboInvoice.ValueMember = "DatInNo"
            cboInvoice.Enabled = True
            cboInvoice.Select()
        End If

    End Sub

    ''' <summary>
    ''' Lists the vendor's invoices that have unpaid JCJTD rows from source 'AP'. Paid invoices are
    ''' left out, so the message tells the user to void the check first. On an empty result, focus
    ''' goes back to the vendor number box.
    ''' </summary>
    Private Sub GetListOfPostedInvoices()

        Dim sSQL As String = "SELECT DISTINCT DatInNo FROM JCJTD WHERE DatVnNo=" & _
                             txtVenNo.Text & " AND DatPaidFlag=False AND DatSource='AP' ORDER BY DatInNo ASC"
        Dim daInvNo As New OleDbDataAdapter(sSQL, frmMain.g_CompanyConnection)
        InvDataTable.Clear()
        daInvNo.Fill(InvDataTable)
        If InvDataTable.Rows.Count = 0 Then
            ErrorProvider1.SetError(cboVendor, "No posted and unpaid invoices exist for this Vendor. If the invoice has been paid," & vbLf & "you must void the check before you void the invoice.")
            bErrSet = True
            cboInvoice.Enabled = False
            txtVenNo.Select()
        Else
            ErrorProvider1.Clear()
            bErrSet = False
            cboInvoice.DataSource = InvDataTable
            cboInvoice.DisplayMember = "DatInNo"
            cboInvoice.ValueMember = "DatInNo"
            cboInvoice.Enabled = True
            cboInvoice.Select()
        End If

    End Sub

#End Region

#Region " Control Events "

    ''' <summary>
    ''' Checks the vendor chosen in the combo and loads its invoices. A number that does not match
    ''' the combo's value drops the earlier validation. Unvalidated choices go through name checks:
    ''' a non-numeric value is checked by name alone, while a numeric value is checked for duplicate
    ''' names and then looked up by number. When the number is already validated, the invoice list
    ''' is simply reloaded, unless the Close button has focus.
    ''' </summary>
    Private Sub cboVendor_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboVendor.LostFocus


        ' A number typed earlier that no longer equals the combo's selection means another vendor
        ' was picked by name, so validation must run again through the branches below.
        If txtVenNo.Text <> "" And txtVenNo.Text <> "0" Then
            If cboVendor.Text <> "" Then
                If txtVenNo.Value <> cboVendor.Value Then
                    bVenNoValidated = False
                End If
            End If

        End If


        If bVenNoValidated = False Then
            ' "Select Vendor" is the placeholder text and counts as no choice, which is an error
            ' here.
            If cboVendor.Text <> "Select Vendor" Then
                If Not IsBlank(cboVendor.Text) Then
                    ' From here on the combo's value is the vendor number that every later query
                    ' and lookup uses.
                    txtVenNo.Value = cboVendor.Value
                    txtVenNo.Text = cboVendor.Value
                    ' A non-numeric value means the selection carried no vendor number, so the
                    ' only possible check is that the typed name exists in APVEN.
                    If Not IsNumeric(cboVendor.Value) Then
                        'make sure we have a valid vendor name selected.
                        Dim sSQL As String = "SELECT DISTINCT VenName FROM APVEN WHERE " & _
                                      "VenName=?"
                        Dim daVen As New OleDbDataAdapter(sSQL, frmMain.g_CompanyConnection)
                        daVen.SelectCommand.Parameters.AddWithValue("?", cboVendor.Text)
                        Dim VenDataTable As New DataTable
                        daVen.Fill(VenDataTable)
                        ' Zero rows means no APVEN row has exactly this name.
                        If VenDataTable.Rows.Count = 0 Then
                            ErrorProvider1.SetError(cboVendor, "Invalid Vendor name entered.")
                            bErrSet = True
                        Else
                            ErrorProvider1.Clear()
                            bErrSet = False
                            If Mode = "Unposted" Then
                                Call GetListOfUnpostedInvoices()
                            Else
                                Call GetListOfPostedInvoices()
                            End If
                        End If
                    Else
                        'check for duplicate vendor records.
                        Dim sSQL As String = "SELECT VenName FROM APVEN WHERE " & _
                        "VenName=?"
                        Dim daVen As New OleDbDataAdapter(sSQL, frmMain.g_CompanyConnection)
                        daVen.SelectCommand.Parameters.AddWithValue("?", cboVendor.Text)
                        Dim VenDataTable As New DataTable
                        daVen.Fill(VenDataTable)
                        ' More than one row means the name alone cannot pick a record. The fields
                        ' go back to the placeholder and zero, and focus moves to the number box
                        ' so the user can enter a specific vendor.
                        If VenDataTable.Rows.Count > 1 And bVenNoValidated = False Then
                            MsgBox("Multiple vendor records exist with this Vendor Name.  " & vbLf & _
                                   "Please enter the Vendor No. or use the lookup options " & vbLf & _
                                   "to select the specific Vendor that you want.", MsgBoxStyle.Exclamation, "Vendor Selection")
                            cboVendor.Text = "Select Vendor"
                            txtVenNo.Value = 0
                            txtVenNo.Text = 0
                            txtVenNo.Select()
                        Else
                            ' The number is looked up in the APVEN rows filled at load time;
                            ' Nothing means there is no such vendor.
                            Dim VenRow As CometDatabaseDataSet.APVENRow = frmMain.CometDataSet.APVEN.FindByVenNo(txtVenNo.Value)
                            If VenRow Is Nothing Then
                                ErrorProvider1.SetError(cboVendor, "Invalid Vendor.")
                                bErrSet = True
                            Else
                                ErrorProvider1.Clear()
                                bErrSet = False
                                If Mode = "Unposted" Then
                                    Call GetListOfUnpostedInvoices()
                                Else
                                    Call GetListOfPostedInvoices()
                                End If
                            End If
                        End If
                    End If
                Else
                    ' A blank name with number "0" is the cleared state, so no error is shown.
                    If txtVenNo.Text = "0" Then
                        ErrorProvider1.Clear()
                        bErrSet = False
                    Else
                        ErrorProvider1.SetError(cboVendor, "Invalid Vendor.")
                        bErrSet = True
                    End If
                End If
            Else
                ErrorProvider1.SetError(cboVendor, "Invalid Vendor.")
                bErrSet = True
            End If

        Else
            ' When the user is moving to Close, the fields are reset instead of loading invoices,
            ' so no error or list load happens while the form closes.
            If btnClose.Focused Then
                txtVenNo.Text = ""
                txtVenNo.Value = Nothing
                cboVendor.Text = "Select Vendor"
                cboVendor.Value = Nothing
            Else
                ErrorProvider1.Clear()
                bErrSet = False
                If Mode = "Unposted" Then
                    Call GetListOfUnpostedInvoices()
                Else
                    Call GetListOfPostedInvoices()
                End If
                ' The invoice combo is enabled only if the reload found invoices and cleared the
                ' error.
                If bErrSet = False Then
                    cboInvoice.Enabled = True
                    cboInvoice.Select()
                End If
            End If
        End If


        ' This runs on every path, including the error paths above.
        cboInvoice.Select()

    End Sub

    ''' <summary>
    ''' Fills the grid with the chosen invoice's lines. In unposted mode the grid is bound to the
    ''' shared APDATTEMP table, so deleting grid rows deletes dataset rows that the adapter can
    ''' save. In posted mode the unpaid, non-retainage JCJTD lines go into tmpJCJTDDataTable.
    ''' Nothing happens until a vendor other than the placeholder is chosen.
    ''' </summary>
    Private Sub cboInvoice_SelectedItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboInvoice.SelectedItemChanged


        If cboVendor.Text <> "Select Vendor" And cboVendor.Text <> String.Empty Then
            If Mode = "Unposted" Then
                ' FillByVenInv loads APDATTEMP for this vendor and invoice into the shared dataset
                ' before the grid binds to it.
                daAPDATTEMPAdapter.FillByVenInv(frmMain.CometDataSet.APDATTEMP, txtVenNo.Text, cboInvoice.Text)
                grdEX1.BoundMode = Janus.Windows.GridEX.BoundMode.Bound
                grdEX1.SetDataBinding(frmMain.CometDataSet, "APDATTemp")
                grdEX1.Visible = True
                btnVoid.Enabled = True
                btnVoid.Focus()
            Else

                ' Clearing first stops the rows of a previously chosen invoice from staying in the
                ' grid.
                tmpJCJTDDataTable.Clear()
                Dim sSQL As String = "SELECT * FROM JCJTD WHERE DatVnNo=" & txtVenNo.Text & " And DatInNo=?" & _
                                    " AND DatPaidFlag=False AND DatSource='AP' And DatAPRetn=False ORDER BY DatIdNo ASC"
                Dim daJCJTD As New OleDbDataAdapter(sSQL, frmMain.g_CompanyConnection)
                daJCJTD.SelectCommand.Parameters.AddWithValue("?", cboInvoice.Text)
                daJCJTD.Fill(tmpJCJTDDataTable)

                ' The Void button and the void date are enabled only when the invoice has matching
                ' rows.
                If tmpJCJTDDataTable.Rows.Count > 0 Then
                    grdEX1.BoundMode = Janus.Windows.GridEX.BoundMode.Bound
                    grdEX1.DataSource = tmpJCJTDDataTable
                    grdEX1.Visible = True
                    btnVoid.Enabled = True
                    datpkrVoidDate.Enabled = True
                    datpkrVoidDate.Focus()
                    datpkrVoidDate.Select()
                Else
                    ' The grid is switched to unbound to drop its items, then set back to bound so
                    ' the next invoice can bind again.
                    grdEX1.BoundMode = Janus.Windows.GridEX.BoundMode.Unbound
                    grdEX1.ClearItems()
                    grdEX1.BoundMode = Janus.Windows.GridEX.BoundMode.Bound
                End If

            End If

        End If


    End Sub

    ''' <summary>
    ''' For each grid row whose DatPrno is present and above zero, negates DatAmnt and passes it to
    ''' UpdateJCDESCosts and UpdateJCJPHCosts with the row's DatJbNo and DatPhNo. For example,
    ''' DatAmnt 150 gives -150 for both. Any exception stops the loop and is shown in a message box.
    ''' </summary>
    Private Sub SubtractJTDAmountsFromJob()

        Dim grdExRow As Janus.Windows.GridEX.GridEXRow
        Dim tmpYTDCost As Double
        Try
            tmpYTDCost = 0

            For Each grdExRow In grdEX1.GetRows
                If Not IsDBNull(grdExRow.Cells("DatPrno").Value) Then
                    If grdExRow.Cells("DatPrno").Value > 0 Then
                        tmpYTDCost = grdExRow.Cells("DatAmnt").Value * -1
                        'subtract amounts from the JCDES file
                        UpdateJCDESCosts(grdExRow.Cells("DatPrno").Value, grdExRow.Cells("DatJbNo").Value, _
                                      grdExRow.Cells("DatPhNo").Value, tmpYTDCost)

                        'subtract from the JCJPH file
                        UpdateJCJPHCosts(grdExRow.Cells("DatPrno").Value, grdExRow.Cells("DatJbNo").Value, _
                                      grdExRow.Cells("DatPhNo").Value, tmpYTDCost)

                    End If
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message(), MsgBoxStyle.Critical, "Error Removing APDatTemp Entries")
        End Try

    End Sub

    ''' <summary>
    ''' Marks the backing DataRowView of every grid row as deleted. The row leaves the database only
    ''' when the table's adapter runs Update. In posted mode the rows belong to tmpJCJTDDataTable,
    ''' and the database rows are removed by DeleteJCJTDInvoiceEntries. Errors are shown in a
    ''' message box and are not rethrown.
    ''' </summary>
    Private Sub DeleteAPDATInvoiceEntries()

        Dim grdExRow As Janus.Windows.GridEX.GridEXRow
        Try

            For Each grdExRow In grdEX1.GetRows
                CType(grdExRow.DataRow, DataRowView).Delete()
            Next

        Catch ex As Exception
            MsgBox(ex.Message(), MsgBoxStyle.Critical, "Error Removing APDatTemp Entries")
        End Try

    End Sub

    ''' <summary>
    ''' Deletes this vendor's unpaid AP rows for the chosen invoice straight from the database, on
    ''' its own connection. Retainage rows are not filtered out. Errors are rethrown, so
    ''' btnVoid_Click saves none of the reversal.
    ''' </summary>
    Private Sub DeleteJCJTDInvoiceEntries()

        Try
            Using cnDataConnection As New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

                Dim cmdDeleteCommand As New OleDb.OleDbCommand("DELETE * FROM JCJTD Where DatSource='AP' AND " & _
                "DatPaidFlag= False AND DatIdNo >= 0 AND DatVnNo=" & txtVenNo.Text & " AND DatInNo=?", cnDataConnection)
                cmdDeleteCommand.Parameters.AddWithValue("?", cboInvoice.Text)
                cnDataConnection.Open()
                cmdDeleteCommand.CommandType = System.Data.CommandType.Text
                ' The delete runs at once against the database, outside the dataset, so the
                ' RejectChanges calls in btnVoid_Click cannot undo it.
                cmdDeleteCommand.ExecuteNonQuery()
                cnDataConnection.Close()
                cnDataConnection.Dispose()

            End Using
        Catch ex As Exception
            ' btnVoid_Click shows the error and drops the unsaved reversal.
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Voids the chosen invoice. Lookup tables are filled only if they are empty. Every non-blank
    ''' DatGlNo in the grid must exist in SHACT before anything changes. Unposted mode deletes the
    ''' APDATTEMP rows and saves them. Posted mode checks the void date, seeds RecCounter, posts the
    ''' reversal, deletes the invoice rows, saves the tables and reports the count. The form is
    ''' reset afterwards unless an early Exit Sub was taken.
    ''' </summary>
    Private Sub btnVoid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVoid.Click

        Me.Cursor = Cursors.WaitCursor

        'Make Sure we have the most current info from dbase.
        If frmMain.CometDataSet.SHACT.Rows.Count = 0 Then
            ' Tables are filled only when empty, so rows another form already loaded, including
            ' unsaved changes, stay as they are.
            daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
        End If

        Dim grdExRow As Janus.Windows.GridEX.GridEXRow
        Dim ValAcctNo As String
        Dim SHACTRow As CometDatabaseDataSet.SHACTRow

        ' Stops at the first grid row whose account is missing from SHACT. The message numbers
        ' rows from 1, so RowIndex 0 appears as "Row 1".
        For Each grdExRow In grdEX1.GetRows
            ValAcctNo = grdExRow.Cells("DatGlNo").Value.ToString
            ' A blank account is not checked.
            If ValAcctNo <> "" Then

                SHACTRow = frmMain.CometDataSet.SHACT.FindByActAcct(ValAcctNo)
                If SHACTRow Is Nothing Then
                    MsgBox("Row " & (grdExRow.RowIndex + 1).ToString & " contains an error.  A valid G/L Account must exist.  Please create G/L " & _
                           "Account '" & grdExRow.Cells("DatGlNo").Value.ToString & "' before continuing.", MsgBoxStyle.Critical, "Validation Error")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
            End If
        Next

        'Make Sure we have the most current info from dbase.
        If frmMain.CometDataSet.SHDAT.Rows.Count = 0 Then
            daSHDATAdapter.Fill(frmMain.CometDataSet.SHDAT)
        End If
        If frmMain.CometDataSet.BRDeposits.Rows.Count = 0 Then
            daBRDepositsAdapter.Fill(frmMain.CometDataSet.BRDeposits)
        End If
        'Make Sure we have the most current info from dbase.
        If frmMain.CometDataSet.SHACT.Rows.Count = 0 Then
            daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
        End If
        'Make Sure we have the most current info from dbase.
        If frmMain.CometDataSet.JCJTD.Rows.Count = 0 Then
            daJCJTDAdapter.Fill(frmMain.CometDataSet.JCJTD)
        End If
        'Make Sure we have the most current info from dbase.
        If frmMain.CometDataSet.JCJPH.Rows.Count = 0 Then
            daJCJPHAdapter.Fill(frmMain.CometDataSet.JCJPH)
        End If
        ' Unlike the tables above, JCDES and APCHKREG are refilled on every void whatever they
        ' already hold.
        Call daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
        Call daAPCHKREGAdapter.Fill(frmMain.CometDataSet.APCHKREG)

        If Mode = "Unposted" Then
            'user wants to void an unposted entry.
            If MsgBox("Voiding the entry will remove it completely from the A/P files." & vbLf & _
                      "Are you sure?", MsgBoxStyle.YesNo, "Void Unposted Entry") = MsgBoxResult.Yes Then
                Try
                    Dim tmpYTDCost As Double = 0
                    Dim tmpTotAmount As Double = 0 'holds total amount of jtd amounts.
                    Dim tmpAPSelect As Integer = 0
                    ' Each line is marked deleted in APDATTEMP through its grid row. A failure
                    ' exits before the adapter Update, so nothing is written to the database.
                    For Each grdExRow In grdEX1.GetRows
                        Try
                            CType(grdExRow.DataRow, DataRowView).Delete()
                        Catch ex As Exception
                            MsgBox(ex.Message(), MsgBoxStyle.Critical, "Error Removing APDATTemp Entries")
                            Exit Sub
                        End Try
                    Next

                    Call DeleteAPDATInvoiceEntries()
                    ' Update sends the pending deletes to the database. AcceptChanges afterwards
                    ' stops them from being sent again.
                    daAPDATTEMPAdapter.Update(frmMain.CometDataSet.APDATTEMP)

                    frmMain.CometDataSet.APDATTEMP.AcceptChanges()

                Catch ex As Exception
                    MsgBox(ex.Message(), MsgBoxStyle.Critical, "Error Voiding Unposted A/P Entry")
                End Try
            End If
        Else

            ' An empty date text blocks the void and shows the "Void Date Required" error further
            ' down.
            If datpkrVoidDate.Text <> "" Then

                ' The date must fall between the fiscal-year start and the period-13 cutoff, the
                ' same range GetActBalnNo maps to a balance column.
                If Not IsDate(datpkrVoidDate.Value) Or gfn_WithinFiscalYear(datpkrVoidDate.Value, True) = False Then
                    ErrorProvider1.SetError(datpkrVoidDate, "Please enter a valid Void Date between '" & _
                                            frmMain.g_CmpFYStart.ToShortDateString & "' and '" & frmMain.g_CmpPeriod13Cutoff.ToShortDateString & "'")
                    datpkrVoidDate.Focus()
                    Me.Cursor = Cursors.Default
                    Exit Sub
                Else
                    'Void Posted Entry
                    If MsgBox("Voiding the entry will remove it completely from the A/P files." & vbLf & _
                              "Are you sure?", MsgBoxStyle.YesNo, "Void Posted Entry") = MsgBoxResult.Yes Then
                        Try
                            Dim ActAPDRecBalNo As String = "___-___-_____"
                            Dim ActAPYListNo As String = "___-___-_____"
                            Dim ActAPRetnNo As String = "___-___-_____"
                            Dim APDRecBalNo As String = "", APYListNo As String = ""
                            Dim BalAcctNo As String = "", APExpYT As String = ""

                            'get the last record counter used.
                            Dim tmpMaxRecCounter As Nullable(Of Integer) = daBRDepositsAdapter.GetMaxRecCounter()
                            If tmpMaxRecCounter.ToString <> String.Empty Then
                                RecCounter = CInt(daBRDepositsAdapter.GetMaxRecCounter())
                            Else
                                RecCounter = 0
                            End If
                            ' The form stays open for the next void, so the count starts again.
                            numSuccessful = 0

                            ' The grid's current row decides the path for the whole invoice. Type
                            ' 0 calls VoidInvoice and type 2 calls VoidCredit; type 1 and any
                            ' other value call neither before the deletes below.
                            tmpType = CInt(grdEX1.CurrentRow.Cells("DatType").Value)
                            Select Case tmpType
                                Case 0
                                    'invoice
                                    Call VoidInvoice()
                                Case 1
                                Case 2
                                    'credit memo
                                    Call VoidCredit()
                            End Select

                            ' These deletes run only after the void method has returned; an
                            ' exception from it goes to the Catch and leaves the invoice rows in
                            ' the database.
                            Call DeleteAPDATInvoiceEntries()
                            Call DeleteJCJTDInvoiceEntries()

                            'update data table
                            daSHACTAdapter.Update(frmMain.CometDataSet.SHACT)
                            daSHDATAdapter.Update(frmMain.CometDataSet.SHDAT)
                            daBRDepositsAdapter.Update(frmMain.CometDataSet.BRDeposits)
                            daJCJTDAdapter.Update(frmMain.CometDataSet.JCJTD)
                            daJCDESAdapter.Update(frmMain.CometDataSet.JCDES)
                            daJCJPHAdapter.Update(frmMain.CometDataSet.JCJPH)
                            daAPVenAdapter.Update(frmMain.CometDataSet.APVEN)

                            'accept changes in local dataset
                            frmMain.CometDataSet.SHACT.AcceptChanges()
                            frmMain.CometDataSet.SHDAT.AcceptChanges()
                            frmMain.CometDataSet.BRDeposits.AcceptChanges()
                            frmMain.CometDataSet.JCJTD.AcceptChanges()
                            frmMain.CometDataSet.JCDES.AcceptChanges()
                            frmMain.CometDataSet.JCJPH.AcceptChanges()
                            frmMain.CometDataSet.APVEN.AcceptChanges()

                            ' Only counted lines appear here. An invoice with three regular lines
                            ' and one retainage line reports "3 record(s)".
                            Dim sMessage As String = String.Format("{0} record(s) voided successfully.", numSuccessful.ToString())
                            MsgBox(sMessage, MsgBoxStyle.Information, "Void Posted Entry Results")
                        Catch ex As Exception
                            MsgBox(ex.Message(), MsgBoxStyle.Critical, "Error Voiding Posted A/P Entry")
                            ' The unsaved part of the reversal is dropped so no later save writes it.
                            frmMain.CometDataSet.SHACT.RejectChanges()
                            frmMain.CometDataSet.SHDAT.RejectChanges()
                            frmMain.CometDataSet.BRDeposits.RejectChanges()
                            frmMain.CometDataSet.JCDES.RejectChanges()
                            frmMain.CometDataSet.JCJPH.RejectChanges()
                            frmMain.CometDataSet.APVEN.RejectChanges()
                        End Try
                    End If
                End If
            Else
                ErrorProvider1.SetError(datpkrVoidDate, "Void Date Required.")
                datpkrVoidDate.Focus()
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
        End If

        ' Reached after either mode finishes, including after a declined confirmation or a caught
        ' error, and returns the form to vendor selection. The early Exit Sub paths above skip it
        ' and leave the entries in place.
        ClearFormControls(Me)
        grdEX1.BoundMode = Janus.Windows.GridEX.BoundMode.Unbound
        grdEX1.Visible = False
        cboVendor.Text = "Select Vendor"
        cboVendor.Value = String.Empty
        cboInvoice.Text = "Select Invoice"
        btnVoid.Enabled = False
        cboInvoice.Enabled = False
        ErrorProvider1.Clear()
        bErrSet = False
        cboInvoice.DataSource = Nothing
        cboInvoice.Enabled = False
        bVenNoValidated = False
        txtVenNo.Value = vbNullString
        txtVenNo.Text = ""
        cboVendor.Focus()


        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' F5 in the number box opens the vendor lookup with this box as its destination. On OK, focus
    ''' passes through the number box to the vendor combo, so txtVenNo loses focus and
    ''' ValidateVendorNumber runs on whatever the box now holds.
    ''' </summary>
    Private Sub txtVenNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtVenNo.KeyDown

        If e.KeyCode = Keys.F5 Then
            frmAPVendorLookup.DestinationField = sender
            If frmAPVendorLookup.ShowDialog() = Windows.Forms.DialogResult.OK Then
                txtVenNo.Focus()
                cboVendor.Focus()
            Else
                txtVenNo.Select()
            End If
            ' The lookup form is disposed after each use, so the next F5 gets a fresh instance.
            frmAPVendorLookup.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Leaving the number box always validates it, whether the value was typed or set by the
    ''' lookup.
    ''' </summary>
    Private Sub txtVenNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVenNo.LostFocus

        Call ValidateVendorNumber()

    End Sub

    ''' <summary>
    ''' Checks a nonzero vendor number against APVEN. A match shows the name, marks the number
    ''' validated and loads the invoices for the current Mode. No match resets the number to 0, puts
    ''' a red message in the combo, sets the error and keeps focus in the number box. A zero value
    ''' changes nothing.
    ''' </summary>
    Private Sub ValidateVendorNumber()


        If txtVenNo.Value <> 0 Then
            ' The number is read here from the box's Text rather than its Value.
            Dim VenRow As CometDatabaseDataSet.APVENRow = frmMain.CometDataSet.APVEN.FindByVenNo(txtVenNo.Text)
            If VenRow IsNot Nothing Then
                bVenNoValidated = True
                cboVendor.Text = VenRow.VenName
                cboVendor.ForeColor = Color.Black
                ErrorProvider1.Clear()
                bErrSet = False
                cboInvoice.Focus()
                cboInvoice.Select()
                If Mode = "Unposted" Then
                    Call GetListOfUnpostedInvoices()
                Else
                    Call GetListOfPostedInvoices()
                End If
            Else
                bVenNoValidated = False
                txtVenNo.Value = 0
                txtVenNo.Text = 0
                cboVendor.Text = "Vendor record not found."
                cboVendor.ForeColor = Color.Red
                ErrorProvider1.SetError(cboVendor, "Invalid Vendor")
                bErrSet = True
                txtVenNo.Select()
            End If

        End If

    End Sub

    ''' <summary>
    ''' The clicked picture's Tag holds the name of the control that receives the lookup result.
    ''' Find with True also searches nested containers, and indexing (0) needs at least one match.
    ''' The same focus sequence as the F5 path then triggers validation.
    ''' </summary>
    Private Sub picVendorLookup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picVendorLookup.Click

        Dim pic As PictureBox = CType(sender, PictureBox)

        frmAPVendorLookup.DestinationField = Me.Controls.Find(pic.Tag, True)(0)

        If frmAPVendorLookup.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtVenNo.Focus()
            cboVendor.Focus()
        Else
            txtVenNo.Select()
        End If
        frmAPVendorLookup.Dispose()

    End Sub

    ''' <summary>
    ''' Reverses a posted invoice, one JCJTD row at a time, into the shared dataset. It reads the
    ''' A/P and retainage account numbers from the company row, then selects the invoice's unpaid AP
    ''' rows, including retainage rows the grid leaves out. Regular rows credit their own account,
    ''' debit the A/P account by the amount less retainage, reverse job costs and vendor totals, and
    ''' are counted. Retainage rows debit the retainage account. When the void date has no balance
    ''' column, Continue For skips the rest of that row.
    ''' </summary>
    Private Sub VoidInvoice()
        'void invoices

        Dim ActAPDRecBalNo As String = "___-___-_____", ActAPYListNo As String = "___-___-_____"
        Dim ActAPRetnNo As String = "___-___-_____"
        Dim APDRecBalNo As String = "", APYListNo As String = ""
        Dim tmpVendorNo As String = ""
        Dim tmpAPAcct As String = "", tmpAPRetnAcct As String = ""
        Dim tmpDescr As String = ""
        Dim tmpYTDCost As Double
        Dim APDRecBal As Double, APYList As Double
        Dim BalAcctNo As String
        Dim BRDepositsRow As CometDatabaseDataSet.BRDepositsRow
        Dim SHDATRow As CometDatabaseDataSet.SHDATRow

        Dim Amount As Double

        Try
            'Get the AP Ledger Account Number.
            If GetDBValue(frmMain.g_CmpDataRow, "CmpAPAcc") <> "" Then
                ActAPYListNo = GetDBValue(frmMain.g_CmpDataRow, "CmpAPAcc")
            End If
            If GetDBValue(frmMain.g_CmpDataRow, "CmpRetnAcc") <> "" Then
                ActAPRetnNo = GetDBValue(frmMain.g_CmpDataRow, "CmpRetnAcc")
            End If

            Dim DatDataRows() As CometDatabaseDataSet.JCJTDRow
            Dim DatRow As CometDatabaseDataSet.JCJTDRow

            ' Rows come from the shared JCJTD table filled in btnVoid_Click, sorted by DatIdNo.
            ' Unlike the grid query, DatAPRetn is not filtered, so retainage rows are included.
            DatDataRows = CType(frmMain.CometDataSet.JCJTD.Select("DatVnNo=" & txtVenNo.Text & " And DatInNo='" & _
            cboInvoice.Text & "' AND DatPaidFlag=False AND DatSource='AP'", "DatIdNo"), CometDatabaseDataSet.JCJTDRow())
            'Make Sure we have the most current info from dbase.
            If frmMain.CometDataSet.SHACT.Rows.Count = 0 Then
                daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
            End If
            Dim ActRow As CometDatabaseDataSet.SHACTRow = Nothing, ActAPYList As CometDatabaseDataSet.SHACTRow = Nothing
            Dim ActAPRetn As CometDatabaseDataSet.SHACTRow = Nothing


            For Each DatRow In DatDataRows

                ' Both branches look up the row's own account and the A/P account. Only retainage
                ' rows also look up the retainage account, which is read only for those rows.
                If DatRow.DatAPRetn = True Then
                    ActRow = frmMain.CometDataSet.SHACT.FindByActAcct(DatRow.DatGlNo)
                    ActAPYList = frmMain.CometDataSet.SHACT.FindByActAcct(ActAPYListNo)
                    ActAPRetn = frmMain.CometDataSet.SHACT.FindByActAcct(ActAPRetnNo)
                    ActAPDRecBalNo = DatRow.DatGlNo
                Else
                    ActRow = frmMain.CometDataSet.SHACT.FindByActAcct(DatRow.DatGlNo)
                    ActAPYList = frmMain.CometDataSet.SHACT.FindByActAcct(ActAPYListNo)
                    ActAPDRecBalNo = DatRow.DatGlNo
                End If

                ' Stored in form fields so the vendor-total block at the end of this pass can read
                ' them.
                tmpAmt = CDbl(DatRow.DatAmnt)
                tmpWC = DatRow.DatDisc
                tmpGL = DatRow.DatGenLiability

                tmpIDate = DatRow.DatIDat
                tmpVendorNo = DatRow.DatVnNo
                tmpType = DatRow.DatType
                tmpTerm = DatRow.DatTerm

                'Make Sure we have the most current info from dbase.
                If frmMain.CometDataSet.APVEN.Rows.Count = 0 Then
                    daAPVenAdapter.Fill(frmMain.CometDataSet.APVEN)
                End If
                ' The vendor name becomes the comment on every journal row. If no vendor row is
                ' found, tmpDescr keeps the previous row's name, or "" on the first row.
                Dim VenRow As CometDatabaseDataSet.APVENRow = frmMain.CometDataSet.APVEN.FindByVenNo(DatRow.DatVnNo)
                If VenRow IsNot Nothing Then
                    tmpDescr = GetDBValue(VenRow, "VenName")
                End If

                'check to see if we are working with a retainage entry here and deal with it appropriately.
                If DatRow.DatAPRetn = False Then 'not a retainage entry so do this as usual.
                    If ActRow IsNot Nothing Then
                        APDRecBal = 0
                        APYList = 0
                        BalAcctNo = ""

                        RecCounter = RecCounter + 1

                        ' The sign depends on the account group. With DatAmnt 500, a group 0 or 4
                        ' account gets -500 and its balance falls by 500, while a group 1, 2 or 3
                        ' account gets +500. Other groups leave 0, so the balance is unchanged.
                        Select Case ActRow.ActGroup
                            Case 0, 4
                                APDRecBal = APDRecBal - DatRow.DatAmnt
                            Case 1, 2, 3
                                APDRecBal = APDRecBal + DatRow.DatAmnt
                        End Select

                        ' With a void date in the fiscal year, the month selects the column; for
                        ' example, a March date gives "ActBaln3". "NoMatch" skips the rest of the
                        ' row: no journal, no job cost, no vendor change and no count.
                        BalAcctNo = GetActBalnNo(datpkrVoidDate.Text)
                        If BalAcctNo = "NoMatch" Then
                            Continue For
                        End If


                        ' The balance column is picked by name, so only the column for the void
                        ' date's period changes.
                        ActRow(BalAcctNo) = ActRow(BalAcctNo) + APDRecBal
                        'Update YTD profit amount.
                        UpdateYTDProfit(DatRow.DatGlNo, DatRow.DatAmnt, False, datpkrVoidDate.Text)

                        'Insert records into BRDeposits and SHDAT tables
                        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                        SHDATRow = frmMain.CometDataSet.SHDAT.NewSHDATRow
                        ' A credit for the full DatAmnt to the row's own account. The BRDeposits
                        ' row below copies it field for field with the same RecCounter.
                        With SHDATRow
                            .DatSor = "AP"
                            .DatDate = datpkrVoidDate.Text
                            .DatRefr = DatRow.DatInNo
                            .DatAcct = DatRow.DatGlNo
                            .DatDbit = 0
                            .DatCrdt = DatRow.DatAmnt
                            .DatComnt = tmpDescr
                            .RecCounter = RecCounter
                            .PostedFrom = "APEnterInvoice"
                        End With
                        frmMain.CometDataSet.SHDAT.AddSHDATRow(SHDATRow)

                        BRDepositsRow = frmMain.CometDataSet.BRDeposits.NewBRDepositsRow
                        With BRDepositsRow
                            .BRSor = "AP"
                            .BRDate = datpkrVoidDate.Text
                            .BRRefr = DatRow.DatInNo
                            .BRAcct = DatRow.DatGlNo
                            .BRDbit = 0
                            .BRCrdt = DatRow.DatAmnt
                            .BRComnt = tmpDescr
                            .BRRecCounter = RecCounter
                            .PostedFrom = "APEnterInvoice"
                        End With
                        frmMain.CometDataSet.BRDeposits.AddBRDepositsRow(BRDepositsRow)
                        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    Else
                        ' A missing account is only reported, and the A/P side below still runs
                        ' for this row.
                        MsgBox("Error: Account '" & ActAPDRecBalNo & "' Not Found.", MsgBoxStyle.Critical, "Validation Error")
                    End If

                    If ActAPYList IsNot Nothing Then

                        Amount = 0
                        APYList = 0
                        BalAcctNo = ""
                        ' The A/P entry gets its own counter value. Starting from 57, a row's
                        ' own-account pair is 58 and its A/P pair is 59, so the next row starts at
                        ' 60.
                        RecCounter = RecCounter + 1

                        ' The amount is DatAmnt less DatAPRetainage. With 1000 and 100 on a group
                        ' 2 A/P account, Amount is -900, so the A/P balance falls by 900.
                        Select Case DatRow.DatAPRetn
                            'handle retainage acct transfers.
                            Case True
                                Select Case ActAPYList.ActGroup
                                    Case 0, 4
                                        Amount = Amount + (DatRow.DatAmnt - DatRow.DatAPRetainage)
                                    Case 1, 2, 3
                                        Amount = Amount - (DatRow.DatAmnt - DatRow.DatAPRetainage)
                                End Select
                            Case False
                                Select Case ActAPYList.ActGroup
                                    Case 0, 4
                                        Amount = Amount + (DatRow.DatAmnt - DatRow.DatAPRetainage)
                                    Case 1, 2, 3
                                        Amount = Amount - (DatRow.DatAmnt - DatRow.DatAPRetainage)
                                End Select
                        End Select

                        BalAcctNo = GetActBalnNo(datpkrVoidDate.Text)
                        If BalAcctNo = "NoMatch" Then
                            Continue For
                        End If


                        ActAPYList(BalAcctNo) = ActAPYList(BalAcctNo) + Amount
                        'Update YTD profit amount.
                        UpdateYTDProfit(ActAPYListNo, Amount, True, datpkrVoidDate.Text)

                        '''''''''''''''''''''''''''''''''''''''''''''''''''''
                        Amount = Amount * -1
                        ' Amount was negated just above, so on a group 1 to 3 A/P account the
                        ' debit is positive; -900 becomes a debit of 900.
                        SHDATRow = frmMain.CometDataSet.SHDAT.NewSHDATRow
                        With SHDATRow
                            .DatSor = "AP"
                            .DatDate = datpkrVoidDate.Text
                            .DatRefr = DatRow.DatInNo
                            .DatAcct = ActAPYListNo
                            .DatDbit = Amount
                            .DatCrdt = 0
                            .DatComnt = tmpDescr
                            .RecCounter = RecCounter
                            .PostedFrom = "APEnterInvoice"
                        End With
                        frmMain.CometDataSet.SHDAT.AddSHDATRow(SHDATRow)

                        BRDepositsRow = frmMain.CometDataSet.BRDeposits.NewBRDepositsRow
                        With BRDepositsRow
                            .BRSor = "AP"
                            .BRDate = datpkrVoidDate.Text
                            .BRRefr = DatRow.DatInNo
                            .BRAcct = ActAPYListNo
                            .BRDbit = Amount
                            .BRCrdt = 0
                            .BRComnt = tmpDescr
                            .BRRecCounter = RecCounter
                            .PostedFrom = "APEnterInvoice"
                        End With
                        frmMain.CometDataSet.BRDeposits.AddBRDepositsRow(BRDepositsRow)
                    End If
                End If

                'if we are voiding retainage then add the record, else skip it.
                If DatRow.DatAPRetn = True Then
                    ' Retainage rows post only this entry. The sign follows the A/P account's
                    ' group: with retainage 100 and a group 2 A/P account, the retainage balance
                    ' changes by -100. The journal debit is DatAPRetainage itself, and
                    ' UpdateYTDProfit receives the positive retainage.
                    If ActAPRetn IsNot Nothing Then
                        Amount = 0 : APDRecBal = 0
                        BalAcctNo = ""
                        RecCounter = RecCounter + 1
                        Select Case DatRow.DatAPRetn
                            Case True
                                Select Case ActAPYList.ActGroup
                                    Case 0, 4
                                        Amount = Amount + DatRow.DatAPRetainage
                                    Case 1, 2, 3
                                        Amount = Amount - DatRow.DatAPRetainage
                                End Select
                            Case False
                                Select Case ActAPYList.ActGroup
                                    Case 0, 4
                                        Amount = Amount + DatRow.DatAmnt
                                    Case 1, 2, 3
                                        Amount = Amount - DatRow.DatAmnt
                                End Select
                        End Select

                        BalAcctNo = GetActBalnNo(datpkrVoidDate.Text)
                        If BalAcctNo = "NoMatch" Then
                            Continue For
                        End If

                        ActAPRetn(BalAcctNo) = ActAPRetn(BalAcctNo) + Amount

                        'add the amount of the retainage transfer to the retainage account ytd profit amount.
                        UpdateYTDProfit(ActAPRetnNo, DatRow.DatAPRetainage, True, datpkrVoidDate.Text)
                        '''''''''''''''''''''''''''''''''''''''''''''''''''''
                        SHDATRow = frmMain.CometDataSet.SHDAT.NewSHDATRow
                        With SHDATRow
                            .DatSor = "AP"
                            .DatDate = datpkrVoidDate.Text
                            .DatRefr = DatRow.DatInNo
                            .DatAcct = ActAPRetnNo
                            .DatDbit = DatRow.DatAPRetainage
                            .DatCrdt = 0
                            .DatComnt = tmpDescr
                            .RecCounter = RecCounter
                            .PostedFrom = "APEnterInvoice"
                        End With
                        frmMain.CometDataSet.SHDAT.AddSHDATRow(SHDATRow)

                        BRDepositsRow = frmMain.CometDataSet.BRDeposits.NewBRDepositsRow
                        With BRDepositsRow
                            .BRSor = "AP"
                            .BRDate = datpkrVoidDate.Text
                            .BRRefr = DatRow.DatInNo
                            .BRAcct = ActAPRetnNo
                            .BRDbit = DatRow.DatAPRetainage
                            .BRCrdt = 0
                            .BRComnt = tmpDescr
                            .BRRecCounter = RecCounter
                            .PostedFrom = "APEnterInvoice"
                        End With
                        frmMain.CometDataSet.BRDeposits.AddBRDepositsRow(BRDepositsRow)
                    Else
                        MsgBox("Error: Account '" & ActAPRetnNo & "' Not Found.", MsgBoxStyle.Critical, "Validation Error")
                    End If
                End If


                'done with retainage stuff
                If DatRow.DatAPRetn = False Then
                    ' Job costs are reversed only for regular rows with a job number above zero.
                    ' tmpAmt 500 is passed as -500 to both UpdateJCDESCosts and UpdateJCJPHCosts.
                    If Not IsDBNull(DatRow.DatPrNo) Then
                        'Update job costing cost buckets
                        Dim JobID As Integer = DatRow.DatPrNo
                        Dim CostCtr As Integer = DatRow.DatJbNo
                        Dim ElementNo As Integer = DatRow.DatPhNo
                        tmpYTDCost = tmpAmt * -1
                        If JobID > 0 Then
                            Call UpdateJCDESCosts(JobID, CostCtr, ElementNo, tmpYTDCost)
                            Call UpdateJCJPHCosts(JobID, CostCtr, ElementNo, tmpYTDCost)
                        End If
                    End If

                    'update the vendor totals
                    VenRow = frmMain.CometDataSet.APVEN.FindByVenNo(txtVenNo.Value)
                    'accumulate the totals for transaction to cost buckets.
                    '''''''''''''''''''
                    If tmpTerm >= 50 Then
                        ' Terms of 50 or more also move the With and Lab totals, while lower terms
                        ' change only the GL totals, and only when tmpGL is nonzero. With type 0,
                        ' tmpAmt 500, tmpWC 20 and term 50, VenWithMTD and VenWithYTD fall by 20
                        ' and VenLabMTD and VenLabYTD fall by 500.
                        If tmpType = 0 Or tmpType = 1 Then
                            'type of transaction = invoice or debit memo
                            VenRow("VenWithMTD") = VenRow("VenWithMTD") - tmpWC
                            VenRow("VenLabMTD") = VenRow("VenLabMTD") - tmpAmt
                            VenRow("VenWithYTD") = VenRow("VenWithYTD") - tmpWC
                            VenRow("VenLabYTD") = VenRow("VenLabYTD") - tmpAmt
                            If tmpGL <> 0 Then
                                VenRow("VenGLWithMTD") = VenRow("VenGLWithMTD") - tmpGL
                                VenRow("VenGLLabMTD") = VenRow("VenGLLabMTD") - tmpAmt
                                VenRow("VenGLWithYTD") = VenRow("VenGLWithYTD") - tmpGL
                                VenRow("VenGLLabYTD") = VenRow("VenGLLabYTD") - tmpAmt
                            End If
                        ElseIf tmpType = 2 Then
                            'type of transaction = credit memo
                            VenRow("VenWithMTD") = VenRow("VenWithMTD") + tmpWC
                            VenRow("VenLabMTD") = VenRow("VenLabMTD") + tmpAmt
                            VenRow("VenWithYTD") = VenRow("VenWithYTD") + tmpWC
                            VenRow("VenLabYTD") = VenRow("VenLabYTD") + tmpAmt
                            If tmpGL <> 0 Then
                                VenRow("VenGLWithMTD") = VenRow("VenGLWithMTD") + tmpGL
                                VenRow("VenGLLabMTD") = VenRow("VenGLLabMTD") + tmpAmt
                                VenRow("VenGLWithYTD") = VenRow("VenGLWithYTD") + tmpGL
                                VenRow("VenGLLabYTD") = VenRow("VenGLLabYTD") + tmpAmt
                            End If
                        End If
                    Else
                        If tmpGL <> 0 Then
                            If tmpType = 0 Or tmpType = 1 Then
                                'type of transaction = invoice or debit memo
                                VenRow("VenGLWithMTD") = VenRow("VenGLWithMTD") - tmpGL
                                VenRow("VenGLLabMTD") = VenRow("VenGLLabMTD") - tmpAmt
                                VenRow("VenGLWithYTD") = VenRow("VenGLWithYTD") - tmpGL
                                VenRow("VenGLLabYTD") = VenRow("VenGLLabYTD") - tmpAmt
                            ElseIf tmpType = 2 Then
                                'type of transaction = credit memo
                                VenRow("VenGLWithMTD") = VenRow("VenGLWithMTD") + tmpGL
                                VenRow("VenGLLabMTD") = VenRow("VenGLLabMTD") + tmpAmt
                                VenRow("VenGLWithYTD") = VenRow("VenGLWithYTD") + tmpGL
                                VenRow("VenGLLabYTD") = VenRow("VenGLLabYTD") + tmpAmt
                            End If
                        End If
                    End If

                    'purchases
                    If tmpType = 0 Or tmpType = 1 Then
                        ' Purchases YTD falls by the line amount for types 0 and 1 and rises for
                        ' type 2; other types leave it unchanged.
                        VenRow("VenPurYTD") = VenRow("VenPurYTD") - tmpAmt
                    ElseIf tmpType = 2 Then
                        VenRow("VenPurYTD") = VenRow("VenPurYTD") + tmpAmt
                    End If


                    ' Counting here, at the end of a regular row's pass, leaves out retainage rows
                    ' and rows skipped by Continue For.
                    numSuccessful = numSuccessful + 1
                End If
            Next

        Catch ex As Exception
            ' btnVoid_Click shows the error and stops before the invoice rows are deleted.
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Reverses a posted credit memo with the same structure as VoidInvoice, but with mirrored
    ''' signs. The tmp* fields hold the negated row amounts, balances are reduced instead of
    ''' increased, the row's own account is debited, and the A/P and retainage accounts are
    ''' credited. Job costs receive tmpAmt directly, because it is already negated.
    ''' </summary>
    Private Sub VoidCredit()

        Dim isTrue As Boolean = True
        Dim ActAPDRecBalNo As String = "___-___-_____", ActAPYListNo As String = "___-___-_____"
        Dim ActAPRetnNo As String = "___-___-_____"
        Dim APDRecBalNo As String = "", APYListNo As String = ""
        Dim tmpVendorNo As String = ""
        Dim tmpAPAcct As String = "", tmpAPRetnAcct As String = ""
        Dim tmpDescr As String = ""
        Dim APDRecBal As Double, APYList As Double
        Dim BalAcctNo As String
        Dim BRDepositsRow As CometDatabaseDataSet.BRDepositsRow
        Dim SHDATRow As CometDatabaseDataSet.SHDATRow

        Dim Amount As Double

        Try
            'Get the AP Ledger Account Number.
            If GetDBValue(frmMain.g_CmpDataRow, "CmpAPAcc") <> "" Then
                ActAPYListNo = GetDBValue(frmMain.g_CmpDataRow, "CmpAPAcc")
            End If
            If GetDBValue(frmMain.g_CmpDataRow, "CmpRetnAcc") <> "" Then
                ActAPRetnNo = GetDBValue(frmMain.g_CmpDataRow, "CmpRetnAcc")
            End If

            Dim DatDataRows() As CometDatabaseDataSet.JCJTDRow
            Dim DatRow As CometDatabaseDataSet.JCJTDRow

            DatDataRows = CType(frmMain.CometDataSet.JCJTD.Select("DatVnNo=" & txtVenNo.Text & " And DatInNo='" & _
            cboInvoice.Text & "' AND DatPaidFlag=False AND DatSource='AP'", "DatIdNo"), CometDatabaseDataSet.JCJTDRow())
            'Make Sure we have the most current info from dbase.
            If frmMain.CometDataSet.SHACT.Rows.Count = 0 Then
                daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
            End If
            Dim ActRow As CometDatabaseDataSet.SHACTRow = Nothing, ActAPYList As CometDatabaseDataSet.SHACTRow = Nothing
            Dim ActAPRetn As CometDatabaseDataSet.SHACTRow = Nothing


            For Each DatRow In DatDataRows

                If DatRow.DatAPRetn = True Then
                    ActRow = frmMain.CometDataSet.SHACT.FindByActAcct(DatRow.DatGlNo)
                    ActAPYList = frmMain.CometDataSet.SHACT.FindByActAcct(ActAPYListNo)
                    ActAPRetn = frmMain.CometDataSet.SHACT.FindByActAcct(ActAPRetnNo)
                    ActAPDRecBalNo = DatRow.DatGlNo
                Else
                    ActRow = frmMain.CometDataSet.SHACT.FindByActAcct(DatRow.DatGlNo)
                    ActAPYList = frmMain.CometDataSet.SHACT.FindByActAcct(ActAPYListNo)
                    ActAPDRecBalNo = DatRow.DatGlNo
                End If

                ' With a memo stored as DatAmnt -200, tmpAmt is 200. The job cost buckets then
                ' rise by 200, and for type 2 VenPurYTD rises by 200.
                tmpAmt = CDbl(DatRow.DatAmnt * -1)
                tmpWC = DatRow.DatDisc * -1
                tmpGL = DatRow.DatGenLiability * -1

                tmpIDate = DatRow.DatIDat
                tmpVendorNo = DatRow.DatVnNo
                tmpType = DatRow.DatType
                tmpTerm = DatRow.DatTerm

                'Make Sure we have the most current info from dbase.
                If frmMain.CometDataSet.APVEN.Rows.Count = 0 Then
                    daAPVenAdapter.Fill(frmMain.CometDataSet.APVEN)
                End If
                Dim VenRow As CometDatabaseDataSet.APVENRow = frmMain.CometDataSet.APVEN.FindByVenNo(DatRow.DatVnNo)
                If VenRow IsNot Nothing Then
                    tmpDescr = GetDBValue(VenRow, "VenName")
                End If

                'check to see if we are working with a retainage entry here and deal with it appropriately.
                If DatRow.DatAPRetn = False Then 'not a retainage entry so do this as usual.
                    If ActRow IsNot Nothing Then
                        APDRecBal = 0
                        APYList = 0
                        BalAcctNo = ""

                        RecCounter = RecCounter + 1

                        ' For a group 0 account with DatAmnt -200, APDRecBal is -200, and the
                        ' subtraction below raises that balance by 200.
                        Select Case ActRow.ActGroup
                            Case 0, 4
                                APDRecBal = APDRecBal + DatRow.DatAmnt
                            Case 1, 2, 3
                                APDRecBal = APDRecBal - DatRow.DatAmnt
                        End Select

                        BalAcctNo = GetActBalnNo(datpkrVoidDate.Text)
                        If BalAcctNo = "NoMatch" Then
                            Continue For
                        End If


                        ' The balance is subtracted here, the opposite of VoidInvoice. A 200 memo is
                        ' stored as DatAmnt -200: on a group 2 account APDRecBal is 200 and the balance
                        ' falls by 200; the journal debit is 200 whatever the group.
                        ActRow(BalAcctNo) = ActRow(BalAcctNo) - APDRecBal
                        'Update YTD profit amount.
                        UpdateYTDProfit(DatRow.DatGlNo, DatRow.DatAmnt * -1, True, datpkrVoidDate.Text)

                        'reverse off amounts locally.
                        APDRecBal = DatRow.DatAmnt * -1     'reverse off the amount locally

                        'Insert records into BRDeposits and SHDAT tables
                        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                        SHDATRow = frmMain.CometDataSet.SHDAT.NewSHDATRow
                        With SHDATRow
                            .DatSor = "AP"
                            .DatDate = datpkrVoidDate.Text
                            .DatRefr = DatRow.DatInNo
                            .DatAcct = DatRow.DatGlNo
                            .DatDbit = APDRecBal
                            .DatCrdt = 0
                            .DatComnt = tmpDescr
                            .RecCounter = RecCounter
                            .PostedFrom = "APEnterInvoice"
                        End With
                        frmMain.CometDataSet.SHDAT.AddSHDATRow(SHDATRow)

                        ' This row shares RecCounter with the SHDAT debit above and copies its
                        ' amount and account.
                        BRDepositsRow = frmMain.CometDataSet.BRDeposits.NewBRDepositsRow
                        With BRDepositsRow
                            .BRSor = "AP"
                            .BRDate = datpkrVoidDate.Text
                            .BRRefr = DatRow.DatInNo
                            .BRAcct = DatRow.DatGlNo
                            .BRDbit = APDRecBal
                            .BRCrdt = 0
                            .BRComnt = tmpDescr
                            .BRRecCounter = RecCounter
                            .PostedFrom = "APEnterInvoice"
                        End With
                        frmMain.CometDataSet.BRDeposits.AddBRDepositsRow(BRDepositsRow)
                        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    Else
                        MsgBox("Error: Account '" & ActAPDRecBalNo & "' Not Found.", MsgBoxStyle.Critical, "Validation Error")
                    End If

                    If ActAPYList IsNot Nothing Then

                        Amount = 0
                        APYList = 0
                        BalAcctNo = ""
                        RecCounter = RecCounter + 1

                        ' With DatAmnt -200, no retainage and a group 2 A/P account, Amount is
                        ' -200. Subtracting it raises the A/P balance by 200, and after negation
                        ' the credit below is 200.
                        Select Case DatRow.DatAPRetn
                            'handle retainage acct transfers.
                            Case True
                                Select Case ActAPYList.ActGroup
                                    Case 0, 4
                                        Amount = Amount - (DatRow.DatAmnt - DatRow.DatAPRetainage)
                                    Case 1, 2, 3
                                        Amount = Amount + (DatRow.DatAmnt - DatRow.DatAPRetainage)
                                End Select
                            Case False
                                Select Case ActAPYList.ActGroup
                                    Case 0, 4
                                        Amount = Amount - (DatRow.DatAmnt - DatRow.DatAPRetainage)
                                    Case 1, 2, 3
                                        Amount = Amount + (DatRow.DatAmnt - DatRow.DatAPRetainage)
                                End Select
                        End Select

                        BalAcctNo = GetActBalnNo(datpkrVoidDate.Text)
                        If BalAcctNo = "NoMatch" Then
                            Continue For
                        End If


                        ActAPYList(BalAcctNo) = ActAPYList(BalAcctNo) - Amount
                        'Update YTD profit amount.
                        Select Case DatRow.DatAPRetn
                            Case False
                                UpdateYTDProfit(ActAPYListNo, Amount, False, datpkrVoidDate.Text)
                            Case isTrue
                                UpdateYTDProfit(ActAPYListNo, Amount, False, datpkrVoidDate.Text)
                        End Select

                        '''''''''''''''''''''''''''''''''''''''''''''''''''''
                        Amount = Amount * -1
                        ' Amount was negated just above, so the credit matches the A/P change;
                        ' -200 becomes a credit of 200.
                        SHDATRow = frmMain.CometDataSet.SHDAT.NewSHDATRow
                        With SHDATRow
                            .DatSor = "AP"
                            .DatDate = datpkrVoidDate.Text
                            .DatRefr = DatRow.DatInNo
                            .DatAcct = ActAPYListNo
                            .DatDbit = 0
                            .DatCrdt = Amount
                            .DatComnt = tmpDescr
                            .RecCounter = RecCounter
                            .PostedFrom = "APEnterInvoice"
                        End With
                        frmMain.CometDataSet.SHDAT.AddSHDATRow(SHDATRow)

                        BRDepositsRow = frmMain.CometDataSet.BRDeposits.NewBRDepositsRow
                        With BRDepositsRow
                            .BRSor = "AP"
                            .BRDate = datpkrVoidDate.Text
                            .BRRefr = DatRow.DatInNo
                            .BRAcct = ActAPYListNo
                            .BRDbit = 0
                            .BRCrdt = Amount
                            .BRComnt = tmpDescr
                            .BRRecCounter = RecCounter
                            .PostedFrom = "APEnterInvoice"
                        End With
                        frmMain.CometDataSet.BRDeposits.AddBRDepositsRow(BRDepositsRow)
                    End If
                End If

                'if we are voiding retainage then add the record, else skip it.
                If DatRow.DatAPRetn = True Then
                    If ActAPRetn IsNot Nothing Then
                        Amount = 0 : APDRecBal = 0
                        BalAcctNo = ""
                        RecCounter = RecCounter + 1
                        ' The sign follows the A/P account's group. With DatAPRetainage -50 and a
                        ' group 2 A/P account, Amount is -50, the retainage balance rises by 50,
                        ' and the credit below becomes 50.
                        Select Case DatRow.DatAPRetn
                            Case True
                                Select Case ActAPYList.ActGroup
                                    Case 0, 4
                                        Amount = Amount - DatRow.DatAPRetainage
                                    Case 1, 2, 3
                                        Amount = Amount + DatRow.DatAPRetainage
                                End Select
                            Case False
                                Select Case ActAPYList.ActGroup
                                    Case 0, 4
                                        Amount = Amount - DatRow.DatAmnt
                                    Case 1, 2, 3
                                        Amount = Amount + DatRow.DatAmnt
                                End Select
                        End Select

                        BalAcctNo = GetActBalnNo(datpkrVoidDate.Text)
                        If BalAcctNo = "NoMatch" Then
                            Continue For
                        End If

                        ActAPRetn(BalAcctNo) = ActAPRetn(BalAcctNo) - Amount

                        'update the retainage account ytd profit amount.
                        UpdateYTDProfit(ActAPRetnNo, Amount, False, datpkrVoidDate.Text)

                        Amount = Amount * -1
                        '''''''''''''''''''''''''''''''''''''''''''''
                        SHDATRow = frmMain.CometDataSet.SHDAT.NewSHDATRow
                        With SHDATRow
                            .DatSor = "AP"
                            .DatDate = datpkrVoidDate.Text
                            .DatRefr = DatRow.DatInNo
                            .DatAcct = ActAPRetnNo
                            .DatDbit = 0
                            .DatCrdt = Amount
                            .DatComnt = tmpDescr
                            .RecCounter = RecCounter
                            .PostedFrom = "APEnterInvoice"
                        End With
                        frmMain.CometDataSet.SHDAT.AddSHDATRow(SHDATRow)

                        BRDepositsRow = frmMain.CometDataSet.BRDeposits.NewBRDepositsRow
                        With BRDepositsRow
                            .BRSor = "AP"
                            .BRDate = datpkrVoidDate.Text
                            .BRRefr = DatRow.DatInNo
                            .BRAcct = ActAPRetnNo
                            .BRDbit = 0
                            .BRCrdt = Amount
                            .BRComnt = tmpDescr
                            .BRRecCounter = RecCounter
                            .PostedFrom = "APEnterInvoice"
                        End With
                        frmMain.CometDataSet.BRDeposits.AddBRDepositsRow(BRDepositsRow)
                    Else
                        MsgBox("Error: Account '" & ActAPRetnNo & "' Not Found.", MsgBoxStyle.Critical, "Validation Error")
                    End If
                End If

                'done with retainage stuff
                If DatRow.DatAPRetn = False Then
                    ' tmpAmt is already the negated amount, so a memo stored as -200 raises the
                    ' job's cost buckets by 200.
                    If Not IsDBNull(DatRow.DatPrNo) Then
                        'Update job costing cost buckets
                        Dim JobID As Integer = DatRow.DatPrNo
                        Dim CostCtr As Integer = DatRow.DatJbNo
                        Dim ElementNo As Integer = DatRow.DatPhNo
                        If JobID > 0 Then
                            Call UpdateJCDESCosts(JobID, CostCtr, ElementNo, tmpAmt)
                            Call UpdateJCJPHCosts(JobID, CostCtr, ElementNo, tmpAmt)
                        End If
                    End If

                    'update the vendor totals
                    VenRow = frmMain.CometDataSet.APVEN.FindByVenNo(txtVenNo.Value)
                    'accumulate the totals for transaction to cost buckets.
                    '''''''''''''''''''
                    If tmpTerm >= 50 Then
                        ' The same rules as in VoidInvoice, applied to the negated values. For
                        ' type 2 with tmpAmt 200 and term 50 or more, VenLabMTD and VenLabYTD rise
                        ' by 200.
                        If tmpType = 0 Or tmpType = 1 Then
                            'type of transaction = invoice or debit memo
                            VenRow("VenWithMTD") = VenRow("VenWithMTD") - tmpWC
                            VenRow("VenLabMTD") = VenRow("VenLabMTD") - tmpAmt
                            VenRow("VenWithYTD") = VenRow("VenWithYTD") - tmpWC
                            VenRow("VenLabYTD") = VenRow("VenLabYTD") - tmpAmt
                            If tmpGL <> 0 Then
                                VenRow("VenGLWithMTD") = VenRow("VenGLWithMTD") - tmpGL
                                VenRow("VenGLLabMTD") = VenRow("VenGLLabMTD") - tmpAmt
                                VenRow("VenGLWithYTD") = VenRow("VenGLWithYTD") - tmpGL
                                VenRow("VenGLLabYTD") = VenRow("VenGLLabYTD") - tmpAmt
                            End If
                        ElseIf tmpType = 2 Then
                            'type of transaction = credit memo
                            VenRow("VenWithMTD") = VenRow("VenWithMTD") + tmpWC
                            VenRow("VenLabMTD") = VenRow("VenLabMTD") + tmpAmt
                            VenRow("VenWithYTD") = VenRow("VenWithYTD") + tmpWC
                            VenRow("VenLabYTD") = VenRow("VenLabYTD") + tmpAmt
                            If tmpGL <> 0 Then
                                VenRow("VenGLWithMTD") = VenRow("VenGLWithMTD") + tmpGL
                                VenRow("VenGLLabMTD") = VenRow("VenGLLabMTD") + tmpAmt
                                VenRow("VenGLWithYTD") = VenRow("VenGLWithYTD") + tmpGL
                                VenRow("VenGLLabYTD") = VenRow("VenGLLabYTD") + tmpAmt
                            End If
                        End If
                    Else
                        If tmpGL <> 0 Then
                            If tmpType = 0 Or tmpType = 1 Then
                                'type of transaction = invoice or debit memo
                                VenRow("VenGLWithMTD") = VenRow("VenGLWithMTD") - tmpGL
                                VenRow("VenGLLabMTD") = VenRow("VenGLLabMTD") - tmpAmt
                                VenRow("VenGLWithYTD") = VenRow("VenGLWithYTD") - tmpGL
                                VenRow("VenGLLabYTD") = VenRow("VenGLLabYTD") - tmpAmt
                            ElseIf tmpType = 2 Then
                                'type of transaction = credit memo
                                VenRow("VenGLWithMTD") = VenRow("VenGLWithMTD") + tmpGL
                                VenRow("VenGLLabMTD") = VenRow("VenGLLabMTD") + tmpAmt
                                VenRow("VenGLWithYTD") = VenRow("VenGLWithYTD") + tmpGL
                                VenRow("VenGLLabYTD") = VenRow("VenGLLabYTD") + tmpAmt
                            End If
                        End If
                    End If

                    'purchases
                    If tmpType = 0 Or tmpType = 1 Then
                        VenRow("VenPurYTD") = VenRow("VenPurYTD") - tmpAmt
                    ElseIf tmpType = 2 Then
                        VenRow("VenPurYTD") = VenRow("VenPurYTD") + tmpAmt
                    End If

                    ' As in VoidInvoice, only regular rows that reach this point are counted.
                    numSuccessful = numSuccessful + 1
                End If
            Next

        Catch ex As Exception
            ' btnVoid_Click shows the error and stops before the invoice rows are deleted.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Maps a date to a SHACT balance column name. A date from fiscal-year start through
    ''' fiscal-year end gives "ActBaln" plus its calendar month, so 10 August gives "ActBaln8"
    ''' whatever month the year starts in. Dates after year end up to the period-13 cutoff give
    ''' "ActBaln13", and anything else gives "NoMatch". Callers pass the date picker's text, which
    ''' is converted to Date.
    ''' </summary>
    Private Function GetActBalnNo(ByVal DatDate As Date) As String

        If DatDate >= frmMain.g_CmpFYStart And DatDate <= frmMain.g_CmpFYEnd Then
            Return "ActBaln" & Month(DatDate).ToString
        ElseIf DatDate > frmMain.g_CmpFYEnd And DatDate <= frmMain.g_CmpPeriod13Cutoff Then
            Return "ActBaln13"
        Else
            Return "NoMatch"
        End If

    End Function
    ''' <summary>
    ''' Any change to the vendor number empties the grid, the invoice text and the void date and
    ''' drops validation, so the next LostFocus checks the vendor again.
    ''' </summary>
    Private Sub txtVenNo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVenNo.ValueChanged

        grdEX1.BoundMode = Janus.Windows.GridEX.BoundMode.Unbound
        grdEX1.ClearItems()
        grdEX1.Enabled = False
        grdEX1.Visible = False
        cboInvoice.Text = ""
        datpkrVoidDate.Text = ""
        datpkrVoidDate.Enabled = False
        bVenNoValidated = False

    End Sub


#End Region

    ''' <summary>
    ''' Clears the vendor fields, returns Cancel and disposes the form directly, without going
    ''' through FormClosed.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        txtVenNo.Text = ""
        txtVenNo.Value = Nothing
        cboVendor.Text = "Select Vendor"
        cboVendor.Value = Nothing
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Writes one void-journal line for the logged-in user on its own connection. "DB" puts Amount
    ''' in DatDbit and any other CrDb value puts it in DatCrdt. DatPost is always stored as True.
    ''' </summary>
    Private Sub AddRecordsToGLVOIDINVTEMP(ByVal CrDb As String, ByVal Source As String, ByVal IDate As Date, ByVal Refr As String, _
                                            ByVal AccountNo As String, ByVal Amount As Double)
        ' Zero and negative amounts write nothing, so a line with no retainage gets no retainage
        ' row.
        If Amount > 0 Then
            Dim insertCmd As OleDbCommand
            Dim insertString As String
            Dim cnDB As OleDbConnection

            cnDB = New OleDbConnection(frmMain.g_CompanyConnection)
            cnDB.Open()

            If CrDb = "DB" Then
                insertString = "INSERT INTO GLVOIDINVTEMP (Datsor,DatDate,DatRefr,DatAcct,DatDbit,DatPost,DatOptrID) " & _
                               "VALUES (?,?,?,?,?,True,?)"
            Else
                insertString = "INSERT INTO GLVOIDINVTEMP (Datsor,DatDate,DatRefr,DatAcct,DatCrdt,DatPost,DatOptrID) " & _
                               "VALUES (?,?,?,?,?,True,?)"
            End If
            insertCmd = New OleDbCommand(insertString, cnDB)
            ' A null argument becomes "", so no positional parameter is sent without a value. The
            ' parameters must be added in the same order as the ? markers.
            insertCmd.Parameters.AddWithValue("?", If(Source, ""))
            insertCmd.Parameters.Add("?", OleDbType.Date).Value = IDate
            insertCmd.Parameters.AddWithValue("?", If(Refr, ""))
            insertCmd.Parameters.AddWithValue("?", If(AccountNo, ""))
            insertCmd.Parameters.AddWithValue("?", Amount)
            insertCmd.Parameters.AddWithValue("?", If(frmMain.g_UserIDLoggedIn, ""))
            insertCmd.ExecuteNonQuery()

            cnDB.Close()
        End If

    End Sub

    ''' <summary>
    ''' Looks up the checking account by its number in the APCHK rows already loaded, and stores its
    ''' G/L number or an empty string.
    ''' </summary>
    Private Sub GetCheckingAcctNumber(ByVal ChkAcct As Integer)

        Dim ChkRow As CometDatabaseDataSet.APCHKRow = frmMain.CometDataSet.APCHK.FindByChkActNo(ChkAcct)
        If ChkRow IsNot Nothing Then
            ChkAcctGLNo = ChkRow.ChkGlNo
        Else
            ChkAcctGLNo = String.Empty
        End If

    End Sub

    ''' <summary>
    ''' Builds the void journal report from the grid. It first deletes the user's earlier
    ''' GLVOIDINVTEMP rows, then writes three kinds of lines per grid row: an A/P debit, a retainage
    ''' debit and a credit to the row's account. With DatAmnt 1000 and retainage 100, it writes a
    ''' 900 debit to g_CmpAP, a 100 debit to g_CmpAPRetn and a 1000 credit to DatGlNo, so the lines
    ''' balance.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Dim grdExRow() As Janus.Windows.GridEX.GridEXRow, iCounter As Integer
        Dim AmtVar As Decimal

        Me.Cursor = Cursors.WaitCursor

        'first delete any GLVOIDINVTEMP records for this user existing from before.
        Dim cnDB As New OleDbConnection(frmMain.g_CompanyConnection)
        cnDB.Open()
        Dim sSql As String = "DELETE FROM GLVOIDINVTEMP WHERE DatOptrID=?"
        Dim cmd As New OleDbCommand(sSql, cnDB)
        cmd.Parameters.AddWithValue("?", If(frmMain.g_UserIDLoggedIn, ""))
        cmd.ExecuteNonQuery()
        cnDB.Close()
        cnDB.Dispose()

        '***************************************************************************************************************
        grdExRow = grdEX1.GetRows
        '***************************************************************************************************************
        '***************************************************************************************************************
        'Now go through the grid and insert records into GLVOIDINVTEMP.
        '***************************************************************************************************************

        AmtVar = 0
        ' Walks the row array from GetRows by index, up to the grid's row count.
        For iCounter = 0 To grdEX1.RowCount - 1
            'check to see if there is a retainage amount for this line item
            If grdExRow(iCounter).Cells("DatAPRetainage").Value > 0.0 Then
                'subtract the retainage now.
                AmtVar = (grdExRow(iCounter).Cells("DatAmnt").Value - grdExRow(iCounter).Cells("DatAPRetainage").Value)
            Else
                'don't subtract the retainage now because there is no retainage amount.
                AmtVar = grdExRow(iCounter).Cells("DatAmnt").Value
            End If
            ' The A/P debit leaves out retainage when there is some, and retainage gets its own
            ' debit below.
            Call AddRecordsToGLVOIDINVTEMP("DB", "AP", datpkrVoidDate.Value, _
                                            grdExRow(iCounter).Cells("DatInNo").Value, _
                                             frmMain.g_CmpAP, AmtVar)

            If grdExRow(iCounter).Cells("DatAPRetainage").Value > 0.0 Then
                'add retainage amount if there is one
                Call AddRecordsToGLVOIDINVTEMP("DB", "AP", datpkrVoidDate.Value, _
                                                grdExRow(iCounter).Cells("DatInNo").Value, _
                                                 frmMain.g_CmpAPRetn, grdExRow(iCounter).Cells("DatAPRetainage").Value)
            End If

            ' The credit always carries the full DatAmnt, so it equals the sum of the two debits.
            Call AddRecordsToGLVOIDINVTEMP("CR", "AP", datpkrVoidDate.Value, _
                                            grdExRow(iCounter).Cells("DatInNo").Value, _
                                             grdExRow(iCounter).Cells("DatGlNo").Value, grdExRow(iCounter).Cells("DatAmnt").Value)
        Next

        '***************************************************************************************************************

        'call the report view form.
        frmMain.g_ReportName = "GLVoidInvJnl.rpt"
        ' The report name and path are set on frmMain before the viewer opens, and the report file
        ' is read from the Reports folder under the startup path.
        frmMain.g_ReportPath = Application.StartupPath & "\Reports\"
        frmGNReportView.Text = "Void Invoice Journal"
        SetDefaultOutputOption()
        ShowAPReport("frmAPVoidInv", False)

        Me.Cursor = Cursors.Default

    End Sub

End Class
