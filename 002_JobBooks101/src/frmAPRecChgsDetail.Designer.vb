<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAPRecChgsDetail
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAPRecChgsDetail))
        Me.lblChargeNo = New System.Windows.Forms.Label
        Me.txtDesc = New System.Windows.Forms.TextBox
        Me.txtChargeNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblAmtPaid = New System.Windows.Forms.Label
        Me.lblNoPmtsToDate = New System.Windows.Forms.Label
        Me.lblAcct1 = New System.Windows.Forms.Label
        Me.lblFirstDue = New System.Windows.Forms.Label
        Me.lblNoPmts = New System.Windows.Forms.Label
        Me.lblPmtMade = New System.Windows.Forms.Label
        Me.lblAmt3 = New System.Windows.Forms.Label
        Me.lblVendor = New System.Windows.Forms.Label
        Me.lblDesc = New System.Windows.Forms.Label
        Me.lblFreq = New System.Windows.Forms.Label
        Me.lblAcct3 = New System.Windows.Forms.Label
        Me.lblAcct2 = New System.Windows.Forms.Label
        Me.lblAmt2 = New System.Windows.Forms.Label
        Me.lblAmt1 = New System.Windows.Forms.Label
        Me.txtAmt3 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtAmt2 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtAmt1 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtPmtMade = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtAmtPaidToDate = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtAcct1 = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtAcct3 = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtAcct2 = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.picAcct3 = New System.Windows.Forms.PictureBox
        Me.picAcct1 = New System.Windows.Forms.PictureBox
        Me.picAcct2 = New System.Windows.Forms.PictureBox
        Me.cboFreq = New Janus.Windows.EditControls.UIComboBox
        Me.txtFirstDueDate = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtNoPmtsToDate = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtNoPmts = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.gbxHistory = New System.Windows.Forms.GroupBox
        Me.gbxCostDist = New System.Windows.Forms.GroupBox
        Me.txtTotal = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblTotal = New System.Windows.Forms.Label
        Me.gbxChgDetails = New System.Windows.Forms.GroupBox
        Me.picVenLookup = New System.Windows.Forms.PictureBox
        Me.txtVenName = New System.Windows.Forms.TextBox
        Me.txtVenNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.picAcct3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAcct1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAcct2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxHistory.SuspendLayout()
        Me.gbxCostDist.SuspendLayout()
        Me.gbxChgDetails.SuspendLayout()
        CType(Me.picVenLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblChargeNo
        '
        Me.lblChargeNo.AutoSize = True
        Me.lblChargeNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChargeNo.Location = New System.Drawing.Point(21, 24)
        Me.lblChargeNo.Name = "lblChargeNo"
        Me.lblChargeNo.Size = New System.Drawing.Size(70, 15)
        Me.lblChargeNo.TabIndex = 0
        Me.lblChargeNo.Text = "Charge No."
        '
        'txtDesc
        '
        Me.txtDesc.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDesc.Location = New System.Drawing.Point(98, 47)
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.Size = New System.Drawing.Size(291, 21)
        Me.txtDesc.TabIndex = 3
        '
        'txtChargeNo
        '
        Me.txtChargeNo.DecimalDigits = 0
        Me.txtChargeNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChargeNo.Location = New System.Drawing.Point(97, 20)
        Me.txtChargeNo.Name = "txtChargeNo"
        Me.txtChargeNo.Size = New System.Drawing.Size(54, 21)
        Me.txtChargeNo.TabIndex = 1
        Me.txtChargeNo.Text = "0"
        Me.txtChargeNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtChargeNo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblAmtPaid
        '
        Me.lblAmtPaid.AutoSize = True
        Me.lblAmtPaid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmtPaid.Location = New System.Drawing.Point(17, 51)
        Me.lblAmtPaid.Name = "lblAmtPaid"
        Me.lblAmtPaid.Size = New System.Drawing.Size(119, 15)
        Me.lblAmtPaid.TabIndex = 4
        Me.lblAmtPaid.Text = "Amount Paid to Date"
        '
        'lblNoPmtsToDate
        '
        Me.lblNoPmtsToDate.AutoSize = True
        Me.lblNoPmtsToDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoPmtsToDate.Location = New System.Drawing.Point(20, 24)
        Me.lblNoPmtsToDate.Name = "lblNoPmtsToDate"
        Me.lblNoPmtsToDate.Size = New System.Drawing.Size(116, 15)
        Me.lblNoPmtsToDate.TabIndex = 2
        Me.lblNoPmtsToDate.Text = "No. of Pmts. to Date"
        '
        'lblAcct1
        '
        Me.lblAcct1.AutoSize = True
        Me.lblAcct1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAcct1.Location = New System.Drawing.Point(18, 23)
        Me.lblAcct1.Name = "lblAcct1"
        Me.lblAcct1.Size = New System.Drawing.Size(72, 15)
        Me.lblAcct1.TabIndex = 0
        Me.lblAcct1.Text = "Account No."
        '
        'lblFirstDue
        '
        Me.lblFirstDue.AutoSize = True
        Me.lblFirstDue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstDue.Location = New System.Drawing.Point(6, 132)
        Me.lblFirstDue.Name = "lblFirstDue"
        Me.lblFirstDue.Size = New System.Drawing.Size(86, 15)
        Me.lblFirstDue.TabIndex = 9
        Me.lblFirstDue.Text = "First Due Date"
        '
        'lblNoPmts
        '
        Me.lblNoPmts.AutoSize = True
        Me.lblNoPmts.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoPmts.Location = New System.Drawing.Point(18, 159)
        Me.lblNoPmts.Name = "lblNoPmts"
        Me.lblNoPmts.Size = New System.Drawing.Size(74, 15)
        Me.lblNoPmts.TabIndex = 11
        Me.lblNoPmts.Text = "No. of Pmts."
        '
        'lblPmtMade
        '
        Me.lblPmtMade.AutoSize = True
        Me.lblPmtMade.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPmtMade.Location = New System.Drawing.Point(294, 370)
        Me.lblPmtMade.Name = "lblPmtMade"
        Me.lblPmtMade.Size = New System.Drawing.Size(123, 15)
        Me.lblPmtMade.TabIndex = 0
        Me.lblPmtMade.Text = "Pmt. Made This Time"
        Me.lblPmtMade.Visible = False
        '
        'lblAmt3
        '
        Me.lblAmt3.AutoSize = True
        Me.lblAmt3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmt3.Location = New System.Drawing.Point(234, 77)
        Me.lblAmt3.Name = "lblAmt3"
        Me.lblAmt3.Size = New System.Drawing.Size(49, 15)
        Me.lblAmt3.TabIndex = 10
        Me.lblAmt3.Text = "Amount"
        '
        'lblVendor
        '
        Me.lblVendor.AutoSize = True
        Me.lblVendor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVendor.Location = New System.Drawing.Point(46, 79)
        Me.lblVendor.Name = "lblVendor"
        Me.lblVendor.Size = New System.Drawing.Size(46, 15)
        Me.lblVendor.TabIndex = 4
        Me.lblVendor.Text = "Vendor"
        '
        'lblDesc
        '
        Me.lblDesc.AutoSize = True
        Me.lblDesc.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDesc.Location = New System.Drawing.Point(21, 50)
        Me.lblDesc.Name = "lblDesc"
        Me.lblDesc.Size = New System.Drawing.Size(70, 15)
        Me.lblDesc.TabIndex = 2
        Me.lblDesc.Text = "Description"
        '
        'lblFreq
        '
        Me.lblFreq.AutoSize = True
        Me.lblFreq.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFreq.Location = New System.Drawing.Point(28, 106)
        Me.lblFreq.Name = "lblFreq"
        Me.lblFreq.Size = New System.Drawing.Size(64, 15)
        Me.lblFreq.TabIndex = 7
        Me.lblFreq.Text = "Frequency"
        '
        'lblAcct3
        '
        Me.lblAcct3.AutoSize = True
        Me.lblAcct3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAcct3.Location = New System.Drawing.Point(18, 77)
        Me.lblAcct3.Name = "lblAcct3"
        Me.lblAcct3.Size = New System.Drawing.Size(72, 15)
        Me.lblAcct3.TabIndex = 8
        Me.lblAcct3.Text = "Account No."
        '
        'lblAcct2
        '
        Me.lblAcct2.AutoSize = True
        Me.lblAcct2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAcct2.Location = New System.Drawing.Point(19, 50)
        Me.lblAcct2.Name = "lblAcct2"
        Me.lblAcct2.Size = New System.Drawing.Size(72, 15)
        Me.lblAcct2.TabIndex = 4
        Me.lblAcct2.Text = "Account No."
        '
        'lblAmt2
        '
        Me.lblAmt2.AutoSize = True
        Me.lblAmt2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmt2.Location = New System.Drawing.Point(234, 50)
        Me.lblAmt2.Name = "lblAmt2"
        Me.lblAmt2.Size = New System.Drawing.Size(49, 15)
        Me.lblAmt2.TabIndex = 6
        Me.lblAmt2.Text = "Amount"
        '
        'lblAmt1
        '
        Me.lblAmt1.AutoSize = True
        Me.lblAmt1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmt1.Location = New System.Drawing.Point(234, 23)
        Me.lblAmt1.Name = "lblAmt1"
        Me.lblAmt1.Size = New System.Drawing.Size(49, 15)
        Me.lblAmt1.TabIndex = 2
        Me.lblAmt1.Text = "Amount"
        '
        'txtAmt3
        '
        Me.txtAmt3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmt3.Location = New System.Drawing.Point(289, 73)
        Me.txtAmt3.Name = "txtAmt3"
        Me.txtAmt3.Size = New System.Drawing.Size(100, 21)
        Me.txtAmt3.TabIndex = 11
        Me.txtAmt3.Text = "0.00"
        Me.txtAmt3.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtAmt2
        '
        Me.txtAmt2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmt2.Location = New System.Drawing.Point(289, 46)
        Me.txtAmt2.Name = "txtAmt2"
        Me.txtAmt2.Size = New System.Drawing.Size(100, 21)
        Me.txtAmt2.TabIndex = 7
        Me.txtAmt2.Text = "0.00"
        Me.txtAmt2.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtAmt1
        '
        Me.txtAmt1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmt1.Location = New System.Drawing.Point(289, 19)
        Me.txtAmt1.Name = "txtAmt1"
        Me.txtAmt1.Size = New System.Drawing.Size(100, 21)
        Me.txtAmt1.TabIndex = 3
        Me.txtAmt1.Text = "0.00"
        Me.txtAmt1.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtPmtMade
        '
        Me.txtPmtMade.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPmtMade.Location = New System.Drawing.Point(317, 364)
        Me.txtPmtMade.Name = "txtPmtMade"
        Me.txtPmtMade.Size = New System.Drawing.Size(100, 21)
        Me.txtPmtMade.TabIndex = 1
        Me.txtPmtMade.Text = "0.00"
        Me.txtPmtMade.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtPmtMade.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPmtMade.Visible = False
        '
        'txtAmtPaidToDate
        '
        Me.txtAmtPaidToDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmtPaidToDate.Location = New System.Drawing.Point(142, 47)
        Me.txtAmtPaidToDate.Name = "txtAmtPaidToDate"
        Me.txtAmtPaidToDate.Size = New System.Drawing.Size(100, 21)
        Me.txtAmtPaidToDate.TabIndex = 5
        Me.txtAmtPaidToDate.Text = "0.00"
        Me.txtAmtPaidToDate.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtAmtPaidToDate.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtAcct1
        '
        Me.txtAcct1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAcct1.Location = New System.Drawing.Point(97, 19)
        Me.txtAcct1.Mask = "###########"
        Me.txtAcct1.MaxLength = 13
        Me.txtAcct1.Name = "txtAcct1"
        Me.txtAcct1.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtAcct1.Size = New System.Drawing.Size(100, 21)
        Me.txtAcct1.TabIndex = 1
        Me.txtAcct1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        '
        'txtAcct3
        '
        Me.txtAcct3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAcct3.Location = New System.Drawing.Point(96, 73)
        Me.txtAcct3.Mask = "###########"
        Me.txtAcct3.MaxLength = 13
        Me.txtAcct3.Name = "txtAcct3"
        Me.txtAcct3.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtAcct3.Size = New System.Drawing.Size(100, 21)
        Me.txtAcct3.TabIndex = 9
        Me.txtAcct3.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        '
        'txtAcct2
        '
        Me.txtAcct2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAcct2.Location = New System.Drawing.Point(97, 46)
        Me.txtAcct2.Mask = "###########"
        Me.txtAcct2.MaxLength = 13
        Me.txtAcct2.Name = "txtAcct2"
        Me.txtAcct2.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtAcct2.Size = New System.Drawing.Size(100, 21)
        Me.txtAcct2.TabIndex = 5
        Me.txtAcct2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        '
        'picAcct3
        '
        Me.picAcct3.BackColor = System.Drawing.Color.Transparent
        Me.picAcct3.Image = My.Resources.Resources._23_6_16x16
        Me.picAcct3.Location = New System.Drawing.Point(197, 75)
        Me.picAcct3.Name = "picAcct3"
        Me.picAcct3.Size = New System.Drawing.Size(20, 20)
        Me.picAcct3.TabIndex = 42
        Me.picAcct3.TabStop = False
        Me.picAcct3.Tag = "txtAcct3"
        '
        'picAcct1
        '
        Me.picAcct1.BackColor = System.Drawing.Color.Transparent
        Me.picAcct1.Image = My.Resources.Resources._23_6_16x16
        Me.picAcct1.Location = New System.Drawing.Point(198, 21)
        Me.picAcct1.Name = "picAcct1"
        Me.picAcct1.Size = New System.Drawing.Size(20, 20)
        Me.picAcct1.TabIndex = 43
        Me.picAcct1.TabStop = False
        Me.picAcct1.Tag = "txtAcct1"
        '
        'picAcct2
        '
        Me.picAcct2.BackColor = System.Drawing.Color.Transparent
        Me.picAcct2.Image = My.Resources.Resources._23_6_16x16
        Me.picAcct2.Location = New System.Drawing.Point(198, 47)
        Me.picAcct2.Name = "picAcct2"
        Me.picAcct2.Size = New System.Drawing.Size(20, 20)
        Me.picAcct2.TabIndex = 45
        Me.picAcct2.TabStop = False
        Me.picAcct2.Tag = "txtAcct2"
        '
        'cboFreq
        '
        Me.cboFreq.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboFreq.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = "Annually"
        UiComboBoxItem1.Value = "0"
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "Semi-Annually"
        UiComboBoxItem2.Value = "1"
        UiComboBoxItem3.FormatStyle.Alpha = 0
        UiComboBoxItem3.IsSeparator = False
        UiComboBoxItem3.Text = "Quarterly"
        UiComboBoxItem3.Value = "2"
        UiComboBoxItem4.FormatStyle.Alpha = 0
        UiComboBoxItem4.IsSeparator = False
        UiComboBoxItem4.Text = "Monthly"
        UiComboBoxItem4.Value = "3"
        UiComboBoxItem5.FormatStyle.Alpha = 0
        UiComboBoxItem5.IsSeparator = False
        UiComboBoxItem5.Text = "Weekly"
        UiComboBoxItem5.Value = "4"
        Me.cboFreq.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2, UiComboBoxItem3, UiComboBoxItem4, UiComboBoxItem5})
        Me.cboFreq.Location = New System.Drawing.Point(98, 101)
        Me.cboFreq.Name = "cboFreq"
        Me.cboFreq.Size = New System.Drawing.Size(137, 21)
        Me.cboFreq.TabIndex = 8
        Me.cboFreq.Text = "UiComboBox1"
        Me.cboFreq.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'txtFirstDueDate
        '
        Me.txtFirstDueDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirstDueDate.Location = New System.Drawing.Point(98, 128)
        Me.txtFirstDueDate.Mask = "00/00/0000"
        Me.txtFirstDueDate.Name = "txtFirstDueDate"
        Me.txtFirstDueDate.Size = New System.Drawing.Size(100, 21)
        Me.txtFirstDueDate.TabIndex = 10
        '
        'txtNoPmtsToDate
        '
        Me.txtNoPmtsToDate.DecimalDigits = 0
        Me.txtNoPmtsToDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNoPmtsToDate.Location = New System.Drawing.Point(142, 20)
        Me.txtNoPmtsToDate.Name = "txtNoPmtsToDate"
        Me.txtNoPmtsToDate.Size = New System.Drawing.Size(54, 21)
        Me.txtNoPmtsToDate.TabIndex = 3
        Me.txtNoPmtsToDate.Text = "0"
        Me.txtNoPmtsToDate.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtNoPmtsToDate.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtNoPmts
        '
        Me.txtNoPmts.DecimalDigits = 0
        Me.txtNoPmts.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNoPmts.Location = New System.Drawing.Point(98, 155)
        Me.txtNoPmts.Name = "txtNoPmts"
        Me.txtNoPmts.Size = New System.Drawing.Size(54, 21)
        Me.txtNoPmts.TabIndex = 12
        Me.txtNoPmts.Text = "0"
        Me.txtNoPmts.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtNoPmts.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'gbxHistory
        '
        Me.gbxHistory.Controls.Add(Me.txtAmtPaidToDate)
        Me.gbxHistory.Controls.Add(Me.txtNoPmtsToDate)
        Me.gbxHistory.Controls.Add(Me.lblAmtPaid)
        Me.gbxHistory.Controls.Add(Me.lblNoPmtsToDate)
        Me.gbxHistory.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxHistory.Location = New System.Drawing.Point(12, 349)
        Me.gbxHistory.Name = "gbxHistory"
        Me.gbxHistory.Size = New System.Drawing.Size(246, 82)
        Me.gbxHistory.TabIndex = 2
        Me.gbxHistory.TabStop = False
        Me.gbxHistory.Text = "History"
        '
        'gbxCostDist
        '
        Me.gbxCostDist.Controls.Add(Me.txtTotal)
        Me.gbxCostDist.Controls.Add(Me.lblTotal)
        Me.gbxCostDist.Controls.Add(Me.lblAcct1)
        Me.gbxCostDist.Controls.Add(Me.lblAcct3)
        Me.gbxCostDist.Controls.Add(Me.lblAcct2)
        Me.gbxCostDist.Controls.Add(Me.txtAcct1)
        Me.gbxCostDist.Controls.Add(Me.txtAcct3)
        Me.gbxCostDist.Controls.Add(Me.txtAcct2)
        Me.gbxCostDist.Controls.Add(Me.picAcct2)
        Me.gbxCostDist.Controls.Add(Me.txtAmt1)
        Me.gbxCostDist.Controls.Add(Me.txtAmt2)
        Me.gbxCostDist.Controls.Add(Me.picAcct1)
        Me.gbxCostDist.Controls.Add(Me.txtAmt3)
        Me.gbxCostDist.Controls.Add(Me.lblAmt3)
        Me.gbxCostDist.Controls.Add(Me.lblAmt2)
        Me.gbxCostDist.Controls.Add(Me.picAcct3)
        Me.gbxCostDist.Controls.Add(Me.lblAmt1)
        Me.gbxCostDist.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxCostDist.Location = New System.Drawing.Point(12, 209)
        Me.gbxCostDist.Name = "gbxCostDist"
        Me.gbxCostDist.Size = New System.Drawing.Size(405, 134)
        Me.gbxCostDist.TabIndex = 1
        Me.gbxCostDist.TabStop = False
        Me.gbxCostDist.Text = "Cost Distribution"
        '
        'txtTotal
        '
        Me.txtTotal.BackColor = System.Drawing.Color.LightGray
        Me.txtTotal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.Location = New System.Drawing.Point(289, 100)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(100, 21)
        Me.txtTotal.TabIndex = 13
        Me.txtTotal.TabStop = False
        Me.txtTotal.Text = "0.00"
        Me.txtTotal.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.Location = New System.Drawing.Point(248, 104)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(34, 15)
        Me.lblTotal.TabIndex = 12
        Me.lblTotal.Text = "Total"
        '
        'gbxChgDetails
        '
        Me.gbxChgDetails.Controls.Add(Me.picVenLookup)
        Me.gbxChgDetails.Controls.Add(Me.txtVenName)
        Me.gbxChgDetails.Controls.Add(Me.txtVenNo)
        Me.gbxChgDetails.Controls.Add(Me.txtChargeNo)
        Me.gbxChgDetails.Controls.Add(Me.lblChargeNo)
        Me.gbxChgDetails.Controls.Add(Me.txtDesc)
        Me.gbxChgDetails.Controls.Add(Me.lblFirstDue)
        Me.gbxChgDetails.Controls.Add(Me.txtNoPmts)
        Me.gbxChgDetails.Controls.Add(Me.lblNoPmts)
        Me.gbxChgDetails.Controls.Add(Me.txtFirstDueDate)
        Me.gbxChgDetails.Controls.Add(Me.lblVendor)
        Me.gbxChgDetails.Controls.Add(Me.cboFreq)
        Me.gbxChgDetails.Controls.Add(Me.lblDesc)
        Me.gbxChgDetails.Controls.Add(Me.lblFreq)
        Me.gbxChgDetails.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxChgDetails.Location = New System.Drawing.Point(12, 12)
        Me.gbxChgDetails.Name = "gbxChgDetails"
        Me.gbxChgDetails.Size = New System.Drawing.Size(405, 191)
        Me.gbxChgDetails.TabIndex = 0
        Me.gbxChgDetails.TabStop = False
        Me.gbxChgDetails.Text = "Charge Details"
        '
        'picVenLookup
        '
        Me.picVenLookup.BackColor = System.Drawing.Color.Transparent
        Me.picVenLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picVenLookup.Location = New System.Drawing.Point(153, 75)
        Me.picVenLookup.Name = "picVenLookup"
        Me.picVenLookup.Size = New System.Drawing.Size(20, 20)
        Me.picVenLookup.TabIndex = 44
        Me.picVenLookup.TabStop = False
        Me.picVenLookup.Tag = "txtVenNo"
        '
        'txtVenName
        '
        Me.txtVenName.BackColor = System.Drawing.Color.LightGray
        Me.txtVenName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVenName.Location = New System.Drawing.Point(175, 74)
        Me.txtVenName.Name = "txtVenName"
        Me.txtVenName.ReadOnly = True
        Me.txtVenName.Size = New System.Drawing.Size(214, 21)
        Me.txtVenName.TabIndex = 6
        Me.txtVenName.TabStop = False
        '
        'txtVenNo
        '
        Me.txtVenNo.DecimalDigits = 0
        Me.txtVenNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVenNo.Location = New System.Drawing.Point(98, 73)
        Me.txtVenNo.Name = "txtVenNo"
        Me.txtVenNo.Size = New System.Drawing.Size(54, 21)
        Me.txtVenNo.TabIndex = 5
        Me.txtVenNo.Text = "0"
        Me.txtVenNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtVenNo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(345, 405)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = " &Cancel"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Image = CType(resources.GetObject("btnOK.Image"), System.Drawing.Image)
        Me.btnOK.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnOK.Location = New System.Drawing.Point(264, 405)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmAPRecChgsDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(432, 444)
        Me.Controls.Add(Me.txtPmtMade)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lblPmtMade)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.gbxChgDetails)
        Me.Controls.Add(Me.gbxCostDist)
        Me.Controls.Add(Me.gbxHistory)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAPRecChgsDetail"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Recurring Charge Detail"
        CType(Me.picAcct3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAcct1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAcct2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxHistory.ResumeLayout(False)
        Me.gbxHistory.PerformLayout()
        Me.gbxCostDist.ResumeLayout(False)
        Me.gbxCostDist.PerformLayout()
        Me.gbxChgDetails.ResumeLayout(False)
        Me.gbxChgDetails.PerformLayout()
        CType(Me.picVenLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblChargeNo As System.Windows.Forms.Label
    Friend WithEvents txtDesc As System.Windows.Forms.TextBox
    Friend WithEvents txtChargeNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblAmtPaid As System.Windows.Forms.Label
    Friend WithEvents lblNoPmtsToDate As System.Windows.Forms.Label
    Friend WithEvents lblAcct1 As System.Windows.Forms.Label
    Friend WithEvents lblFirstDue As System.Windows.Forms.Label
    Friend WithEvents lblNoPmts As System.Windows.Forms.Label
    Friend WithEvents lblPmtMade As System.Windows.Forms.Label
    Friend WithEvents lblAmt3 As System.Windows.Forms.Label
    Friend WithEvents lblVendor As System.Windows.Forms.Label
    Friend WithEvents lblDesc As System.Windows.Forms.Label
    Friend WithEvents lblFreq As System.Windows.Forms.Label
    Friend WithEvents lblAcct3 As System.Windows.Forms.Label
    Friend WithEvents lblAcct2 As System.Windows.Forms.Label
    Friend WithEvents lblAmt2 As System.Windows.Forms.Label
    Friend WithEvents lblAmt1 As System.Windows.Forms.Label
    Friend WithEvents txtAmt3 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtAmt2 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtAmt1 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtPmtMade As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtAmtPaidToDate As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtAcct1 As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txtAcct3 As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txtAcct2 As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents picAcct3 As System.Windows.Forms.PictureBox
    Friend WithEvents picAcct1 As System.Windows.Forms.PictureBox
    Friend WithEvents picAcct2 As System.Windows.Forms.PictureBox
    Friend WithEvents cboFreq As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents txtFirstDueDate As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txtNoPmtsToDate As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtNoPmts As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents gbxHistory As System.Windows.Forms.GroupBox
    Friend WithEvents gbxCostDist As System.Windows.Forms.GroupBox
    Friend WithEvents txtTotal As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents gbxChgDetails As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents picVenLookup As System.Windows.Forms.PictureBox
    Friend WithEvents txtVenName As System.Windows.Forms.TextBox
    Friend WithEvents txtVenNo As Janus.Windows.GridEX.EditControls.NumericEditBox
End Class
