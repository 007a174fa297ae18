<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmARPostPmts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmARPostPmts))
        Dim grdEX1_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Me.btnAccept = New System.Windows.Forms.Button
        Me.btnPost = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.datpkrDate = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.txtCustName = New System.Windows.Forms.TextBox
        Me.txtCustomer = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.picCustLookup = New System.Windows.Forms.PictureBox
        Me.lblCustomer = New System.Windows.Forms.Label
        Me.txtCatgDesc = New System.Windows.Forms.TextBox
        Me.txtCategory = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.picCategory = New System.Windows.Forms.PictureBox
        Me.txtChkNo = New System.Windows.Forms.TextBox
        Me.txtAmt = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtComment = New System.Windows.Forms.TextBox
        Me.lblDate = New System.Windows.Forms.Label
        Me.lblOpnInv = New System.Windows.Forms.Label
        Me.lblCategory = New System.Windows.Forms.Label
        Me.lblChkNo = New System.Windows.Forms.Label
        Me.lblAmt = New System.Windows.Forms.Label
        Me.lblComment = New System.Windows.Forms.Label
        Me.gbxInvSel = New System.Windows.Forms.GroupBox
        Me.lblTotalSelected = New System.Windows.Forms.Label
        Me.txtTotalSelected = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.btnUnselectAll = New System.Windows.Forms.Button
        Me.btnSelectAll = New System.Windows.Forms.Button
        Me.grdEX1 = New Janus.Windows.GridEX.GridEX
        Me.gbxPmtDetail = New System.Windows.Forms.GroupBox
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.picCustLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxInvSel.SuspendLayout()
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxPmtDetail.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAccept
        '
        Me.btnAccept.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAccept.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAccept.Image = CType(resources.GetObject("btnAccept.Image"), System.Drawing.Image)
        Me.btnAccept.Location = New System.Drawing.Point(285, 413)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(87, 27)
        Me.btnAccept.TabIndex = 2
        Me.btnAccept.Text = " &Accept +"
        Me.btnAccept.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAccept.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAccept.UseVisualStyleBackColor = True
        '
        'btnPost
        '
        Me.btnPost.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPost.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPost.Image = CType(resources.GetObject("btnPost.Image"), System.Drawing.Image)
        Me.btnPost.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPost.Location = New System.Drawing.Point(459, 413)
        Me.btnPost.Name = "btnPost"
        Me.btnPost.Size = New System.Drawing.Size(75, 27)
        Me.btnPost.TabIndex = 4
        Me.btnPost.Text = " P&ost"
        Me.btnPost.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPost.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.Location = New System.Drawing.Point(540, 413)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(74, 27)
        Me.btnClose.TabIndex = 5
        Me.btnClose.Text = " &Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPrint.Location = New System.Drawing.Point(378, 413)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 27)
        Me.btnPrint.TabIndex = 3
        Me.btnPrint.Text = " &Print"
        Me.btnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'datpkrDate
        '
        Me.datpkrDate.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.datpkrDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datpkrDate.Location = New System.Drawing.Point(101, 20)
        Me.datpkrDate.Name = "datpkrDate"
        Me.datpkrDate.Size = New System.Drawing.Size(94, 21)
        Me.datpkrDate.TabIndex = 0
        Me.datpkrDate.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'txtCustName
        '
        Me.txtCustName.BackColor = System.Drawing.Color.LightGray
        Me.txtCustName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustName.Location = New System.Drawing.Point(171, 21)
        Me.txtCustName.Name = "txtCustName"
        Me.txtCustName.ReadOnly = True
        Me.txtCustName.Size = New System.Drawing.Size(277, 21)
        Me.txtCustName.TabIndex = 101
        Me.txtCustName.TabStop = False
        '
        'txtCustomer
        '
        Me.txtCustomer.DecimalDigits = 0
        Me.txtCustomer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustomer.Location = New System.Drawing.Point(101, 21)
        Me.txtCustomer.MaxLength = 5
        Me.txtCustomer.Name = "txtCustomer"
        Me.txtCustomer.Size = New System.Drawing.Size(43, 21)
        Me.txtCustomer.TabIndex = 0
        Me.txtCustomer.Text = "0"
        Me.txtCustomer.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtCustomer.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'picCustLookup
        '
        Me.picCustLookup.BackColor = System.Drawing.Color.Transparent
        Me.picCustLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCustLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picCustLookup.Location = New System.Drawing.Point(145, 22)
        Me.picCustLookup.Name = "picCustLookup"
        Me.picCustLookup.Size = New System.Drawing.Size(20, 20)
        Me.picCustLookup.TabIndex = 100
        Me.picCustLookup.TabStop = False
        Me.picCustLookup.Tag = "txtCustomer"
        '
        'lblCustomer
        '
        Me.lblCustomer.AutoSize = True
        Me.lblCustomer.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomer.Location = New System.Drawing.Point(33, 25)
        Me.lblCustomer.Name = "lblCustomer"
        Me.lblCustomer.Size = New System.Drawing.Size(62, 15)
        Me.lblCustomer.TabIndex = 98
        Me.lblCustomer.Text = "Customer"
        '
        'txtCatgDesc
        '
        Me.txtCatgDesc.BackColor = System.Drawing.Color.LightGray
        Me.txtCatgDesc.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCatgDesc.Location = New System.Drawing.Point(171, 47)
        Me.txtCatgDesc.Name = "txtCatgDesc"
        Me.txtCatgDesc.ReadOnly = True
        Me.txtCatgDesc.Size = New System.Drawing.Size(266, 21)
        Me.txtCatgDesc.TabIndex = 105
        Me.txtCatgDesc.TabStop = False
        '
        'txtCategory
        '
        Me.txtCategory.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCategory.FormatString = "#0"
        Me.txtCategory.Location = New System.Drawing.Point(101, 47)
        Me.txtCategory.MaxLength = 5
        Me.txtCategory.Name = "txtCategory"
        Me.txtCategory.Size = New System.Drawing.Size(43, 21)
        Me.txtCategory.TabIndex = 1
        Me.txtCategory.Text = "0"
        Me.txtCategory.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtCategory.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'picCategory
        '
        Me.picCategory.BackColor = System.Drawing.Color.Transparent
        Me.picCategory.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCategory.Image = My.Resources.Resources._23_6_16x16
        Me.picCategory.Location = New System.Drawing.Point(145, 48)
        Me.picCategory.Name = "picCategory"
        Me.picCategory.Size = New System.Drawing.Size(20, 20)
        Me.picCategory.TabIndex = 104
        Me.picCategory.TabStop = False
        Me.picCategory.Tag = "txtCategory"
        '
        'txtChkNo
        '
        Me.txtChkNo.BackColor = System.Drawing.Color.White
        Me.txtChkNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChkNo.Location = New System.Drawing.Point(101, 74)
        Me.txtChkNo.MaxLength = 20
        Me.txtChkNo.Name = "txtChkNo"
        Me.txtChkNo.Size = New System.Drawing.Size(209, 21)
        Me.txtChkNo.TabIndex = 2
        '
        'txtAmt
        '
        Me.txtAmt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmt.Location = New System.Drawing.Point(101, 101)
        Me.txtAmt.MaxLength = 13
        Me.txtAmt.Name = "txtAmt"
        Me.txtAmt.Size = New System.Drawing.Size(100, 21)
        Me.txtAmt.TabIndex = 3
        Me.txtAmt.Text = "0.00"
        Me.txtAmt.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtComment
        '
        Me.txtComment.BackColor = System.Drawing.Color.White
        Me.txtComment.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComment.Location = New System.Drawing.Point(101, 128)
        Me.txtComment.MaxLength = 50
        Me.txtComment.Name = "txtComment"
        Me.txtComment.Size = New System.Drawing.Size(336, 21)
        Me.txtComment.TabIndex = 4
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.BackColor = System.Drawing.Color.Transparent
        Me.lblDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate.Location = New System.Drawing.Point(11, 23)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(84, 15)
        Me.lblDate.TabIndex = 109
        Me.lblDate.Text = "Payment Date"
        '
        'lblOpnInv
        '
        Me.lblOpnInv.AutoSize = True
        Me.lblOpnInv.BackColor = System.Drawing.Color.Transparent
        Me.lblOpnInv.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpnInv.Location = New System.Drawing.Point(10, 52)
        Me.lblOpnInv.Name = "lblOpnInv"
        Me.lblOpnInv.Size = New System.Drawing.Size(85, 15)
        Me.lblOpnInv.TabIndex = 110
        Me.lblOpnInv.Text = "Open Invoices"
        '
        'lblCategory
        '
        Me.lblCategory.AutoSize = True
        Me.lblCategory.BackColor = System.Drawing.Color.Transparent
        Me.lblCategory.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategory.Location = New System.Drawing.Point(39, 50)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(56, 15)
        Me.lblCategory.TabIndex = 112
        Me.lblCategory.Text = "Category"
        '
        'lblChkNo
        '
        Me.lblChkNo.AutoSize = True
        Me.lblChkNo.BackColor = System.Drawing.Color.Transparent
        Me.lblChkNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChkNo.Location = New System.Drawing.Point(6, 77)
        Me.lblChkNo.Name = "lblChkNo"
        Me.lblChkNo.Size = New System.Drawing.Size(89, 15)
        Me.lblChkNo.TabIndex = 113
        Me.lblChkNo.Text = "Check/Ref. No."
        '
        'lblAmt
        '
        Me.lblAmt.AutoSize = True
        Me.lblAmt.BackColor = System.Drawing.Color.Transparent
        Me.lblAmt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmt.Location = New System.Drawing.Point(46, 104)
        Me.lblAmt.Name = "lblAmt"
        Me.lblAmt.Size = New System.Drawing.Size(49, 15)
        Me.lblAmt.TabIndex = 114
        Me.lblAmt.Text = "Amount"
        '
        'lblComment
        '
        Me.lblComment.AutoSize = True
        Me.lblComment.BackColor = System.Drawing.Color.Transparent
        Me.lblComment.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComment.Location = New System.Drawing.Point(33, 131)
        Me.lblComment.Name = "lblComment"
        Me.lblComment.Size = New System.Drawing.Size(62, 15)
        Me.lblComment.TabIndex = 115
        Me.lblComment.Text = "Comment"
        '
        'gbxInvSel
        '
        Me.gbxInvSel.Controls.Add(Me.lblTotalSelected)
        Me.gbxInvSel.Controls.Add(Me.txtTotalSelected)
        Me.gbxInvSel.Controls.Add(Me.btnUnselectAll)
        Me.gbxInvSel.Controls.Add(Me.btnSelectAll)
        Me.gbxInvSel.Controls.Add(Me.grdEX1)
        Me.gbxInvSel.Controls.Add(Me.lblCustomer)
        Me.gbxInvSel.Controls.Add(Me.picCustLookup)
        Me.gbxInvSel.Controls.Add(Me.txtCustomer)
        Me.gbxInvSel.Controls.Add(Me.txtCustName)
        Me.gbxInvSel.Controls.Add(Me.lblOpnInv)
        Me.gbxInvSel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxInvSel.Location = New System.Drawing.Point(12, 12)
        Me.gbxInvSel.Name = "gbxInvSel"
        Me.gbxInvSel.Size = New System.Drawing.Size(602, 225)
        Me.gbxInvSel.TabIndex = 0
        Me.gbxInvSel.TabStop = False
        Me.gbxInvSel.Text = "Invoice Selection"
        '
        'lblTotalSelected
        '
        Me.lblTotalSelected.AutoSize = True
        Me.lblTotalSelected.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalSelected.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalSelected.Location = New System.Drawing.Point(383, 192)
        Me.lblTotalSelected.Name = "lblTotalSelected"
        Me.lblTotalSelected.Size = New System.Drawing.Size(85, 15)
        Me.lblTotalSelected.TabIndex = 115
        Me.lblTotalSelected.Text = "Total Selected"
        '
        'txtTotalSelected
        '
        Me.txtTotalSelected.BackColor = System.Drawing.Color.LightGray
        Me.txtTotalSelected.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalSelected.Location = New System.Drawing.Point(472, 188)
        Me.txtTotalSelected.MaxLength = 13
        Me.txtTotalSelected.Name = "txtTotalSelected"
        Me.txtTotalSelected.ReadOnly = True
        Me.txtTotalSelected.Size = New System.Drawing.Size(100, 21)
        Me.txtTotalSelected.TabIndex = 114
        Me.txtTotalSelected.TabStop = False
        Me.txtTotalSelected.Text = "0.00"
        Me.txtTotalSelected.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'btnUnselectAll
        '
        Me.btnUnselectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUnselectAll.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUnselectAll.Image = CType(resources.GetObject("btnUnselectAll.Image"), System.Drawing.Image)
        Me.btnUnselectAll.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUnselectAll.Location = New System.Drawing.Point(208, 186)
        Me.btnUnselectAll.Name = "btnUnselectAll"
        Me.btnUnselectAll.Size = New System.Drawing.Size(101, 27)
        Me.btnUnselectAll.TabIndex = 3
        Me.btnUnselectAll.Text = " &Unselect All"
        Me.btnUnselectAll.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUnselectAll.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnUnselectAll.UseVisualStyleBackColor = True
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSelectAll.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelectAll.Image = CType(resources.GetObject("btnSelectAll.Image"), System.Drawing.Image)
        Me.btnSelectAll.Location = New System.Drawing.Point(101, 186)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(101, 27)
        Me.btnSelectAll.TabIndex = 2
        Me.btnSelectAll.Text = " &Select All"
        Me.btnSelectAll.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSelectAll.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSelectAll.UseVisualStyleBackColor = True
        '
        'grdEX1
        '
        Me.grdEX1.AllowColumnDrag = False
        Me.grdEX1.AlternatingColors = True
        Me.grdEX1.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.LemonChiffon
        Me.grdEX1.ColumnAutoResize = True
        grdEX1_DesignTimeLayout.LayoutString = resources.GetString("grdEX1_DesignTimeLayout.LayoutString")
        Me.grdEX1.DesignTimeLayout = grdEX1_DesignTimeLayout
        Me.grdEX1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.grdEX1.GroupByBoxVisible = False
        Me.grdEX1.HideSelection = Janus.Windows.GridEX.HideSelection.HighlightInactive
        Me.grdEX1.Location = New System.Drawing.Point(101, 48)
        Me.grdEX1.Name = "grdEX1"
        Me.grdEX1.Size = New System.Drawing.Size(473, 132)
        Me.grdEX1.TabIndex = 1
        Me.grdEX1.TabKeyBehavior = Janus.Windows.GridEX.TabKeyBehavior.ControlNavigation
        Me.grdEX1.TotalRow = Janus.Windows.GridEX.InheritableBoolean.True
        Me.grdEX1.TotalRowPosition = Janus.Windows.GridEX.TotalRowPosition.BottomFixed
        Me.grdEX1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'gbxPmtDetail
        '
        Me.gbxPmtDetail.Controls.Add(Me.datpkrDate)
        Me.gbxPmtDetail.Controls.Add(Me.picCategory)
        Me.gbxPmtDetail.Controls.Add(Me.lblComment)
        Me.gbxPmtDetail.Controls.Add(Me.txtCategory)
        Me.gbxPmtDetail.Controls.Add(Me.lblAmt)
        Me.gbxPmtDetail.Controls.Add(Me.txtCatgDesc)
        Me.gbxPmtDetail.Controls.Add(Me.lblChkNo)
        Me.gbxPmtDetail.Controls.Add(Me.txtChkNo)
        Me.gbxPmtDetail.Controls.Add(Me.lblCategory)
        Me.gbxPmtDetail.Controls.Add(Me.txtAmt)
        Me.gbxPmtDetail.Controls.Add(Me.lblDate)
        Me.gbxPmtDetail.Controls.Add(Me.txtComment)
        Me.gbxPmtDetail.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxPmtDetail.Location = New System.Drawing.Point(12, 243)
        Me.gbxPmtDetail.Name = "gbxPmtDetail"
        Me.gbxPmtDetail.Size = New System.Drawing.Size(602, 164)
        Me.gbxPmtDetail.TabIndex = 1
        Me.gbxPmtDetail.TabStop = False
        Me.gbxPmtDetail.Text = "Payment Details"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmARPostPmts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(626, 452)
        Me.Controls.Add(Me.gbxPmtDetail)
        Me.Controls.Add(Me.gbxInvSel)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.btnPost)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnPrint)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmARPostPmts"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "A/R Post Payments"
        CType(Me.picCustLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCategory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxInvSel.ResumeLayout(False)
        Me.gbxInvSel.PerformLayout()
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxPmtDetail.ResumeLayout(False)
        Me.gbxPmtDetail.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnAccept As System.Windows.Forms.Button
    Friend WithEvents btnPost As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents datpkrDate As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents txtCustName As System.Windows.Forms.TextBox
    Friend WithEvents txtCustomer As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents picCustLookup As System.Windows.Forms.PictureBox
    Friend WithEvents lblCustomer As System.Windows.Forms.Label
    Friend WithEvents txtCatgDesc As System.Windows.Forms.TextBox
    Friend WithEvents txtCategory As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents picCategory As System.Windows.Forms.PictureBox
    Friend WithEvents txtChkNo As System.Windows.Forms.TextBox
    Friend WithEvents txtAmt As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtComment As System.Windows.Forms.TextBox
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lblOpnInv As System.Windows.Forms.Label
    Friend WithEvents lblCategory As System.Windows.Forms.Label
    Friend WithEvents lblChkNo As System.Windows.Forms.Label
    Friend WithEvents lblAmt As System.Windows.Forms.Label
    Friend WithEvents lblComment As System.Windows.Forms.Label
    Friend WithEvents gbxInvSel As System.Windows.Forms.GroupBox
    Friend WithEvents gbxPmtDetail As System.Windows.Forms.GroupBox
    Friend WithEvents grdEX1 As Janus.Windows.GridEX.GridEX
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents btnUnselectAll As System.Windows.Forms.Button
    Friend WithEvents btnSelectAll As System.Windows.Forms.Button
    Friend WithEvents txtTotalSelected As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblTotalSelected As System.Windows.Forms.Label
End Class
