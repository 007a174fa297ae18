Imports JobBooks101

''' <summary>Set-up rows the Payables jobs rest on, written straight into the company file, and user acts the forms need.</summary>
Friend Module APSetup

    ''' <summary>
    ''' Runs one SQL statement on the company database, the file the forms under test read. Rows
    ''' inserted here already exist when a form later loads its list, so each test inserts its
    ''' set-up before the double-click that opens the form.
    ''' </summary>
    Public Sub Exec(ByVal sSQL As String)
        Query(CompanyDB, sSQL)
    End Sub

    ''' <summary>Term 1 (net 30, 2% in 10 days) and vendor 1, "Acme Lumber", on it.</summary>
    Public Sub AddTermAndVendor()
        Exec("INSERT INTO APTRM (TrmNo, TrmDDay, TrmDis, TrmDays, TrmDate, TrmDesc, Trmdisc) VALUES (1, 30, 2, 10, '0', 'Net 30', '0')")
        ' VenTerm 1 points the vendor at the term inserted just above, so the term must go in
        ' first. VenType '1' is the value AnEditedVendorKeepsItsType expects an edit to keep.
        Exec("INSERT INTO APVEN (VenNo, VenName, VenAdd1, VenCity, VenSt, VenZip, VenType, VenTerm) VALUES (1, 'Acme Lumber', '1 Mill Rd', 'Salem', 'OR', '97301', '1', 1)")
    End Sub

    ''' <summary>Moves the focus into a control and on to the next, as a user tabbing through does.</summary>
    Public Sub LeaveControl(ByVal ctl As Control, ByVal nextCtl As Control)
        ctl.Focus()
        Pump(1)
        nextCtl.Focus()
        Pump(1)
    End Sub

    ''' <summary>Types into a cell of the grid's current row, as a user editing the cell does.</summary>
    Public Sub TypeInCell(ByVal grd As Janus.Windows.GridEX.GridEX, ByVal sKey As String, ByVal sText As String)
        ' Editing goes through the DataGridView inside the grid. Each of its columns carries the
        ' grid's own column in Tag, so the cell for a key is found by matching that column's Key.
        ' First throws when no column has the key, which stops the test instead of typing into
        ' another cell.
        Dim dgv As DataGridView = grd.Controls.OfType(Of DataGridView).First
        Dim col As DataGridViewColumn = dgv.Columns.Cast(Of DataGridViewColumn).First(Function(c) TypeOf c.Tag Is Janus.Windows.GridEX.GridEXColumn AndAlso CType(c.Tag, Janus.Windows.GridEX.GridEXColumn).Key = sKey)
        dgv.Focus()
        ' grd.Row is the grid's current row, so calls that follow one another fill the same line
        ' until the current row changes.
        dgv.CurrentCell = dgv(col.Index, grd.Row)
        ' Setting the current cell's Value while the grid has focus acts as the user's typing and
        ' lets the form's cell handlers react. Pump(1) then lets them finish before the next cell
        ' is typed.
        dgv.CurrentCell.Value = sText
        Pump(1)
    End Sub

End Module

''' <summary>The Payables maintenance lists: vendors, terms, worker's comp classes, recurring charges.</summary>
<Collection("UI")>
Public Class APMaintenanceTests

    <Fact>
    Public Sub AVendorIsAddedEditedAndDeleted()
        ' StartWithCompany returns the main form. Its tree views open each list, by the node's
        ' exact text.
        Dim m = StartWithCompany()
        ' The vendor detail's terms box is filled with 1, so a term 1 row must exist. Only the
        ' columns the vendor form needs are given.
        APSetup.Exec("INSERT INTO APTRM (TrmNo, TrmDDay, TrmDesc) VALUES (1, 30, 'Net 30')")
        DoubleClickNode(m.tvwAPMaint, "Vendors")
        Dim f = Forms.frmAPVendor
        ' The callback for the detail form is registered before the button that opens it is
        ' pressed. It fills the form and presses OK. Every add and edit in these tests keeps that
        ' order: register first, then click.
        OnForm(Of frmAPVendorDetail)(Sub(d)
                                         d.txtVenName.Text = "Acme Lumber"
                                         d.txtTerms.Text = "1"
                                         d.btnOK.PerformClick()
                                     End Sub)
        f.btnAdd.PerformClick()
        ' With a single vendor in the table, a SELECT without WHERE reads that vendor's row.
        Assert.Equal("Acme Lumber", Scalar(CompanyDB, "SELECT VenName FROM APVEN"))
        WatchDialogs()
        OnForm(Of frmAPVendorDetail)(Sub(d)
                                         d.txtCity.Text = "Salem"
                                         d.btnOK.PerformClick()
                                     End Sub)
        f.btnEdit.PerformClick()
        Assert.Equal("Salem", Scalar(CompanyDB, "SELECT VenCity FROM APVEN"))
        ' Row 0 is the only vendor and is checked so that Delete has a row to act on. Answer(Yes)
        ' is set before the click so that the delete confirmation gets Yes.
        f.grdEX1.GetRow(0).IsChecked = True
        Answer(MsgBoxResult.Yes)
        f.btnDelete.PerformClick()
        ' COUNT(*) comes back as a 64-bit integer, hence the 0L and the CLng.
        Assert.Equal(0L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM APVEN")))
    End Sub

    <Fact>
    Public Sub ATermIsAddedEditedAndDeleted()
        Dim m = StartWithCompany()
        DoubleClickNode(m.tvwAPMaint, "Terms")
        Dim f = Forms.frmAPTerms
        OnForm(Of frmAPTermsDetail)(Sub(d)
                                        ' Term number 5 is typed here, which is why the asserts
                                        ' below select WHERE TrmNo=5.
                                        d.txtTermNo.Text = "5"
                                        d.txtDesc.Text = "2% 10 Net 30"
                                        d.txtDueDays.Text = "30"
                                        d.txtDiscDays.Text = "10"
                                        d.txtDiscPct.Text = "2"
                                        d.btnOK.PerformClick()
                                    End Sub)
        f.btnAdd.PerformClick()
        ' || is SQLite's concatenation. Joining the fields with | checks the description, due days
        ' and discount days in one compare; the discount percent typed is not among them.
        Assert.Equal("2% 10 Net 30|30|10", Scalar(CompanyDB, "SELECT TrmDesc || '|' || TrmDDay || '|' || TrmDays FROM APTRM WHERE TrmNo=5"))
        WatchDialogs()
        OnForm(Of frmAPTermsDetail)(Sub(d)
                                        d.txtDueDays.Text = "45"
                                        d.btnOK.PerformClick()
                                    End Sub)
        f.btnEdit.PerformClick()
        Assert.Equal(45L, CLng(Scalar(CompanyDB, "SELECT TrmDDay FROM APTRM WHERE TrmNo=5")))
        ' Row 0 is term 5, the only term in the list.
        f.grdEX1.GetRow(0).IsChecked = True
        Answer(MsgBoxResult.Yes)
        f.btnDelete.PerformClick()
        Assert.Equal(0L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM APTRM")))
    End Sub

    <Fact>
    Public Sub AWorkersCompClassIsAddedEditedAndDeleted()
        Dim m = StartWithCompany()
        ' The node text must match the tree exactly, apostrophe included.
        DoubleClickNode(m.tvwAPMaint, "Worker's Comp Classes")
        Dim f = Forms.frmAPWCClass
        OnForm(Of frmAPWCClassDetail)(Sub(d)
                                          d.txtClassNo.Text = "12"
                                          d.txtDesc.Text = "Framing"
                                          d.btnOK.PerformClick()
                                      End Sub)
        f.btnAdd.PerformClick()
        ' WclClas holds the class number typed as 12.
        Assert.Equal("Framing", Scalar(CompanyDB, "SELECT WclDesc FROM APWCL WHERE WclClas=12"))
        WatchDialogs()
        OnForm(Of frmAPWCClassDetail)(Sub(d)
                                          d.txtDesc.Text = "Roofing"
                                          d.btnOK.PerformClick()
                                      End Sub)
        f.btnEdit.PerformClick()
        Assert.Equal("Roofing", Scalar(CompanyDB, "SELECT WclDesc FROM APWCL WHERE WclClas=12"))
        f.grdEX1.GetRow(0).IsChecked = True
        Answer(MsgBoxResult.Yes)
        f.btnDelete.PerformClick()
        Assert.Equal(0L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM APWCL")))
    End Sub

    <Fact>
    Public Sub ARecurringChargeIsAddedEditedAndDeleted()
        Dim m = StartWithCompany()
        ' The charge names vendor 1, so the term and the vendor are inserted before the list
        ' opens.
        APSetup.AddTermAndVendor()
        DoubleClickNode(m.tvwAPMaint, "Recurring Charges")
        Dim f = Forms.frmAPRecChgs
        OnForm(Of frmAPRecChgsDetail)(Sub(d)
                                          d.txtChargeNo.Text = "3"
                                          d.txtDesc.Text = "Truck lease"
                                          d.txtVenNo.Text = "1"
                                          ' The vendor box is left before the rest is filled, so
                                          ' the form has taken up vendor 1 first.
                                          APSetup.LeaveControl(d.txtVenNo, d.txtDesc)
                                          ' ToShortDateString writes today in the current
                                          ' culture's short date format, and that text goes into
                                          ' the date box.
                                          d.txtFirstDueDate.Text = Today.ToShortDateString
                                          d.txtNoPmts.Text = "12"
                                          d.txtAcct1.Text = "000-420-00000"
                                          d.txtAmt1.Text = "450"
                                          d.btnOK.PerformClick()
                                      End Sub)
        f.btnAdd.PerformClick()
        ' The saved row is expected to hold the description, vendor 1, RecFreq 3, 12 payments and
        ' 450 in the first amount. The test fills no frequency box, yet expects 3.
        Assert.Equal("Truck lease|1|3|12|450", Scalar(CompanyDB, "SELECT RecDesc || '|' || RecVend || '|' || RecFreq || '|' || RecNum || '|' || RecAmt1 FROM APREC WHERE RecNo=3"))
        WatchDialogs()
        OnForm(Of frmAPRecChgsDetail)(Sub(d)
                                          d.txtAmt1.Text = "475"
                                          d.btnOK.PerformClick()
                                      End Sub)
        f.btnEdit.PerformClick()
        ' RecAmt1 is read back as a floating value, so the edit to 475 is compared as 475.0.
        Assert.Equal(475.0, CDbl(Scalar(CompanyDB, "SELECT RecAmt1 FROM APREC WHERE RecNo=3")))
        f.grdEX1.GetRow(0).IsChecked = True
        Answer(MsgBoxResult.Yes)
        f.btnDelete.PerformClick()
        Assert.Equal(0L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM APREC")))
    End Sub

    ''' <summary>
    ''' Checks that an edit writes back a field it did not touch. The set-up row has type '1', and
    ''' the edit changes only the city.
    ''' </summary>
    <Fact>
    Public Sub AnEditedVendorKeepsItsType()
        Dim m = StartWithCompany()
        APSetup.AddTermAndVendor()
        DoubleClickNode(m.tvwAPMaint, "Vendors")
        OnForm(Of frmAPVendorDetail)(Sub(d)
                                         d.txtCity.Text = "Keizer"
                                         d.btnOK.PerformClick()
                                     End Sub)
        ' Opening Vendors lists vendor 1. Edit opens its detail, where the callback registered
        ' above changes the city.
        Forms.frmAPVendor.btnEdit.PerformClick()
        ' The expected text is the new city and the unchanged type 1.
        Assert.Equal("Keizer|1", Scalar(CompanyDB, "SELECT VenCity || '|' || VenType FROM APVEN"))
    End Sub

End Class

''' <summary>Invoice entry and posting, and voiding entries.</summary>
<Collection("UI")>
Public Class APEntryTests

    ''' <summary>Vendor 1, project 1's job 7 (costs to 000-420-00000) with phase 100, then Enter Invoices: INV-1 of 1000.00 for that phase, of the given type (0 invoice, 1 manual check, 2 credit memo), accepted.</summary>
    Private Function EnterInvoice(ByVal m As frmMain, Optional ByVal iType As Integer = 0) As frmAPEnterInv
        APSetup.AddTermAndVendor()
        APSetup.Exec("INSERT INTO JCPRJ (PrjNo, PrjAbr, PrjName) VALUES (1, 'OAK', 'Oak Ridge')")
        APSetup.Exec("INSERT INTO JCDES (DesPrNo, DesJbNo, DesName, DesAccount) VALUES (1, 7, 'Lot 7', '000-420-00000')")
        APSetup.Exec("INSERT INTO JCJPH (JPhPrNo, JPhJbNo, JPhPhNo, JPhDesc) VALUES (1, 7, 100, 'Framing')")
        DoubleClickNode(m.tvwAPEntry, "Enter Invoices/Manual Chks")
        Dim f = Forms.frmAPEnterInv
        ' iType picks the entry kind in cboInvType by index; TypeInvoice does the typing.
        TypeInvoice(f, "INV-1", "1000", iType)
        ' The form comes back with the invoice accepted into the batch table APDATTEMP but not
        ' posted. Each caller presses Post itself, after Answer(Yes).
        Return f
    End Function

    ''' <summary>Types one invoice of vendor 1 for phase 100 of job 7 into Enter Invoices, as a user tabs through it, and accepts it; a manual check is check 501 of the default account, dated today, without discount.</summary>
    Private Sub TypeInvoice(ByVal f As frmAPEnterInv, ByVal sInvNo As String, ByVal sAmount As String, Optional ByVal iType As Integer = 0)
        f.txtVenNo.Text = "1"
        ' The vendor box is left before the type is chosen, so the form has taken up vendor 1
        ' first.
        APSetup.LeaveControl(f.txtVenNo, f.txtInvNo)
        f.cboInvType.SelectedIndex = iType
        f.txtInvNo.Text = sInvNo
        APSetup.LeaveControl(f.txtInvNo, f.txtAmount)
        f.txtAmount.Text = sAmount
        APSetup.LeaveControl(f.txtAmount, f.grdEX1)
        If iType = 1 Then
            f.txtChkNo.Text = "501"
            f.txtChkDate.Text = Today.ToString("MM/dd/yyyy")
            APSetup.LeaveControl(f.txtChkDate, f.grdEX1)
            APSetup.TypeInCell(f.grdEX1, "DatDisc", "0")
        End If
        APSetup.TypeInCell(f.grdEX1, "DatPrno", "1")
        APSetup.TypeInCell(f.grdEX1, "DatJbNo", "7")
        APSetup.TypeInCell(f.grdEX1, "DatPhNo", "100")
        ' Accept is focused before it is clicked, so the grid loses focus first, as it does when a
        ' user clicks the button.
        f.btnAccept.Focus()
        f.btnAccept.PerformClick()
    End Sub

    ''' <summary>Void Posted Entry on vendor 1's invoice sInvNo, dated today, answered Yes.</summary>
    Private Sub VoidEntry(ByVal m As frmMain, ByVal sInvNo As String)
        ' The callback is registered before the double-click that opens Void Posted Entry. It
        ' picks vendor 1, names the invoice by text, voids as of today with Yes to the
        ' confirmation, and closes the form.
        OnForm(Of frmAPVoidInv)(Sub(d)
                                    d.txtVenNo.Text = "1"
                                    APSetup.LeaveControl(d.txtVenNo, d.cboInvoice)
                                    d.cboInvoice.Text = sInvNo
                                    d.datpkrVoidDate.Value = Today
                                    Answer(MsgBoxResult.Yes)
                                    d.btnVoid.PerformClick()
                                    d.Close()
                                End Sub)
        DoubleClickNode(m.tvwAPEntry, "Void Posted Entry")
    End Sub

    <Fact>
    Public Sub AnInvoiceForAJobIsEnteredAndPosted()
        Dim m = StartWithCompany()
        Dim f = EnterInvoice(m)
        ' Before posting, the batch line holds 1000, project 1, job 7, phase 100, the job's
        ' account and a discount of 20.0, which is term 1's 2 percent of 1000.
        Assert.Equal("1000|1|7|100|000-420-00000|20.0", Scalar(CompanyDB, "SELECT DatAmnt || '|' || DatPrno || '|' || DatJbNo || '|' || DatPhNo || '|' || DatGlNo || '|' || DatDisc FROM APDATTEMP WHERE DatInNo='INV-1'"))
        ' Answer(Yes) is set before Post so that the posting confirmation is answered.
        Answer(MsgBoxResult.Yes)
        f.btnPost.PerformClick()
        ' Messages collects the message boxes shown. "1 record(s)" counts the single invoice
        ' posted.
        Assert.Contains("1 record(s) posted successfully.", Messages)
        ' Monthly balances sit in columns named by month number, so in March this reads ActBaln3.
        Dim sBal As String = "ActBaln" & Today.Month
        Assert.Equal(1000.0, CDbl(Scalar(CompanyDB, "SELECT " & sBal & " FROM SHACT WHERE ActAcct='000-420-00000'")))
        ' Posting adds 1000 to the job's cost account and 1000 to 000-205-00000, one journal row
        ' each, as the next assert counts.
        Assert.Equal(1000.0, CDbl(Scalar(CompanyDB, "SELECT " & sBal & " FROM SHACT WHERE ActAcct='000-205-00000'")))
        Assert.Equal(2L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM SHDAT WHERE DatSor='AP' AND DatRefr='INV-1'")))
        ' The job-cost line carries the invoice with paid flag 0, because a plain invoice is still
        ' unpaid.
        Assert.Equal("1000|1|7|100|0", Scalar(CompanyDB, "SELECT DatAmnt || '|' || DatPrNo || '|' || DatJbNo || '|' || DatPhNo || '|' || DatPaidFlag FROM JCJTD WHERE DatInNo='INV-1'"))
        Assert.Equal(1000.0, CDbl(Scalar(CompanyDB, "SELECT JPhJtdD FROM JCJPH WHERE JPhPhNo=100")))
        ' The 1000 reaches the phase's job-to-date figure, the job's cost and the vendor's
        ' purchases for the year.
        Assert.Equal(1000.0, CDbl(Scalar(CompanyDB, "SELECT DesCost FROM JCDES WHERE DesJbNo=7")))
        Assert.Equal(1000.0, CDbl(Scalar(CompanyDB, "SELECT VenPurYTD FROM APVEN WHERE VenNo=1")))
        ' A successful posting leaves the batch table empty.
        Assert.Equal(0L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM APDATTEMP")))
    End Sub

    <Fact>
    Public Sub AManualCheckIsEnteredAndPostedAsPaid()
        Dim m = StartWithCompany()
        Dim f = EnterInvoice(m, 1)
        Answer(MsgBoxResult.Yes)
        f.btnPost.PerformClick()
        Assert.Contains("1 record(s) posted successfully.", Messages)
        ' DatPaidFlag<>0 gives 1 for any nonzero flag, so the compare holds whether paid is stored
        ' as 1 or -1. DatPaid 1000, check 501 and checking account 1 come from the check typed.
        Assert.Equal("1000|1|1000|501|1", Scalar(CompanyDB, "SELECT DatAmnt || '|' || (DatPaidFlag<>0) || '|' || DatPaid || '|' || DatChNo || '|' || DatCAct FROM JCJTD WHERE DatInNo='INV-1'"))
        ' The register row is expected to be account 1, check 501, today, vendor 1, gross 1000 and
        ' discount 0. substr keeps only the date part of the stored date-time.
        Assert.Equal("1|501|" & Today.ToString("yyyy-MM-dd") & "|1|1000|0", Scalar(CompanyDB, "SELECT regChkAccNo || '|' || regCheckNo || '|' || substr(regDate,1,10) || '|' || regVenNo || '|' || regGross || '|' || regDiscount FROM APCHKREG"))
        ' The invoice raises 000-205-00000 by 1000, and the check takes it back down to 0.
        ' 000-100-00000, which the check draws on, goes to -1000, and the cost account holds 1000.
        Assert.Equal("000-100-00000 -1000|000-205-00000 0|000-420-00000 1000", Scalar(CompanyDB, "SELECT group_concat(ActAcct || ' ' || ActBaln" & Today.Month & ", '|') FROM SHACT WHERE ActAcct IN ('000-100-00000', '000-205-00000', '000-420-00000')"))
        Assert.Equal("1000|1000|1000", Scalar(CompanyDB, "SELECT (SELECT JPhJtdD FROM JCJPH) || '|' || (SELECT DesCost FROM JCDES) || '|' || (SELECT VenPurYTD FROM APVEN)"))
        ' APDatTempHasRows reports on the batch table, so after a post it must find no rows.
        Assert.False(f.APDatTempHasRows())
    End Sub

    <Fact>
    Public Sub AManualChecksLineTakesTheCheckNumberAsItIsAdded()
        Dim m = StartWithCompany()
        APSetup.AddTermAndVendor()
        DoubleClickNode(m.tvwAPEntry, "Enter Invoices/Manual Chks")
        Dim f = Forms.frmAPEnterInv
        f.txtVenNo.Text = "1"
        APSetup.LeaveControl(f.txtVenNo, f.txtInvNo)
        f.cboInvType.SelectedIndex = 1
        f.txtInvNo.Text = "INV-1"
        APSetup.LeaveControl(f.txtInvNo, f.txtAmount)
        f.txtAmount.Text = "1000"
        APSetup.LeaveControl(f.txtAmount, f.grdEX1)
        f.txtChkNo.Text = "501"
        f.txtChkDate.Text = Today.ToString("MM/dd/yyyy")
        APSetup.LeaveControl(f.txtChkDate, f.grdEX1)
        APSetup.TypeInCell(f.grdEX1, "DatDisc", "0")
        f.btnAccept.Focus()
        ' Accept is only focused, never clicked. The line already holds check 501 and account 1
        ' from the header at this point, before any accept.
        Pump(1)
        Assert.Equal("501|1", f.grdEX1.GetRow(0).Cells("DatChNo").Value.ToString & "|" & f.grdEX1.GetRow(0).Cells("DatCAct").Value.ToString)
    End Sub

    <Fact>
    Public Sub AManualCheckPostsAfterAnotherCheckWasRenumbered()
        Dim m = StartWithCompany()
        ' Check 100 from this company year is put in the register and renumbered to 150 before the
        ' manual check is entered.
        APSetup.Exec("INSERT INTO APCHKREG (regChkAccNo, regCheckNo, regDate, regVenNo) VALUES (1, 100, '" & CompanyYear & "-03-01 00:00:00', 1)")
        OnForm(Of frmAPUtilChgChkNum)(Sub(d)
                                          APSetup.TypeInCell(d.grdEX1, "regCheckNo", "150")
                                          d.Close()
                                      End Sub)
        DoubleClickNode(m.tvwAPUtil, "Change Check Number")
        Dim f = EnterInvoice(m, 1)
        Answer(MsgBoxResult.Yes)
        f.btnPost.PerformClick()
        Assert.Contains("1 record(s) posted successfully.", Messages)
        ' Both checks stand in the register: the renumbered 150 and the new 501.
        Assert.Equal("150|501", Scalar(CompanyDB, "SELECT group_concat(regCheckNo, '|') FROM (SELECT regCheckNo FROM APCHKREG ORDER BY regCheckNo)"))
    End Sub

    <Fact>
    Public Sub AnInvoiceNumberAlreadyPostedForTheVendorIsRefused()
        Dim m = StartWithCompany()
        APSetup.AddTermAndVendor()
        ' INV-5 is recorded for vendor 1 both in ApDatInv and as an AP line in JCJTD.
        APSetup.Exec("INSERT INTO ApDatInv (apdatven, apdatinv) VALUES (1, 'INV-5')")
        APSetup.Exec("INSERT INTO JCJTD (DatSource, DatVnNo, DatInNo, DatAmnt) VALUES ('AP', 1, 'INV-5', 10)")
        DoubleClickNode(m.tvwAPEntry, "Enter Invoices/Manual Chks")
        Dim f = Forms.frmAPEnterInv
        f.txtVenNo.Text = "1"
        APSetup.LeaveControl(f.txtVenNo, f.txtInvNo)
        f.txtInvNo.Text = "INV-5"
        APSetup.LeaveControl(f.txtInvNo, f.txtAmount)
        ' The refusal shows when the invoice number box is left, before Accept is pressed.
        Assert.Contains("This invoice number has already been posted for this vendor." & vbCrLf & "Duplicates are not allowed.", Messages)
        Messages.Clear()
        f.btnAccept.PerformClick()
        ' After Clear, Accept shows the same refusal exactly once: the array compare allows no
        ' second message.
        Assert.Equal({"This invoice number has already been posted for this vendor." & vbCrLf & "Duplicates are not allowed."}, Messages.ToArray)
    End Sub

    <Fact>
    Public Sub AcceptWithoutAVendorNumberGetsTheFormsMessage()
        Dim m = StartWithCompany()
        DoubleClickNode(m.tvwAPEntry, "Enter Invoices/Manual Chks")
        Dim f = Forms.frmAPEnterInv
        ' With the vendor box empty, Accept's message names all three required fields together.
        f.txtVenNo.Text = ""
        f.btnAccept.PerformClick()
        Assert.Contains("Vendor Number, Invoice Number, and Amount are all requried.", Messages)
    End Sub

    <Fact>
    Public Sub AnUnpostedEntryIsVoided()
        Dim m = StartWithCompany()
        APSetup.AddTermAndVendor()
        APSetup.Exec("INSERT INTO ApDatInv (apdatven, apdatinv) VALUES (1, 'INV-2')")
        ' One unposted batch line for INV-2, with its ApDatInv row, so that Void Unposted Entry
        ' has something to list for vendor 1.
        APSetup.Exec("INSERT INTO APDATTEMP (DatVnNo, DatInNo, DatAmnt, DatGlNo, DatPost, DatOptrId) VALUES (1, 'INV-2', 250, '000-420-00000', 0, 'ADMN3')")
        OnForm(Of frmAPVoidInv)(Sub(d)
                                    d.txtVenNo.Text = "1"
                                    APSetup.LeaveControl(d.txtVenNo, d.cboInvoice)
                                    ' Index 0 is the only invoice listed for vendor 1.
                                    d.cboInvoice.SelectedIndex = 0
                                    Answer(MsgBoxResult.Yes)
                                    d.btnVoid.PerformClick()
                                    d.Close()
                                End Sub)
        DoubleClickNode(m.tvwAPEntry, "Void Unposted Entry")
        ' Voiding an unposted entry removes its batch line.
        Assert.Equal(0L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM APDATTEMP")))
    End Sub

    <Fact>
    Public Sub APostedEntryIsVoidedAndAnotherStays()
        Dim m = StartWithCompany()
        Dim f = EnterInvoice(m)
        ' A second invoice of 300 goes into the same batch, so the one Post below posts both.
        TypeInvoice(f, "INV-2", "300")
        Answer(MsgBoxResult.Yes)
        f.btnPost.PerformClick()
        VoidEntry(m, "INV-1")
        Assert.Contains("1 record(s) voided successfully.", Messages)
        ' After INV-1's void only INV-2's 300 remains. 000-205-00000 and the cost account each
        ' hold 300, and the profit account holds -300, the expense taken off profit. The expected
        ' string follows the rows' order in SHACT, not the order of the IN list.
        Assert.Equal("300|-300|300", Scalar(CompanyDB, "SELECT group_concat(ActBaln" & Today.Month & ", '|') FROM SHACT WHERE ActAcct IN ('000-205-00000', '" & m.g_CmpProfitAcc & "', '000-420-00000')"))
        Assert.Equal("000-420-00000 0 1000|000-205-00000 1000 0", Scalar(CompanyDB, "SELECT group_concat(DatAcct || ' ' || DatDbit || ' ' || DatCrdt, '|') FROM SHDAT WHERE RecCounter > 4"))
        Assert.Equal("INV-2", Scalar(CompanyDB, "SELECT group_concat(DatInNo) FROM JCJTD"))
        ' Phase, job cost and vendor purchases fall from 1300 to the 300 of INV-2.
        Assert.Equal("300|300|300", Scalar(CompanyDB, "SELECT (SELECT JPhJtdD FROM JCJPH) || '|' || (SELECT DesCost FROM JCDES) || '|' || (SELECT VenPurYTD FROM APVEN)"))
    End Sub

    <Fact>
    Public Sub APostedCreditMemoIsVoided()
        Dim m = StartWithCompany()
        Dim f = EnterInvoice(m, 2)
        ' The memo's line goes to a revenue account (group 3): the void must take back its profit and journal line as for an expense account.
        APSetup.Exec("UPDATE APDATTEMP SET DatGlNo='000-350-00000'")
        Answer(MsgBoxResult.Yes)
        f.btnPost.PerformClick()
        ' The same balance query runs before and after the void, over 000-205-00000, the profit
        ' account and the revenue account.
        Dim sBals As String = "SELECT group_concat(ActBaln" & Today.Month & ", '|') FROM SHACT WHERE ActAcct IN ('000-205-00000', '" & m.g_CmpProfitAcc & "', '000-350-00000')"
        ' Once the memo is posted, 000-205-00000 stands at -1000 and the profit and revenue
        ' accounts at 1000 each.
        Assert.Equal("-1000|1000|1000", Scalar(CompanyDB, sBals))
        VoidEntry(m, "INV-1")
        Assert.Contains("1 record(s) voided successfully.", Messages)
        Assert.Equal("0|0|0", Scalar(CompanyDB, sBals))
        ' The memo wrote two journal rows, so RecCounter above 2 picks out the void's rows: a 1000
        ' debit to 000-350-00000 and a 1000 credit to 000-205-00000.
        Assert.Equal("000-350-00000 1000 0|000-205-00000 0 1000", Scalar(CompanyDB, "SELECT group_concat(DatAcct || ' ' || DatDbit || ' ' || DatCrdt, '|') FROM SHDAT WHERE RecCounter > 2"))
        Assert.Equal(0L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM JCJTD")))
        ' Every figure the memo raised is back at 0 after the void.
        Assert.Equal("0|0|0", Scalar(CompanyDB, "SELECT (SELECT JPhJtdD FROM JCJPH) || '|' || (SELECT DesCost FROM JCDES) || '|' || (SELECT VenPurYTD FROM APVEN)"))
    End Sub

    <Fact>
    Public Sub OfThreeVoidsInARowTheTwoThatFailKeepTheirInvoicesAndTheOtherSavesOnlyItsOwn()
        Dim m = StartWithCompany()
        APSetup.AddTermAndVendor()
        ' INV-1's second line has no invoice date, so its reversal fails after the first line's.
        Dim sDate As String = "'" & Today.ToString("yyyy-MM-dd") & " 00:00:00'"
        ' Each string fills DatIdNo, DatInNo, DatAmnt and DatIDat. INV-1 has two lines of 600 and
        ' 400, INV-2 has 300, and INV-3 has 200.
        For Each sLine In {"0, 'INV-1', 600, " & sDate, "1, 'INV-1', 400, NULL", "0, 'INV-2', 300, " & sDate, "0, 'INV-3', 200, " & sDate}
            APSetup.Exec("INSERT INTO JCJTD (DatSource, DatVnNo, DatTerm, DatGlNo, DatIdNo, DatInNo, DatAmnt, DatIDat) VALUES ('AP', 1, 1, '000-420-00000', " & sLine & ")")
        Next
        ' INV-3's rows cannot be deleted, as when the database is locked.
        APSetup.Exec("CREATE TRIGGER Inv3Locked BEFORE DELETE ON JCJTD WHEN OLD.DatInNo='INV-3' BEGIN SELECT RAISE(ABORT, 'database is locked'); END")
        OnForm(Of frmAPVoidInv)(Sub(d)
                                    ' All three voids run on one open form, with the vendor
                                    ' retyped before each invoice is named.
                                    For Each sInv In {"INV-1", "INV-2", "INV-3"}
                                        d.txtVenNo.Text = "1"
                                        APSetup.LeaveControl(d.txtVenNo, d.cboVendor)
                                        d.cboInvoice.Text = sInv
                                        d.datpkrVoidDate.Value = Today
                                        Answer(MsgBoxResult.Yes)
                                        d.btnVoid.PerformClick()
                                    Next
                                    d.Close()
                                End Sub)
        DoubleClickNode(m.tvwAPEntry, "Void Posted Entry")
        ' Exactly one success message is expected: INV-2's. The two failures add none.
        Assert.Equal({"1 record(s) voided successfully."}, Messages.Where(Function(s) s.Contains("voided successfully")).ToArray)
        ' INV-1 keeps both lines although its first line's reversal had gone through. INV-3 stays
        ' because the trigger blocks its delete.
        Assert.Equal("INV-1|INV-1|INV-3", Scalar(CompanyDB, "SELECT group_concat(DatInNo, '|') FROM JCJTD"))
        ' Journal rows remain only for INV-2, so neither failed void left any rows behind.
        Assert.Equal("INV-2", Scalar(CompanyDB, "SELECT group_concat(DISTINCT DatRefr) FROM SHDAT"))
    End Sub

    <Fact>
    Public Sub TheWarningsPostPostsTheWaitingBatch()
        Dim m = StartWithCompany()
        ' Entering and then closing leaves INV-1 waiting in the batch. Reopening Enter Invoices
        ' then brings up frmAPEnterInvWarning, whose Post is answered Yes.
        EnterInvoice(m).Close()
        OnForm(Of frmAPEnterInvWarning)(Sub(d)
                                            Answer(MsgBoxResult.Yes)
                                            d.btnPost.PerformClick()
                                        End Sub)
        DoubleClickNode(m.tvwAPEntry, "Enter Invoices/Manual Chks")
        Assert.Contains("1 record(s) posted successfully.", Messages)
        ' Posting from the warning gives what Post on the entry form gives: the job-cost line, the
        ' phase and the vendor's purchases each show 1000.
        Assert.Equal("1000|1000|1000", Scalar(CompanyDB, "SELECT (SELECT DatAmnt FROM JCJTD) || '|' || (SELECT JPhJtdD FROM JCJPH) || '|' || (SELECT VenPurYTD FROM APVEN)"))
        Assert.Equal(0L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM APDATTEMP")))
    End Sub

    <Fact>
    Public Sub UnpostedEntriesBringTheWarningWhoseDeleteEmptiesTheBatch()
        Dim m = StartWithCompany()
        ' A waiting batch row, put straight into the table, is enough to bring up the warning when
        ' Enter Invoices opens.
        APSetup.Exec("INSERT INTO APDATTEMP (DatVnNo, DatInNo, DatAmnt, DatPost, DatOptrId) VALUES (1, 'INV-2', 250, 0, 'CLERK')")
        OnForm(Of frmAPEnterInvWarning)(Sub(d)
                                            Answer(MsgBoxResult.Yes)
                                            d.btnDelete.PerformClick()
                                        End Sub)
        DoubleClickNode(m.tvwAPEntry, "Enter Invoices/Manual Chks")
        ' The delete asks this confirmation before emptying the batch.
        Assert.Contains("This option deletes all invoice entries in the current batch." & vbCrLf & "Are you sure you want to delete?", Messages)
        Assert.Equal(0L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM APDATTEMP")))
        ' After the delete, the Enter Invoices form still opens.
        Assert.True(Forms.frmAPEnterInv.Visible)
    End Sub

    <Fact>
    Public Sub AnUnpaidRecurringChargeIsVoided()
        Dim m = StartWithCompany()
        APSetup.AddTermAndVendor()
        ' An unpaid AP line (flag 0) for vendor 1 with invoice number 'RecChg-3-1', the one entry
        ' that Void Unpaid Rec. Charge lists.
        APSetup.Exec("INSERT INTO JCJTD (DatSource, DatVnNo, DatInNo, DatAmnt, DatPaidFlag) VALUES ('AP', 1, 'RecChg-3-1', 450, 0)")
        OnForm(Of frmAPVoidUnpaidRec)(Sub(d)
                                          d.txtVenNo.Text = "1"
                                          APSetup.LeaveControl(d.txtVenNo, d.cboInvoice)
                                    d.cboInvoice.SelectedIndex = 0
                                          Answer(MsgBoxResult.Yes)
                                          d.btnVoid.PerformClick()
                                          d.Close()
                                      End Sub)
        DoubleClickNode(m.tvwAPEntry, "Void Unpaid Rec. Charge")
        Assert.Contains("Unpaid recurring charges voided successfully.", Messages)
        ' The void deletes the line.
        Assert.Equal(0L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM JCJTD")))
    End Sub

    <Fact>
    Public Sub AManualCheckOnAJobWithoutAPhaseIsPosted()
        Dim m = StartWithCompany()
        Dim f = EnterInvoice(m, 1)
        ' The phase is cleared on the batch line after it was accepted, so posting meets a job
        ' line without a phase.
        APSetup.Exec("UPDATE APDATTEMP SET DatPhNo=NULL")
        Answer(MsgBoxResult.Yes)
        f.btnPost.PerformClick()
        Assert.Contains("1 record(s) posted successfully.", Messages)
        ' ifnull turns the NULL phase into an empty field, so the expected text shows job 7, no
        ' phase and paid.
        Assert.Equal("1000|7||1", Scalar(CompanyDB, "SELECT DatAmnt || '|' || DatJbNo || '|' || ifnull(DatPhNo, '') || '|' || (DatPaidFlag<>0) FROM JCJTD WHERE DatInNo='INV-1'"))
        ' The job's cost and DesJtdH take the 1000, while the phase's JPhJtdD stays 0.
        Assert.Equal("1000|1000|0", Scalar(CompanyDB, "SELECT DesCost || '|' || DesJtdH || '|' || (SELECT JPhJtdD FROM JCJPH) FROM JCDES"))
        ' The register still gets check 501 for the manual check.
        Assert.Equal(1L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM APCHKREG WHERE regCheckNo=501")))
    End Sub

    <Fact>
    Public Sub AnInvoiceOfThreeLinesForAJobIsTypedWithoutAFalsePhaseMessage()
        Dim m = StartWithCompany()
        APSetup.AddTermAndVendor()
        APSetup.Exec("INSERT INTO JCPRJ (PrjNo, PrjAbr, PrjName) VALUES (1, 'OAK', 'Oak Ridge')")
        APSetup.Exec("INSERT INTO JCDES (DesPrNo, DesJbNo, DesName, DesAccount) VALUES (1, 7, 'Lot 7', '000-420-00000')")
        ' Three phases of job 7, so that each of the three lines can name a different one.
        APSetup.Exec("INSERT INTO JCJPH (JPhPrNo, JPhJbNo, JPhPhNo, JPhDesc) VALUES (1, 7, 100, 'Framing'), (1, 7, 200, 'Roofing'), (1, 7, 300, 'Siding')")
        DoubleClickNode(m.tvwAPEntry, "Enter Invoices/Manual Chks")
        Dim f = Forms.frmAPEnterInv
        f.txtVenNo.Text = "1"
        APSetup.LeaveControl(f.txtVenNo, f.txtInvNo)
        f.txtInvNo.Text = "INV-1"
        APSetup.LeaveControl(f.txtInvNo, f.txtAmount)
        f.txtAmount.Text = "1000"
        APSetup.LeaveControl(f.txtAmount, f.grdEX1)
        ' Each line: amount, project, job, phase (the third left without one); then back to the amount box, whose leaving opens the next line.
        For Each l In {({"500", "100"}), ({"300", "200"}), ({"200", ""})}
            APSetup.TypeInCell(f.grdEX1, "DatAmnt", l(0))
            APSetup.TypeInCell(f.grdEX1, "DatPrno", "1")
            APSetup.TypeInCell(f.grdEX1, "DatJbNo", "7")
            If l(1) <> "" Then APSetup.TypeInCell(f.grdEX1, "DatPhNo", l(1))
            APSetup.LeaveControl(f.txtAmount, f.grdEX1)
        Next
        ' Accept refuses the line without a phase; the focus leaves the grid (its empty new line adds nothing), then the phase is typed.
        f.btnAccept.Focus()
        f.btnAccept.PerformClick()
        ' Accept refuses only row 3, the line typed without a phase.
        Assert.Equal({"Row 3 does not meet validation.  Each row with a entered Job must have a valid Phase."}, Messages.ToArray)
        APSetup.LeaveControl(f.grdEX1, f.txtAmount)
        APSetup.TypeInCell(f.grdEX1, "DatPhNo", "300")
        Messages.Clear()
        ' The first line's phase is retyped in its cell, then + accepts the invoice.
        Dim dgv As DataGridView = f.grdEX1.Controls.OfType(Of DataGridView).First
        ' Row 0 and its phase column are made current, then BeginEdit(True) opens the editing box,
        ' whose text becomes 200.
        f.grdEX1.Row = 0
        f.grdEX1.Col = f.grdEX1.RootTable.Columns("DatPhNo").Index
        dgv.BeginEdit(True)
        dgv.EditingControl.Text = "200"
        ' OnKeyPress is protected on Control, so it is reached by reflection to raise KeyPress
        ' with '+' on the editing box.
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(dgv.EditingControl, {New KeyPressEventArgs("+"c)})
        ' Neither the retyped phase nor the accept by '+' brings up a message.
        Assert.Empty(Messages)
        ' Sorted by phase, the lines read 500 and 300 at phase 200 and 200 at phase 300. The
        ' amounts total 1000, the header amount.
        Assert.Equal("500 1 7 200|300 1 7 200|200 1 7 300", Scalar(CompanyDB, "SELECT group_concat(DatAmnt || ' ' || DatPrno || ' ' || DatJbNo || ' ' || DatPhNo, '|') FROM (SELECT * FROM APDATTEMP ORDER BY DatPhNo)"))
    End Sub

    <Fact>
    Public Sub APostingStoppedByAMissingAccountPostsEachInvoiceOnceWhenRunAgain()
        Dim m = StartWithCompany()
        Dim f = EnterInvoice(m)
        TypeInvoice(f, "INV-2", "300")
        ' Only INV-2's line gets 000-999-00000, the account the test name calls missing.
        APSetup.Exec("UPDATE APDATTEMP SET DatGlNo='000-999-00000' WHERE DatInNo='INV-2'")
        Answer(MsgBoxResult.Yes)
        f.btnPost.PerformClick()
        ' No AP journal rows exist at all, not even INV-1's, so the stopped posting left nothing
        ' behind.
        Assert.Equal(0L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM SHDAT WHERE DatSor='AP'")))
        ' Every line gets the cost account back before Post runs again.
        APSetup.Exec("UPDATE APDATTEMP SET DatGlNo='000-420-00000'")
        Answer(MsgBoxResult.Yes)
        f.btnPost.PerformClick()
        Assert.Contains("2 record(s) posted successfully.", Messages)
        ' Purchases of 1300 are 1000 plus 300, each counted once, and each invoice appears once in
        ' JCJTD.
        Assert.Equal("1300|INV-1,INV-2", Scalar(CompanyDB, "SELECT (SELECT VenPurYTD FROM APVEN) || '|' || group_concat(DatInNo) FROM (SELECT DatInNo FROM JCJTD ORDER BY DatInNo)"))
    End Sub

End Class

''' <summary>Check writing and bank reconciliation.</summary>
<Collection("UI")>
Public Class APChecksTests

    ''' <summary>Vendor 1's posted invoice INV-9 (1000.00, discount 20), selected to pay on Write Checks.</summary>
    Private Function SelectInvoiceToPay(ByVal m As frmMain) As frmAPChks
        APSetup.AddTermAndVendor()
        ' A posted AP line INV-9 dated today, on term 1, for 1000 with a discount of 20.
        APSetup.Exec("INSERT INTO JCJTD (DatSource, DatVnNo, DatInNo, DatIDat, DatTerm, DatAmnt, DatDisc, DatGlNo) VALUES ('AP', 1, 'INV-9', '" & Today.ToString("yyyy-MM-dd") & " 00:00:00', 1, 1000, 20, '000-420-00000')")
        DoubleClickNode(m.tvwAPChks, "Write Checks")
        ' The callback for the invoice selection form is registered before btnInvoices opens it.
        ' It selects every listed invoice and confirms.
        OnForm(Of frmAPChksSelInv)(Sub(d)
                                       d.btnSelectAll.PerformClick()
                                       d.btnOK.PerformClick()
                                   End Sub)
        Forms.frmAPChks.btnInvoices.PerformClick()
        Return Forms.frmAPChks
    End Function

    ''' <summary>Write Checks up to the printing (which needs a printer): the selected invoice, less its discount, is the check to write.</summary>
    <Fact>
    Public Sub SelectedInvoicesMakeUpTheChecksToWrite()
        Dim f = SelectInvoiceToPay(StartWithCompany())
        ' The checks are written from checking account 1.
        Assert.Equal(1, CInt(f.txtChkAct.Value))
        Dim rows = f.grdEX1.GetRows
        ' The grid has one top-level row with one child row for the vendor. Its net cash
        ' requirement is 1000 less the 20 discount, 980.
        Assert.Equal("Acme Lumber|980", rows.Single.GetChildRows.Single.Cells("VendorName").Value & "|" & rows.Single.GetChildRows.Single.Cells("NetCashRequirement").Value)
        Assert.Equal(980D, CDec(f.txtCashReq.Value))
        ' The selection is saved as a nonzero DatSelect on the JCJTD line.
        Assert.Equal(1L, CLng(Scalar(CompanyDB, "SELECT DatSelect<>0 FROM JCJTD")))
    End Sub

    <Fact>
    Public Sub WrittenChecksArePostedAsPaid()
        Dim m = StartWithCompany()
        ' A second vendor with invoice INV-5 for 500, discount 10. It is inserted before
        ' SelectInvoiceToPay, so Select All takes both invoices.
        APSetup.Exec("INSERT INTO APVEN (VenNo, VenName, VenTerm) VALUES (2, 'Birch Supply', 1)")
        APSetup.Exec("INSERT INTO JCJTD (DatSource, DatVnNo, DatInNo, DatIDat, DatTerm, DatAmnt, DatDisc, DatGlNo) VALUES ('AP', 2, 'INV-5', '" & Today.ToString("yyyy-MM-dd") & " 00:00:00', 1, 500, 10, '000-420-00000')")
        Dim f = SelectInvoiceToPay(m)
        ' The first check number offered, read before printing, anchors the numbers asserted
        ' below.
        Dim chkNo = CInt(f.txtChkNo.Value)
        ' The print preview is given Pump(20) to load and is then closed.
        OnForm(Of PrintPreviewDialogWithPrinterPrompt)(Sub(d)
                                                           Pump(20)
                                                           d.Close()
                                                       End Sub)
        OnForm(Of frmAPChksPost)(Sub(d) d.btnOK.PerformClick())
        Answer(MsgBoxResult.Yes)
        f.btnPrintChks.PerformClick()
        ' Ordered by vendor: vendor 1 is paid 980 on check chkNo, and vendor 2 is paid 490 (500
        ' less 10) on chkNo + 1.
        Assert.Equal("1|980|" & chkNo & ",1|490|" & chkNo + 1, Scalar(CompanyDB, "SELECT group_concat((DatPaidFlag<>0) || '|' || DatPaid || '|' || DatChNo) FROM (SELECT * FROM JCJTD ORDER BY DatVnNo)"))
        ' The register keeps gross and discount, not net: 1000 and 20, then 500 and 10.
        Assert.Equal("1|1000|20,2|500|10", Scalar(CompanyDB, "SELECT group_concat(regVenNo || '|' || regGross || '|' || regDiscount) FROM APCHKREG WHERE regCheckNo>=" & chkNo))
        ' The checking account goes down by 980 + 490, which is -1470.
        Assert.Equal(-1470.0, CDbl(Scalar(CompanyDB, "SELECT ActBaln" & Today.Month & " FROM SHACT WHERE ActAcct='000-100-00000'")))
        ' The account's next check number moves past the two checks written.
        Assert.Equal(CLng(chkNo + 2), CLng(Scalar(CompanyDB, "SELECT ChkNxt FROM APCHK WHERE ChkActNo=1")))
    End Sub

    <Fact>
    Public Sub TheBankAccountIsReconciled()
        Dim m = StartWithCompany()
        ' Three checks dated yesterday for 750, 1176 and 99.95.
        APSetup.Exec("INSERT INTO APCHKREG (regChkAccNo, regCheckNo, regDate, regVenNo, regGross, regDiscount) VALUES (1, 100, '" & Today.AddDays(-1).ToString("yyyy-MM-dd") & " 00:00:00', 1, 750, 0)")
        APSetup.Exec("INSERT INTO APCHKREG (regChkAccNo, regCheckNo, regDate, regVenNo, regGross, regDiscount) VALUES (1, 101, '" & Today.AddDays(-1).ToString("yyyy-MM-dd") & " 00:00:00', 1, 1176, 0)")
        APSetup.Exec("INSERT INTO APCHKREG (regChkAccNo, regCheckNo, regDate, regVenNo, regGross, regDiscount) VALUES (1, 102, '" & Today.AddDays(-1).ToString("yyyy-MM-dd") & " 00:00:00', 1, 99.95, 0)")
        Dim sShown As String = ""
        OnForm(Of frmBRBankRec)(Sub(d)
                                    ' Rows 0 and 2 are ticked, so the checks recap is 750 + 99.95
                                    ' = 849.95. The shown values are captured before Clear.
                                    TickRow(d.grdEXChecks, 0)
                                    TickRow(d.grdEXChecks, 2)
                                    sShown = d.grdEXChecks.RowCount & "|" & d.grdEXChecks.GetRow(2).Cells("Amount").Value & "|" & d.txtRecapChks.Value
                                    Answer(MsgBoxResult.Yes)
                                    d.btnClear.PerformClick()
                                    d.Close()
                                End Sub)
        ClickRibbon(m.cmdAPBankRec)
        ' The expected text is three rows, 99.95 in row 2's Amount, and the 849.95 recap.
        Assert.Equal("3|99.95|849.95", sShown)
        ' Cleared is stored as Jet's True, -1, which year-end's "BRClr = -1" looks for.
        Assert.Equal("-1|" & Today.ToString("yyyy-MM-dd"), Scalar(CompanyDB, "SELECT clr || '|' || substr(RecDate,1,10) FROM APCHKREG WHERE regCheckNo=102"))
        ' The unticked check 101 is not cleared and has no RecDate.
        Assert.Equal("0|", Scalar(CompanyDB, "SELECT (clr<>0) || '|' || ifnull(RecDate,'') FROM APCHKREG WHERE regCheckNo=101"))
    End Sub

    <Fact>
    Public Sub TheBankReconciliationIsPrinted()
        Dim m = StartWithCompany()
        ' A check of 1000 with a 20 discount, so its net is 980.
        APSetup.Exec("INSERT INTO APCHKREG (regChkAccNo, regCheckNo, regDate, regVenNo, regGross, regDiscount) VALUES (1, 100, '" & Today.AddDays(-1).ToString("yyyy-MM-dd") & " 00:00:00', 1, 1000, 20)")
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = Nothing
        ' This callback, for the report options form, is registered before frmBRBankRec's, whose
        ' Print opens it. It prints, keeps the viewer's report, and closes the viewer and itself.
        OnForm(Of frmBRBankRecRpt)(Sub(r)
                                       r.btnPrint.PerformClick()
                                       Pump(10)
                                       rpt = Forms.frmGNReportView.oRpt
                                       Forms.frmGNReportView.Close()
                                       r.Close()
                                   End Sub)
        OnForm(Of frmBRBankRec)(Sub(d)
                                    ' The opening balance is 5000.
                                    d.txtOpenBal.Value = 5000
                                    TickRow(d.grdEXChecks, 0)
                                    d.btnPrint.PerformClick()
                                    d.Close()
                                End Sub)
        ClickRibbon(m.cmdAPBankRec)
        Assert.EndsWith("BRSummary.rpt", rpt.FileName)
        ' The report selects register rows of checking account 1.
        Assert.Equal("{APCHKREG.RegChkAccNo} = 1 ", rpt.RecordSelectionFormula)
        Dim ff = rpt.DataDefinition.FormulaFields
        ' The ending balance is 5000 less the 980 check, 4020. The company name comes through
        ' quoted.
        Assert.Equal("'Bank Reconciliation - Summary'|'Test Builders Inc'|5000|980|4020", ff("Title").Text & "|" & ff("CmpName").Text & "|" & ff("OpenBal").Text & "|" & ff("Checks").Text & "|" & ff("EndBalance").Text)
    End Sub

    <Fact>
    Public Sub AVendorsTickSelectsItsInvoicesAndItsUntickLeavesThemUnpaid()
        Dim m = StartWithCompany()
        ' A second invoice for vendor 1 (500, discount 10), inserted before SelectInvoiceToPay so
        ' that both invoices start out selected.
        APSetup.Exec("INSERT INTO JCJTD (DatSource, DatVnNo, DatInNo, DatIDat, DatTerm, DatAmnt, DatDisc, DatGlNo) VALUES ('AP', 1, 'INV-8', '" & Today.ToString("yyyy-MM-dd") & " 00:00:00', 1, 500, 10, '000-420-00000')")
        Dim f = SelectInvoiceToPay(m)
        Dim sSelected As String = "SELECT group_concat(DatSelect<>0, '|') FROM JCJTD"
        ' Row 0 is vendor 1's row. The first tick leaves both of its invoices selected.
        TickRow(f.grdEX1, 0)
        Assert.Equal("1|1", Scalar(CompanyDB, sSelected))
        ' The second tick clears both invoices and brings the cash requirement to 0.
        TickRow(f.grdEX1, 0)
        Assert.Equal("0|0", Scalar(CompanyDB, sSelected))
        Assert.Equal(0D, CDec(f.txtCashReq.Value))
    End Sub

    <Fact>
    Public Sub TheDetailOfTheBankReconciliationSelectsTheTickedChecks()
        Dim m = StartWithCompany()
        For Each iChk In {100, 101}
            ' Two checks of 500 dated yesterday, checks 100 and 101.
            APSetup.Exec("INSERT INTO APCHKREG (regChkAccNo, regCheckNo, regDate, regVenNo, regGross) VALUES (1, " & iChk & ", '" & Today.AddDays(-1).ToString("yyyy-MM-dd") & " 00:00:00', 1, 500)")
        Next
        Dim sFormula As String = ""
        OnForm(Of frmBRBankRecRpt)(Sub(r)
                                       ' The detail option makes the selection formula name the
                                       ' ticked checks.
                                       r.btnDetail.Checked = True
                                       r.btnPrint.PerformClick()
                                       Pump(10)
                                       sFormula = Forms.frmGNReportView.oRpt.RecordSelectionFormula
                                       Forms.frmGNReportView.Close()
                                       r.Close()
                                   End Sub)
        OnForm(Of frmBRBankRec)(Sub(d)
                                    TickRow(d.grdEXChecks, 0)
                                    TickRow(d.grdEXChecks, 1)
                                    d.btnPrint.PerformClick()
                                    d.Close()
                                End Sub)
        ClickRibbon(m.cmdAPBankRec)
        ' The formula ends with both ticked check numbers, each as a quoted string.
        Assert.EndsWith("' AND ({BRDeposits.BRRefr} in ['100','101'])", sFormula)
    End Sub

End Class

''' <summary>The Payables utilities.</summary>
<Collection("UI")>
Public Class APUtilityTests

    <Fact>
    Public Sub ClearVendorBalancesZeroesTheMonthsWorkersComp()
        Dim m = StartWithCompany()
        APSetup.AddTermAndVendor()
        ' Month figures of 500 and 40 and a year figure of 900.
        APSetup.Exec("UPDATE APVEN SET VenWithMTD=500, VenLabMTD=40, VenWithYTD=900")
        OnForm(Of frmAPUtilClrVenBal)(Sub(d)
                                          Answer(MsgBoxResult.Yes)
                                          d.btnOK.PerformClick()
                                          d.Close()
                                      End Sub)
        DoubleClickNode(m.tvwAPUtil, "Clear Vendor Balances")
        ' The month figures go to 0, and the year figure stays at 900.
        Assert.Equal("0|0|900", Scalar(CompanyDB, "SELECT VenWithMTD || '|' || VenLabMTD || '|' || VenWithYTD FROM APVEN"))
    End Sub

    <Fact>
    Public Sub ClearCheckHistoryDeletesTheYearsChecks()
        Dim m = StartWithCompany()
        ' One check in the company year and one, number 90, in the year before.
        APSetup.Exec("INSERT INTO APCHKREG (regChkAccNo, regCheckNo, regDate, regVenNo) VALUES (1, 100, '" & CompanyYear & "-03-01 00:00:00', 1)")
        APSetup.Exec("INSERT INTO APCHKREG (regChkAccNo, regCheckNo, regDate, regVenNo) VALUES (1, 90, '" & (CInt(CompanyYear) - 1) & "-03-01 00:00:00', 1)")
        OnForm(Of frmAPUtilClrChkHist)(Sub(d)
                                           d.txtYear.Text = CompanyYear
                                           Answer(MsgBoxResult.Yes)
                                           d.btnOK.PerformClick()
                                           d.Close()
                                       End Sub)
        DoubleClickNode(m.tvwAPUtil, "Clear Check History")
        ' Clearing the company year leaves only the earlier check, 90.
        Assert.Equal(90L, CLng(Scalar(CompanyDB, "SELECT group_concat(regCheckNo) FROM APCHKREG")))
    End Sub

    <Fact>
    Public Sub ChangeCheckNumberRenumbersTheCheckAndItsInvoices()
        Dim m = StartWithCompany()
        APSetup.AddTermAndVendor()
        ' Vendor 2, Birch Supply, has a check 100 of its own, from checking account 2.
        APSetup.Exec("INSERT INTO APVEN (VenNo, VenName) VALUES (2, 'Birch Supply')")
        ' Check 100 exists on account 1 for vendor 1 and also on account 2 for vendor 2.
        APSetup.Exec("INSERT INTO APCHKREG (regChkAccNo, regCheckNo, regDate, regVenNo) VALUES (1, 100, '" & CompanyYear & "-03-01 00:00:00', 1)")
        APSetup.Exec("INSERT INTO APCHKREG (regChkAccNo, regCheckNo, regDate, regVenNo) VALUES (2, 100, '" & CompanyYear & "-03-02 00:00:00', 2)")
        ' Vendor 1's paid invoice sits on check 100 of account 1, the row the rename must follow.
        APSetup.Exec("INSERT INTO JCJTD (DatSource, DatVnNo, DatInNo, DatChNo, DatCAct, DatPaidFlag) VALUES ('AP', 1, 'INV-3', 100, 1, -1)")
        ' Three journal rows refer to 100. Rows 1 and 3 are on the same account and differ only in
        ' the vendor name in DatComnt.
        For Each sLine In {"1, '000-100-00000', 'Acme Lumber'", "2, '000-205-00000', 'Acme Lumber'", "3, '000-100-00000', 'Birch Supply'"}
            APSetup.Exec("INSERT INTO SHDAT (DatSor, DatRefr, RecCounter, DatAcct, DatComnt) VALUES ('AP', '100', " & sLine & ")")
        Next
        OnForm(Of frmAPUtilChgChkNum)(Sub(d)
                                          ' Typing goes into the current row, which the asserts
                                          ' show to be account 1's check.
                                          APSetup.TypeInCell(d.grdEX1, "regCheckNo", "150")
                                          d.Close()
                                      End Sub)
        DoubleClickNode(m.tvwAPUtil, "Change Check Number")
        ' Ordered by account: 150 for account 1, while account 2's check keeps 100.
        Assert.Equal("150|100", Scalar(CompanyDB, "SELECT group_concat(regCheckNo, '|') FROM (SELECT regCheckNo FROM APCHKREG ORDER BY regChkAccNo)"))
        Assert.Equal(150L, CLng(Scalar(CompanyDB, "SELECT DatChNo FROM JCJTD")))
        ' Rows 1 and 2, which carry vendor 1's name, take 150. Row 3 keeps 100 even though it is
        ' on row 1's account.
        Assert.Equal("150|150|100", Scalar(CompanyDB, "SELECT group_concat(DatRefr, '|') FROM (SELECT DatRefr FROM SHDAT ORDER BY RecCounter)"))
    End Sub

    <Fact>
    Public Sub DeleteVoidedCheckRemovesTheTickedVoidCheck()
        Dim m = StartWithCompany()
        ' regVoid -1 marks check 100 as voided; check 101 has 0.
        APSetup.Exec("INSERT INTO APCHKREG (regChkAccNo, regCheckNo, regDate, regVenNo, regVoid) VALUES (1, 100, '" & CompanyYear & "-03-01 00:00:00', 1, -1)")
        APSetup.Exec("INSERT INTO APCHKREG (regChkAccNo, regCheckNo, regDate, regVenNo, regVoid) VALUES (1, 101, '" & CompanyYear & "-03-01 00:00:00', 1, 0)")
        OnForm(Of frmAPUtilDelVoidChk)(Sub(d)
                                           d.grdEX1.GetRow(0).IsChecked = True
                                           Answer(MsgBoxResult.Yes)
                                           d.btnDelete.PerformClick()
                                           d.Close()
                                       End Sub)
        DoubleClickNode(m.tvwAPUtil, "Delete Voided Check")
        Assert.Equal(101L, CLng(Scalar(CompanyDB, "SELECT group_concat(regCheckNo) FROM APCHKREG")))
    End Sub

    <Fact>
    Public Sub ACheckNumberChangedTwiceTakesTheSecondNumber()
        Dim m = StartWithCompany()
        APSetup.Exec("INSERT INTO APCHKREG (regChkAccNo, regCheckNo, regDate, regVenNo) VALUES (1, 100, '" & CompanyYear & "-03-01 00:00:00', 1)")
        APSetup.Exec("INSERT INTO JCJTD (DatSource, DatVnNo, DatInNo, DatChNo, DatCAct, DatPaidFlag) VALUES ('AP', 1, 'INV-3', 100, 1, -1)")
        OnForm(Of frmAPUtilChgChkNum)(Sub(d)
                                          APSetup.TypeInCell(d.grdEX1, "regCheckNo", "150")
                                          ' The second number is typed into the same cell, after
                                          ' the first was already stored.
                                          APSetup.TypeInCell(d.grdEX1, "regCheckNo", "175")
                                          d.Close()
                                      End Sub)
        DoubleClickNode(m.tvwAPUtil, "Change Check Number")
        ' Register and invoice both end at 175, so the second change finds its rows by the first
        ' new number.
        Assert.Equal("175|175", Scalar(CompanyDB, "SELECT (SELECT regCheckNo FROM APCHKREG) || '|' || (SELECT DatChNo FROM JCJTD)"))
    End Sub

End Class

''' <summary>The Payables reports: each form hands its report and formulas to the report viewer.</summary>
<Collection("UI")>
Public Class APReportTests

    ''' <summary>
    ''' Each case opens a report entry, presses OK on its options form, and checks the report file
    ''' and the two formulas that reach the viewer.
    ''' </summary>
    <Theory>
    <InlineData("Open Item Aging", "APOpnitemAlph.rpt", "Open Item Aging - Detail by Name")>
    <InlineData("Check Register", "APChkRgSum.rpt", "Check Register Report - Summary")>
    <InlineData("Vendor Lists", "APVenlst.rpt", "Vendor List Report")>
    <InlineData("Worker's Comp Insurance", "APWrkComp.rpt", "Worker's Compensation Insurance")>
    <InlineData("Worker's Comp Status", "APWrkInsStatus.rpt", "Worker's Compensation Ins. Status")>
    <InlineData("General Liability Insurance", "APGenLiabIns.rpt", "General Liability Insurance")>
    <InlineData("General Liability Status", "APGenLiabStatus.rpt", "General Liability Insurance Status")>
    <InlineData("Sub. Payment Summary", "APVenPmtSum.rpt", "Subcontractor Payment Summary")>
    <InlineData("Cash Flow Forecast", "APCash.rpt", "Cash Flow Forecast")>
    <InlineData("1099 Processing", "AP1099Preview.rpt", "1099 Preview")>
    Public Sub AReportReachesTheViewer(ByVal sEntry As String, ByVal sReport As String, ByVal sTitle As String)
        Dim m = StartWithCompany()
        APSetup.AddTermAndVendor()
        ' The company's federal ID, kept in the main database, is filled in for every case.
        Query(MainDB, "UPDATE SHCMP SET CmpFedId='12-3456789'")
        ' Registered for Form, the callback takes the options form of each entry. It presses the
        ' btnOK found by name among nested controls, then closes the form if it is still showing.
        OnForm(Of Form)(Sub(d)
                            CType(d.Controls.Find("btnOK", True)(0), Button).PerformClick()
                            If d.Visible Then d.Close()
                        End Sub)
        DoubleClickNode(m.tvwAPReports, sEntry)
        ' Pump(10) gives the viewer time to load its report before oRpt is read.
        Pump(10)
        Dim rpt = Forms.frmGNReportView.oRpt
        Assert.EndsWith(sReport, rpt.FileName)
        ' Formula text is a report string literal, hence the quotes around the expected title.
        Assert.Equal("'" & sTitle & "'", rpt.DataDefinition.FormulaFields("Title").Text)
        Assert.Equal("'Test Builders Inc'", rpt.DataDefinition.FormulaFields("CmpName").Text)
    End Sub

    <Fact>
    Public Sub TheCheckRegisterSummaryFromOneCheckNumberSelectsThatCheckOnly()
        Dim m = StartWithCompany()
        OnForm(Of frmAPRptChkReg)(Sub(d)
                                      ' Only the lower check number is given. The expected formula
                                      ' then tests equality with 100.
                                      d.txtChkFrom.Text = "100"
                                      d.btnOK.PerformClick()
                                      If d.Visible Then d.Close()
                                  End Sub)
        DoubleClickNode(m.tvwAPReports, "Check Register")
        Pump(10)
        Assert.Equal("{APChkReg.regCheckNo} =100", Forms.frmGNReportView.oRpt.RecordSelectionFormula.Trim)
    End Sub

    <Fact>
    Public Sub TheJTDDetailsOfTheRibbonReachTheViewerWithTheJobCostTitle()
        Dim m = StartWithCompany()
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = Nothing
        ' The callback for the job-to-date options form presses OK, keeps the viewer's report, and
        ' closes the viewer and the form.
        OnForm(Of frmJCRptJTD)(Sub(d)
                                   d.btnOK.PerformClick()
                                   Pump(10)
                                   rpt = Forms.frmGNReportView.oRpt
                                   Forms.frmGNReportView.Close()
                                   d.Close()
                               End Sub)
        ClickRibbon(m.cmdAPJTDDetails)
        ' OnItemClicked is protected on ToolStrip, so reflection raises the popup menu item's
        ' click as a user's click does.
        Dim it = m.PopupMenu.Items.Cast(Of ToolStripItem).First(Function(x) x.Text = "Vendor Audit Summary")
        GetType(ToolStrip).GetMethod("OnItemClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(m.PopupMenu, {New ToolStripItemClickedEventArgs(it)})
        Pump()
        Assert.EndsWith("JcJtdSumVend.rpt", rpt.FileName)
        ' For this report, the title arrives as the single value of the Title parameter.
        Assert.Equal("Job to Date Cost - Vendor Audit Summary - All Items", CStr(rpt.DataDefinition.ParameterFields("Title").CurrentValues.Cast(Of CrystalDecisions.Shared.ParameterDiscreteValue).Single.Value))
        ' The report has no formula fields.
        Assert.Empty(rpt.DataDefinition.FormulaFields)
        ' g_FromPopupMenu is back to False once the report has run.
        Assert.False(m.g_FromPopupMenu)
    End Sub

    <Fact>
    Public Sub TheCashFlowForecastTotalsOpenInvoicesToTheCent()
        Dim m = StartWithCompany()
        ' Two open invoices due today: 250.40 with no discount, and 100.30 with a 0.50 discount.
        For Each sInv In {"'INV-1', 250.40, 0", "'INV-2', 100.30, 0.50"}
            APSetup.Exec("INSERT INTO JCJTD (DatSource, DatVnNo, DatDDat, DatInNo, DatAmnt, DatDisc) VALUES ('AP', 1, '" & Today.ToString("yyyy-MM-dd") & " 00:00:00', " & sInv & ")")
        Next
        OnForm(Of frmAPRptCashFlow)(Sub(d)
                                        d.btnOK.PerformClick()
                                        d.Close()
                                    End Sub)
        DoubleClickNode(m.tvwAPReports, "Cash Flow Forecast")
        Pump(10)
        ' 250.40 + 100.30 - 0.50 = 350.20. Assert.Equal with precision 2 rounds both values to two
        ' decimals before comparing.
        Assert.Equal(350.2, CDbl(Forms.frmGNReportView.oRpt.DataDefinition.FormulaFields("Formula3").Text), 2)
    End Sub

End Class
