<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAPRptVenLst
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAPRptVenLst))
        Dim UIComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem14 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem9 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem10 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem11 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem12 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem13 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem15 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem16 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem17 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem18 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem19 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Me.lblYTDPurchases = New System.Windows.Forms.Label
        Me.lbl1099 = New System.Windows.Forms.Label
        Me.chkbxYTDPurch = New Janus.Windows.EditControls.UICheckBox
        Me.chkbx1099 = New Janus.Windows.EditControls.UICheckBox
        Me.cboOrderBy = New Janus.Windows.EditControls.UIComboBox
        Me.lblOrderBy = New System.Windows.Forms.Label
        Me.cboRptType = New Janus.Windows.EditControls.UIComboBox
        Me.lblRptType = New System.Windows.Forms.Label
        Me.cboReportsDest = New Janus.Windows.EditControls.UIComboBox
        Me.lblReportsDest = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.lblOnlyName = New System.Windows.Forms.Label
        Me.chkbxOnlyName = New Janus.Windows.EditControls.UICheckBox
        Me.cboVendorType = New Janus.Windows.EditControls.UIComboBox
        Me.lblVendorType = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblYTDPurchases
        '
        Me.lblYTDPurchases.AutoSize = True
        Me.lblYTDPurchases.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDPurchases.Location = New System.Drawing.Point(33, 111)
        Me.lblYTDPurchases.Name = "lblYTDPurchases"
        Me.lblYTDPurchases.Size = New System.Drawing.Size(145, 15)
        Me.lblYTDPurchases.TabIndex = 8
        Me.lblYTDPurchases.Text = "Only with YTD Purchases"
        '
        'lbl1099
        '
        Me.lbl1099.AutoSize = True
        Me.lbl1099.BackColor = System.Drawing.Color.Transparent
        Me.lbl1099.Location = New System.Drawing.Point(8, 92)
        Me.lbl1099.Name = "lbl1099"
        Me.lbl1099.Size = New System.Drawing.Size(170, 15)
        Me.lbl1099.TabIndex = 6
        Me.lbl1099.Text = "Only Vendors receiving 1099s"
        '
        'chkbxYTDPurch
        '
        Me.chkbxYTDPurch.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkbxYTDPurch.ImageAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Near
        Me.chkbxYTDPurch.Location = New System.Drawing.Point(184, 112)
        Me.chkbxYTDPurch.Name = "chkbxYTDPurch"
        Me.chkbxYTDPurch.Size = New System.Drawing.Size(14, 13)
        Me.chkbxYTDPurch.TabIndex = 4
        Me.chkbxYTDPurch.TextVerticalAlignment = Janus.Windows.EditControls.TextAlignment.Near
        Me.chkbxYTDPurch.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkbx1099
        '
        Me.chkbx1099.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkbx1099.Location = New System.Drawing.Point(184, 93)
        Me.chkbx1099.Name = "chkbx1099"
        Me.chkbx1099.Size = New System.Drawing.Size(14, 13)
        Me.chkbx1099.TabIndex = 3
        Me.chkbx1099.TextVerticalAlignment = Janus.Windows.EditControls.TextAlignment.Near
        Me.chkbx1099.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cboOrderBy
        '
        Me.cboOrderBy.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem1.FormatStyle.Alpha = 0
        UIComboBoxItem1.IsSeparator = False
        UIComboBoxItem1.Text = "Vendor Name"
        UIComboBoxItem14.FormatStyle.Alpha = 0
        UIComboBoxItem14.IsSeparator = False
        UIComboBoxItem14.Text = "Vendor Number"
        Me.cboOrderBy.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem1, UIComboBoxItem14})
        Me.cboOrderBy.Location = New System.Drawing.Point(184, 66)
        Me.cboOrderBy.Name = "cboOrderBy"
        Me.cboOrderBy.Size = New System.Drawing.Size(159, 21)
        Me.cboOrderBy.TabIndex = 2
        Me.cboOrderBy.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'lblOrderBy
        '
        Me.lblOrderBy.AutoSize = True
        Me.lblOrderBy.BackColor = System.Drawing.Color.Transparent
        Me.lblOrderBy.Location = New System.Drawing.Point(124, 69)
        Me.lblOrderBy.Name = "lblOrderBy"
        Me.lblOrderBy.Size = New System.Drawing.Size(54, 15)
        Me.lblOrderBy.TabIndex = 4
        Me.lblOrderBy.Text = "Order By"
        '
        'cboRptType
        '
        Me.cboRptType.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem2.FormatStyle.Alpha = 0
        UIComboBoxItem2.IsSeparator = False
        UIComboBoxItem2.Text = "Vendor List"
        UIComboBoxItem3.FormatStyle.Alpha = 0
        UIComboBoxItem3.IsSeparator = False
        UIComboBoxItem3.Text = "Vendor Activity"
        UIComboBoxItem4.FormatStyle.Alpha = 0
        UIComboBoxItem4.IsSeparator = False
        UIComboBoxItem4.Text = "Telephone Book"
        UIComboBoxItem5.FormatStyle.Alpha = 0
        UIComboBoxItem5.IsSeparator = False
        UIComboBoxItem5.Text = "Vendor Profile"
        UIComboBoxItem6.FormatStyle.Alpha = 0
        UIComboBoxItem6.IsSeparator = False
        UIComboBoxItem6.Text = "Card List"
        UIComboBoxItem7.FormatStyle.Alpha = 0
        UIComboBoxItem7.IsSeparator = False
        UIComboBoxItem7.Text = "Label 5160"
        UIComboBoxItem8.FormatStyle.Alpha = 0
        UIComboBoxItem8.IsSeparator = False
        UIComboBoxItem8.Text = "Label 5162"
        UIComboBoxItem9.FormatStyle.Alpha = 0
        UIComboBoxItem9.IsSeparator = False
        UIComboBoxItem9.Text = "Label 5366"
        UIComboBoxItem10.FormatStyle.Alpha = 0
        UIComboBoxItem10.IsSeparator = False
        UIComboBoxItem10.Text = "Label 5385"
        Me.cboRptType.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem2, UIComboBoxItem3, UIComboBoxItem4, UIComboBoxItem5, UIComboBoxItem6, UIComboBoxItem7, UIComboBoxItem8, UIComboBoxItem9, UIComboBoxItem10})
        Me.cboRptType.Location = New System.Drawing.Point(184, 39)
        Me.cboRptType.Name = "cboRptType"
        Me.cboRptType.Size = New System.Drawing.Size(159, 21)
        Me.cboRptType.TabIndex = 1
        Me.cboRptType.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'lblRptType
        '
        Me.lblRptType.AutoSize = True
        Me.lblRptType.Location = New System.Drawing.Point(105, 42)
        Me.lblRptType.Name = "lblRptType"
        Me.lblRptType.Size = New System.Drawing.Size(73, 15)
        Me.lblRptType.TabIndex = 0
        Me.lblRptType.Text = "Report Type"
        '
        'cboReportsDest
        '
        Me.cboReportsDest.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem11.FormatStyle.Alpha = 0
        UIComboBoxItem11.IsSeparator = False
        UIComboBoxItem11.Text = "Preview"
        UIComboBoxItem11.Value = CType(0, Short)
        UIComboBoxItem12.FormatStyle.Alpha = 0
        UIComboBoxItem12.IsSeparator = False
        UIComboBoxItem12.Text = "Print"
        UIComboBoxItem12.Value = CType(1, Short)
        UIComboBoxItem13.FormatStyle.Alpha = 0
        UIComboBoxItem13.IsSeparator = False
        UIComboBoxItem13.Text = "Adobe PDF"
        UIComboBoxItem13.Value = CType(2, Short)
        UIComboBoxItem15.FormatStyle.Alpha = 0
        UIComboBoxItem15.IsSeparator = False
        UIComboBoxItem15.Text = "MS Word"
        UIComboBoxItem15.Value = CType(3, Short)
        UIComboBoxItem16.FormatStyle.Alpha = 0
        UIComboBoxItem16.IsSeparator = False
        UIComboBoxItem16.Text = "MS Excel"
        UIComboBoxItem16.Value = CType(4, Short)
        UIComboBoxItem17.FormatStyle.Alpha = 0
        UIComboBoxItem17.IsSeparator = False
        UIComboBoxItem17.Text = "HTML"
        UIComboBoxItem17.Value = CType(5, Short)
        Me.cboReportsDest.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem11, UIComboBoxItem12, UIComboBoxItem13, UIComboBoxItem15, UIComboBoxItem16, UIComboBoxItem17})
        Me.cboReportsDest.Location = New System.Drawing.Point(184, 12)
        Me.cboReportsDest.Name = "cboReportsDest"
        Me.cboReportsDest.Size = New System.Drawing.Size(159, 21)
        Me.cboReportsDest.TabIndex = 0
        Me.cboReportsDest.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'lblReportsDest
        '
        Me.lblReportsDest.AutoSize = True
        Me.lblReportsDest.Location = New System.Drawing.Point(108, 16)
        Me.lblReportsDest.Name = "lblReportsDest"
        Me.lblReportsDest.Size = New System.Drawing.Size(70, 15)
        Me.lblReportsDest.TabIndex = 2
        Me.lblReportsDest.Text = "Destination"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(275, 179)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 8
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
        Me.btnOK.Location = New System.Drawing.Point(194, 179)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 7
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'lblOnlyName
        '
        Me.lblOnlyName.AutoSize = True
        Me.lblOnlyName.BackColor = System.Drawing.Color.Transparent
        Me.lblOnlyName.Location = New System.Drawing.Point(52, 157)
        Me.lblOnlyName.Name = "lblOnlyName"
        Me.lblOnlyName.Size = New System.Drawing.Size(126, 15)
        Me.lblOnlyName.TabIndex = 12
        Me.lblOnlyName.Text = "Only Name on Labels"
        '
        'chkbxOnlyName
        '
        Me.chkbxOnlyName.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkbxOnlyName.ImageAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Near
        Me.chkbxOnlyName.Location = New System.Drawing.Point(184, 158)
        Me.chkbxOnlyName.Name = "chkbxOnlyName"
        Me.chkbxOnlyName.Size = New System.Drawing.Size(14, 13)
        Me.chkbxOnlyName.TabIndex = 6
        Me.chkbxOnlyName.TextVerticalAlignment = Janus.Windows.EditControls.TextAlignment.Near
        Me.chkbxOnlyName.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cboVendorType
        '
        Me.cboVendorType.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem18.FormatStyle.Alpha = 0
        UIComboBoxItem18.IsSeparator = False
        UIComboBoxItem18.Text = "All"
        UIComboBoxItem19.FormatStyle.Alpha = 0
        UIComboBoxItem19.IsSeparator = False
        UIComboBoxItem19.Text = "Subcontractor"
        Dim UIComboBoxItem20 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        UIComboBoxItem20.FormatStyle.Alpha = 0
        UIComboBoxItem20.IsSeparator = False
        UIComboBoxItem20.Text = "Supplier"
        Dim UIComboBoxItem21 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        UIComboBoxItem21.FormatStyle.Alpha = 0
        UIComboBoxItem21.IsSeparator = False
        UIComboBoxItem21.Text = "Overhead"
        Dim UIComboBoxItem22 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        UIComboBoxItem22.FormatStyle.Alpha = 0
        UIComboBoxItem22.IsSeparator = False
        UIComboBoxItem22.Text = "Other"
        Me.cboVendorType.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem18, UIComboBoxItem19, UIComboBoxItem20, UIComboBoxItem21, UIComboBoxItem22})
        Me.cboVendorType.Location = New System.Drawing.Point(184, 131)
        Me.cboVendorType.Name = "cboVendorType"
        Me.cboVendorType.Size = New System.Drawing.Size(159, 21)
        Me.cboVendorType.TabIndex = 5
        Me.cboVendorType.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'lblVendorType
        '
        Me.lblVendorType.AutoSize = True
        Me.lblVendorType.BackColor = System.Drawing.Color.Transparent
        Me.lblVendorType.Location = New System.Drawing.Point(103, 134)
        Me.lblVendorType.Name = "lblVendorType"
        Me.lblVendorType.Size = New System.Drawing.Size(75, 15)
        Me.lblVendorType.TabIndex = 10
        Me.lblVendorType.Text = "Vendor Type"
        '
        'frmAPRptVenLst
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(366, 221)
        Me.Controls.Add(Me.cboVendorType)
        Me.Controls.Add(Me.lblVendorType)
        Me.Controls.Add(Me.lblOnlyName)
        Me.Controls.Add(Me.chkbxOnlyName)
        Me.Controls.Add(Me.lblYTDPurchases)
        Me.Controls.Add(Me.lbl1099)
        Me.Controls.Add(Me.chkbxYTDPurch)
        Me.Controls.Add(Me.chkbx1099)
        Me.Controls.Add(Me.cboOrderBy)
        Me.Controls.Add(Me.lblOrderBy)
        Me.Controls.Add(Me.cboRptType)
        Me.Controls.Add(Me.lblRptType)
        Me.Controls.Add(Me.cboReportsDest)
        Me.Controls.Add(Me.lblReportsDest)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAPRptVenLst"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vendor List Report"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblYTDPurchases As System.Windows.Forms.Label
    Friend WithEvents lbl1099 As System.Windows.Forms.Label
    Friend WithEvents chkbxYTDPurch As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkbx1099 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents cboOrderBy As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblOrderBy As System.Windows.Forms.Label
    Friend WithEvents cboRptType As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblRptType As System.Windows.Forms.Label
    Friend WithEvents cboReportsDest As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblReportsDest As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblOnlyName As System.Windows.Forms.Label
    Friend WithEvents chkbxOnlyName As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents cboVendorType As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblVendorType As System.Windows.Forms.Label
End Class
