Partial Class frmJCJobsDetail
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim UIComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.txtJTDCurrComm.MaxLength = 12
        Me.txtJTDCurrComm.Name = "txtJTDCurrComm"
        Me.txtJTDCurrComm.ReadOnly = True
        Me.txtJTDCurrComm.Size = New System.Drawing.Size(104, 21)
        Me.txtJTDCurrComm.TabIndex = 9
        Me.txtJTDCurrComm.Text = "$0.00"
        Me.txtJTDCurrComm.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJTDCurrComm.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtJTDEstComm
        '
        Me.txtJTDEstComm.BackColor = System.Drawing.Color.LightGray
        Me.txtJTDEstComm.DecimalDigits = 2
        Me.txtJTDEstComm.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJTDEstComm.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtJTDEstComm.Location = New System.Drawing.Point(306, 113)
        Me.txtJTDEstComm.MaxLength = 12
        Me.txtJTDEstComm.Name = "txtJTDEstComm"
        Me.txtJTDEstComm.ReadOnly = True
        Me.txtJTDEstComm.Size = New System.Drawing.Size(104, 21)
        Me.txtJTDEstComm.TabIndex = 11
        Me.txtJTDEstComm.Text = "$0.00"
        Me.txtJTDEstComm.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJTDEstComm.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtJTDJTDComm
        '
        Me.txtJTDJTDComm.BackColor = System.Drawing.Color.LightGray
        Me.txtJTDJTDComm.DecimalDigits = 2
        Me.txtJTDJTDComm.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJTDJTDComm.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtJTDJTDComm.Location = New System.Drawing.Point(197, 113)
        Me.txtJTDJTDComm.MaxLength = 12
        Me.txtJTDJTDComm.Name = "txtJTDJTDComm"
        Me.txtJTDJTDComm.ReadOnly = True
        Me.txtJTDJTDComm.Size = New System.Drawing.Size(104, 21)
        Me.txtJTDJTDComm.TabIndex = 10
        Me.txtJTDJTDComm.Text = "$0.00"
        Me.txtJTDJTDComm.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJTDJTDComm.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtJTDCurrClosing
        '
        Me.txtJTDCurrClosing.BackColor = System.Drawing.Color.LightGray
        Me.txtJTDCurrClosing.DecimalDigits = 2
        Me.txtJTDCurrClosing.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJTDCurrClosing.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtJTDCurrClosing.Location = New System.Drawing.Point(87, 86)
        Me.txtJTDCurrClosing.MaxLength = 12
        Me.txtJTDCurrClosing.Name = "txtJTDCurrClosing"
        Me.txtJTDCurrClosing.ReadOnly = True
        Me.txtJTDCurrClosing.Size = New System.Drawing.Size(104, 21)
        Me.txtJTDCurrClosing.TabIndex = 6
        Me.txtJTDCurrClosing.Text = "$0.00"
        Me.txtJTDCurrClosing.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJTDCurrClosing.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtJTDEstClosing
        '
        Me.txtJTDEstClosing.BackColor = System.Drawing.Color.LightGray
        Me.txtJTDEstClosing.DecimalDigits = 2
        Me.txtJTDEstClosing.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJTDEstClosing.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtJTDEstClosing.Location = New System.Drawing.Point(306, 86)
        Me.txtJTDEstClosing.MaxLength = 12
        Me.txtJTDEstClosing.Name = "txtJTDEstClosing"
        Me.txtJTDEstClosing.ReadOnly = True
        Me.txtJTDEstClosing.Size = New System.Drawing.Size(104, 21)
        Me.txtJTDEstClosing.TabIndex = 8
        Me.txtJTDEstClosing.Text = "$0.00"
        Me.txtJTDEstClosing.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJTDEstClosing.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtJTDJTDClosing
        '
        Me.txtJTDJTDClosing.BackColor = System.Drawing.Color.LightGray
        Me.txtJTDJTDClosing.DecimalDigits = 2
        Me.txtJTDJTDClosing.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJTDJTDClosing.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtJTDJTDClosing.Location = New System.Drawing.Point(197, 86)
        Me.txtJTDJTDClosing.MaxLength = 12
        Me.txtJTDJTDClosing.Name = "txtJTDJTDClosing"
        Me.txtJTDJTDClosing.ReadOnly = True
        Me.txtJTDJTDClosing.Size = New System.Drawing.Size(104, 21)
        Me.txtJTDJTDClosing.TabIndex = 7
        Me.txtJTDJTDClosing.Text = "$0.00"
        Me.txtJTDJTDClosing.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJTDJTDClosing.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtJTDCurrHard
        '
        Me.txtJTDCurrHard.BackColor = System.Drawing.Color.LightGray
        Me.txtJTDCurrHard.DecimalDigits = 2
        Me.txtJTDCurrHard.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJTDCurrHard.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtJTDCurrHard.Location = New System.Drawing.Point(87, 59)
        Me.txtJTDCurrHard.MaxLength = 12
        Me.txtJTDCurrHard.Name = "txtJTDCurrHard"
        Me.txtJTDCurrHard.ReadOnly = True
        Me.txtJTDCurrHard.Size = New System.Drawing.Size(104, 21)
        Me.txtJTDCurrHard.TabIndex = 3
        Me.txtJTDCurrHard.Text = "$0.00"
        Me.txtJTDCurrHard.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJTDCurrHard.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtJTDEstHard
        '
        Me.txtJTDEstHard.BackColor = System.Drawing.Color.LightGray
        Me.txtJTDEstHard.DecimalDigits = 2
        Me.txtJTDEstHard.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJTDEstHard.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtJTDEstHard.Location = New System.Drawing.Point(306, 59)
        Me.txtJTDEstHard.MaxLength = 12
        Me.txtJTDEstHard.Name = "txtJTDEstHard"
        Me.txtJTDEstHard.ReadOnly = True
        Me.txtJTDEstHard.Size = New System.Drawing.Size(104, 21)
        Me.txtJTDEstHard.TabIndex = 5
        Me.txtJTDEstHard.Text = "$0.00"
        Me.txtJTDEstHard.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJTDEstHard.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtJTDJTDHard
        '
        Me.txtJTDJTDHard.BackColor = System.Drawing.Color.LightGray
        Me.txtJTDJTDHard.DecimalDigits = 2
        Me.txtJTDJTDHard.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJTDJTDHard.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtJTDJTDHard.Location = New System.Drawing.Point(197, 59)
        Me.txtJTDJTDHard.MaxLength = 12
        Me.txtJTDJTDHard.Name = "txtJTDJTDHard"
        Me.txtJTDJTDHard.ReadOnly = True
        Me.txtJTDJTDHard.Size = New System.Drawing.Size(104, 21)
        Me.txtJTDJTDHard.TabIndex = 4
        Me.txtJTDJTDHard.Text = "$0.00"
        Me.txtJTDJTDHard.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJTDJTDHard.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblJTDHardCosts
        '
        Me.lblJTDHardCosts.AutoSize = True
        Me.lblJTDHardCosts.BackColor = System.Drawing.Color.Transparent
        Me.lblJTDHardCosts.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJTDHardCosts.Location = New System.Drawing.Point(11, 63)
        Me.lblJTDHardCosts.Name = "lblJTDHardCosts"
        Me.lblJTDHardCosts.Size = New System.Drawing.Size(70, 15)
        Me.lblJTDHardCosts.TabIndex = 91
        Me.lblJTDHardCosts.Text = "Hard Costs"
        '
        'lblJTDClosing
        '
        Me.lblJTDClosing.AutoSize = True
        Me.lblJTDClosing.BackColor = System.Drawing.Color.Transparent
        Me.lblJTDClosing.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJTDClosing.Location = New System.Drawing.Point(31, 90)
        Me.lblJTDClosing.Name = "lblJTDClosing"
        Me.lblJTDClosing.Size = New System.Drawing.Size(50, 15)
        Me.lblJTDClosing.TabIndex = 90
        Me.lblJTDClosing.Text = "Closing"
        '
        'lblJTDComm
        '
        Me.lblJTDComm.AutoSize = True
        Me.lblJTDComm.BackColor = System.Drawing.Color.Transparent
        Me.lblJTDComm.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJTDComm.Location = New System.Drawing.Point(2, 117)
        Me.lblJTDComm.Name = "lblJTDComm"
        Me.lblJTDComm.Size = New System.Drawing.Size(79, 15)
        Me.lblJTDComm.TabIndex = 89
        Me.lblJTDComm.Text = "Commission"
        '
        'lblJTDTotalCosts
        '
        Me.lblJTDTotalCosts.AutoSize = True
        Me.lblJTDTotalCosts.BackColor = System.Drawing.Color.Transparent
        Me.lblJTDTotalCosts.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJTDTotalCosts.Location = New System.Drawing.Point(11, 144)
        Me.lblJTDTotalCosts.Name = "lblJTDTotalCosts"
        Me.lblJTDTotalCosts.Size = New System.Drawing.Size(70, 15)
        Me.lblJTDTotalCosts.TabIndex = 88
        Me.lblJTDTotalCosts.Text = "Total Costs"
        '
        'lblJTDLotCosts
        '
        Me.lblJTDLotCosts.AutoSize = True
        Me.lblJTDLotCosts.BackColor = System.Drawing.Color.Transparent
        Me.lblJTDLotCosts.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJTDLotCosts.Location = New System.Drawing.Point(21, 36)
        Me.lblJTDLotCosts.Name = "lblJTDLotCosts"
        Me.lblJTDLotCosts.Size = New System.Drawing.Size(60, 15)
        Me.lblJTDLotCosts.TabIndex = 87
        Me.lblJTDLotCosts.Text = "Lot Costs"
        '
        'txtJTDCurrLot
        '
        Me.txtJTDCurrLot.BackColor = System.Drawing.Color.LightGray
        Me.txtJTDCurrLot.DecimalDigits = 2
        Me.txtJTDCurrLot.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJTDCurrLot.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtJTDCurrLot.Location = New System.Drawing.Point(87, 32)
        Me.txtJTDCurrLot.MaxLength = 12
        Me.txtJTDCurrLot.Name = "txtJTDCurrLot"
        Me.txtJTDCurrLot.ReadOnly = True
        Me.txtJTDCurrLot.Size = New System.Drawing.Size(104, 21)
        Me.txtJTDCurrLot.TabIndex = 0
        Me.txtJTDCurrLot.Text = "$0.00"
        Me.txtJTDCurrLot.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJTDCurrLot.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblJTDEst
        '
        Me.lblJTDEst.AutoSize = True
        Me.lblJTDEst.BackColor = System.Drawing.Color.Transparent
        Me.lblJTDEst.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJTDEst.Location = New System.Drawing.Point(354, 14)
        Me.lblJTDEst.Name = "lblJTDEst"
        Me.lblJTDEst.Size = New System.Drawing.Size(56, 15)
        Me.lblJTDEst.TabIndex = 78
        Me.lblJTDEst.Text = "Estimate"
        '
        'lblJTDCurrent
        '
        Me.lblJTDCurrent.AutoSize = True
        Me.lblJTDCurrent.BackColor = System.Drawing.Color.Transparent
        Me.lblJTDCurrent.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJTDCurrent.Location = New System.Drawing.Point(143, 14)
        Me.lblJTDCurrent.Name = "lblJTDCurrent"
        Me.lblJTDCurrent.Size = New System.Drawing.Size(48, 15)
        Me.lblJTDCurrent.TabIndex = 85
        Me.lblJTDCurrent.Text = "Current"
        '
        'txtJTDEstLot
        '
        Me.txtJTDEstLot.BackColor = System.Drawing.Color.LightGray
        Me.txtJTDEstLot.DecimalDigits = 2
        Me.txtJTDEstLot.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJTDEstLot.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtJTDEstLot.Location = New System.Drawing.Point(306, 32)
        Me.txtJTDEstLot.MaxLength = 12
        Me.txtJTDEstLot.Name = "txtJTDEstLot"
        Me.txtJTDEstLot.ReadOnly = True
        Me.txtJTDEstLot.Size = New System.Drawing.Size(104, 21)
        Me.txtJTDEstLot.TabIndex = 2
        Me.txtJTDEstLot.Text = "$0.00"
        Me.txtJTDEstLot.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJTDEstLot.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblJTDJobToDate
        '
        Me.lblJTDJobToDate.AutoSize = True
        Me.lblJTDJobToDate.BackColor = System.Drawing.Color.Transparent
        Me.lblJTDJobToDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJTDJobToDate.Location = New System.Drawing.Point(230, 14)
        Me.lblJTDJobToDate.Name = "lblJTDJobToDate"
        Me.lblJTDJobToDate.Size = New System.Drawing.Size(71, 15)
        Me.lblJTDJobToDate.TabIndex = 77
        Me.lblJTDJobToDate.Text = "Job-to-Date"
        '
        'txtJTDJTDLot
        '
        Me.txtJTDJTDLot.BackColor = System.Drawing.Color.LightGray
        Me.txtJTDJTDLot.DecimalDigits = 2
        Me.txtJTDJTDLot.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJTDJTDLot.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtJTDJTDLot.Location = New System.Drawing.Point(197, 32)
        Me.txtJTDJTDLot.MaxLength = 12
        Me.txtJTDJTDLot.Name = "txtJTDJTDLot"
        Me.txtJTDJTDLot.ReadOnly = True
        Me.txtJTDJTDLot.Size = New System.Drawing.Size(104, 21)
        Me.txtJTDJTDLot.TabIndex = 1
        Me.txtJTDJTDLot.Text = "$0.00"
        Me.txtJTDJTDLot.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJTDJTDLot.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'gboxJTDCosts
        '
        Me.gboxJTDCosts.BackColor = System.Drawing.Color.Transparent
        Me.gboxJTDCosts.Controls.Add(Me.txtJTDCosts)
        Me.gboxJTDCosts.Controls.Add(Me.lblJTDCosts)
        Me.gboxJTDCosts.Controls.Add(Me.txtJTDTotEst)
        Me.gboxJTDCosts.Controls.Add(Me.lblJTDTotEst)
        Me.gboxJTDCosts.Controls.Add(Me.lblJTDChgOrd)
        Me.gboxJTDCosts.Controls.Add(Me.lblJTDEstimate)
        Me.gboxJTDCosts.Controls.Add(Me.txtJTDChgOrd)
        Me.gboxJTDCosts.Controls.Add(Me.txtJTDEstimate)
        Me.gboxJTDCosts.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxJTDCosts.Location = New System.Drawing.Point(16, 50)
        Me.gboxJTDCosts.Name = "gboxJTDCosts"
        Me.gboxJTDCosts.Size = New System.Drawing.Size(420, 110)
        Me.gboxJTDCosts.TabIndex = 95
        Me.gboxJTDCosts.TabStop = False
        Me.gboxJTDCosts.Text = "JTD Costs"
        '
        'txtJTDCosts
        '
        Me.txtJTDCosts.BackColor = System.Drawing.Color.LightGray
        Me.txtJTDCosts.DecimalDigits = 2
        Me.txtJTDCosts.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJTDCosts.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtJTDCosts.Location = New System.Drawing.Point(284, 22)
        Me.txtJTDCosts.MaxLength = 12
        Me.txtJTDCosts.Name = "txtJTDCosts"
        Me.txtJTDCosts.ReadOnly = True
        Me.txtJTDCosts.Size = New System.Drawing.Size(104, 21)
        Me.txtJTDCosts.TabIndex = 3
        Me.txtJTDCosts.Text = "$0.00"
        Me.txtJTDCosts.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJTDCosts.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblJTDCosts
        '
        Me.lblJTDCosts.AutoSize = True
        Me.lblJTDCosts.BackColor = System.Drawing.Color.Transparent
        Me.lblJTDCosts.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJTDCosts.Location = New System.Drawing.Point(214, 26)
        Me.lblJTDCosts.Name = "lblJTDCosts"
        Me.lblJTDCosts.Size = New System.Drawing.Size(65, 15)
        Me.lblJTDCosts.TabIndex = 85
        Me.lblJTDCosts.Text = "JTD Costs"
        '
        'txtJTDTotEst
        '
        Me.txtJTDTotEst.BackColor = System.Drawing.Color.LightGray
        Me.txtJTDTotEst.DecimalDigits = 2
        Me.txtJTDTotEst.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJTDTotEst.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtJTDTotEst.Location = New System.Drawing.Point(83, 77)
        Me.txtJTDTotEst.MaxLength = 12
        Me.txtJTDTotEst.Name = "txtJTDTotEst"
        Me.txtJTDTotEst.ReadOnly = True
        Me.txtJTDTotEst.Size = New System.Drawing.Size(104, 21)
        Me.txtJTDTotEst.TabIndex = 2
        Me.txtJTDTotEst.Text = "$0.00"
        Me.txtJTDTotEst.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJTDTotEst.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblJTDTotEst
        '
        Me.lblJTDTotEst.AutoSize = True
        Me.lblJTDTotEst.BackColor = System.Drawing.Color.Transparent
        Me.lblJTDTotEst.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJTDTotEst.Location = New System.Drawing.Point(19, 80)
        Me.lblJTDTotEst.Name = "lblJTDTotEst"
        Me.lblJTDTotEst.Size = New System.Drawing.Size(58, 15)
        Me.lblJTDTotEst.TabIndex = 79
        Me.lblJTDTotEst.Text = "Total Est."
        '
        'lblJTDChgOrd
        '
        Me.lblJTDChgOrd.AutoSize = True
        Me.lblJTDChgOrd.BackColor = System.Drawing.Color.Transparent
        Me.lblJTDChgOrd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJTDChgOrd.Location = New System.Drawing.Point(3, 54)
        Me.lblJTDChgOrd.Name = "lblJTDChgOrd"
        Me.lblJTDChgOrd.Size = New System.Drawing.Size(74, 15)
        Me.lblJTDChgOrd.TabIndex = 78
        Me.lblJTDChgOrd.Text = "Chg. Orders"
        '
        'lblJTDEstimate
        '
        Me.lblJTDEstimate.AutoSize = True
        Me.lblJTDEstimate.BackColor = System.Drawing.Color.Transparent
        Me.lblJTDEstimate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJTDEstimate.Location = New System.Drawing.Point(21, 26)
        Me.lblJTDEstimate.Name = "lblJTDEstimate"
        Me.lblJTDEstimate.Size = New System.Drawing.Size(56, 15)
        Me.lblJTDEstimate.TabIndex = 77
        Me.lblJTDEstimate.Text = "Estimate"
        '
        'txtJTDChgOrd
        '
        Me.txtJTDChgOrd.BackColor = System.Drawing.Color.LightGray
        Me.txtJTDChgOrd.DecimalDigits = 2
        Me.txtJTDChgOrd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJTDChgOrd.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtJTDChgOrd.Location = New System.Drawing.Point(83, 50)
        Me.txtJTDChgOrd.MaxLength = 12
        Me.txtJTDChgOrd.Name = "txtJTDChgOrd"
        Me.txtJTDChgOrd.ReadOnly = True
        Me.txtJTDChgOrd.Size = New System.Drawing.Size(104, 21)
        Me.txtJTDChgOrd.TabIndex = 1
        Me.txtJTDChgOrd.Text = "$0.00"
        Me.txtJTDChgOrd.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJTDChgOrd.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtJTDEstimate
        '
        Me.txtJTDEstimate.BackColor = System.Drawing.Color.LightGray
        Me.txtJTDEstimate.DecimalDigits = 2
        Me.txtJTDEstimate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJTDEstimate.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtJTDEstimate.Location = New System.Drawing.Point(83, 22)
        Me.txtJTDEstimate.MaxLength = 12
        Me.txtJTDEstimate.Name = "txtJTDEstimate"
        Me.txtJTDEstimate.ReadOnly = True
        Me.txtJTDEstimate.Size = New System.Drawing.Size(104, 21)
        Me.txtJTDEstimate.TabIndex = 0
        Me.txtJTDEstimate.Text = "$0.00"
        Me.txtJTDEstimate.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJTDEstimate.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'gboxLoanDetails
        '
        Me.gboxLoanDetails.BackColor = System.Drawing.Color.Transparent
        Me.gboxLoanDetails.Controls.Add(Me.cboJTDLoanType)
        Me.gboxLoanDetails.Controls.Add(Me.lblJTDLoanType)
        Me.gboxLoanDetails.Controls.Add(Me.lblJTDPctDrawn)
        Me.gboxLoanDetails.Controls.Add(Me.txtJTDPctDrawn)
        Me.gboxLoanDetails.Controls.Add(Me.lblJTDDrawBal)
        Me.gboxLoanDetails.Controls.Add(Me.txtJTDDrawBal)
        Me.gboxLoanDetails.Controls.Add(Me.txtJTDDrawsToDate)
        Me.gboxLoanDetails.Controls.Add(Me.lblJTDDrawsToDate)
        Me.gboxLoanDetails.Controls.Add(Me.lblJTDApprDrws)
        Me.gboxLoanDetails.Controls.Add(Me.lblJTDLoanAmt)
        Me.gboxLoanDetails.Controls.Add(Me.txtJTDApprDrws)
        Me.gboxLoanDetails.Controls.Add(Me.txtJTDLoanAmt)
        Me.gboxLoanDetails.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxLoanDetails.Location = New System.Drawing.Point(442, 50)
        Me.gboxLoanDetails.Name = "gboxLoanDetails"
        Me.gboxLoanDetails.Size = New System.Drawing.Size(228, 193)
        Me.gboxLoanDetails.TabIndex = 94
        Me.gboxLoanDetails.TabStop = False
        Me.gboxLoanDetails.Text = "Loan Details"
        '
        'cboJTDLoanType
        '
        Me.cboJTDLoanType.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboJTDLoanType.DropListFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboJTDLoanType.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UIComboBoxItem1.FormatStyle.Alpha = 0
        UIComboBoxItem1.IsSeparator = False
        UIComboBoxItem1.Text = "LL-Lot Loan"
        UIComboBoxItem1.Value = "LL-Lot Loan"
        UIComboBoxItem2.FormatStyle.Alpha = 0
        UIComboBoxItem2.IsSeparator = False
        UIComboBoxItem2.Text = "CL-Const. Loan"
        UIComboBoxItem2.Value = "CL-Const. Loan"
        Me.cboJTDLoanType.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem1, UIComboBoxItem2})
        Me.cboJTDLoanType.Location = New System.Drawing.Point(107, 21)
        Me.cboJTDLoanType.Name = "cboJTDLoanType"
        Me.cboJTDLoanType.Size = New System.Drawing.Size(104, 21)
        Me.cboJTDLoanType.TabIndex = 0
        Me.cboJTDLoanType.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'lblJTDLoanType
        '
        Me.lblJTDLoanType.AutoSize = True
        Me.lblJTDLoanType.BackColor = System.Drawing.Color.Transparent
        Me.lblJTDLoanType.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJTDLoanType.Location = New System.Drawing.Point(37, 25)
        Me.lblJTDLoanType.Name = "lblJTDLoanType"
        Me.lblJTDLoanType.Size = New System.Drawing.Size(64, 15)
        Me.lblJTDLoanType.TabIndex = 85
        Me.lblJTDLoanType.Text = "Loan Type"
        '
        'lblJTDPctDrawn
        '
        Me.lblJTDPctDrawn.AutoSize = True
        Me.lblJTDPctDrawn.BackColor = System.Drawing.Color.Transparent
        Me.lblJTDPctDrawn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJTDPctDrawn.Location = New System.Drawing.Point(44, 161)
        Me.lblJTDPctDrawn.Name = "lblJTDPctDrawn"
        Me.lblJTDPctDrawn.Size = New System.Drawing.Size(57, 15)
        Me.lblJTDPctDrawn.TabIndex = 84
        Me.lblJTDPctDrawn.Text = "% Drawn"
        '
        'txtJTDPctDrawn
        '
        Me.txtJTDPctDrawn.BackColor = System.Drawing.Color.LightGray
        Me.txtJTDPctDrawn.DecimalDigits = 2
        Me.txtJTDPctDrawn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJTDPctDrawn.Location = New System.Drawing.Point(107, 157)
        Me.txtJTDPctDrawn.MaxLength = 3
        Me.txtJTDPctDrawn.Name = "txtJTDPctDrawn"
        Me.txtJTDPctDrawn.ReadOnly = True
        Me.txtJTDPctDrawn.Size = New System.Drawing.Size(71, 21)
        Me.txtJTDPctDrawn.TabIndex = 6
        Me.txtJTDPctDrawn.Text = "0.00"
        Me.txtJTDPctDrawn.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJTDPctDrawn.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblJTDDrawBal
        '
        Me.lblJTDDrawBal.AutoSize = True
        Me.lblJTDDrawBal.BackColor = System.Drawing.Color.Transparent
        Me.lblJTDDrawBal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJTDDrawBal.Location = New System.Drawing.Point(17, 134)
        Me.lblJTDDrawBal.Name = "lblJTDDrawBal"
        Me.lblJTDDrawBal.Size = New System.Drawing.Size(84, 15)
        Me.lblJTDDrawBal.TabIndex = 82
        Me.lblJTDDrawBal.Text = "Draw Balance"
        '
        'txtJTDDrawBal
        '
        Me.txtJTDDrawBal.BackColor = System.Drawing.Color.LightGray
        Me.txtJTDDrawBal.DecimalDigits = 2
        Me.txtJTDDrawBal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJTDDrawBal.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtJTDDrawBal.Location = New System.Drawing.Point(107, 130)
        Me.txtJTDDrawBal.MaxLength = 12
        Me.txtJTDDrawBal.Name = "txtJTDDrawBal"
        Me.txtJTDDrawBal.ReadOnly = True
        Me.txtJTDDrawBal.Size = New System.Drawing.Size(104, 21)
        Me.txtJTDDrawBal.TabIndex = 4
        Me.txtJTDDrawBal.Text = "$0.00"
        Me.txtJTDDrawBal.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJTDDrawBal.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtJTDDrawsToDate
        '
        Me.txtJTDDrawsToDate.DecimalDigits = 2
        Me.txtJTDDrawsToDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJTDDrawsToDate.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtJTDDrawsToDate.Location = New System.Drawing.Point(107, 103)
        Me.txtJTDDrawsToDate.MaxLength = 12
        Me.txtJTDDrawsToDate.Name = "txtJTDDrawsToDate"
        Me.txtJTDDrawsToDate.Size = New System.Drawing.Size(104, 21)
        Me.txtJTDDrawsToDate.TabIndex = 3
        Me.txtJTDDrawsToDate.Text = "$0.00"
        Me.txtJTDDrawsToDate.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJTDDrawsToDate.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblJTDDrawsToDate
        '
        Me.lblJTDDrawsToDate.AutoSize = True
        Me.lblJTDDrawsToDate.BackColor = System.Drawing.Color.Transparent
        Me.lblJTDDrawsToDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJTDDrawsToDate.Location = New System.Drawing.Point(14, 107)
        Me.lblJTDDrawsToDate.Name = "lblJTDDrawsToDate"
        Me.lblJTDDrawsToDate.Size = New System.Drawing.Size(87, 15)
        Me.lblJTDDrawsToDate.TabIndex = 79
        Me.lblJTDDrawsToDate.Text = "Draws-to-Date"
        '
        'lblJTDApprDrws
        '
        Me.lblJTDApprDrws.AutoSize = True
        Me.lblJTDApprDrws.BackColor = System.Drawing.Color.Transparent
        Me.lblJTDApprDrws.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJTDApprDrws.Location = New System.Drawing.Point(27, 80)
        Me.lblJTDApprDrws.Name = "lblJTDApprDrws"
        Me.lblJTDApprDrws.Size = New System.Drawing.Size(74, 15)
        Me.lblJTDApprDrws.TabIndex = 78
        Me.lblJTDApprDrws.Text = "Appr. Draws"
        '
        'lblJTDLoanAmt
        '
        Me.lblJTDLoanAmt.AutoSize = True
        Me.lblJTDLoanAmt.BackColor = System.Drawing.Color.Transparent
        Me.lblJTDLoanAmt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJTDLoanAmt.Location = New System.Drawing.Point(21, 52)
        Me.lblJTDLoanAmt.Name = "lblJTDLoanAmt"
        Me.lblJTDLoanAmt.Size = New System.Drawing.Size(80, 15)
        Me.lblJTDLoanAmt.TabIndex = 77
        Me.lblJTDLoanAmt.Text = "Loan Amount"
        '
        'txtJTDApprDrws
        '
        Me.txtJTDApprDrws.DecimalDigits = 2
        Me.txtJTDApprDrws.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJTDApprDrws.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtJTDApprDrws.Location = New System.Drawing.Point(107, 76)
        Me.txtJTDApprDrws.MaxLength = 12
        Me.txtJTDApprDrws.Name = "txtJTDApprDrws"
        Me.txtJTDApprDrws.Size = New System.Drawing.Size(104, 21)
        Me.txtJTDApprDrws.TabIndex = 2
        Me.txtJTDApprDrws.Text = "$0.00"
        Me.txtJTDApprDrws.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJTDApprDrws.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtJTDLoanAmt
        '
        Me.txtJTDLoanAmt.DecimalDigits = 2
        Me.txtJTDLoanAmt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJTDLoanAmt.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtJTDLoanAmt.Location = New System.Drawing.Point(107, 48)
        Me.txtJTDLoanAmt.MaxLength = 12
        Me.txtJTDLoanAmt.Name = "txtJTDLoanAmt"
        Me.txtJTDLoanAmt.Size = New System.Drawing.Size(104, 21)
        Me.txtJTDLoanAmt.TabIndex = 1
        Me.txtJTDLoanAmt.Text = "$0.00"
        Me.txtJTDLoanAmt.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJTDLoanAmt.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtJTDJobName
        '
        Me.txtJTDJobName.BackColor = System.Drawing.Color.LightGray
    End Sub

End Class
