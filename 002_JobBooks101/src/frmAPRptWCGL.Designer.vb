<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAPRptWCGL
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
        Dim UIComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem9 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem10 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem11 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem12 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem13 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem14 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        UIComboBoxItem2 = New Janus.Windows.EditControls.UIComboBoxItem
        UIComboBoxItem3 = New Janus.Windows.EditControls.UIComboBoxItem
        UIComboBoxItem4 = New Janus.Windows.EditControls.UIComboBoxItem
        UIComboBoxItem5 = New Janus.Windows.EditControls.UIComboBoxItem
        UIComboBoxItem6 = New Janus.Windows.EditControls.UIComboBoxItem
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAPRptWCGL))
        Me.cboVendorType = New Janus.Windows.EditControls.UIComboBox
        Me.lblVendorType = New System.Windows.Forms.Label
        Me.lblOnlyGL = New System.Windows.Forms.Label
        Me.chkbxOnlyGL = New Janus.Windows.EditControls.UICheckBox
        Me.lblOnlyWC = New System.Windows.Forms.Label
        Me.lbl1099 = New System.Windows.Forms.Label
        Me.chkbxOnlyWC = New Janus.Windows.EditControls.UICheckBox
        Me.chkbx1099 = New Janus.Windows.EditControls.UICheckBox
        Me.cboOrderBy = New Janus.Windows.EditControls.UIComboBox
        Me.lblOrderBy = New System.Windows.Forms.Label
        Me.cboReportsDest = New Janus.Windows.EditControls.UIComboBox
        Me.lblReportsDest = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.txtRptWCTo = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.txtRptWCFrom = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.lblRptWCTo = New System.Windows.Forms.Label
        Me.lblRptWCFrom = New System.Windows.Forms.Label
        Me.txtRptGLTo = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.txtRptGLFrom = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.lblRptGLTo = New System.Windows.Forms.Label
        Me.lblRptGLFrom = New System.Windows.Forms.Label
        Me.txtPaymentTo = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.txtPaymentFrom = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.lblPaymentTo = New System.Windows.Forms.Label
        Me.lblPaymentFrom = New System.Windows.Forms.Label
        Me.lblWCExpDate = New System.Windows.Forms.Label
        Me.lblGLExpDate = New System.Windows.Forms.Label
        Me.lblPaymentDate = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'cboVendorType
        '
        Me.cboVendorType.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem1.FormatStyle.Alpha = 0
        UIComboBoxItem1.IsSeparator = False
        UIComboBoxItem1.Text = "All"
        UIComboBoxItem7.FormatStyle.Alpha = 0
        UIComboBoxItem7.IsSeparator = False
        UIComboBoxItem7.Text = "Subcontractor"
        UIComboBoxItem8.FormatStyle.Alpha = 0
        UIComboBoxItem8.IsSeparator = False
        UIComboBoxItem8.Text = "Supplier"
        UIComboBoxItem9.FormatStyle.Alpha = 0
        UIComboBoxItem9.IsSeparator = False
        UIComboBoxItem9.Text = "Overhead"
        UIComboBoxItem10.FormatStyle.Alpha = 0
        UIComboBoxItem10.IsSeparator = False
        UIComboBoxItem10.Text = "Other"
        Me.cboVendorType.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem1, UIComboBoxItem7, UIComboBoxItem8, UIComboBoxItem9, UIComboBoxItem10})
        Me.cboVendorType.Location = New System.Drawing.Point(188, 66)
        Me.cboVendorType.Name = "cboVendorType"
        Me.cboVendorType.Size = New System.Drawing.Size(159, 21)
        Me.cboVendorType.TabIndex = 2
        Me.cboVendorType.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'lblVendorType
        '
        Me.lblVendorType.AutoSize = True
        Me.lblVendorType.BackColor = System.Drawing.Color.Transparent
        Me.lblVendorType.Location = New System.Drawing.Point(107, 69)
        Me.lblVendorType.Name = "lblVendorType"
        Me.lblVendorType.Size = New System.Drawing.Size(75, 15)
        Me.lblVendorType.TabIndex = 24
        Me.lblVendorType.Text = "Vendor Type"
        '
        'lblOnlyGL
        '
        Me.lblOnlyGL.AutoSize = True
        Me.lblOnlyGL.BackColor = System.Drawing.Color.Transparent
        Me.lblOnlyGL.Location = New System.Drawing.Point(24, 173)
        Me.lblOnlyGL.Name = "lblOnlyGL"
        Me.lblOnlyGL.Size = New System.Drawing.Size(158, 15)
        Me.lblOnlyGL.TabIndex = 26
        Me.lblOnlyGL.Text = "Only Vendors with Gen Liab"
        '
        'chkbxOnlyGL
        '
        Me.chkbxOnlyGL.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkbxOnlyGL.ImageAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Far
        Me.chkbxOnlyGL.Location = New System.Drawing.Point(188, 174)
        Me.chkbxOnlyGL.Name = "chkbxOnlyGL"
        Me.chkbxOnlyGL.Size = New System.Drawing.Size(14, 13)
        Me.chkbxOnlyGL.TabIndex = 7
        Me.chkbxOnlyGL.TextVerticalAlignment = Janus.Windows.EditControls.TextAlignment.Far
        Me.chkbxOnlyGL.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'lblOnlyWC
        '
        Me.lblOnlyWC.AutoSize = True
        Me.lblOnlyWC.BackColor = System.Drawing.Color.Transparent
        Me.lblOnlyWC.Location = New System.Drawing.Point(16, 121)
        Me.lblOnlyWC.Name = "lblOnlyWC"
        Me.lblOnlyWC.Size = New System.Drawing.Size(166, 15)
        Me.lblOnlyWC.TabIndex = 22
        Me.lblOnlyWC.Text = "Only Vendors with Wrk Comp"
        '
        'lbl1099
        '
        Me.lbl1099.AutoSize = True
        Me.lbl1099.BackColor = System.Drawing.Color.Transparent
        Me.lbl1099.Location = New System.Drawing.Point(12, 95)
        Me.lbl1099.Name = "lbl1099"
        Me.lbl1099.Size = New System.Drawing.Size(170, 15)
        Me.lbl1099.TabIndex = 20
        Me.lbl1099.Text = "Only Vendors receiving 1099s"
        '
        'chkbxOnlyWC
        '
        Me.chkbxOnlyWC.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkbxOnlyWC.ImageAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Far
        Me.chkbxOnlyWC.Location = New System.Drawing.Point(188, 122)
        Me.chkbxOnlyWC.Name = "chkbxOnlyWC"
        Me.chkbxOnlyWC.Size = New System.Drawing.Size(14, 13)
        Me.chkbxOnlyWC.TabIndex = 4
        Me.chkbxOnlyWC.TextVerticalAlignment = Janus.Windows.EditControls.TextAlignment.Far
        Me.chkbxOnlyWC.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkbx1099
        '
        Me.chkbx1099.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkbx1099.Location = New System.Drawing.Point(188, 96)
        Me.chkbx1099.Name = "chkbx1099"
        Me.chkbx1099.Size = New System.Drawing.Size(14, 13)
        Me.chkbx1099.TabIndex = 3
        Me.chkbx1099.TextVerticalAlignment = Janus.Windows.EditControls.TextAlignment.Far
        Me.chkbx1099.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cboOrderBy
        '
        Me.cboOrderBy.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem11.FormatStyle.Alpha = 0
        UIComboBoxItem11.IsSeparator = False
        UIComboBoxItem11.Text = "Exp. Date"
        UIComboBoxItem12.FormatStyle.Alpha = 0
        UIComboBoxItem12.IsSeparator = False
        UIComboBoxItem12.Text = "Vendor Name"
        UIComboBoxItem13.FormatStyle.Alpha = 0
        UIComboBoxItem13.IsSeparator = False
        UIComboBoxItem13.Text = "Vendor Number"
        Me.cboOrderBy.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem11, UIComboBoxItem12, UIComboBoxItem13})
        Me.cboOrderBy.Location = New System.Drawing.Point(188, 40)
        Me.cboOrderBy.Name = "cboOrderBy"
        Me.cboOrderBy.Size = New System.Drawing.Size(159, 21)
        Me.cboOrderBy.TabIndex = 1
        Me.cboOrderBy.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'lblOrderBy
        '
        Me.lblOrderBy.AutoSize = True
        Me.lblOrderBy.BackColor = System.Drawing.Color.Transparent
        Me.lblOrderBy.Location = New System.Drawing.Point(128, 43)
        Me.lblOrderBy.Name = "lblOrderBy"
        Me.lblOrderBy.Size = New System.Drawing.Size(54, 15)
        Me.lblOrderBy.TabIndex = 18
        Me.lblOrderBy.Text = "Order By"
        '
        'cboReportsDest
        '
        Me.cboReportsDest.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem14.FormatStyle.Alpha = 0
        UIComboBoxItem14.IsSeparator = False
        UIComboBoxItem14.Text = "Preview"
        UIComboBoxItem14.Value = CType(0, Short)
        UIComboBoxItem2.FormatStyle.Alpha = 0
        UIComboBoxItem2.IsSeparator = False
        UIComboBoxItem2.Text = "Print"
        UIComboBoxItem2.Value = CType(1, Short)
        UIComboBoxItem3.FormatStyle.Alpha = 0
        UIComboBoxItem3.IsSeparator = False
        UIComboBoxItem3.Text = "Adobe PDF"
        UIComboBoxItem3.Value = CType(2, Short)
        UIComboBoxItem4.FormatStyle.Alpha = 0
        UIComboBoxItem4.IsSeparator = False
        UIComboBoxItem4.Text = "MS Word"
        UIComboBoxItem4.Value = CType(3, Short)
        UIComboBoxItem5.FormatStyle.Alpha = 0
        UIComboBoxItem5.IsSeparator = False
        UIComboBoxItem5.Text = "MS Excel"
        UIComboBoxItem5.Value = CType(4, Short)
        UIComboBoxItem6.FormatStyle.Alpha = 0
        UIComboBoxItem6.IsSeparator = False
        UIComboBoxItem6.Text = "HTML"
        UIComboBoxItem6.Value = CType(5, Short)
        Me.cboReportsDest.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem14, UIComboBoxItem2, UIComboBoxItem3, UIComboBoxItem4, UIComboBoxItem5, UIComboBoxItem6})
        Me.cboReportsDest.Location = New System.Drawing.Point(188, 14)
        Me.cboReportsDest.Name = "cboReportsDest"
        Me.cboReportsDest.Size = New System.Drawing.Size(159, 21)
        Me.cboReportsDest.TabIndex = 0
        Me.cboReportsDest.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'lblReportsDest
        '
        Me.lblReportsDest.AutoSize = True
        Me.lblReportsDest.Location = New System.Drawing.Point(112, 17)
        Me.lblReportsDest.Name = "lblReportsDest"
        Me.lblReportsDest.Size = New System.Drawing.Size(70, 15)
        Me.lblReportsDest.TabIndex = 16
        Me.lblReportsDest.Text = "Destination"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(388, 259)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 13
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
        Me.btnOK.Location = New System.Drawing.Point(307, 259)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 12
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'txtRptWCTo
        '
        Me.txtRptWCTo.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.txtRptWCTo.Location = New System.Drawing.Point(361, 144)
        Me.txtRptWCTo.Name = "txtRptWCTo"
        Me.txtRptWCTo.ShowNullButton = True
        Me.txtRptWCTo.Size = New System.Drawing.Size(100, 21)
        Me.txtRptWCTo.TabIndex = 6
        Me.txtRptWCTo.Value = New Date(1, 2, 1, 0, 0, 0, 0)
        Me.txtRptWCTo.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'txtRptWCFrom
        '
        Me.txtRptWCFrom.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.txtRptWCFrom.Location = New System.Drawing.Point(227, 144)
        Me.txtRptWCFrom.Name = "txtRptWCFrom"
        Me.txtRptWCFrom.ShowNullButton = True
        Me.txtRptWCFrom.Size = New System.Drawing.Size(100, 21)
        Me.txtRptWCFrom.TabIndex = 5
        Me.txtRptWCFrom.Value = New Date(1, 2, 1, 0, 0, 0, 0)
        Me.txtRptWCFrom.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'lblRptWCTo
        '
        Me.lblRptWCTo.AutoSize = True
        Me.lblRptWCTo.Location = New System.Drawing.Point(335, 147)
        Me.lblRptWCTo.Name = "lblRptWCTo"
        Me.lblRptWCTo.Size = New System.Drawing.Size(21, 15)
        Me.lblRptWCTo.TabIndex = 32
        Me.lblRptWCTo.Text = "To"
        '
        'lblRptWCFrom
        '
        Me.lblRptWCFrom.AutoSize = True
        Me.lblRptWCFrom.Location = New System.Drawing.Point(188, 147)
        Me.lblRptWCFrom.Name = "lblRptWCFrom"
        Me.lblRptWCFrom.Size = New System.Drawing.Size(36, 15)
        Me.lblRptWCFrom.TabIndex = 30
        Me.lblRptWCFrom.Text = "From"
        '
        'txtRptGLTo
        '
        Me.txtRptGLTo.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.txtRptGLTo.Location = New System.Drawing.Point(361, 196)
        Me.txtRptGLTo.Name = "txtRptGLTo"
        Me.txtRptGLTo.ShowNullButton = True
        Me.txtRptGLTo.Size = New System.Drawing.Size(100, 21)
        Me.txtRptGLTo.TabIndex = 9
        Me.txtRptGLTo.Value = New Date(1, 2, 1, 0, 0, 0, 0)
        Me.txtRptGLTo.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'txtRptGLFrom
        '
        Me.txtRptGLFrom.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.txtRptGLFrom.Location = New System.Drawing.Point(227, 196)
        Me.txtRptGLFrom.Name = "txtRptGLFrom"
        Me.txtRptGLFrom.ShowNullButton = True
        Me.txtRptGLFrom.Size = New System.Drawing.Size(100, 21)
        Me.txtRptGLFrom.TabIndex = 8
        Me.txtRptGLFrom.Value = New Date(1, 2, 1, 0, 0, 0, 0)
        Me.txtRptGLFrom.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'lblRptGLTo
        '
        Me.lblRptGLTo.AutoSize = True
        Me.lblRptGLTo.Location = New System.Drawing.Point(335, 199)
        Me.lblRptGLTo.Name = "lblRptGLTo"
        Me.lblRptGLTo.Size = New System.Drawing.Size(21, 15)
        Me.lblRptGLTo.TabIndex = 36
        Me.lblRptGLTo.Text = "To"
        '
        'lblRptGLFrom
        '
        Me.lblRptGLFrom.AutoSize = True
        Me.lblRptGLFrom.Location = New System.Drawing.Point(188, 199)
        Me.lblRptGLFrom.Name = "lblRptGLFrom"
        Me.lblRptGLFrom.Size = New System.Drawing.Size(36, 15)
        Me.lblRptGLFrom.TabIndex = 34
        Me.lblRptGLFrom.Text = "From"
        '
        'txtPaymentTo
        '
        Me.txtPaymentTo.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.txtPaymentTo.Location = New System.Drawing.Point(361, 222)
        Me.txtPaymentTo.Name = "txtPaymentTo"
        Me.txtPaymentTo.ShowNullButton = True
        Me.txtPaymentTo.Size = New System.Drawing.Size(100, 21)
        Me.txtPaymentTo.TabIndex = 11
        Me.txtPaymentTo.Value = New Date(1, 2, 1, 0, 0, 0, 0)
        Me.txtPaymentTo.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'txtPaymentFrom
        '
        Me.txtPaymentFrom.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.txtPaymentFrom.Location = New System.Drawing.Point(227, 222)
        Me.txtPaymentFrom.Name = "txtPaymentFrom"
        Me.txtPaymentFrom.ShowNullButton = True
        Me.txtPaymentFrom.Size = New System.Drawing.Size(100, 21)
        Me.txtPaymentFrom.TabIndex = 10
        Me.txtPaymentFrom.Value = New Date(1, 2, 1, 0, 0, 0, 0)
        Me.txtPaymentFrom.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'lblPaymentTo
        '
        Me.lblPaymentTo.AutoSize = True
        Me.lblPaymentTo.Location = New System.Drawing.Point(335, 225)
        Me.lblPaymentTo.Name = "lblPaymentTo"
        Me.lblPaymentTo.Size = New System.Drawing.Size(21, 15)
        Me.lblPaymentTo.TabIndex = 40
        Me.lblPaymentTo.Text = "To"
        '
        'lblPaymentFrom
        '
        Me.lblPaymentFrom.AutoSize = True
        Me.lblPaymentFrom.Location = New System.Drawing.Point(188, 225)
        Me.lblPaymentFrom.Name = "lblPaymentFrom"
        Me.lblPaymentFrom.Size = New System.Drawing.Size(36, 15)
        Me.lblPaymentFrom.TabIndex = 38
        Me.lblPaymentFrom.Text = "From"
        '
        'lblWCExpDate
        '
        Me.lblWCExpDate.AutoSize = True
        Me.lblWCExpDate.BackColor = System.Drawing.Color.Transparent
        Me.lblWCExpDate.Location = New System.Drawing.Point(40, 147)
        Me.lblWCExpDate.Name = "lblWCExpDate"
        Me.lblWCExpDate.Size = New System.Drawing.Size(142, 15)
        Me.lblWCExpDate.TabIndex = 42
        Me.lblWCExpDate.Text = "Workers Comp Exp Date"
        '
        'lblGLExpDate
        '
        Me.lblGLExpDate.AutoSize = True
        Me.lblGLExpDate.BackColor = System.Drawing.Color.Transparent
        Me.lblGLExpDate.Location = New System.Drawing.Point(73, 199)
        Me.lblGLExpDate.Name = "lblGLExpDate"
        Me.lblGLExpDate.Size = New System.Drawing.Size(109, 15)
        Me.lblGLExpDate.TabIndex = 43
        Me.lblGLExpDate.Text = "Gen Liab Exp Date"
        '
        'lblPaymentDate
        '
        Me.lblPaymentDate.AutoSize = True
        Me.lblPaymentDate.BackColor = System.Drawing.Color.Transparent
        Me.lblPaymentDate.Location = New System.Drawing.Point(91, 225)
        Me.lblPaymentDate.Name = "lblPaymentDate"
        Me.lblPaymentDate.Size = New System.Drawing.Size(91, 15)
        Me.lblPaymentDate.TabIndex = 44
        Me.lblPaymentDate.Text = "Payment Dates"
        '
        'frmAPRptWCGL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(475, 298)
        Me.Controls.Add(Me.lblPaymentDate)
        Me.Controls.Add(Me.lblGLExpDate)
        Me.Controls.Add(Me.lblWCExpDate)
        Me.Controls.Add(Me.txtPaymentTo)
        Me.Controls.Add(Me.txtPaymentFrom)
        Me.Controls.Add(Me.lblPaymentTo)
        Me.Controls.Add(Me.lblPaymentFrom)
        Me.Controls.Add(Me.txtRptGLTo)
        Me.Controls.Add(Me.txtRptGLFrom)
        Me.Controls.Add(Me.lblRptGLTo)
        Me.Controls.Add(Me.lblRptGLFrom)
        Me.Controls.Add(Me.txtRptWCTo)
        Me.Controls.Add(Me.txtRptWCFrom)
        Me.Controls.Add(Me.lblRptWCTo)
        Me.Controls.Add(Me.lblRptWCFrom)
        Me.Controls.Add(Me.cboVendorType)
        Me.Controls.Add(Me.lblVendorType)
        Me.Controls.Add(Me.lblOnlyGL)
        Me.Controls.Add(Me.chkbxOnlyGL)
        Me.Controls.Add(Me.lblOnlyWC)
        Me.Controls.Add(Me.lbl1099)
        Me.Controls.Add(Me.chkbxOnlyWC)
        Me.Controls.Add(Me.chkbx1099)
        Me.Controls.Add(Me.cboOrderBy)
        Me.Controls.Add(Me.lblOrderBy)
        Me.Controls.Add(Me.cboReportsDest)
        Me.Controls.Add(Me.lblReportsDest)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAPRptWCGL"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmAPRptWCGL"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboVendorType As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblVendorType As System.Windows.Forms.Label
    Friend WithEvents lblOnlyGL As System.Windows.Forms.Label
    Friend WithEvents chkbxOnlyGL As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents lblOnlyWC As System.Windows.Forms.Label
    Friend WithEvents lbl1099 As System.Windows.Forms.Label
    Friend WithEvents chkbxOnlyWC As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkbx1099 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents cboOrderBy As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblOrderBy As System.Windows.Forms.Label
    Friend WithEvents cboReportsDest As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblReportsDest As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents txtRptWCTo As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents txtRptWCFrom As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents lblRptWCTo As System.Windows.Forms.Label
    Friend WithEvents lblRptWCFrom As System.Windows.Forms.Label
    Friend WithEvents txtRptGLTo As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents txtRptGLFrom As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents lblRptGLTo As System.Windows.Forms.Label
    Friend WithEvents lblRptGLFrom As System.Windows.Forms.Label
    Friend WithEvents txtPaymentTo As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents txtPaymentFrom As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents lblPaymentTo As System.Windows.Forms.Label
    Friend WithEvents lblPaymentFrom As System.Windows.Forms.Label
    Friend WithEvents lblWCExpDate As System.Windows.Forms.Label
    Friend WithEvents lblGLExpDate As System.Windows.Forms.Label
    Friend WithEvents lblPaymentDate As System.Windows.Forms.Label
End Class
