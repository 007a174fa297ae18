<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGLRptJnlList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGLRptJnlList))
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.cboReportsDest = New Janus.Windows.EditControls.UIComboBox
        Me.lblReportsDest = New System.Windows.Forms.Label
        Me.picSrcLookup = New System.Windows.Forms.PictureBox
        Me.lblSource = New System.Windows.Forms.Label
        Me.txtSource = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txtReference = New Janus.Windows.GridEX.EditControls.EditBox
        Me.lblReference = New System.Windows.Forms.Label
        Me.cboReportType = New Janus.Windows.EditControls.UIComboBox
        Me.lblReportType = New System.Windows.Forms.Label
        Me.txtRptDateTo = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.txtRptDateFrom = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.lblRptDateTo = New System.Windows.Forms.Label
        Me.lblRptDateFrom = New System.Windows.Forms.Label
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.chkYTD = New System.Windows.Forms.CheckBox
        CType(Me.picSrcLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(350, 151)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 7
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
        Me.btnOK.Location = New System.Drawing.Point(269, 151)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 6
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'cboReportsDest
        '
        Me.cboReportsDest.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = "Preview"
        UiComboBoxItem1.Value = CType(0, Short)
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "Print"
        UiComboBoxItem2.Value = CType(1, Short)
        UiComboBoxItem3.FormatStyle.Alpha = 0
        UiComboBoxItem3.IsSeparator = False
        UiComboBoxItem3.Text = "Adobe PDF"
        UiComboBoxItem3.Value = CType(2, Short)
        UiComboBoxItem4.FormatStyle.Alpha = 0
        UiComboBoxItem4.IsSeparator = False
        UiComboBoxItem4.Text = "MS Word"
        UiComboBoxItem4.Value = CType(3, Short)
        UiComboBoxItem5.FormatStyle.Alpha = 0
        UiComboBoxItem5.IsSeparator = False
        UiComboBoxItem5.Text = "MS Excel"
        UiComboBoxItem5.Value = CType(4, Short)
        UiComboBoxItem6.FormatStyle.Alpha = 0
        UiComboBoxItem6.IsSeparator = False
        UiComboBoxItem6.Text = "HTML"
        UiComboBoxItem6.Value = CType(5, Short)
        Me.cboReportsDest.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2, UiComboBoxItem3, UiComboBoxItem4, UiComboBoxItem5, UiComboBoxItem6})
        Me.cboReportsDest.Location = New System.Drawing.Point(137, 12)
        Me.cboReportsDest.Name = "cboReportsDest"
        Me.cboReportsDest.Size = New System.Drawing.Size(159, 21)
        Me.cboReportsDest.TabIndex = 0
        Me.cboReportsDest.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblReportsDest
        '
        Me.lblReportsDest.AutoSize = True
        Me.lblReportsDest.Location = New System.Drawing.Point(61, 17)
        Me.lblReportsDest.Name = "lblReportsDest"
        Me.lblReportsDest.Size = New System.Drawing.Size(70, 15)
        Me.lblReportsDest.TabIndex = 13
        Me.lblReportsDest.Text = "Destination"
        '
        'picSrcLookup
        '
        Me.picSrcLookup.BackColor = System.Drawing.Color.Transparent
        Me.picSrcLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picSrcLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picSrcLookup.Location = New System.Drawing.Point(238, 95)
        Me.picSrcLookup.Name = "picSrcLookup"
        Me.picSrcLookup.Size = New System.Drawing.Size(20, 20)
        Me.picSrcLookup.TabIndex = 44
        Me.picSrcLookup.TabStop = False
        Me.picSrcLookup.Tag = "txtSource"
        '
        'lblSource
        '
        Me.lblSource.AutoSize = True
        Me.lblSource.Location = New System.Drawing.Point(85, 97)
        Me.lblSource.Name = "lblSource"
        Me.lblSource.Size = New System.Drawing.Size(46, 15)
        Me.lblSource.TabIndex = 43
        Me.lblSource.Text = "Source"
        '
        'txtSource
        '
        Me.txtSource.Location = New System.Drawing.Point(137, 93)
        Me.txtSource.MaxLength = 2
        Me.txtSource.Name = "txtSource"
        Me.txtSource.Size = New System.Drawing.Size(100, 21)
        Me.txtSource.TabIndex = 4
        '
        'txtReference
        '
        Me.txtReference.Location = New System.Drawing.Point(137, 120)
        Me.txtReference.MaxLength = 15
        Me.txtReference.Name = "txtReference"
        Me.txtReference.Size = New System.Drawing.Size(100, 21)
        Me.txtReference.TabIndex = 5
        '
        'lblReference
        '
        Me.lblReference.AutoSize = True
        Me.lblReference.Location = New System.Drawing.Point(67, 124)
        Me.lblReference.Name = "lblReference"
        Me.lblReference.Size = New System.Drawing.Size(64, 15)
        Me.lblReference.TabIndex = 46
        Me.lblReference.Text = "Reference"
        '
        'cboReportType
        '
        Me.cboReportType.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem7.FormatStyle.Alpha = 0
        UiComboBoxItem7.IsSeparator = False
        UiComboBoxItem7.Text = "Detail"
        UiComboBoxItem7.Value = "Detail"
        UiComboBoxItem8.FormatStyle.Alpha = 0
        UiComboBoxItem8.IsSeparator = False
        UiComboBoxItem8.Text = "Summary"
        UiComboBoxItem8.Value = "Summary"
        Me.cboReportType.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem7, UiComboBoxItem8})
        Me.cboReportType.Location = New System.Drawing.Point(137, 39)
        Me.cboReportType.Name = "cboReportType"
        Me.cboReportType.Size = New System.Drawing.Size(159, 21)
        Me.cboReportType.TabIndex = 1
        Me.cboReportType.Text = "UiComboBox1"
        Me.cboReportType.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblReportType
        '
        Me.lblReportType.AutoSize = True
        Me.lblReportType.Location = New System.Drawing.Point(58, 43)
        Me.lblReportType.Name = "lblReportType"
        Me.lblReportType.Size = New System.Drawing.Size(73, 15)
        Me.lblReportType.TabIndex = 48
        Me.lblReportType.Text = "Report Type"
        '
        'txtRptDateTo
        '
        Me.txtRptDateTo.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.txtRptDateTo.Location = New System.Drawing.Point(270, 66)
        Me.txtRptDateTo.Name = "txtRptDateTo"
        Me.txtRptDateTo.Size = New System.Drawing.Size(100, 21)
        Me.txtRptDateTo.TabIndex = 3
        Me.txtRptDateTo.Value = New Date(1, 2, 1, 0, 0, 0, 0)
        Me.txtRptDateTo.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'txtRptDateFrom
        '
        Me.txtRptDateFrom.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.txtRptDateFrom.Location = New System.Drawing.Point(137, 66)
        Me.txtRptDateFrom.Name = "txtRptDateFrom"
        Me.txtRptDateFrom.Size = New System.Drawing.Size(100, 21)
        Me.txtRptDateFrom.TabIndex = 2
        Me.txtRptDateFrom.Value = New Date(1, 2, 1, 0, 0, 0, 0)
        Me.txtRptDateFrom.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'lblRptDateTo
        '
        Me.lblRptDateTo.AutoSize = True
        Me.lblRptDateTo.Location = New System.Drawing.Point(243, 70)
        Me.lblRptDateTo.Name = "lblRptDateTo"
        Me.lblRptDateTo.Size = New System.Drawing.Size(21, 15)
        Me.lblRptDateTo.TabIndex = 52
        Me.lblRptDateTo.Text = "To"
        '
        'lblRptDateFrom
        '
        Me.lblRptDateFrom.AutoSize = True
        Me.lblRptDateFrom.Location = New System.Drawing.Point(9, 70)
        Me.lblRptDateFrom.Name = "lblRptDateFrom"
        Me.lblRptDateFrom.Size = New System.Drawing.Size(122, 15)
        Me.lblRptDateFrom.TabIndex = 51
        Me.lblRptDateFrom.Text = "Reporting Date From"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'chkYTD
        '
        Me.chkYTD.AutoSize = True
        Me.chkYTD.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYTD.Location = New System.Drawing.Point(376, 68)
        Me.chkYTD.Name = "chkYTD"
        Me.chkYTD.Size = New System.Drawing.Size(49, 19)
        Me.chkYTD.TabIndex = 53
        Me.chkYTD.Text = "YTD"
        Me.chkYTD.UseVisualStyleBackColor = True
        '
        'frmGLRptJnlList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(437, 190)
        Me.Controls.Add(Me.chkYTD)
        Me.Controls.Add(Me.txtRptDateTo)
        Me.Controls.Add(Me.txtRptDateFrom)
        Me.Controls.Add(Me.lblRptDateTo)
        Me.Controls.Add(Me.lblRptDateFrom)
        Me.Controls.Add(Me.lblReportType)
        Me.Controls.Add(Me.cboReportType)
        Me.Controls.Add(Me.txtReference)
        Me.Controls.Add(Me.lblReference)
        Me.Controls.Add(Me.picSrcLookup)
        Me.Controls.Add(Me.lblSource)
        Me.Controls.Add(Me.txtSource)
        Me.Controls.Add(Me.cboReportsDest)
        Me.Controls.Add(Me.lblReportsDest)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGLRptJnlList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Journal List"
        CType(Me.picSrcLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents cboReportsDest As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblReportsDest As System.Windows.Forms.Label
    Friend WithEvents picSrcLookup As System.Windows.Forms.PictureBox
    Friend WithEvents lblSource As System.Windows.Forms.Label
    Friend WithEvents txtSource As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtReference As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents lblReference As System.Windows.Forms.Label
    Friend WithEvents cboReportType As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblReportType As System.Windows.Forms.Label
    Friend WithEvents txtRptDateTo As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents txtRptDateFrom As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents lblRptDateTo As System.Windows.Forms.Label
    Friend WithEvents lblRptDateFrom As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents chkYTD As System.Windows.Forms.CheckBox
End Class
