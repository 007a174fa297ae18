Partial Class frmJCJobsDetail
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Me.UiTabPage5.Controls.Add(Me.lblClosLender)
        Me.UiTabPage5.Controls.Add(Me.lblClosingDate)
        Me.UiTabPage5.Controls.Add(Me.lblClosingTime)
        Me.UiTabPage5.Controls.Add(Me.lblClosContTerm)
        Me.UiTabPage5.Controls.Add(Me.lblClosTermReason)
        Me.UiTabPage5.Controls.Add(Me.lblClosComments)
        Me.UiTabPage5.Controls.Add(Me.lblClosLoanType)
        Me.UiTabPage5.Controls.Add(Me.lblClosListPrice)
        Me.UiTabPage5.Controls.Add(Me.txtClosComments)
        Me.UiTabPage5.Controls.Add(Me.txtClosTermReason)
        Me.UiTabPage5.Controls.Add(Me.datpkrClosContTerm)
        Me.UiTabPage5.Controls.Add(Me.datpkrClosingDate)
        Me.UiTabPage5.Controls.Add(Me.datpkrClosClientWalk)
        Me.UiTabPage5.Controls.Add(Me.datpkrClosCompWalk)
        Me.UiTabPage5.Controls.Add(Me.datpkrClosKeys)
        Me.UiTabPage5.Controls.Add(Me.datpkrClosSeptic)
        Me.UiTabPage5.Controls.Add(Me.datpkrClosTermite)
        Me.UiTabPage5.Controls.Add(Me.datpkrClosCODate)
        Me.UiTabPage5.Controls.Add(Me.txtClosLoanType)
        Me.UiTabPage5.Controls.Add(Me.txtClosAtty)
        Me.UiTabPage5.Controls.Add(Me.txtClosLender)
        Me.UiTabPage5.Controls.Add(Me.txtClosEM)
        Me.UiTabPage5.Controls.Add(Me.txtClosRealtor)
        Me.UiTabPage5.Controls.Add(Me.cboClosSalesType)
        Me.UiTabPage5.Controls.Add(Me.datpkrClosContDate)
        Me.UiTabPage5.Controls.Add(Me.datpkrClosSoldDate)
        Me.UiTabPage5.Controls.Add(Me.txtClosListPrice)
        Me.UiTabPage5.Controls.Add(Me.txtClosOrigContract)
        Me.UiTabPage5.Controls.Add(Me.txtClosChgOrd)
        Me.UiTabPage5.Controls.Add(Me.txtClosTotContract)
        Me.UiTabPage5.Controls.Add(Me.txtClosJobName)
        Me.UiTabPage5.Controls.Add(Me.txtClosJobNo)
        Me.UiTabPage5.Controls.Add(Me.txtClosProj)
        Me.UiTabPage5.Controls.Add(Me.lblClosJobName)
        Me.UiTabPage5.Controls.Add(Me.lblClosJobNo)
        Me.UiTabPage5.Controls.Add(Me.lblClosProj)
        Me.UiTabPage5.Location = New System.Drawing.Point(1, 23)
        Me.UiTabPage5.Name = "UiTabPage5"
        Me.UiTabPage5.PanelFormatStyle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.UiTabPage5.Size = New System.Drawing.Size(684, 374)
        Me.UiTabPage5.StateStyles.FormatStyle.BackColor = System.Drawing.Color.WhiteSmoke
        Me.UiTabPage5.StateStyles.FormatStyle.BackColorGradient = System.Drawing.SystemColors.Control
        Me.UiTabPage5.TabStop = True
        Me.UiTabPage5.Text = "C&losing Details"
        '
        'lblWriteOffAmt
        '
        Me.lblWriteOffAmt.AutoSize = True
        Me.lblWriteOffAmt.BackColor = System.Drawing.Color.Transparent
        Me.lblWriteOffAmt.Location = New System.Drawing.Point(25, 173)
        Me.lblWriteOffAmt.Name = "lblWriteOffAmt"
        Me.lblWriteOffAmt.Size = New System.Drawing.Size(80, 15)
        Me.lblWriteOffAmt.TabIndex = 137
        Me.lblWriteOffAmt.Text = "Write Off Amt."
        '
        'txtWriteOffAmt
        '
        Me.txtWriteOffAmt.DecimalDigits = 2
        Me.txtWriteOffAmt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWriteOffAmt.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtWriteOffAmt.Location = New System.Drawing.Point(111, 169)
        Me.txtWriteOffAmt.MaxLength = 12
        Me.txtWriteOffAmt.Name = "txtWriteOffAmt"
        Me.txtWriteOffAmt.Size = New System.Drawing.Size(104, 21)
        Me.txtWriteOffAmt.TabIndex = 2
        Me.txtWriteOffAmt.Text = "$0.00"
        Me.txtWriteOffAmt.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtWriteOffAmt.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'datpkrClosingTime
        '
        Me.datpkrClosingTime.CustomFormat = "hh:mm tt"
        Me.datpkrClosingTime.DateFormat = Janus.Windows.CalendarCombo.DateFormat.Time
        Me.datpkrClosingTime.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.datpkrClosingTime.Location = New System.Drawing.Point(562, 89)
        Me.datpkrClosingTime.Name = "datpkrClosingTime"
        Me.datpkrClosingTime.Nullable = True
        Me.datpkrClosingTime.ShowDropDown = False
        Me.datpkrClosingTime.ShowNullButton = True
        Me.datpkrClosingTime.ShowUpDown = True
        Me.datpkrClosingTime.Size = New System.Drawing.Size(100, 21)
        Me.datpkrClosingTime.TabIndex = 20
        Me.datpkrClosingTime.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(42, 334)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 15)
        Me.Label1.TabIndex = 135
        Me.Label1.Text = "E/M Notes"
        '
        'txtEMRecd
        '
        Me.txtEMRecd.DecimalDigits = 2
        Me.txtEMRecd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEMRecd.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtEMRecd.Location = New System.Drawing.Point(111, 304)
        Me.txtEMRecd.MaxLength = 12
        Me.txtEMRecd.Name = "txtEMRecd"
        Me.txtEMRecd.Size = New System.Drawing.Size(104, 21)
        Me.txtEMRecd.TabIndex = 8
        Me.txtEMRecd.Text = "$0.00"
        Me.txtEMRecd.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtEMRecd.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblClosTermite
        '
        Me.lblClosTermite.AutoSize = True
        Me.lblClosTermite.BackColor = System.Drawing.Color.Transparent
        Me.lblClosTermite.Location = New System.Drawing.Point(253, 173)
        Me.lblClosTermite.Name = "lblClosTermite"
        Me.lblClosTermite.Size = New System.Drawing.Size(81, 15)
        Me.lblClosTermite.TabIndex = 133
        Me.lblClosTermite.Text = "Termite Bond"
        '
        'lblClosAtty
        '
        Me.lblClosAtty.AutoSize = True
        Me.lblClosAtty.BackColor = System.Drawing.Color.Transparent
        Me.lblClosAtty.Location = New System.Drawing.Point(284, 119)
        Me.lblClosAtty.Name = "lblClosAtty"
        Me.lblClosAtty.Size = New System.Drawing.Size(50, 15)
        Me.lblClosAtty.TabIndex = 132
        Me.lblClosAtty.Text = "Attorney"
        '
        'lblClosClientWalk
        '
        Me.lblClosClientWalk.AutoSize = True
        Me.lblClosClientWalk.BackColor = System.Drawing.Color.Transparent
        Me.lblClosClientWalk.Location = New System.Drawing.Point(240, 281)
        Me.lblClosClientWalk.Name = "lblClosClientWalk"
        Me.lblClosClientWalk.Size = New System.Drawing.Size(94, 15)
        Me.lblClosClientWalk.TabIndex = 131
        Me.lblClosClientWalk.Text = "Client Walk-thru"
        '
        'lblEMRecd
        '
        Me.lblEMRecd.AutoSize = True
        Me.lblEMRecd.BackColor = System.Drawing.Color.Transparent
        Me.lblEMRecd.Location = New System.Drawing.Point(24, 308)
        Me.lblEMRecd.Name = "lblEMRecd"
        Me.lblEMRecd.Size = New System.Drawing.Size(81, 15)
        Me.lblEMRecd.TabIndex = 130
        Me.lblEMRecd.Text = "E/M Received"
        '
        'lblClosCompWalk
        '
        Me.lblClosCompWalk.AutoSize = True
        Me.lblClosCompWalk.BackColor = System.Drawing.Color.Transparent
        Me.lblClosCompWalk.Location = New System.Drawing.Point(238, 254)
        Me.lblClosCompWalk.Name = "lblClosCompWalk"
        Me.lblClosCompWalk.Size = New System.Drawing.Size(96, 15)
        Me.lblClosCompWalk.TabIndex = 129
        Me.lblClosCompWalk.Text = "Comp Walk-thru"
        '
        'lblClosKeys
        '
        Me.lblClosKeys.AutoSize = True
        Me.lblClosKeys.BackColor = System.Drawing.Color.Transparent
        Me.lblClosKeys.Location = New System.Drawing.Point(245, 227)
        Me.lblClosKeys.Name = "lblClosKeys"
        Me.lblClosKeys.Size = New System.Drawing.Size(89, 15)
        Me.lblClosKeys.TabIndex = 128
        Me.lblClosKeys.Text = "Keys Turned In"
        '
        'lblClosSeptic
        '
        Me.lblClosSeptic.AutoSize = True
        Me.lblClosSeptic.BackColor = System.Drawing.Color.Transparent
        Me.lblClosSeptic.Location = New System.Drawing.Point(259, 199)
        Me.lblClosSeptic.Name = "lblClosSeptic"
        Me.lblClosSeptic.Size = New System.Drawing.Size(75, 15)
        Me.lblClosSeptic.TabIndex = 127
        Me.lblClosSeptic.Text = "Septic Letter"
        '
        'lblClosCODate
        '
        Me.lblClosCODate.AutoSize = True
        Me.lblClosCODate.BackColor = System.Drawing.Color.Transparent
        Me.lblClosCODate.Location = New System.Drawing.Point(277, 146)
        Me.lblClosCODate.Name = "lblClosCODate"
        Me.lblClosCODate.Size = New System.Drawing.Size(57, 15)
        Me.lblClosCODate.TabIndex = 126
        Me.lblClosCODate.Text = "C/O Date"
        '
        'lblClosOrigContract
        '
        Me.lblClosOrigContract.AutoSize = True
        Me.lblClosOrigContract.BackColor = System.Drawing.Color.Transparent
        Me.lblClosOrigContract.Location = New System.Drawing.Point(6, 92)
        Me.lblClosOrigContract.Name = "lblClosOrigContract"
        Me.lblClosOrigContract.Size = New System.Drawing.Size(99, 15)
        Me.lblClosOrigContract.TabIndex = 125
        Me.lblClosOrigContract.Text = "Original Contract"
        '
        'lblClosChgOrd
        '
        Me.lblClosChgOrd.AutoSize = True
        Me.lblClosChgOrd.BackColor = System.Drawing.Color.Transparent
        Me.lblClosChgOrd.Location = New System.Drawing.Point(13, 119)
        Me.lblClosChgOrd.Name = "lblClosChgOrd"
        Me.lblClosChgOrd.Size = New System.Drawing.Size(92, 15)
        Me.lblClosChgOrd.TabIndex = 124
        Me.lblClosChgOrd.Text = "Change Orders"
        '
        'lblClosTotContract
        '
        Me.lblClosTotContract.AutoSize = True
        Me.lblClosTotContract.BackColor = System.Drawing.Color.Transparent
        Me.lblClosTotContract.Location = New System.Drawing.Point(22, 146)
        Me.lblClosTotContract.Name = "lblClosTotContract"
        Me.lblClosTotContract.Size = New System.Drawing.Size(83, 15)
        Me.lblClosTotContract.TabIndex = 123
        Me.lblClosTotContract.Text = "Total Contract"
        '
        'lblClosContDate
        '
        Me.lblClosContDate.AutoSize = True
        Me.lblClosContDate.BackColor = System.Drawing.Color.Transparent
        Me.lblClosContDate.Location = New System.Drawing.Point(23, 200)
        Me.lblClosContDate.Name = "lblClosContDate"
        Me.lblClosContDate.Size = New System.Drawing.Size(82, 15)
        Me.lblClosContDate.TabIndex = 122
        Me.lblClosContDate.Text = "Contract Date"
        '
        'lblClosSoldDate
        '
        Me.lblClosSoldDate.AutoSize = True
        Me.lblClosSoldDate.BackColor = System.Drawing.Color.Transparent
        Me.lblClosSoldDate.Location = New System.Drawing.Point(44, 226)
        Me.lblClosSoldDate.Name = "lblClosSoldDate"
        Me.lblClosSoldDate.Size = New System.Drawing.Size(61, 15)
        Me.lblClosSoldDate.TabIndex = 121
        Me.lblClosSoldDate.Text = "Sold Date"
        '
        'lblClosSalesType
        '
        Me.lblClosSalesType.AutoSize = True
        Me.lblClosSalesType.BackColor = System.Drawing.Color.Transparent
        Me.lblClosSalesType.Location = New System.Drawing.Point(37, 254)
        Me.lblClosSalesType.Name = "lblClosSalesType"
        Me.lblClosSalesType.Size = New System.Drawing.Size(68, 15)
        Me.lblClosSalesType.TabIndex = 120
        Me.lblClosSalesType.Text = "Sales Type"
        '
        'lblClosRealtor
        '
        Me.lblClosRealtor.AutoSize = True
        Me.lblClosRealtor.BackColor = System.Drawing.Color.Transparent
        Me.lblClosRealtor.Location = New System.Drawing.Point(58, 280)
        Me.lblClosRealtor.Name = "lblClosRealtor"
        Me.lblClosRealtor.Size = New System.Drawing.Size(47, 15)
        Me.lblClosRealtor.TabIndex = 119
        Me.lblClosRealtor.Text = "Realtor"
        '
        'lblClosLender
        '
        Me.lblClosLender.AutoSize = True
        Me.lblClosLender.BackColor = System.Drawing.Color.Transparent
        Me.lblClosLender.Location = New System.Drawing.Point(253, 65)
        Me.lblClosLender.Name = "lblClosLender"
        Me.lblClosLender.Size = New System.Drawing.Size(81, 15)
        Me.lblClosLender.TabIndex = 118
        Me.lblClosLender.Text = "Client Lender"
        '
        'lblClosingDate
        '
        Me.lblClosingDate.AutoSize = True
        Me.lblClosingDate.BackColor = System.Drawing.Color.Transparent
        Me.lblClosingDate.Location = New System.Drawing.Point(477, 65)
        Me.lblClosingDate.Name = "lblClosingDate"
        Me.lblClosingDate.Size = New System.Drawing.Size(79, 15)
        Me.lblClosingDate.TabIndex = 117
        Me.lblClosingDate.Text = "Closing Date"
        '
        'lblClosingTime
        '
        Me.lblClosingTime.AutoSize = True
        Me.lblClosingTime.BackColor = System.Drawing.Color.Transparent
        Me.lblClosingTime.Location = New System.Drawing.Point(521, 93)
        Me.lblClosingTime.Name = "lblClosingTime"
        Me.lblClosingTime.Size = New System.Drawing.Size(35, 15)
        Me.lblClosingTime.TabIndex = 116
        Me.lblClosingTime.Text = "Time"
        '
        'lblClosContTerm
        '
        Me.lblClosContTerm.AutoSize = True
        Me.lblClosContTerm.BackColor = System.Drawing.Color.Transparent
        Me.lblClosContTerm.Location = New System.Drawing.Point(468, 119)
        Me.lblClosContTerm.Name = "lblClosContTerm"
        Me.lblClosContTerm.Size = New System.Drawing.Size(88, 15)
        Me.lblClosContTerm.TabIndex = 115
        Me.lblClosContTerm.Text = "Contract Term."
        '
        'lblClosTermReason
        '
        Me.lblClosTermReason.AutoSize = True
        Me.lblClosTermReason.BackColor = System.Drawing.Color.Transparent
        Me.lblClosTermReason.Location = New System.Drawing.Point(470, 146)
        Me.lblClosTermReason.Name = "lblClosTermReason"
        Me.lblClosTermReason.Size = New System.Drawing.Size(86, 15)
        Me.lblClosTermReason.TabIndex = 114
        Me.lblClosTermReason.Text = "Term. Reason"
        '
        'lblClosComments
        '
        Me.lblClosComments.AutoSize = True
        Me.lblClosComments.BackColor = System.Drawing.Color.Transparent
        Me.lblClosComments.Location = New System.Drawing.Point(487, 169)
        Me.lblClosComments.Name = "lblClosComments"
        Me.lblClosComments.Size = New System.Drawing.Size(69, 15)
        Me.lblClosComments.TabIndex = 113
        Me.lblClosComments.Text = "Comments"
        '
        'lblClosLoanType
        '
        Me.lblClosLoanType.AutoSize = True
        Me.lblClosLoanType.BackColor = System.Drawing.Color.Transparent
        Me.lblClosLoanType.Location = New System.Drawing.Point(270, 92)
        Me.lblClosLoanType.Name = "lblClosLoanType"
        Me.lblClosLoanType.Size = New System.Drawing.Size(64, 15)
        Me.lblClosLoanType.TabIndex = 112
        Me.lblClosLoanType.Text = "Loan Type"
        '
        'lblClosListPrice
        '
        Me.lblClosListPrice.AutoSize = True
        Me.lblClosListPrice.BackColor = System.Drawing.Color.Transparent
        Me.lblClosListPrice.Location = New System.Drawing.Point(47, 65)
        Me.lblClosListPrice.Name = "lblClosListPrice"
        Me.lblClosListPrice.Size = New System.Drawing.Size(58, 15)
        Me.lblClosListPrice.TabIndex = 111
        Me.lblClosListPrice.Text = "List Price"
        '
        'txtClosComments
        '
        Me.txtClosComments.Location = New System.Drawing.Point(490, 187)
        Me.txtClosComments.MaxLength = 255
        Me.txtClosComments.Multiline = True
        Me.txtClosComments.Name = "txtClosComments"
        Me.txtClosComments.Size = New System.Drawing.Size(172, 112)
        Me.txtClosComments.TabIndex = 23
        '
        'txtClosTermReason
        '
        Me.txtClosTermReason.Location = New System.Drawing.Point(562, 143)
        Me.txtClosTermReason.MaxLength = 50
        Me.txtClosTermReason.Name = "txtClosTermReason"
        Me.txtClosTermReason.Size = New System.Drawing.Size(100, 21)
        Me.txtClosTermReason.TabIndex = 22
        '
        'datpkrClosContTerm
        '
        Me.datpkrClosContTerm.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.datpkrClosContTerm.Location = New System.Drawing.Point(562, 116)
        Me.datpkrClosContTerm.Name = "datpkrClosContTerm"
        Me.datpkrClosContTerm.ShowNullButton = True
        Me.datpkrClosContTerm.Size = New System.Drawing.Size(100, 21)
        Me.datpkrClosContTerm.TabIndex = 21
        Me.datpkrClosContTerm.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'datpkrClosingDate
        '
        Me.datpkrClosingDate.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.datpkrClosingDate.Location = New System.Drawing.Point(562, 62)
        Me.datpkrClosingDate.Name = "datpkrClosingDate"
        Me.datpkrClosingDate.ShowNullButton = True
        Me.datpkrClosingDate.Size = New System.Drawing.Size(100, 21)
        Me.datpkrClosingDate.TabIndex = 19
        Me.datpkrClosingDate.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'datpkrClosClientWalk
        '
        Me.datpkrClosClientWalk.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.datpkrClosClientWalk.Location = New System.Drawing.Point(340, 278)
        Me.datpkrClosClientWalk.Name = "datpkrClosClientWalk"
        Me.datpkrClosClientWalk.ShowNullButton = True
        Me.datpkrClosClientWalk.Size = New System.Drawing.Size(94, 21)
        Me.datpkrClosClientWalk.TabIndex = 18
        Me.datpkrClosClientWalk.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'datpkrClosCompWalk
        '
        Me.datpkrClosCompWalk.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.datpkrClosCompWalk.Location = New System.Drawing.Point(340, 251)
        Me.datpkrClosCompWalk.Name = "datpkrClosCompWalk"
        Me.datpkrClosCompWalk.ShowNullButton = True
        Me.datpkrClosCompWalk.Size = New System.Drawing.Size(94, 21)
        Me.datpkrClosCompWalk.TabIndex = 17
        Me.datpkrClosCompWalk.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'datpkrClosKeys
        '
        Me.datpkrClosKeys.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.datpkrClosKeys.Location = New System.Drawing.Point(340, 224)
        Me.datpkrClosKeys.Name = "datpkrClosKeys"
        Me.datpkrClosKeys.ShowNullButton = True
        Me.datpkrClosKeys.Size = New System.Drawing.Size(94, 21)
        Me.datpkrClosKeys.TabIndex = 16
        Me.datpkrClosKeys.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'datpkrClosSeptic
        '
        Me.datpkrClosSeptic.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.datpkrClosSeptic.Location = New System.Drawing.Point(340, 197)
        Me.datpkrClosSeptic.Name = "datpkrClosSeptic"
        Me.datpkrClosSeptic.ShowNullButton = True
        Me.datpkrClosSeptic.Size = New System.Drawing.Size(94, 21)
        Me.datpkrClosSeptic.TabIndex = 15
        Me.datpkrClosSeptic.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'datpkrClosTermite
        '
        Me.datpkrClosTermite.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.datpkrClosTermite.Location = New System.Drawing.Point(340, 170)
        Me.datpkrClosTermite.Name = "datpkrClosTermite"
        Me.datpkrClosTermite.ShowNullButton = True
        Me.datpkrClosTermite.Size = New System.Drawing.Size(94, 21)
        Me.datpkrClosTermite.TabIndex = 14
        Me.datpkrClosTermite.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'datpkrClosCODate
        '
        Me.datpkrClosCODate.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.datpkrClosCODate.Location = New System.Drawing.Point(340, 143)
        Me.datpkrClosCODate.Name = "datpkrClosCODate"
        Me.datpkrClosCODate.ShowNullButton = True
        Me.datpkrClosCODate.Size = New System.Drawing.Size(94, 21)
        Me.datpkrClosCODate.TabIndex = 13
        Me.datpkrClosCODate.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'txtClosLoanType
        '
        Me.txtClosLoanType.Location = New System.Drawing.Point(340, 89)
        Me.txtClosLoanType.MaxLength = 10
        Me.txtClosLoanType.Name = "txtClosLoanType"
        Me.txtClosLoanType.Size = New System.Drawing.Size(126, 21)
        Me.txtClosLoanType.TabIndex = 11
        '
        'txtClosAtty
        '
        Me.txtClosAtty.Location = New System.Drawing.Point(340, 116)
        Me.txtClosAtty.MaxLength = 40
        Me.txtClosAtty.Name = "txtClosAtty"
        Me.txtClosAtty.Size = New System.Drawing.Size(126, 21)
        Me.txtClosAtty.TabIndex = 12
        '
        'txtClosLender
        '
        Me.txtClosLender.Location = New System.Drawing.Point(340, 62)
        Me.txtClosLender.MaxLength = 40
        Me.txtClosLender.Name = "txtClosLender"
        Me.txtClosLender.Size = New System.Drawing.Size(126, 21)
        Me.txtClosLender.TabIndex = 10
        '
        'txtClosEM
        '
        Me.txtClosEM.Location = New System.Drawing.Point(111, 331)
        Me.txtClosEM.MaxLength = 50
        Me.txtClosEM.Name = "txtClosEM"
        Me.txtClosEM.Size = New System.Drawing.Size(126, 21)
        Me.txtClosEM.TabIndex = 9
        '
        'txtClosRealtor
        '
        Me.txtClosRealtor.Location = New System.Drawing.Point(111, 277)
        Me.txtClosRealtor.MaxLength = 50
        Me.txtClosRealtor.Name = "txtClosRealtor"
        Me.txtClosRealtor.Size = New System.Drawing.Size(126, 21)
        Me.txtClosRealtor.TabIndex = 7
        '
        'cboClosSalesType
        '
        Me.cboClosSalesType.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = "Direct"
        UiComboBoxItem1.Value = "Direct"
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "Co-Op"
        UiComboBoxItem2.Value = "Co-Op"
        Me.cboClosSalesType.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2})
        Me.cboClosSalesType.Location = New System.Drawing.Point(111, 250)
        Me.cboClosSalesType.Name = "cboClosSalesType"
        Me.cboClosSalesType.Size = New System.Drawing.Size(126, 21)
        Me.cboClosSalesType.TabIndex = 6
        Me.cboClosSalesType.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'datpkrClosContDate
        '
        Me.datpkrClosContDate.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.datpkrClosContDate.Location = New System.Drawing.Point(111, 196)
        Me.datpkrClosContDate.Name = "datpkrClosContDate"
        Me.datpkrClosContDate.ShowNullButton = True
        Me.datpkrClosContDate.Size = New System.Drawing.Size(94, 21)
        Me.datpkrClosContDate.TabIndex = 4
        Me.datpkrClosContDate.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'datpkrClosSoldDate
        '
        Me.datpkrClosSoldDate.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.datpkrClosSoldDate.Location = New System.Drawing.Point(111, 223)
        Me.datpkrClosSoldDate.Name = "datpkrClosSoldDate"
        Me.datpkrClosSoldDate.ShowNullButton = True
        Me.datpkrClosSoldDate.Size = New System.Drawing.Size(94, 21)
        Me.datpkrClosSoldDate.TabIndex = 5
        Me.datpkrClosSoldDate.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'txtClosListPrice
        '
        Me.txtClosListPrice.DecimalDigits = 2
        Me.txtClosListPrice.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClosListPrice.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtClosListPrice.Location = New System.Drawing.Point(111, 61)
        Me.txtClosListPrice.MaxLength = 12
        Me.txtClosListPrice.Name = "txtClosListPrice"
        Me.txtClosListPrice.Size = New System.Drawing.Size(104, 21)
        Me.txtClosListPrice.TabIndex = 0
        Me.txtClosListPrice.Text = "$0.00"
        Me.txtClosListPrice.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtClosListPrice.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtClosOrigContract
        '
        Me.txtClosOrigContract.DecimalDigits = 2
        Me.txtClosOrigContract.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClosOrigContract.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtClosOrigContract.Location = New System.Drawing.Point(111, 88)
        Me.txtClosOrigContract.MaxLength = 12
        Me.txtClosOrigContract.Name = "txtClosOrigContract"
        Me.txtClosOrigContract.Size = New System.Drawing.Size(104, 21)
        Me.txtClosOrigContract.TabIndex = 1
        Me.txtClosOrigContract.Text = "$0.00"
        Me.txtClosOrigContract.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtClosOrigContract.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtClosChgOrd
        '
        Me.txtClosChgOrd.BackColor = System.Drawing.Color.LightGray
        Me.txtClosChgOrd.DecimalDigits = 2
        Me.txtClosChgOrd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClosChgOrd.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtClosChgOrd.Location = New System.Drawing.Point(111, 115)
        Me.txtClosChgOrd.MaxLength = 12
        Me.txtClosChgOrd.Name = "txtClosChgOrd"
        Me.txtClosChgOrd.ReadOnly = True
        Me.txtClosChgOrd.Size = New System.Drawing.Size(104, 21)
        Me.txtClosChgOrd.TabIndex = 2
        Me.txtClosChgOrd.TabStop = False
        Me.txtClosChgOrd.Text = "$0.00"
        Me.txtClosChgOrd.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtClosChgOrd.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtClosTotContract
        '
        Me.txtClosTotContract.BackColor = System.Drawing.Color.LightGray
        Me.txtClosTotContract.DecimalDigits = 2
        Me.txtClosTotContract.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClosTotContract.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtClosTotContract.Location = New System.Drawing.Point(111, 142)
        Me.txtClosTotContract.MaxLength = 12
        Me.txtClosTotContract.Name = "txtClosTotContract"
        Me.txtClosTotContract.ReadOnly = True
        Me.txtClosTotContract.Size = New System.Drawing.Size(104, 21)
        Me.txtClosTotContract.TabIndex = 3
        Me.txtClosTotContract.TabStop = False
        Me.txtClosTotContract.Text = "$0.00"
        Me.txtClosTotContract.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtClosTotContract.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtClosJobName
        '
        Me.txtClosJobName.BackColor = System.Drawing.Color.LightGray
        Me.txtClosJobName.Location = New System.Drawing.Point(447, 20)
        Me.txtClosJobName.Name = "txtClosJobName"
        Me.txtClosJobName.ReadOnly = True
        Me.txtClosJobName.Size = New System.Drawing.Size(219, 21)
        Me.txtClosJobName.TabIndex = 87
        Me.txtClosJobName.TabStop = False
        '
        'txtClosJobNo
        '
        Me.txtClosJobNo.BackColor = System.Drawing.Color.LightGray
        Me.txtClosJobNo.Location = New System.Drawing.Point(300, 20)
        Me.txtClosJobNo.Name = "txtClosJobNo"
        Me.txtClosJobNo.ReadOnly = True
        Me.txtClosJobNo.Size = New System.Drawing.Size(71, 21)
        Me.txtClosJobNo.TabIndex = 86
        Me.txtClosJobNo.TabStop = False
        '
        'txtClosProj
        '
        Me.txtClosProj.BackColor = System.Drawing.Color.LightGray
        Me.txtClosProj.Location = New System.Drawing.Point(74, 20)
        Me.txtClosProj.Name = "txtClosProj"
        Me.txtClosProj.ReadOnly = True
        Me.txtClosProj.Size = New System.Drawing.Size(165, 21)
        Me.txtClosProj.TabIndex = 85
        Me.txtClosProj.TabStop = False
        '
        'lblClosJobName
        '
        Me.lblClosJobName.AutoSize = True
        Me.lblClosJobName.BackColor = System.Drawing.Color.Transparent
        Me.lblClosJobName.Location = New System.Drawing.Point(377, 23)
        Me.lblClosJobName.Name = "lblClosJobName"
        Me.lblClosJobName.Size = New System.Drawing.Size(64, 15)
        Me.lblClosJobName.TabIndex = 84
        Me.lblClosJobName.Text = "Job Name"
        '
        'lblClosJobNo
        '
        Me.lblClosJobNo.AutoSize = True
        Me.lblClosJobNo.BackColor = System.Drawing.Color.Transparent
        Me.lblClosJobNo.Location = New System.Drawing.Point(245, 23)
        Me.lblClosJobNo.Name = "lblClosJobNo"
        Me.lblClosJobNo.Size = New System.Drawing.Size(49, 15)
        Me.lblClosJobNo.TabIndex = 83
        Me.lblClosJobNo.Text = "Job No."
        '
        'lblClosProj
        '
        Me.lblClosProj.AutoSize = True
        Me.lblClosProj.BackColor = System.Drawing.Color.Transparent
        Me.lblClosProj.Location = New System.Drawing.Point(23, 23)
        Me.lblClosProj.Name = "lblClosProj"
        Me.lblClosProj.Size = New System.Drawing.Size(45, 15)
        Me.lblClosProj.TabIndex = 82
        Me.lblClosProj.Text = "Project"
        '
        'UiTabPage6
        '
        Me.UiTabPage6.Controls.Add(Me.gboxVariance)
        Me.UiTabPage6.Controls.Add(Me.gboxJTDBreakDown)
        Me.UiTabPage6.Controls.Add(Me.gboxJTDCosts)
        Me.UiTabPage6.Controls.Add(Me.gboxLoanDetails)
        Me.UiTabPage6.Controls.Add(Me.txtJTDJobName)
        Me.UiTabPage6.Controls.Add(Me.txtJTDJobNo)
        Me.UiTabPage6.Controls.Add(Me.txtJTDProj)
        Me.UiTabPage6.Controls.Add(Me.lblJTDJobName)
        Me.UiTabPage6.Controls.Add(Me.lblJTDJobNo)
        Me.UiTabPage6.Controls.Add(Me.lblJTDProj)
        Me.UiTabPage6.Location = New System.Drawing.Point(1, 23)
        Me.UiTabPage6.Name = "UiTabPage6"
        Me.UiTabPage6.PanelFormatStyle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.UiTabPage6.Size = New System.Drawing.Size(684, 374)
        Me.UiTabPage6.StateStyles.FormatStyle.BackColor = System.Drawing.SystemColors.Control
        Me.UiTabPage6.TabStop = True
        Me.UiTabPage6.Text = "J&TD Costs/Loan Details"
        '
        'gboxVariance
        '
        Me.gboxVariance.BackColor = System.Drawing.Color.Transparent
        Me.gboxVariance.Controls.Add(Me.lblJTDCostVar2)
        Me.gboxVariance.Controls.Add(Me.txtJTDCostVar)
        Me.gboxVariance.Controls.Add(Me.lblJTDCostVar1)
        Me.gboxVariance.Controls.Add(Me.lblJTDCashReq2)
        Me.gboxVariance.Controls.Add(Me.txtJTDCashReq)
        Me.gboxVariance.Controls.Add(Me.lblJTDCashReq1)
        Me.gboxVariance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxVariance.Location = New System.Drawing.Point(442, 249)
        Me.gboxVariance.Name = "gboxVariance"
        Me.gboxVariance.Size = New System.Drawing.Size(228, 88)
        Me.gboxVariance.TabIndex = 97
        Me.gboxVariance.TabStop = False
        Me.gboxVariance.Text = "Variance"
        '
        'lblJTDCostVar2
        '
        Me.lblJTDCostVar2.AutoSize = True
        Me.lblJTDCostVar2.BackColor = System.Drawing.Color.Transparent
        Me.lblJTDCostVar2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJTDCostVar2.Location = New System.Drawing.Point(37, 37)
        Me.lblJTDCostVar2.Name = "lblJTDCostVar2"
        Me.lblJTDCostVar2.Size = New System.Drawing.Size(75, 15)
        Me.lblJTDCostVar2.TabIndex = 90
        Me.lblJTDCostVar2.Text = "(JTD vs Est.)"
        '
        'txtJTDCostVar
        '
        Me.txtJTDCostVar.BackColor = System.Drawing.Color.LightGray
        Me.txtJTDCostVar.DecimalDigits = 2
        Me.txtJTDCostVar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJTDCostVar.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtJTDCostVar.Location = New System.Drawing.Point(8, 55)
        Me.txtJTDCostVar.MaxLength = 12
        Me.txtJTDCostVar.Name = "txtJTDCostVar"
        Me.txtJTDCostVar.ReadOnly = True
        Me.txtJTDCostVar.Size = New System.Drawing.Size(104, 21)
        Me.txtJTDCostVar.TabIndex = 0
        Me.txtJTDCostVar.Text = "$0.00"
        Me.txtJTDCostVar.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJTDCostVar.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblJTDCostVar1
        '
        Me.lblJTDCostVar1.AutoSize = True
        Me.lblJTDCostVar1.BackColor = System.Drawing.Color.Transparent
        Me.lblJTDCostVar1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJTDCostVar1.Location = New System.Drawing.Point(28, 22)
        Me.lblJTDCostVar1.Name = "lblJTDCostVar1"
        Me.lblJTDCostVar1.Size = New System.Drawing.Size(84, 15)
        Me.lblJTDCostVar1.TabIndex = 88
        Me.lblJTDCostVar1.Text = "Cost Variance"
        '
        'lblJTDCashReq2
        '
        Me.lblJTDCashReq2.AutoSize = True
        Me.lblJTDCashReq2.BackColor = System.Drawing.Color.Transparent
        Me.lblJTDCashReq2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJTDCashReq2.Location = New System.Drawing.Point(133, 37)
        Me.lblJTDCashReq2.Name = "lblJTDCashReq2"
        Me.lblJTDCashReq2.Size = New System.Drawing.Size(89, 15)
        Me.lblJTDCashReq2.TabIndex = 87
        Me.lblJTDCashReq2.Text = "(JTD vs Draws)"
        '
        'txtJTDCashReq
        '
        Me.txtJTDCashReq.BackColor = System.Drawing.Color.LightGray
        Me.txtJTDCashReq.DecimalDigits = 2
        Me.txtJTDCashReq.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJTDCashReq.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtJTDCashReq.Location = New System.Drawing.Point(118, 55)
        Me.txtJTDCashReq.MaxLength = 12
        Me.txtJTDCashReq.Name = "txtJTDCashReq"
        Me.txtJTDCashReq.ReadOnly = True
        Me.txtJTDCashReq.Size = New System.Drawing.Size(104, 21)
        Me.txtJTDCashReq.TabIndex = 1
        Me.txtJTDCashReq.Text = "$0.00"
        Me.txtJTDCashReq.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJTDCashReq.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblJTDCashReq1
        '
        Me.lblJTDCashReq1.AutoSize = True
        Me.lblJTDCashReq1.BackColor = System.Drawing.Color.Transparent
        Me.lblJTDCashReq1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJTDCashReq1.Location = New System.Drawing.Point(131, 22)
        Me.lblJTDCashReq1.Name = "lblJTDCashReq1"
        Me.lblJTDCashReq1.Size = New System.Drawing.Size(91, 15)
        Me.lblJTDCashReq1.TabIndex = 82
        Me.lblJTDCashReq1.Text = "Cash Required"
        '
        'gboxJTDBreakDown
        '
        Me.gboxJTDBreakDown.BackColor = System.Drawing.Color.Transparent
        Me.gboxJTDBreakDown.Controls.Add(Me.txtJTDCurrTotal)
        Me.gboxJTDBreakDown.Controls.Add(Me.txtJTDEstTotal)
        Me.gboxJTDBreakDown.Controls.Add(Me.txtJTDJTDTotal)
        Me.gboxJTDBreakDown.Controls.Add(Me.txtJTDCurrComm)
        Me.gboxJTDBreakDown.Controls.Add(Me.txtJTDEstComm)
        Me.gboxJTDBreakDown.Controls.Add(Me.txtJTDJTDComm)
        Me.gboxJTDBreakDown.Controls.Add(Me.txtJTDCurrClosing)
        Me.gboxJTDBreakDown.Controls.Add(Me.txtJTDEstClosing)
        Me.gboxJTDBreakDown.Controls.Add(Me.txtJTDJTDClosing)
        Me.gboxJTDBreakDown.Controls.Add(Me.txtJTDCurrHard)
        Me.gboxJTDBreakDown.Controls.Add(Me.txtJTDEstHard)
        Me.gboxJTDBreakDown.Controls.Add(Me.txtJTDJTDHard)
        Me.gboxJTDBreakDown.Controls.Add(Me.lblJTDHardCosts)
        Me.gboxJTDBreakDown.Controls.Add(Me.lblJTDClosing)
        Me.gboxJTDBreakDown.Controls.Add(Me.lblJTDComm)
        Me.gboxJTDBreakDown.Controls.Add(Me.lblJTDTotalCosts)
        Me.gboxJTDBreakDown.Controls.Add(Me.lblJTDLotCosts)
        Me.gboxJTDBreakDown.Controls.Add(Me.txtJTDCurrLot)
        Me.gboxJTDBreakDown.Controls.Add(Me.lblJTDEst)
        Me.gboxJTDBreakDown.Controls.Add(Me.lblJTDCurrent)
        Me.gboxJTDBreakDown.Controls.Add(Me.txtJTDEstLot)
        Me.gboxJTDBreakDown.Controls.Add(Me.lblJTDJobToDate)
        Me.gboxJTDBreakDown.Controls.Add(Me.txtJTDJTDLot)
        Me.gboxJTDBreakDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxJTDBreakDown.Location = New System.Drawing.Point(16, 166)
        Me.gboxJTDBreakDown.Name = "gboxJTDBreakDown"
        Me.gboxJTDBreakDown.Size = New System.Drawing.Size(420, 171)
        Me.gboxJTDBreakDown.TabIndex = 96
        Me.gboxJTDBreakDown.TabStop = False
        Me.gboxJTDBreakDown.Text = "JTD Cost Breakdown"
        '
        'txtJTDCurrTotal
        '
        Me.txtJTDCurrTotal.BackColor = System.Drawing.Color.LightGray
        Me.txtJTDCurrTotal.DecimalDigits = 2
        Me.txtJTDCurrTotal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJTDCurrTotal.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtJTDCurrTotal.Location = New System.Drawing.Point(87, 140)
        Me.txtJTDCurrTotal.MaxLength = 12
        Me.txtJTDCurrTotal.Name = "txtJTDCurrTotal"
        Me.txtJTDCurrTotal.ReadOnly = True
        Me.txtJTDCurrTotal.Size = New System.Drawing.Size(104, 21)
        Me.txtJTDCurrTotal.TabIndex = 12
        Me.txtJTDCurrTotal.Text = "$0.00"
        Me.txtJTDCurrTotal.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJTDCurrTotal.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtJTDEstTotal
        '
        Me.txtJTDEstTotal.BackColor = System.Drawing.Color.LightGray
        Me.txtJTDEstTotal.DecimalDigits = 2
        Me.txtJTDEstTotal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJTDEstTotal.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtJTDEstTotal.Location = New System.Drawing.Point(306, 140)
        Me.txtJTDEstTotal.MaxLength = 12
        Me.txtJTDEstTotal.Name = "txtJTDEstTotal"
        Me.txtJTDEstTotal.ReadOnly = True
        Me.txtJTDEstTotal.Size = New System.Drawing.Size(104, 21)
        Me.txtJTDEstTotal.TabIndex = 14
        Me.txtJTDEstTotal.Text = "$0.00"
        Me.txtJTDEstTotal.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJTDEstTotal.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtJTDJTDTotal
        '
        Me.txtJTDJTDTotal.BackColor = System.Drawing.Color.LightGray
        Me.txtJTDJTDTotal.DecimalDigits = 2
        Me.txtJTDJTDTotal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJTDJTDTotal.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtJTDJTDTotal.Location = New System.Drawing.Point(197, 140)
        Me.txtJTDJTDTotal.MaxLength = 12
        Me.txtJTDJTDTotal.Name = "txtJTDJTDTotal"
        Me.txtJTDJTDTotal.ReadOnly = True
        Me.txtJTDJTDTotal.Size = New System.Drawing.Size(104, 21)
        Me.txtJTDJTDTotal.TabIndex = 13
        Me.txtJTDJTDTotal.Text = "$0.00"
        Me.txtJTDJTDTotal.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJTDJTDTotal.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtJTDCurrComm
        '
        Me.txtJTDCurrComm.BackColor = System.Drawing.Color.LightGray
        Me.txtJTDCurrComm.DecimalDigits = 2
        Me.txtJTDCurrComm.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJTDCurrComm.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtJTDCurrComm.Location = New System.Drawing.Point(87, 113)
    End Sub

End Class
