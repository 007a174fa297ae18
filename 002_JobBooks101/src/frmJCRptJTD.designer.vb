<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJCRptJTD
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
        Me.components = New System.ComponentModel.Container()
        Dim UIComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem13 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem14 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem15 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim GridEXLayout7 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJCRptJTD))
        Dim UIComboBoxItem9 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem10 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem11 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem12 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem16 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem17 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.txtJobNo = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.txtProjNo = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.cboVendorType = New Janus.Windows.EditControls.UIComboBox()
        Me.lblVendorType = New System.Windows.Forms.Label()
        Me.cboInvType = New Janus.Windows.EditControls.UIComboBox()
        Me.lblInvType = New System.Windows.Forms.Label()
        Me.lblJob = New System.Windows.Forms.Label()
        Me.lblProject = New System.Windows.Forms.Label()
        Me.cboJobStatus = New Janus.Windows.EditControls.UIComboBox()
        Me.lblJobStatus = New System.Windows.Forms.Label()
        Me.txtRptDateTo = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.lblRptDateTo = New System.Windows.Forms.Label()
        Me.lblVendor = New System.Windows.Forms.Label()
        Me.lblSource = New System.Windows.Forms.Label()
        Me.lblDollarAmt = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtPhaseNo = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.chkbx1099 = New Janus.Windows.EditControls.UICheckBox()
        Me.chkbxRetainage = New Janus.Windows.EditControls.UICheckBox()
        Me.lbl1099 = New System.Windows.Forms.Label()
        Me.lblRetainage = New System.Windows.Forms.Label()
        Me.txtDollarAmt = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.txtPhaseName = New System.Windows.Forms.TextBox()
        Me.txtProjectName = New System.Windows.Forms.TextBox()
        Me.txtJobName = New System.Windows.Forms.TextBox()
        Me.cboVendor = New Janus.Windows.GridEX.EditControls.MultiColumnCombo()
        Me.txtSource = New System.Windows.Forms.TextBox()
        Me.picSourceLookup = New System.Windows.Forms.PictureBox()
        Me.picPhaseLookup = New System.Windows.Forms.PictureBox()
        Me.picJobLookup = New System.Windows.Forms.PictureBox()
        Me.picProjLookup = New System.Windows.Forms.PictureBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.lblReportsDest = New System.Windows.Forms.Label()
        Me.cboReportsDest = New Janus.Windows.EditControls.UIComboBox()
        Me.lblRptDateFrom = New System.Windows.Forms.Label()
        Me.txtRptDateFrom = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.txtReference = New System.Windows.Forms.TextBox()
        Me.lblMonth = New System.Windows.Forms.Label()
        Me.lblReference = New System.Windows.Forms.Label()
        Me.txtMonth = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboVendor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSourceLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPhaseLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picJobLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picProjLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtJobNo
        '
        Me.txtJobNo.FormatString = "####0"
        Me.txtJobNo.Location = New System.Drawing.Point(366, 93)
        Me.txtJobNo.MaxLength = 5
        Me.txtJobNo.Name = "txtJobNo"
        Me.txtJobNo.Size = New System.Drawing.Size(43, 21)
        Me.txtJobNo.TabIndex = 11
        Me.txtJobNo.Text = "0"
        Me.txtJobNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJobNo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtProjNo
        '
        Me.txtProjNo.FormatString = "#0"
        Me.txtProjNo.Location = New System.Drawing.Point(366, 66)
        Me.txtProjNo.MaxLength = 2
        Me.txtProjNo.Name = "txtProjNo"
        Me.txtProjNo.Size = New System.Drawing.Size(43, 21)
        Me.txtProjNo.TabIndex = 10
        Me.txtProjNo.Text = "0"
        Me.txtProjNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtProjNo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'cboVendorType
        '
        Me.cboVendorType.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboVendorType.Enabled = False
        UIComboBoxItem1.FormatStyle.Alpha = 0
        UIComboBoxItem1.IsSeparator = False
        UIComboBoxItem1.Text = "All"
        UIComboBoxItem13.FormatStyle.Alpha = 0
        UIComboBoxItem13.IsSeparator = False
        UIComboBoxItem13.Text = "Subcontractor"
        UIComboBoxItem2.FormatStyle.Alpha = 0
        UIComboBoxItem2.IsSeparator = False
        UIComboBoxItem2.Text = "Supplier"
        UIComboBoxItem3.FormatStyle.Alpha = 0
        UIComboBoxItem3.IsSeparator = False
        UIComboBoxItem3.Text = "Overhead"
        UIComboBoxItem4.FormatStyle.Alpha = 0
        UIComboBoxItem4.IsSeparator = False
        UIComboBoxItem4.Text = "Other"
        Me.cboVendorType.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem1, UIComboBoxItem13, UIComboBoxItem2, UIComboBoxItem3, UIComboBoxItem4})
        Me.cboVendorType.Location = New System.Drawing.Point(366, 147)
        Me.cboVendorType.Name = "cboVendorType"
        Me.cboVendorType.Size = New System.Drawing.Size(159, 21)
        Me.cboVendorType.TabIndex = 13
        Me.cboVendorType.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'lblVendorType
        '
        Me.lblVendorType.AutoSize = True
        Me.lblVendorType.BackColor = System.Drawing.Color.Transparent
        Me.lblVendorType.Location = New System.Drawing.Point(285, 150)
        Me.lblVendorType.Name = "lblVendorType"
        Me.lblVendorType.Size = New System.Drawing.Size(75, 15)
        Me.lblVendorType.TabIndex = 29
        Me.lblVendorType.Text = "Vendor Type"
        '
        'cboInvType
        '
        Me.cboInvType.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem5.FormatStyle.Alpha = 0
        UIComboBoxItem5.IsSeparator = False
        UIComboBoxItem5.Text = "Paid"
        UIComboBoxItem5.Value = CType(0S, Short)
        UIComboBoxItem6.FormatStyle.Alpha = 0
        UIComboBoxItem6.IsSeparator = False
        UIComboBoxItem6.Text = "Unpaid"
        UIComboBoxItem6.Value = CType(1S, Short)
        UIComboBoxItem7.FormatStyle.Alpha = 0
        UIComboBoxItem7.IsSeparator = False
        UIComboBoxItem7.Text = "All"
        Me.cboInvType.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem5, UIComboBoxItem6, UIComboBoxItem7})
        Me.cboInvType.Location = New System.Drawing.Point(85, 93)
        Me.cboInvType.Name = "cboInvType"
        Me.cboInvType.Size = New System.Drawing.Size(159, 21)
        Me.cboInvType.TabIndex = 3
        Me.cboInvType.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'lblInvType
        '
        Me.lblInvType.AutoSize = True
        Me.lblInvType.Location = New System.Drawing.Point(5, 96)
        Me.lblInvType.Name = "lblInvType"
        Me.lblInvType.Size = New System.Drawing.Size(74, 15)
        Me.lblInvType.TabIndex = 6
        Me.lblInvType.Text = "Invoice Type"
        '
        'lblJob
        '
        Me.lblJob.AutoSize = True
        Me.lblJob.BackColor = System.Drawing.Color.Transparent
        Me.lblJob.Location = New System.Drawing.Point(333, 96)
        Me.lblJob.Name = "lblJob"
        Me.lblJob.Size = New System.Drawing.Size(27, 15)
        Me.lblJob.TabIndex = 23
        Me.lblJob.Text = "Job"
        '
        'lblProject
        '
        Me.lblProject.AutoSize = True
        Me.lblProject.BackColor = System.Drawing.Color.Transparent
        Me.lblProject.Location = New System.Drawing.Point(315, 69)
        Me.lblProject.Name = "lblProject"
        Me.lblProject.Size = New System.Drawing.Size(45, 15)
        Me.lblProject.TabIndex = 20
        Me.lblProject.Text = "Project"
        '
        'cboJobStatus
        '
        Me.cboJobStatus.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboJobStatus.Enabled = False
        UIComboBoxItem8.FormatStyle.Alpha = 0
        UIComboBoxItem8.IsSeparator = False
        UIComboBoxItem8.Text = "Open"
        UIComboBoxItem8.Value = CType(0S, Short)
        UIComboBoxItem14.FormatStyle.Alpha = 0
        UIComboBoxItem14.IsSeparator = False
        UIComboBoxItem14.Text = "Closed"
        UIComboBoxItem14.Value = CType(1S, Short)
        UIComboBoxItem15.FormatStyle.Alpha = 0
        UIComboBoxItem15.IsSeparator = False
        UIComboBoxItem15.Text = "All"
        UIComboBoxItem15.Value = CType(2S, Short)
        Me.cboJobStatus.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem8, UIComboBoxItem14, UIComboBoxItem15})
        Me.cboJobStatus.Location = New System.Drawing.Point(85, 201)
        Me.cboJobStatus.Name = "cboJobStatus"
        Me.cboJobStatus.Size = New System.Drawing.Size(159, 21)
        Me.cboJobStatus.TabIndex = 7
        Me.cboJobStatus.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'lblJobStatus
        '
        Me.lblJobStatus.AutoSize = True
        Me.lblJobStatus.Location = New System.Drawing.Point(14, 204)
        Me.lblJobStatus.Name = "lblJobStatus"
        Me.lblJobStatus.Size = New System.Drawing.Size(65, 15)
        Me.lblJobStatus.TabIndex = 14
        Me.lblJobStatus.Text = "Job Status"
        '
        'txtRptDateTo
        '
        Me.txtRptDateTo.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.txtRptDateTo.Location = New System.Drawing.Point(85, 66)
        Me.txtRptDateTo.Name = "txtRptDateTo"
        Me.txtRptDateTo.ShowNullButton = True
        Me.txtRptDateTo.Size = New System.Drawing.Size(100, 21)
        Me.txtRptDateTo.TabIndex = 2
        Me.txtRptDateTo.Value = New Date(1, 2, 1, 0, 0, 0, 0)
        Me.txtRptDateTo.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'lblRptDateTo
        '
        Me.lblRptDateTo.AutoSize = True
        Me.lblRptDateTo.Location = New System.Drawing.Point(58, 69)
        Me.lblRptDateTo.Name = "lblRptDateTo"
        Me.lblRptDateTo.Size = New System.Drawing.Size(21, 15)
        Me.lblRptDateTo.TabIndex = 2
        Me.lblRptDateTo.Text = "To"
        '
        'lblVendor
        '
        Me.lblVendor.AutoSize = True
        Me.lblVendor.Location = New System.Drawing.Point(33, 123)
        Me.lblVendor.Name = "lblVendor"
        Me.lblVendor.Size = New System.Drawing.Size(46, 15)
        Me.lblVendor.TabIndex = 8
        Me.lblVendor.Text = "Vendor"
        '
        'lblSource
        '
        Me.lblSource.AutoSize = True
        Me.lblSource.BackColor = System.Drawing.Color.Transparent
        Me.lblSource.Location = New System.Drawing.Point(33, 178)
        Me.lblSource.Name = "lblSource"
        Me.lblSource.Size = New System.Drawing.Size(46, 15)
        Me.lblSource.TabIndex = 12
        Me.lblSource.Text = "Source"
        '
        'lblDollarAmt
        '
        Me.lblDollarAmt.AutoSize = True
        Me.lblDollarAmt.BackColor = System.Drawing.Color.Transparent
        Me.lblDollarAmt.Location = New System.Drawing.Point(275, 42)
        Me.lblDollarAmt.Name = "lblDollarAmt"
        Me.lblDollarAmt.Size = New System.Drawing.Size(85, 15)
        Me.lblDollarAmt.TabIndex = 18
        Me.lblDollarAmt.Text = "Dollar Amount"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(317, 123)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 15)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "Phase"
        '
        'txtPhaseNo
        '
        Me.txtPhaseNo.FormatString = "####0"
        Me.txtPhaseNo.Location = New System.Drawing.Point(366, 120)
        Me.txtPhaseNo.MaxLength = 5
        Me.txtPhaseNo.Name = "txtPhaseNo"
        Me.txtPhaseNo.Size = New System.Drawing.Size(43, 21)
        Me.txtPhaseNo.TabIndex = 12
        Me.txtPhaseNo.Text = "0"
        Me.txtPhaseNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtPhaseNo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'chkbx1099
        '
        Me.chkbx1099.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkbx1099.Enabled = False
        Me.chkbx1099.Location = New System.Drawing.Point(366, 179)
        Me.chkbx1099.Name = "chkbx1099"
        Me.chkbx1099.Size = New System.Drawing.Size(14, 13)
        Me.chkbx1099.TabIndex = 14
        Me.chkbx1099.TextVerticalAlignment = Janus.Windows.EditControls.TextAlignment.Near
        Me.chkbx1099.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkbxRetainage
        '
        Me.chkbxRetainage.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkbxRetainage.ImageAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Near
        Me.chkbxRetainage.Location = New System.Drawing.Point(366, 205)
        Me.chkbxRetainage.Name = "chkbxRetainage"
        Me.chkbxRetainage.Size = New System.Drawing.Size(14, 13)
        Me.chkbxRetainage.TabIndex = 15
        Me.chkbxRetainage.TextVerticalAlignment = Janus.Windows.EditControls.TextAlignment.Near
        Me.chkbxRetainage.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lbl1099
        '
        Me.lbl1099.AutoSize = True
        Me.lbl1099.BackColor = System.Drawing.Color.Transparent
        Me.lbl1099.Location = New System.Drawing.Point(298, 178)
        Me.lbl1099.Name = "lbl1099"
        Me.lbl1099.Size = New System.Drawing.Size(62, 15)
        Me.lbl1099.TabIndex = 31
        Me.lbl1099.Text = "With 1099"
        '
        'lblRetainage
        '
        Me.lblRetainage.AutoSize = True
        Me.lblRetainage.BackColor = System.Drawing.Color.Transparent
        Me.lblRetainage.Location = New System.Drawing.Point(296, 204)
        Me.lblRetainage.Name = "lblRetainage"
        Me.lblRetainage.Size = New System.Drawing.Size(64, 15)
        Me.lblRetainage.TabIndex = 33
        Me.lblRetainage.Text = "Retainage"
        '
        'txtDollarAmt
        '
        Me.txtDollarAmt.DecimalDigits = 2
        Me.txtDollarAmt.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtDollarAmt.FormatString = "##,###,###.##"
        Me.txtDollarAmt.Location = New System.Drawing.Point(366, 39)
        Me.txtDollarAmt.MaxLength = 8
        Me.txtDollarAmt.Name = "txtDollarAmt"
        Me.txtDollarAmt.Size = New System.Drawing.Size(171, 21)
        Me.txtDollarAmt.TabIndex = 9
        Me.txtDollarAmt.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDollarAmt.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'txtPhaseName
        '
        Me.txtPhaseName.BackColor = System.Drawing.Color.LightGray
        Me.txtPhaseName.Location = New System.Drawing.Point(436, 120)
        Me.txtPhaseName.Name = "txtPhaseName"
        Me.txtPhaseName.ReadOnly = True
        Me.txtPhaseName.Size = New System.Drawing.Size(166, 21)
        Me.txtPhaseName.TabIndex = 28
        Me.txtPhaseName.TabStop = False
        '
        'txtProjectName
        '
        Me.txtProjectName.BackColor = System.Drawing.Color.LightGray
        Me.txtProjectName.Location = New System.Drawing.Point(436, 66)
        Me.txtProjectName.Name = "txtProjectName"
        Me.txtProjectName.ReadOnly = True
        Me.txtProjectName.Size = New System.Drawing.Size(166, 21)
        Me.txtProjectName.TabIndex = 22
        Me.txtProjectName.TabStop = False
        '
        'txtJobName
        '
        Me.txtJobName.BackColor = System.Drawing.Color.LightGray
        Me.txtJobName.Location = New System.Drawing.Point(436, 93)
        Me.txtJobName.Name = "txtJobName"
        Me.txtJobName.ReadOnly = True
        Me.txtJobName.Size = New System.Drawing.Size(166, 21)
        Me.txtJobName.TabIndex = 25
        Me.txtJobName.TabStop = False
        '
        'cboVendor
        '
        GridEXLayout7.LayoutString = resources.GetString("cboVendor_DesignTimeLayout.LayoutString")
        Me.cboVendor.DesignTimeLayout = GridEXLayout7
        Me.cboVendor.DisplayMember = "VenName"
        Me.cboVendor.Location = New System.Drawing.Point(85, 120)
        Me.cboVendor.Name = "cboVendor"
        Me.cboVendor.SelectedIndex = -1
        Me.cboVendor.SelectedItem = Nothing
        Me.cboVendor.Size = New System.Drawing.Size(200, 21)
        Me.cboVendor.TabIndex = 4
        Me.cboVendor.ValueMember = "VenNo"
        Me.cboVendor.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtSource
        '
        Me.txtSource.BackColor = System.Drawing.Color.White
        Me.txtSource.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSource.Location = New System.Drawing.Point(85, 175)
        Me.txtSource.MaxLength = 2
        Me.txtSource.Name = "txtSource"
        Me.txtSource.Size = New System.Drawing.Size(43, 21)
        Me.txtSource.TabIndex = 6
        '
        'picSourceLookup
        '
        Me.picSourceLookup.BackColor = System.Drawing.Color.Transparent
        Me.picSourceLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picSourceLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picSourceLookup.Location = New System.Drawing.Point(129, 178)
        Me.picSourceLookup.Name = "picSourceLookup"
        Me.picSourceLookup.Size = New System.Drawing.Size(20, 20)
        Me.picSourceLookup.TabIndex = 87
        Me.picSourceLookup.TabStop = False
        Me.picSourceLookup.Tag = "txtSource"
        '
        'picPhaseLookup
        '
        Me.picPhaseLookup.BackColor = System.Drawing.Color.Transparent
        Me.picPhaseLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picPhaseLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picPhaseLookup.Location = New System.Drawing.Point(410, 122)
        Me.picPhaseLookup.Name = "picPhaseLookup"
        Me.picPhaseLookup.Size = New System.Drawing.Size(20, 20)
        Me.picPhaseLookup.TabIndex = 82
        Me.picPhaseLookup.TabStop = False
        Me.picPhaseLookup.Tag = "txtPhaseNo"
        '
        'picJobLookup
        '
        Me.picJobLookup.BackColor = System.Drawing.Color.Transparent
        Me.picJobLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picJobLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picJobLookup.Location = New System.Drawing.Point(410, 95)
        Me.picJobLookup.Name = "picJobLookup"
        Me.picJobLookup.Size = New System.Drawing.Size(20, 20)
        Me.picJobLookup.TabIndex = 71
        Me.picJobLookup.TabStop = False
        Me.picJobLookup.Tag = "txtJobNo"
        '
        'picProjLookup
        '
        Me.picProjLookup.BackColor = System.Drawing.Color.Transparent
        Me.picProjLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picProjLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picProjLookup.Location = New System.Drawing.Point(410, 68)
        Me.picProjLookup.Name = "picProjLookup"
        Me.picProjLookup.Size = New System.Drawing.Size(20, 20)
        Me.picProjLookup.TabIndex = 70
        Me.picProjLookup.TabStop = False
        Me.picProjLookup.Tag = "txtProjNo"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(535, 222)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 17
        Me.btnCancel.Text = " &Cancel"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Image = CType(resources.GetObject("btnOK.Image"), System.Drawing.Image)
        Me.btnOK.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnOK.Location = New System.Drawing.Point(454, 222)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 16
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'lblReportsDest
        '
        Me.lblReportsDest.AutoSize = True
        Me.lblReportsDest.Location = New System.Drawing.Point(9, 15)
        Me.lblReportsDest.Name = "lblReportsDest"
        Me.lblReportsDest.Size = New System.Drawing.Size(70, 15)
        Me.lblReportsDest.TabIndex = 4
        Me.lblReportsDest.Text = "Destination"
        '
        'cboReportsDest
        '
        Me.cboReportsDest.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem9.FormatStyle.Alpha = 0
        UIComboBoxItem9.IsSeparator = False
        UIComboBoxItem9.Text = "Preview"
        UIComboBoxItem9.Value = CType(0S, Short)
        UIComboBoxItem10.FormatStyle.Alpha = 0
        UIComboBoxItem10.IsSeparator = False
        UIComboBoxItem10.Text = "Print"
        UIComboBoxItem10.Value = CType(1S, Short)
        UIComboBoxItem11.FormatStyle.Alpha = 0
        UIComboBoxItem11.IsSeparator = False
        UIComboBoxItem11.Text = "Adobe PDF"
        UIComboBoxItem11.Value = CType(2S, Short)
        UIComboBoxItem12.FormatStyle.Alpha = 0
        UIComboBoxItem12.IsSeparator = False
        UIComboBoxItem12.Text = "MS Word"
        UIComboBoxItem12.Value = CType(3S, Short)
        UIComboBoxItem16.FormatStyle.Alpha = 0
        UIComboBoxItem16.IsSeparator = False
        UIComboBoxItem16.Text = "MS Excel"
        UIComboBoxItem16.Value = CType(4S, Short)
        UIComboBoxItem17.FormatStyle.Alpha = 0
        UIComboBoxItem17.IsSeparator = False
        UIComboBoxItem17.Text = "HTML"
        UIComboBoxItem17.Value = CType(5S, Short)
        Me.cboReportsDest.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem9, UIComboBoxItem10, UIComboBoxItem11, UIComboBoxItem12, UIComboBoxItem16, UIComboBoxItem17})
        Me.cboReportsDest.Location = New System.Drawing.Point(85, 12)
        Me.cboReportsDest.Name = "cboReportsDest"
        Me.cboReportsDest.Size = New System.Drawing.Size(159, 21)
        Me.cboReportsDest.TabIndex = 0
        Me.cboReportsDest.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'lblRptDateFrom
        '
        Me.lblRptDateFrom.AutoSize = True
        Me.lblRptDateFrom.Location = New System.Drawing.Point(43, 42)
        Me.lblRptDateFrom.Name = "lblRptDateFrom"
        Me.lblRptDateFrom.Size = New System.Drawing.Size(36, 15)
        Me.lblRptDateFrom.TabIndex = 0
        Me.lblRptDateFrom.Text = "From"
        '
        'txtRptDateFrom
        '
        Me.txtRptDateFrom.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.txtRptDateFrom.Location = New System.Drawing.Point(85, 39)
        Me.txtRptDateFrom.Name = "txtRptDateFrom"
        Me.txtRptDateFrom.ShowNullButton = True
        Me.txtRptDateFrom.Size = New System.Drawing.Size(100, 21)
        Me.txtRptDateFrom.TabIndex = 1
        Me.txtRptDateFrom.Value = New Date(1, 2, 1, 0, 0, 0, 0)
        Me.txtRptDateFrom.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'txtReference
        '
        Me.txtReference.BackColor = System.Drawing.Color.White
        Me.txtReference.Location = New System.Drawing.Point(366, 12)
        Me.txtReference.MaxLength = 15
        Me.txtReference.Name = "txtReference"
        Me.txtReference.Size = New System.Drawing.Size(171, 21)
        Me.txtReference.TabIndex = 8
        '
        'lblMonth
        '
        Me.lblMonth.AutoSize = True
        Me.lblMonth.BackColor = System.Drawing.Color.Transparent
        Me.lblMonth.Location = New System.Drawing.Point(39, 150)
        Me.lblMonth.Name = "lblMonth"
        Me.lblMonth.Size = New System.Drawing.Size(40, 15)
        Me.lblMonth.TabIndex = 10
        Me.lblMonth.Text = "Month"
        '
        'lblReference
        '
        Me.lblReference.AutoSize = True
        Me.lblReference.BackColor = System.Drawing.Color.Transparent
        Me.lblReference.Location = New System.Drawing.Point(296, 15)
        Me.lblReference.Name = "lblReference"
        Me.lblReference.Size = New System.Drawing.Size(64, 15)
        Me.lblReference.TabIndex = 16
        Me.lblReference.Text = "Reference"
        '
        'txtMonth
        '
        Me.txtMonth.Enabled = False
        Me.txtMonth.FormatString = "#0"
        Me.txtMonth.Location = New System.Drawing.Point(85, 147)
        Me.txtMonth.MaxLength = 2
        Me.txtMonth.Name = "txtMonth"
        Me.txtMonth.Size = New System.Drawing.Size(43, 21)
        Me.txtMonth.TabIndex = 5
        Me.txtMonth.Text = "0"
        Me.txtMonth.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtMonth.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'frmJCRptJTD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(622, 261)
        Me.Controls.Add(Me.picSourceLookup)
        Me.Controls.Add(Me.cboVendor)
        Me.Controls.Add(Me.txtPhaseName)
        Me.Controls.Add(Me.txtProjectName)
        Me.Controls.Add(Me.txtJobName)
        Me.Controls.Add(Me.txtDollarAmt)
        Me.Controls.Add(Me.txtMonth)
        Me.Controls.Add(Me.lblRetainage)
        Me.Controls.Add(Me.lbl1099)
        Me.Controls.Add(Me.chkbxRetainage)
        Me.Controls.Add(Me.chkbx1099)
        Me.Controls.Add(Me.picPhaseLookup)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtPhaseNo)
        Me.Controls.Add(Me.lblReference)
        Me.Controls.Add(Me.lblDollarAmt)
        Me.Controls.Add(Me.lblMonth)
        Me.Controls.Add(Me.txtSource)
        Me.Controls.Add(Me.lblSource)
        Me.Controls.Add(Me.lblVendor)
        Me.Controls.Add(Me.txtJobNo)
        Me.Controls.Add(Me.txtProjNo)
        Me.Controls.Add(Me.cboVendorType)
        Me.Controls.Add(Me.lblVendorType)
        Me.Controls.Add(Me.cboInvType)
        Me.Controls.Add(Me.lblInvType)
        Me.Controls.Add(Me.picJobLookup)
        Me.Controls.Add(Me.lblJob)
        Me.Controls.Add(Me.picProjLookup)
        Me.Controls.Add(Me.txtReference)
        Me.Controls.Add(Me.lblProject)
        Me.Controls.Add(Me.cboJobStatus)
        Me.Controls.Add(Me.lblJobStatus)
        Me.Controls.Add(Me.txtRptDateTo)
        Me.Controls.Add(Me.txtRptDateFrom)
        Me.Controls.Add(Me.lblRptDateTo)
        Me.Controls.Add(Me.lblRptDateFrom)
        Me.Controls.Add(Me.cboReportsDest)
        Me.Controls.Add(Me.lblReportsDest)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmJCRptJTD"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmJCRptJTD"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboVendor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSourceLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPhaseLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picJobLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picProjLookup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtJobNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtProjNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents cboVendorType As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblVendorType As System.Windows.Forms.Label
    Friend WithEvents cboInvType As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblInvType As System.Windows.Forms.Label
    Friend WithEvents picJobLookup As System.Windows.Forms.PictureBox
    Friend WithEvents lblJob As System.Windows.Forms.Label
    Friend WithEvents picProjLookup As System.Windows.Forms.PictureBox
    Friend WithEvents lblProject As System.Windows.Forms.Label
    Friend WithEvents cboJobStatus As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblJobStatus As System.Windows.Forms.Label
    Friend WithEvents txtRptDateTo As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents lblRptDateTo As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblVendor As System.Windows.Forms.Label
    Friend WithEvents lblSource As System.Windows.Forms.Label
    Friend WithEvents lblDollarAmt As System.Windows.Forms.Label
    Friend WithEvents picPhaseLookup As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPhaseNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents chkbx1099 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkbxRetainage As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents lbl1099 As System.Windows.Forms.Label
    Friend WithEvents lblRetainage As System.Windows.Forms.Label
    Friend WithEvents txtDollarAmt As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents txtPhaseName As System.Windows.Forms.TextBox
    Friend WithEvents txtProjectName As System.Windows.Forms.TextBox
    Friend WithEvents txtJobName As System.Windows.Forms.TextBox
    Friend WithEvents cboVendor As Janus.Windows.GridEX.EditControls.MultiColumnCombo
    Friend WithEvents picSourceLookup As System.Windows.Forms.PictureBox
    Friend WithEvents txtSource As System.Windows.Forms.TextBox
    Friend WithEvents txtMonth As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblReference As System.Windows.Forms.Label
    Friend WithEvents lblMonth As System.Windows.Forms.Label
    Friend WithEvents txtReference As System.Windows.Forms.TextBox
    Friend WithEvents txtRptDateFrom As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents lblRptDateFrom As System.Windows.Forms.Label
    Friend WithEvents cboReportsDest As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblReportsDest As System.Windows.Forms.Label
End Class
