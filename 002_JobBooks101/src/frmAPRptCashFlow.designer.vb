<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAPRptCashFlow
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAPRptCashFlow))
        Dim UIComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.txtDate = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.lblAddRedCash = New System.Windows.Forms.Label()
        Me.lblProjPRCost = New System.Windows.Forms.Label()
        Me.cboReportsDest = New Janus.Windows.EditControls.UIComboBox()
        Me.lblReportsDest = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.txtAddRedCash = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.txtProjPRCost = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtDate
        '
        Me.txtDate.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.txtDate.Location = New System.Drawing.Point(185, 33)
        Me.txtDate.Name = "txtDate"
        Me.txtDate.ShowNullButton = True
        Me.txtDate.Size = New System.Drawing.Size(100, 21)
        Me.txtDate.TabIndex = 3
        Me.txtDate.Value = New Date(1, 2, 1, 0, 0, 0, 0)
        Me.txtDate.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.Location = New System.Drawing.Point(146, 36)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(33, 15)
        Me.lblDate.TabIndex = 2
        Me.lblDate.Text = "Date"
        '
        'lblAddRedCash
        '
        Me.lblAddRedCash.AutoSize = True
        Me.lblAddRedCash.BackColor = System.Drawing.Color.Transparent
        Me.lblAddRedCash.Location = New System.Drawing.Point(12, 90)
        Me.lblAddRedCash.Name = "lblAddRedCash"
        Me.lblAddRedCash.Size = New System.Drawing.Size(167, 15)
        Me.lblAddRedCash.TabIndex = 6
        Me.lblAddRedCash.Text = "Additions/Reductions to cash"
        '
        'lblProjPRCost
        '
        Me.lblProjPRCost.AutoSize = True
        Me.lblProjPRCost.BackColor = System.Drawing.Color.Transparent
        Me.lblProjPRCost.Location = New System.Drawing.Point(54, 63)
        Me.lblProjPRCost.Name = "lblProjPRCost"
        Me.lblProjPRCost.Size = New System.Drawing.Size(125, 15)
        Me.lblProjPRCost.TabIndex = 4
        Me.lblProjPRCost.Text = "Projected Payroll cost"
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
        Me.cboReportsDest.Location = New System.Drawing.Point(185, 6)
        Me.cboReportsDest.Name = "cboReportsDest"
        Me.cboReportsDest.Size = New System.Drawing.Size(159, 21)
        Me.cboReportsDest.TabIndex = 1
        Me.cboReportsDest.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblReportsDest
        '
        Me.lblReportsDest.AutoSize = True
        Me.lblReportsDest.Location = New System.Drawing.Point(109, 9)
        Me.lblReportsDest.Name = "lblReportsDest"
        Me.lblReportsDest.Size = New System.Drawing.Size(70, 15)
        Me.lblReportsDest.TabIndex = 0
        Me.lblReportsDest.Text = "Destination"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(273, 121)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 9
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
        Me.btnOK.Location = New System.Drawing.Point(192, 121)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 8
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'txtAddRedCash
        '
        Me.txtAddRedCash.DecimalDigits = 2
        Me.txtAddRedCash.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddRedCash.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Numeric
        Me.txtAddRedCash.Location = New System.Drawing.Point(185, 87)
        Me.txtAddRedCash.MaxLength = 12
        Me.txtAddRedCash.Name = "txtAddRedCash"
        Me.txtAddRedCash.Size = New System.Drawing.Size(100, 21)
        Me.txtAddRedCash.TabIndex = 7
        Me.txtAddRedCash.Text = "$0.00"
        Me.txtAddRedCash.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtAddRedCash.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtProjPRCost
        '
        Me.txtProjPRCost.DecimalDigits = 2
        Me.txtProjPRCost.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProjPRCost.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Numeric
        Me.txtProjPRCost.Location = New System.Drawing.Point(185, 60)
        Me.txtProjPRCost.MaxLength = 12
        Me.txtProjPRCost.Name = "txtProjPRCost"
        Me.txtProjPRCost.Size = New System.Drawing.Size(100, 21)
        Me.txtProjPRCost.TabIndex = 5
        Me.txtProjPRCost.Text = "$0.00"
        Me.txtProjPRCost.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtProjPRCost.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmAPRptCashFlow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(360, 160)
        Me.Controls.Add(Me.txtAddRedCash)
        Me.Controls.Add(Me.txtProjPRCost)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtDate)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.lblAddRedCash)
        Me.Controls.Add(Me.lblProjPRCost)
        Me.Controls.Add(Me.cboReportsDest)
        Me.Controls.Add(Me.lblReportsDest)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAPRptCashFlow"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cash Flow Forecast"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtDate As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lblAddRedCash As System.Windows.Forms.Label
    Friend WithEvents lblProjPRCost As System.Windows.Forms.Label
    Friend WithEvents cboReportsDest As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblReportsDest As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents txtAddRedCash As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtProjPRCost As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
