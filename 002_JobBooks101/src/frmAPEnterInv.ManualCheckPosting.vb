Partial Public Class frmAPEnterInv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Posts the pending manual check lines (type 1) of invoice VoidReckID paid by check TempReckID:
    ''' each line's expense is debited and the checking account credited with the amount less
    ''' discount (workers' comp from term 50 up) and general liability, which are credited to their
    ''' company accounts. The lines go to JCJTD already paid, job and vendor totals move as for an
    ''' invoice, and the check is left in LastRow* for UpdateAPChkReg. The lines are marked posted and
    ''' paid rather than deleted, since APPostRoutine still walks them. A missing account sets
    ''' ManChkFailed; ManChkPostedAll is set when nothing is left to post.
    ''' </summary>
    Public Sub APPostManChks(ByVal VoidReckID As String, ByVal TempReckID As Integer)
        ' Both flags are read by APPostRoutine after this call returns: ManChkFailed makes it
        ' discard the run's changes and exit, and ManChkPostedAll ends its row loop.
        ManChkFailed = False
        ManChkPostedAll = False
        tmpDiscAcct = frmMain.g_CmpDiscount
        tmpWCAcct = frmMain.g_CmpWC
        tmpGenLiabAcct = frmMain.g_CmpGenLiab
        ' A check still waiting for its register row is written before this one starts.
        If bLastRowManChk Then
            UpdateAPChkReg()
            ' The discount and liability totals are cleared only after a register row is written,
            ' so they cannot carry into this check.
            LastRowDiscount = 0.0
            LastRowGenLiabil = 0.0
        End If
        LastRowGross = 0

        ' The ADMN3 test ignores letter case, as in APPostRoutine. That user posts lines of any
        ' operator, and anyone else posts only the lines they entered.
        Dim bAdmin As Boolean = frmMain.g_UserIDLoggedIn.Equals("ADMN3", StringComparison.CurrentCultureIgnoreCase)
        For Each ChkRow As CometDatabaseDataSet.APDATTEMPRow In frmMain.CometDataSet.APDATTEMP.Rows
            If ChkRow.RowState = DataRowState.Deleted OrElse ChkRow.DatPost OrElse ChkRow.DatPaidFlag OrElse ChkRow.DatType <> 1 _
                OrElse ChkRow.DatInNo <> VoidReckID OrElse ChkRow.DatChNo <> TempReckID _
                OrElse Not (bAdmin OrElse GetDBValue(ChkRow, "DatOptrId") = frmMain.g_UserIDLoggedIn) Then Continue For

            ' A line whose date falls outside the fiscal year is held with no journal, job or
            ' vendor change and stays pending for a later run.
            If GetActBalnNo(ChkRow.DatIDat) = "NoMatch" Then
                numOutsideFY += 1
                If Not arrSrcOutsideFY.Contains("AP") Then arrSrcOutsideFY.Add("AP")
                Continue For
            End If

            Dim myVendor As CometDatabaseDataSet.APVENRow = frmMain.CometDataSet.APVEN.FindByVenNo(ChkRow.DatVnNo)
            tmpVendorName = GetDBValue(myVendor, "VenName")
            Dim dDisc As Double = 0
            If Not ChkRow.IsDatDiscNull Then dDisc = ChkRow.DatDisc
            ' A null discount counts as 0. Example: amount 1000, discount 50 and liability 20 give
            ' a net of 930. The four legs are then 1000, -930, -50 and -20, which sum to 0.
            Dim dNet As Double = ChkRow.DatAmnt - dDisc - ChkRow.DatGenLiability
            ' A term of 50 or more sends the withheld amount to the workers' comp account instead
            ' of the discount account.
            Dim sDiscAcct As String = IIf(ChkRow.DatTerm >= 50, tmpWCAcct, tmpDiscAcct)

            ' The expense leg uses the invoice number as its reference, and the three negated legs
            ' use the check number.
            For Each GLLine As Object() In New Object() {New Object() {ChkRow.DatGlNo, ChkRow.DatAmnt, ChkRow.DatInNo}, _
                    New Object() {tmpAPChkAct, -dNet, CStr(ChkRow.DatChNo)}, New Object() {sDiscAcct, -dDisc, CStr(ChkRow.DatChNo)}, _
                    New Object() {tmpGenLiabAcct, -ChkRow.DatGenLiability, CStr(ChkRow.DatChNo)}}
                ' When a leg fails, legs and lines already posted stay in the DataSet until
                ' APPostRoutine sees ManChkFailed and rejects the changes.
                If Not APPostGL(RecCounter, GLLine(0), GLLine(1), ChkRow.DatIDat, GLLine(2), tmpVendorName, "APEnterInv") Then
                    MsgBox("Vendor: " & CStr(ChkRow.DatVnNo) & "   " & tmpVendorName & vbCrLf & _
                        "Invoice: " & ChkRow.DatInNo & vbCrLf & _
                        "Error:  G/L Account '" & GLLine(0) & "' Not Found." & vbCrLf & _
                        "Invoices cannot be posted until errors are corrected", _
                        MsgBoxStyle.Critical, "Validation Error")
                    ManChkFailed = True
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
            Next

            ' The journal row is stored already paid: DatPaid holds the net, and DatPaidDisc holds
            ' the discount, which is 0 when null.
            Dim JCJTDRowChk As CometDatabaseDataSet.JCJTDRow = frmMain.CometDataSet.JCJTD.NewJCJTDRow
            With JCJTDRowChk
                .DatSelect = False
                .DatSource = "AP"
                .DatIdNo = JCJTDDatId
                .DatVnNo = ChkRow.DatVnNo
                .DatInNo = ChkRow.DatInNo
                .DatType = ChkRow.DatType
                .DatIDat = ChkRow.DatIDat
                .DatdDat = ChkRow.DatdDat
                .DatDis = ChkRow.DatDis
                .DatTerm = ChkRow.DatTerm
                .DatIAmt = ChkRow.DatIAmt
                .DatAmnt = ChkRow.DatAmnt
                .DatDisc = dDisc
                .DatGros = ChkRow.DatGros
                .DatNet = ChkRow.DatNet
                .DatGenLiability = ChkRow.DatGenLiability
                .DatAPRetainage = 0
                If Not ChkRow.IsDatPrnoNull Then .DatPrNo = ChkRow.DatPrno
                If Not ChkRow.IsDatJbNoNull Then .DatJbNo = ChkRow.DatJbNo
                If Not ChkRow.IsDatPhNoNull Then .DatPhNo = ChkRow.DatPhNo
                .DatGlNo = ChkRow.DatGlNo
                If Not ChkRow.IsDatQntyNull Then .DatQnty = ChkRow.DatQnty
                If Not ChkRow.IsDatDescNull Then .DatDesc = ChkRow.DatDesc
                .DatMnth = ChkRow.DatMnth
                .DatChNo = ChkRow.DatChNo
                If Not ChkRow.IsDatCDatNull Then .DatCDat = ChkRow.DatCDat
                .DatCAct = ChkRow.DatCAct
                .DatPost = False
                .DatPaid = dNet
                .DatPaidFlag = True
                .DatPaidDisc = dDisc
                .DatARBillCat = 0
                .DatARCustNo = 0
                .DatARBillSelect = False
                .DatAPRetn = False
            End With
            frmMain.CometDataSet.JCJTD.AddJCJTDRow(JCJTDRowChk)
            ' Each further line of the same check takes the next DatIdNo.
            JCJTDDatId += CType(1, Short)

            ' Job phase and job cost totals grow by the full line amount, as they do for an
            ' invoice.
            If Not ChkRow.IsDatPhNoNull Then UpdateJCJPHCosts(CStr(ChkRow.DatPrno), CStr(ChkRow.DatJbNo), CStr(ChkRow.DatPhNo), ChkRow.DatAmnt)
            If Not ChkRow.IsDatJbNoNull Then UpdateJCDESCosts(CStr(ChkRow.DatPrno), CStr(ChkRow.DatJbNo), GetDBValue(ChkRow, "DatPhNo"), ChkRow.DatAmnt)

            ' Vendor totals move as for an invoice (type 1 is counted with type 0).
            If Not myVendor Is Nothing Then
                ' dDisc is used here instead of DatDisc, so a null discount adds 0 to the
                ' withholding totals.
                If ChkRow.DatTerm >= 50 Then
                    myVendor!VenWithMTD += dDisc
                    myVendor!VenLabMTD += ChkRow.DatAmnt
                    myVendor!VenWithYTD += dDisc
                    myVendor!VenLabYTD += ChkRow.DatAmnt
                End If
                If ChkRow.DatGenLiability <> 0D Then
                    myVendor!VenGLWithMTD += ChkRow.DatGenLiability
                    myVendor!VenGLLabMTD += ChkRow.DatAmnt
                    myVendor!VenGLWithYTD += ChkRow.DatGenLiability
                    myVendor!VenGLLabYTD += ChkRow.DatAmnt
                End If
                myVendor!VenPurYTD += ChkRow.DatAmnt
            End If

            ' The account, number, vendor and date come from the last line posted, and the check
            ' date wins over the invoice date. Amounts add up across lines: lines of 400 and 600
            ' leave LastRowGross at 1000.
            LastRowChkAct = ChkRow.DatCAct
            LastRowChkNo = ChkRow.DatChNo
            LastRowDate = ChkRow.DatIDat
            If Not ChkRow.IsDatCDatNull Then LastRowDate = ChkRow.DatCDat
            LastRowVenNo = ChkRow.DatVnNo
            LastRowGross += ChkRow.DatAmnt
            LastRowDiscount += dDisc
            LastRowGenLiabil += ChkRow.DatGenLiability
            ' The flag makes the next call, or APPostRoutine, write this check's register row.
            bLastRowManChk = True

            ChkRow.DatPaidFlag = True
            ChkRow.DatPost = True
            numSuccessful += 1
        Next

        ' The flag is True only when no unposted row of any type remains for this operator, or for
        ' anyone when the user is ADMN3. Held rows keep it False. Quotes in the ID are doubled so
        ' the filter expression parses.
        ManChkPostedAll = frmMain.CometDataSet.APDATTEMP.Select("DatPost=False" & IIf(bAdmin, "", " AND DatOptrID='" & Replace(frmMain.g_UserIDLoggedIn, "'", "''") & "'")).Length = 0
    End Sub

End Class
