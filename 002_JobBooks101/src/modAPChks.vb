Imports System.Drawing.Printing
Imports System.Globalization

''' <summary>
''' Check writing for frmAPChks: discounts, due recurring charges, the check pages (a Letter page in
''' three sections, each an invoice summary or the check itself) and the posting of printed checks.
''' </summary>
Module modAPChks

    Public Enum InvoiceSection
        Summary
        Check
    End Enum

    ''' <summary>Top, middle and bottom third of a check page.</summary>
    Public APChksSection1, APChksSection2, APChksSection3 As InvoiceSection
    ''' <summary>Number the next printed page (check or overflow stub) gets.</summary>
    Public CurrentCheckNumber As Long
    ''' <summary>Invoice lines that fit on one summary section.</summary>
    Public maxSummaryLines As Integer = 10
    ''' <summary>First invoice line of the current vendor still to print.</summary>
    Private LineIndex As Integer

    ''' <summary>
    ''' Discount taken on an unpaid invoice line. A term of 50 or more withholds workers' comp,
    ''' always taken; a lower term gives its discount when it is always taken or when the check date
    ''' is within the term's discount days of the invoice date. Retainage lines get none.
    ''' </summary>
    Public Function CalculateDiscount(ByVal row As CometDatabaseDataSet.JCJTDRow) As Double
        If row.DatAPRetn Or row.IsDatDiscNull Or row.IsDatTermNull Or row.IsDatIDatNull Then Return 0
        If row.DatTerm >= 50 Then Return row.DatDisc
        If frmMain.CometDataSet.APTRM.Rows.Count = 0 Then daAPTRMAdapter.Fill(frmMain.CometDataSet.APTRM)
        Dim trmRow As CometDatabaseDataSet.APTRMRow = frmMain.CometDataSet.APTRM.FindByTrmNo(row.DatTerm)
        If trmRow Is Nothing Then Return 0
        If Val(GetDBValue(trmRow, "Trmdisc")) <> 0 Or frmAPChks.datpkrChkDate.Value <= row.DatIDat.AddDays(Val(GetDBValue(trmRow, "TrmDays"))) Then
            Return row.DatDisc
        End If
        Return 0
    End Function

    ''' <summary>
    ''' For each recurring charge with payments left whose next due date (first due date plus the
    ''' payments made times the frequency) is on or before the check date, adds its unpaid JCJTD lines
    ''' "RecChg-charge-payment", one per account amount, unless they are already there.
    ''' </summary>
    Public Sub CheckRecurringCharges()
        daAPRECAdapter.Fill(frmMain.CometDataSet.APREC)
        Using cn As New OleDb.OleDbConnection(frmMain.g_CompanyConnection)
            cn.Open()
            For Each rec As CometDatabaseDataSet.APRECRow In frmMain.CometDataSet.APREC.Rows
                If rec.IsRecDateNull OrElse rec.RecNum <= rec.RecPmnt Then Continue For
                ' Frequency codes: 0 annually, 1 semi-annually, 2 quarterly, 3 monthly, 4 weekly.
                Dim dueDate As Date
                Select Case rec.RecFreq
                    Case 0
                        dueDate = rec.RecDate.AddMonths(12 * rec.RecPmnt)
                    Case 1
                        dueDate = rec.RecDate.AddMonths(6 * rec.RecPmnt)
                    Case 2
                        dueDate = rec.RecDate.AddMonths(3 * rec.RecPmnt)
                    Case 4
                        dueDate = rec.RecDate.AddDays(7 * rec.RecPmnt)
                    Case Else
                        dueDate = rec.RecDate.AddMonths(rec.RecPmnt)
                End Select
                If dueDate > frmAPChks.datpkrChkDate.Value Then Continue For
                Dim sInvNo As String = "RecChg-" & rec.RecNo & "-" & (rec.RecPmnt + 1)
                Dim cmd As New OleDb.OleDbCommand("SELECT Count(*) FROM JCJTD WHERE DatVnNo=? AND DatInNo=?", cn)
                cmd.Parameters.AddWithValue("?", rec.RecVend)
                cmd.Parameters.AddWithValue("?", sInvNo)
                If CInt(cmd.ExecuteScalar()) > 0 Then Continue For
                For i As Integer = 1 To 3
                    If IsDBNull(rec("RecAmt" & i)) OrElse rec("RecAmt" & i) = 0 Then Continue For
                    Dim jtdRow As CometDatabaseDataSet.JCJTDRow = frmMain.CometDataSet.JCJTD.NewJCJTDRow
                    ' Every amount, code and flag starts at 0 (False); the line is unpaid and unselected.
                    For Each col As DataColumn In jtdRow.Table.Columns
                        If Not col.AutoIncrement AndAlso col.DataType IsNot GetType(String) AndAlso col.DataType IsNot GetType(Date) Then jtdRow(col) = 0
                    Next
                    With jtdRow
                        .DatSource = "AP"
                        .DatIdNo = i - 1
                        .DatVnNo = rec.RecVend
                        .DatInNo = sInvNo
                        .DatIDat = dueDate
                        .DatdDat = dueDate
                        .DatMnth = dueDate.Month
                        .DatIAmt = rec("RecAmt" & i)
                        .DatAmnt = rec("RecAmt" & i)
                        .DatGros = .DatAmnt
                        .DatNet = .DatAmnt
                        .DatGlNo = GetDBValue(rec, "RecAct" & i)
                        .DatDesc = LimitStr(GetDBValue(rec, "RecDesc"), 30)
                    End With
                    frmMain.CometDataSet.JCJTD.AddJCJTDRow(jtdRow)
                Next
            Next
        End Using
        Try
            daJCJTDAdapter.Update(frmMain.CometDataSet.JCJTD)
            frmMain.CometDataSet.JCJTD.AcceptChanges()
        Catch ex As Exception
            MsgBox("Adding recurring charges failed with error: " & ex.Message, MsgBoxStyle.Critical, "Recurring Charges")
        End Try
    End Sub

    ''' <summary>
    ''' The selected lines of one vendor that the check pays: the lines of the current mode
    ''' (retainage or not), in invoice order.
    ''' </summary>
    Private Function CheckInvoices(ByVal VenNo As Object) As CometDatabaseDataSet.JCJTDRow()
        Dim lst As New List(Of CometDatabaseDataSet.JCJTDRow)
        For Each row As CometDatabaseDataSet.JCJTDRow In frmMain.CometDataSet.JCJTD.Select("DatSelect=True AND DatVnNo=" & VenNo, "DatInNo, DatIdNo")
            If row.DatAPRetn = frmAPChksSelInv.bRetainageSelected Then lst.Add(row)
        Next
        Return lst.ToArray
    End Function

    ''' <summary>Amount a line pays: its retainage on a retainage line, else the amount less deductions.</summary>
    Private Function LineNet(ByVal row As CometDatabaseDataSet.JCJTDRow) As Double
        If row.DatAPRetn Then Return row.DatAPRetainage
        Return row.DatAmnt - CalculateDiscount(row) - row.DatGenLiability - row.DatAPRetainage
    End Function

    Public Sub chkDoc_BeforePrint(ByVal sender As Object, ByVal e As PrintEventArgs)
        ' Every rendering (preview or print) starts again at the first vendor and check number.
        frmAPChks.CurrentVnIndex = 0
        LineIndex = 0
        If Not frmAPChks.bPrintingOverflow Then
            CurrentCheckNumber = frmAPChks.txtChkNo.Value
            frmAPChks.PrintedChecks.Clear()
            frmAPChks.arrVendorsOverflow.Clear()
            frmAPChks.arrChksOverflow.Clear()
        End If
    End Sub

    ''' <summary>
    ''' One check per page. A vendor with more lines than a summary holds either gets void stub
    ''' pages, each taking a check number, until the rest fits (overflow not summarized), or its
    ''' check lists the first lines and the full list goes to the overflow summary pages.
    ''' </summary>
    Public Sub chkDoc_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        Dim rows() As CometDatabaseDataSet.JCJTDRow
        Dim venRow As CometDatabaseDataSet.APVENRow
        With frmAPChks
            If .bPrintingOverflow Then
                If .CurrentVnIndex < .arrVendorsOverflow.Count Then
                    rows = CheckInvoices(.arrVendorsOverflow(.CurrentVnIndex))
                    venRow = frmMain.CometDataSet.APVEN.FindByVenNo(.arrVendorsOverflow(.CurrentVnIndex))
                    Dim nPageLines As Integer = Math.Min(45, rows.Length - LineIndex)
                    DrawSummary(e.Graphics, 0, venRow, .arrChksOverflow(.CurrentVnIndex), rows, nPageLines, "")
                    If LineIndex >= rows.Length Then
                        .CurrentVnIndex += 1
                        LineIndex = 0
                    End If
                End If
                e.HasMorePages = .CurrentVnIndex < .arrVendorsOverflow.Count
                Exit Sub
            End If

            Do
                If .CurrentVnIndex >= .VendorRows.Length Then
                    e.HasMorePages = False
                    Exit Sub
                End If
                rows = CheckInvoices(.VendorRows(.CurrentVnIndex)("DatVnNo"))
                If rows.Length > 0 Then Exit Do
                .CurrentVnIndex += 1
            Loop
            venRow = frmMain.CometDataSet.APVEN.FindByVenNo(.VendorRows(.CurrentVnIndex)("DatVnNo"))

            Dim nLines As Integer = rows.Length - LineIndex
            Dim sNote As String = String.Empty
            Dim bVoid As Boolean = False
            Dim dAmount As Double = 0
            For Each row As CometDatabaseDataSet.JCJTDRow In rows
                dAmount += LineNet(row)
            Next
            If nLines > maxSummaryLines Then
                If .chkSummOverflow.Checked Then
                    nLines = maxSummaryLines - 1
                    sNote = "Continued on overflow summary."
                    .arrVendorsOverflow.Add(venRow.VenNo)
                    .arrChksOverflow.Add(CurrentCheckNumber)
                Else
                    nLines = maxSummaryLines
                    bVoid = True
                End If
            End If
            If Not bVoid And sNote = String.Empty Then sNote = "Check Total:" & Format(dAmount, "#,##0.00").PadLeft(59)

            Dim iStart As Integer = LineIndex
            Dim iTop As Integer = 0
            For Each sect As InvoiceSection In New InvoiceSection() {APChksSection1, APChksSection2, APChksSection3}
                If sect = InvoiceSection.Check Then
                    DrawCheck(e.Graphics, iTop, venRow, dAmount, bVoid)
                Else
                    LineIndex = iStart
                    DrawSummary(e.Graphics, iTop, venRow, CurrentCheckNumber, rows, nLines, sNote)
                End If
                iTop += 366
            Next
            LineIndex = iStart + nLines

            If Not bVoid Then
                .PrintedChecks.Add(New ArrayList(New Object() {CurrentCheckNumber, venRow.VenNo, venRow.VenName, dAmount}))
                .CurrentVnIndex += 1
                LineIndex = 0
            End If
            CurrentCheckNumber += 1
            e.HasMorePages = .CurrentVnIndex < .VendorRows.Length
        End With
    End Sub

    ''' <summary>Invoice lines LineIndex onwards (nLines of them) with a heading, at iTop.</summary>
    Private Sub DrawSummary(ByVal oGraphics As Graphics, ByVal iTop As Integer, ByVal venRow As CometDatabaseDataSet.APVENRow, ByVal ChkNo As Long, _
                            ByVal rows() As CometDatabaseDataSet.JCJTDRow, ByVal nLines As Integer, ByVal sNote As String)
        Dim fnt As New Font("Courier New", 9)
        Dim iLineTop As Integer = iTop + 70
        oGraphics.DrawString(venRow.VenName & " (" & venRow.VenNo & ")", fnt, Brushes.Black, 40, iTop + 20)
        oGraphics.DrawString("Check No. " & ChkNo & "   " & frmAPChks.datpkrChkDate.Value.ToShortDateString, fnt, Brushes.Black, 500, iTop + 20)
        oGraphics.DrawString(String.Format("{0,-17}{1,-12}{2,14}{3,14}{4,14}", "Invoice", "Date", "Gross", "Deductions", "Net"), fnt, Brushes.Black, 40, iTop + 45)
        For i As Integer = 1 To nLines
            Dim row As CometDatabaseDataSet.JCJTDRow = rows(LineIndex)
            Dim dGross As Double = IIf(row.DatAPRetn, row.DatAPRetainage, row.DatAmnt)
            oGraphics.DrawString(String.Format("{0,-17}{1,-12}{2,14:#,##0.00}{3,14:#,##0.00}{4,14:#,##0.00}", row.DatInNo, row.DatIDat.ToShortDateString, _
                         dGross, dGross - LineNet(row), LineNet(row)), fnt, Brushes.Black, 40, iLineTop)
            iLineTop += 20
            LineIndex += 1
        Next
        oGraphics.DrawString(sNote, fnt, Brushes.Black, 40, iLineTop + 5)
        fnt.Dispose()
    End Sub

    ''' <summary>The check: number, date, amount in figures and words, payee and address.</summary>
    Private Sub DrawCheck(ByVal oGraphics As Graphics, ByVal iTop As Integer, ByVal venRow As CometDatabaseDataSet.APVENRow, ByVal dAmount As Double, ByVal bVoid As Boolean)
        Dim fnt As New Font("Courier New", 10)
        oGraphics.DrawString(CStr(CurrentCheckNumber), fnt, Brushes.Black, 700, iTop + 20)
        oGraphics.DrawString(frmAPChks.datpkrChkDate.Value.ToShortDateString, fnt, Brushes.Black, 560, iTop + 80)
        If bVoid Then
            oGraphics.DrawString("VOID", fnt, Brushes.Black, 700, iTop + 80)
            oGraphics.DrawString("*** VOID *** VOID *** VOID ***", fnt, Brushes.Black, 40, iTop + 120)
        Else
            oGraphics.DrawString("**" & Format(dAmount, "#,##0.00"), fnt, Brushes.Black, 700, iTop + 80)
            oGraphics.DrawString(ConvertDollarsToWords(dAmount.ToString("0.00", CultureInfo.InvariantCulture)), fnt, Brushes.Black, 40, iTop + 120)
        End If
        Dim iLineTop As Integer = iTop + 170
        For Each sLine As String In New String() {venRow.VenName, GetDBValue(venRow, "VenAdd1"), GetDBValue(venRow, "VenAdd2"), _
                GetDBValue(venRow, "VenCity") & "  " & GetDBValue(venRow, "VenSt") & "  " & GetDBValue(venRow, "VenZip")}
            If sLine.Trim <> String.Empty Then
                oGraphics.DrawString(sLine, fnt, Brushes.Black, 80, iLineTop)
                iLineTop += 18
            End If
        Next
        fnt.Dispose()
    End Sub

    ''' <summary>
    ''' Posts one G/L line: Amount above zero debits Acct, below zero credits it. The account's
    ''' period balance moves by its normal side (groups 0 and 4 debit, 1 to 3 credit), and matching
    ''' SHDAT and BRDeposits rows get the next RecCounter. False when the account is missing or the
    ''' date is outside the fiscal year and period 13.
    ''' </summary>
    Public Function APPostGL(ByRef RecCounter As Integer, ByVal Acct As String, ByVal Amount As Double, ByVal PostDate As Date, _
                             ByVal Refr As String, ByVal Comnt As String, ByVal PostedFrom As String) As Boolean
        If Amount = 0 Then Return True
        Dim actRow As CometDatabaseDataSet.SHACTRow = frmMain.CometDataSet.SHACT.FindByActAcct(Acct)
        Dim sBalCol As String
        If PostDate >= frmMain.g_CmpFYStart And PostDate <= frmMain.g_CmpFYEnd Then
            sBalCol = "ActBaln" & Month(PostDate)
        ElseIf PostDate > frmMain.g_CmpFYEnd And PostDate <= frmMain.g_CmpPeriod13Cutoff Then
            sBalCol = "ActBaln13"
        Else
            Return False
        End If
        If actRow Is Nothing Then Return False
        Select Case actRow.ActGroup
            Case "0", "4"
                actRow(sBalCol) += Amount
            Case "1", "2", "3"
                actRow(sBalCol) -= Amount
        End Select
        UpdateYTDProfit(Acct, Math.Abs(Amount), Amount > 0, PostDate)
        RecCounter += 1
        Dim datRow As CometDatabaseDataSet.SHDATRow = frmMain.CometDataSet.SHDAT.NewSHDATRow
        With datRow
            .DatSor = "AP"
            .DatDate = PostDate
            .DatRefr = LimitStr(Refr, 15)
            .DatAcct = Acct
            .DatDbit = Math.Max(Amount, 0)
            .DatCrdt = Math.Max(-Amount, 0)
            .DatComnt = LimitStr(Comnt, 50)
            .clr = False
            .RecCounter = RecCounter
            .PostedFrom = PostedFrom
        End With
        frmMain.CometDataSet.SHDAT.AddSHDATRow(datRow)
        Dim brRow As CometDatabaseDataSet.BRDepositsRow = frmMain.CometDataSet.BRDeposits.NewBRDepositsRow
        With brRow
            .BRSor = "AP"
            .BRDate = PostDate
            .BRRefr = LimitStr(Refr, 15)
            .BRAcct = Acct
            .BRDbit = Math.Max(Amount, 0)
            .BRCrdt = Math.Max(-Amount, 0)
            .BRComnt = LimitStr(Comnt, 50)
            .BRClr = False
            .BRRecCounter = RecCounter
            .PostedFrom = PostedFrom
        End With
        frmMain.CometDataSet.BRDeposits.AddBRDepositsRow(brRow)
        Return True
    End Function

    ''' <summary>
    ''' Posts the checks ticked on frmAPChksPost: the invoice lines each pays are marked paid with
    ''' the check, the register gets the check (and a void row for each overflow stub number), the
    ''' G/L gets payables (or the expense of a recurring charge, or retainage) debited and cash,
    ''' discount or workers' comp and general liability credited, recurring charges count the
    ''' payment, and the account's next check number moves past the last one.
    ''' </summary>
    Public Sub PostChecksRoutine()
        Dim ChkDate As Date = frmAPChks.datpkrChkDate.Value
        Dim ChkAct As Byte = frmAPChks.txtChkAct.Value
        Dim apchkRow As CometDatabaseDataSet.APCHKRow = frmMain.CometDataSet.APCHK.FindByChkActNo(ChkAct)
        Dim CashAcct As String = GetDBValue(apchkRow, "ChkGlNo")
        Dim RecCounter As Integer = 0
        Dim numPosted As Integer = 0
        Dim tables() As DataTable = {frmMain.CometDataSet.SHACT, frmMain.CometDataSet.SHDAT, frmMain.CometDataSet.BRDeposits, frmMain.CometDataSet.APCHKREG, _
                                     frmMain.CometDataSet.APREC, frmMain.CometDataSet.APRECPAY, frmMain.CometDataSet.JCJTD, frmMain.CometDataSet.APCHK}

        FillPostingTables()
        If daBRDepositsAdapter.GetMaxRecCounter().ToString <> String.Empty Then RecCounter = CInt(daBRDepositsAdapter.GetMaxRecCounter())

        For Each grdRow As Janus.Windows.GridEX.GridEXRow In frmAPChksPost.grdEX1.GetCheckedRows()
            Dim ChkNo As Long = grdRow.Cells("CheckNo").Value
            Dim venRow As CometDatabaseDataSet.APVENRow = frmMain.CometDataSet.APVEN.FindByVenNo(grdRow.Cells("VendorNo").Value)
            Dim rows() As CometDatabaseDataSet.JCJTDRow = CheckInvoices(venRow.VenNo)
            Dim dGross As Double = 0, dDisc As Double = 0, dGenLiab As Double = 0, dRetn As Double = 0, dNet As Double = 0
            Dim acctAmts As New Dictionary(Of String, Double)
            Dim recPaid As New List(Of String)

            ' Numbers taken by void overflow stubs just before this check.
            If Not frmAPChks.chkSummOverflow.Checked Then
                For k As Long = (rows.Length - 1) \ maxSummaryLines To 1 Step -1
                    AddChkReg(ChkAct, ChkNo - k, ChkDate, venRow.VenNo, 0, 0, True, 0, 0, False)
                Next
            End If

            For Each row As CometDatabaseDataSet.JCJTDRow In rows
                Dim dDiscLine As Double = CalculateDiscount(row)
                Dim dNetLine As Double = LineNet(row)
                If row.DatAPRetn Then
                    AddAmt(acctAmts, frmMain.g_CmpAPRetn, dNetLine)
                    dGross += dNetLine
                    dRetn += dNetLine
                ElseIf row.DatInNo.StartsWith("RecChg-") Then
                    ' A recurring charge was never booked to payables, so its expense is debited.
                    AddAmt(acctAmts, row.DatGlNo, row.DatAmnt)
                    dGross += row.DatAmnt
                    Dim recRow As CometDatabaseDataSet.APRECRow = frmMain.CometDataSet.APREC.FindByRecNo(Split(row.DatInNo, "-")(1))
                    If Not recRow Is Nothing Then
                        frmMain.CometDataSet.APRECPAY.AddAPRECPAYRow(recRow.RecNo, GetDBValue(recRow, "RecDesc"), venRow.VenNo, ChkDate, row.DatAmnt, ChkNo, ChkAct, row.DatGlNo)
                        recRow.RecPTD += row.DatAmnt
                        If Not recPaid.Contains(row.DatInNo) Then
                            recPaid.Add(row.DatInNo)
                            recRow.RecPmnt += 1
                        End If
                    End If
                Else
                    AddAmt(acctAmts, frmMain.g_CmpAP, row.DatAmnt - row.DatAPRetainage)
                    AddAmt(acctAmts, IIf(row.DatTerm >= 50, frmMain.g_CmpWC, frmMain.g_CmpDiscount), -dDiscLine)
                    AddAmt(acctAmts, frmMain.g_CmpGenLiab, -row.DatGenLiability)
                    dGross += row.DatAmnt
                    dDisc += dDiscLine
                    dGenLiab += row.DatGenLiability
                    dRetn += row.DatAPRetainage
                End If
                dNet += dNetLine
                row.DatSelect = False
                row.DatPaidFlag = True
                row.DatPaid = dNetLine
                row.DatPaidDisc = dDiscLine
                row.DatChNo = ChkNo
                row.DatCDat = ChkDate
                row.DatCAct = ChkAct
            Next
            AddAmt(acctAmts, CashAcct, -dNet)

            For Each kv As KeyValuePair(Of String, Double) In acctAmts
                If Not APPostGL(RecCounter, kv.Key, kv.Value, ChkDate, CStr(ChkNo), venRow.VenName, "APChks") Then
                    MsgBox("Vendor: " & venRow.VenNo & "   " & venRow.VenName & vbCrLf & "Check: " & ChkNo & vbCrLf & _
                           "Error:  G/L Account '" & kv.Key & "' Not Found." & vbCrLf & "Checks cannot be posted until errors are corrected", _
                           MsgBoxStyle.Critical, "Validation Error")
                    For Each tbl As DataTable In tables
                        tbl.RejectChanges()
                    Next
                    Exit Sub
                End If
            Next

            AddChkReg(ChkAct, ChkNo, ChkDate, venRow.VenNo, dGross, dDisc, False, dGenLiab, dRetn, frmAPChksSelInv.bRetainageSelected)
            If Not apchkRow Is Nothing AndAlso apchkRow.ChkNxt <= ChkNo Then apchkRow.ChkNxt = ChkNo + 1
            numPosted += 1
        Next

        Try
            daJCJTDAdapter.Update(frmMain.CometDataSet.JCJTD)
            daAPCHKREGAdapter.Update(frmMain.CometDataSet.APCHKREG)
            daSHACTAdapter.Update(frmMain.CometDataSet.SHACT)
            daSHDATAdapter.Update(frmMain.CometDataSet.SHDAT)
            daBRDepositsAdapter.Update(frmMain.CometDataSet.BRDeposits)
            daAPRECAdapter.Update(frmMain.CometDataSet.APREC)
            daAPRECPAYAdapter.Update(frmMain.CometDataSet.APRECPAY)
            daAPCHKAdapter.Update(frmMain.CometDataSet.APCHK)
            For Each tbl As DataTable In tables
                tbl.AcceptChanges()
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Transaction Exception")
        End Try
        MsgBox(String.Format("{0} check(s) posted successfully.", numPosted), MsgBoxStyle.Information, "Post Results")
        If Not apchkRow Is Nothing Then frmAPChks.txtChkNo.Value = apchkRow.ChkNxt
        frmAPChks.SummarizeInvoicesToPay()
    End Sub

    Private Sub FillPostingTables()
        If frmMain.CometDataSet.SHACT.Rows.Count = 0 Then daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
        If frmMain.CometDataSet.SHDAT.Rows.Count = 0 Then daSHDATAdapter.Fill(frmMain.CometDataSet.SHDAT)
        If frmMain.CometDataSet.BRDeposits.Rows.Count = 0 Then daBRDepositsAdapter.Fill(frmMain.CometDataSet.BRDeposits)
        If frmMain.CometDataSet.APCHKREG.Rows.Count = 0 Then daAPCHKREGAdapter.Fill(frmMain.CometDataSet.APCHKREG)
        If frmMain.CometDataSet.APREC.Rows.Count = 0 Then daAPRECAdapter.Fill(frmMain.CometDataSet.APREC)
        If frmMain.CometDataSet.APRECPAY.Rows.Count = 0 Then daAPRECPAYAdapter.Fill(frmMain.CometDataSet.APRECPAY)
    End Sub

    ''' <summary>A check register row, uncleared, with no reconciliation date.</summary>
    Private Sub AddChkReg(ByVal ChkAct As Byte, ByVal ChkNo As Long, ByVal ChkDate As Date, ByVal VenNo As Short, ByVal Gross As Double, ByVal Disc As Double, _
                          ByVal bVoid As Boolean, ByVal GenLiab As Double, ByVal Retn As Double, ByVal bRetn As Boolean)
        Dim regRow As CometDatabaseDataSet.APCHKREGRow = frmMain.CometDataSet.APCHKREG.NewAPCHKREGRow
        With regRow
            .regChkAccNo = ChkAct
            .regCheckNo = ChkNo
            .regDate = ChkDate
            .regVenNo = VenNo
            .regGross = Gross
            .regDiscount = Disc
            .regVoid = bVoid
            .RegType = 0
            .clr = False
            .regGenLiability = GenLiab
            .regAPRetainage = Retn
            .regAPRetn = bRetn
        End With
        frmMain.CometDataSet.APCHKREG.AddAPCHKREGRow(regRow)
    End Sub

    ''' <summary>Adds Amount to the total kept for Acct.</summary>
    Private Sub AddAmt(ByVal acctAmts As Dictionary(Of String, Double), ByVal Acct As String, ByVal Amount As Double)
        If Amount = 0 Then Exit Sub
        If acctAmts.ContainsKey(Acct) Then acctAmts(Acct) += Amount Else acctAmts.Add(Acct, Amount)
    End Sub

End Module
