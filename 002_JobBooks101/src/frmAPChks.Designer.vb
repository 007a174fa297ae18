<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAPChks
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAPChks))
        Dim grdEX1_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnCashReq = New System.Windows.Forms.Button
        Me.btnRetainage = New System.Windows.Forms.Button
        Me.btnSelVendor = New System.Windows.Forms.Button
        Me.btnInvoices = New System.Windows.Forms.Button
        Me.btnUnselectAll = New System.Windows.Forms.Button
        Me.btnSelectAll = New System.Windows.Forms.Button
        Me.chkSummOverflow = New Janus.Windows.EditControls.UICheckBox
        Me.chkSortByName = New Janus.Windows.EditControls.UICheckBox
        Me.datpkrChkDate = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.txtChkNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtChkAct = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtChkActDesc = New System.Windows.Forms.TextBox
        Me.picChkActLookup = New System.Windows.Forms.PictureBox
        Me.lblChkDate = New System.Windows.Forms.Label
        Me.lblChkAcct = New System.Windows.Forms.Label
        Me.lblChkNo = New System.Windows.Forms.Label
        Me.txtCashReq = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblCashReq = New System.Windows.Forms.Label
        Me.btnPrintChks = New System.Windows.Forms.Button
        Me.btnPrtWaivers = New System.Windows.Forms.Button
        Me.grdEX1 = New Janus.Windows.GridEX.GridEX
        Me.gbxOptions = New System.Windows.Forms.GroupBox
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.btnRecurring = New System.Windows.Forms.Button
        CType(Me.picChkActLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxOptions.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.Location = New System.Drawing.Point(593, 460)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(74, 27)
        Me.btnClose.TabIndex = 14
        Me.btnClose.Text = " &Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnCashReq
        '
        Me.btnCashReq.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCashReq.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCashReq.Image = CType(resources.GetObject("btnCashReq.Image"), System.Drawing.Image)
        Me.btnCashReq.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCashReq.Location = New System.Drawing.Point(215, 460)
        Me.btnCashReq.Name = "btnCashReq"
        Me.btnCashReq.Size = New System.Drawing.Size(97, 27)
        Me.btnCashReq.TabIndex = 11
        Me.btnCashReq.Text = " &Cash Req."
        Me.btnCashReq.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCashReq.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCashReq.UseVisualStyleBackColor = True
        '
        'btnRetainage
        '
        Me.btnRetainage.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRetainage.Image = CType(resources.GetObject("btnRetainage.Image"), System.Drawing.Image)
        Me.btnRetainage.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRetainage.Location = New System.Drawing.Point(220, 93)
        Me.btnRetainage.Name = "btnRetainage"
        Me.btnRetainage.Size = New System.Drawing.Size(93, 27)
        Me.btnRetainage.TabIndex = 6
        Me.btnRetainage.Text = "Re&tainage"
        Me.btnRetainage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRetainage.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnRetainage.UseVisualStyleBackColor = True
        '
        'btnSelVendor
        '
        Me.btnSelVendor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelVendor.Image = CType(resources.GetObject("btnSelVendor.Image"), System.Drawing.Image)
        Me.btnSelVendor.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSelVendor.Location = New System.Drawing.Point(12, 93)
        Me.btnSelVendor.Name = "btnSelVendor"
        Me.btnSelVendor.Size = New System.Drawing.Size(111, 27)
        Me.btnSelVendor.TabIndex = 4
        Me.btnSelVendor.Text = "Select &Vendor"
        Me.btnSelVendor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSelVendor.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSelVendor.UseVisualStyleBackColor = True
        '
        'btnInvoices
        '
        Me.btnInvoices.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInvoices.Image = CType(resources.GetObject("btnInvoices.Image"), System.Drawing.Image)
        Me.btnInvoices.Location = New System.Drawing.Point(129, 93)
        Me.btnInvoices.Name = "btnInvoices"
        Me.btnInvoices.Size = New System.Drawing.Size(85, 27)
        Me.btnInvoices.TabIndex = 5
        Me.btnInvoices.Text = " &Invoices"
        Me.btnInvoices.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnInvoices.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnInvoices.UseVisualStyleBackColor = True
        '
        'btnUnselectAll
        '
        Me.btnUnselectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUnselectAll.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUnselectAll.Image = CType(resources.GetObject("btnUnselectAll.Image"), System.Drawing.Image)
        Me.btnUnselectAll.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUnselectAll.Location = New System.Drawing.Point(108, 460)
        Me.btnUnselectAll.Name = "btnUnselectAll"
        Me.btnUnselectAll.Size = New System.Drawing.Size(101, 27)
        Me.btnUnselectAll.TabIndex = 10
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
        Me.btnSelectAll.Location = New System.Drawing.Point(12, 460)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(90, 27)
        Me.btnSelectAll.TabIndex = 9
        Me.btnSelectAll.Text = " &Select All"
        Me.btnSelectAll.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSelectAll.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSelectAll.UseVisualStyleBackColor = True
        '
        'chkSummOverflow
        '
        Me.chkSummOverflow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkSummOverflow.Checked = True
        Me.chkSummOverflow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSummOverflow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSummOverflow.Location = New System.Drawing.Point(13, 44)
        Me.chkSummOverflow.Name = "chkSummOverflow"
        Me.chkSummOverflow.Size = New System.Drawing.Size(183, 23)
        Me.chkSummOverflow.TabIndex = 1
        Me.chkSummOverflow.Text = "Summarize Overflow Checks "
        Me.chkSummOverflow.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'chkSortByName
        '
        Me.chkSortByName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkSortByName.Checked = True
        Me.chkSortByName.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSortByName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSortByName.Location = New System.Drawing.Point(13, 19)
        Me.chkSortByName.Name = "chkSortByName"
        Me.chkSortByName.Size = New System.Drawing.Size(194, 23)
        Me.chkSortByName.TabIndex = 0
        Me.chkSortByName.Text = "Sort Checks by Vendor Name "
        Me.chkSortByName.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'datpkrChkDate
        '
        Me.datpkrChkDate.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.datpkrChkDate.Location = New System.Drawing.Point(108, 12)
        Me.datpkrChkDate.Name = "datpkrChkDate"
        Me.datpkrChkDate.Size = New System.Drawing.Size(94, 21)
        Me.datpkrChkDate.TabIndex = 0
        Me.datpkrChkDate.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'txtChkNo
        '
        Me.txtChkNo.DecimalDigits = 0
        Me.txtChkNo.FormatString = "##############"
        Me.txtChkNo.Location = New System.Drawing.Point(108, 66)
        Me.txtChkNo.MaxLength = 12
        Me.txtChkNo.Name = "txtChkNo"
        Me.txtChkNo.Size = New System.Drawing.Size(89, 21)
        Me.txtChkNo.TabIndex = 2
        Me.txtChkNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtChkNo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtChkAct
        '
        Me.txtChkAct.DecimalDigits = 0
        Me.txtChkAct.Location = New System.Drawing.Point(108, 39)
        Me.txtChkAct.MaxLength = 2
        Me.txtChkAct.Name = "txtChkAct"
        Me.txtChkAct.Size = New System.Drawing.Size(34, 21)
        Me.txtChkAct.TabIndex = 1
        Me.txtChkAct.Text = "0"
        Me.txtChkAct.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtChkAct.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtChkActDesc
        '
        Me.txtChkActDesc.BackColor = System.Drawing.Color.LightGray
        Me.txtChkActDesc.Location = New System.Drawing.Point(164, 39)
        Me.txtChkActDesc.Name = "txtChkActDesc"
        Me.txtChkActDesc.ReadOnly = True
        Me.txtChkActDesc.Size = New System.Drawing.Size(188, 21)
        Me.txtChkActDesc.TabIndex = 72
        Me.txtChkActDesc.TabStop = False
        '
        'picChkActLookup
        '
        Me.picChkActLookup.BackColor = System.Drawing.Color.Transparent
        Me.picChkActLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picChkActLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picChkActLookup.Location = New System.Drawing.Point(143, 41)
        Me.picChkActLookup.Name = "picChkActLookup"
        Me.picChkActLookup.Size = New System.Drawing.Size(20, 20)
        Me.picChkActLookup.TabIndex = 74
        Me.picChkActLookup.TabStop = False
        Me.picChkActLookup.Tag = "txtChkAct"
        '
        'lblChkDate
        '
        Me.lblChkDate.AutoSize = True
        Me.lblChkDate.Location = New System.Drawing.Point(31, 15)
        Me.lblChkDate.Name = "lblChkDate"
        Me.lblChkDate.Size = New System.Drawing.Size(71, 15)
        Me.lblChkDate.TabIndex = 76
        Me.lblChkDate.Text = "Check Date"
        '
        'lblChkAcct
        '
        Me.lblChkAcct.AutoSize = True
        Me.lblChkAcct.Location = New System.Drawing.Point(15, 42)
        Me.lblChkAcct.Name = "lblChkAcct"
        Me.lblChkAcct.Size = New System.Drawing.Size(87, 15)
        Me.lblChkAcct.TabIndex = 77
        Me.lblChkAcct.Text = "Checking Acct."
        '
        'lblChkNo
        '
        Me.lblChkNo.AutoSize = True
        Me.lblChkNo.Location = New System.Drawing.Point(12, 69)
        Me.lblChkNo.Name = "lblChkNo"
        Me.lblChkNo.Size = New System.Drawing.Size(90, 15)
        Me.lblChkNo.TabIndex = 78
        Me.lblChkNo.Text = "Check Number"
        '
        'txtCashReq
        '
        Me.txtCashReq.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCashReq.BackColor = System.Drawing.Color.LightGray
        Me.txtCashReq.DecimalDigits = 2
        Me.txtCashReq.Location = New System.Drawing.Point(547, 433)
        Me.txtCashReq.MaxLength = 12
        Me.txtCashReq.Name = "txtCashReq"
        Me.txtCashReq.ReadOnly = True
        Me.txtCashReq.Size = New System.Drawing.Size(120, 21)
        Me.txtCashReq.TabIndex = 80
        Me.txtCashReq.TabStop = False
        Me.txtCashReq.Text = "0.00"
        Me.txtCashReq.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtCashReq.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblCashReq
        '
        Me.lblCashReq.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCashReq.AutoSize = True
        Me.lblCashReq.Location = New System.Drawing.Point(429, 437)
        Me.lblCashReq.Name = "lblCashReq"
        Me.lblCashReq.Size = New System.Drawing.Size(112, 15)
        Me.lblCashReq.TabIndex = 81
        Me.lblCashReq.Text = "Cash Requirement"
        '
        'btnPrintChks
        '
        Me.btnPrintChks.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrintChks.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintChks.Image = CType(resources.GetObject("btnPrintChks.Image"), System.Drawing.Image)
        Me.btnPrintChks.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPrintChks.Location = New System.Drawing.Point(436, 460)
        Me.btnPrintChks.Name = "btnPrintChks"
        Me.btnPrintChks.Size = New System.Drawing.Size(112, 27)
        Me.btnPrintChks.TabIndex = 13
        Me.btnPrintChks.Text = " &Print Checks"
        Me.btnPrintChks.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPrintChks.UseVisualStyleBackColor = True
        '
        'btnPrtWaivers
        '
        Me.btnPrtWaivers.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrtWaivers.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrtWaivers.Image = CType(resources.GetObject("btnPrtWaivers.Image"), System.Drawing.Image)
        Me.btnPrtWaivers.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPrtWaivers.Location = New System.Drawing.Point(318, 460)
        Me.btnPrtWaivers.Name = "btnPrtWaivers"
        Me.btnPrtWaivers.Size = New System.Drawing.Size(112, 27)
        Me.btnPrtWaivers.TabIndex = 12
        Me.btnPrtWaivers.Text = " Print &Waivers"
        Me.btnPrtWaivers.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPrtWaivers.UseVisualStyleBackColor = True
        '
        'grdEX1
        '
        Me.grdEX1.AllowColumnDrag = False
        Me.grdEX1.AlternatingColors = True
        Me.grdEX1.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.LemonChiffon
        Me.grdEX1.CellSelectionMode = Janus.Windows.GridEX.CellSelectionMode.EntireRow
        Me.grdEX1.ColumnAutoResize = True
        grdEX1_DesignTimeLayout.LayoutString = resources.GetString("grdEX1_DesignTimeLayout.LayoutString")
        Me.grdEX1.DesignTimeLayout = grdEX1_DesignTimeLayout
        Me.grdEX1.EnterKeyBehavior = Janus.Windows.GridEX.EnterKeyBehavior.ControlEnter
        Me.grdEX1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.grdEX1.GroupByBoxVisible = False
        Me.grdEX1.HideSelection = Janus.Windows.GridEX.HideSelection.Highlight
        Me.grdEX1.Location = New System.Drawing.Point(12, 126)
        Me.grdEX1.Name = "grdEX1"
        Me.grdEX1.Size = New System.Drawing.Size(655, 301)
        Me.grdEX1.TabIndex = 8
        Me.grdEX1.TabKeyBehavior = Janus.Windows.GridEX.TabKeyBehavior.NextControl
        Me.grdEX1.UseGroupRowSelector = True
        Me.grdEX1.Visible = False
        Me.grdEX1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'gbxOptions
        '
        Me.gbxOptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxOptions.Controls.Add(Me.chkSortByName)
        Me.gbxOptions.Controls.Add(Me.chkSummOverflow)
        Me.gbxOptions.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxOptions.Location = New System.Drawing.Point(454, 12)
        Me.gbxOptions.Name = "gbxOptions"
        Me.gbxOptions.Size = New System.Drawing.Size(213, 75)
        Me.gbxOptions.TabIndex = 3
        Me.gbxOptions.TabStop = False
        Me.gbxOptions.Text = "Print Options"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'btnRecurring
        '
        Me.btnRecurring.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRecurring.Image = CType(resources.GetObject("btnRecurring.Image"), System.Drawing.Image)
        Me.btnRecurring.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRecurring.Location = New System.Drawing.Point(319, 93)
        Me.btnRecurring.Name = "btnRecurring"
        Me.btnRecurring.Size = New System.Drawing.Size(121, 27)
        Me.btnRecurring.TabIndex = 7
        Me.btnRecurring.Text = "&Recurring Chgs"
        Me.btnRecurring.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRecurring.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnRecurring.UseVisualStyleBackColor = True
        '
        'frmAPChks
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(679, 499)
        Me.Controls.Add(Me.btnRecurring)
        Me.Controls.Add(Me.gbxOptions)
        Me.Controls.Add(Me.grdEX1)
        Me.Controls.Add(Me.btnPrtWaivers)
        Me.Controls.Add(Me.btnPrintChks)
        Me.Controls.Add(Me.lblCashReq)
        Me.Controls.Add(Me.txtCashReq)
        Me.Controls.Add(Me.lblChkNo)
        Me.Controls.Add(Me.lblChkAcct)
        Me.Controls.Add(Me.lblChkDate)
        Me.Controls.Add(Me.txtChkActDesc)
        Me.Controls.Add(Me.txtChkAct)
        Me.Controls.Add(Me.txtChkNo)
        Me.Controls.Add(Me.datpkrChkDate)
        Me.Controls.Add(Me.btnCashReq)
        Me.Controls.Add(Me.btnRetainage)
        Me.Controls.Add(Me.btnSelVendor)
        Me.Controls.Add(Me.btnInvoices)
        Me.Controls.Add(Me.btnUnselectAll)
        Me.Controls.Add(Me.btnSelectAll)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.picChkActLookup)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAPChks"
        Me.Text = "Write Checks"
        CType(Me.picChkActLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxOptions.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnCashReq As System.Windows.Forms.Button
    Friend WithEvents btnRetainage As System.Windows.Forms.Button
    Friend WithEvents btnSelVendor As System.Windows.Forms.Button
    Friend WithEvents btnInvoices As System.Windows.Forms.Button
    Friend WithEvents btnUnselectAll As System.Windows.Forms.Button
    Friend WithEvents btnSelectAll As System.Windows.Forms.Button
    Friend WithEvents chkSummOverflow As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkSortByName As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents datpkrChkDate As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents txtChkNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtChkAct As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtChkActDesc As System.Windows.Forms.TextBox
    Friend WithEvents picChkActLookup As System.Windows.Forms.PictureBox
    Friend WithEvents lblChkDate As System.Windows.Forms.Label
    Friend WithEvents lblChkAcct As System.Windows.Forms.Label
    Friend WithEvents lblChkNo As System.Windows.Forms.Label
    Friend WithEvents txtCashReq As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblCashReq As System.Windows.Forms.Label
    Friend WithEvents btnPrintChks As System.Windows.Forms.Button
    Friend WithEvents btnPrtWaivers As System.Windows.Forms.Button
    Friend WithEvents grdEX1 As Janus.Windows.GridEX.GridEX
    Friend WithEvents gbxOptions As System.Windows.Forms.GroupBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents btnRecurring As System.Windows.Forms.Button
End Class
