<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAPRptChkReg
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
        Dim UIComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem9 As Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem10 As Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem11 As Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem12 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem13 As Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem14 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem15 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem16 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem17 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem18 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem19 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem20 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        UIComboBoxItem2 = New Janus.Windows.EditControls.UIComboBoxItem
        UIComboBoxItem3 = New Janus.Windows.EditControls.UIComboBoxItem
        UIComboBoxItem4 = New Janus.Windows.EditControls.UIComboBoxItem
        UIComboBoxItem5 = New Janus.Windows.EditControls.UIComboBoxItem
        UIComboBoxItem6 = New Janus.Windows.EditControls.UIComboBoxItem
        UIComboBoxItem7 = New Janus.Windows.EditControls.UIComboBoxItem
        UIComboBoxItem8 = New Janus.Windows.EditControls.UIComboBoxItem
        UIComboBoxItem9 = New Janus.Windows.EditControls.UIComboBoxItem
        UIComboBoxItem10 = New Janus.Windows.EditControls.UIComboBoxItem
        UIComboBoxItem11 = New Janus.Windows.EditControls.UIComboBoxItem
        UIComboBoxItem13 = New Janus.Windows.EditControls.UIComboBoxItem
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAPRptChkReg))
        Me.txtChkTo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblChkTo = New System.Windows.Forms.Label
        Me.cboRptType = New Janus.Windows.EditControls.UIComboBox
        Me.lblRptType = New System.Windows.Forms.Label
        Me.txtChkFrom = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblChkFrom = New System.Windows.Forms.Label
        Me.cboReportsDest = New Janus.Windows.EditControls.UIComboBox
        Me.lblReportsDest = New System.Windows.Forms.Label
        Me.lblChkAcct = New System.Windows.Forms.Label
        Me.txtChkAcctName = New System.Windows.Forms.TextBox
        Me.txtChkAcctNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.cboVendorType = New Janus.Windows.EditControls.UIComboBox
        Me.lblVendorType = New System.Windows.Forms.Label
        Me.picChkAcctLookup = New System.Windows.Forms.PictureBox
        Me.txtRptDateTo = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.txtRptDateFrom = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.lblRptDateTo = New System.Windows.Forms.Label
        Me.lblRptDateFrom = New System.Windows.Forms.Label
        Me.txtVenNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.picVenLookup = New System.Windows.Forms.PictureBox
        Me.lblVenNo = New System.Windows.Forms.Label
        Me.txtVenName = New System.Windows.Forms.TextBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.picChkAcctLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVenLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtChkTo
        '
        Me.txtChkTo.FormatString = "#"
        Me.txtChkTo.Location = New System.Drawing.Point(221, 93)
        Me.txtChkTo.MaxLength = 9
        Me.txtChkTo.Name = "txtChkTo"
        Me.txtChkTo.Size = New System.Drawing.Size(65, 21)
        Me.txtChkTo.TabIndex = 10
        Me.txtChkTo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtChkTo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblChkTo
        '
        Me.lblChkTo.AutoSize = True
        Me.lblChkTo.BackColor = System.Drawing.Color.Transparent
        Me.lblChkTo.Location = New System.Drawing.Point(194, 96)
        Me.lblChkTo.Name = "lblChkTo"
        Me.lblChkTo.Size = New System.Drawing.Size(21, 15)
        Me.lblChkTo.TabIndex = 9
        Me.lblChkTo.Text = "To"
        '
        'cboRptType
        '
        Me.cboRptType.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem1.FormatStyle.Alpha = 0
        UIComboBoxItem1.IsSeparator = False
        UIComboBoxItem1.Text = "Summary"
        UIComboBoxItem1.Value = CType(1, Short)
        UIComboBoxItem12.FormatStyle.Alpha = 0
        UIComboBoxItem12.IsSeparator = False
        UIComboBoxItem12.Text = "Detail"
        UIComboBoxItem12.Value = CType(0, Short)
        UIComboBoxItem14.FormatStyle.Alpha = 0
        UIComboBoxItem14.IsSeparator = False
        UIComboBoxItem14.Text = "Summary by Vendor"
        UIComboBoxItem14.Value = CType(2, Short)
        UIComboBoxItem15.FormatStyle.Alpha = 0
        UIComboBoxItem15.IsSeparator = False
        UIComboBoxItem15.Text = "Detail by Vendor"
        UIComboBoxItem15.Value = CType(3, Short)
        UIComboBoxItem16.FormatStyle.Alpha = 0
        UIComboBoxItem16.IsSeparator = False
        UIComboBoxItem16.Text = "Summary by Job"
        UIComboBoxItem16.Value = CType(4, Short)
        UIComboBoxItem17.FormatStyle.Alpha = 0
        UIComboBoxItem17.IsSeparator = False
        UIComboBoxItem17.Text = "Detail by Job"
        UIComboBoxItem17.Value = CType(5, Short)
        UIComboBoxItem18.FormatStyle.Alpha = 0
        UIComboBoxItem18.IsSeparator = False
        UIComboBoxItem18.Text = "Total by Vendor"
        UIComboBoxItem19.FormatStyle.Alpha = 0
        UIComboBoxItem19.IsSeparator = False
        UIComboBoxItem19.Text = "Expense - Summary"
        UIComboBoxItem20.FormatStyle.Alpha = 0
        UIComboBoxItem20.IsSeparator = False
        UIComboBoxItem20.Text = "Expense - Detail"
        Me.cboRptType.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem1, UIComboBoxItem12, UIComboBoxItem14, UIComboBoxItem15, UIComboBoxItem16, UIComboBoxItem17, UIComboBoxItem18, UIComboBoxItem19, UIComboBoxItem20})
        Me.cboRptType.Location = New System.Drawing.Point(127, 39)
        Me.cboRptType.Name = "cboRptType"
        Me.cboRptType.Size = New System.Drawing.Size(159, 21)
        Me.cboRptType.TabIndex = 3
        Me.cboRptType.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblRptType
        '
        Me.lblRptType.AutoSize = True
        Me.lblRptType.Location = New System.Drawing.Point(48, 42)
        Me.lblRptType.Name = "lblRptType"
        Me.lblRptType.Size = New System.Drawing.Size(73, 15)
        Me.lblRptType.TabIndex = 2
        Me.lblRptType.Text = "Report Type"
        '
        'txtChkFrom
        '
        Me.txtChkFrom.FormatString = "#"
        Me.txtChkFrom.Location = New System.Drawing.Point(127, 93)
        Me.txtChkFrom.MaxLength = 9
        Me.txtChkFrom.Name = "txtChkFrom"
        Me.txtChkFrom.Size = New System.Drawing.Size(64, 21)
        Me.txtChkFrom.TabIndex = 8
        Me.txtChkFrom.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtChkFrom.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblChkFrom
        '
        Me.lblChkFrom.AutoSize = True
        Me.lblChkFrom.BackColor = System.Drawing.Color.Transparent
        Me.lblChkFrom.Location = New System.Drawing.Point(28, 96)
        Me.lblChkFrom.Name = "lblChkFrom"
        Me.lblChkFrom.Size = New System.Drawing.Size(93, 15)
        Me.lblChkFrom.TabIndex = 7
        Me.lblChkFrom.Text = "Check No From"
        '
        'cboReportsDest
        '
        Me.cboReportsDest.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem2.FormatStyle.Alpha = 0
        UIComboBoxItem2.IsSeparator = False
        UIComboBoxItem2.Text = "Preview"
        UIComboBoxItem2.Value = CType(0, Short)
        UIComboBoxItem3.FormatStyle.Alpha = 0
        UIComboBoxItem3.IsSeparator = False
        UIComboBoxItem3.Text = "Print"
        UIComboBoxItem3.Value = CType(1, Short)
        UIComboBoxItem4.FormatStyle.Alpha = 0
        UIComboBoxItem4.IsSeparator = False
        UIComboBoxItem4.Text = "Adobe PDF"
        UIComboBoxItem4.Value = CType(2, Short)
        UIComboBoxItem5.FormatStyle.Alpha = 0
        UIComboBoxItem5.IsSeparator = False
        UIComboBoxItem5.Text = "MS Word"
        UIComboBoxItem5.Value = CType(3, Short)
        UIComboBoxItem6.FormatStyle.Alpha = 0
        UIComboBoxItem6.IsSeparator = False
        UIComboBoxItem6.Text = "MS Excel"
        UIComboBoxItem6.Value = CType(4, Short)
        UIComboBoxItem7.FormatStyle.Alpha = 0
        UIComboBoxItem7.IsSeparator = False
        UIComboBoxItem7.Text = "HTML"
        UIComboBoxItem7.Value = CType(5, Short)
        Me.cboReportsDest.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem2, UIComboBoxItem3, UIComboBoxItem4, UIComboBoxItem5, UIComboBoxItem6, UIComboBoxItem7})
        Me.cboReportsDest.Location = New System.Drawing.Point(127, 12)
        Me.cboReportsDest.Name = "cboReportsDest"
        Me.cboReportsDest.Size = New System.Drawing.Size(159, 21)
        Me.cboReportsDest.TabIndex = 1
        Me.cboReportsDest.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblReportsDest
        '
        Me.lblReportsDest.AutoSize = True
        Me.lblReportsDest.Location = New System.Drawing.Point(51, 15)
        Me.lblReportsDest.Name = "lblReportsDest"
        Me.lblReportsDest.Size = New System.Drawing.Size(70, 15)
        Me.lblReportsDest.TabIndex = 0
        Me.lblReportsDest.Text = "Destination"
        '
        'lblChkAcct
        '
        Me.lblChkAcct.AutoSize = True
        Me.lblChkAcct.BackColor = System.Drawing.Color.Transparent
        Me.lblChkAcct.Location = New System.Drawing.Point(16, 69)
        Me.lblChkAcct.Name = "lblChkAcct"
        Me.lblChkAcct.Size = New System.Drawing.Size(105, 15)
        Me.lblChkAcct.TabIndex = 4
        Me.lblChkAcct.Text = "Checking Account"
        '
        'txtChkAcctName
        '
        Me.txtChkAcctName.BackColor = System.Drawing.Color.LightGray
        Me.txtChkAcctName.Location = New System.Drawing.Point(197, 66)
        Me.txtChkAcctName.Name = "txtChkAcctName"
        Me.txtChkAcctName.ReadOnly = True
        Me.txtChkAcctName.Size = New System.Drawing.Size(166, 21)
        Me.txtChkAcctName.TabIndex = 6
        Me.txtChkAcctName.TabStop = False
        '
        'txtChkAcctNo
        '
        Me.txtChkAcctNo.FormatString = "#"
        Me.txtChkAcctNo.Location = New System.Drawing.Point(127, 66)
        Me.txtChkAcctNo.MaxLength = 2
        Me.txtChkAcctNo.Name = "txtChkAcctNo"
        Me.txtChkAcctNo.Size = New System.Drawing.Size(43, 21)
        Me.txtChkAcctNo.TabIndex = 5
        Me.txtChkAcctNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtChkAcctNo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'cboVendorType
        '
        Me.cboVendorType.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem8.FormatStyle.Alpha = 0
        UIComboBoxItem8.IsSeparator = False
        UIComboBoxItem8.Text = "All"
        UIComboBoxItem9.FormatStyle.Alpha = 0
        UIComboBoxItem9.IsSeparator = False
        UIComboBoxItem9.Text = "Subcontractor"
        UIComboBoxItem10.FormatStyle.Alpha = 0
        UIComboBoxItem10.IsSeparator = False
        UIComboBoxItem10.Text = "Supplier"
        UIComboBoxItem11.FormatStyle.Alpha = 0
        UIComboBoxItem11.IsSeparator = False
        UIComboBoxItem11.Text = "Overhead"
        UIComboBoxItem13.FormatStyle.Alpha = 0
        UIComboBoxItem13.IsSeparator = False
        UIComboBoxItem13.Text = "Other"
        Me.cboVendorType.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem8, UIComboBoxItem9, UIComboBoxItem10, UIComboBoxItem11, UIComboBoxItem13})
        Me.cboVendorType.Location = New System.Drawing.Point(127, 120)
        Me.cboVendorType.Name = "cboVendorType"
        Me.cboVendorType.Size = New System.Drawing.Size(159, 21)
        Me.cboVendorType.TabIndex = 12
        Me.cboVendorType.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblVendorType
        '
        Me.lblVendorType.AutoSize = True
        Me.lblVendorType.BackColor = System.Drawing.Color.Transparent
        Me.lblVendorType.Location = New System.Drawing.Point(46, 123)
        Me.lblVendorType.Name = "lblVendorType"
        Me.lblVendorType.Size = New System.Drawing.Size(75, 15)
        Me.lblVendorType.TabIndex = 11
        Me.lblVendorType.Text = "Vendor Type"
        '
        'picChkAcctLookup
        '
        Me.picChkAcctLookup.BackColor = System.Drawing.Color.Transparent
        Me.picChkAcctLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picChkAcctLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picChkAcctLookup.Location = New System.Drawing.Point(171, 66)
        Me.picChkAcctLookup.Name = "picChkAcctLookup"
        Me.picChkAcctLookup.Size = New System.Drawing.Size(20, 20)
        Me.picChkAcctLookup.TabIndex = 79
        Me.picChkAcctLookup.TabStop = False
        Me.picChkAcctLookup.Tag = "txtChkAcctNo"
        '
        'txtRptDateTo
        '
        Me.txtRptDateTo.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.txtRptDateTo.Location = New System.Drawing.Point(127, 201)
        Me.txtRptDateTo.Name = "txtRptDateTo"
        Me.txtRptDateTo.ShowNullButton = True
        Me.txtRptDateTo.Size = New System.Drawing.Size(100, 21)
        Me.txtRptDateTo.TabIndex = 19
        Me.txtRptDateTo.Value = New Date(1, 2, 1, 0, 0, 0, 0)
        Me.txtRptDateTo.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'txtRptDateFrom
        '
        Me.txtRptDateFrom.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.txtRptDateFrom.Location = New System.Drawing.Point(127, 174)
        Me.txtRptDateFrom.Name = "txtRptDateFrom"
        Me.txtRptDateFrom.ShowNullButton = True
        Me.txtRptDateFrom.Size = New System.Drawing.Size(100, 21)
        Me.txtRptDateFrom.TabIndex = 17
        Me.txtRptDateFrom.Value = New Date(1, 2, 1, 0, 0, 0, 0)
        Me.txtRptDateFrom.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'lblRptDateTo
        '
        Me.lblRptDateTo.AutoSize = True
        Me.lblRptDateTo.Location = New System.Drawing.Point(100, 204)
        Me.lblRptDateTo.Name = "lblRptDateTo"
        Me.lblRptDateTo.Size = New System.Drawing.Size(21, 15)
        Me.lblRptDateTo.TabIndex = 18
        Me.lblRptDateTo.Text = "To"
        '
        'lblRptDateFrom
        '
        Me.lblRptDateFrom.AutoSize = True
        Me.lblRptDateFrom.Location = New System.Drawing.Point(85, 177)
        Me.lblRptDateFrom.Name = "lblRptDateFrom"
        Me.lblRptDateFrom.Size = New System.Drawing.Size(36, 15)
        Me.lblRptDateFrom.TabIndex = 16
        Me.lblRptDateFrom.Text = "From"
        '
        'txtVenNo
        '
        Me.txtVenNo.FormatString = "#"
        Me.txtVenNo.Location = New System.Drawing.Point(127, 147)
        Me.txtVenNo.MaxLength = 5
        Me.txtVenNo.Name = "txtVenNo"
        Me.txtVenNo.Size = New System.Drawing.Size(43, 21)
        Me.txtVenNo.TabIndex = 14
        Me.txtVenNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtVenNo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'picVenLookup
        '
        Me.picVenLookup.BackColor = System.Drawing.Color.Transparent
        Me.picVenLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picVenLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picVenLookup.Location = New System.Drawing.Point(171, 147)
        Me.picVenLookup.Name = "picVenLookup"
        Me.picVenLookup.Size = New System.Drawing.Size(20, 20)
        Me.picVenLookup.TabIndex = 84
        Me.picVenLookup.TabStop = False
        Me.picVenLookup.Tag = "txtVenNo"
        '
        'lblVenNo
        '
        Me.lblVenNo.AutoSize = True
        Me.lblVenNo.BackColor = System.Drawing.Color.Transparent
        Me.lblVenNo.Location = New System.Drawing.Point(53, 150)
        Me.lblVenNo.Name = "lblVenNo"
        Me.lblVenNo.Size = New System.Drawing.Size(68, 15)
        Me.lblVenNo.TabIndex = 13
        Me.lblVenNo.Text = "Vendor No "
        '
        'txtVenName
        '
        Me.txtVenName.BackColor = System.Drawing.Color.LightGray
        Me.txtVenName.Location = New System.Drawing.Point(197, 147)
        Me.txtVenName.Name = "txtVenName"
        Me.txtVenName.ReadOnly = True
        Me.txtVenName.Size = New System.Drawing.Size(166, 21)
        Me.txtVenName.TabIndex = 15
        Me.txtVenName.TabStop = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(300, 234)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 21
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
        Me.btnOK.Location = New System.Drawing.Point(219, 234)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 20
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmAPRptChkReg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(387, 273)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtVenName)
        Me.Controls.Add(Me.txtVenNo)
        Me.Controls.Add(Me.picVenLookup)
        Me.Controls.Add(Me.lblVenNo)
        Me.Controls.Add(Me.txtChkAcctName)
        Me.Controls.Add(Me.txtChkAcctNo)
        Me.Controls.Add(Me.cboVendorType)
        Me.Controls.Add(Me.lblVendorType)
        Me.Controls.Add(Me.picChkAcctLookup)
        Me.Controls.Add(Me.txtRptDateTo)
        Me.Controls.Add(Me.txtRptDateFrom)
        Me.Controls.Add(Me.lblRptDateTo)
        Me.Controls.Add(Me.lblRptDateFrom)
        Me.Controls.Add(Me.lblChkAcct)
        Me.Controls.Add(Me.txtChkTo)
        Me.Controls.Add(Me.lblChkTo)
        Me.Controls.Add(Me.cboRptType)
        Me.Controls.Add(Me.lblRptType)
        Me.Controls.Add(Me.txtChkFrom)
        Me.Controls.Add(Me.lblChkFrom)
        Me.Controls.Add(Me.cboReportsDest)
        Me.Controls.Add(Me.lblReportsDest)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAPRptChkReg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Check Register Report"
        CType(Me.picChkAcctLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picVenLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtChkTo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblChkTo As System.Windows.Forms.Label
    Friend WithEvents cboRptType As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblRptType As System.Windows.Forms.Label
    Friend WithEvents txtChkFrom As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblChkFrom As System.Windows.Forms.Label
    Friend WithEvents cboReportsDest As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblReportsDest As System.Windows.Forms.Label
    Friend WithEvents lblChkAcct As System.Windows.Forms.Label
    Friend WithEvents txtChkAcctName As System.Windows.Forms.TextBox
    Friend WithEvents txtChkAcctNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents cboVendorType As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblVendorType As System.Windows.Forms.Label
    Friend WithEvents picChkAcctLookup As System.Windows.Forms.PictureBox
    Friend WithEvents txtRptDateTo As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents txtRptDateFrom As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents lblRptDateTo As System.Windows.Forms.Label
    Friend WithEvents lblRptDateFrom As System.Windows.Forms.Label
    Friend WithEvents txtVenNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents picVenLookup As System.Windows.Forms.PictureBox
    Friend WithEvents lblVenNo As System.Windows.Forms.Label
    Friend WithEvents txtVenName As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
