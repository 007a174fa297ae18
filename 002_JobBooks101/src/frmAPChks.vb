''' <summary>
''' Lets the user choose a checking account, a starting check number and a check date, gather
''' accounts-payable invoices into a grid grouped by vendor, and then preview, print and post checks
''' for the chosen vendors. Which invoices are chosen is held in the DatSelect column of the shared
''' JCJTD table in frmMain.CometDataSet. The vendor, invoice, retainage and recurring buttons set
''' mode flags on frmAPChksSelInv and open it. SummarizeInvoicesToPay then rebuilds the unbound grid
''' from the rows with DatSelect True, and every check-box change in the grid is written back to
''' JCJTD, saved to the database and re-totalled by UpdateCashReq. Printing checks the date, account
''' and check numbers against the APCHKREG register, builds VendorRows, runs a preview dialog,
''' optionally runs a second overflow preview and finally offers to post; the cash requirement and
''' lien waiver reports are launched from here as well.
''' </summary>
Public Class frmAPChks

    ''' <summary>
    ''' Selected vendor rows from the joined JCJTD/APVEN table, sorted by name or number when Print
    ''' Checks is clicked.
    ''' </summary>
    Public VendorRows() As DataRow
    ''' <summary>
    ''' Position in VendorRows; reset to zero before each print run so printing starts at the first
    ''' vendor.
    ''' </summary>
    Public CurrentVnIndex As Integer = 0
    Public PrintDocument1 As Printing.PrintDocument
    Public PrintedChecks As New ArrayList
    ''' <summary>
    ''' Checked after the first preview closes: when it has entries and Summarize Overflow is
    ''' ticked, the user is offered a second print pass.
    ''' </summary>
    Public arrVendorsOverflow As New ArrayList
    Public arrChksOverflow As New ArrayList
    ''' <summary>
    ''' True only while the second, overflow preview dialog is open; reset to False as soon as it
    ''' closes.
    ''' </summary>
    Public bPrintingOverflow As Boolean = False
    ''' <summary>
    ''' Set once SummarizeInvoicesToPay has run, so leaving the check date field rebuilds the grid
    ''' only after a first summary exists.
    ''' </summary>
    Dim bSummarizeInvoicesComplete As Boolean = False

    Private Sub frmAPChks_FormClosed( _
    ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Shows the main form's navigator again whenever this form closes, whichever way it is
        ' closed.
        frmMain.uipNavigator.Visible = True
    End Sub

    Private Sub frmAPChks_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        modGlobal.gfn_EnterTab(Me)
        ClearFormControls(Me)
        Me.grdEX1.Visible = False
        Me.WindowState = FormWindowState.Maximized
        ' Loads the checking accounts into the shared dataset so that FindByChkActNo in the
        ' account field's LostFocus handler can resolve typed account numbers.
        daAPCHKAdapter.Fill(frmMain.CometDataSet.APCHK)
        GetDefaultCheckingAcct()
        ' Setting the value raises ValueChanged, so if today falls outside the fiscal range the
        ' user sees a message and the date is clamped.
        datpkrChkDate.Value = Today()
        ' The report, selection and print options stay disabled until a summary puts rows in the
        ' grid.
        DisableOptions()
        datpkrChkDate.Focus()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub frmAPChks_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Keeps the grid 9 pixels below the Select Vendor button and sizes it to the form, less
        ' fixed margins of 238 pixels in height and 33 in width.
        grdEX1.Top = btnSelVendor.Bottom + 9
        grdEX1.Height = Me.Height - 238
        grdEX1.Width = Me.Width - 33
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DisableOptions()
        chkSortByName.Enabled = False
        chkSummOverflow.Enabled = False
        btnCashReq.Enabled = False
        btnSelectAll.Enabled = False
        btnUnselectAll.Enabled = False
        btnPrtWaivers.Enabled = False
        btnPrintChks.Enabled = False
    End Sub

    Private Sub EnableOptions()
        chkSortByName.Enabled = True
        chkSummOverflow.Enabled = True
        btnCashReq.Enabled = True
        btnSelectAll.Enabled = True
        btnUnselectAll.Enabled = True
        btnPrtWaivers.Enabled = True
        btnPrintChks.Enabled = True
    End Sub

    ''' <summary>
    ''' Fills the account, description and next check number from the single APCHK row marked
    ''' ChkDefault.
    ''' </summary>
    Private Sub GetDefaultCheckingAcct()
        Dim strSQL As String
        Dim dad As OleDb.OleDbDataAdapter
        Dim dt As DataTable

        strSQL = "SELECT ChkActNo,ChkDesc,ChkNxt" & _
            " FROM APCHK WHERE ChkDefault=True"
        dad = New OleDb.OleDbDataAdapter(strSQL, frmMain.g_CompanyConnection)
        dt = New DataTable

        dad.Fill(dt)
        ' Exactly one default row is required; with none or several the user gets a message and
        ' the fields keep the values cleared on load.
        If dt.Rows.Count = 1 Then
            txtChkAct.Value = CInt(dt.Rows(0).Item("ChkActNo").ToString)
            txtChkActDesc.Text = CStr(dt.Rows(0).Item("ChkDesc").ToString)
            txtChkNo.Value = CLng(dt.Rows(0).Item("ChkNxt").ToString)
        Else
            MsgBox("No default checking account selected.", MsgBoxStyle.Information, "Default Checking Account")
        End If

    End Sub

    Private Sub txtChkAct_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtChkAct.KeyDown
        ' F5 opens the account lookup, which writes its choice into the text box that raised the
        ' key event.
        If e.KeyCode = Keys.F5 Then
            frmGNChkAcctLookup.ReturnValue = ""
            frmGNChkAcctLookup.DestinationField = sender
            If frmGNChkAcctLookup.ShowDialog = Windows.Forms.DialogResult.OK Then
                txtChkNo.Focus()
            Else
                txtChkAct.Focus()
            End If
            ' Disposing the default form instance means the next reference to frmGNChkAcctLookup
            ' creates a fresh form.
            frmGNChkAcctLookup.Dispose()
        End If

    End Sub

    Private Sub picChkActLookup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picChkActLookup.Click
        Dim picChkAct As PictureBox = CType(sender, PictureBox)

        frmGNChkAcctLookup.ReturnValue = ""
        ' The picture box's Tag holds the name of the target control; Find searches child
        ' containers too and the first match receives the lookup result.
        frmGNChkAcctLookup.DestinationField = Me.Controls.Find(CStr(picChkAct.Tag), True)(0)
        If frmGNChkAcctLookup.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtChkNo.Focus()
        Else
            txtChkAct.Focus()
        End If
        frmGNChkAcctLookup.Dispose()

    End Sub

    Private Sub txtChkAct_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChkAct.LostFocus
        Me.Cursor = Cursors.WaitCursor
        ' Blank text or account zero skips validation, so the description and check number stay as
        ' they were.
        If Not(IsBlank(txtChkAct.Text)) And txtChkAct.Value <> 0 Then
            Dim row As CometDatabaseDataSet.APCHKRow = frmMain.CometDataSet.APCHK.FindByChkActNo(txtChkAct.Value)
            If row Is Nothing Then
                ErrorProvider1.SetError(txtChkActDesc, "Invalid Checking Account")
            Else
                txtChkActDesc.Text = row.ChkDesc
                ' Choosing a different account also resets the starting check number to that
                ' account's next number.
                txtChkNo.Value = row.ChkNxt
                ErrorProvider1.Clear()
            End If
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from scratch each call: unbound mode, all items cleared, then one row per
    ''' qualifying JCJTD row with DatSelect True.
    ''' </summary>
    Public Sub SummarizeInvoicesToPay()
        grdEX1.BoundMode = Janus.Windows.GridEX.BoundMode.Unbound
        grdEX1.ClearItems()
        grdEX1.Visible = True
        Dim rowInvDetail As CometDatabaseDataSet.JCJTDRow
        Dim dDiscount As Decimal
        Dim dNetCashReq As Decimal
        Dim rowHeader As Janus.Windows.GridEX.GridEXRow
        Dim rowGroup As Janus.Windows.GridEX.GridEXGroup
        Dim rowCollapse As Janus.Windows.GridEX.GridEXGroup
        Dim i As Integer
        Dim r() As DataRow = frmMain.CometDataSet.JCJTD.Select("DatSelect=True")

        For i = 0 To r.Length - 1
            rowInvDetail = r(i)
            ' And binds tighter than Or, so a row is included only when its retainage flag matches
            ' the retainage mode: retainage rows in retainage mode, ordinary rows otherwise.
            If rowInvDetail.DatAPRetn And frmAPChksSelInv.bRetainageSelected Or Not rowInvDetail.DatAPRetn And Not frmAPChksSelInv.bRetainageSelected Then
                rowHeader = grdEX1.AddItem()
                rowHeader.BeginEdit()
                dDiscount = CalculateDiscount(rowInvDetail)
                rowHeader.Cells("Select").Value = rowInvDetail.Item("DatSelect")
                rowHeader.Cells("DatID").Value = rowInvDetail.Item("DatID")
                rowHeader.Cells("VendorNo").Value = rowInvDetail.Item("DatVnNo")
                ' The vendor number must exist in the loaded APVEN table, because the name is read
                ' straight from the FindByVenNo result.
                rowHeader.Cells("VendorName").Value = frmMain.CometDataSet.APVEN.FindByVenNo(rowInvDetail.Item("DatVnNo")).VenName
                ' Retainage rows show the held-back retainage as their gross, because that is the
                ' amount being released.
                If rowInvDetail.DatAPRetn Then
                    rowHeader.Cells("Gross").Value = rowInvDetail.Item("DatAPRetainage")
                Else
                    rowHeader.Cells("Gross").Value = rowInvDetail.Item("DatAmnt")
                End If
                rowHeader.Cells("DiscWkComp").Value = dDiscount
                rowHeader.Cells("GenLiability").Value = rowInvDetail.Item("DatGenLiability")
                rowHeader.Cells("Retainage").Value = rowInvDetail.Item("DatAPRetainage")
                ' Assigning Nothing to a Decimal sets it to zero before the per-row value is
                ' worked out.
                dNetCashReq = Nothing
                If rowInvDetail.DatAPRetn Then
                    dNetCashReq = CDec(rowInvDetail.Item("DatAPRetainage"))
                Else
                    ' Net cash is gross less discount, general liability and retainage; for
                    ' example 1000 - 20 - 15 - 100 gives 865.
                    dNetCashReq = CDec(rowInvDetail.Item("DatAmnt") - dDiscount - _
                         rowInvDetail.Item("DatGenLiability") - rowInvDetail.Item("DatAPRetainage"))
                End If
                rowHeader.Cells("NetCashRequirement").Value = dNetCashReq
                rowHeader.EndEdit()
            End If
        Next

        ' In retainage and recurring modes the three deduction columns are hidden, since those
        ' rows are not reduced by them in the grid's net column.
        If frmAPChksSelInv.bRetainageSelected Or frmAPChksSelInv.bRecurringSelected Then
            grdEX1.RootTable.Columns("DiscWkComp").Visible = False
            grdEX1.RootTable.Columns("GenLiability").Visible = False
            grdEX1.RootTable.Columns("Retainage").Visible = False
        Else
            grdEX1.RootTable.Columns("DiscWkComp").Visible = True
            grdEX1.RootTable.Columns("GenLiability").Visible = True
            grdEX1.RootTable.Columns("Retainage").Visible = True
        End If
        'The invoices will be sorted by the vendor name via the grid row groups
        If chkSortByName.Checked Then
            grdEX1.RootTable.Groups.Clear()
            ' Grouping by vendor name or number is what sorts the grid and makes each vendor a
            ' parent row whose children are its invoices.
            rowGroup = New Janus.Windows.GridEX.GridEXGroup(grdEX1.RootTable.Columns("VendorName"), Janus.Windows.GridEX.SortOrder.Ascending)
            rowGroup.GroupPrefix = ""
            grdEX1.RootTable.Groups.Add(rowGroup)

        Else
            grdEX1.RootTable.Groups.Clear()
            rowGroup = New Janus.Windows.GridEX.GridEXGroup(grdEX1.RootTable.Columns("VendorNo"), Janus.Windows.GridEX.SortOrder.Ascending)
            rowGroup.GroupPrefix = ""
            grdEX1.RootTable.Groups.Add(rowGroup)
        End If
        ' Collapsing every group leaves only one header line per vendor visible.
        For Each rowCollapse In grdEX1.RootTable.Groups
            rowCollapse.Collapse()
        Next

        ' Every top-level row starts unchecked after a rebuild.
        For Each rowHeader In grdEX1.GetRows
            rowHeader.CheckState = 0
        Next

        ' With no rows the options are disabled again, so the user cannot print or report on an
        ' empty summary.
        If grdEX1.RowCount > 0 Then
            btnCashReq.Enabled = True
            btnPrintChks.Enabled = True
            btnPrtWaivers.Enabled = True
            btnUnselectAll.Enabled = True
            btnSelectAll.Enabled = True
            chkSortByName.Enabled = True
            chkSummOverflow.Enabled = True
        Else
            btnCashReq.Enabled = False
            btnPrintChks.Enabled = False
            btnPrtWaivers.Enabled = False
            btnUnselectAll.Enabled = False
            btnSelectAll.Enabled = False
            chkSortByName.Enabled = False
            chkSummOverflow.Enabled = False
        End If
        ' The total is refreshed from JCJTD, so it reflects whatever DatSelect flags the table
        ' currently holds.
        UpdateCashReq()
        bSummarizeInvoicesComplete = True
    End Sub

    ''' <summary>
    ''' Callers set the frmAPChksSelInv mode flags before this runs; the grid is rebuilt only when
    ''' the dialog returns OK.
    ''' </summary>
    Private Sub ShowInvoices()
        Dim dr As DialogResult = frmAPChksSelInv.ShowDialog
        If dr = Windows.Forms.DialogResult.OK Then
            SummarizeInvoicesToPay()
            grdEX1.Visible = True
        End If
    End Sub

    Private Sub btnSelVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelVendor.Click
        Dim dr As DialogResult
        Me.Cursor = Cursors.WaitCursor
        dr = frmAPChksSelVen.ShowDialog
        If dr = Windows.Forms.DialogResult.OK Then
            ' Vendor mode: the vendor dialog must return OK before the invoice dialog opens with
            ' only bVendorsSelected set.
            frmAPChksSelInv.bRetainageSelected = False
            frmAPChksSelInv.bRecurringSelected = False
            frmAPChksSelInv.bVendorsSelected = True
            ShowInvoices()
        End If
        ' The vendor dialog is disposed whatever the user chose, so its default instance starts
        ' fresh next time.
        frmAPChksSelVen.Dispose()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnInvoices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInvoices.Click
        Me.Cursor = Cursors.WaitCursor
        frmAPChksSelInv.bRetainageSelected = False
        frmAPChksSelInv.bRecurringSelected = False
        frmAPChksSelInv.bVendorsSelected = False
        ShowInvoices()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub grdEX1_CellValueChanged(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles grdEX1.CellValueChanged
        'Added the code below to track the select added to the grid.
        If e.Column.Key = "Select" Then
            ' Commits the pending cell edit so the Select value read below is the new one.
            grdEX1.UpdateData()
            ' A vendor group stays checked while at least one of its invoices is selected and is
            ' unchecked when the last one is cleared.
            If grdEX1.CurrentRow.Cells("Select").Value = True Then
                grdEX1.CurrentRow.Parent.IsChecked = True
            Else
                Dim bIsChecked As Boolean = False
                Dim rowHeaderVal As Janus.Windows.GridEX.GridEXRow
                For Each rowHeaderVal In grdEX1.CurrentRow.Parent.GetChildRows
                    If rowHeaderVal.Cells("Select").Value = True Then
                        bIsChecked = True
                        Exit For
                    End If
                Next
                If bIsChecked Then
                    grdEX1.CurrentRow.Parent.IsChecked = True
                Else
                    grdEX1.CurrentRow.Parent.IsChecked = False
                End If
            End If
            Dim rowInvDetail As CometDatabaseDataSet.JCJTDRow
            'Grab the row that matches the current grid row in table JCJTD
            rowInvDetail = frmMain.CometDataSet.JCJTD.FindByDatID(grdEX1.GetValue("DatID"))
            'If the check state changes we need to update table JCJTD
            'The row select value for JCJTD is associated with the checkstate box.
            If grdEX1.CurrentRow.Cells("Select").Value = True Then
                If Not rowInvDetail Is Nothing Then
                    rowInvDetail.DatSelect = True
                End If
            Else
                If Not rowInvDetail Is Nothing Then
                    rowInvDetail.DatSelect = False
                End If
            End If
            ' Saves the DatSelect change at once; on failure the user is told and the in-memory
            ' flag stays as set, so later totals still use it.
            Try
                daJCJTDAdapter.Update(frmMain.CometDataSet.JCJTD)
                frmMain.CometDataSet.JCJTD.AcceptChanges()
            Catch ex As Exception
                Dim errmsg As String = "An error occured while updating the JCJTD table.  Please contact your administrator if this issue continues." & vbNewLine & vbNewLine & ex.Message
                Dim msgResult As MsgBoxResult = MsgBox(errmsg, MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Database Error")
            End Try
            ' Both the cash total and the Print Checks button are recalculated after every single
            ' selection change.
            UpdateCashReq()
            UpdateEnabledButtons()
        End If

    End Sub

    Private Sub btnRetainage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetainage.Click

        Me.Cursor = Cursors.WaitCursor
        frmAPChksSelInv.bVendorsSelected = False
        frmAPChksSelInv.bRecurringSelected = False
        frmAPChksSelInv.bRetainageSelected = True
        ShowInvoices()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Refills the CashReqTmp table with the currently selected invoices and then opens the Cash
    ''' Requirement report.
    ''' </summary>
    Private Sub btnCashReq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCashReq.Click
        Dim rowInvDetail As CometDatabaseDataSet.JCJTDRow
        Dim conDB As OleDb.OleDbConnection
        Dim cmdDB As OleDb.OleDbCommand
        Dim newRow As CometDatabaseDataSet.CashReqTmpRow
        Dim i As Integer
        Dim r() As DataRow
        Me.Cursor = Cursors.WaitCursor

        ' A separate connection clears every row from CashReqTmp in the database before the new
        ' rows are added.
        conDB = New OleDb.OleDbConnection("Provider=" & frmMain.g_DBProvider & ";Data Source=" & frmMain.g_CompanyDBPath)
        cmdDB = New OleDb.OleDbCommand
        With cmdDB
            .Connection = conDB
            .CommandText = "DELETE FROM CashReqTmp"
        End With
        conDB.Open()
        cmdDB.ExecuteNonQuery()
        conDB.Close()

        'Bring in the CashReqTmp data
        daCASHREQTMPAdapter.Fill(frmMain.CometDataSet.CashReqTmp)

        ' Every JCJTD row with DatSelect True is copied, including rows not shown in the grid for
        ' the current mode.
        r = frmMain.CometDataSet.JCJTD.Select("DatSelect = True")
        For i = 0 To r.Length - 1
            rowInvDetail = r(i)
            newRow = frmMain.CometDataSet.CashReqTmp.NewCashReqTmpRow
            With newRow
                ' Null source fields are left unset on the new row, except project and job, which
                ' default to zero.
                If Not rowInvDetail.IsDatVnNoNull Then
                    .cshVendor = rowInvDetail.DatVnNo
                End If
                If Not rowInvDetail.IsDatTermNull Then
                    .cshTerm = rowInvDetail.DatTerm
                End If
                If Not rowInvDetail.IsDatInNoNull Then
                    .cshInNo = rowInvDetail.DatInNo
                End If
                If Not rowInvDetail.IsDatPrNoNull Then
                    .cshPrj = rowInvDetail.DatPrNo
                Else
                    .cshPrj = 0
                End If
                If Not rowInvDetail.IsDatJbNoNull Then
                    .cshJob = rowInvDetail.DatJbNo
                Else
                    .cshJob = 0
                End If
                If Not rowInvDetail.IsDatIDatNull Then
                    .cshIDate = rowInvDetail.DatIDat
                End If
                If Not rowInvDetail.IsDatAmntNull Then
                    .cshGross = rowInvDetail.DatAmnt
                End If
                If Not rowInvDetail.IsDatDiscNull Then
                    ' The stored discount is not copied; the amount comes from CalculateDiscount,
                    ' and only when DatDisc is not null.
                    .cshDiscount = CalculateDiscount(rowInvDetail)
                End If
                If Not rowInvDetail.IsDatdDatNull Then
                    .cshDDate = rowInvDetail.DatdDat
                End If
                If Not rowInvDetail.IsDatGenLiabilityNull Then
                    .cshGenLiability = rowInvDetail.DatGenLiability
                End If
                If Not rowInvDetail.IsDatAPRetainageNull Then
                    .cshAPRetainage = rowInvDetail.DatAPRetainage
                End If
                If Not rowInvDetail.IsDatAPRetnNull Then
                    .cshAPRetn = rowInvDetail.DatAPRetn
                End If
            End With
            frmMain.CometDataSet.CashReqTmp.AddCashReqTmpRow(newRow)
        Next

        ' A failed save shows the error but the report is still opened.
        Try
            daCASHREQTMPAdapter.Update(frmMain.CometDataSet.CashReqTmp)
            frmMain.CometDataSet.CashReqTmp.AcceptChanges()
        Catch ex As Exception
            MsgBox("Exception occured while updating CashReqTmp table." & vbNewLine & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Database Update Error")
        End Try

        ' The selection text is cleared, since CashReqTmp has just been refilled with only the
        ' selected invoices.
        frmMain.g_ReportSQL = String.Empty
        frmMain.g_ReportName = "APCashReq.rpt"
        frmMain.g_ReportPath = Application.StartupPath & "\Reports\"
        frmGNReportView.Text = "Cash Requirement Report"
        ShowAPReport("frmAPChks", False)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnPrtWaivers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrtWaivers.Click
        Me.Cursor = Cursors.WaitCursor
        frmMain.g_ReportSQL = String.Empty
        'Reversed the conditions so that Lien Waivers print for lines not yet paid...
        frmMain.g_ReportSQL = "{JCJTD.DatSelect} = True And {JCJTD.DatPaidFlag} = False"
        frmMain.g_ReportName = "APLienWaiver.rpt"
        frmMain.g_ReportPath = Application.StartupPath & "\Reports\"
        frmGNReportView.Text = "Lien Waiver Report"
        ShowAPReport("frmAPChks", False)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub grdEX1_FormattingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles grdEX1.FormattingRow
        If e.Row.RowType = Janus.Windows.GridEX.RowType.GroupHeader Then
            ' Blanks the caption text on every group header row the grid formats.
            e.Row.GroupCaption = ""
        End If
    End Sub

    Private Sub grdEX1_RowCheckStateChanged(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowCheckStateChangeEventArgs) Handles grdEX1.RowCheckStateChanged
        Dim rowHeader As Janus.Windows.GridEX.GridEXRow
        Dim rowInvDetail As CometDatabaseDataSet.JCJTDRow

        ' A CheckState of 0 in the event clears every child of the current row; any other value
        ' selects them. GetRow is the current row, so the changed group must be the current one.
        If e.CheckState <> 0 Then
            For Each rowHeader In grdEX1.GetRow.GetChildRows
                rowHeader.BeginEdit()
                rowHeader.Cells("Select").Value = True
                rowHeader.EndEdit()
                grdEX1.UpdateData()
                rowInvDetail = frmMain.CometDataSet.JCJTD.FindByDatID(rowHeader.Cells("DatID").Value)
                'If the check state changes we need to update table JCJTD
                'The row select value for JCJTD is associated with the checkstate box.
                If Not rowInvDetail Is Nothing Then
                    rowInvDetail.DatSelect = True
                End If
            Next
            ' One save covers all the invoices changed in the group.
            Try
                daJCJTDAdapter.Update(frmMain.CometDataSet.JCJTD)
                frmMain.CometDataSet.JCJTD.AcceptChanges()
            Catch ex As Exception
                Dim errmsg As String = "An error occured while updating the JCJTD table.  Please contact your administrator if this issue continues." & vbNewLine & vbNewLine & ex.Message
                Dim msgResult As MsgBoxResult = MsgBox(errmsg, MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Database Error")
            End Try
        Else
            For Each rowHeader In grdEX1.GetRow.GetChildRows
                rowHeader.BeginEdit()
                rowHeader.Cells("Select").Value = False
                rowHeader.EndEdit()
                grdEX1.UpdateData()
                rowInvDetail = frmMain.CometDataSet.JCJTD.FindByDatID(rowHeader.Cells("DatID").Value)
                'If the check state changes we need to update table JCJTD
                'The row select value for JCJTD is associated with the checkstate box.
                If Not rowInvDetail Is Nothing Then
                    rowInvDetail.DatSelect = False
                End If
            Next
            ' Clearing the group writes DatSelect False for each child and saves once, just as
            ' selecting does.
            Try
                daJCJTDAdapter.Update(frmMain.CometDataSet.JCJTD)
                frmMain.CometDataSet.JCJTD.AcceptChanges()
            Catch ex As Exception
                Dim errmsg As String = "An error occured while updating the JCJTD table.  Please contact your administrator if this issue continues." & vbNewLine & vbNewLine & ex.Message
                Dim msgResult As MsgBoxResult = MsgBox(errmsg, MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Database Error")
            End Try
        End If
        UpdateCashReq()
        UpdateEnabledButtons()
    End Sub

    ''' <summary>
    ''' Totals net cash for every JCJTD row with DatSelect True: a retainage row adds its retainage,
    ''' any other row adds amount less discount, general liability and retainage.
    ''' </summary>
    Public Sub UpdateCashReq()
        Dim rowInvDetail As CometDatabaseDataSet.JCJTDRow
        Dim dblCashReqTotal As Double
        Dim i As Integer
        Dim r() As DataRow = frmMain.CometDataSet.JCJTD.Select("DatSelect = True")

        For i = 0 To r.Length - 1
            rowInvDetail = r(i)

            If Not rowInvDetail.DatAPRetn Then
                ' Example: one row of 1000 with discount 20, liability 15 and retainage 100 adds
                ' 865; one retainage row holding 100 adds 100, giving 965.
                dblCashReqTotal = dblCashReqTotal + (rowInvDetail.DatAmnt - CalculateDiscount(rowInvDetail) - _
                         rowInvDetail.DatGenLiability - rowInvDetail.DatAPRetainage)
            Else
                dblCashReqTotal = dblCashReqTotal + rowInvDetail.DatAPRetainage
            End If
        Next
        ' CStr gives plain number text with no currency formatting; 865.5 shows as "865.5".
        txtCashReq.Text = CStr(dblCashReqTotal)
    End Sub

    ''' <summary>
    ''' Print Checks is enabled while any invoice in any vendor group has Select True, and disabled
    ''' otherwise.
    ''' </summary>
    Private Sub UpdateEnabledButtons()

        Dim bCheckSelected As Boolean = False
        Dim rowHeader As Janus.Windows.GridEX.GridEXRow
        Dim rowChild As Janus.Windows.GridEX.GridEXRow

        For Each rowHeader In grdEX1.GetRows
            For Each rowChild In rowHeader.GetChildRows
                If rowChild.Cells("Select").Value = True Then
                    bCheckSelected = True
                End If
            Next
        Next

        If bCheckSelected Then
            btnPrintChks.Enabled = True
        Else
            btnPrintChks.Enabled = False
        End If

    End Sub

    Private Sub btnPrintChks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintChks.Click

        Dim rowHeader As Janus.Windows.GridEX.GridEXRow
        For Each rowHeader In grdEX1.GetRows
            ' Stops at the first checked vendor group whose net amount is zero or negative,
            ' unchecks it with its invoices and abandons printing.
            If rowHeader.Cells("NetCashRequirement").Value <= 0 And rowHeader.IsChecked Then
                MsgBox("A check cannot be generated for a zero or negative amount.", MsgBoxStyle.Critical, "Invalid Check Amount")
                rowHeader.IsChecked = False
                UpdateCheckedRow(rowHeader)
                Exit Sub
            End If
        Next

        Me.Cursor = Cursors.WaitCursor
        ErrorProvider1.Clear()

        ' The checks that follow run in order, and each failure marks the field in error and
        ' returns before anything is printed.
        If Not IsDate(datpkrChkDate.Value) Or Not gfn_WithinFiscalYear(datpkrChkDate.Value, True) Then
            ErrorProvider1.SetError(datpkrChkDate, "Please enter a valid Check Date between '" & frmMain.g_CmpFYStart.ToShortDateString & "' and '" & frmMain.g_CmpPeriod13Cutoff.ToShortDateString & "'")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        If txtChkAct.Value = 0 Then
            ErrorProvider1.SetError(txtChkActDesc, "Checking Account selection required.")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        If txtChkNo.Value = 0 Then
            ErrorProvider1.SetError(txtChkNo, "Starting Check No. required.")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' Stops when any vendor's check number, including any numbers reserved for overflow
        ' checks, is already in the register.
        If Not ValidateDuplicateChkNo() Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' The three section settings are reset to Summary, Check, Summary before every print run.
        APChksSection1 = InvoiceSection.Summary
        APChksSection2 = InvoiceSection.Check
        APChksSection3 = InvoiceSection.Summary

        'Define paperSize large enough to hold the letter....
        PrintDocument1 = New Printing.PrintDocument
        ' PaperSize takes hundredths of an inch, so 850 by 1100 is an 8.5 by 11 inch page with no
        ' margins.
        PrintDocument1.DefaultPageSettings.PaperSize = New Printing.PaperSize("Letter", 850, 1100)
        PrintDocument1.DefaultPageSettings.Landscape = False
        With PrintDocument1.DefaultPageSettings.Margins
            .Top = 0
            .Bottom = 0
            .Left = 0
            .Right = 0
        End With
        'Set up the events which actually do the printing....
        AddHandler PrintDocument1.PrintPage, AddressOf chkDoc_PrintPage
        AddHandler PrintDocument1.BeginPrint, AddressOf chkDoc_BeforePrint

        Dim dtVendors As DataTable 'filtered table for vendors/checks
        'Make sure the APVen data is loaded
        If frmMain.CometDataSet.APVEN.Rows.Count = 0 Then
            daAPVenAdapter.Fill(frmMain.CometDataSet.APVEN)
        End If
        ' Builds a table of DatVnNo, DatSelect and VenName for selected JCJTD rows through the
        ' APVEN_JCJTD relation, which VendorRows is then sorted from.
        dtVendors = JoinTables(frmMain.CometDataSet.JCJTD, frmMain.CometDataSet.APVEN, frmMain.CometDataSet.Relations("APVEN_JCJTD"), _
                    "DatVnNo,DatSelect,VenName", "DatVNNo", "DatSelect=True")
        If chkSortByName.Checked Then
            VendorRows = dtVendors.Select("DatSelect=True", "VenName")
        Else
            VendorRows = dtVendors.Select("DatSelect=True", "DatVnNo")
        End If
        ' The printed numbering starts from the number typed in the Starting Check No. field.
        CurrentCheckNumber = txtChkNo.Text
        CurrentVnIndex = 0

        Dim ppdPrintDialog As New PrintPreviewDialogWithPrinterPrompt
        ppdPrintDialog.Document = PrintDocument1
        ppdPrintDialog.WindowState = FormWindowState.Maximized
        ppdPrintDialog.PrintPreviewControl.Zoom = 1.0
        ' Tells the preview dialog which function opened it; the value is cleared once the dialog
        ' closes.
        ppdPrintDialog.bFormFunctionCalledFrom = "frmAPChks_PrintChecks"
        ppdPrintDialog.ShowDialog()

        ppdPrintDialog.bFormFunctionCalledFrom = ""

        ' An overflow pass is offered only with Summarize Overflow ticked and only if the first
        ' pass recorded overflow vendors.
        If chkSummOverflow.Checked And arrVendorsOverflow.Count > 0 Then
            'Has a vendor been completed?  If so, ask if they want to print overflow check
            Dim msgPrintOverflow As String = "Do you want to print the overflow now?"
            Dim msgBoxResult As MsgBoxResult = MsgBox(msgPrintOverflow, MsgBoxStyle.YesNo, "Print Overflow?")
            If msgBoxResult = MsgBoxResult.Yes Then
                Me.bPrintingOverflow = True
                PrintDocument1 = New Printing.PrintDocument
                ppdPrintDialog.PrintPreviewControl.StartPage = 1
                ppdPrintDialog.ShowDialog()
                Me.bPrintingOverflow = False
            End If
        End If
        ppdPrintDialog.Dispose()

        ' Posting is optional and needs both a Yes here and OK from the posting dialog before
        ' PostChecksRoutine runs.
        Dim msgPostChecks As String = "Did your checks print correctly?" & vbNewLine & _
                                         "Do you want to update the data files now?"
        Dim msgBoxResultPostChecks As MsgBoxResult = MsgBox(msgPostChecks, MsgBoxStyle.YesNo, "Post Checks?")
        If msgBoxResultPostChecks = MsgBoxResult.Yes Then
            If frmAPChksPost.ShowDialog = Windows.Forms.DialogResult.OK Then
                PostChecksRoutine()
            End If
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Walks the vendor groups in grid order, giving each the check numbers it would use, and looks
    ''' each number up in APCHKREG for the chosen account.
    ''' </summary>
    Public Function ValidateDuplicateChkNo() As Boolean
        ValidateDuplicateChkNo = True
        Dim regRow() As CometDatabaseDataSet.APCHKREGRow
        Dim rowHeader As Janus.Windows.GridEX.GridEXRow
        Dim temp_chkNo As Integer

        ' The register is loaded only when the dataset table is still empty.
        If frmMain.CometDataSet.APCHKREG.Count = 0 Then
            daAPCHKREGAdapter.Fill(frmMain.CometDataSet.APCHKREG)
        End If

        temp_chkNo = CInt(txtChkNo.Text)

        For Each rowHeader In grdEX1.GetRows
            Dim loadedCheck As Integer = 0
            Dim overflowCheck As Integer = 1
            If Not chkSummOverflow.Checked Then
                ' With Summarize Overflow off, each vendor also uses numbers for overflow checks.
                ' If maxSummaryLines were 10, 25 invoices give 2.5, which CInt rounds to even, 2.
                loadedCheck = CInt(rowHeader.GetChildRows.Length / maxSummaryLines)
            End If
            ' Example: start 1001, first vendor reserving 2 overflow checks uses 1001 and 1002 for
            ' overflow and 1003 for its main check; the next vendor starts at 1004.
            Do While overflowCheck <= loadedCheck
                regRow = frmMain.CometDataSet.APCHKREG.Select("regCHKAccNo = " & txtChkAct.Value.ToString _
                    & " AND regCheckNo = " & temp_chkNo.ToString)
                If regRow.Length > 0 Then
                    Dim q As MsgBoxResult = MsgBox("Error: Check Number '" & temp_chkNo.ToString & "' for overflow check has already been used.  Cannot process this number checks" & vbNewLine & _
                            "with this starting check number.  Do you wish to continue validating for further errors?", _
                            MsgBoxStyle.YesNo, "Validation Error")
                    ' Yes keeps checking the remaining numbers but the result is already False; No
                    ' returns False at once.
                    If q = MsgBoxResult.Yes Then
                        ValidateDuplicateChkNo = False
                    Else
                        Return False
                    End If
                End If
                temp_chkNo = temp_chkNo + 1
                overflowCheck = overflowCheck + 1
            Loop

            regRow = frmMain.CometDataSet.APCHKREG.Select("regCHKAccNo = " & txtChkAct.Value.ToString _
                & " AND regCheckNo = " & temp_chkNo.ToString)
            If regRow.Length > 0 Then
                Dim q As MsgBoxResult = MsgBox("Error: Check Number '" & temp_chkNo.ToString & "' has already been used.  Cannot process this number of checks" & vbNewLine & _
                        "with this starting check number.  Do you wish to continue validating for further errors?", _
                        MsgBoxStyle.YesNo, "Validation Error")
                If q = MsgBoxResult.Yes Then
                    ValidateDuplicateChkNo = False
                Else
                    Return False
                End If
            End If
            ' Each vendor group uses one main check number, so the next group starts one higher.
            temp_chkNo = temp_chkNo + 1
        Next rowHeader
    End Function

    ''' <summary>
    ''' Regroups the grid by vendor name or number when the box is clicked, without rebuilding rows,
    ''' then collapses every group again.
    ''' </summary>
    Private Sub chkSortByName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSortByName.Click
        Dim rowGroup As Janus.Windows.GridEX.GridEXGroup
        Dim rowCollapse As Janus.Windows.GridEX.GridEXGroup
        'The invoices will be sorted by the vendor name via the grid row groups
        If chkSortByName.Checked Then
            grdEX1.RootTable.Groups.Clear()
            rowGroup = New Janus.Windows.GridEX.GridEXGroup(grdEX1.RootTable.Columns("VendorName"), Janus.Windows.GridEX.SortOrder.Ascending)
            rowGroup.GroupPrefix = "     "
            grdEX1.RootTable.Groups.Add(rowGroup)
            rowGroup.GroupPrefix = "     "
        Else
            grdEX1.RootTable.Groups.Clear()
            rowGroup = New Janus.Windows.GridEX.GridEXGroup(grdEX1.RootTable.Columns("VendorNo"), Janus.Windows.GridEX.SortOrder.Ascending)
            rowGroup.GroupPrefix = "     "
            grdEX1.RootTable.Groups.Add(rowGroup)
        End If
        For Each rowCollapse In grdEX1.RootTable.Groups
            rowCollapse.Collapse()
        Next
    End Sub

    Private Sub datpkrChkDate_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles datpkrChkDate.LostFocus
        ' Before the first summary there is no grid to rebuild; afterwards leaving the date field
        ' rebuilds it, which also unchecks every vendor group.
        If bSummarizeInvoicesComplete Then
            SummarizeInvoicesToPay()
        End If
    End Sub

    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click
        Dim rowHeader As Janus.Windows.GridEX.GridEXRow
        ' Each vendor group is checked and pushed to its invoices and the database one group at a
        ' time, so one save runs per group.
        For Each rowHeader In grdEX1.GetRows
            rowHeader.IsChecked = True
            UpdateCheckedRow(rowHeader)
        Next
        grdEX1.Refresh()
        UpdateCashReq()
    End Sub

    Private Sub btnUnselectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnselectAll.Click
        Dim rowHeader As Janus.Windows.GridEX.GridEXRow
        For Each rowHeader In grdEX1.GetRows
            rowHeader.IsChecked = False
            UpdateCheckedRow(rowHeader)
        Next
        UpdateCashReq()
    End Sub

    ''' <summary>
    ''' Copies the group's checked state onto each child's Select cell and its JCJTD DatSelect flag,
    ''' then saves JCJTD once and refreshes the total and the print button.
    ''' </summary>
    Private Sub UpdateCheckedRow(ByVal grdRowHeader As Janus.Windows.GridEX.GridEXRow)
        Dim grdRowChild As Janus.Windows.GridEX.GridEXRow
        Dim rowInvDetail As CometDatabaseDataSet.JCJTDRow
        For Each grdRowChild In grdRowHeader.GetChildRows
            grdRowChild.BeginEdit()
            If grdRowHeader.IsChecked = True Then
                grdRowChild.Cells("Select").Value = True
            Else
                grdRowChild.Cells("Select").Value = False
            End If
            grdRowChild.EndEdit()
            ' Commits each child edit before its DatID is read and its JCJTD row is looked up.
            grdEX1.UpdateData()
            rowInvDetail = frmMain.CometDataSet.JCJTD.FindByDatID(grdRowChild.Cells("DatID").Value)
            'If the check state changes we need to update table JCJTD
            'The row select value for JCJTD is associated with the checkstate box.
            If Not rowInvDetail Is Nothing Then
                If grdRowHeader.IsChecked = True Then
                    rowInvDetail.DatSelect = True
                Else
                    rowInvDetail.DatSelect = False
                End If
            End If
        Next
        Try
            daJCJTDAdapter.Update(frmMain.CometDataSet.JCJTD)
            frmMain.CometDataSet.JCJTD.AcceptChanges()
        Catch ex As Exception
            Dim errmsg As String = "An error occured while updating the JCJTD table.  Please contact your administrator if this issue continues." & vbNewLine & vbNewLine & ex.Message
            Dim msgResult As MsgBoxResult = MsgBox(errmsg, MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Database Error")
        End Try
        UpdateCashReq()
        UpdateEnabledButtons()
    End Sub

    Private Sub datpkrChkDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles datpkrChkDate.ValueChanged
        ' Dates before the fiscal start or after the period 13 cutoff are reset to that limit; for
        ' example a date a day past the cutoff becomes the cutoff date.
        If datpkrChkDate.Value < frmMain.g_CmpFYStart Then
            MsgBox("Check Date cannot be less than Fiscal Start Date.  Date will be changed to Fiscal Start Date.", MsgBoxStyle.Critical, "Validation Error")
            datpkrChkDate.Value = frmMain.g_CmpFYStart
        ElseIf datpkrChkDate.Value > frmMain.g_CmpPeriod13Cutoff Then
            MsgBox("Check Date cannot be greater than the Period 13 Cutoff Date.  Date will be changed to the Period 13 Cutoff Date.", MsgBoxStyle.Critical, "Validation Error")
            datpkrChkDate.Value = frmMain.g_CmpPeriod13Cutoff

        End If
    End Sub

    ''' <summary>
    ''' Rejects a starting check number already in the register for the current account and replaces
    ''' it with the first free number at or above the account's ChkNxt.
    ''' </summary>
    Private Sub txtChkNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChkNo.LostFocus
        Dim regRow() As CometDatabaseDataSet.APCHKREGRow
        Dim apchkRow As CometDatabaseDataSet.APCHKRow
        Dim chkNbr As Integer
        If frmMain.CometDataSet.APCHKREG.Rows.Count = 0 Then
            daAPCHKREGAdapter.Fill(frmMain.CometDataSet.APCHKREG)
        End If
        If txtChkNo.Text <> String.Empty Then
            regRow = frmMain.CometDataSet.APCHKREG.Select("regCHKAccNo = " & txtChkAct.Value.ToString & " AND regCheckNo=" & txtChkNo.Text)
            If regRow.Length > 0 Then
                MsgBox("Check Number already in use.  Check number will be reset to the next available.", MsgBoxStyle.Critical, "Check Number Error")
                apchkRow = frmMain.CometDataSet.APCHK.FindByChkActNo(txtChkAct.Value)
                ' For an unknown account chkNbr keeps its initial zero, so the search for a free
                ' number starts from zero.
                If apchkRow Is Nothing Then
                    ErrorProvider1.SetError(txtChkActDesc, "Invalid Checking Account")
                Else
                    chkNbr = apchkRow.ChkNxt
                End If
                regRow = frmMain.CometDataSet.APCHKREG.Select("regCHKAccNo = " & txtChkAct.Value.ToString & " AND regCheckNo=" & chkNbr.ToString)
                ' Example: ChkNxt 500 with 500 and 501 in the register ends at 502.
                Do While regRow.Length > 0
                    chkNbr = chkNbr + 1
                    regRow = frmMain.CometDataSet.APCHKREG.Select("regCHKAccNo = " & txtChkAct.Value.ToString & " AND regCheckNo=" & chkNbr.ToString)
                Loop
                txtChkNo.Text = chkNbr.ToString
            End If
        End If
    End Sub

    Private Sub btnRecurring_Click(sender As System.Object, e As System.EventArgs) Handles btnRecurring.Click
        Me.Cursor = Cursors.WaitCursor
        frmAPChksSelInv.bVendorsSelected = False
        frmAPChksSelInv.bRecurringSelected = True
        frmAPChksSelInv.bRetainageSelected = False
        ' Recurring charges are processed first, then the invoice dialog opens in recurring mode.
        modAPChks.CheckRecurringCharges()
        ShowInvoices()
        Me.Cursor = Cursors.Default
    End Sub
End Class
