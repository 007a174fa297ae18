Imports System.Data.OleDb

''' <summary>
''' Print/Post Invoices (opened from the A/R invoice entry warning): lists the unposted or posted
''' A/R invoices, narrowed to an invoice number or date when given, and prints the ticked ones to
''' the chosen destination, marking them printed; Post posts the ticked unposted ones.
''' </summary>
Partial Public Class frmARInvPrintPost

    ''' <summary>
    ''' Error flag shared by btnPost_Click, PostInvoice and PostToAccount. Once it is set, later
    ''' lines, accounts and invoices are skipped and no table is saved.
    ''' </summary>
    Dim bPostError As Boolean = False
    ''' <summary>
    ''' Last number given to a SHDAT/BRDeposits row. btnPost_Click seeds it, and each PostToAccount
    ''' call raises it by one.
    ''' </summary>
    Dim RecCounter As Integer = 0
    Dim strSalesTaxAcct As String = String.Empty

    Private Sub frmARInvPrintPost_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetDefaultOutputOption()
        cboReportsDest.SelectedIndex = frmMain.g_SelectedOutputOption
        UiComboBox1.SelectedIndex = 0
        CalendarCombo1.Text = String.Empty
        LoadInvoices()
    End Sub

    ''' <summary>
    ''' The invoice number box reloads the grid when it loses focus, not on each keystroke.
    ''' </summary>
    Private Sub Filter_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles UiComboBox1.SelectedIndexChanged, txtInvNo.LostFocus, CalendarCombo1.ValueChanged
        LoadInvoices()
    End Sub

    Private Sub LoadInvoices()
        ' Posted status comes from the combo text. Any text other than "Posted" lists the unposted
        ' invoices.
        Dim sSQL As String = "SELECT InvNo, InvCusNo, InvDate, DatInvTotal, DatPrinted FROM ArInvMaster WHERE DatPost=" & IIf(UiComboBox1.Text = "Posted", "True", "False")
        Dim da As New OleDbDataAdapter(sSQL, frmMain.g_CompanyConnection)
        ' An invoice number of 0 means no number filter. OleDb parameters are positional, so each
        ' "?" is appended in the same order its parameter is added.
        If txtInvNo.Value <> 0 Then
            da.SelectCommand.CommandText &= " AND InvNo=?"
            da.SelectCommand.Parameters.AddWithValue("?", CStr(txtInvNo.Value))
        End If
        If CalendarCombo1.Text <> String.Empty Then
            da.SelectCommand.CommandText &= " AND InvDate=?"
            ' Only the date part is compared. Clearing the calendar text removes the date filter.
            da.SelectCommand.Parameters.Add("?", OleDbType.Date).Value = CalendarCombo1.Value.Date
        End If
        da.SelectCommand.CommandText &= " ORDER BY InvNo"
        Dim dt As New DataTable
        da.Fill(dt)
        grdEX1.SetDataBinding(dt, "")
        ' Posting is offered only while unposted invoices are listed.
        btnPost.Enabled = (UiComboBox1.Text <> "Posted")
    End Sub

    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click, btnUnselectAll.Click
        ' One handler serves both buttons; the sender decides whether the rows are checked or
        ' unchecked.
        SetGridExChecks(grdEX1, sender Is btnSelectAll)
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim grdRows() As Janus.Windows.GridEX.GridEXRow = grdEX1.GetCheckedRows()
        If grdRows.Length = 0 Then
            MsgBox("You need to select an invoice.", MsgBoxStyle.OkOnly, Me.Text)
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Dim sInvoices As String = String.Empty
        Using cn As New OleDbConnection(frmMain.g_CompanyConnection)
            cn.Open()
            For Each grdRow As Janus.Windows.GridEX.GridEXRow In grdRows
                sInvoices &= IIf(sInvoices = String.Empty, "", ",") & "'" & grdRow.Cells("InvNo").Value & "'"
                ' Each invoice is marked printed in the database before the report is shown, on
                ' its own connection and not through the data set.
                Dim cmd As New OleDbCommand("UPDATE ArInvMaster SET DatPrinted=? WHERE InvNo=?", cn)
                cmd.Parameters.AddWithValue("?", True)
                cmd.Parameters.AddWithValue("?", grdRow.Cells("InvNo").Value)
                cmd.ExecuteNonQuery()
            Next
        End Using
        frmMain.g_ReportSQL = "{ArInvMaster.InvNo} in [" & sInvoices & "]"
        frmMain.g_ReportName = "ARInvoice.rpt"
        frmMain.g_ReportPath = Application.StartupPath & "\Reports\"
        frmGNReportView.Text = "Print Invoice"
        ' Stores the chosen destination in frmMain, where the form load reads it back as the
        ' default next time.
        frmMain.g_SelectedOutputOption = cboReportsDest.SelectedIndex
        ShowARReport("frmARInvPrintPost", False)
        ' Reload so the grid shows the new printed flags.
        LoadInvoices()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Posts the ticked invoices as ARVoidPostedInvoice (frmARVoidInv) reverses them: each line to the ledger and the
    ''' job history (ARJCJTD), each invoice's total to the customer's charges and, for a job, to the job's billing.
    ''' </summary>
    Private Sub btnPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPost.Click
        Dim grdRows() As Janus.Windows.GridEX.GridEXRow = grdEX1.GetCheckedRows()
        If grdRows.Length = 0 Then
            MsgBox("You need to select an invoice.", MsgBoxStyle.OkOnly, Me.Text)
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor

        'Load the tables from the main dataset (the invoices and their lines as they are now)
        daARInvMasterAdapter.Fill(frmMain.CometDataSet.ArInvMaster)
        ' The invoices and their lines are always refilled so posting works on their current
        ' state; the other tables are filled only when empty.
        daARDatAdapter.Fill(frmMain.CometDataSet.ARDAT)
        If frmMain.CometDataSet.ArCus.Rows.Count = 0 Then daARCusAdapter.Fill(frmMain.CometDataSet.ArCus)
        If frmMain.CometDataSet.ARJCJTD.Rows.Count = 0 Then daARJCJTDAdapter.Fill(frmMain.CometDataSet.ARJCJTD)
        If frmMain.CometDataSet.JCDES.Rows.Count = 0 Then daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
        If frmMain.CometDataSet.JCJTD.Rows.Count = 0 Then daJCJTDAdapter.Fill(frmMain.CometDataSet.JCJTD)
        If frmMain.CometDataSet.SHDAT.Rows.Count = 0 Then daSHDATAdapter.Fill(frmMain.CometDataSet.SHDAT)
        If frmMain.CometDataSet.BRDeposits.Rows.Count = 0 Then daBRDepositsAdapter.Fill(frmMain.CometDataSet.BRDeposits)
        If frmMain.CometDataSet.ArBillCod.Rows.Count = 0 Then daARBILLCODEAdapter.Fill(frmMain.CometDataSet.ArBillCod)
        If frmMain.CometDataSet.SHACT.Rows.Count = 0 Then daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
        strSalesTaxAcct = GetDBValue(frmMain.MainDataSet.SHCMP.FindByCmpNo(CInt(frmMain.g_CurrentCompanyNumber)), "cmpSalTaxGlAcct")

        'The SHDAT and BRDEPOSITS counters go on from the highest in BRDEPOSITS
        Dim BRMaxRecCounter As Integer? = daBRDepositsAdapter.GetMaxRecCounter
        ' A nullable Integer with no value gives an empty string, which means there are no
        ' BRDeposits rows; the count then starts at 0, so the first new row gets 1.
        If BRMaxRecCounter.ToString <> String.Empty Then
            RecCounter = CInt(BRMaxRecCounter)
        Else
            RecCounter = 0
        End If

        bPostError = False
        ' Each checked invoice is found by number in the freshly filled table. After the first
        ' error, the rest are not posted.
        For Each grdRow As Janus.Windows.GridEX.GridEXRow In grdRows
            If bPostError = False Then
                Call PostInvoice(frmMain.CometDataSet.ArInvMaster.FindByInvNo(grdRow.Cells("InvNo").Value))
            End If
        Next

        ' Saving happens only when every checked invoice posted without an error.
        If bPostError = False Then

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

                MsgBox("Invoices posted successfully.", MsgBoxStyle.Information, "Post Invoices")

            Catch ex As Exception

                bPostError = True
                MsgBox("Error updating files: " & ex.Message, MsgBoxStyle.Critical, "Post Error")

            End Try

        Else

            MsgBox("Error posting invoices.", MsgBoxStyle.Information, "Post Invoices")

        End If

        LoadInvoices()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub PostInvoice(ByVal tmpInvRow As CometDatabaseDataSet.ArInvMasterRow)

        ' Line number used as the first key part of ARDAT. Lines are read from 0 upward and
        ' reading stops at the first missing number; CByte limits the count to 255.
        Dim J As Integer = 0
        Dim strAccountNo As String 'Offset account number
        Dim tmpDatRow As CometDatabaseDataSet.ARDATRow
        Dim tmpBillCodeRow As CometDatabaseDataSet.ArBillCodRow
        Dim tmpARJCJTDRow As CometDatabaseDataSet.ARJCJTDRow
        Dim tmpCusRow As CometDatabaseDataSet.ArCusRow = frmMain.CometDataSet.ArCus.FindByCusNo(tmpInvRow.InvCusNo)
        Dim CustName As String = GetDBValue(tmpCusRow, "CusName")
        'Only a job that exists takes the invoice (as GetNeededDetails finds it)
        Dim tmpJCDESRow As CometDatabaseDataSet.JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(tmpInvRow.PrjNo, tmpInvRow.JobNo)

        'The detail lines (ARDAT), from line 0 up to the first missing number
        tmpDatRow = frmMain.CometDataSet.ARDAT.FindByDatIdNoDatInNo(CByte(J), tmpInvRow.InvNo)
        Do While tmpDatRow IsNot Nothing And bPostError = False

            tmpBillCodeRow = frmMain.CometDataSet.ArBillCod.FindByBillCodNo(tmpDatRow.DatBillCod)
            If tmpBillCodeRow Is Nothing Then
                bPostError = True
                MsgBox("Billing Category " & tmpDatRow.DatBillCod & " does not exist.", MsgBoxStyle.Critical, "Post Error")
                Exit Sub
            End If

            'Revenue by job goes to the job's account in its department
            If tmpJCDESRow IsNot Nothing AndAlso GetDBValue(tmpBillCodeRow, "BillCodRevByJob") = True Then
                ' The account is built from the 3-digit department, the 3 characters at index 4 of
                ' the offset account, and the 5-digit job. For example, department 2, offset
                ' "100-410-00000" and job 37 give "002-410-00037".
                strAccountNo = Format(tmpJCDESRow.DesDeptNo, "000") & "-" & tmpBillCodeRow.BillCodOffsetAct.Substring(4, 3) & "-" & Format(tmpInvRow.JobNo, "00000")
            Else
                strAccountNo = tmpBillCodeRow.BillCodOffsetAct
            End If

            'Debit the posting account the line amount, credit the offset account the amount net of tax and the
            'Sales Tax Payable account the tax
            Call PostToAccount(tmpBillCodeRow.BillCodPostAcc, tmpDatRow.DatAmt, 0, tmpInvRow, CustName)
            Call PostToAccount(strAccountNo, 0, tmpDatRow.DatAmt - tmpDatRow.DatSalesTax, tmpInvRow, CustName)
            If tmpDatRow.DatSalesTax <> 0 Then
                Call PostToAccount(strSalesTaxAcct, 0, tmpDatRow.DatSalesTax, tmpInvRow, CustName)
            End If

            'The line in the job history
            tmpARJCJTDRow = frmMain.CometDataSet.ARJCJTD.NewARJCJTDRow
            tmpARJCJTDRow("DatIdNo") = tmpDatRow("DatIdNo")
            tmpARJCJTDRow("CusNo") = tmpInvRow("InvCusNo")
            tmpARJCJTDRow("InvNo") = tmpInvRow("InvNo")
            tmpARJCJTDRow("DatSource") = "AR"
            tmpARJCJTDRow("ARSource") = "I"
            tmpARJCJTDRow("InvDate") = tmpInvRow("InvDate")
            tmpARJCJTDRow("PrjNo") = tmpInvRow("PrjNo")
            tmpARJCJTDRow("JobNo") = tmpInvRow("JobNo")
            tmpARJCJTDRow("StateNo") = tmpInvRow("Statetax")
            tmpARJCJTDRow("CntyNo") = tmpInvRow("CntyTax")
            tmpARJCJTDRow("WrkDate") = tmpInvRow("WrkDate")
            tmpARJCJTDRow("WrkBy") = tmpInvRow("WrkBy")
            tmpARJCJTDRow("PoOrder") = tmpInvRow("PoOrder")
            tmpARJCJTDRow("DatBillCod") = tmpDatRow("DatBillCod")
            tmpARJCJTDRow("DatDesc") = tmpDatRow("DatDesc")
            tmpARJCJTDRow("DatPrice") = tmpDatRow("DatPrice")
            tmpARJCJTDRow("DatQty") = tmpDatRow("DatQty")
            tmpARJCJTDRow("DatTaxble") = tmpDatRow("DatTaxble")
            tmpARJCJTDRow("DatAmt") = tmpDatRow("DatAmt")
            tmpARJCJTDRow("DatSalesTax") = tmpDatRow("DatSalesTax")
            tmpARJCJTDRow("DatPaid") = False
            frmMain.CometDataSet.ARJCJTD.AddARJCJTDRow(tmpARJCJTDRow)

            tmpDatRow.DatPost = True

            J = J + 1
            tmpDatRow = frmMain.CometDataSet.ARDAT.FindByDatIdNoDatInNo(CByte(J), tmpInvRow.InvNo)
        Loop

        If bPostError = False Then

            ' The invoice is marked posted only if every line posted without an error.
            tmpInvRow.DatPost = True

            'Increase Customer Charges by the invoice total (UpdateARCUS undoes it)
            If tmpCusRow IsNot Nothing Then
                tmpCusRow.CusChrges = tmpCusRow.CusChrges + tmpInvRow.DatInvTotal
            End If

            'The job's billing (UpdateJCDES undoes it), and its costs chosen for billing are billed on this invoice
            '(UpdateJCJTD releases them)
            If tmpJCDESRow IsNot Nothing Then
                tmpJCDESRow.DesBill = tmpJCDESRow.DesBill + tmpInvRow.DatInvTotal
                ' Picks this job's costs that are chosen for billing and have no invoice number
                ' yet (ISNULL treats null as empty). Stamping them with this invoice keeps a later
                ' post from picking them again.
                For Each tmpJCJTDRow As CometDatabaseDataSet.JCJTDRow In frmMain.CometDataSet.JCJTD.Select("DatPrNo=" & tmpInvRow.PrjNo & " AND DatJbNo=" & tmpInvRow.JobNo & " AND DatARBillSelect=True AND ISNULL(DatARBillInvNo, '')=''")
                    tmpJCJTDRow.DatARBillInvNo = tmpInvRow.InvNo
                    tmpJCJTDRow.DatARCustNo = tmpInvRow.InvCusNo
                    tmpJCJTDRow.DatARBilledDate = tmpInvRow.InvDate
                Next
            End If

        End If

    End Sub

    ''' <summary>
    ''' One side of an invoice line's entry, on the invoice date: the account's balance and the year's profit, and
    ''' matching SHDAT and BRDEPOSITS rows. A missing or unpostable account sets bPostError.
    ''' </summary>
    Private Sub PostToAccount(ByVal strAccountNo As String, ByVal Debit As Decimal, ByVal Credit As Decimal, ByVal tmpInvRow As CometDatabaseDataSet.ArInvMasterRow, ByVal CustName As String)

        Dim tmpSHACTRow As CometDatabaseDataSet.SHACTRow = frmMain.CometDataSet.SHACT.FindByActAcct(strAccountNo)
        Dim tmpActBalnNo As String = GetActBalnNo(tmpInvRow.InvDate)
        Dim tmpSHDATRow As CometDatabaseDataSet.SHDATRow
        Dim tmpBRDepositsRow As CometDatabaseDataSet.BRDepositsRow

        ' Once an error is set, later calls post nothing.
        If bPostError = True Then
            Exit Sub
        ElseIf tmpSHACTRow Is Nothing Then
            bPostError = True
            MsgBox("Invoice " & tmpInvRow.InvNo & vbCrLf & _
                   "Account '" & strAccountNo & "' Not Found.", MsgBoxStyle.Critical, "Validation Error")
            Exit Sub
        ElseIf tmpSHACTRow.ActType <> "0" Then
            bPostError = True
            MsgBox("Invoice " & tmpInvRow.InvNo & vbCrLf & _
                   "Account '" & strAccountNo & "' is not a postable account.", MsgBoxStyle.Critical, "Validation Error")
            Exit Sub
        End If

        ' For "NoMatch" dates, the balance and year profit are left alone, but the SHDAT and
        ' BRDeposits rows below are still added.
        If tmpActBalnNo <> "NoMatch" Then
            ' Groups 0 and 4 rise with a debit and groups 1 to 3 rise with a credit: a debit of
            ' 107 adds 107 to a group 0 account, and a credit of 100 adds 100 to a group 3
            ' account. Other groups leave the balance unchanged.
            Select Case tmpSHACTRow.ActGroup
                Case 0, 4
                    tmpSHACTRow.Item(tmpActBalnNo) = tmpSHACTRow.Item(tmpActBalnNo) + Debit - Credit
                Case 1, 2, 3
                    tmpSHACTRow.Item(tmpActBalnNo) = tmpSHACTRow.Item(tmpActBalnNo) - Debit + Credit
            End Select
            ' PostInvoice always passes one side as 0, so Debit + Credit is the amount posted and
            ' Debit <> 0 tells which side it was.
            Call modGLUtil.UpdateYTDProfit(strAccountNo, Debit + Credit, Debit <> 0, tmpInvRow.InvDate)
        End If

        ' The counter is raised before use, and the same value goes on both the SHDAT and
        ' BRDeposits rows, so the two rows pair up.
        RecCounter = RecCounter + 1

        tmpSHDATRow = frmMain.CometDataSet.SHDAT.NewSHDATRow
        With tmpSHDATRow
            .DatSor = "AR"
            .DatDate = tmpInvRow.InvDate
            .DatRefr = tmpInvRow.InvNo
            .DatAcct = strAccountNo
            .DatDbit = Debit
            .DatCrdt = Credit
            .DatComnt = CustName
            .RecCounter = RecCounter
            .PostedFrom = "ARInvPrintPost"
        End With
        frmMain.CometDataSet.SHDAT.AddSHDATRow(tmpSHDATRow)

        tmpBRDepositsRow = frmMain.CometDataSet.BRDeposits.NewBRDepositsRow
        With tmpBRDepositsRow
            .BRSor = "AR"
            .BRDate = tmpInvRow.InvDate
            .BRRefr = tmpInvRow.InvNo
            .BRAcct = strAccountNo
            .BRDbit = Debit
            .BRCrdt = Credit
            .BRComnt = CustName
            .BRRecCounter = RecCounter
            .PostedFrom = "ARInvPrintPost"
        End With
        frmMain.CometDataSet.BRDeposits.AddBRDepositsRow(tmpBRDepositsRow)

    End Sub

    Private Function GetActBalnNo(ByVal DatDate As Date) As String

        ' A date inside the fiscal year maps to its calendar month column, so a March date gives
        ' "ActBaln3" wherever the year starts. A date after year end, up to the period 13 cutoff,
        ' gives "ActBaln13"; anything else gives "NoMatch".
        If DatDate >= frmMain.g_CmpFYStart And DatDate <= frmMain.g_CmpFYEnd Then
            Return "ActBaln" & Month(DatDate).ToString
        ElseIf DatDate > frmMain.g_CmpFYEnd And DatDate <= frmMain.g_CmpPeriod13Cutoff Then
            Return "ActBaln13"
        End If

        Return "NoMatch"

    End Function

End Class
