' Keeps an accounts-payable invoice entry form's detail grid and its totals panel in step.
' GetBalances sums the grid rows into the form-level InvTotal fields. UpdateTotals shows those
' sums, colours the panel by whether they match the entered invoice amount and sets InBalance. It
' then clears the sums and, for the current row, runs the phase estimate check through
' CheckPhaseEstJC. Leaving the amount box starts the first detail line by loading and binding
' APDATTEMP, and each row added to the grid is stamped with the invoice header values before the
' totals are recomputed.
Imports Janus.Windows.GridEX
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient

Partial Public Class frmAPEnterInv
    Inherits System.Windows.Forms.Form

#Region "Variable Declarations"

#End Region

    ''' <summary>
    ''' Rebuilds the five InvTotal fields from scratch by walking every grid row. Each row's values
    ''' are rounded to two places before being added, so the totals are sums of rounded amounts.
    ''' Gross reads the cell Value and treats DBNull as zero, while general liability and retainage
    ''' read the cell Text and treat an empty string as zero.
    ''' </summary>
    Private Sub GetBalances()
        ' The totals must start at zero because the loop only adds to them. UpdateTotals also
        ' zeroes them after use, so between calls they carry no running state.
        InvTotalGross = 0.0
        InvTotalWC = 0.0
        InvTotalDisc = 0.0
        InvTotalGenLiab = 0.0
        InvTotalRetainage = 0.0


        ' Discount and workers' comp are held as Double while the other amounts are Decimal. Each
        ' is reassigned on every row, so no value carries over from a previous row.
        Dim TmpDisc As Double
        Dim TmpGenLiab As Decimal
        Dim TmpGross As Decimal
        Dim TmpRet As Decimal
        Dim TmpWC As Double

        For Each gridrow As Janus.Windows.GridEX.GridEXRow In Me.grdEX1.GetRows()

            If IsDBNull(gridrow.Cells("DatAmnt").Value) = True Then
                TmpGross = 0
            Else
                TmpGross = Math.Round(gridrow.Cells("DatAmnt").Value, 2)
            End If

            If Not IsDBNull(gridrow.Cells("DatDisc").Value) And Not IsDBNull(gridrow.Cells("DatTerm").Value) Then
                ' A term of 50 or more books the row's DatDisc amount as workers' comp; any lower
                ' term books it as a discount. A row only ever adds to one of the two totals. Both
                ' DatDisc and DatTerm must be non-null for the row to add to either.
                If gridrow.Cells("DatTerm").Value >= 50 Then
                    ' The cell Text is parsed with CDec and rounded as a Decimal before converting
                    ' to Double; for example, text 12.345 rounds to 12.34 under Decimal's default
                    ' half-to-even rule.
                    TmpWC = Convert.ToDouble(Math.Round(CDec(gridrow.Cells("DatDisc").Text), 2))
                    TmpDisc = 0

                Else
                    TmpDisc = Convert.ToDouble(Math.Round(CDec(gridrow.Cells("DatDisc").Text), 2))
                    TmpWC = 0
                End If
            Else
                TmpDisc = 0
                TmpWC = 0
            End If

            If gridrow.Cells("DatGenLiability").Text = String.Empty Then
                TmpGenLiab = 0
            Else
                TmpGenLiab = Math.Round(CDec(gridrow.Cells("DatGenLiability").Text), 2)
            End If

            If gridrow.Cells("DatAPRetainage").Text = String.Empty Then
                TmpRet = 0
            Else
                ' Explicit half-to-even rounding: 7.125 becomes 7.12 and 7.135 becomes 7.14.
                TmpRet = Math.Round(CDec(gridrow.Cells("DatAPRetainage").Text), 2, MidpointRounding.ToEven)
            End If

            ' Every row adds to all five totals; a row whose cells were empty or null contributes
            ' zero.
            InvTotalGross = InvTotalGross + TmpGross
            InvTotalWC = InvTotalWC + TmpWC
            InvTotalDisc = InvTotalDisc + TmpDisc
            InvTotalGenLiab = InvTotalGenLiab + TmpGenLiab
            InvTotalRetainage = InvTotalRetainage + TmpRet

        Next

    End Sub
    ''' <summary>
    ''' Refreshes the totals panel and then the job-cost estimate display for the current row. It
    ''' should run after any change to grid amounts or to txtAmount, because InBalance is set here
    ''' from the comparison.
    ''' </summary>
    Private Sub UpdateTotals()
        GetBalances()
        txtGross.Value = InvTotalGross
        txtWrkComp.Value = InvTotalWC
        txtDiscount.Value = InvTotalDisc
        txtGenLiab.Value = InvTotalGenLiab
        txtRetainage.Value = InvTotalRetainage
        ' Net leaves retainage out: gross 1000, workers' comp 20, discount 10 and general
        ' liability 5 give net 965 even when retainage is 50.
        txtNet.Value = txtGross.Value - txtWrkComp.Value - txtDiscount.Value - txtGenLiab.Value


        ' For invoice types other than index 1, the entered amount must equal gross, so an amount
        ' of 1000 with the figures above turns the panel green. For index 1 the amount must equal
        ' net instead, so 965 would be needed.
        If cboInvType.SelectedIndex <> 1 Then ' Not a writeoff
            If txtGross.Value = txtAmount.Value Then
                ' All six total boxes are coloured together: green with white text on a match,
                ' light gray with black text on a mismatch, with InBalance set to match.
                txtGross.BackColor = Color.Green
                txtDiscount.BackColor = Color.Green
                txtWrkComp.BackColor = Color.Green
                txtGenLiab.BackColor = Color.Green
                txtRetainage.BackColor = Color.Green
                txtNet.BackColor = Color.Green

                txtGross.ForeColor = Color.White
                txtDiscount.ForeColor = Color.White
                txtWrkComp.ForeColor = Color.White
                txtGenLiab.ForeColor = Color.White
                txtRetainage.ForeColor = Color.White
                txtNet.ForeColor = Color.White
                InBalance = True
            Else
                txtGross.BackColor = Color.LightGray
                txtDiscount.BackColor = Color.LightGray
                txtWrkComp.BackColor = Color.LightGray
                txtGenLiab.BackColor = Color.LightGray
                txtRetainage.BackColor = Color.LightGray
                txtNet.BackColor = Color.LightGray

                txtGross.ForeColor = Color.Black
                txtDiscount.ForeColor = Color.Black
                txtWrkComp.ForeColor = Color.Black
                txtGenLiab.ForeColor = Color.Black
                txtRetainage.ForeColor = Color.Black
                txtNet.ForeColor = Color.Black
                InBalance = False
            End If
        Else
            ' A write off - amount is the net, not the gross
            If txtNet.Value = txtAmount.Value Then
                txtGross.BackColor = Color.Green
                txtDiscount.BackColor = Color.Green
                txtWrkComp.BackColor = Color.Green
                txtGenLiab.BackColor = Color.Green
                txtRetainage.BackColor = Color.Green
                txtNet.BackColor = Color.Green

                txtGross.ForeColor = Color.White
                txtDiscount.ForeColor = Color.White
                txtWrkComp.ForeColor = Color.White
                txtGenLiab.ForeColor = Color.White
                txtRetainage.ForeColor = Color.White
                txtNet.ForeColor = Color.White
                InBalance = True
            Else
                txtGross.BackColor = Color.LightGray
                txtDiscount.BackColor = Color.LightGray
                txtWrkComp.BackColor = Color.LightGray
                txtGenLiab.BackColor = Color.LightGray
                txtRetainage.BackColor = Color.LightGray
                txtNet.BackColor = Color.LightGray

                txtGross.ForeColor = Color.Black
                txtDiscount.ForeColor = Color.Black
                txtWrkComp.ForeColor = Color.Black
                txtGenLiab.ForeColor = Color.Black
                txtRetainage.ForeColor = Color.Black
                txtNet.ForeColor = Color.Black
                InBalance = False
            End If

        End If
        ' The totals are zeroed again once copied into the text boxes, so afterwards the displayed
        ' values, not these fields, hold the result.
        InvTotalGross = 0.0
        InvTotalWC = 0.0
        InvTotalDisc = 0.0
        InvTotalGenLiab = 0.0
        InvTotalRetainage = 0.0

        ' With no current row, the estimate, cost and variance boxes keep whatever they showed
        ' before. Otherwise project, job, phase and amount are checked in that order. The first
        ' one that is DBNull, empty or zero clears estimate, job-to-date cost and variance, hides
        ' txtMsgBox3 and leaves the method.
        If Not Me.grdEX1.CurrentRow Is Nothing Then
            If Not IsDBNull(Me.grdEX1.CurrentRow.Cells("DatPrno").Value) Then
                If Not Me.grdEX1.CurrentRow.Cells("DatPrno").Text = String.Empty Then
                    ' The cell text is converted to a number for this comparison, so text such as
                    ' 0.00 also counts as zero.
                    If Me.grdEX1.CurrentRow.Cells("DatPrNo").Text = 0 Then
                        Me.txtEstimate.Value = 0.0
                        Me.txtJTDCost.Value = 0.0
                        Me.txtVariance.Value = 0.0
                        Me.txtMsgBox3.Text = ""
                        Me.txtMsgBox3.Visible = False
                        Exit Sub
                    End If
                Else
                    Me.txtEstimate.Value = 0.0
                    Me.txtJTDCost.Value = 0.0
                    Me.txtVariance.Value = 0.0
                    Me.txtMsgBox3.Text = ""
                    Me.txtMsgBox3.Visible = False
                    Exit Sub
                End If
            Else
                Me.txtEstimate.Value = 0.0
                Me.txtJTDCost.Value = 0.0
                Me.txtVariance.Value = 0.0
                Me.txtMsgBox3.Text = ""
                Me.txtMsgBox3.Visible = False
                Exit Sub
            End If
            If Not Me.grdEX1.CurrentRow.Cells("DatJbNo").Value Is DBNull.Value Then
                If Not Me.grdEX1.CurrentRow.Cells("DatJbNo").Text = String.Empty Then
                    If Me.grdEX1.CurrentRow.Cells("DatJbNo").Text = 0 Then
                        Me.txtEstimate.Value = 0.0
                        Me.txtJTDCost.Value = 0.0
                        Me.txtVariance.Value = 0.0
                        Me.txtMsgBox3.Text = ""
                        Me.txtMsgBox3.Visible = False
                        Exit Sub
                    End If
                Else
                    Me.txtEstimate.Value = 0.0
                    Me.txtJTDCost.Value = 0.0
                    Me.txtVariance.Value = 0.0
                    Me.txtMsgBox3.Text = ""
                    Me.txtMsgBox3.Visible = False
                    Exit Sub
                End If
            Else
                Me.txtEstimate.Value = 0.0
                Me.txtJTDCost.Value = 0.0
                Me.txtVariance.Value = 0.0
                Me.txtMsgBox3.Text = ""
                Me.txtMsgBox3.Visible = False
                Exit Sub
            End If
            If Not Me.grdEX1.CurrentRow.Cells("DatPhNo").Value Is DBNull.Value Then
                If Not Me.grdEX1.CurrentRow.Cells("DatPhNo").Text = String.Empty Then
                    If Me.grdEX1.CurrentRow.Cells("DatPhNo").Text = 0 Then
                        Me.txtEstimate.Value = 0.0
                        Me.txtJTDCost.Value = 0.0
                        Me.txtVariance.Value = 0.0
                        Me.txtMsgBox3.Text = ""
                        Me.txtMsgBox3.Visible = False
                        Exit Sub
                    End If
                Else
                    Me.txtEstimate.Value = 0.0
                    Me.txtJTDCost.Value = 0.0
                    Me.txtVariance.Value = 0.0
                    Me.txtMsgBox3.Text = ""
                    Me.txtMsgBox3.Visible = False
                    Exit Sub
                End If
            Else
                Me.txtEstimate.Value = 0.0
                Me.txtJTDCost.Value = 0.0
                Me.txtVariance.Value = 0.0
                Me.txtMsgBox3.Text = ""
                Me.txtMsgBox3.Visible = False
                Exit Sub
            End If
            If Not Me.grdEX1.CurrentRow.Cells("DatAmnt").Value Is DBNull.Value Then
                If Not Me.grdEX1.CurrentRow.Cells("DatAmnt").Text = String.Empty Then
                    If Me.grdEX1.CurrentRow.Cells("DatAmnt").Text = 0 Then
                        Me.txtEstimate.Value = 0.0
                        Me.txtJTDCost.Value = 0.0
                        Me.txtVariance.Value = 0.0
                        Me.txtMsgBox3.Text = ""
                        Me.txtMsgBox3.Visible = False
                        Exit Sub
                    End If
                Else
                    Me.txtEstimate.Value = 0.0
                    Me.txtJTDCost.Value = 0.0
                    Me.txtVariance.Value = 0.0
                    Me.txtMsgBox3.Text = ""
                    Me.txtMsgBox3.Visible = False
                    Exit Sub
                End If
            Else
                Me.txtEstimate.Value = 0.0
                Me.txtJTDCost.Value = 0.0
                Me.txtVariance.Value = 0.0
                Me.txtMsgBox3.Text = ""
                Me.txtMsgBox3.Visible = False
                Exit Sub
            End If
            ' Reached only when all four cells hold non-zero values. For example, project 12, job
            ' 3, phase 1 and amount text 250.00 call CheckPhaseEstJC(12, 3, 1, 250.0). Project,
            ' job and phase come from the cell Value and the amount from its Text, each converted
            ' before the call.
            Dim TmpCost As String, TmpPrNo As String, TmpJbNo As String, TmpPhNo As String
            TmpPrNo = Me.grdEX1.CurrentRow.Cells("DatPrno").Value
            TmpJbNo = Me.grdEX1.CurrentRow.Cells("DatJbNo").Value
            TmpPhNo = Me.grdEX1.CurrentRow.Cells("DatPhNo").Value
            TmpCost = Me.grdEX1.CurrentRow.Cells("DatAmnt").Text
            CheckPhaseEstJC(CInt(TmpPrNo), CInt(TmpJbNo), CInt(TmpPhNo), CDbl(TmpCost))
        End If
    End Sub

    ''' <summary>
    ''' Selecting the whole amount on focus lets a newly typed figure replace the old one.
    ''' </summary>
    Private Sub txtAmount_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmount.GotFocus
        txtAmount.SelectAll()
    End Sub


    ''' <summary>
    ''' Runs when the user leaves the invoice amount. Nothing happens for a Manual Check or when
    ''' bDupInv is set. A zero amount shows an error instead of touching the grid.
    ''' </summary>
    Private Sub txtAmount_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmount.LostFocus
        If cboInvType.Text = "Manual Check" Then Exit Sub

        If bDupInv Then
            ' Invoice already exists.  Do not add anything to the grid
        Else
            ' Invoice does not exist.
            If txtAmount.Value <> 0 Then
                ErrorProvider1.Clear()
                ' An empty grid means this is the first detail line. APDATTEMP is filled for the
                ' selected vendor and invoice number before the grid is bound to it. The current
                ' row is then written without a Nothing check, so binding must leave a current
                ' row.
                If grdEX1.RowCount = 0 Then ' Then first detail line in grid
                    modGNTableAdapters.daAPDATTEMPAdapter.FillByVenInv(frmMain.CometDataSet.APDATTEMP, cboVendor.Value, txtInvNo.Text)
                    Me.grdEX1.SetDataBinding(frmMain.CometDataSet, "APDATTEMP")
                    ' The new line defaults to the vendor's term and today's date, and tmpDate is
                    ' read back from the cell just written. The term is validated before
                    ' UpdateDetailLineInfo runs.
                    grdEX1.CurrentRow.Cells("DatTerm").Value = DefaultVendorTerm
                    grdEX1.CurrentRow.Cells("DatIDat").Value = Today.Date
                    tmpDate = CDate(grdEX1.CurrentRow.Cells("DatIDat").Value)
                    grdEX1.CurrentRow.Cells("DatIAmt").Value = CStr(txtAmount.Text)
                    ValidateTermSelection()
                    UpdateDetailLineInfo()
                ElseIf txtAmount.Value <> txtGross.Value Then
                    grdEX1.MoveToNewRecord()
                    grdEX1.Col = (grdEX1.CurrentRow.Cells("DatTerm").Column.Position)
                End If
            Else
                ErrorProvider1.SetError(txtAmount, "Amount is required.")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Stamps each new grid row with the invoice header values from the form. It then recomputes
    ''' the totals and captures the row's project, job and GL number.
    ''' </summary>
    Private Sub grdEX1_AddingRecord(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles grdEX1.AddingRecord
        ' When the Selector cell of the row being added is checked, that row is kept in
        ' AddedRowSelected.
        If Me.grdEX1.GetValue("Selector") = True Then AddedRowSelected = Me.grdEX1.CurrentRow

        ' Values 0 and 2 zero the check number and account and null the check date. Value 1 copies
        ' all three from the check fields. Any other value leaves these cells as they were.
        Select Case cboInvType.SelectedValue
            Case "0", "2"

                grdEX1.CurrentRow.Cells("DatChNo").Value = 0
                grdEX1.CurrentRow.Cells("DatCDat").Value = System.DBNull.Value
                grdEX1.CurrentRow.Cells("DatCAct").Value = 0

            Case "1"
                grdEX1.CurrentRow.Cells("DatChNo").Value = txtChkNo.Value
                grdEX1.CurrentRow.Cells("DatCDat").Value = txtChkDate.Text
                grdEX1.CurrentRow.Cells("DatCAct").Value = txtChkAcctNo.Value
        End Select

        ' Gross and net both start equal to the invoice amount with a zero discount. The row
        ' begins unposted and unpaid, with the logged-in user as operator. DatType stores the
        ' combo's SelectedIndex, while the case above tests SelectedValue.
        grdEX1.CurrentRow.Cells("DatVnNo").Value = txtVenNo.Value
        grdEX1.CurrentRow.Cells("DatInNo").Value = txtInvNo.Text
        grdEX1.CurrentRow.Cells("DatIAmt").Value = txtAmount.Value
        grdEX1.CurrentRow.Cells("DatType").Value = cboInvType.SelectedIndex
        grdEX1.CurrentRow.Cells("DatDis").Value = 0
        grdEX1.CurrentRow.Cells("DatGros").Value = txtAmount.Value
        ' DatMnth is derived from the row's invoice date, so DatIDat must already hold a date; an
        ' invoice date in March gives 3.
        grdEX1.CurrentRow.Cells("DatMnth").Value = DatePart(DateInterval.Month, grdEX1.CurrentRow.Cells("DatIDat").Value)
        grdEX1.CurrentRow.Cells("DatNet").Value = txtAmount.Value
        grdEX1.CurrentRow.Cells("DatPost").Value = False
        grdEX1.CurrentRow.Cells("DatPaidDisc").Value = 0.0
        grdEX1.CurrentRow.Cells("DatPaid").Value = 0.0
        grdEX1.CurrentRow.Cells("DatPaidFlag").Value = False
        grdEX1.CurrentRow.Cells("DatOptrId").Value = frmMain.g_UserIDLoggedIn
        ' RecIDNum goes up by one for each added row.
        RecIDNum = RecIDNum + 1
        ' Totals are recalculated here so the balance colours and InBalance reflect the added
        ' line.
        UpdateTotals()

        ' A missing project, job or GL number becomes an empty string in tmpProj, tmpJob or
        ' tmpGLNum.
        If Not IsDBNull(grdEX1.CurrentRow.Cells("DatPrno").Value) Then
            tmpProj = grdEX1.CurrentRow.Cells("DatPrno").Value
        Else : tmpProj = ""
        End If

        If Not IsDBNull(grdEX1.CurrentRow.Cells("DatJbNo").Value) Then
            tmpJob = grdEX1.CurrentRow.Cells("DatJbNo").Value
        Else : tmpJob = ""
        End If

        If Not IsDBNull(grdEX1.CurrentRow.Cells("DatGLNo").Value) Then
            tmpGLNum = grdEX1.CurrentRow.Cells("DatGLNo").Value
        Else : tmpGLNum = ""
        End If
        txtDesc.Visible = False

    End Sub
End Class
