' Runs the header part of an accounts-payable invoice entry form. The user picks a vendor by
' number, by name or through a lookup dialog, chooses an invoice type, and enters an invoice
' number. That number decides whether the detail grid starts empty, loads unposted temp rows for
' editing, or is refused as a duplicate. Vendor validation copies the default term, withholding
' flags and rates from the vendor row into form-level fields used elsewhere in the class, and the
' insurance-expiry warnings run once under a flag. Data comes from frmMain's shared dataset,
' filled on load, and from parameterized OleDb queries on the company connection, with LostFocus
' events setting the order of validation.
Imports Janus.Windows.GridEX
Imports System.Data.OleDb
Imports System.Windows.Forms.Form
Imports System.Globalization   'Intended to be used here for ToLower when checking userid (otherwise, it's in frmMain)

Partial Public Class frmAPEnterInv
    Inherits Form

#Region "Functions..."

    ''' <summary>
    ''' Returns True when unposted APDATTemp rows exist. A user whose ID equals "ADMN3" (case
    ''' ignored) counts rows from every operator; any other user counts only rows whose DatOptrID
    ''' matches their own ID.
    ''' </summary>
    Public Function APDatTempHasRows() As Boolean
        'Used to coordinate releasing this form and module level resources with the other AP forms sharing the same resources.
        Dim obja As OleDbDataAdapter
        Dim strSQL As String = ""
        If frmMain.g_UserIDLoggedIn.Equals("ADMN3", StringComparison.CurrentCultureIgnoreCase) Then
            strSQL = "SELECT * FROM APDATTemp " & _
             "WHERE DatPost=False"
        Else
            strSQL = "SELECT * FROM APDATTemp " & _
             "WHERE DatPost=False " & _
             "AND DatOptrID=?"
        End If

        obja = New OleDbDataAdapter(strSQL, frmMain.g_CompanyConnection)
        If Not frmMain.g_UserIDLoggedIn.Equals("ADMN3", StringComparison.CurrentCultureIgnoreCase) Then
            obja.SelectCommand.Parameters.AddWithValue("@DatOptrID", frmMain.g_UserIDLoggedIn)
        End If
        ' Fill opens the connection when it is closed and closes it again afterwards, so the
        ' method works whether or not frmMain already holds the connection open.
        Dim datatblTemp As New DataTable
        obja.Fill(datatblTemp)
        If datatblTemp.Rows.Count > 0 Then
            APDatTempHasRows = True
            Exit Function
        Else
            APDatTempHasRows = False
        End If
    End Function

#End Region


#Region "Form Basics..."

    ''' <summary>
    ''' Sets up the form in a fixed order: maximize it, clear its controls and hide the check and
    ''' message boxes, refill the dataset tables, bind the vendor combo, and finally put the cursor
    ''' in the vendor number box.
    ''' </summary>
    Private Sub frmAPEnterInv_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        WindowState = FormWindowState.Maximized
        gfn_EnterTab(Me)
        ClearFormControls(Me)

        HideManualCheckControls()
        HideMsgTxtBoxes()

        'Refresh tables...not sure all these updates are necessary, but may be harmless in a small application.
        'BE CAREFUL! This may kill your valuable temporary data given the right circumstances.

        daAPVenAdapter.Fill(frmMain.CometDataSet.APVEN)
        ' APVEN, ApDatInv and APTRM are refilled every time the form loads, so edits made
        ' elsewhere since the last opening are picked up.
        daAPDATInvAdapter.Fill(frmMain.CometDataSet.ApDatInv)
        daAPTRMAdapter.Fill(frmMain.CometDataSet.APTRM)
        ' The job tables are shared through frmMain's dataset, so filling only while empty keeps
        ' rows added or deleted earlier in the session from being replaced on a later opening.
        If frmMain.CometDataSet.JCDES.Rows.Count = 0 Then   'Rows get added/deleted...only need to fill if first time
            daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
        End If
        If frmMain.CometDataSet.JCPRJ.Rows.Count = 0 Then   'Rows get added/deleted...only need to fill if first time
            daJCPRJAdapter.Fill(frmMain.CometDataSet.JCPRJ)   'Don't do this again...aging problem at start-up
        End If
        If frmMain.CometDataSet.JCJPH.Rows.Count = 0 Then   'Rows get added/deleted...only need to fill if first time
            daJCJPHAdapter.Fill(frmMain.CometDataSet.JCJPH)
        End If

        'Bind controls to appropriate data elements in dataset
        cboVendor.SetDataBinding(frmMain.CometDataSet, "APVEN")
        'For some reason, the binding almost immediately causes an event to drive txtVenNo_LostFocus to potentially return back to this field through txtVenNo.  This causes a stack overflow.

        cboInvType.SelectedValue = 0

        ' Select and Focus come after the binding and the invoice-type default, so the vendor
        ' number box is the last control to take focus and entry starts there.
        txtVenNo.Select()
        txtVenNo.Focus()
        ' The form opens with no error icons showing.
        ErrorProvider1.Clear()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The grid is placed 5 pixels below the check account box. A hidden control keeps its
    ''' position, so the layout is the same for every invoice type. Example: a form 800 high and
    ''' 1000 wide gives a grid 495 high and 971 wide.
    ''' </summary>
    Private Sub frmAPEnterInv_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        grdEX1.Top = txtChkAcctNo.Bottom + 5
        grdEX1.Height = Me.Height - 305
        grdEX1.Width = Me.Width - 29
        ' Example: form width 1000 and box width 300 give 500 - 150 = 350.
        txtClosedJob.Left = (Me.Width / 2) - (txtClosedJob.Width / 2) 'Center the text box horizontally.
    End Sub

    Private Sub frmAPEnterInv_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The navigator panel on frmMain is made visible again whenever this form closes.
        frmMain.uipNavigator.Visible = True
    End Sub

    Private Sub frmAPEnterInv_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Besides hiding the manual-check controls, this blanks the check fields and also the invoice
    ''' number and amount, so any change of invoice type throws away a half-entered invoice.
    ''' </summary>
    Private Sub HideManualCheckControls()
        lblChkAcct.Visible = False
        txtChkAcctNo.Visible = False
        txtChkAcct.Visible = False
        picChkAcctLookup.Visible = False
        lblChkNo.Visible = False
        txtChkNo.Visible = False
        lblChkDate.Visible = False
        txtChkDate.Visible = False

        txtChkAcctNo.Text = ""
        txtChkAcct.Text = ""
        txtChkNo.Text = ""
        txtChkDate.Text = ""
        txtInvNo.Text = ""
        txtAmount.Text = ""
    End Sub

    ''' <summary>
    ''' The fields are blanked before GetDefaultCheckingAcct runs, so the default checking account
    ''' it supplies is not wiped by the clearing.
    ''' </summary>
    Private Sub ShowManualCheckControls()
        lblChkAcct.Visible = True
        txtChkAcctNo.Visible = True
        txtChkAcct.Visible = True
        picChkAcctLookup.Visible = True
        lblChkNo.Visible = True
        txtChkNo.Visible = True
        lblChkDate.Visible = True
        txtChkDate.Visible = True

        txtChkAcctNo.Text = ""
        txtChkAcct.Text = ""
        txtChkNo.Text = ""
        txtChkDate.Text = ""
        txtInvNo.Text = ""
        txtAmount.Text = ""

        GetDefaultCheckingAcct()
    End Sub

    Private Sub HideMsgTxtBoxes()
        txtClosedJob.Visible = False
        txtMsgBox1.Visible = False
        txtMsgBox2.Visible = False
        txtMsgBox3.Visible = False
        txtMsgBox4.Visible = False
    End Sub

#End Region


#Region "Form Details..."

    Private Sub cboInvType_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboInvType.GotFocus
        ' -1 means nothing is selected; setting 0 when focus arrives makes sure an invoice type is
        ' always chosen.
        If cboInvType.SelectedValue = -1 Then
            cboInvType.SelectedValue = 0
        End If
    End Sub

    ''' <summary>
    ''' Value "1" shows the manual-check controls, while "0" and "2" hide them. Both helpers clear
    ''' txtInvNo and txtAmount, so changing the type after typing an invoice number empties it
    ''' before focus moves to that box.
    ''' </summary>
    Private Sub cboInvType_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboInvType.SelectedValueChanged

        Select Case cboInvType.SelectedValue
            Case "0"
                HideManualCheckControls()
            Case "1"
                ShowManualCheckControls()
            Case "2"
                HideManualCheckControls()
        End Select

        txtInvNo.Select()
    End Sub

    Private Sub txtVenNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtVenNo.KeyDown
        ' F5 opens the vendor lookup with this box as its destination. OK moves on to invoice
        ' type; cancel returns to the vendor number.
        If e.KeyCode = Keys.F5 Then
            frmAPVendorLookup.DestinationField = CType(sender, Control)
            If frmAPVendorLookup.ShowDialog() = Windows.Forms.DialogResult.OK Then
                cboInvType.Focus()
            Else
                txtVenNo.Select()
            End If
            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
            ' after each use.
            frmAPVendorLookup.Dispose()
        End If
    End Sub
    
    ''' <summary>
    ''' Checks the vendor once per entry session, guarded by bWCGLDatesChecked. It warns by message
    ''' box and a visible text box about workers' comp (VenExp) and general liability (VenXD) dates.
    ''' A date before today is reported as expired, and today through 30 days ahead as expiring
    ''' soon. Example: 20 days ahead gives DateDiff 20, which is 30 or less, so "expires soon"; 45
    ''' days ahead shows nothing.
    ''' </summary>
    Private Sub CheckForExpiredWCGL()
        If bWCGLDatesChecked = False Then       'It will be false...limits to one check
            Dim foundrow As CometDatabaseDataSet.APVENRow
            ' CShort throws OverflowException for a vendor number above 32767.
            foundrow = frmMain.CometDataSet.APVEN.FindByVenNo(CShort(txtVenNo.Value))
            If Not foundrow Is Nothing Then
                ' A blank date hides and empties its message box. A date more than 30 days ahead
                ' leaves the box as it was.
                If GetDBValue(foundrow, "VenExp") <> String.Empty Then
                    If CDate(GetDBValue(foundrow, "VenExp")) < Today Then   'This is what we want to keep
                        MsgBox("Worker's Comp insurance expired on: " & GetDBValue(foundrow, "VenExp"), MsgBoxStyle.Information, "Worker's Comp Insurance")
                        txtMsgBox1.Text = "Worker's Comp insurance expired on: " & GetDBValue(foundrow, "VenExp")
                        txtMsgBox1.Visible = True
                    ElseIf DateDiff(DateInterval.Day, Today, CDate(GetDBValue(foundrow, "VenExp"))) <= 30 Then
                        MsgBox("Worker's Comp insurance expires soon: " & GetDBValue(foundrow, "VenExp"), MsgBoxStyle.Information, "Worker's Comp Insurance")
                        txtMsgBox1.Text = "Worker's Comp insurance expires soon: " & GetDBValue(foundrow, "VenExp")
                        txtMsgBox1.Visible = True
                    End If
                Else
                    txtMsgBox1.Visible = False
                    txtMsgBox1.Text = ""
                End If
                If GetDBValue(foundrow, "VenXD") <> String.Empty Then 'just exp...doesn't make it invalid, just right now
                    If CDate(GetDBValue(foundrow, "VenXD")) < Today Then
                        MsgBox("Gen. Liability Insurance expired on: " & GetDBValue(foundrow, "VenXD"), MsgBoxStyle.Information, "Gen. Liability Insurance")
                        txtMsgBox2.Text = "Gen. Liability Insurance expired on: " & GetDBValue(foundrow, "VenXD")
                        txtMsgBox2.Visible = True
                    ElseIf DateDiff(DateInterval.Day, Today, CDate(GetDBValue(foundrow, "VenXD"))) <= 30 Then
                        MsgBox("Gen. Liability Insurance expires soon: " & GetDBValue(foundrow, "VenXD"), MsgBoxStyle.Information, "Gen. Liability Insurance")
                        txtMsgBox2.Text = "Gen. Liability Insurance expires soon: " & GetDBValue(foundrow, "VenXD")
                        txtMsgBox2.Visible = True
                    End If
                Else
                    txtMsgBox2.Visible = False
                    txtMsgBox2.Text = ""
                End If
                ' For a 1099 vendor, the warning appears only when the SSN still equals its
                ' unfilled pattern and the federal ID is blank. A non-1099 vendor clears the
                ' warning.
                If CBool(GetDBValue(foundrow, "VenP1099")) = True Then
                    If GetDBValue(foundrow, "VenSoc") = "___-__-____" And GetDBValue(foundrow, "VenFNum") = String.Empty Then
                        txtMsgBox4.Text = "SSN and Fed. ID are both blank."
                        txtMsgBox4.Visible = True
                    End If
                Else
                    txtMsgBox4.Visible = False
                    txtMsgBox4.Text = ""
                End If
            End If
            ' The flag is set even when no vendor row was found, so the check is not repeated in
            ' this session.
            bWCGLDatesChecked = True        'Flag to ensure this check is not done again in a single entry session for a vendor 
        End If
    End Sub

    Private Sub txtVenNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVenNo.LostFocus
        ' Validation runs first: an unknown vendor number is reset to 0 before the expiry check
        ' reads txtVenNo.
        ValidateVendorNumber()
        CheckForExpiredWCGL()
    End Sub

    ''' <summary>
    ''' Does nothing while the number is 0. For a found vendor it loads the default term, the
    ''' workers' comp, general liability and retainage withholding flags, and their rates (a blank
    ''' rate becomes 0). It then shows the name and the address as "city, state zip" and sets
    ''' bVenNoValidated, which makes cboVendor_LostFocus skip name validation. An unknown number is
    ''' reset to 0 with a red message and an error icon.
    ''' </summary>
    Private Sub ValidateVendorNumber()

        If txtVenNo.Value <> 0 Then
            Dim foundrow As CometDatabaseDataSet.APVENRow
            foundrow = frmMain.CometDataSet.APVEN.FindByVenNo(CShort(txtVenNo.Text))

            If Not foundrow Is Nothing Then
                DefaultVendorTerm = GetDBValue(foundrow, "VenTerm")
                If CBool(GetDBValue(foundrow, "VenWhold")) = True Then
                    bWHWrkComp = True
                Else
                    bWHWrkComp = False
                End If

                If CBool(GetDBValue(foundrow, "VenGLWHold")) = True Then
                    bWHGenLiab = True
                    If GetDBValue(foundrow, "VenLRat") = "" Then
                        valWHGLRate = 0
                    Else
                        valWHGLRate = CDbl(GetDBValue(foundrow, "VenLRat"))
                    End If
                Else
                    bWHGenLiab = False
                End If

                If CBool(GetDBValue(foundrow, "VenAPRetainage")) = True Then
                    bWHAPRet = True
                    If GetDBValue(foundrow, "VenAPRetnPcnt") = "" Then
                        valWHRetRate = 0    'Not currently used...used JCSUB.RetnPcnt if available
                    Else
                        valWHRetRate = CDbl(GetDBValue(foundrow, "VenAPRetnPcnt"))
                    End If
                Else
                    bWHAPRet = False
                End If

                cboVendor.Text = foundrow.VenName
                cboVendor.ForeColor = Color.Black

                txtAddr1.Text = GetDBValue(foundrow, "VenAdd1")
                txtAddr2.Text = GetDBValue(foundrow, "VenAdd2")
                txtCSZ.Text = GetDBValue(foundrow, "VenCity") & ", " & GetDBValue(foundrow, "VenSt") & " " & GetDBValue(foundrow, "VenZip")
                ErrorProvider1.Clear()
                bVenNoValidated = True

                ' Focus moves on to invoice type only when the vendor was found. Otherwise the
                ' number box is reselected for another try.
                cboInvType.Focus()
            Else
                txtVenNo.Value = 0
                txtVenNo.Text = 0
                cboVendor.Text = "Vendor record not found."
                cboVendor.ForeColor = Color.Red
                txtAddr1.Text = String.Empty
                txtAddr2.Text = String.Empty
                txtCSZ.Text = String.Empty
                ErrorProvider1.SetError(cboVendor, "Invalid Vendor")
                txtVenNo.Select()
                bVenNoValidated = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Validates a vendor chosen by name. The "Select Vendor" placeholder is an error. Otherwise
    ''' APVEN is queried for that exact name; a name shared by several vendors forces entry by
    ''' number, and a unique name is looked up by the combo's Value.
    ''' </summary>
    Private Sub ValidateVendorName()
        If cboVendor.Text = "Select Vendor" Then
            ErrorProvider1.SetError(cboVendor, "Invalid Vendor.")
            cboVendor.ForeColor = Color.Red
            txtAddr1.Text = String.Empty
            txtAddr2.Text = String.Empty
            txtCSZ.Text = String.Empty
            cboVendor.Focus()
        Else
            Dim SQLstring As String = "SELECT VenName FROM APVEN " & _
                "WHERE VenName=?"
            Dim oda As OleDbDataAdapter = New OleDbDataAdapter(SQLstring, frmMain.g_CompanyConnection)
            oda.SelectCommand.Parameters.AddWithValue("@VenName", cboVendor.Text)
            Dim datatblVenName As DataTable = New DataTable
            oda.Fill(datatblVenName)
            ' Example: two vendors with the same name give a count of 2, so the form resets to the
            ' placeholder and vendor number 0. A count of 0 or 1 falls through to the lookup by
            ' number.
            If datatblVenName.Rows.Count > 1 Then
                MsgBox("Multiple vendor records exist with this Vendor Name.  " & vbLf & _
                    "Please enter the Vendor No. or use the lookup option " & vbLf & _
                    "to select the specific Vendor that you want.", MsgBoxStyle.Exclamation, "Vendor Selection")
                cboVendor.Text = "Select Vendor"
                cboVendor.Value = "Select Vendor"
                txtAddr1.Text = String.Empty
                txtAddr2.Text = String.Empty
                txtCSZ.Text = String.Empty
                txtVenNo.Value = 0
                txtVenNo.Text = 0
                txtVenNo.Select()
            Else
                Dim foundrow As CometDatabaseDataSet.APVENRow
                ' The lookup uses the combo's bound Value, not the typed text.
                foundrow = frmMain.CometDataSet.APVEN.FindByVenNo(cboVendor.Value)

                If Not foundrow Is Nothing Then
                    DefaultVendorTerm = GetDBValue(foundrow, "VenTerm")
                    If CBool(GetDBValue(foundrow, "VenWhold")) = True Then
                        bWHWrkComp = True
                    Else
                        bWHWrkComp = False
                    End If

                    If CBool(GetDBValue(foundrow, "VenGLWHold")) = True Then
                        bWHGenLiab = True
                        If GetDBValue(foundrow, "VenLRat") = "" Then
                            valWHGLRate = 0
                        Else
                            valWHGLRate = CDbl(GetDBValue(foundrow, "VenLRat"))
                        End If
                    Else
                        bWHGenLiab = False
                    End If

                    If CBool(GetDBValue(foundrow, "VenAPRetainage")) = True Then
                        bWHAPRet = True
                        If GetDBValue(foundrow, "VenAPRetnPcnt") = "" Then
                            valWHRetRate = 0    'Not currently used...used JCSUB.RetnPcnt if available
                        Else
                            valWHRetRate = CDbl(GetDBValue(foundrow, "VenAPRetnPcnt"))
                        End If
                    Else
                        bWHAPRet = False
                    End If

                    'VenGLNo is the Default Expense Account for the vendor
                    If GetDBValue(foundrow, "VenGlNo") = "" Then
                        bDefaultVenPh = False
                        bDefaultVenGL = False
                        DefaultVenPhaseGL = ""
                    Else
                        DefaultVenPhaseGL = GetDBValue(foundrow, "VenGlNo")
                        ' The length decides which kind it is: a 7-character value sets
                        ' bDefaultVenGL, and a value of 5 characters or fewer sets bDefaultVenPh.
                        If Len(DefaultVenPhaseGL) > 5 Then          'G/L #s are always 7 digits, ph codes are 6 int (digit.5)
                            bDefaultVenPh = False
                            bDefaultVenGL = True
                        Else
                            bDefaultVenPh = True
                            bDefaultVenGL = False
                        End If
                    End If

                    cboVendor.Text = foundrow.VenName
                    cboVendor.ForeColor = Color.Black
                    ' The combo's vendor number is copied into txtVenNo, so later queries that use
                    ' either control see the same vendor.
                    txtVenNo.Value = cboVendor.Value

                    txtAddr1.Text = GetDBValue(foundrow, "VenAdd1")
                    txtAddr2.Text = GetDBValue(foundrow, "VenAdd2")
                    txtCSZ.Text = GetDBValue(foundrow, "VenCity") & ", " & GetDBValue(foundrow, "VenSt") & " " & GetDBValue(foundrow, "VenZip")
                    ErrorProvider1.Clear()

                    cboInvType.Focus()
                Else
                    ErrorProvider1.SetError(cboVendor, "Invalid Vendor.")
                    cboVendor.ForeColor = Color.Red
                    txtAddr1.Text = String.Empty
                    txtAddr2.Text = String.Empty
                    txtCSZ.Text = String.Empty
                    cboVendor.Focus()
                End If
            End If
            ' Only the local name-count table is emptied; the shared dataset is untouched.
            datatblVenName.Clear()
        End If
    End Sub

    Private Sub cboVendor_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboVendor.LostFocus
        ' When neither a number nor a name has been entered, the user is sent back to the number
        ' box. A name is validated only when the number path has not already loaded the vendor and
        ' the combo's Value is numeric; VB's And evaluates every operand here.
        If txtVenNo.Value = 0 And cboVendor.Text = "Select Vendor" Then
            ErrorProvider1.SetError(cboVendor, "Please enter a Vendor No. or select a Vendor from the lookup.")
            txtVenNo.Select()
        ElseIf bVenNoValidated = False And IsNumeric(cboVendor.Value) And cboVendor.Text <> "Select Vendor" Then
            ValidateVendorName()
            CheckForExpiredWCGL()
        End If
    End Sub

    ''' <summary>
    ''' The icon's Tag holds the name of the control that receives the lookup result. Controls.Find
    ''' searches nested containers, and if the Tag names no control, indexing (0) throws.
    ''' </summary>
    Private Sub picVendorLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picVendorLookup.Click
        Dim pic1 As PictureBox
        pic1 = sender
        frmAPVendorLookup.DestinationField = Me.Controls.Find(CStr(pic1.Tag), True)(0)
        If frmAPVendorLookup.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Focusing the vendor number and then invoice type raises txtVenNo's LostFocus, which
            ' validates the vendor picked in the dialog.
            txtVenNo.Focus()
            cboInvType.Focus()
        Else
            txtVenNo.Select()
        End If
        frmAPVendorLookup.Dispose()
    End Sub

    Private Sub txtInvNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInvNo.GotFocus
        ' Selecting all the text lets typing replace the old invoice number.
        txtInvNo.SelectAll()
    End Sub

    Private Sub txtInvNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtInvNo.KeyDown
        ' A blank invoice number on Enter or Tab sets an error and moves focus back to invoice
        ' type.
        If e.KeyCode = Keys.Return Or e.KeyCode = Keys.Tab Then
            If txtInvNo.Text = String.Empty Then
                ErrorProvider1.SetError(txtInvNo, "Invoice Number is required.")
                cboInvType.Focus()
            Else
                ErrorProvider1.Clear()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Decides how the entry proceeds. APDATTEMP is refreshed first, and a blank invoice number
    ''' does nothing more. If APDATInv already holds the vendor/invoice pair, it looks for unposted
    ''' temp rows to edit; when there are none, it checks JCJTD for a posted copy to reject. Every
    ''' other case starts a new, empty entry.
    ''' </summary>
    Private Sub txtInvNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInvNo.LostFocus
        'Check to see if vendor & invoice no combination is already in the data table
        '  if it is, this should be an edit amount, so go to the row for editing
        '  if not, start new row for the entry

        daAPDATTEMPAdapter.Fill(frmMain.CometDataSet.APDATTEMP)

        If Not IsBlank(txtInvNo.Text) Then
            Dim strSQL As String
            strSQL = "SELECT * FROM APDATInv WHERE apdatven=?" & _
                " AND " & _
                "apdatinv=?"
            Dim objadInv As OleDbDataAdapter = New OleDbDataAdapter(strSQL, frmMain.g_CompanyConnection)
            ' This query takes the vendor from txtVenNo, while the later queries take it from
            ' cboVendor.Value.
            objadInv.SelectCommand.Parameters.AddWithValue("@apdatven", txtVenNo.Value)
            objadInv.SelectCommand.Parameters.AddWithValue("@apdatinv", txtInvNo.Text)
            Dim dattblInv As DataTable = New DataTable

            objadInv.Fill(dattblInv)

            ' Example: invoice "A100" for vendor 12 found in APDATInv with unposted temp rows
            ' leads to edit mode. Found in APDATInv and in JCJTD leads to the duplicate branch.
            ' Found in neither leads to a new entry.
            If dattblInv.Rows.Count > 0 Then    'found a match, must be an edit 

                Dim dattblTemp As DataTable = New DataTable
                strSQL = "SELECT * FROM APDATTemp WHERE DatVnNo=?" & _
                    " AND DatInNo=? AND DatPost=False " & _
                    "ORDER BY DatIdNo ASC"
                Dim objadTemp As OleDbDataAdapter = New OleDbDataAdapter(strSQL, frmMain.g_CompanyConnection)
                objadTemp.SelectCommand.Parameters.AddWithValue("@DatVnNo", cboVendor.Value)
                objadTemp.SelectCommand.Parameters.AddWithValue("@DatInNo", txtInvNo.Text)
                objadTemp.Fill(dattblTemp)

                If dattblTemp.Rows.Count > 0 Then  ' found a match in the temp data table
                    EditMode = True
                    ErrorProvider1.Clear()

                    'Must change disabled to enabled
                    grdEX1.BoundMode = Janus.Windows.GridEX.BoundMode.Bound
                    grdEX1.Enabled = True

                    daAPDATTEMPAdapter.FillByVenInv(frmMain.CometDataSet.APDATTEMP, cboVendor.Value, txtInvNo.Text)
                    grdEX1.SetDataBinding(frmMain.CometDataSet, "APDATTEMP")

                    ' The amount box takes whatever gross total txtGross shows once the rows are
                    ' bound.
                    txtAmount.Text = txtGross.Text

                    ' Invoice date and term are taken from the grid's current row after binding
                    ' and kept in tmpDate and tmpTerm.
                    tmpDate = grdEX1.GetValue("DatIDat")
                    tmpTerm = grdEX1.GetValue("DatTerm")

                    ' Check fields are copied from the grid only for a Manual Check invoice, since
                    ' only that type shows them.
                    If cboInvType.Text = "Manual Check" Then
                        txtChkAcct.Text = grdEX1.CurrentRow.Cells("DatCAct").Text
                        txtChkNo.Text = grdEX1.CurrentRow.Cells("DatChNo").Text
                        txtChkDate.Text = grdEX1.CurrentRow.Cells("DatCDat").Text
                    End If
                Else
                    Dim dattblAPJTD As DataTable = New DataTable
                    strSQL = "SELECT * FROM JCJTD WHERE DatVnNo=?" & _
                    " AND DatInNo=?"
                    Dim obda As OleDbDataAdapter = New OleDbDataAdapter(strSQL, frmMain.g_CompanyConnection)
                    obda.SelectCommand.Parameters.AddWithValue("@DatVnNo", cboVendor.Value)
                    obda.SelectCommand.Parameters.AddWithValue("@DatInNo", txtInvNo.Text)
                    obda.Fill(dattblAPJTD)

                    If dattblAPJTD.Rows.Count > 0 Then
                        ' bDupInv marks the entry as a duplicate; it is cleared again on every
                        ' path that starts a new entry.
                        bDupInv = True
                        MsgBox("This invoice number has already been posted for this vendor." & vbCrLf & _
                            "Duplicates are not allowed.", MsgBoxStyle.Exclamation, "Invoice Number")
                        ErrorProvider1.SetError(txtInvNo, "Invoice No. already posted. Cannot create duplicate entry.")
                    Else
                        EditMode = False
                        bDupInv = False

                        ' ClearItems runs while the grid is unbound, then bound mode is restored
                        ' and the grid enabled for a fresh entry.
                        grdEX1.BoundMode = Janus.Windows.GridEX.BoundMode.Unbound
                        grdEX1.ClearItems()
                        grdEX1.BoundMode = Janus.Windows.GridEX.BoundMode.Bound
                        grdEX1.Enabled = True

                        ' A nonzero amount is cleared so a new invoice does not inherit the last
                        ' one's total.
                        If txtAmount.Value <> 0 Then
                            txtAmount.Text = ""
                            txtAmount.Value = 0
                        End If

                        ErrorProvider1.Clear()
                    End If
                End If
            Else    'No record found, set for new record...clear grid, show empty first row for entry

                ' Same reset as the branch above, for an invoice number that APDATInv does not
                ' know for this vendor.
                EditMode = False
                bDupInv = False

                grdEX1.BoundMode = Janus.Windows.GridEX.BoundMode.Unbound
                grdEX1.ClearItems()
                grdEX1.BoundMode = Janus.Windows.GridEX.BoundMode.Bound
                grdEX1.Enabled = True

                If txtAmount.Value <> 0 Then
                    txtAmount.Text = ""
                    txtAmount.Value = 0
                End If

                ErrorProvider1.Clear()
            End If
        End If
    End Sub

#End Region

End Class
