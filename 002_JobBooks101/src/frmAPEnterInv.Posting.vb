' Posts pending accounts payable rows from APDATTEMP into the ledgers held in the shared
' frmMain.CometDataSet: account balances in SHACT, journal lines in SHDAT and BRDeposits, job
' detail rows in JCJTD, job cost totals through UpdateJCJPHCosts and UpdateJCDESCosts, and vendor
' running totals in APVEN. APPostRoutine loads the tables, walks the selected rows in
' invoice-number order, and for each row either posts a debit and credit set of lines or hands a
' manual check to APPostManChks. Class fields such as tmpInvNo, tmpVenNo, JCJTDDatId, RecCounter
' and bLastRowManChk carry state from one row to the next, so the rows must be processed in that
' sorted order. Posted rows are deleted from APDATTEMP, while rows dated outside the fiscal year
' are skipped and left in place. All edits stay in memory until the end, where each adapter's
' Update saves them; a validation failure calls RejectPostChanges instead, which rolls back every
' table the run touched before returning.
Partial Public Class frmAPEnterInv
    Inherits System.Windows.Forms.Form

    Public Sub APPostRoutine()
        ' DT holds the G/L number shown in the "Not Found" messages; it starts as this mask
        ' pattern and is overwritten with the row's DatGlNo before any message can use it.
        Dim DT As String = "___-___-_____"
        Dim Msg As String
        Dim InvNo As String
        Dim VendNo As String
        Dim GrossAccount As String = "___-___-_____"
        Dim RetnAccount As String = "___-___-_____"
        Dim getActBalanceNo As String
        Dim ManChk As Boolean
        Dim macDr As Boolean
        Dim TempReckID As Integer
        Dim VoidReckID As String
        ' DoSecondError is set to True here and not changed in this routine, so "Case
        ' DoSecondError" in the retainage blocks below matches a DatAPRetn value of True.
        Dim DoSecondError As Boolean = True

        ' APDATTEMP, JCJPH and JCDES are refilled on every run so the posting works from current
        ' rows; the other tables are filled only when empty, reusing what is already cached in the
        ' shared dataset.
        modGNTableAdapters.daAPDATTEMPAdapter.Fill(frmMain.CometDataSet.APDATTEMP)
        If frmMain.CometDataSet.SHDAT.Count = 0 Then
            modGNTableAdapters.daSHDATAdapter.Fill(frmMain.CometDataSet.SHDAT)
        End If
        If frmMain.CometDataSet.BRDeposits.Count = 0 Then modGNTableAdapters.daBRDepositsAdapter.Fill(frmMain.CometDataSet.BRDeposits)
        If frmMain.CometDataSet.SHACT.Count = 0 Then
            modGNTableAdapters.daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
        End If
        If frmMain.CometDataSet.JCJTD.Count = 0 Then
            modGNTableAdapters.daJCJTDAdapter.Fill(frmMain.CometDataSet.JCJTD)
        End If
        modGNTableAdapters.daJCJPHAdapter.Fill(frmMain.CometDataSet.JCJPH)
        modGNTableAdapters.daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
        If frmMain.CometDataSet.APCHKREG.Count = 0 Then modGNTableAdapters.daAPCHKREGAdapter.Fill(frmMain.CometDataSet.APCHKREG)

        'Initialize program variables
        DT = "___-___-_____"
        Msg = ""
        InvNo = ""
        VendNo = ""
        ' numSuccessful counts posted rows for the closing message and ManChkFailed is checked
        ' after each check-register step, so both must start clean for each run.
        numSuccessful = 0
        ManChkFailed = False

        'Grab respective G/L Account numbers
        GrossAccount = frmMain.g_CmpAP
        RetnAccount = frmMain.g_CmpAPRetn

        Dim UsrRows As CometDatabaseDataSet.APDATTEMPRow()
        Dim MyUsrRow As CometDatabaseDataSet.APDATTEMPRow

        ' The ADMN3 login posts every unposted row regardless of who entered it; any other user
        ' posts only rows whose DatOptrID equals their own ID. Sorting by DatInNo keeps the lines
        ' of one invoice next to each other, which the invoice and vendor grouping in the loop
        ' depends on.
        If frmMain.g_UserIDLoggedIn.Equals("ADMN3", StringComparison.CurrentCultureIgnoreCase) Then
            ' Select returns a separate array of rows, so the loop can call Delete on a row
            ' without disturbing its own iteration.
            UsrRows = CType(frmMain.CometDataSet.APDATTEMP.Select("DatPost=False", "DatInNo"), CometDatabaseDataSet.APDATTEMPRow())
        Else
            UsrRows = CType(frmMain.CometDataSet.APDATTEMP.Select("DatPost=False AND DatOptrID='" & frmMain.g_UserIDLoggedIn & "'", "DatInNo"), CometDatabaseDataSet.APDATTEMPRow())
        End If

        ' The next RecCounter continues from the highest value already stored in BRDeposits; when
        ' that result converts to an empty string the count restarts at 0. Each posted journal
        ' line increments it first, so the first new line gets max+1.
        If modGNTableAdapters.daBRDepositsAdapter.GetMaxRecCounter().ToString <> String.Empty Then
            RecCounter = CInt(modGNTableAdapters.daBRDepositsAdapter.GetMaxRecCounter())
        Else
            RecCounter = 0
        End If

        ' Each row is one line of an invoice or check. For types 0 and 2 it produces paired SHDAT
        ' and BRDeposits lines, JCJTD detail, job cost updates and vendor totals; type 1 goes to
        ' the manual check routine.
        For Each MyUsrRow In UsrRows
            'Initialize Variables
            DT = "___-___-_____"
            tmpVendorName = ""
            getActBalanceNo = ""
            ManChk = False
            macDr = False
            ' DatType 2 sets macDr, which negates the job cost amounts posted for that row;
            ' DatType 1 sets ManChk, which triggers the check account lookup; type 0 sets neither
            ' flag.
            If MyUsrRow.DatType = 2 Then
                ManChk = False
                macDr = True
            ElseIf MyUsrRow.DatType = 1 Then
                ManChk = True
                macDr = False
            Else
                ManChk = False
                macDr = False
            End If
            InvNo = MyUsrRow.DatInNo
            VendNo = CStr(MyUsrRow.DatVnNo)

            ' Consecutive rows with the same invoice and vendor share one invoice, so JCJTDDatId
            ' counts up to give each line its own id; a change of invoice or vendor starts again
            ' at 0. Example: three lines of invoice 1001 for vendor 7 get ids 0, 1 and 2, and the
            ' next invoice starts at 0.
            If tmpInvNo = InvNo Then
                If tmpVenNo = VendNo Then
                    JCJTDDatId += CType(1, Short)
                Else
                    ' When a new invoice or vendor begins on a manual check row and a previous
                    ' check is still waiting (bLastRowManChk), its check register entry is written
                    ' first and the carried discount and general liability totals are cleared so
                    ' they do not roll into the new check.
                    If MyUsrRow.DatType = 1 Then
                        If bLastRowManChk Then
                            UpdateAPChkReg()
                            LastRowDiscount = 0.0
                            LastRowGenLiabil = 0.0
                        End If
                    End If
                    JCJTDDatId = 0
                End If
            Else
                If MyUsrRow.DatType = 1 Then
                    If bLastRowManChk Then
                        UpdateAPChkReg()
                        LastRowDiscount = 0.0
                        LastRowGenLiabil = 0.0
                    End If
                End If
                JCJTDDatId = 0
            End If
            ' A check register row that failed to save stops the run, as below.
            If ManChkFailed Then
                RejectPostChanges()
                Exit Sub
            End If

            ' For a manual check the check account row is located by the check account number on
            ' the line, and its ChkGlNo is kept in the class field tmpAPChkAct for the G/L lookup
            ' below.
            If ManChk Then
                If frmMain.CometDataSet.APCHK.Rows.Count = 0 Then
                    modGNTableAdapters.daAPCHKAdapter.Fill(frmMain.CometDataSet.APCHK)
                End If
                Dim apChk As CometDatabaseDataSet.APCHKRow = frmMain.CometDataSet.APCHK.FindByChkActNo(MyUsrRow.DatCAct)
                If Not apChk Is Nothing Then
                    tmpAPChkAct = GetDBValue(apChk, "ChkGlNo")
                End If
            End If

            'Get Vendor Name for comments
            If frmMain.CometDataSet.APVEN.Rows.Count = 0 Then
                modGNTableAdapters.daAPVenAdapter.Fill(frmMain.CometDataSet.APVEN)
            End If
            Dim myVendor As CometDatabaseDataSet.APVENRow = frmMain.CometDataSet.APVEN.FindByVenNo(CInt(MyUsrRow.DatVnNo))
            If Not myVendor Is Nothing Then
                tmpVendorName = GetDBValue(myVendor, "VenName")
            End If

            If frmMain.CometDataSet.SHACT.Rows.Count = 0 Then
                modGNTableAdapters.daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
            End If

            ' All the account rows start as Nothing so that the Is Nothing tests below report a
            ' missing account, since FindByActAcct returns Nothing when the number has no SHACT
            ' row.
            Dim actRow As CometDatabaseDataSet.SHACTRow = Nothing
            Dim actRowVen As CometDatabaseDataSet.SHACTRow = Nothing
            Dim actRowRet As CometDatabaseDataSet.SHACTRow = Nothing
            Dim chkAct As CometDatabaseDataSet.SHACTRow = Nothing
            Dim actRowAPChk As CometDatabaseDataSet.SHACTRow = Nothing
            Dim APRetnRow As CometDatabaseDataSet.SHACTRow = Nothing
            Dim APRetnVenID As CometDatabaseDataSet.SHACTRow = Nothing
            'only need to get Grossretn account line when user selects or unselects the grosstedretn checkbox in header form

            If MyUsrRow.DatAPRetn = True Then
                ' With retainage the expense, AP and retainage accounts are all needed; without it
                ' only the expense and AP accounts are, plus the check's G/L account for a manual
                ' check.
                actRow = frmMain.CometDataSet.SHACT.FindByActAcct(MyUsrRow.DatGlNo)            'this is the grosstedRetn account line
                actRowVen = frmMain.CometDataSet.SHACT.FindByActAcct(GrossAccount)        'this is the Accts pay account line
                actRowRet = frmMain.CometDataSet.SHACT.FindByActAcct(RetnAccount)         'this is the GrossRetn account line
                DT = MyUsrRow.DatGlNo
            Else
                actRow = frmMain.CometDataSet.SHACT.FindByActAcct(MyUsrRow.DatGlNo)            'this is the expense account line
                actRowVen = frmMain.CometDataSet.SHACT.FindByActAcct(GrossAccount)        'this is the Accts pay account line
                DT = MyUsrRow.DatGlNo
                If ManChk Then
                    chkAct = frmMain.CometDataSet.SHACT.FindByActAcct(tmpAPChkAct)    'this is the AP Check account line
                End If
            End If

            ' Type 0 debits the line's G/L account and credits accounts payable; type 2 follows
            ' the same steps with every debit and credit swapped; type 1 is passed to the manual
            ' check routine.
            Select Case MyUsrRow.DatType
                Case 0
                    ' The row's own G/L account must exist before anything else is posted for it;
                    ' if it does not, the whole run is rolled back and the user is told which
                    ' vendor, invoice and account failed.
                    If Not actRow Is Nothing Then
                        Dim TransAmntDeb As Double = 0.0
                        Dim PeriodBalDeb As Double = 0.0
                        getActBalanceNo = ""
                        'Increment record counter field that lines up the multiple transactions...
                        RecCounter += 1
                        ' The sign depends on the account's nature: a debit posted to a
                        ' debit-nature account (groups 0 and 4) raises its balance and lowers a
                        ' credit-nature one (groups 1 to 3). Example: a 100.00 line on an expense
                        ' account in group 4 adds 100.00; on a group 1 account it subtracts
                        ' 100.00. Other groups leave the change at 0.
                        Select Case actRow.ActGroup
                            Case 0, 4 'Asset, Expense (debit nature accounts)
                                TransAmntDeb += CDbl(MyUsrRow.DatAmnt)
                            Case 1, 2, 3 'Liability, Revenue, Capital (credit nature accounts)
                                TransAmntDeb -= CDbl(MyUsrRow.DatAmnt)
                            Case Else
                        End Select
                        ' GetActBalnNo maps the posting date to the name of the SHACT balance
                        ' column for that period, which is then used directly as the column key;
                        ' "NoMatch" means the date is outside the fiscal year.
                        getActBalanceNo = GetActBalnNo(MyUsrRow.DatIDat)
                        If getActBalanceNo <> "NoMatch" Then
                            actRow.Item(getActBalanceNo) += TransAmntDeb
                            ' The flag passed as True marks the side posted as a debit; the AP and
                            ' retainage credits below pass False, and type 2 reverses all of
                            ' these.
                            UpdateYTDProfit(MyUsrRow.DatGlNo, CDbl(MyUsrRow.DatAmnt), True, MyUsrRow.DatIDat)
                        Else    'Posting Date is outside of Fiscal Range... don't post to SHACT
                            ' A date outside the fiscal year is counted and "AP" is recorded once
                            ' as a source, and the row is not deleted, so it stays in APDATTEMP
                            ' for a later run and is reported as held in the final message.
                            numOutsideFY += 1
                            If Not arrSrcOutsideFY.Contains("AP") Then arrSrcOutsideFY.Add("AP")
                            Continue For
                        End If
                        ' The SHDAT and BRDeposits lines for the same account share the current
                        ' RecCounter, which is how the two journals line up each transaction.
                        Dim SheetRowExp As CometDatabaseDataSet.SHDATRow = frmMain.CometDataSet.SHDAT.NewSHDATRow
                        With SheetRowExp
                            .DatSor = "AP"
                            .DatDate = MyUsrRow.DatIDat
                            .DatRefr = MyUsrRow.DatInNo
                            .DatAcct = MyUsrRow.DatGlNo
                            .DatDbit = MyUsrRow.DatAmnt
                            .DatCrdt = 0D
                            .DatComnt = tmpVendorName
                            .RecCounter = RecCounter
                            .PostedFrom = "APEnterInv"
                        End With
                        frmMain.CometDataSet.SHDAT.AddSHDATRow(SheetRowExp)

                        Dim BookRowExp As CometDatabaseDataSet.BRDepositsRow = frmMain.CometDataSet.BRDeposits.NewBRDepositsRow
                        With BookRowExp
                            .BRSor = "AP"
                            .BRDate = MyUsrRow.DatIDat
                            .BRRefr = MyUsrRow.DatInNo
                            .BRAcct = MyUsrRow.DatGlNo
                            ' macDr is set only for DatType 2, so for type 0 rows the amount goes
                            ' to the debit column here, matching the SHDAT line above.
                            If macDr Then
                                .BRDbit = 0D
                                .BRCrdt = MyUsrRow.DatAmnt
                            Else
                                .BRDbit = MyUsrRow.DatAmnt
                                .BRCrdt = 0D
                            End If
                            .BRComnt = tmpVendorName
                            .BRRecCounter = RecCounter
                            .PostedFrom = "APEnterInv"
                        End With
                        frmMain.CometDataSet.BRDeposits.AddBRDepositsRow(BookRowExp)
                    Else
                        RejectPostChanges()
                        MsgBox("Vendor: " & CStr(MyUsrRow.DatVnNo) & "   " & tmpVendorName & vbCrLf & _
                            "Invoice: " & MyUsrRow.DatInNo & vbCrLf & _
                            "Error:  G/L Account '" & DT & "' Not Found." & vbCrLf & _
                            "Invoices cannot be posted until errors are corrected", _
                            MsgBoxStyle.Critical, "Validation Error")
                        Me.Cursor = Cursors.Default
                        Exit Sub
                    End If

                    ' The accounts payable side follows the same rules: a missing AP account rolls
                    ' back the run, and otherwise its balance changes by the amount with the sign
                    ' taken from that account's group.
                    If Not actRowVen Is Nothing Then
                        Dim TransAmntCrd As Double = 0.0
                        Dim PeriodBalCrd As Double = 0.0
                        getActBalanceNo = ""
                        'Increment record counter field that lines up the multiple transactions...
                        RecCounter += 1
                        Select Case MyUsrRow.DatAPRetn
                            Case 0
                                Select Case actRowVen.ActGroup
                                    Case 0, 4 'Asset, Expense (debit nature accounts)
                                        TransAmntCrd -= CDbl(MyUsrRow.DatAmnt)
                                    Case 1, 2, 3 'Liability, Revenue, Capital (credit nature accounts)
                                        TransAmntCrd += CDbl(MyUsrRow.DatAmnt)
                                    Case Else
                                        'not interested in other account groups
                                End Select
                            Case 1
                                Select Case actRowVen.ActGroup
                                    Case 0, 4 'Asset, Expense (debit nature accounts)
                                        TransAmntCrd -= CDbl(MyUsrRow.DatAmnt - MyUsrRow.DatAPRetainage)
                                    Case 1, 2, 3 'Liability, Revenue, Capital (credit nature accounts)
                                        TransAmntCrd += CDbl(MyUsrRow.DatAmnt - MyUsrRow.DatAPRetainage)
                                    Case Else
                                        'not interested in other account groups
                                End Select
                        End Select
                        'Get the proper field name to update based upon the date
                        getActBalanceNo = GetActBalnNo(MyUsrRow.DatIDat)
                        'Update the Desired fields in the SHACT Table...
                        If getActBalanceNo <> "NoMatch" Then
                            actRowVen.Item(getActBalanceNo) += TransAmntCrd
                            UpdateYTDProfit(GrossAccount, CDbl(MyUsrRow.DatAmnt), False, MyUsrRow.DatIDat)
                        Else    'Posting Date is outside of Fiscal Range... don't post to SHACT
                            numOutsideFY += 1
                            If Not arrSrcOutsideFY.Contains("AP") Then arrSrcOutsideFY.Add("AP")
                            Continue For
                        End If
                        ' The AP credit column gets the sign-adjusted amount worked out above, so
                        ' for a credit-nature AP account it is the positive line amount. Example:
                        ' 250.00 on a group 1 AP account credits 250.00.
                        Dim SheetRowVen As CometDatabaseDataSet.SHDATRow = frmMain.CometDataSet.SHDAT.NewSHDATRow
                        With SheetRowVen
                            .DatSor = "AP"
                            .DatDate = MyUsrRow.DatIDat
                            .DatRefr = MyUsrRow.DatInNo
                            .DatAcct = GrossAccount
                            .DatDbit = 0D
                            .DatCrdt = CDec(TransAmntCrd)
                            .DatComnt = tmpVendorName
                            .RecCounter = RecCounter
                            .PostedFrom = "APEnterInv"
                        End With
                        frmMain.CometDataSet.SHDAT.AddSHDATRow(SheetRowVen)

                        Dim BookRowVen As CometDatabaseDataSet.BRDepositsRow = frmMain.CometDataSet.BRDeposits.NewBRDepositsRow
                        With BookRowVen
                            .BRSor = "AP"
                            .BRDate = MyUsrRow.DatIDat
                            .BRRefr = MyUsrRow.DatInNo
                            .BRAcct = GrossAccount
                            .BRDbit = 0D
                            .BRCrdt = CDec(TransAmntCrd)
                            .BRComnt = tmpVendorName
                            .BRRecCounter = RecCounter
                            .PostedFrom = "APEnterInv"
                        End With
                        frmMain.CometDataSet.BRDeposits.AddBRDepositsRow(BookRowVen)
                    Else
                        RejectPostChanges()
                        MsgBox("Vendor: " & CStr(MyUsrRow.DatVnNo) & "   " & tmpVendorName & vbCrLf & _
                            "Invoice: " & MyUsrRow.DatInNo & vbCrLf & _
                            "Error:  Accts Payable G/L Account '" & GrossAccount & "' Not Found." & vbCrLf & _
                            "Invoices cannot be posted until errors are corrected", _
                            MsgBoxStyle.Critical, "Validation Error")
                        Me.Cursor = Cursors.Default
                        Exit Sub
                    End If

                    ' Retainage rows post a third line to the company retainage account, credited
                    ' with the retainage amount; a missing retainage account rolls back the run
                    ' the same way as the others.
                    If MyUsrRow.DatAPRetn = True Then
                        If Not actRowRet Is Nothing Then
                            Dim TransAmntNet As Double = 0.0
                            Dim PeriodBalNet As Double = 0.0
                            getActBalanceNo = ""
                            'Increment record counter field that lines up the multiple transactions...
                            RecCounter += 1
                            Select Case MyUsrRow.DatAPRetn
                                Case 0
                                    Select Case actRowVen.ActGroup
                                        Case 0, 4 'Asset, Expense (debit nature accounts)
                                            TransAmntNet -= CDbl(MyUsrRow.DatAmnt)
                                        Case 1, 2, 3 'Liability, Revenue, Capital (credit nature accounts)
                                            TransAmntNet += CDbl(MyUsrRow.DatAmnt)
                                        Case Else
                                            'not interested in other account groups
                                    End Select
                                Case 1
                                    Select Case actRowVen.ActGroup
                                        Case 0, 4 'Asset, Expense (debit nature accounts)
                                            TransAmntNet -= CDbl(MyUsrRow.DatAPRetainage)
                                        Case 1, 2, 3 'Liability, Revenue, Capital (credit nature accounts)
                                            TransAmntNet += CDbl(MyUsrRow.DatAPRetainage)
                                        Case Else
                                            'not interested in other account groups
                                    End Select
                            End Select

                            getActBalanceNo = GetActBalnNo(MyUsrRow.DatIDat)
                            'Update the Desired fields in the SHACT Table...
                            If getActBalanceNo <> "NoMatch" Then
                                actRowRet.Item(getActBalanceNo) += TransAmntNet
                                ' Because this block runs only when DatAPRetn is True and
                                ' DoSecondError is True, it is the retainage amount, not the full
                                ' line amount, that goes to the year-to-date update here.
                                Select Case MyUsrRow.DatAPRetn
                                    Case False
                                        UpdateYTDProfit(RetnAccount, CDbl(MyUsrRow.DatAmnt), False, MyUsrRow.DatIDat)
                                    Case DoSecondError
                                        UpdateYTDProfit(RetnAccount, CDbl(MyUsrRow.DatAPRetainage), False, MyUsrRow.DatIDat)
                                    Case Else
                                End Select
                            Else    'Posting Date is outside of Fiscal Range... don't post to SHACT
                                numOutsideFY += 1
                                If Not arrSrcOutsideFY.Contains("AP") Then arrSrcOutsideFY.Add("AP")
                                Continue For
                            End If
                            Dim SheetRowRet As CometDatabaseDataSet.SHDATRow = frmMain.CometDataSet.SHDAT.NewSHDATRow
                            With SheetRowRet
                                .DatSor = "AP"
                                .DatDate = MyUsrRow.DatIDat
                                .DatRefr = MyUsrRow.DatInNo
                                .DatAcct = RetnAccount
                                .DatDbit = 0D
                                ' The retainage journal lines carry DatAPRetainage directly rather
                                ' than the signed balance change computed above.
                                .DatCrdt = MyUsrRow.DatAPRetainage
                                .DatComnt = tmpVendorName
                                .RecCounter = RecCounter
                                .PostedFrom = "APEnterInv"
                            End With
                            frmMain.CometDataSet.SHDAT.AddSHDATRow(SheetRowRet)

                            Dim BookRowRet As CometDatabaseDataSet.BRDepositsRow = frmMain.CometDataSet.BRDeposits.NewBRDepositsRow
                            With BookRowRet
                                .BRSor = "AP"
                                .BRDate = MyUsrRow.DatIDat
                                .BRRefr = MyUsrRow.DatInNo
                                .BRAcct = RetnAccount
                                .BRDbit = 0D
                                .BRCrdt = MyUsrRow.DatAPRetainage
                                .BRComnt = tmpVendorName
                                .BRRecCounter = RecCounter
                                .PostedFrom = "APEnterInv"
                            End With
                            frmMain.CometDataSet.BRDeposits.AddBRDepositsRow(BookRowRet)
                        Else
                            RejectPostChanges()
                            MsgBox("Vendor: " & CStr(MyUsrRow.DatVnNo) & "   " & tmpVendorName & vbCrLf & _
                                "Invoice: " & MyUsrRow.DatInNo & vbCrLf & _
                                "Error:  Retainage G/L Account '" & RetnAccount & "' Not Found." & vbCrLf & _
                                "Invoices cannot be posted until errors are corrected", _
                                MsgBoxStyle.Critical, "Validation Error")
                            Me.Cursor = Cursors.Default
                            Exit Sub
                        End If
                    End If

                    ' Each posted line gets a JCJTD detail row copied from the temp row with
                    ' DatPost False and the AR billing fields cleared; optional columns are copied
                    ' only when not null so the new row keeps its defaults otherwise.
                    Dim JCJTDRowExp As CometDatabaseDataSet.JCJTDRow = frmMain.CometDataSet.JCJTD.NewJCJTDRow
                    With JCJTDRowExp
                        .DatSource = "AP"
                        ' JCJTDDatId is the per-invoice line number set by the grouping step at
                        ' the top of the loop.
                        .DatIdNo = JCJTDDatId
                        .DatVnNo = MyUsrRow.DatVnNo
                        .DatInNo = MyUsrRow.DatInNo
                        .DatType = MyUsrRow.DatType
                        .DatIDat = MyUsrRow.DatIDat
                        .DatdDat = MyUsrRow.DatdDat
                        .DatDis = MyUsrRow.DatDis
                        .DatTerm = MyUsrRow.DatTerm
                        .DatIAmt = MyUsrRow.DatIAmt
                        .DatAmnt = MyUsrRow.DatAmnt
                        If Not MyUsrRow.IsDatDiscNull Then .DatDisc = MyUsrRow.DatDisc
                        .DatGros = MyUsrRow.DatGros
                        .DatNet = MyUsrRow.DatNet
                        .DatGenLiability = MyUsrRow.DatGenLiability
                        .DatAPRetainage = MyUsrRow.DatAPRetainage
                        If Not MyUsrRow.IsDatPrnoNull Then .DatPrNo = MyUsrRow.DatPrno
                        If Not MyUsrRow.IsDatJbNoNull Then .DatJbNo = MyUsrRow.DatJbNo
                        If Not MyUsrRow.IsDatPhNoNull Then .DatPhNo = MyUsrRow.DatPhNo
                        .DatGlNo = MyUsrRow.DatGlNo
                        If Not MyUsrRow.IsDatQntyNull Then .DatQnty = MyUsrRow.DatQnty
                        If Not MyUsrRow.IsDatDescNull Then .DatDesc = MyUsrRow.DatDesc
                        .DatMnth = MyUsrRow.DatMnth
                        .DatChNo = MyUsrRow.DatChNo
                        .DatCAct = MyUsrRow.DatCAct
                        .DatPost = False
                        .DatPaid = MyUsrRow.DatPaid
                        .DatPaidFlag = MyUsrRow.DatPaidFlag
                        .DatPaidDisc = MyUsrRow.DatPaidDisc
                        .DatARBillCat = 0
                        .DatARCustNo = 0
                        .DatARBillSelect = False
                        .DatAPRetn = False
                    End With
                    frmMain.CometDataSet.JCJTD.AddJCJTDRow(JCJTDRowExp)

                    ' A retainage line adds a second JCJTD row with the next id, carrying only the
                    ' retainage amount with DatAPRetn True and no discount or general liability.
                    ' Example: a 1000.00 line with 100.00 retained produces id n for 1000.00 and
                    ' id n+1 for 100.00.
                    If MyUsrRow.DatAPRetn = True Then
                        JCJTDDatId += 1
                        Dim JCJTDAPRows As CometDatabaseDataSet.JCJTDRow = frmMain.CometDataSet.JCJTD.NewJCJTDRow
                        With JCJTDAPRows
                            .DatSource = "AP"
                            .DatIdNo = JCJTDDatId
                            .DatVnNo = MyUsrRow.DatVnNo
                            .DatInNo = MyUsrRow.DatInNo
                            .DatType = MyUsrRow.DatType
                            .DatIDat = MyUsrRow.DatIDat
                            .DatdDat = MyUsrRow.DatdDat
                            .DatDis = MyUsrRow.DatDis
                            .DatTerm = MyUsrRow.DatTerm
                            .DatIAmt = MyUsrRow.DatIAmt
                            .DatAmnt = MyUsrRow.DatAPRetainage
                            .DatDisc = 0
                            .DatGros = MyUsrRow.DatGros
                            .DatNet = MyUsrRow.DatNet
                            .DatGenLiability = 0
                            .DatAPRetainage = MyUsrRow.DatAPRetainage
                            If Not MyUsrRow.IsDatPrnoNull Then .DatPrNo = MyUsrRow.DatPrno
                            If Not MyUsrRow.IsDatJbNoNull Then .DatJbNo = MyUsrRow.DatJbNo
                            If Not MyUsrRow.IsDatPhNoNull Then .DatPhNo = MyUsrRow.DatPhNo
                            .DatGlNo = MyUsrRow.DatGlNo
                            If Not MyUsrRow.IsDatQntyNull Then .DatQnty = MyUsrRow.DatQnty
                            ' The description for the retainage row is built from the job and cost
                            ' code numbers, as in "Retn-Job:" followed by DatPrno, a slash and
                            ' DatJbNo.
                            .DatDesc = "Retn-Job:" & CStr(MyUsrRow.DatPrno) & "/" & CStr(MyUsrRow.DatJbNo)
                            .DatMnth = MyUsrRow.DatMnth
                            .DatChNo = MyUsrRow.DatChNo
                            .DatCAct = MyUsrRow.DatCAct
                            .DatPost = False
                            .DatPaidDisc = MyUsrRow.DatPaidDisc
                            .DatPaid = MyUsrRow.DatPaid
                            .DatPaidFlag = MyUsrRow.DatPaidFlag
                            .DatARBillCat = 0
                            .DatARCustNo = 0
                            .DatARBillSelect = False
                            .DatAPRetn = True
                        End With
                        frmMain.CometDataSet.JCJTD.AddJCJTDRow(JCJTDAPRows)
                    End If

                    ' Job cost totals are updated only when the row carries a phase number; the
                    ' arguments are passed as DatPrno, DatJbNo and DatPhNo in that order.
                    If Not MyUsrRow.IsDatPhNoNull Then
                        Dim jobno, costcode, PrmKey As String
                        Dim costamount As Double
                        jobno = CStr(MyUsrRow.DatPrno)
                        costcode = CStr(MyUsrRow.DatJbNo)
                        PrmKey = CStr(MyUsrRow.DatPhNo)
                        ' macDr is True only for type 2 rows, which turns their amount negative so
                        ' the job cost falls; for type 0 the amount is added as is.
                        If macDr Then
                            costamount = CType(MyUsrRow.DatAmnt * -1, Double)
                        Else
                            costamount = CType(MyUsrRow.DatAmnt, Double)
                        End If

                        UpdateJCJPHCosts(jobno, costcode, PrmKey, costamount)
                    End If

                    ' Update JCDES for the proper phase data fields also...
                    If Not MyUsrRow.IsDatJbNoNull Then
                        Dim LedgNo As String
                        Dim jobno As String
                        Dim costcode As String
                        Dim costamount As Double
                        LedgNo = CStr(MyUsrRow.DatPrno)
                        jobno = CStr(MyUsrRow.DatJbNo)
                        costcode = CStr(MyUsrRow.DatPhNo)
                        If macDr Then
                            costamount = CType(MyUsrRow.DatAmnt * -1, Double)
                        Else
                            costamount = CType(MyUsrRow.DatAmnt, Double)
                        End If
                        UpdateJCDESCosts(LedgNo, jobno, costcode, costamount)
                    End If

                    ' Vendor running totals are kept only when the vendor exists. Rows with a
                    ' DatTerm of 50 or more also update withholding (DatDisc) and labor (DatAmnt)
                    ' month-to-date and year-to-date totals; general liability totals change only
                    ' when DatGenLiability is non-zero. Types 0 and 1 add, type 2 subtracts.
                    If Not myVendor Is Nothing Then
                    If MyUsrRow.DatTerm >= 50 Then
                        If MyUsrRow.DatType = 0 Or MyUsrRow.DatType = 1 Then
                            ' The bang syntax reads and writes APVEN columns by name through the
                            ' row's default indexer, so these lines fail at run time if a column
                            ' name is not in the table.
                            myVendor!VenWithMTD += MyUsrRow.DatDisc
                            myVendor!VenLabMTD += MyUsrRow.DatAmnt
                            myVendor!VenWithYTD += MyUsrRow.DatDisc
                            myVendor!VenLabYTD += MyUsrRow.DatAmnt

                            If MyUsrRow.DatGenLiability <> 0D Then
                                myVendor!VenGLWithMTD += MyUsrRow.DatGenLiability
                                myVendor!VenGLLabMTD += MyUsrRow.DatAmnt
                                myVendor!VenGLWithYTD += MyUsrRow.DatGenLiability
                                myVendor!VenGLLabYTD += MyUsrRow.DatAmnt
                            End If
                        ElseIf MyUsrRow.DatType = 2 Then
                            myVendor!VenWithMTD -= MyUsrRow.DatDisc
                            myVendor!VenLabMTD -= MyUsrRow.DatAmnt
                            myVendor!VenWithYTD -= MyUsrRow.DatDisc
                            myVendor!VenLabYTD -= MyUsrRow.DatAmnt

                            If MyUsrRow.DatGenLiability <> 0D Then
                                myVendor!VenGLWithMTD -= MyUsrRow.DatGenLiability
                                myVendor!VenGLLabMTD -= MyUsrRow.DatAmnt
                                myVendor!VenGLWithYTD -= MyUsrRow.DatGenLiability
                                myVendor!VenGLLabYTD -= MyUsrRow.DatAmnt
                            End If
                        End If
                    Else
                        If MyUsrRow.DatGenLiability <> 0D Then
                            If MyUsrRow.DatType = 0 Or MyUsrRow.DatType = 1 Then
                                myVendor!VenGLWithMTD += MyUsrRow.DatGenLiability
                                myVendor!VenGLLabMTD += MyUsrRow.DatAmnt
                                myVendor!VenGLWithYTD += MyUsrRow.DatGenLiability
                                myVendor!VenGLLabYTD += MyUsrRow.DatAmnt
                            ElseIf MyUsrRow.DatType = 2 Then
                                myVendor!VenGLWithMTD -= MyUsrRow.DatGenLiability
                                myVendor!VenGLLabMTD -= MyUsrRow.DatAmnt
                                myVendor!VenGLWithYTD -= MyUsrRow.DatGenLiability
                                myVendor!VenGLLabYTD -= MyUsrRow.DatAmnt
                            End If
                        End If
                    End If
                    ' The year-to-date purchase total changes on every posted row regardless of
                    ' DatTerm, going up for types 0 and 1 and down for type 2.
                    If MyUsrRow.DatType = 0 Or MyUsrRow.DatType = 1 Then
                        myVendor!VenPurYTD += MyUsrRow.DatAmnt
                    ElseIf MyUsrRow.DatType = 2 Then
                        myVendor!VenPurYTD -= MyUsrRow.DatAmnt
                    End If
                    End If
                    ' The invoice and vendor of this row are kept in class fields so the next row
                    ' can tell whether it continues the same invoice.
                    numSuccessful += 1
                    tmpInvNo = MyUsrRow.DatInNo
                    tmpVenNo = CStr(MyUsrRow.DatVnNo)
                    ' Delete only marks the temp row; the APDATTEMP Update at the end removes it
                    ' from the database, and RejectPostChanges restores it if the run fails.
                    MyUsrRow.Delete()

                Case 1 'Manual Check
                    ' A manual check row is posted by APPostManChks using the invoice number and
                    ' check number, and only when DatPaidFlag is not already set. This branch
                    ' neither deletes the row nor adds to numSuccessful.
                    VoidReckID = MyUsrRow.DatInNo
                    TempReckID = MyUsrRow.DatChNo
                    If Not MyUsrRow.DatPaidFlag Then
                        APPostManChks(VoidReckID, TempReckID)
                    End If
                    ' ManChkFailed discards the run's changes and returns before any save.
                    ' ManChkPostedAll ends the loop early, and the remaining rows are not visited,
                    ' but the check-register call and the save below still run.
                    If ManChkFailed Then
                        RejectPostChanges()
                        Exit Sub
                    End If
                    If ManChkPostedAll Then
                        Exit For
                    End If
                Case 2
                    ' Type 2 mirrors type 0 with the sign reversed: the line's G/L account is
                    ' credited and a missing account still rolls back the whole run.
                    If Not actRow Is Nothing Then
                        Dim TransAmntDeb As Double = 0.0
                        Dim PeriodBalDeb As Double = 0.0
                        getActBalanceNo = ""
                        'Increment record counter field that lines up the multiple transactions...
                        RecCounter += 1
                        ' Here a debit-nature account loses the amount and a credit-nature one
                        ' gains it. Example: 100.00 on an expense account in group 4 subtracts
                        ' 100.00 from its period balance.
                        Select Case actRow.ActGroup
                            Case 0, 4 'Asset, Expense (debit nature accounts)
                                TransAmntDeb -= CDbl(MyUsrRow.DatAmnt)
                            Case 1, 2, 3 'Liability, Revenue, Capital (credit nature accounts)
                                TransAmntDeb += CDbl(MyUsrRow.DatAmnt)
                            Case Else
                        End Select
                        getActBalanceNo = GetActBalnNo(MyUsrRow.DatIDat)
                        If getActBalanceNo <> "NoMatch" Then
                            actRow.Item(getActBalanceNo) += TransAmntDeb
                            UpdateYTDProfit(MyUsrRow.DatGlNo, CDbl(MyUsrRow.DatAmnt), False, MyUsrRow.DatIDat)
                        Else    'Posting Date is outside of Fiscal Range... don't post to SHACT
                            numOutsideFY += 1
                            If Not arrSrcOutsideFY.Contains("AP") Then arrSrcOutsideFY.Add("AP")
                            Continue For
                        End If
                        Dim SheetRowExp As CometDatabaseDataSet.SHDATRow = frmMain.CometDataSet.SHDAT.NewSHDATRow
                        With SheetRowExp
                            .DatSor = "AP"
                            .DatDate = MyUsrRow.DatIDat
                            .DatRefr = MyUsrRow.DatInNo
                            .DatAcct = MyUsrRow.DatGlNo
                            .DatDbit = 0D
                            .DatCrdt = MyUsrRow.DatAmnt
                            .DatComnt = tmpVendorName
                            .RecCounter = RecCounter
                            .PostedFrom = "APEnterInv"
                        End With
                        frmMain.CometDataSet.SHDAT.AddSHDATRow(SheetRowExp)

                        Dim BookRowExp As CometDatabaseDataSet.BRDepositsRow = frmMain.CometDataSet.BRDeposits.NewBRDepositsRow
                        With BookRowExp
                            .BRSor = "AP"
                            .BRDate = MyUsrRow.DatIDat
                            .BRRefr = MyUsrRow.DatInNo
                            .BRAcct = MyUsrRow.DatGlNo
                            .BRDbit = 0D
                            .BRCrdt = MyUsrRow.DatAmnt
                            .BRComnt = tmpVendorName
                            .BRRecCounter = RecCounter
                            .PostedFrom = "APEnterInv"
                        End With
                        frmMain.CometDataSet.BRDeposits.AddBRDepositsRow(BookRowExp)
                    Else
                        RejectPostChanges()
                        MsgBox("Vendor: " & CStr(MyUsrRow.DatVnNo) & "   " & tmpVendorName & vbCrLf & _
                            "Invoice: " & MyUsrRow.DatInNo & vbCrLf & _
                            "Error:  G/L Account '" & DT & "' Not Found." & vbCrLf & _
                            "Invoices cannot be posted until errors are corrected", _
                            MsgBoxStyle.Critical, "Validation Error")
                        Me.Cursor = Cursors.Default
                        Exit Sub
                    End If

                    ' Accounts payable is debited for type 2, so its balance moves against the
                    ' account's nature: a credit-nature AP account loses the amount.
                    If Not actRowVen Is Nothing Then
                        Dim TransAmntCrd As Double = 0.0
                        Dim PeriodBalCrd As Double = 0.0
                        getActBalanceNo = ""
                        'Increment record counter field that lines up the multiple transactions...
                        RecCounter += 1
                        Select Case MyUsrRow.DatAPRetn
                            Case 0
                                Select Case actRowVen.ActGroup
                                    Case 0, 4 'Asset, Expense (debit nature accounts)
                                        TransAmntCrd += CDbl(MyUsrRow.DatAmnt)
                                    Case 1, 2, 3 'Liability, Revenue, Capital (credit nature accounts)
                                        TransAmntCrd -= CDbl(MyUsrRow.DatAmnt)
                                    Case Else
                                        'not interested in other account groups
                                End Select
                            Case 1
                                Select Case actRowVen.ActGroup
                                    Case 0, 4 'Asset, Expense (debit nature accounts)
                                        TransAmntCrd += CDbl(MyUsrRow.DatAmnt - MyUsrRow.DatAPRetainage)
                                    Case 1, 2, 3 'Liability, Revenue, Capital (credit nature accounts)
                                        TransAmntCrd -= CDbl(MyUsrRow.DatAmnt - MyUsrRow.DatAPRetainage)
                                    Case Else
                                        'not interested in other account groups
                                End Select
                        End Select
                        'Get the proper field name to update based upon the date
                        getActBalanceNo = GetActBalnNo(MyUsrRow.DatIDat)
                        'Update the Desired fields in the SHACT Table...
                        If getActBalanceNo <> "NoMatch" Then
                            actRowVen.Item(getActBalanceNo) += TransAmntCrd
                            UpdateYTDProfit(GrossAccount, CDbl(MyUsrRow.DatAmnt), True, MyUsrRow.DatIDat)
                        Else    'Posting Date is outside of Fiscal Range... don't post to SHACT
                            numOutsideFY += 1
                            If Not arrSrcOutsideFY.Contains("AP") Then arrSrcOutsideFY.Add("AP")
                            Continue For
                        End If
                        Dim SheetRowVen As CometDatabaseDataSet.SHDATRow = frmMain.CometDataSet.SHDAT.NewSHDATRow
                        With SheetRowVen
                            .DatSor = "AP"
                            .DatDate = MyUsrRow.DatIDat
                            .DatRefr = MyUsrRow.DatInNo
                            .DatAcct = GrossAccount
                            ' Both branches write to the debit column; a negative change is
                            ' flipped so the debit is always the magnitude. Example: 100.00 on a
                            ' group 1 AP account gives a change of -100.00 and a debit of 100.00.
                            If TransAmntCrd < 0.0 Then
                                .DatDbit = CDec(TransAmntCrd * -1.0)
                                .DatCrdt = 0D
                            Else
                                .DatDbit = CDec(TransAmntCrd)
                                .DatCrdt = 0D
                            End If
                            .DatComnt = tmpVendorName
                            .RecCounter = RecCounter
                            .PostedFrom = "APEnterInv"
                        End With
                        frmMain.CometDataSet.SHDAT.AddSHDATRow(SheetRowVen)

                        Dim BookRowVen As CometDatabaseDataSet.BRDepositsRow = frmMain.CometDataSet.BRDeposits.NewBRDepositsRow
                        With BookRowVen
                            .BRSor = "AP"
                            .BRDate = MyUsrRow.DatIDat
                            .BRRefr = MyUsrRow.DatInNo
                            .BRAcct = GrossAccount
                            If TransAmntCrd < 0.0 Then
                                .BRDbit = CDec(TransAmntCrd * -1.0)
                                .BRCrdt = 0D
                            Else
                                .BRDbit = CDec(TransAmntCrd)
                                .BRCrdt = 0D
                            End If
                            .BRComnt = tmpVendorName
                            .BRRecCounter = RecCounter
                            .PostedFrom = "APEnterInv"
                        End With
                        frmMain.CometDataSet.BRDeposits.AddBRDepositsRow(BookRowVen)
                    Else
                        RejectPostChanges()
                        MsgBox("Vendor: " & CStr(MyUsrRow.DatVnNo) & "   " & tmpVendorName & vbCrLf & _
                            "Invoice: " & MyUsrRow.DatInNo & vbCrLf & _
                            "Error:  Accounts Payable G/L Account '" & GrossAccount & "' Not Found." & vbCrLf & _
                            "Invoices cannot be posted until errors are corrected", _
                            MsgBoxStyle.Critical, "Validation Error")
                        Me.Cursor = Cursors.Default
                        Exit Sub
                    End If

                    ' For type 2 the retainage account is debited with the retainage amount, and
                    ' its year-to-date update passes True, the reverse of type 0.
                    If MyUsrRow.DatAPRetn = True Then
                        If Not actRowRet Is Nothing Then
                            Dim TransAmntNet As Double = 0.0
                            Dim PeriodBalNet As Double = 0.0
                            getActBalanceNo = ""
                            'Increment record counter field that lines up the multiple transactions...
                            RecCounter += 1
                            Select Case MyUsrRow.DatAPRetn
                                Case 0
                                    Select Case actRowVen.ActGroup
                                        Case 0, 4 'Asset, Expense (debit nature accounts)
                                            TransAmntNet += CDbl(MyUsrRow.DatAmnt)
                                        Case 1, 2, 3 'Liability, Revenue, Capital (credit nature accounts)
                                            TransAmntNet -= CDbl(MyUsrRow.DatAmnt)
                                        Case Else
                                            'not interested in other account groups
                                    End Select
                                Case 1
                                    Select Case actRowVen.ActGroup
                                        Case 0, 4 'Asset, Expense (debit nature accounts)
                                            TransAmntNet += CDbl(MyUsrRow.DatAPRetainage)
                                        Case 1, 2, 3 'Liability, Revenue, Capital (credit nature accounts)
                                            TransAmntNet -= CDbl(MyUsrRow.DatAPRetainage)
                                        Case Else
                                            'not interested in other account groups
                                    End Select
                            End Select
                            'Get the proper field name to update based upon the date
                            getActBalanceNo = GetActBalnNo(MyUsrRow.DatIDat)
                            'Update the Desired fields in the SHACT Table...
                            If getActBalanceNo <> "NoMatch" Then
                                actRowRet.Item(getActBalanceNo) += TransAmntNet
                                Select Case MyUsrRow.DatAPRetn
                                    Case False
                                        UpdateYTDProfit(RetnAccount, CDbl(MyUsrRow.DatAmnt), True, MyUsrRow.DatIDat)
                                    Case DoSecondError
                                        UpdateYTDProfit(RetnAccount, CDbl(MyUsrRow.DatAPRetainage), True, MyUsrRow.DatIDat)
                                    Case Else
                                End Select
                            Else    'Posting Date is outside of Fiscal Range... don't post to SHACT
                                numOutsideFY += 1
                                If Not arrSrcOutsideFY.Contains("AP") Then arrSrcOutsideFY.Add("AP")
                                Continue For
                            End If
                            Dim SheetRowRet As CometDatabaseDataSet.SHDATRow = frmMain.CometDataSet.SHDAT.NewSHDATRow
                            With SheetRowRet
                                .DatSor = "AP"
                                .DatDate = MyUsrRow.DatIDat
                                .DatRefr = MyUsrRow.DatInNo
                                .DatAcct = RetnAccount
                                ' The retainage journal lines hold DatAPRetainage in the debit
                                ' column, the mirror of the credit posted for type 0.
                                .DatDbit = MyUsrRow.DatAPRetainage
                                .DatCrdt = 0D
                                .DatComnt = tmpVendorName
                                .RecCounter = RecCounter
                                .PostedFrom = "APEnterInv"
                            End With
                            frmMain.CometDataSet.SHDAT.AddSHDATRow(SheetRowRet)

                            Dim BookRowRet As CometDatabaseDataSet.BRDepositsRow = frmMain.CometDataSet.BRDeposits.NewBRDepositsRow
                            With BookRowRet
                                .BRSor = "AP"
                                .BRDate = MyUsrRow.DatIDat
                                .BRRefr = MyUsrRow.DatInNo
                                .BRAcct = RetnAccount
                                .BRDbit = MyUsrRow.DatAPRetainage
                                .BRCrdt = 0D
                                .BRComnt = tmpVendorName
                                .BRRecCounter = RecCounter
                                .PostedFrom = "APEnterInv"
                            End With
                            frmMain.CometDataSet.BRDeposits.AddBRDepositsRow(BookRowRet)
                        Else
                            RejectPostChanges()
                            MsgBox("Vendor: " & CStr(MyUsrRow.DatVnNo) & "   " & tmpVendorName & vbCrLf & _
                                "Invoice: " & MyUsrRow.DatInNo & vbCrLf & _
                                "Error:  Retainage G/L Account '" & RetnAccount & "' Not Found." & vbCrLf & _
                                "Invoices cannot be posted until errors are corrected", _
                                MsgBoxStyle.Critical, "Validation Error")
                            Me.Cursor = Cursors.Default
                            Exit Sub
                        End If
                    End If

                    'Posting header row to Accounts Payable Journal Ledger
                    Dim JCJTDRowCrdt As CometDatabaseDataSet.JCJTDRow = frmMain.CometDataSet.JCJTD.NewJCJTDRow
                    ' Unlike type 0, the type 2 JCJTD row stores every amount negated, so the
                    ' detail rows of both types net out when summed. Example: DatAmnt 100.00 and
                    ' DatAPRetainage 10.00 are stored as -100.00 and -10.00.
                    With JCJTDRowCrdt
                        .DatSource = "AP"
                        .DatIdNo = JCJTDDatId
                        .DatVnNo = MyUsrRow.DatVnNo
                        .DatInNo = MyUsrRow.DatInNo
                        .DatType = MyUsrRow.DatType
                        .DatIDat = MyUsrRow.DatIDat
                        .DatdDat = MyUsrRow.DatdDat
                        .DatDis = MyUsrRow.DatDis
                        .DatTerm = MyUsrRow.DatTerm
                        .DatIAmt = MyUsrRow.DatIAmt * -1
                        .DatAmnt = MyUsrRow.DatAmnt * -1
                        ' DatDisc is converted back to Single after negation so the assignment
                        ' matches the column's type.
                        If Not MyUsrRow.IsDatDiscNull Then .DatDisc = CType((MyUsrRow.DatDisc * -1), Single)
                        .DatGros = MyUsrRow.DatGros * -1
                        .DatNet = MyUsrRow.DatNet * -1
                        .DatGenLiability = MyUsrRow.DatGenLiability * -1
                        .DatAPRetainage = MyUsrRow.DatAPRetainage * -1
                        If Not MyUsrRow.IsDatPrnoNull Then .DatPrNo = MyUsrRow.DatPrno
                        If Not MyUsrRow.IsDatJbNoNull Then .DatJbNo = MyUsrRow.DatJbNo
                        If Not MyUsrRow.IsDatPhNoNull Then .DatPhNo = MyUsrRow.DatPhNo
                        .DatGlNo = MyUsrRow.DatGlNo
                        If Not MyUsrRow.IsDatQntyNull Then .DatQnty = MyUsrRow.DatQnty
                        If Not MyUsrRow.IsDatDescNull Then .DatDesc = MyUsrRow.DatDesc
                        .DatMnth = MyUsrRow.DatMnth
                        .DatChNo = MyUsrRow.DatChNo
                        .DatCAct = MyUsrRow.DatCAct
                        .DatPost = False
                        .DatPaid = MyUsrRow.DatPaid
                        .DatPaidFlag = MyUsrRow.DatPaidFlag
                        .DatPaidDisc = MyUsrRow.DatPaidDisc
                        .DatARBillCat = 0
                        .DatARCustNo = 0
                        .DatAPRetn = False
                    End With
                    frmMain.CometDataSet.JCJTD.AddJCJTDRow(JCJTDRowCrdt)

                    ' The type 2 retainage detail row uses the next line id and, like the header
                    ' row above, stores the negated amounts, including the full DatAmnt rather
                    ' than only the retainage.
                    If MyUsrRow.DatAPRetn = True Then
                        JCJTDDatId += CType(1, Short)
                        Dim JCJTDAPCrdt As CometDatabaseDataSet.JCJTDRow = frmMain.CometDataSet.JCJTD.NewJCJTDRow
                        With JCJTDAPCrdt
                            .DatSource = "AP"
                            .DatIdNo = JCJTDDatId
                            .DatVnNo = MyUsrRow.DatVnNo
                            .DatInNo = MyUsrRow.DatInNo
                            .DatType = MyUsrRow.DatType
                            .DatIDat = MyUsrRow.DatIDat
                            .DatdDat = MyUsrRow.DatdDat
                            .DatDis = MyUsrRow.DatDis
                            .DatTerm = MyUsrRow.DatTerm
                            .DatIAmt = MyUsrRow.DatIAmt * -1
                            .DatAmnt = MyUsrRow.DatAmnt * -1
                            If Not MyUsrRow.IsDatDiscNull Then .DatDisc = CType((MyUsrRow.DatDisc * -1), Single)
                            .DatGros = MyUsrRow.DatGros * -1
                            .DatNet = MyUsrRow.DatNet * -1
                            .DatGenLiability = MyUsrRow.DatGenLiability * -1
                            .DatAPRetainage = MyUsrRow.DatAPRetainage * -1
                            If Not MyUsrRow.IsDatPrnoNull Then .DatPrNo = MyUsrRow.DatPrno
                            If Not MyUsrRow.IsDatJbNoNull Then .DatJbNo = MyUsrRow.DatJbNo
                            If Not MyUsrRow.IsDatPhNoNull Then .DatPhNo = MyUsrRow.DatPhNo
                            .DatGlNo = MyUsrRow.DatGlNo
                            If Not MyUsrRow.IsDatQntyNull Then .DatQnty = MyUsrRow.DatQnty
                            .DatDesc = "Retn-Job:" & CStr(MyUsrRow.DatPrno) & "/" & CStr(MyUsrRow.DatJbNo)
                            .DatMnth = MyUsrRow.DatMnth
                            .DatChNo = MyUsrRow.DatChNo
                            .DatCAct = MyUsrRow.DatCAct
                            .DatPost = False
                            .DatPaidDisc = MyUsrRow.DatPaidDisc
                            .DatPaid = MyUsrRow.DatPaid
                            .DatPaidFlag = MyUsrRow.DatPaidFlag
                            .DatARBillCat = 0
                            .DatARCustNo = 0
                            .DatAPRetn = True
                        End With
                        frmMain.CometDataSet.JCJTD.AddJCJTDRow(JCJTDAPCrdt)
                    End If

                    ' macDr is always True in this branch, so the amounts passed to both job cost
                    ' updates are negative and reduce the job totals.
                    If Not MyUsrRow.IsDatPhNoNull Then
                        Dim jobno, costcode, PrmKey As String
                        Dim costamount As Double
                        jobno = CStr(MyUsrRow.DatPrno)
                        costcode = CStr(MyUsrRow.DatJbNo)
                        PrmKey = CStr(MyUsrRow.DatPhNo)
                        If macDr Then
                            costamount = CType(MyUsrRow.DatAmnt * -1, Double)
                        Else
                            costamount = CType(MyUsrRow.DatAmnt, Double)
                        End If

                        UpdateJCJPHCosts(jobno, costcode, PrmKey, costamount)
                    End If

                    ' Update JCDES for the proper phase data fields also...
                    If Not MyUsrRow.IsDatJbNoNull Then
                        Dim LedgNo As String
                        Dim jobno As String
                        Dim costcode As String
                        Dim costamount As Double
                        LedgNo = CStr(MyUsrRow.DatPrno)
                        jobno = CStr(MyUsrRow.DatJbNo)
                        costcode = CStr(MyUsrRow.DatPhNo)
                        If macDr Then
                            costamount = CType(MyUsrRow.DatAmnt * -1, Double)
                        Else
                            costamount = CType(MyUsrRow.DatAmnt, Double)
                        End If
                        UpdateJCDESCosts(LedgNo, jobno, costcode, costamount)
                    End If

                    ' The vendor totals follow the same rules as for type 0; with DatType 2 the
                    ' subtracting branches are the ones that run here.
                    If Not myVendor Is Nothing Then
                    If MyUsrRow.DatTerm >= 50 Then
                        If MyUsrRow.DatType = 0 Or MyUsrRow.DatType = 1 Then
                            myVendor!VenWithMTD += MyUsrRow.DatDisc
                            myVendor!VenLabMTD += MyUsrRow.DatAmnt
                            myVendor!VenWithYTD += MyUsrRow.DatDisc
                            myVendor!VenLabYTD += MyUsrRow.DatAmnt

                            If MyUsrRow.DatGenLiability <> 0D Then
                                myVendor!VenGLWithMTD += MyUsrRow.DatGenLiability
                                myVendor!VenGLLabMTD += MyUsrRow.DatAmnt
                                myVendor!VenGLWithYTD += MyUsrRow.DatGenLiability
                                myVendor!VenGLLabYTD += MyUsrRow.DatAmnt
                            End If
                        ElseIf MyUsrRow.DatType = 2 Then
                            myVendor!VenWithMTD -= MyUsrRow.DatDisc
                            myVendor!VenLabMTD -= MyUsrRow.DatAmnt
                            myVendor!VenWithYTD -= MyUsrRow.DatDisc
                            myVendor!VenLabYTD -= MyUsrRow.DatAmnt

                            If MyUsrRow.DatGenLiability <> 0D Then
                                myVendor!VenGLWithMTD -= MyUsrRow.DatGenLiability
                                myVendor!VenGLLabMTD -= MyUsrRow.DatAmnt
                                myVendor!VenGLWithYTD -= MyUsrRow.DatGenLiability
                                myVendor!VenGLLabYTD -= MyUsrRow.DatAmnt
                            End If
                        End If
                    Else
                        If MyUsrRow.DatGenLiability <> 0D Then
                            If MyUsrRow.DatType = 0 Or MyUsrRow.DatType = 1 Then
                                myVendor!VenGLWithMTD += MyUsrRow.DatGenLiability
                                myVendor!VenGLLabMTD += MyUsrRow.DatAmnt
                                myVendor!VenGLWithYTD += MyUsrRow.DatGenLiability
                                myVendor!VenGLLabYTD += MyUsrRow.DatAmnt
                            ElseIf MyUsrRow.DatType = 2 Then
                                myVendor!VenGLWithMTD -= MyUsrRow.DatGenLiability
                                myVendor!VenGLLabMTD -= MyUsrRow.DatAmnt
                                myVendor!VenGLWithYTD -= MyUsrRow.DatGenLiability
                                myVendor!VenGLLabYTD -= MyUsrRow.DatAmnt
                            End If
                        End If
                    End If
                    If MyUsrRow.DatType = 0 Or MyUsrRow.DatType = 1 Then
                        myVendor!VenPurYTD += MyUsrRow.DatAmnt
                    ElseIf MyUsrRow.DatType = 2 Then
                        myVendor!VenPurYTD -= MyUsrRow.DatAmnt
                    End If
                    End If
                    ' Only rows posted under types 0 and 2 are counted by this routine.
                    numSuccessful += 1

                    tmpInvNo = MyUsrRow.DatInNo
                    tmpVenNo = CStr(MyUsrRow.DatVnNo)
                    MyUsrRow.Delete()
            End Select
        Next
        ' The last manual check has no following row to trigger its check register entry, so it is
        ' written here after the loop, and the carried discount and general liability totals are
        ' cleared.
        If bLastRowManChk Then
            UpdateAPChkReg()
            LastRowDiscount = 0.0
            LastRowGenLiabil = 0.0
        End If
        ' UpdateAPChkReg can set ManChkFailed, so the flag is checked once more before anything is
        ' saved.
        If ManChkFailed Then
            RejectPostChanges()
            Exit Sub
        End If

        'Commit transaction, update DB and inform user of results
        Try
            modGNTableAdapters.daAPVenAdapter.Update(frmMain.CometDataSet.APVEN)
            modGNTableAdapters.daSHACTAdapter.Update(frmMain.CometDataSet.SHACT)
            modGNTableAdapters.daSHDATAdapter.Update(frmMain.CometDataSet.SHDAT)
            modGNTableAdapters.daBRDepositsAdapter.Update(frmMain.CometDataSet.BRDeposits)
            modGNTableAdapters.daJCJTDAdapter.Update(frmMain.CometDataSet.JCJTD)
            modGNTableAdapters.daJCJPHAdapter.Update(frmMain.CometDataSet.JCJPH)
            modGNTableAdapters.daJCDESAdapter.Update(frmMain.CometDataSet.JCDES)
            ' Saving APDATTEMP last sends the Delete marks on posted rows, removing them from the
            ' pending table.
            modGNTableAdapters.daAPDATTEMPAdapter.Update(frmMain.CometDataSet.APDATTEMP)
            ' AcceptChanges makes the in-memory rows match what was saved, so a later
            ' RejectPostChanges cannot undo this run.
            frmMain.CometDataSet.APVEN.AcceptChanges()
            frmMain.CometDataSet.APDATTEMP.AcceptChanges()
            frmMain.CometDataSet.SHACT.AcceptChanges()
            frmMain.CometDataSet.SHDAT.AcceptChanges()
            frmMain.CometDataSet.BRDeposits.AcceptChanges()
            frmMain.CometDataSet.JCJTD.AcceptChanges()
            frmMain.CometDataSet.JCJPH.AcceptChanges()
            frmMain.CometDataSet.JCDES.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Transaction Exception")
        End Try
        ' The summary reports the rows counted as posted and, when any were skipped for their
        ' date, how many remain held for being outside the fiscal year.
        Msg = String.Format("{0} record(s) posted successfully.", numSuccessful.ToString)
        If numOutsideFY > 0 Then  'if any were put outside the range of the current fiscal year
            arrSrcOutsideFY.Sort()
            Msg &= vbCrLf & String.Format("{0} record(s) held because Date is out of Fiscal Year.", numOutsideFY.ToString)
        End If
        MsgBox(Msg, MsgBoxStyle.Information, "Post Results")
    End Sub

    ' Discards the in-memory changes to the tables this routine saves, and the check still
    ' waiting for its register row.
    Private Sub RejectPostChanges()
        ' Clearing bLastRowManChk stops a pending check register entry from being written for a
        ' run that was rolled back. RejectChanges then, for each table, drops rows added since the
        ' last accept, restores edited values and brings back rows marked deleted, which returns
        ' the APDATTEMP rows to the pending list.
        bLastRowManChk = False
        frmMain.CometDataSet.APVEN.RejectChanges()
        frmMain.CometDataSet.APDATTEMP.RejectChanges()
        frmMain.CometDataSet.SHACT.RejectChanges()
        frmMain.CometDataSet.SHDAT.RejectChanges()
        frmMain.CometDataSet.BRDeposits.RejectChanges()
        frmMain.CometDataSet.JCJTD.RejectChanges()
        frmMain.CometDataSet.JCJPH.RejectChanges()
        frmMain.CometDataSet.JCDES.RejectChanges()
    End Sub

End Class
