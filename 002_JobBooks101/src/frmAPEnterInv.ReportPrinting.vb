' Handles printing and posting of AP invoice entries on this form, plus checks on manual-check
' header data. Printing and posting first commit a pending first grid row through AcceptEntries.
' They then set the shared report globals on frmMain (selection formula, report name and path,
' viewer caption) and call ShowAPReport. Posting prints the AP and/or JC journal according to
' company flags, waits until the report viewer has closed, and then asks before calling
' APPostRoutine. ValidateCheckInfo and ValidateCheckNum check check fields against APCHKREG, while
' UpdateAPChkReg adds to or creates a register row from the LastRow* fields.
Option Strict Off
Option Explicit On

Partial Public Class frmAPEnterInv
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

#Region " Report Printing "

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' A pending entry is committed only when the grid has more than one row and its first row
        ' has a nonzero amount and a GL number. VB's And evaluates both conditions.
        If grdEX1.RowCount > 1 Then
            If grdEX1.GetRow(0).Cells("DatAmnt").Value <> 0 And grdEX1.GetRow(0).Cells("DatGlNo").Text <> String.Empty Then
                AcceptEntries()
            End If
        End If

        ' The wait cursor stays on while the report globals are set and the report is shown, and
        ' is restored after ShowAPReport returns.
        Me.Cursor = Cursors.WaitCursor
        SetupReportSQL()
        frmMain.g_ReportName = "APPurCompleteJnl.rpt"
        frmMain.g_ReportPath = Application.StartupPath & "\Reports\"
        frmGNReportView.Text = "Purchases Journal"
        ' SetDefaultOutputOption is called on this print path but not on the post path.
        SetDefaultOutputOption()
        ShowAPReport("frmAPEnterInv", False)
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Builds the record selection formula read by the report. ADMN3, compared case-insensitively,
    ''' gets an empty formula. Any other user, say AB1, gets {APDATTEMP.DatOptrID}='AB1', so only
    ''' that operator's rows appear.
    ''' </summary>
    Public Sub SetupReportSQL()
        frmMain.g_ReportSQL = String.Empty
        If frmMain.g_UserIDLoggedIn.Equals("ADMN3", StringComparison.CurrentCultureIgnoreCase) Then
            frmMain.g_ReportSQL = String.Empty
        Else
            frmMain.g_ReportSQL = "{APDATTEMP.DatOptrID}='" & frmMain.g_UserIDLoggedIn & "'"
        End If
    End Sub


    ''' <summary>
    ''' Returns True or False with no declared type. A zero account fails at once. An account and
    ''' number not yet in APCHKREG passes. A number already used passes only if exactly one row also
    ''' matches this vendor and the user answers Yes.
    ''' </summary>
    Public Function ValidateCheckNum(ChkAct As Integer, ChkNum As Integer)

        'Check for empty values not checked here so provider properly
        'picks up initial change event.

        ValidateCheckNum = False

        If ChkAct <> 0 Then


            Dim strSQL As String = ""
            ' The account and check number are integers concatenated into the SQL. The vendor
            ' below is bound to the single positional ? placeholder.
            strSQL = "SELECT * FROM APCHKREG WHERE regChkAccNo=" & ChkAct & " AND regCheckNo=" & ChkNum & ""
            Dim daChkInfo As New OleDb.OleDbDataAdapter(strSQL, frmMain.g_CompanyConnection)
            Dim dtChkInfo As New DataTable
            daChkInfo.Fill(dtChkInfo)

            If dtChkInfo.Rows.Count > 0 Then
                'found a matching check and account
                'warning message and test for based on vendor
                'name search against other checks in register
                Dim strSQL2 As String = ""
                strSQL2 = "SELECT * FROM APCHKREG WHERE regChkAccNo=" & ChkAct & " AND " & "regCheckNo=" & ChkNum & " AND regVenNo=?"
                Dim daChkInfo2 As New OleDb.OleDbDataAdapter(strSQL2, frmMain.g_CompanyConnection)
                ' OleDb binds parameters by position, so the name given here is not matched
                ' against the query.
                daChkInfo2.SelectCommand.Parameters.AddWithValue("@regVenNo", cboVendor.Value)
                Dim dtChkInfo2 As New DataTable
                daChkInfo2.Fill(dtChkInfo2)

                ' Zero rows for this vendor, or two or more, fall to the duplicate message and
                ' fail.
                If dtChkInfo2.Rows.Count = 1 Then
                    'This is a match to this vendor.
                    'The previously entered check was on the correct 
                    'account and had the correct vendor so just
                    'warning message.
                    If MsgBox("Check number " & ChkNum & " has already been used in this Bank Account (" & ChkAct & ") for this vendor (" & cboVendor.Text & "). This will change current check amount." & vbCrLf & "Yes to continue or No to cancel.", MsgBoxStyle.YesNo, "Validate Check Number") = MsgBoxResult.Yes Then
                        ErrorProvider1.Clear()
                        ValidateCheckNum = True
                    Else
                        ' Both Text and Value are cleared, so the control shows empty and holds
                        ' DBNull.
                        txtChkNo.Text = ""
                        txtChkNo.Value = DBNull.Value
                        ErrorProvider1.SetError(txtChkNo, "Enter a valid check number.")
                        ValidateCheckNum = False
                    End If
                Else

                    MsgBox("Check number " & ChkNum & " has already been used in this Bank Account (" & ChkAct & "). Can not create duplicate check numbers.", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "Validate Check Number")
                    ValidateCheckNum = False
                End If

            Else
                ValidateCheckNum = True
            End If

        Else
            MsgBox("You must enter a checking account.", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "Validate Check Number")
            ValidateCheckNum = False
        End If

    End Function

    ''' <summary>
    ''' Runs only for the "Manual Check" type; other types return True. The checks run in order:
    ''' account, check number, date, then duplicate number. The first failure sets its error,
    ''' focuses a field and returns False.
    ''' </summary>
    Private Function ValidateCheckInfo()
        'this function validates the invoice header on account, check, vendor and date
        'before expense detail is entered or posting done

        ValidateCheckInfo = False

        If cboInvType.Text = "Manual Check" Then

            'Check the account number
            If txtChkAcctNo.Text = "" Or (txtChkAcctNo.Text = "0" And cboInvType.SelectedValue = 1) Then
                ErrorProvider1.SetError(txtChkAcct, "A valid checking account is required.")
                txtChkAcctNo.Focus()
                Exit Function
            End If

            'Check the check number
            If txtChkNo.Text = "" And cboInvType.SelectedValue = 1 Then
                ErrorProvider1.SetError(txtChkNo, "A valid check number is required.")
                txtChkNo.Focus()
                Exit Function
            End If

            'Check the check date.
            If txtChkDate.Text = "" And cboInvType.SelectedValue = 1 Then
                ErrorProvider1.SetError(txtChkDate, "A valid check date is required.")
                txtChkDate.Focus()
                Exit Function
            ElseIf IsDate(txtChkDate.Text) = False Then
                ErrorProvider1.SetError(txtChkDate, "A valid check date is required.")
                txtChkDate.Focus()
                Exit Function
            End If

            'Check for duplicate check number
            If ValidateCheckNum(txtChkAcctNo.Value, txtChkNo.Value) = False Then
                ErrorProvider1.SetError(txtChkNo, "A valid check number is required.")
                txtChkNo.Focus()
                Exit Function
            Else
                ErrorProvider1.Clear()
            End If
        End If

        ValidateCheckInfo = True

    End Function
    ''' <summary>
    ''' Stops early, restoring the cursor, when there is nothing to post or the totals do not
    ''' balance. Otherwise it commits any pending row, prints the configured journals and waits for
    ''' the viewer to close. Posting happens only after a Yes.
    ''' </summary>
    Private Sub btnPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPost.Click

        Dim frmPosting As Form
        Dim intReponse As Integer
        Dim RptOpen As Boolean

        Me.Cursor = Cursors.WaitCursor

        'check that there are some unposted details
        If frmMain.CometDataSet.APDATTEMP.Rows.Count = 0 Then
            MsgBox("There are no records to post.", MsgBoxStyle.OkOnly, "Post")
            txtVenNo.Select()
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        UpdateTotals()

        'check that entries balance before posting
        If InBalance = False Then

            ' The imbalance message wording depends on whether the entry is a manual check or an
            ' invoice.
            If cboInvType.Text = "Manual Check" Then
                MsgBox("Check Amount must equal Net Amount to Accept.", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "Validation")
            Else
                MsgBox("Invoice Amount must equal Gross Amount to Accept.", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "Validation")
            End If

            txtAmount.Focus()
            txtAmount.SelectAll()
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        If grdEX1.RowCount > 1 Then
            If grdEX1.GetRow(0).Cells("DatAmnt").Value <> 0 And grdEX1.GetRow(0).Cells("DatGlNo").Text <> String.Empty Then
                AcceptEntries()
            End If
        End If

        ' Company flags choose the journals: both, one, or none. When none print, the wait loop
        ' below ends on its first pass unless a viewer is already open.
        If frmMain.g_CmpAPJnl = True Then

            'print the journal for AP
            SetupReportSQL()
            frmMain.g_ReportName = "APPurCompleteJnl.rpt"
            frmMain.g_ReportPath = Application.StartupPath & "\Reports\"
            frmGNReportView.Text = "Purchases Journal"
            ShowAPReport("frmAPEnterInv", False)
        End If

        If frmMain.g_CmpJCJnl = True Then

            ' When both journals print, messages are pumped around a one-second pause before the
            ' second report starts.
            If frmMain.g_CmpAPJnl = True Then
                Application.DoEvents()
                System.Threading.Thread.Sleep(1000)
                Application.DoEvents()
            End If

            'print the journal for JC
            SetupReportSQL()
            frmMain.g_ReportName = "APPurJnljob.rpt"
            frmMain.g_ReportPath = Application.StartupPath & "\Reports\"
            frmGNReportView.Text = "Job Cost Over Estimate"
            ShowAPReport("frmAPEnterInv", True)
            ' After the JC report, the caption is set back to the AP title when the AP journal was
            ' also printed.
            If frmMain.g_CmpAPJnl = True Then
                frmGNReportView.Text = "Purchases Journal"
            End If
        End If

        'wait for report to close before attempting to post
        RptOpen = True
        Do While RptOpen = True
            RptOpen = False
            For Each frmPosting In Application.OpenForms
                If frmPosting.Name Is frmGNReportView.Name Then
                    RptOpen = True
                End If
            Next
            Application.DoEvents()
        Loop

        intReponse = MsgBox("Do you want to post unposted entries?", MsgBoxStyle.YesNo, "Post Entries Confirmation")
        If intReponse = MsgBoxResult.Yes Then
            Me.Cursor = Cursors.WaitCursor
            APPostRoutine()
        End If

        txtVenNo.Select()

        Me.Cursor = Cursors.Default
    End Sub
#End Region

#Region " Helper Functions "

    ''' <summary>
    ''' Maps a posting date to a balance column name, and both ranges include their bounds. A March
    ''' date inside the fiscal year gives ActBaln3, because the calendar month number is used. A
    ''' date after the fiscal year end, up to the period 13 cutoff, gives ActBaln13. Any other date
    ''' gives "NoMatch".
    ''' </summary>
    Public Function GetActBalnNo(ByVal DatDate As Date) As String
        'IF the APJournal date is between the start and end of current fiscal date THEN return current month ELSE return 13th month
        GetActBalnNo = String.Empty

        'Test for date in current fiscal year.
        If DatDate >= frmMain.g_CmpFYStart And DatDate <= frmMain.g_CmpFYEnd Then
            'return the month number of the current fiscal year
            GetActBalnNo = "ActBaln" & Month(DatDate).ToString
            Exit Function
        End If

        'Test for balance forward in 13th period
        If DatDate > frmMain.g_CmpFYEnd And DatDate <= frmMain.g_CmpPeriod13Cutoff Then
            GetActBalnNo = "ActBaln13"
            Exit Function
        End If

        GetActBalnNo = "NoMatch"
    End Function


    ''' <summary>
    ''' Looks for a register row matching the last row's account, check number and vendor. Exactly
    ''' one match has the last row's gross, discount and general liability added to its totals, and
    ''' its date replaced. No match, or several, inserts a new row instead.
    ''' </summary>
    Private Sub UpdateAPChkReg()
        'Purpose:   Adds a new row or updates an existing row in the APChkReg table

        Dim strSQL As String = ""
        Dim dGross As Double
        strSQL = "SELECT * FROM APCHKREG WHERE regChkAccNo=" & LastRowChkAct & " AND regCheckNo=" & LastRowChkNo & " AND regVenNo=" & LastRowVenNo & ""
        Dim daChkInfo As New OleDb.OleDbDataAdapter(strSQL, frmMain.g_CompanyConnection)
        Dim dtChkInfo As New DataTable
        daChkInfo.Fill(dtChkInfo)
        If dtChkInfo.Rows.Count = 1 Then
            dGross = 0.0

            Dim CmpyChk As CometDatabaseDataSet.APCHKREGRow
            Dim dtAPCHKDate As Date
            ' The date is read from the stored row because regDate is part of the four-part key
            ' used by FindBy. It converts through a string back to Date.
            dtAPCHKDate = dtChkInfo.Rows(0).Item("regDate").ToString
            CmpyChk = frmMain.CometDataSet.APCHKREG.FindByregChkAccNoregCheckNoregDateregVenNo(LastRowChkAct, LastRowChkNo, dtAPCHKDate, LastRowVenNo)
            With CmpyChk
                ' Replacing regDate changes a key column of the cached row before it is written
                ' back.
                .regDate = LastRowDate
                .regGross = .regGross + LastRowGross
                .regDiscount = .regDiscount + LastRowDiscount
                .regGenLiability = .regGenLiability + LastRowGenLiabil
            End With

            ' The adapter writes the change first. AcceptChanges then marks the cached rows
            ' unchanged.
            modGNTableAdapters.daAPCHKREGAdapter.Update(frmMain.CometDataSet.APCHKREG)
            frmMain.CometDataSet.APCHKREG.AcceptChanges()
            bLastRowManChk = False
        Else
            Dim dtConvToBooksChkRow As CometDatabaseDataSet.APCHKREGRow = frmMain.CometDataSet.APCHKREG.NewAPCHKREGRow()


            ' A new register row takes the last row's key and amounts. Void, clear and the
            ' retainage fields start at 0, and RegType is set to 1.
            dtConvToBooksChkRow.regChkAccNo = LastRowChkAct
            dtConvToBooksChkRow.regCheckNo = LastRowChkNo
            dtConvToBooksChkRow.regDate = LastRowDate
            dtConvToBooksChkRow.regVenNo = LastRowVenNo
            dtConvToBooksChkRow.regGross = LastRowGross
            dtConvToBooksChkRow.regDiscount = LastRowDiscount
            dtConvToBooksChkRow.regVoid = 0
            dtConvToBooksChkRow.RegType = 1
            dtConvToBooksChkRow.clr = 0
            dtConvToBooksChkRow.regGenLiability = LastRowGenLiabil
            dtConvToBooksChkRow.regAPRetainage = 0
            dtConvToBooksChkRow.regAPRetn = 0
            Try
                frmMain.CometDataSet.APCHKREG.AddAPCHKREGRow(dtConvToBooksChkRow)
                modGNTableAdapters.daAPCHKREGAdapter.Update(frmMain.CometDataSet.APCHKREG)
                frmMain.CometDataSet.APCHKREG.AcceptChanges()
            Catch ex As Exception
                MsgBox("Error adding new row to APChkReg: " & ex.Message, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "APChkReg")
                ' The unsaved row is dropped and ManChkFailed stops the posting run.
                frmMain.CometDataSet.APCHKREG.RejectChanges()
                ManChkFailed = True
            End Try

            ' The flag is reset even when the insert fails, since the stopped run is posted again.
            bLastRowManChk = False
        End If

    End Sub

#End Region

End Class
