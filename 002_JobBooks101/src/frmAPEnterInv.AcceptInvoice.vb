Imports Janus.Windows.GridEX

Partial Public Class frmAPEnterInv
    Inherits System.Windows.Forms.Form

    Private Function AcceptEntries() As Boolean
        'check balance before accepting....if balanced proceed to save else message regarding balancing
        'also check for empty client and to list rows..both required and dates are required as well.   Validate other things too. Check valid Job/phase pair.
        AcceptEntries = False
        txtDesc.Visible = False
        If grdEX1.Row <> grdEX1.RowCount - 1 Then
            grdEX1.Row = grdEX1.RowCount - 1
        End If
        ' The balance check comes before any row checks. The message wording depends on the
        ' invoice type, and focus goes back to the amount box.
        If Not InBalance Then
            '查阅日记帐是平衡的.  不平衡的话, 没法输入
            If cboInvType.Text = "Manual Check" Then
                MsgBox("Check Amount must equal Net Amount to Accept.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Validation")
            Else
                MsgBox("Invoice Amount must equal Gross Amount to Accept.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Validation")
            End If
            txtAmount.Focus()
            txtAmount.SelectAll()
            Exit Function
        End If
        'Here we have to grab the invoices and validate them individually
        'Determine the entries of each row to check to see if the data meets validation
        Dim rw As GridEXRow
        ' Checks run per row in a fixed order, and the first failure ends validation. The grid
        ' cursor is left on the failing cell. Row numbers in messages are Position + 1 because
        ' Position is zero-based.
        For Each rw In grdEX1.GetRows

            'check if term is present
            If rw.Cells("DatTerm").Value.ToString = String.Empty Then
                MsgBox("Row " & (CInt(rw.Position) + 1).ToString & " does not meet validation.  Each row must have a Term.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Validation")
                grdEX1.Row = rw.Position
                grdEX1.Col = grdEX1.CurrentRow.Cells("DatTerm").Column.Index
                Exit Function
            End If

            'check if Invoice date is present
            If Not IsDate(rw.Cells("DatIDat").Value) Then
                MsgBox("Row " & (CInt(rw.Position) + 1).ToString & " does not meet validation.  Each row must have an Invoice date.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Validation")
                grdEX1.Row = rw.Position
                grdEX1.Col = grdEX1.CurrentRow.Cells("DatIDat").Column.Index
                Exit Function
            End If

            'Invoice date must be within the FY or period 13
            If rw.Cells("DatIDat").Value < frmMain.g_CmpFYStart _
            Or rw.Cells("DatIDat").Value > frmMain.g_CmpPeriod13Cutoff Then
                ' Both bounds are inclusive. Dates after the fiscal year are accepted up to
                ' g_CmpPeriod13Cutoff.
                MsgBox("Row " & (CInt(rw.Position) + 1).ToString & " does not meet validation.  Each row must have a date within the Fiscal Year or Period 13.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Validation")
                grdEX1.Row = rw.Position
                grdEX1.Col = grdEX1.CurrentRow.Cells("DatIDat").Column.Index
                Exit Function
            End If

            'check if due date is present
            If Not IsDate(rw.Cells("DatdDat").Value) Then
                MsgBox("Row " & (CInt(rw.Position) + 1).ToString & " does not meet validation.  Each row must have a Due date.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Validation")
                grdEX1.Row = rw.Position
                grdEX1.Col = grdEX1.CurrentRow.Cells("DatdDat").Column.Index
                Exit Function
            End If

            'check if amount is present
            If rw.Cells("DatAmnt").Value.ToString = String.Empty Then
                MsgBox("Row " & (CInt(rw.Position) + 1).ToString & " does not meet validation.  Each row must have an Amount.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Validation")
                grdEX1.Row = rw.Position
                grdEX1.Col = grdEX1.CurrentRow.Cells("DatAmnt").Column.Index
                Exit Function
            End If

            ' verify if there is a valid project with job and phase
            If (rw.Cells("DatJbNo").Value.ToString = String.Empty) And (Not rw.Cells("DatPrNo").Value.ToString = String.Empty) Then
                MsgBox("Row " & (CInt(rw.Position) + 1).ToString & " does not meet validation.  Each row with a entered Project must have a valid Job.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Validation")
                grdEX1.Row = rw.Position
                grdEX1.Col = grdEX1.CurrentRow.Cells("DatJbNo").Column.Index
                Exit Function
            End If
            ' Together with the check above, this forms a chain: a project needs a job, and a job
            ' needs a phase. A phase without a job, or a job without a project, is not rejected
            ' here.
            If (rw.Cells("DatPhNo").Value.ToString = String.Empty) And (Not rw.Cells("DatJbNo").Value.ToString = String.Empty) Then
                MsgBox("Row " & (CInt(rw.Position) + 1).ToString & " does not meet validation.  Each row with a entered Job must have a valid Phase.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Validation")
                grdEX1.Row = rw.Position
                grdEX1.Col = grdEX1.CurrentRow.Cells("DatPhNo").Column.Index
                Exit Function
            End If

            'check if g/l account is present
            If rw.Cells("DatGlNo").Value.ToString = String.Empty Then
                MsgBox("Row " & (CInt(rw.Position) + 1).ToString & " does not meet validation.  Each row must have a valid G/L Acct. Number.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Validation")
                grdEX1.Row = rw.Position
                grdEX1.Col = grdEX1.CurrentRow.Cells("DatGlNo").Column.Index
                Exit Function
            End If

            'check if g/l account is valid
            If frmMain.CometDataSet.SHACT.Rows.Count = 0 Then
                ' The account table is loaded only when it is empty. A table that already holds
                ' rows is used as is for every row.
                daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
            End If
            If Not rw.Cells("DatGlNo").Value.ToString = String.Empty Then
                Dim ActiviyCodeRow As CometDatabaseDataSet.SHACTRow
                ' This is a key lookup in memory. An account not in SHACT returns Nothing.
                ActiviyCodeRow = frmMain.CometDataSet.SHACT.FindByActAcct(rw.Cells("DatGlNo").Value)
                If ActiviyCodeRow Is Nothing Then
                    MsgBox("Row " & (CInt(rw.Position) + 1).ToString & " contains an invalid G/L Acct. Number.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Validation")
                    grdEX1.Row = rw.Position
                    grdEX1.Col = grdEX1.CurrentRow.Cells("DatGlNo").Column.Index
                    Exit Function
                End If
            End If

        Next

        ' This is reached only when every row has passed every check.
        Call AcceptRoutine()     ' Take the APDATTEMP data and add it to the APDATInv table

    End Function

    ''' <summary>
    ''' Adds the invoice header when it is not in edit mode, stamps the header values into every
    ''' APDATTEMP row, writes and reloads APDATTEMP, and then resets the screen for the next
    ''' invoice.
    ''' </summary>
    Private Sub AcceptRoutine()

        Dim objSPTransRowDataView As DataRowView

        ' In edit mode no parent APDATInv record is looked up or added.
        If Not EditMode Then
            Dim objDataTable As DataTable
            Dim FetchStringInv As String
            Dim objAdapterInv As OleDb.OleDbDataAdapter

            ' this code creates a record if it is new
            'add parent record in APDATInv table
            FetchStringInv = String.Empty
            ' The parent row is added only when no APDATInv row matches this vendor and invoice,
            ' so accepting the same pair again does not add a second header.
            FetchStringInv = "SELECT * FROM APDATInv WHERE apdatven=? AND " & "apdatinv=?"
            objAdapterInv = New OleDb.OleDbDataAdapter(FetchStringInv, frmMain.g_CompanyConnection)
            ' OleDb parameters are positional, so they must be added in the same order as the ?
            ' placeholders: vendor first, then invoice.
            objAdapterInv.SelectCommand.Parameters.AddWithValue("?", txtVenNo.Value)
            objAdapterInv.SelectCommand.Parameters.AddWithValue("?", txtInvNo.Text)
            objDataTable = New DataTable
            objAdapterInv.Fill(objDataTable)
            If objDataTable.Rows.Count = 0 Then
                Dim addInvoiceRow As DataRow
                addInvoiceRow = frmMain.CometDataSet.ApDatInv.NewRow
                addInvoiceRow("apdatven") = txtVenNo.Text
                addInvoiceRow("apdatinv") = txtInvNo.Text
                Try
                    frmMain.CometDataSet.ApDatInv.Rows.Add(addInvoiceRow)
                    ' If this write fails, the message is shown and the routine stops before the
                    ' detail rows below are written.
                    daAPDATInvAdapter.Update(frmMain.CometDataSet.ApDatInv)
                    frmMain.CometDataSet.ApDatInv.AcceptChanges()
                Catch ex As Exception
                    MsgBox("Accept Invoice failed with error(1): " & ex.Message, MsgBoxStyle.OkOnly, "Accept Invoice")
                    Exit Sub
                End Try

            End If

        End If

        'Here we have to grab the invoices and validate them individually
        'Determine the entries of each row to check to see if the data meets validation
        For Each grdRow In grdEX1.GetRows

            'When the row is selected and we go to the checkbox you are actually choosing the row
            'So, first we establish finding an item by connecting to the data row
            'and then begin to edit it

            objSPTransRowDataView = CType(grdRow.DataRow, DataRowView)
            ' BeginEdit and EndEdit bracket the field changes so each row is changed as one edit.
            objSPTransRowDataView.BeginEdit()

            'then take the edited record, change its value and update the thing
            With objSPTransRowDataView

                ' Gross, net and the check fields are invoice-level values, copied the same into
                ' every line.
                .Item("DatGros") = txtGross.Value
                ' DBNull project, job and phase are stored as 0, so these columns never receive
                ' null.
                If Not IsDBNull(grdRow.Cells("DatPrno").Value) Then
                    .Item("DatPrno") = grdRow.Cells("DatPrno").Value
                Else
                    .Item("DatPrno") = 0
                End If

                If Not IsDBNull(grdRow.Cells("DatJbNo").Value) Then
                    .Item("DatJbNo") = grdRow.Cells("DatJbNo").Value
                Else
                    .Item("DatJbNo") = 0
                End If

                If Not IsDBNull(grdRow.Cells("DatPhNo").Value) Then
                    .Item("DatPhNo") = grdRow.Cells("DatPhNo").Value
                Else
                    .Item("DatPhNo") = 0
                End If

                ' A blank check account or check number is stored as 0. A blank check date is
                ' stored as DBNull.
                If Not txtChkAcctNo.Text = "" Then
                    .Item("DatCAct") = txtChkAcctNo.Value
                Else
                    .Item("DatCAct") = 0
                End If

                If Not txtChkNo.Text = "" Then
                    .Item("DatChNo") = txtChkNo.Value
                Else
                    .Item("DatChNo") = 0
                End If

                If Not txtChkDate.Text = "" Then
                    .Item("DatCDat") = txtChkDate.Text
                Else
                    .Item("DatCDat") = DBNull.Value
                End If

                .Item("DatNet") = txtNet.Value

                If Not IsDBNull(grdRow.Cells("DatQnty").Value) Then
                    .Item("DatQnty") = grdRow.Cells("DatQnty").Value
                Else
                    .Item("DatQnty") = 0
                End If

                .Item("DatPost") = False   ' never true for manual check

                'do not set these values unless IsDBNull is false.
                If Not IsDBNull(grdRow.Cells("DatDisc").Value) Then
                    ' The cell's display text is converted with CDec, so that text must parse as a
                    ' decimal.
                    .Item("DatDisc") = CDec(grdRow.Cells("DatDisc").Text)
                Else
                    .Item("DatDisc") = 0
                End If

                If Not IsDBNull(grdRow.Cells("DatGenLiability").Value) Then
                    .Item("DatGenLiability") = CDec(grdRow.Cells("DatGenLiability").Text)
                Else
                    .Item("DatGenLiability") = 0
                End If

                If Not IsDBNull(grdRow.Cells("DatAPRetainage").Value) Then
                    .Item("DatAPRetainage") = CDec(grdRow.Cells("DatAPRetainage").Text)
                Else
                    .Item("DatAPRetainage") = 0
                End If

                'hold over solution until data re-entry can fill these values in correctly.
                If IsDBNull(.Item("DatOptrID")) Then
                    ' The operator ID is set only when it is null or empty. An existing ID is
                    ' kept.
                    .Item("DatOptrID") = frmMain.g_UserIDLoggedIn
                ElseIf .Item("DatOptrID") = String.Empty Then
                    .Item("DatOptrID") = frmMain.g_UserIDLoggedIn
                End If

                'If the APRetainage cell has a value other than 0 the db retention flag is set.
                'The db retention field equals 0 if the Retainage cell is 0, so I just reversed the logic here.
                'I am unloading the cell contents into the db boolean field here.
                If Not .Item("DatAPRetainage") = 0 Then
                    ' The flag is stored as -1 or 0 and follows whether the retainage cell is
                    ' non-zero. For example, retainage 125.00 stores -1 and 0 stores 0.
                    .Item("DatAPRetn") = -1 'true
                Else
                    .Item("DatAPRetn") = 0  ' false
                End If

            End With
            objSPTransRowDataView.EndEdit()

        Next

        'init the grid and blank out the screen controls this basically resets the grid to the fill state on the second line.
        'but leads to a syncronicity bug when using checkboxes.  To get around this issue is that if there are only two
        'records then you delete all records to have it reconcile and only contain enough information to save one row

        Try
            ' Fill runs only when Update succeeded. When Update throws, AcceptChanges is
            ' skipped and the screen is left as entered.
            daAPDATTEMPAdapter.Update(frmMain.CometDataSet.APDATTEMP)
            frmMain.CometDataSet.APDATTEMP.AcceptChanges()
        Catch ex As Exception
            MsgBox("Accept Invoice failed with error(2): " & ex.Message, MsgBoxStyle.Critical, "Transaction Exception")
            Exit Sub
        End Try
        Call daAPDATTEMPAdapter.Fill(frmMain.CometDataSet.APDATTEMP)

        ' The binding is removed first so that ClearItems empties only the grid. SetDataBinding in
        ' txtChkDate_LostFocus binds it again.
        grdEX1.DataBindings.Clear()
        grdEX1.BoundMode = BoundMode.UnBound
        grdEX1.ClearItems()
        grdEX1.Enabled = False

        'cboVendor is tied to a table.  This is not.  so reset it to 0.
        txtVenNo.Text = ""
        cboVendor.SelectedIndex = -1
        cboVendor.Text = ""
        txtAddr1.Text = ""
        txtAddr2.Text = ""
        txtCSZ.Text = ""
        txtInvNo.Text = ""
        txtAmount.Text = ""
        txtGross.Text = ""
        txtDiscount.Text = ""
        txtWrkComp.Text = ""
        txtGenLiab.Text = ""
        txtRetainage.Text = ""
        txtNet.Text = ""
        txtChkAcct.Text = ""
        txtChkNo.Text = ""
        txtChkDate.Text = ""

        ' When SelectedValue is 1, the checking account number is kept for the next entry.
        If cboInvType.SelectedValue <> 1 Then
            txtChkAcctNo.Text = ""
        End If

        tmpDate = "01/01/0001"
        tmpJob = ""
        tmpProj = ""
        tmpGLNum = ""
        tmpTerm = 0
        ' The next Accept fails the balance check until totals are rebuilt for the new invoice.
        InBalance = False
        InvTotalDisc = 0.0
        InvTotalGenLiab = 0.0
        InvTotalGross = 0.0
        InvTotalRetainage = 0.0
        InvTotalWC = 0.0
        bVenNoValidated = False
        bWCGLDatesChecked = False
        bWHAPRet = False
        bWHGenLiab = False
        bWHWrkComp = False
        DefaultVendorTerm = 0
        valWHGLRate = 0.0
        valWHRetRate = 0.0
        bDefaultVenPh = False
        bDefaultVenGL = False
        DefaultVenPhaseGL = ""

        If txtClosedJob.Visible = True Then
            txtClosedJob.Visible = False
        End If

        ' With EditMode False, the next accept looks up and adds the header row again.
        EditMode = False
        txtVenNo.Focus()
        txtVenNo.SelectAll()

    End Sub

    ''' <summary>
    ''' The delete count is the checked rows plus the added row, if one is selected. UpdateTotals
    ''' runs even when nothing was deleted.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Me.Cursor = Cursors.WaitCursor

        Dim msg As String
        Dim grdRows() As GridEXRow, grdRow As GridEXRow
        Dim msgNumRows As Integer = 0

        grdRows = grdEX1.GetCheckedRows
        msgNumRows = grdRows.Length

        'check for current row selected. If selected add one to the delete quantity to be used in the warning message.

        If Not AddedRowSelected Is Nothing Then
            msgNumRows = msgNumRows + 1
        End If

        'There must be at least one row selected to delete
        If msgNumRows = 0 Then
            MessageBox.Show("No records selected.", "Delete Entries", _
                            MessageBoxButtons.OK)
        Else
            'Display the appropriate warning about deleting client information.
            msg = String.Format("You are about to delete {0} invoice line item(s)." & vbCrLf & "Are you sure you want to continue?", msgNumRows)
            If MessageBox.Show(msg, "Delete Entries", _
                MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

                For Each grdRow In grdRows
                    Dim ObjSPTransDataRowView As DataRowView
                    ObjSPTransDataRowView = CType(grdRow.DataRow, DataRowView)
                    ' This only marks the row deleted in the dataset. The database is not changed
                    ' until the adapter Update runs.
                    ObjSPTransDataRowView.Delete()
                Next

                If Not AddedRowSelected Is Nothing Then
                    'delete the added row too.
                    grdEX1.CurrentRow.Delete()
                End If

                'write the damn thing if there is only one row left.
                If grdEX1.RowCount = 1 Then
                    ' Pending deletes are written at once only when exactly one grid row remains.
                    ' Otherwise they stay in APDATTEMP until the Update in AcceptRoutine.
                    daAPDATTEMPAdapter.Update(frmMain.CometDataSet.APDATTEMP)
                    frmMain.CometDataSet.APDATTEMP.AcceptChanges()
                    daAPDATTEMPAdapter.Fill(frmMain.CometDataSet.APDATTEMP)
                End If

            End If

        End If

        ' The added-row marker is cleared whether or not the user confirmed the delete.
        If Not AddedRowSelected Is Nothing Then
            AddedRowSelected = Nothing
        End If

        Call UpdateTotals()

        grdEX1.Focus()

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub txtChkAcctNo_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtChkAcctNo.KeyDown
        If e.KeyCode = Keys.F5 Then
            'Call the checking account lookup form to select one and then add it here
            frmGNChkAcctLookup.DestinationField = Nothing
            frmGNChkAcctLookup.ReturnValue = "ChkActNo"
            If frmGNChkAcctLookup.ShowDialog() = DialogResult.OK Then
                txtChkAcctNo.Value = frmGNChkAcctLookup.SelectedAccount
            End If
            ' If the lookup is cancelled, the current number is used. The description is filled
            ' only when the account exists in the in-memory APCHK table. Otherwise the old
            ' description stays.
            If Not txtChkAcctNo.Text = "" AndAlso Not txtChkAcctNo.Text = 0 Then
                Dim newPCHKRow As CometDatabaseDataSet.APCHKRow
                newPCHKRow = frmMain.CometDataSet.APCHK.FindByChkActNo(txtChkAcctNo.Value)
                If Not newPCHKRow Is Nothing Then
                    txtChkAcct.Text = GetDBValue(newPCHKRow, "ChkDesc")
                End If
            End If
            ' Focus moves to the check number when it is blank, otherwise to the check date.
            If txtChkNo.Text = "" Then
                txtChkNo.Select()
            Else
                txtChkDate.Select()
            End If
            frmGNChkAcctLookup.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' An account number is required when the box is blank, or when it is "0" and SelectedValue is
    ''' 1. Focus keeps returning to the box until that holds. The error icon is shown on the
    ''' description box.
    ''' </summary>
    Private Sub txtChkAcctNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChkAcctNo.LostFocus
        'Page152 Validate the Bank account when entered
        If txtChkAcctNo.Text = "" Or (txtChkAcctNo.Text = "0" And cboInvType.SelectedValue = 1) Then
            ErrorProvider1.SetError(txtChkAcct, "A valid checking account is required.")
            txtChkAcctNo.Focus()
        Else
            ErrorProvider1.Clear()
        End If
    End Sub

    Private Sub txtChkDate_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChkDate.LostFocus
        If cboInvType.Text = "Manual Check" Then
            If ValidateCheckInfo() Then
                If txtAmount.Value <> 0 Then
                    ErrorProvider1.Clear()
                    ' The grid is seeded only when it has no rows, so leaving the date box again
                    ' does not overwrite entered lines.
                    If grdEX1.RowCount = 0 Then
                        'seems to me that an InvType should be used.
                        daAPDATTEMPAdapter.FillByVenInv(frmMain.CometDataSet.APDATTEMP, cboVendor.Value, txtInvNo.Text)
                        grdEX1.SetDataBinding(frmMain.CometDataSet, "APDATTEMP")
                        ' The first line gets the vendor's default term, today's date and the
                        ' check amount.
                        grdEX1.CurrentRow.Cells("DatTerm").Value = DefaultVendorTerm
                        grdEX1.CurrentRow.Cells("DatIDat").Value = Today.Date
                        tmpDate = CDate(grdEX1.CurrentRow.Cells("DatIDat").Value)
                        grdEX1.CurrentRow.Cells("DatIAmt").Value = txtAmount.Text
                        ValidateTermSelection()
                        UpdateDetailLineInfo()
                    End If
                Else
                    ErrorProvider1.SetError(txtAmount, "Amount is required.")
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' This does the same as the F5 branch of txtChkAcctNo_KeyDown, so the two should be changed
    ''' together.
    ''' </summary>
    Private Sub picChkAcctLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picChkAcctLookup.Click

        frmGNChkAcctLookup.DestinationField = Nothing
        frmGNChkAcctLookup.ReturnValue = "ChkActNo"
        If frmGNChkAcctLookup.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtChkAcctNo.Value = frmGNChkAcctLookup.SelectedAccount
        End If
        If Not txtChkAcctNo.Text = "" AndAlso Not txtChkAcctNo.Text = 0 Then
            Dim newPCHKRow As CometDatabaseDataSet.APCHKRow
            newPCHKRow = frmMain.CometDataSet.APCHK.FindByChkActNo(txtChkAcctNo.Value)
            If Not newPCHKRow Is Nothing Then
                txtChkAcct.Text = GetDBValue(newPCHKRow, "ChkDesc")
            End If
        End If
        If txtChkNo.Text = "" Then
            txtChkNo.Select()
        Else
            txtChkDate.Select()
        End If
        frmGNChkAcctLookup.Dispose()

    End Sub

    Private Sub GetDefaultCheckingAcct()

        Dim FetchString As String
        Dim objAdapter As OleDb.OleDbDataAdapter
        Dim objDataTable As DataTable

        FetchString = "SELECT ChkActNo,ChkDesc,ChkNxt FROM APCHK WHERE ChkDefault=True"
        objAdapter = New OleDb.OleDbDataAdapter(FetchString, frmMain.g_CompanyConnection)
        objDataTable = New DataTable
        objAdapter.Fill(objDataTable)

        'Need to handle errors here as no checking account is set to default or 
        'if more than one is set to default, but first is selected for default
        If objDataTable.Rows.Count = 0 Then
            MsgBox("No default checking account selected.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Default Checking Account")
        ElseIf objDataTable.Rows.Count = 1 Then
            txtChkAcctNo.Value = CInt(objDataTable.Rows(0).Item("ChkActNo").ToString)
            txtChkAcct.Text = objDataTable.Rows(0).Item("ChkDesc").ToString
        Else
            MsgBox("Default checking account overflow. You can only have one checking account set as default.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Enter Manual Check")
        End If

    End Sub

    ''' <summary>
    ''' Compares the phase against its commitment when JPhComt is non-zero, otherwise against its
    ''' estimate. Variance = compare value - (JTD cost + Amt). For example, estimate 10,000, JTD
    ''' 8,500 and Amt 2,000 give -500 and show "Over Estimated". Exactly 0 shows no message.
    ''' </summary>
    Private Sub CheckPhaseEstJC(ByVal Proj As Integer, ByVal Job As Integer, ByVal Phase As Integer, ByVal Amt As Double)

        ' Check the phase estimate against JTD cost
        ' If GT 0 check JTD Cost

        Dim JCJPHRow As CometDatabaseDataSet.JCJPHRow
        ' When no phase row is found, the display is zeroed and the message is hidden.
        JCJPHRow = frmMain.CometDataSet.JCJPH.FindByJPhPrNoJPhJbNoJPhPhNo(Proj, Job, Phase)
        If JCJPHRow IsNot Nothing Then
            If GetDBValue(JCJPHRow, "JPhComt") = 0 Then
                lblEstimate.Text = "Estimate"
                ' Places the label 4 pixels left of the estimate box.
                lblEstimate.Left = txtEstimate.Left - lblEstimate.Width - 4
                txtEstimate.Value = GetDBValue(JCJPHRow, "JPhEstD")
                txtJTDCost.Value = GetDBValue(JCJPHRow, "JphJtdD")
                txtVariance.Value = txtEstimate.Value - (txtJTDCost.Value + Amt)
                If txtVariance.Value < 0 Then
                    txtMsgBox3.Visible = True
                    txtMsgBox3.Text = "Over Estimated"
                Else
                    txtMsgBox3.Visible = False
                    txtMsgBox3.Text = ""
                End If
            Else
                lblEstimate.Text = "Committed"
                lblEstimate.Left = 0 'should give you the furthest left position.
                txtEstimate.Value = GetDBValue(JCJPHRow, "JPhComt")
                txtJTDCost.Value = GetDBValue(JCJPHRow, "JphJtdD")
                txtVariance.Value = txtEstimate.Value - (txtJTDCost.Value + Amt)
                If txtVariance.Value < 0 Then
                    txtMsgBox3.Visible = True
                    txtMsgBox3.Text = "Over Committed"
                Else
                    txtMsgBox3.Visible = False
                    txtMsgBox3.Text = ""
                End If
            End If
        Else
            txtEstimate.Value = 0.0
            txtJTDCost.Value = 0.0
            txtVariance.Value = 0.0
            txtMsgBox3.Text = ""
            txtMsgBox3.Visible = False
        End If

    End Sub

End Class
