' Lets the user pick an AP vendor, lists that vendor's unpaid recurring-charge invoice numbers
' from JCJTD, and deletes the unpaid AP detail rows of a chosen invoice. A vendor can be entered
' by number in txtVenNo, which is checked against the APVEN table loaded into
' frmMain.CometDataSet, or chosen by name in cboVendor. On success, either path calls
' GetListOfUnpaidRecurring, which refills InvDataTable and enables cboInvoice. bVenNoValidated
' tells cboVendor's LostFocus that the number path already succeeded, so it skips name matching.
' Picking an invoice enables btnVoid, whose delete then reloads the list.
Imports Janus.Windows.GridEX
Imports System.Data.OleDb

Public Class frmAPVoidUnpaidRec
    ''' <summary>
    ''' Serves as the data source of cboInvoice and is cleared and refilled on every listing call.
    ''' </summary>
    Dim InvDataTable As New DataTable
    ''' <summary>
    ''' Set True only by ValidateVendorNumber after a number is found; set False when that lookup
    ''' fails or when the number no longer matches cboVendor's value.
    ''' </summary>
    Dim bVenNoValidated As Boolean = False
    ''' <summary>
    ''' True while ErrorProvider1 shows a vendor error set by this form's validation steps.
    ''' </summary>
    Dim bErrSet As Boolean = False

    Private Sub frmAPVoidUnpaidRec_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor = Cursors.WaitCursor
        gfn_EnterTab(Me)
        ClearFormControls(Me)

        ' APVEN must be filled before binding, and the later FindByVenNo lookups search this
        ' in-memory table rather than the database.
        daAPVenAdapter.Fill(frmMain.CometDataSet.APVEN)
        cboVendor.SetDataBinding(frmMain.CometDataSet, "APVEN")

        ' Both stay disabled until a vendor is accepted and an invoice is selected.
        cboInvoice.Enabled = False
        btnVoid.Enabled = False
        Cursor = Cursors.Default
    End Sub

    Private Sub frmAPVoidUnpaidRec_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub

    Private Sub GetListOfUnpaidRecurring()
        ' DISTINCT gives one entry per invoice even when it has several detail rows;
        ' LEFT(DatInNo,7) matches the seven-character prefix, so 'RecChg-0012' is listed and
        ' 'Inv-0012' is not.
        Dim sSQL As String = "SELECT DISTINCT DatInNo FROM JCJTD WHERE " & _
            "DatVnNo=? AND DatPaidFlag=False AND DatSource='AP' AND" & _
            " LEFT(DatInNo,7)='RecChg-' ORDER BY DatInNo ASC"
        Dim da As New OleDbDataAdapter(sSQL, frmMain.g_CompanyConnection)
        da.SelectCommand.Parameters.AddWithValue("?", txtVenNo.Value)
        ' Clearing first keeps the previous vendor's invoices out of the new list; on an empty
        ' result the combo is disabled and keeps pointing at the now-empty table.
        InvDataTable.Clear()
        da.Fill(InvDataTable)
        If InvDataTable.Rows.Count = 0 Then
            ErrorProvider1.SetError(cboVendor, "No unposted recurring charges exist for this Vendor.")
            cboInvoice.Enabled = False
        Else
            ' The combo is unbound before the error is cleared and the refreshed table is rebound
            ' with its display and value columns.
            cboInvoice.DataSource = Nothing
            ErrorProvider1.Clear()
            cboInvoice.DataSource = InvDataTable
            cboInvoice.DisplayMember = "DatInNo"
            cboInvoice.ValueMember = "DatInNo"
            cboInvoice.Enabled = True
            cboInvoice.Select()
        End If
    End Sub

    Private Sub btnVoid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVoid.Click
        Cursor = Cursors.WaitCursor
        If MsgBox("Are you sure you want to void the recurring charge entry?", MsgBoxStyle.YesNo, "Void Recurring") = MsgBoxResult.Yes Then
            Try
                Dim iRows As Integer = 0
                Using ConnCompany As New OleDb.OleDbConnection(frmMain.g_CompanyConnection)
                    ' The row is keyed by vendor number and cboInvoice.Text, and only unpaid AP
                    ' rows are removed; the 'RecChg-' prefix test is not repeated here.
                    Dim cmdResetCustForm As New OleDbCommand("DELETE * FROM JCJTD WHERE DatVnNo=?" _
                        & " AND DatInNo=? AND DatPaidFlag=False AND DatSource='AP' ", ConnCompany)
                    ' OleDb binds ? placeholders by position, so the vendor number must be added
                    ' before the invoice.
                    cmdResetCustForm.Parameters.AddWithValue("?", txtVenNo.Value)
                    cmdResetCustForm.Parameters.AddWithValue("?", cboInvoice.Text)
                    ConnCompany.Open()
                    cmdResetCustForm.CommandType = CommandType.Text
                    ' ExecuteNonQuery returns the number of deleted rows; zero means nothing
                    ' matched, such as an invoice already voided.
                    iRows = cmdResetCustForm.ExecuteNonQuery()
                    ConnCompany.Close()
                    ConnCompany.Dispose()
                End Using
                If iRows > 0 Then
                    MsgBox("Unpaid recurring charges voided successfully.", MsgBoxStyle.Information, "Void Recurring")
                    ' Reloads the list; once the last invoice is voided, the empty result shows
                    ' the vendor error and disables cboInvoice.
                    GetListOfUnpaidRecurring()
                Else
                    MsgBox("No unpaid recurring charges were found to void.", MsgBoxStyle.Exclamation, "Void Recurring")
                End If
            Catch ex As Exception
                MsgBox("Error: " & ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Void Recurring")
            End Try
        End If
        Cursor = Cursors.Default
    End Sub


    Private Sub cboVendor_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboVendor.LostFocus
        ' If a number is present but differs from the combo's value, the earlier number check no
        ' longer applies, so the name path below runs.
        If txtVenNo.Text <> "" And txtVenNo.Text <> "0" And cboVendor.Text <> "" Then
            If txtVenNo.Value <> cboVendor.Value Then
                bVenNoValidated = False
            End If
        End If

        If bVenNoValidated = False Then
            ' "Select Vendor" is the placeholder text, and leaving it in place is treated as
            ' invalid.
            If cboVendor.Text <> "Select Vendor" Then
                If Not IsBlank(cboVendor.Text) Then
                    ' The combo's value is copied into the number box first, and the branches
                    ' below then confirm or replace it.
                    txtVenNo.Value = cboVendor.Value
                    txtVenNo.Text = cboVendor.Value
                    ' When the value is not numeric, the vendor number is looked up in the
                    ' database by the typed name.
                    If Not IsNumeric(cboVendor.Value) Then
                        Dim sSQL As String
                        sSQL = "SELECT VenNo FROM APVEN WHERE VenName=?"
                        Dim Da1 As New OleDbDataAdapter(sSQL, frmMain.g_CompanyConnection)
                        Da1.SelectCommand.Parameters.AddWithValue("?", cboVendor.Text)
                        Dim Dt1 As New DataTable
                        Da1.Fill(Dt1)
                        ' Zero matches is an error; more than one match is ambiguous, so the form
                        ' resets to the placeholder with number 0 and sends the user to the number
                        ' box.
                        If Dt1.Rows.Count = 0 Then
                            ErrorProvider1.SetError(cboVendor, "Invalid Vendor name entered.")
                            bErrSet = True
                            cboVendor.Focus()
                        ElseIf Dt1.Rows.Count > 1 Then
                            MsgBox("Multiple vendor records exist with this Vendor Name.  " & vbLf & _
                                "Please enter the Vendor No. or use the lookup options " & vbLf & _
                                "to select the specific Vendor that you want.", MsgBoxStyle.Exclamation, "Vendor Selection")
                            cboVendor.Text = "Select Vendor"
                            txtVenNo.Value = 0
                            txtVenNo.Text = 0
                            txtVenNo.Select()
                        Else
                            ' Exactly one match supplies the vendor number used for the listing.
                            txtVenNo.Value = Dt1.Rows(0)("VenNo")
                            txtVenNo.Text = Dt1.Rows(0)("VenNo")
                            ErrorProvider1.Clear()
                            bErrSet = False
                            GetListOfUnpaidRecurring()
                        End If
                    Else
                        ' With a numeric value, the name is checked for duplicates and the number
                        ' is then confirmed in the loaded APVEN table.
                        Dim sSQL As String
                        sSQL = "SELECT VenName FROM APVEN WHERE VenName=?"
                        Dim Da1 As New OleDbDataAdapter(sSQL, frmMain.g_CompanyConnection)
                        Da1.SelectCommand.Parameters.AddWithValue("?", cboVendor.Text)
                        Dim Dt1 As New DataTable
                        Da1.Fill(Dt1)
                        If Dt1.Rows.Count > 1 And bVenNoValidated = False Then
                            MsgBox("Multiple vendor records exist with this Vendor Name.  " & vbLf & _
                                "Please enter the Vendor No. or use the lookup options " & vbLf & _
                                "to select the specific Vendor that you want.", MsgBoxStyle.Exclamation, "Vendor Selection")
                            cboVendor.Text = "Select Vendor"
                            txtVenNo.Value = 0
                            txtVenNo.Text = 0
                            txtVenNo.Select()
                        Else
                            Dim APVenRow As CometDatabaseDataSet.APVENRow = _
                                frmMain.CometDataSet.APVEN.FindByVenNo(CShort(txtVenNo.Value))
                            If APVenRow Is Nothing Then
                                ErrorProvider1.SetError(cboVendor, "Invalid Vendor.")
                                bErrSet = True
                                cboVendor.Focus()
                            Else
                                ErrorProvider1.Clear()
                                bErrSet = False
                                GetListOfUnpaidRecurring()
                            End If
                        End If
                    End If
                ElseIf txtVenNo.Text = "0" Then
                    ErrorProvider1.Clear()
                    bErrSet = False
                Else
                    ErrorProvider1.SetError(cboVendor, "Invalid Vendor.")
                    bErrSet = True
                    cboVendor.Focus()
                End If
            Else
                ErrorProvider1.SetError(cboVendor, "Invalid Vendor.")
                bErrSet = True
                cboVendor.Focus()
            End If
        Else
            'Clears values from controls when user clicks Close button.
            If btnClose.Focused = True Then
                txtVenNo.Text = ""
                txtVenNo.Value = Nothing
                cboVendor.Text = "Select Vendor"
                cboVendor.Value = Nothing
            Else
                ' The number was already validated, so the invoice list is simply reloaded.
                ErrorProvider1.Clear()
                bErrSet = False
                GetListOfUnpaidRecurring()
                If bErrSet = False Then
                    cboInvoice.Enabled = True
                    cboInvoice.Select()
                End If
            End If
        End If
        cboInvoice.Select()
    End Sub

    Private Sub txtVenNo_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtVenNo.KeyDown
        ' F5 opens the vendor lookup aimed at txtVenNo; returning focus there on OK lets its
        ' LostFocus validate the result.
        If e.KeyCode = Keys.F5 Then
            frmAPVendorLookup.DestinationField = sender
            If frmAPVendorLookup.ShowDialog() = Windows.Forms.DialogResult.OK Then
                txtVenNo.Focus()
            End If
            frmAPVendorLookup.Dispose()
        End If
    End Sub

    Private Sub txtVenNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVenNo.LostFocus
        'preps list by validating the Vendor No. only when vendor no. has been entered.
        ValidateVendorNumber()
    End Sub

    Private Sub ValidateVendorNumber()
        ' Zero means no number was entered, so nothing is checked and vendor selection is left to
        ' cboVendor.
        If txtVenNo.Value <> 0 Then
            Dim APVenRow As CometDatabaseDataSet.APVENRow = _
                frmMain.CometDataSet.APVEN.FindByVenNo(txtVenNo.Text)
            If APVenRow IsNot Nothing Then
                ' Setting the flag makes cboVendor's next LostFocus reload the list without
                ' matching by name.
                bVenNoValidated = True
                cboVendor.Text = APVenRow.VenName
                cboVendor.ForeColor = Color.Black
                ErrorProvider1.Clear()
                bErrSet = False
                cboInvoice.Focus()
                cboInvoice.Select()
                GetListOfUnpaidRecurring()
            Else
                ' A failed lookup resets the number to 0 and shows the red message in the combo
                ' text.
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

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub

    Private Sub cboInvoice_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboInvoice.SelectedValueChanged
        ' Selecting any invoice enables voiding, and the delete itself still rechecks vendor and
        ' paid status.
        btnVoid.Enabled = True
    End Sub

    Private Sub picVendorLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picVendorLookup.Click
        Dim P As PictureBox = CType(sender, PictureBox)
        ' The picture box's Tag holds the name of the target control; Find searches nested
        ' controls and takes the first match, and no match throws IndexOutOfRangeException.
        frmAPVendorLookup.DestinationField = Controls.Find(P.Tag, True)(0)
        If frmAPVendorLookup.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtVenNo.Focus()
        End If
        frmAPVendorLookup.Dispose()
    End Sub
End Class
