<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAPRptAging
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAPRptAging))
        Dim UIComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem9 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem10 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem11 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem12 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem13 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem14 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem15 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Me.txtMonthFrom = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblVenFrom = New System.Windows.Forms.Label
        Me.lblMonthFrom = New System.Windows.Forms.Label
        Me.txtRptDateFrom = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.lblStartDate = New System.Windows.Forms.Label
        Me.cboReportsDest = New Janus.Windows.EditControls.UIComboBox
        Me.lblReportsDest = New System.Windows.Forms.Label
        Me.cboSumDetail = New Janus.Windows.EditControls.UIComboBox
        Me.lblSumDetail = New System.Windows.Forms.Label
        Me.txtMonthTo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblMonthTo = New System.Windows.Forms.Label
        Me.lblVenTo = New System.Windows.Forms.Label
        Me.picVenLookup = New System.Windows.Forms.PictureBox
        Me.txtVenFrom = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtVenTo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtIncremDays = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblIncremDays = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.picVenLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtMonthFrom
        '
        Me.txtMonthFrom.FormatString = "#0"
        Me.txtMonthFrom.Location = New System.Drawing.Point(129, 93)
        Me.txtMonthFrom.MaxLength = 2
        Me.txtMonthFrom.Name = "txtMonthFrom"
        Me.txtMonthFrom.Size = New System.Drawing.Size(43, 21)
        Me.txtMonthFrom.TabIndex = 9
        Me.txtMonthFrom.Text = "0"
        Me.txtMonthFrom.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtMonthFrom.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblVenFrom
        '
        Me.lblVenFrom.AutoSize = True
        Me.lblVenFrom.BackColor = System.Drawing.Color.Transparent
        Me.lblVenFrom.Location = New System.Drawing.Point(26, 69)
        Me.lblVenFrom.Name = "lblVenFrom"
        Me.lblVenFrom.Size = New System.Drawing.Size(97, 15)
        Me.lblVenFrom.TabIndex = 4
        Me.lblVenFrom.Text = "Vendor No From"
        '
        'lblMonthFrom
        '
        Me.lblMonthFrom.AutoSize = True
        Me.lblMonthFrom.BackColor = System.Drawing.Color.Transparent
        Me.lblMonthFrom.Location = New System.Drawing.Point(51, 96)
        Me.lblMonthFrom.Name = "lblMonthFrom"
        Me.lblMonthFrom.Size = New System.Drawing.Size(72, 15)
        Me.lblMonthFrom.TabIndex = 8
        Me.lblMonthFrom.Text = "Month From"
        '
        'txtRptDateFrom
        '
        Me.txtRptDateFrom.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.VS2005
        Me.txtRptDateFrom.Location = New System.Drawing.Point(129, 120)
        Me.txtRptDateFrom.Name = "txtRptDateFrom"
        Me.txtRptDateFrom.ShowNullButton = True
        Me.txtRptDateFrom.Size = New System.Drawing.Size(100, 21)
        Me.txtRptDateFrom.TabIndex = 13
        Me.txtRptDateFrom.Value = New Date(1, 2, 1, 0, 0, 0, 0)
        Me.txtRptDateFrom.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.VS2005
        '
        'lblStartDate
        '
        Me.lblStartDate.AutoSize = True
        Me.lblStartDate.Location = New System.Drawing.Point(45, 123)
        Me.lblStartDate.Name = "lblStartDate"
        Me.lblStartDate.Size = New System.Drawing.Size(78, 15)
        Me.lblStartDate.TabIndex = 12
        Me.lblStartDate.Text = "Starting Date"
        '
        'cboReportsDest
        '
        Me.cboReportsDest.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem1.FormatStyle.Alpha = 0
        UIComboBoxItem1.IsSeparator = False
        UIComboBoxItem1.Text = "Preview"
        UIComboBoxItem1.Value = CType(0, Short)
        UIComboBoxItem8.FormatStyle.Alpha = 0
        UIComboBoxItem8.IsSeparator = False
        UIComboBoxItem8.Text = "Print"
        UIComboBoxItem8.Value = CType(1, Short)
        UIComboBoxItem9.FormatStyle.Alpha = 0
        UIComboBoxItem9.IsSeparator = False
        UIComboBoxItem9.Text = "Adobe PDF"
        UIComboBoxItem9.Value = CType(2, Short)
        UIComboBoxItem10.FormatStyle.Alpha = 0
        UIComboBoxItem10.IsSeparator = False
        UIComboBoxItem10.Text = "MS Word"
        UIComboBoxItem10.Value = CType(3, Short)
        UIComboBoxItem11.FormatStyle.Alpha = 0
        UIComboBoxItem11.IsSeparator = False
        UIComboBoxItem11.Text = "MS Excel"
        UIComboBoxItem11.Value = CType(4, Short)
        UIComboBoxItem12.FormatStyle.Alpha = 0
        UIComboBoxItem12.IsSeparator = False
        UIComboBoxItem12.Text = "HTML"
        UIComboBoxItem12.Value = CType(5, Short)
        Me.cboReportsDest.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem1, UIComboBoxItem8, UIComboBoxItem9, UIComboBoxItem10, UIComboBoxItem11, UIComboBoxItem12})
        Me.cboReportsDest.Location = New System.Drawing.Point(129, 12)
        Me.cboReportsDest.Name = "cboReportsDest"
        Me.cboReportsDest.Size = New System.Drawing.Size(159, 21)
        Me.cboReportsDest.TabIndex = 1
        Me.cboReportsDest.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'lblReportsDest
        '
        Me.lblReportsDest.AutoSize = True
        Me.lblReportsDest.Location = New System.Drawing.Point(53, 15)
        Me.lblReportsDest.Name = "lblReportsDest"
        Me.lblReportsDest.Size = New System.Drawing.Size(70, 15)
        Me.lblReportsDest.TabIndex = 0
        Me.lblReportsDest.Text = "Destination"
        '
        'cboSumDetail
        '
        Me.cboSumDetail.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem2.FormatStyle.Alpha = 0
        UIComboBoxItem2.IsSeparator = False
        UIComboBoxItem2.Text = "Detail"
        UIComboBoxItem2.Value = CType(0, Short)
        UIComboBoxItem3.FormatStyle.Alpha = 0
        UIComboBoxItem3.IsSeparator = False
        UIComboBoxItem3.Text = "Summary"
        UIComboBoxItem3.Value = CType(1, Short)
        UIComboBoxItem4.FormatStyle.Alpha = 0
        UIComboBoxItem4.IsSeparator = False
        UIComboBoxItem4.Text = "Summary by Name"
        UIComboBoxItem4.Value = CType(2, Short)
        UIComboBoxItem5.FormatStyle.Alpha = 0
        UIComboBoxItem5.IsSeparator = False
        UIComboBoxItem5.Text = "Detail by Name"
        UIComboBoxItem5.Value = CType(3, Short)
        UIComboBoxItem6.FormatStyle.Alpha = 0
        UIComboBoxItem6.IsSeparator = False
        UIComboBoxItem6.Text = "Summary by Job"
        UIComboBoxItem6.Value = CType(4, Short)
        UIComboBoxItem7.FormatStyle.Alpha = 0
        UIComboBoxItem7.IsSeparator = False
        UIComboBoxItem7.Text = "Detail by Job"
        UIComboBoxItem7.Value = CType(5, Short)
        UIComboBoxItem13.FormatStyle.Alpha = 0
        UIComboBoxItem13.IsSeparator = False
        UIComboBoxItem13.Text = "Detail - Historical"
        UIComboBoxItem14.FormatStyle.Alpha = 0
        UIComboBoxItem14.IsSeparator = False
        UIComboBoxItem14.Text = "Summary - Historical"
        UIComboBoxItem15.FormatStyle.Alpha = 0
        UIComboBoxItem15.IsSeparator = False
        UIComboBoxItem15.Text = "Retainage"
        Me.cboSumDetail.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem2, UIComboBoxItem3, UIComboBoxItem4, UIComboBoxItem5, UIComboBoxItem6, UIComboBoxItem7, UIComboBoxItem13, UIComboBoxItem14, UIComboBoxItem15})
        Me.cboSumDetail.Location = New System.Drawing.Point(129, 39)
        Me.cboSumDetail.Name = "cboSumDetail"
        Me.cboSumDetail.Size = New System.Drawing.Size(159, 21)
        Me.cboSumDetail.TabIndex = 3
        Me.cboSumDetail.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'lblSumDetail
        '
        Me.lblSumDetail.AutoSize = True
        Me.lblSumDetail.Location = New System.Drawing.Point(14, 42)
        Me.lblSumDetail.Name = "lblSumDetail"
        Me.lblSumDetail.Size = New System.Drawing.Size(109, 15)
        Me.lblSumDetail.TabIndex = 2
        Me.lblSumDetail.Text = "Summary or Detail"
        '
        'txtMonthTo
        '
        Me.txtMonthTo.FormatString = "#0"
        Me.txtMonthTo.Location = New System.Drawing.Point(223, 93)
        Me.txtMonthTo.MaxLength = 2
        Me.txtMonthTo.Name = "txtMonthTo"
        Me.txtMonthTo.Size = New System.Drawing.Size(43, 21)
        Me.txtMonthTo.TabIndex = 11
        Me.txtMonthTo.Text = "0"
        Me.txtMonthTo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtMonthTo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblMonthTo
        '
        Me.lblMonthTo.AutoSize = True
        Me.lblMonthTo.BackColor = System.Drawing.Color.Transparent
        Me.lblMonthTo.Location = New System.Drawing.Point(196, 96)
        Me.lblMonthTo.Name = "lblMonthTo"
        Me.lblMonthTo.Size = New System.Drawing.Size(21, 15)
        Me.lblMonthTo.TabIndex = 10
        Me.lblMonthTo.Text = "To"
        '
        'lblVenTo
        '
        Me.lblVenTo.AutoSize = True
        Me.lblVenTo.BackColor = System.Drawing.Color.Transparent
        Me.lblVenTo.Location = New System.Drawing.Point(196, 69)
        Me.lblVenTo.Name = "lblVenTo"
        Me.lblVenTo.Size = New System.Drawing.Size(21, 15)
        Me.lblVenTo.TabIndex = 6
        Me.lblVenTo.Text = "To"
        '
        'picVenLookup
        '
        Me.picVenLookup.BackColor = System.Drawing.Color.Transparent
        Me.picVenLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picVenLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picVenLookup.Location = New System.Drawing.Point(280, 67)
        Me.picVenLookup.Name = "picVenLookup"
        Me.picVenLookup.Size = New System.Drawing.Size(20, 20)
        Me.picVenLookup.TabIndex = 81
        Me.picVenLookup.TabStop = False
        Me.picVenLookup.Tag = ""
        '
        'txtVenFrom
        '
        Me.txtVenFrom.FormatString = "#0"
        Me.txtVenFrom.Location = New System.Drawing.Point(129, 66)
        Me.txtVenFrom.MaxLength = 5
        Me.txtVenFrom.Name = "txtVenFrom"
        Me.txtVenFrom.Size = New System.Drawing.Size(55, 21)
        Me.txtVenFrom.TabIndex = 5
        Me.txtVenFrom.Text = "0"
        Me.txtVenFrom.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtVenFrom.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtVenTo
        '
        Me.txtVenTo.FormatString = "#0"
        Me.txtVenTo.Location = New System.Drawing.Point(223, 66)
        Me.txtVenTo.MaxLength = 5
        Me.txtVenTo.Name = "txtVenTo"
        Me.txtVenTo.Size = New System.Drawing.Size(55, 21)
        Me.txtVenTo.TabIndex = 7
        Me.txtVenTo.Text = "0"
        Me.txtVenTo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtVenTo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtIncremDays
        '
        Me.txtIncremDays.FormatString = "#0"
        Me.txtIncremDays.Location = New System.Drawing.Point(129, 147)
        Me.txtIncremDays.MaxLength = 2
        Me.txtIncremDays.Name = "txtIncremDays"
        Me.txtIncremDays.Size = New System.Drawing.Size(43, 21)
        Me.txtIncremDays.TabIndex = 15
        Me.txtIncremDays.Text = "7"
        Me.txtIncremDays.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtIncremDays.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'lblIncremDays
        '
        Me.lblIncremDays.AutoSize = True
        Me.lblIncremDays.BackColor = System.Drawing.Color.Transparent
        Me.lblIncremDays.Location = New System.Drawing.Point(19, 150)
        Me.lblIncremDays.Name = "lblIncremDays"
        Me.lblIncremDays.Size = New System.Drawing.Size(104, 15)
        Me.lblIncremDays.TabIndex = 14
        Me.lblIncremDays.Text = "Increment in days"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(228, 185)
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
        Me.btnOK.Location = New System.Drawing.Point(147, 185)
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
        'frmAPRptAging
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(315, 224)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtIncremDays)
        Me.Controls.Add(Me.lblIncremDays)
        Me.Controls.Add(Me.txtVenTo)
        Me.Controls.Add(Me.txtVenFrom)
        Me.Controls.Add(Me.picVenLookup)
        Me.Controls.Add(Me.lblVenTo)
        Me.Controls.Add(Me.txtMonthTo)
        Me.Controls.Add(Me.lblMonthTo)
        Me.Controls.Add(Me.cboSumDetail)
        Me.Controls.Add(Me.lblSumDetail)
        Me.Controls.Add(Me.txtMonthFrom)
        Me.Controls.Add(Me.lblVenFrom)
        Me.Controls.Add(Me.lblMonthFrom)
        Me.Controls.Add(Me.txtRptDateFrom)
        Me.Controls.Add(Me.lblStartDate)
        Me.Controls.Add(Me.cboReportsDest)
        Me.Controls.Add(Me.lblReportsDest)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAPRptAging"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Open Item Aging Report"
        CType(Me.picVenLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtMonthFrom As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblVenFrom As System.Windows.Forms.Label
    Friend WithEvents lblMonthFrom As System.Windows.Forms.Label
    Friend WithEvents txtRptDateFrom As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents lblStartDate As System.Windows.Forms.Label
    Friend WithEvents cboReportsDest As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblReportsDest As System.Windows.Forms.Label
    Friend WithEvents cboSumDetail As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblSumDetail As System.Windows.Forms.Label
    Friend WithEvents txtMonthTo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblMonthTo As System.Windows.Forms.Label
    Friend WithEvents lblVenTo As System.Windows.Forms.Label
    Friend WithEvents picVenLookup As System.Windows.Forms.PictureBox
    Friend WithEvents txtVenFrom As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtVenTo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtIncremDays As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblIncremDays As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
