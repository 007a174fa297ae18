Partial Class frmAPEnterInv
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim GridEXLayout1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAPEnterInv))
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim GridEXLayout3 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim JanusLayoutReference1 As Janus.Windows.Common.Layouts.JanusLayoutReference = New Janus.Windows.Common.Layouts.JanusLayoutReference("GridEXLayoutData.RootTable.Columns.Column1.ButtonImage")
        Dim JanusLayoutReference2 As Janus.Windows.Common.Layouts.JanusLayoutReference = New Janus.Windows.Common.Layouts.JanusLayoutReference("GridEXLayoutData.RootTable.Columns.Column8.ButtonImage")
        Dim JanusLayoutReference3 As Janus.Windows.Common.Layouts.JanusLayoutReference = New Janus.Windows.Common.Layouts.JanusLayoutReference("GridEXLayoutData.RootTable.Columns.Column9.ButtonImage")
        Dim JanusLayoutReference4 As Janus.Windows.Common.Layouts.JanusLayoutReference = New Janus.Windows.Common.Layouts.JanusLayoutReference("GridEXLayoutData.RootTable.Columns.Column10.ButtonImage")
        Dim JanusLayoutReference5 As Janus.Windows.Common.Layouts.JanusLayoutReference = New Janus.Windows.Common.Layouts.JanusLayoutReference("GridEXLayoutData.RootTable.Columns.Column11.ButtonImage")
        Me.cboVendor = New Janus.Windows.GridEX.EditControls.MultiColumnCombo
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.txtVenNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtAddr1 = New System.Windows.Forms.TextBox
        Me.txtCSZ = New System.Windows.Forms.TextBox
        Me.txtAddr2 = New System.Windows.Forms.TextBox
        Me.txtChkAcct = New System.Windows.Forms.TextBox
        Me.cboInvType = New Janus.Windows.EditControls.UIComboBox
        Me.txtInvNo = New System.Windows.Forms.TextBox
        Me.txtAmount = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtChkAcctNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.picVendorLookup = New System.Windows.Forms.PictureBox
        Me.picChkAcctLookup = New System.Windows.Forms.PictureBox
        Me.btnAccept = New System.Windows.Forms.Button
        Me.btnPost = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.lblVendor = New System.Windows.Forms.Label
        Me.lblAddr1 = New System.Windows.Forms.Label
        Me.lblAddr2 = New System.Windows.Forms.Label
        Me.lblCSZ = New System.Windows.Forms.Label
        Me.lblChkAcct = New System.Windows.Forms.Label
        Me.lblChkDate = New System.Windows.Forms.Label
        Me.lblChkNo = New System.Windows.Forms.Label
        Me.lblAmt = New System.Windows.Forms.Label
        Me.lblInvNo = New System.Windows.Forms.Label
        Me.lblInvType = New System.Windows.Forms.Label
        Me.txtChkNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtChkDate = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.grdEX1 = New Janus.Windows.GridEX.GridEX
        Me.lblEstimate = New System.Windows.Forms.Label
        Me.lblVariance = New System.Windows.Forms.Label
        Me.lblJTDCost = New System.Windows.Forms.Label
        Me.lblGross = New System.Windows.Forms.Label
        Me.lblDiscount = New System.Windows.Forms.Label
        Me.lblWrkComp = New System.Windows.Forms.Label
        Me.lblGenLiab = New System.Windows.Forms.Label
        Me.lblRetainage = New System.Windows.Forms.Label
        Me.lblNet = New System.Windows.Forms.Label
        Me.txtGross = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtDiscount = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtWrkComp = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtGenLiab = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtRetainage = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtNet = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtEstimate = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtVariance = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtJTDCost = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtMsgBox1 = New System.Windows.Forms.TextBox
        Me.txtMsgBox4 = New System.Windows.Forms.TextBox
        Me.txtMsgBox3 = New System.Windows.Forms.TextBox
        Me.txtMsgBox2 = New System.Windows.Forms.TextBox
        Me.txtClosedJob = New System.Windows.Forms.TextBox
        Me.txtDesc = New System.Windows.Forms.TextBox
        CType(Me.cboVendor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVendorLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChkAcctLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboVendor
        '
        GridEXLayout1.LayoutString = resources.GetString("cboVendor_DesignTimeLayout.LayoutString")
        Me.cboVendor.DesignTimeLayout = GridEXLayout1
        Me.cboVendor.DisplayMember = "VenName"
        Me.cboVendor.Location = New System.Drawing.Point(143, 8)
        Me.cboVendor.Name = "cboVendor"
        Me.cboVendor.SelectedIndex = -1
        Me.cboVendor.SelectedItem = Nothing
        Me.cboVendor.Size = New System.Drawing.Size(242, 21)
        Me.cboVendor.TabIndex = 1
        Me.cboVendor.Text = "Select Vendor"
        Me.cboVendor.ValueMember = "VenNo"
        Me.cboVendor.VisualStyle = CType(4, Janus.Windows.GridEX.VisualStyle)
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'txtVenNo
        '
        Me.txtVenNo.DecimalDigits = 0
        Me.txtVenNo.Location = New System.Drawing.Point(72, 8)
        Me.txtVenNo.Name = "txtVenNo"
        Me.txtVenNo.Size = New System.Drawing.Size(49, 21)
        Me.txtVenNo.TabIndex = 0
        Me.txtVenNo.Text = "0"
        Me.txtVenNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtVenNo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtAddr1
        '
        Me.txtAddr1.BackColor = System.Drawing.Color.LightGray
        Me.txtAddr1.Location = New System.Drawing.Point(72, 30)
        Me.txtAddr1.Name = "txtAddr1"
        Me.txtAddr1.ReadOnly = True
        Me.txtAddr1.Size = New System.Drawing.Size(313, 21)
        Me.txtAddr1.TabIndex = 2
        Me.txtAddr1.TabStop = False
        '
        'txtCSZ
        '
        Me.txtCSZ.BackColor = System.Drawing.Color.LightGray
        Me.txtCSZ.Location = New System.Drawing.Point(72, 74)
        Me.txtCSZ.Name = "txtCSZ"
        Me.txtCSZ.ReadOnly = True
        Me.txtCSZ.Size = New System.Drawing.Size(313, 21)
        Me.txtCSZ.TabIndex = 4
        Me.txtCSZ.TabStop = False
        '
        'txtAddr2
        '
        Me.txtAddr2.BackColor = System.Drawing.Color.LightGray
        Me.txtAddr2.Location = New System.Drawing.Point(72, 52)
        Me.txtAddr2.Name = "txtAddr2"
        Me.txtAddr2.ReadOnly = True
        Me.txtAddr2.Size = New System.Drawing.Size(313, 21)
        Me.txtAddr2.TabIndex = 3
        Me.txtAddr2.TabStop = False
        '
        'txtChkAcct
        '
        Me.txtChkAcct.BackColor = System.Drawing.Color.LightGray
        Me.txtChkAcct.Location = New System.Drawing.Point(143, 96)
        Me.txtChkAcct.Name = "txtChkAcct"
        Me.txtChkAcct.ReadOnly = True
        Me.txtChkAcct.Size = New System.Drawing.Size(242, 21)
        Me.txtChkAcct.TabIndex = 6
        Me.txtChkAcct.TabStop = False
        '
        'cboInvType
        '
        Me.cboInvType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboInvType.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = "Invoice"
        UiComboBoxItem1.Value = CType(0, Byte)
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "Manual Check"
        UiComboBoxItem2.Value = CType(1, Byte)
        UiComboBoxItem3.FormatStyle.Alpha = 0
        UiComboBoxItem3.IsSeparator = False
        UiComboBoxItem3.Text = "Credit Memo"
        UiComboBoxItem3.Value = CType(2, Byte)
        Me.cboInvType.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2, UiComboBoxItem3})
        Me.cboInvType.Location = New System.Drawing.Point(598, 8)
        Me.cboInvType.Name = "cboInvType"
        Me.cboInvType.Size = New System.Drawing.Size(103, 21)
        Me.cboInvType.TabIndex = 6
        Me.cboInvType.Text = "UiComboBox1"
        Me.cboInvType.VisualStyle = CType(5, Janus.Windows.UI.VisualStyle)
        '
        'txtInvNo
        '
        Me.txtInvNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtInvNo.Location = New System.Drawing.Point(598, 30)
        Me.txtInvNo.MaxLength = 15
        Me.txtInvNo.Name = "txtInvNo"
        Me.txtInvNo.Size = New System.Drawing.Size(103, 21)
        Me.txtInvNo.TabIndex = 7
        '
        'txtAmount
        '
        Me.txtAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAmount.DecimalDigits = 2
        Me.txtAmount.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtAmount.Location = New System.Drawing.Point(598, 52)
        Me.txtAmount.MaxLength = 12
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(103, 21)
        Me.txtAmount.TabIndex = 8
        Me.txtAmount.Text = "$0.00"
        Me.txtAmount.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtAmount.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtChkAcctNo
        '
        Me.txtChkAcctNo.DecimalDigits = 0
        Me.txtChkAcctNo.Location = New System.Drawing.Point(72, 96)
        Me.txtChkAcctNo.MaxLength = 2
        Me.txtChkAcctNo.Name = "txtChkAcctNo"
        Me.txtChkAcctNo.Size = New System.Drawing.Size(49, 21)
        Me.txtChkAcctNo.TabIndex = 5
        Me.txtChkAcctNo.Text = "0"
        Me.txtChkAcctNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtChkAcctNo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'picVendorLookup
        '
        Me.picVendorLookup.BackColor = System.Drawing.Color.Transparent
        Me.picVendorLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picVendorLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picVendorLookup.Location = New System.Drawing.Point(121, 9)
        Me.picVendorLookup.Name = "picVendorLookup"
        Me.picVendorLookup.Size = New System.Drawing.Size(20, 20)
        Me.picVendorLookup.TabIndex = 42
        Me.picVendorLookup.TabStop = False
        Me.picVendorLookup.Tag = "txtVenNo"
        '
        'picChkAcctLookup
        '
        Me.picChkAcctLookup.BackColor = System.Drawing.Color.Transparent
        Me.picChkAcctLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picChkAcctLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picChkAcctLookup.Location = New System.Drawing.Point(122, 97)
        Me.picChkAcctLookup.Name = "picChkAcctLookup"
        Me.picChkAcctLookup.Size = New System.Drawing.Size(20, 20)
        Me.picChkAcctLookup.TabIndex = 43
        Me.picChkAcctLookup.TabStop = False
        Me.picChkAcctLookup.Tag = "txtChkAcctNo"
        '
        'btnAccept
        '
        Me.btnAccept.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAccept.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAccept.Image = CType(resources.GetObject("btnAccept.Image"), System.Drawing.Image)
        Me.btnAccept.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAccept.Location = New System.Drawing.Point(12, 399)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(83, 27)
        Me.btnAccept.TabIndex = 12
        Me.btnAccept.Text = " &Accept +"
        Me.btnAccept.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAccept.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAccept.UseVisualStyleBackColor = True
        '
        'btnPost
        '
        Me.btnPost.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPost.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPost.Image = CType(resources.GetObject("btnPost.Image"), System.Drawing.Image)
        Me.btnPost.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPost.Location = New System.Drawing.Point(263, 399)
        Me.btnPost.Name = "btnPost"
        Me.btnPost.Size = New System.Drawing.Size(75, 27)
        Me.btnPost.TabIndex = 15
        Me.btnPost.Text = " P&ost"
        Me.btnPost.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPost.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.Location = New System.Drawing.Point(344, 399)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 27)
        Me.btnClose.TabIndex = 16
        Me.btnClose.Text = " &Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPrint.Location = New System.Drawing.Point(101, 399)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 27)
        Me.btnPrint.TabIndex = 13
        Me.btnPrint.Text = " &Print"
        Me.btnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDelete.Location = New System.Drawing.Point(182, 399)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 27)
        Me.btnDelete.TabIndex = 14
        Me.btnDelete.Text = " &Delete"
        Me.btnDelete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'lblVendor
        '
        Me.lblVendor.AutoSize = True
        Me.lblVendor.Location = New System.Drawing.Point(20, 12)
        Me.lblVendor.Name = "lblVendor"
        Me.lblVendor.Size = New System.Drawing.Size(46, 15)
        Me.lblVendor.TabIndex = 50
        Me.lblVendor.Text = "Vendor"
        '
        'lblAddr1
        '
        Me.lblAddr1.AutoSize = True
        Me.lblAddr1.Location = New System.Drawing.Point(3, 33)
        Me.lblAddr1.Name = "lblAddr1"
        Me.lblAddr1.Size = New System.Drawing.Size(63, 15)
        Me.lblAddr1.TabIndex = 51
        Me.lblAddr1.Text = "Address 1"
        '
        'lblAddr2
        '
        Me.lblAddr2.AutoSize = True
        Me.lblAddr2.Location = New System.Drawing.Point(3, 56)
        Me.lblAddr2.Name = "lblAddr2"
        Me.lblAddr2.Size = New System.Drawing.Size(63, 15)
        Me.lblAddr2.TabIndex = 52
        Me.lblAddr2.Text = "Address 2"
        '
        'lblCSZ
        '
        Me.lblCSZ.AutoSize = True
        Me.lblCSZ.Location = New System.Drawing.Point(29, 77)
        Me.lblCSZ.Name = "lblCSZ"
        Me.lblCSZ.Size = New System.Drawing.Size(37, 15)
        Me.lblCSZ.TabIndex = 53
        Me.lblCSZ.Text = "C/S/Z"
        '
        'lblChkAcct
        '
        Me.lblChkAcct.AutoSize = True
        Me.lblChkAcct.Location = New System.Drawing.Point(6, 100)
        Me.lblChkAcct.Name = "lblChkAcct"
        Me.lblChkAcct.Size = New System.Drawing.Size(60, 15)
        Me.lblChkAcct.TabIndex = 54
        Me.lblChkAcct.Text = "Chk. Acct."
        '
        'lblChkDate
        '
        Me.lblChkDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblChkDate.AutoSize = True
        Me.lblChkDate.Location = New System.Drawing.Point(521, 100)
        Me.lblChkDate.Name = "lblChkDate"
        Me.lblChkDate.Size = New System.Drawing.Size(71, 15)
        Me.lblChkDate.TabIndex = 55
        Me.lblChkDate.Text = "Check Date"
        '
        'lblChkNo
        '
        Me.lblChkNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblChkNo.AutoSize = True
        Me.lblChkNo.Location = New System.Drawing.Point(528, 78)
        Me.lblChkNo.Name = "lblChkNo"
        Me.lblChkNo.Size = New System.Drawing.Size(64, 15)
        Me.lblChkNo.TabIndex = 56
        Me.lblChkNo.Text = "Check No."
        '
        'lblAmt
        '
        Me.lblAmt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAmt.AutoSize = True
        Me.lblAmt.Location = New System.Drawing.Point(543, 56)
        Me.lblAmt.Name = "lblAmt"
        Me.lblAmt.Size = New System.Drawing.Size(49, 15)
        Me.lblAmt.TabIndex = 57
        Me.lblAmt.Text = "Amount"
        '
        'lblInvNo
        '
        Me.lblInvNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblInvNo.AutoSize = True
        Me.lblInvNo.Location = New System.Drawing.Point(525, 33)
        Me.lblInvNo.Name = "lblInvNo"
        Me.lblInvNo.Size = New System.Drawing.Size(67, 15)
        Me.lblInvNo.TabIndex = 58
        Me.lblInvNo.Text = "Invoice No."
        '
        'lblInvType
        '
        Me.lblInvType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblInvType.AutoSize = True
        Me.lblInvType.Location = New System.Drawing.Point(518, 11)
        Me.lblInvType.Name = "lblInvType"
        Me.lblInvType.Size = New System.Drawing.Size(74, 15)
        Me.lblInvType.TabIndex = 59
        Me.lblInvType.Text = "Invoice Type"
        '
        'txtChkNo
        '
        Me.txtChkNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtChkNo.DecimalDigits = 0
        Me.txtChkNo.FormatString = "#########"
        Me.txtChkNo.Location = New System.Drawing.Point(598, 74)
        Me.txtChkNo.MaxLength = 9
        Me.txtChkNo.Name = "txtChkNo"
        Me.txtChkNo.Size = New System.Drawing.Size(103, 21)
        Me.txtChkNo.TabIndex = 9
        Me.txtChkNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtChkNo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtChkDate
        '
        Me.txtChkDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtChkDate.Location = New System.Drawing.Point(598, 96)
        Me.txtChkDate.Mask = "00/00/0000"
        Me.txtChkDate.Name = "txtChkDate"
        Me.txtChkDate.Size = New System.Drawing.Size(103, 21)
        Me.txtChkDate.TabIndex = 10
        '
        'grdEX1
        '
        Me.grdEX1.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.True
        Me.grdEX1.AllowColumnDrag = False
        Me.grdEX1.AlternatingColors = True
        Me.grdEX1.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.LemonChiffon
        Me.grdEX1.CellSelectionMode = Janus.Windows.GridEX.CellSelectionMode.SingleCell
        Me.grdEX1.ColumnAutoResize = True
        JanusLayoutReference1.Instance = resources.GetObject("grdEX1_DesignTimeLayout_Reference_0.Instance")
        JanusLayoutReference2.Instance = resources.GetObject("grdEX1_DesignTimeLayout_Reference_1.Instance")
        JanusLayoutReference3.Instance = resources.GetObject("grdEX1_DesignTimeLayout_Reference_2.Instance")
        JanusLayoutReference4.Instance = resources.GetObject("grdEX1_DesignTimeLayout_Reference_3.Instance")
        JanusLayoutReference5.Instance = resources.GetObject("grdEX1_DesignTimeLayout_Reference_4.Instance")
        GridEXLayout3.LayoutReferences.AddRange(New Janus.Windows.Common.Layouts.JanusLayoutReference() {JanusLayoutReference1, JanusLayoutReference2, JanusLayoutReference3, JanusLayoutReference4, JanusLayoutReference5})
        GridEXLayout3.LayoutString = resources.GetString("grdEX1_DesignTimeLayout.LayoutString")
        Me.grdEX1.DesignTimeLayout = GridEXLayout3
        Me.grdEX1.EnterKeyBehavior = Janus.Windows.GridEX.EnterKeyBehavior.NextCell
        Me.grdEX1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.grdEX1.GroupByBoxVisible = False
        Me.grdEX1.Location = New System.Drawing.Point(9, 123)
        Me.grdEX1.Name = "grdEX1"
        Me.grdEX1.NewRowPosition = Janus.Windows.GridEX.NewRowPosition.BottomRow
        Me.grdEX1.Size = New System.Drawing.Size(697, 167)
        Me.grdEX1.TabIndex = 11
        Me.grdEX1.TotalRow = Janus.Windows.GridEX.InheritableBoolean.True
        Me.grdEX1.TotalRowPosition = Janus.Windows.GridEX.TotalRowPosition.BottomFixed
        Me.grdEX1.VisualStyle = CType(2, Janus.Windows.GridEX.VisualStyle)
        '
        'lblEstimate
        '
        Me.lblEstimate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblEstimate.AutoSize = True
        Me.lblEstimate.Location = New System.Drawing.Point(10, 299)
        Me.lblEstimate.Name = "lblEstimate"
        Me.lblEstimate.Size = New System.Drawing.Size(56, 15)
        Me.lblEstimate.TabIndex = 63
        Me.lblEstimate.Text = "Estimate"
        '
        'lblVariance
        '
        Me.lblVariance.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblVariance.AutoSize = True
        Me.lblVariance.Location = New System.Drawing.Point(11, 343)
        Me.lblVariance.Name = "lblVariance"
        Me.lblVariance.Size = New System.Drawing.Size(55, 15)
        Me.lblVariance.TabIndex = 64
        Me.lblVariance.Text = "Variance"
        '
        'lblJTDCost
        '
        Me.lblJTDCost.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblJTDCost.AutoSize = True
        Me.lblJTDCost.Location = New System.Drawing.Point(8, 321)
        Me.lblJTDCost.Name = "lblJTDCost"
        Me.lblJTDCost.Size = New System.Drawing.Size(58, 15)
        Me.lblJTDCost.TabIndex = 65
        Me.lblJTDCost.Text = "JTD Cost"
        '
        'lblGross
        '
        Me.lblGross.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGross.AutoSize = True
        Me.lblGross.Location = New System.Drawing.Point(506, 299)
        Me.lblGross.Name = "lblGross"
        Me.lblGross.Size = New System.Drawing.Size(86, 15)
        Me.lblGross.TabIndex = 66
        Me.lblGross.Text = "Gross Amount"
        '
        'lblDiscount
        '
        Me.lblDiscount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDiscount.AutoSize = True
        Me.lblDiscount.Location = New System.Drawing.Point(536, 321)
        Me.lblDiscount.Name = "lblDiscount"
        Me.lblDiscount.Size = New System.Drawing.Size(56, 15)
        Me.lblDiscount.TabIndex = 67
        Me.lblDiscount.Text = "Discount"
        '
        'lblWrkComp
        '
        Me.lblWrkComp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblWrkComp.AutoSize = True
        Me.lblWrkComp.Location = New System.Drawing.Point(497, 343)
        Me.lblWrkComp.Name = "lblWrkComp"
        Me.lblWrkComp.Size = New System.Drawing.Size(95, 15)
        Me.lblWrkComp.TabIndex = 68
        Me.lblWrkComp.Text = "Worker's Comp."
        '
        'lblGenLiab
        '
        Me.lblGenLiab.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGenLiab.AutoSize = True
        Me.lblGenLiab.Location = New System.Drawing.Point(515, 365)
        Me.lblGenLiab.Name = "lblGenLiab"
        Me.lblGenLiab.Size = New System.Drawing.Size(77, 15)
        Me.lblGenLiab.TabIndex = 69
        Me.lblGenLiab.Text = "Gen. Liability"
        '
        'lblRetainage
        '
        Me.lblRetainage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRetainage.AutoSize = True
        Me.lblRetainage.Location = New System.Drawing.Point(528, 387)
        Me.lblRetainage.Name = "lblRetainage"
        Me.lblRetainage.Size = New System.Drawing.Size(64, 15)
        Me.lblRetainage.TabIndex = 70
        Me.lblRetainage.Text = "Retainage"
        '
        'lblNet
        '
        Me.lblNet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNet.AutoSize = True
        Me.lblNet.Location = New System.Drawing.Point(521, 409)
        Me.lblNet.Name = "lblNet"
        Me.lblNet.Size = New System.Drawing.Size(71, 15)
        Me.lblNet.TabIndex = 71
        Me.lblNet.Text = "Net Amount"
        '
        'txtGross
        '
        Me.txtGross.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGross.BackColor = System.Drawing.Color.LightGray
        Me.txtGross.DecimalDigits = 2
        Me.txtGross.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtGross.Location = New System.Drawing.Point(598, 295)
        Me.txtGross.Name = "txtGross"
        Me.txtGross.ReadOnly = True
        Me.txtGross.Size = New System.Drawing.Size(103, 21)
        Me.txtGross.TabIndex = 72
        Me.txtGross.TabStop = False
        Me.txtGross.Text = "$0.00"
        Me.txtGross.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtGross.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtDiscount
        '
        Me.txtDiscount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDiscount.BackColor = System.Drawing.Color.LightGray
        Me.txtDiscount.DecimalDigits = 2
        Me.txtDiscount.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtDiscount.Location = New System.Drawing.Point(598, 317)
        Me.txtDiscount.Name = "txtDiscount"
        Me.txtDiscount.ReadOnly = True
        Me.txtDiscount.Size = New System.Drawing.Size(103, 21)
        Me.txtDiscount.TabIndex = 73
        Me.txtDiscount.TabStop = False
        Me.txtDiscount.Text = "$0.00"
        Me.txtDiscount.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDiscount.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtWrkComp
        '
        Me.txtWrkComp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtWrkComp.BackColor = System.Drawing.Color.LightGray
        Me.txtWrkComp.DecimalDigits = 2
        Me.txtWrkComp.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtWrkComp.Location = New System.Drawing.Point(598, 339)
        Me.txtWrkComp.Name = "txtWrkComp"
        Me.txtWrkComp.ReadOnly = True
        Me.txtWrkComp.Size = New System.Drawing.Size(103, 21)
        Me.txtWrkComp.TabIndex = 74
        Me.txtWrkComp.TabStop = False
        Me.txtWrkComp.Text = "$0.00"
        Me.txtWrkComp.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtWrkComp.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtGenLiab
        '
        Me.txtGenLiab.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGenLiab.BackColor = System.Drawing.Color.LightGray
        Me.txtGenLiab.DecimalDigits = 2
        Me.txtGenLiab.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtGenLiab.Location = New System.Drawing.Point(598, 361)
        Me.txtGenLiab.Name = "txtGenLiab"
        Me.txtGenLiab.ReadOnly = True
        Me.txtGenLiab.Size = New System.Drawing.Size(103, 21)
        Me.txtGenLiab.TabIndex = 75
        Me.txtGenLiab.TabStop = False
        Me.txtGenLiab.Text = "$0.00"
        Me.txtGenLiab.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtGenLiab.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRetainage
        '
        Me.txtRetainage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRetainage.BackColor = System.Drawing.Color.LightGray
        Me.txtRetainage.DecimalDigits = 2
        Me.txtRetainage.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtRetainage.Location = New System.Drawing.Point(598, 383)
        Me.txtRetainage.Name = "txtRetainage"
        Me.txtRetainage.ReadOnly = True
        Me.txtRetainage.Size = New System.Drawing.Size(103, 21)
        Me.txtRetainage.TabIndex = 76
        Me.txtRetainage.TabStop = False
        Me.txtRetainage.Text = "$0.00"
        Me.txtRetainage.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtRetainage.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtNet
        '
        Me.txtNet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNet.BackColor = System.Drawing.Color.LightGray
        Me.txtNet.DecimalDigits = 2
        Me.txtNet.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtNet.Location = New System.Drawing.Point(598, 405)
        Me.txtNet.Name = "txtNet"
        Me.txtNet.ReadOnly = True
        Me.txtNet.Size = New System.Drawing.Size(103, 21)
        Me.txtNet.TabIndex = 77
        Me.txtNet.TabStop = False
        Me.txtNet.Text = "$0.00"
        Me.txtNet.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtNet.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtEstimate
        '
        Me.txtEstimate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtEstimate.BackColor = System.Drawing.Color.LightGray
        Me.txtEstimate.DecimalDigits = 2
        Me.txtEstimate.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtEstimate.Location = New System.Drawing.Point(72, 295)
        Me.txtEstimate.Name = "txtEstimate"
        Me.txtEstimate.ReadOnly = True
        Me.txtEstimate.Size = New System.Drawing.Size(87, 21)
        Me.txtEstimate.TabIndex = 78
        Me.txtEstimate.TabStop = False
        Me.txtEstimate.Text = "$0.00"
        Me.txtEstimate.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtEstimate.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtVariance
        '
        Me.txtVariance.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtVariance.BackColor = System.Drawing.Color.LightGray
        Me.txtVariance.DecimalDigits = 2
        Me.txtVariance.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtVariance.Location = New System.Drawing.Point(72, 339)
        Me.txtVariance.Name = "txtVariance"
        Me.txtVariance.ReadOnly = True
        Me.txtVariance.Size = New System.Drawing.Size(87, 21)
        Me.txtVariance.TabIndex = 79
        Me.txtVariance.TabStop = False
        Me.txtVariance.Text = "$0.00"
        Me.txtVariance.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtVariance.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtJTDCost
        '
        Me.txtJTDCost.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtJTDCost.BackColor = System.Drawing.Color.LightGray
        Me.txtJTDCost.DecimalDigits = 2
        Me.txtJTDCost.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtJTDCost.Location = New System.Drawing.Point(72, 317)
        Me.txtJTDCost.Name = "txtJTDCost"
        Me.txtJTDCost.ReadOnly = True
        Me.txtJTDCost.Size = New System.Drawing.Size(87, 21)
        Me.txtJTDCost.TabIndex = 80
        Me.txtJTDCost.TabStop = False
        Me.txtJTDCost.Text = "$0.00"
        Me.txtJTDCost.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJTDCost.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtMsgBox1
        '
        Me.txtMsgBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtMsgBox1.BackColor = System.Drawing.Color.Red
        Me.txtMsgBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMsgBox1.ForeColor = System.Drawing.Color.White
        Me.txtMsgBox1.Location = New System.Drawing.Point(165, 295)
        Me.txtMsgBox1.Name = "txtMsgBox1"
        Me.txtMsgBox1.ReadOnly = True
        Me.txtMsgBox1.Size = New System.Drawing.Size(290, 21)
        Me.txtMsgBox1.TabIndex = 81
        Me.txtMsgBox1.TabStop = False
        '
        'txtMsgBox4
        '
        Me.txtMsgBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtMsgBox4.BackColor = System.Drawing.Color.Red
        Me.txtMsgBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMsgBox4.ForeColor = System.Drawing.Color.White
        Me.txtMsgBox4.Location = New System.Drawing.Point(165, 361)
        Me.txtMsgBox4.Name = "txtMsgBox4"
        Me.txtMsgBox4.ReadOnly = True
        Me.txtMsgBox4.Size = New System.Drawing.Size(290, 21)
        Me.txtMsgBox4.TabIndex = 82
        Me.txtMsgBox4.TabStop = False
        '
        'txtMsgBox3
        '
        Me.txtMsgBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtMsgBox3.BackColor = System.Drawing.Color.Red
        Me.txtMsgBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMsgBox3.ForeColor = System.Drawing.Color.White
        Me.txtMsgBox3.Location = New System.Drawing.Point(165, 339)
        Me.txtMsgBox3.Name = "txtMsgBox3"
        Me.txtMsgBox3.ReadOnly = True
        Me.txtMsgBox3.Size = New System.Drawing.Size(290, 21)
        Me.txtMsgBox3.TabIndex = 83
        Me.txtMsgBox3.TabStop = False
        '
        'txtMsgBox2
        '
        Me.txtMsgBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtMsgBox2.BackColor = System.Drawing.Color.Red
        Me.txtMsgBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMsgBox2.ForeColor = System.Drawing.Color.White
        Me.txtMsgBox2.Location = New System.Drawing.Point(165, 317)
        Me.txtMsgBox2.Name = "txtMsgBox2"
        Me.txtMsgBox2.ReadOnly = True
        Me.txtMsgBox2.Size = New System.Drawing.Size(290, 21)
        Me.txtMsgBox2.TabIndex = 84
        Me.txtMsgBox2.TabStop = False
        '
        'txtClosedJob
        '
        Me.txtClosedJob.BackColor = System.Drawing.Color.Red
        Me.txtClosedJob.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClosedJob.ForeColor = System.Drawing.Color.White
        Me.txtClosedJob.Location = New System.Drawing.Point(391, 8)
        Me.txtClosedJob.Name = "txtClosedJob"
        Me.txtClosedJob.ReadOnly = True
        Me.txtClosedJob.Size = New System.Drawing.Size(121, 26)
        Me.txtClosedJob.TabIndex = 85
        Me.txtClosedJob.TabStop = False
        Me.txtClosedJob.Text = "Closed Job"
        Me.txtClosedJob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDesc
        '
        Me.txtDesc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDesc.BackColor = System.Drawing.Color.Wheat
        Me.txtDesc.Location = New System.Drawing.Point(12, 367)
        Me.txtDesc.MaxLength = 15
        Me.txtDesc.Multiline = True
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.ReadOnly = True
        Me.txtDesc.Size = New System.Drawing.Size(201, 21)
        Me.txtDesc.TabIndex = 86
        Me.txtDesc.TabStop = False
        Me.txtDesc.Visible = False
        '
        'frmAPEnterInv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(718, 437)
        Me.Controls.Add(Me.txtClosedJob)
        Me.Controls.Add(Me.txtMsgBox2)
        Me.Controls.Add(Me.txtMsgBox3)
        Me.Controls.Add(Me.txtMsgBox4)
        Me.Controls.Add(Me.txtMsgBox1)
        Me.Controls.Add(Me.txtJTDCost)
        Me.Controls.Add(Me.txtVariance)
        Me.Controls.Add(Me.txtEstimate)
        Me.Controls.Add(Me.txtNet)
        Me.Controls.Add(Me.txtRetainage)
        Me.Controls.Add(Me.txtGenLiab)
        Me.Controls.Add(Me.txtWrkComp)
        Me.Controls.Add(Me.txtDiscount)
        Me.Controls.Add(Me.txtGross)
        Me.Controls.Add(Me.lblNet)
        Me.Controls.Add(Me.lblRetainage)
        Me.Controls.Add(Me.lblGenLiab)
        Me.Controls.Add(Me.lblWrkComp)
        Me.Controls.Add(Me.lblDiscount)
        Me.Controls.Add(Me.lblGross)
        Me.Controls.Add(Me.lblJTDCost)
        Me.Controls.Add(Me.lblVariance)
        Me.Controls.Add(Me.lblEstimate)
        Me.Controls.Add(Me.grdEX1)
        Me.Controls.Add(Me.txtChkDate)
        Me.Controls.Add(Me.txtChkNo)
        Me.Controls.Add(Me.lblInvType)
        Me.Controls.Add(Me.lblInvNo)
        Me.Controls.Add(Me.lblAmt)
        Me.Controls.Add(Me.lblChkNo)
        Me.Controls.Add(Me.lblChkDate)
        Me.Controls.Add(Me.lblChkAcct)
        Me.Controls.Add(Me.lblCSZ)
        Me.Controls.Add(Me.lblAddr2)
        Me.Controls.Add(Me.lblAddr1)
        Me.Controls.Add(Me.lblVendor)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.btnPost)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.picChkAcctLookup)
        Me.Controls.Add(Me.picVendorLookup)
        Me.Controls.Add(Me.txtChkAcctNo)
        Me.Controls.Add(Me.txtAmount)
        Me.Controls.Add(Me.txtInvNo)
        Me.Controls.Add(Me.cboInvType)
        Me.Controls.Add(Me.txtChkAcct)
        Me.Controls.Add(Me.txtAddr2)
        Me.Controls.Add(Me.txtCSZ)
        Me.Controls.Add(Me.txtAddr1)
        Me.Controls.Add(Me.txtVenNo)
        Me.Controls.Add(Me.cboVendor)
        Me.Controls.Add(Me.txtDesc)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAPEnterInv"
        Me.Text = "A/P Enter Invoices/Manual Checks"
        CType(Me.cboVendor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picVendorLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChkAcctLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
