<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAPRpt1099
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAPRpt1099))
        Dim UIComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Me.txtVenTo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtVenFrom = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.picVenLookup = New System.Windows.Forms.PictureBox
        Me.lblVenTo = New System.Windows.Forms.Label
        Me.txtYear = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblVenFrom = New System.Windows.Forms.Label
        Me.lblYear = New System.Windows.Forms.Label
        Me.cboReportsDest = New Janus.Windows.EditControls.UIComboBox
        Me.lblReportsDest = New System.Windows.Forms.Label
        Me.cboRptType = New Janus.Windows.EditControls.UIComboBox
        Me.lblRptType = New System.Windows.Forms.Label
        Me.txtRptDollLimit = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblRptDollLimit = New System.Windows.Forms.Label
        Me.lblFedId = New System.Windows.Forms.Label
        Me.txtFedId = New System.Windows.Forms.TextBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.picVenLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtVenTo
        '
        Me.txtVenTo.FormatString = "#0"
        Me.txtVenTo.Location = New System.Drawing.Point(239, 147)
        Me.txtVenTo.MaxLength = 5
        Me.txtVenTo.Name = "txtVenTo"
        Me.txtVenTo.Size = New System.Drawing.Size(55, 21)
        Me.txtVenTo.TabIndex = 15
        Me.txtVenTo.Text = "0"
        Me.txtVenTo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtVenTo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtVenFrom
        '
        Me.txtVenFrom.FormatString = "#0"
        Me.txtVenFrom.Location = New System.Drawing.Point(145, 147)
        Me.txtVenFrom.MaxLength = 5
        Me.txtVenFrom.Name = "txtVenFrom"
        Me.txtVenFrom.Size = New System.Drawing.Size(55, 21)
        Me.txtVenFrom.TabIndex = 13
        Me.txtVenFrom.Text = "0"
        Me.txtVenFrom.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtVenFrom.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'picVenLookup
        '
        Me.picVenLookup.BackColor = System.Drawing.Color.Transparent
        Me.picVenLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picVenLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picVenLookup.Location = New System.Drawing.Point(296, 147)
        Me.picVenLookup.Name = "picVenLookup"
        Me.picVenLookup.Size = New System.Drawing.Size(20, 20)
        Me.picVenLookup.TabIndex = 92
        Me.picVenLookup.TabStop = False
        Me.picVenLookup.Tag = ""
        '
        'lblVenTo
        '
        Me.lblVenTo.AutoSize = True
        Me.lblVenTo.BackColor = System.Drawing.Color.Transparent
        Me.lblVenTo.Location = New System.Drawing.Point(212, 150)
        Me.lblVenTo.Name = "lblVenTo"
        Me.lblVenTo.Size = New System.Drawing.Size(21, 15)
        Me.lblVenTo.TabIndex = 14
        Me.lblVenTo.Text = "To"
        '
        'txtYear
        '
        Me.txtYear.FormatString = "#0"
        Me.txtYear.Location = New System.Drawing.Point(145, 93)
        Me.txtYear.MaxLength = 4
        Me.txtYear.Name = "txtYear"
        Me.txtYear.Size = New System.Drawing.Size(43, 21)
        Me.txtYear.TabIndex = 9
        Me.txtYear.Text = "0"
        Me.txtYear.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtYear.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblVenFrom
        '
        Me.lblVenFrom.AutoSize = True
        Me.lblVenFrom.BackColor = System.Drawing.Color.Transparent
        Me.lblVenFrom.Location = New System.Drawing.Point(42, 150)
        Me.lblVenFrom.Name = "lblVenFrom"
        Me.lblVenFrom.Size = New System.Drawing.Size(97, 15)
        Me.lblVenFrom.TabIndex = 12
        Me.lblVenFrom.Text = "Vendor No From"
        '
        'lblYear
        '
        Me.lblYear.AutoSize = True
        Me.lblYear.BackColor = System.Drawing.Color.Transparent
        Me.lblYear.Location = New System.Drawing.Point(107, 96)
        Me.lblYear.Name = "lblYear"
        Me.lblYear.Size = New System.Drawing.Size(32, 15)
        Me.lblYear.TabIndex = 8
        Me.lblYear.Text = "Year"
        '
        'cboReportsDest
        '
        Me.cboReportsDest.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem1.FormatStyle.Alpha = 0
        UIComboBoxItem1.IsSeparator = False
        UIComboBoxItem1.Text = "Preview"
        UIComboBoxItem1.Value = CType(0, Short)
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
        Me.cboReportsDest.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem1, UIComboBoxItem2, UIComboBoxItem3, UIComboBoxItem4, UIComboBoxItem5, UIComboBoxItem6})
        Me.cboReportsDest.Location = New System.Drawing.Point(145, 12)
        Me.cboReportsDest.Name = "cboReportsDest"
        Me.cboReportsDest.Size = New System.Drawing.Size(171, 21)
        Me.cboReportsDest.TabIndex = 1
        Me.cboReportsDest.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'lblReportsDest
        '
        Me.lblReportsDest.AutoSize = True
        Me.lblReportsDest.Location = New System.Drawing.Point(69, 15)
        Me.lblReportsDest.Name = "lblReportsDest"
        Me.lblReportsDest.Size = New System.Drawing.Size(70, 15)
        Me.lblReportsDest.TabIndex = 0
        Me.lblReportsDest.Text = "Destination"
        '
        'cboRptType
        '
        Me.cboRptType.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem7.FormatStyle.Alpha = 0
        UIComboBoxItem7.IsSeparator = False
        UIComboBoxItem7.Text = "1099 Preview"
        UIComboBoxItem8.FormatStyle.Alpha = 0
        UIComboBoxItem8.IsSeparator = False
        UIComboBoxItem8.Text = "1099 Forms"
        Me.cboRptType.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem7, UIComboBoxItem8})
        Me.cboRptType.Location = New System.Drawing.Point(145, 39)
        Me.cboRptType.Name = "cboRptType"
        Me.cboRptType.Size = New System.Drawing.Size(171, 21)
        Me.cboRptType.TabIndex = 3
        Me.cboRptType.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'lblRptType
        '
        Me.lblRptType.AutoSize = True
        Me.lblRptType.Location = New System.Drawing.Point(66, 42)
        Me.lblRptType.Name = "lblRptType"
        Me.lblRptType.Size = New System.Drawing.Size(73, 15)
        Me.lblRptType.TabIndex = 2
        Me.lblRptType.Text = "Report Type"
        '
        'txtRptDollLimit
        '
        Me.txtRptDollLimit.DecimalDigits = 2
        Me.txtRptDollLimit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRptDollLimit.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Decimal
        Me.txtRptDollLimit.Location = New System.Drawing.Point(145, 120)
        Me.txtRptDollLimit.MaxLength = 12
        Me.txtRptDollLimit.Name = "txtRptDollLimit"
        Me.txtRptDollLimit.Size = New System.Drawing.Size(55, 21)
        Me.txtRptDollLimit.TabIndex = 11
        Me.txtRptDollLimit.Text = "$0.00"
        Me.txtRptDollLimit.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtRptDollLimit.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblRptDollLimit
        '
        Me.lblRptDollLimit.AutoSize = True
        Me.lblRptDollLimit.BackColor = System.Drawing.Color.Transparent
        Me.lblRptDollLimit.Location = New System.Drawing.Point(12, 123)
        Me.lblRptDollLimit.Name = "lblRptDollLimit"
        Me.lblRptDollLimit.Size = New System.Drawing.Size(127, 15)
        Me.lblRptDollLimit.TabIndex = 10
        Me.lblRptDollLimit.Text = "Reporting Dollar Limit"
        '
        'lblFedId
        '
        Me.lblFedId.AutoSize = True
        Me.lblFedId.BackColor = System.Drawing.Color.Transparent
        Me.lblFedId.Location = New System.Drawing.Point(75, 69)
        Me.lblFedId.Name = "lblFedId"
        Me.lblFedId.Size = New System.Drawing.Size(64, 15)
        Me.lblFedId.TabIndex = 4
        Me.lblFedId.Text = "Federal ID"
        '
        'txtFedId
        '
        Me.txtFedId.BackColor = System.Drawing.Color.LightGray
        Me.txtFedId.Location = New System.Drawing.Point(145, 66)
        Me.txtFedId.MaxLength = 64
        Me.txtFedId.Name = "txtFedId"
        Me.txtFedId.ReadOnly = True
        Me.txtFedId.Size = New System.Drawing.Size(171, 21)
        Me.txtFedId.TabIndex = 5
        Me.txtFedId.TabStop = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(247, 177)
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
        Me.btnOK.Location = New System.Drawing.Point(166, 177)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 16
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmAPRpt1099
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(334, 216)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblFedId)
        Me.Controls.Add(Me.txtFedId)
        Me.Controls.Add(Me.txtRptDollLimit)
        Me.Controls.Add(Me.lblRptDollLimit)
        Me.Controls.Add(Me.cboRptType)
        Me.Controls.Add(Me.lblRptType)
        Me.Controls.Add(Me.txtVenTo)
        Me.Controls.Add(Me.txtVenFrom)
        Me.Controls.Add(Me.picVenLookup)
        Me.Controls.Add(Me.lblVenTo)
        Me.Controls.Add(Me.txtYear)
        Me.Controls.Add(Me.lblVenFrom)
        Me.Controls.Add(Me.lblYear)
        Me.Controls.Add(Me.cboReportsDest)
        Me.Controls.Add(Me.lblReportsDest)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAPRpt1099"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "1099 Forms"
        CType(Me.picVenLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtVenTo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtVenFrom As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents picVenLookup As System.Windows.Forms.PictureBox
    Friend WithEvents lblVenTo As System.Windows.Forms.Label
    Friend WithEvents txtYear As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblVenFrom As System.Windows.Forms.Label
    Friend WithEvents lblYear As System.Windows.Forms.Label
    Friend WithEvents cboReportsDest As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblReportsDest As System.Windows.Forms.Label
    Friend WithEvents cboRptType As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblRptType As System.Windows.Forms.Label
    Friend WithEvents txtRptDollLimit As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblRptDollLimit As System.Windows.Forms.Label
    Friend WithEvents lblFedId As System.Windows.Forms.Label
    Friend WithEvents txtFedId As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
