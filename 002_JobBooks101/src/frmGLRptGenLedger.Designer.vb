<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGLRptGenLedger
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
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGLRptGenLedger))
        Me.lblReportsDest = New System.Windows.Forms.Label
        Me.txtSource = New Janus.Windows.GridEX.EditControls.EditBox
        Me.cboReportsDest = New Janus.Windows.EditControls.UIComboBox
        Me.lblRptDateFrom = New System.Windows.Forms.Label
        Me.lblRptDateTo = New System.Windows.Forms.Label
        Me.lblGLAcctFrom = New System.Windows.Forms.Label
        Me.lblGLAcctTo = New System.Windows.Forms.Label
        Me.lblSource = New System.Windows.Forms.Label
        Me.lblReference = New System.Windows.Forms.Label
        Me.txtGLAcctFrom = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtGLAcctTo = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtReference = New Janus.Windows.GridEX.EditControls.EditBox
        Me.chkYTD = New System.Windows.Forms.CheckBox
        Me.txtRptDateFrom = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.txtRptDateTo = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.picGLAcctLookup = New System.Windows.Forms.PictureBox
        Me.picSrcLookup = New System.Windows.Forms.PictureBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.chkActivityOnly = New System.Windows.Forms.CheckBox
        Me.lblActivityOnly = New System.Windows.Forms.Label
        CType(Me.picGLAcctLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSrcLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblReportsDest
        '
        Me.lblReportsDest.AutoSize = True
        Me.lblReportsDest.Location = New System.Drawing.Point(61, 17)
        Me.lblReportsDest.Name = "lblReportsDest"
        Me.lblReportsDest.Size = New System.Drawing.Size(70, 15)
        Me.lblReportsDest.TabIndex = 0
        Me.lblReportsDest.Text = "Destination"
        '
        'txtSource
        '
        Me.txtSource.Location = New System.Drawing.Point(137, 93)
        Me.txtSource.MaxLength = 2
        Me.txtSource.Name = "txtSource"
        Me.txtSource.Size = New System.Drawing.Size(100, 21)
        Me.txtSource.TabIndex = 12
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
        Me.cboReportsDest.TabIndex = 1
        Me.cboReportsDest.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblRptDateFrom
        '
        Me.lblRptDateFrom.AutoSize = True
        Me.lblRptDateFrom.Location = New System.Drawing.Point(9, 43)
        Me.lblRptDateFrom.Name = "lblRptDateFrom"
        Me.lblRptDateFrom.Size = New System.Drawing.Size(122, 15)
        Me.lblRptDateFrom.TabIndex = 2
        Me.lblRptDateFrom.Text = "Reporting Date From"
        '
        'lblRptDateTo
        '
        Me.lblRptDateTo.AutoSize = True
        Me.lblRptDateTo.Location = New System.Drawing.Point(243, 43)
        Me.lblRptDateTo.Name = "lblRptDateTo"
        Me.lblRptDateTo.Size = New System.Drawing.Size(21, 15)
        Me.lblRptDateTo.TabIndex = 4
        Me.lblRptDateTo.Text = "To"
        '
        'lblGLAcctFrom
        '
        Me.lblGLAcctFrom.AutoSize = True
        Me.lblGLAcctFrom.Location = New System.Drawing.Point(27, 70)
        Me.lblGLAcctFrom.Name = "lblGLAcctFrom"
        Me.lblGLAcctFrom.Size = New System.Drawing.Size(104, 15)
        Me.lblGLAcctFrom.TabIndex = 7
        Me.lblGLAcctFrom.Text = "G/L Account From"
        '
        'lblGLAcctTo
        '
        Me.lblGLAcctTo.AutoSize = True
        Me.lblGLAcctTo.Location = New System.Drawing.Point(243, 70)
        Me.lblGLAcctTo.Name = "lblGLAcctTo"
        Me.lblGLAcctTo.Size = New System.Drawing.Size(21, 15)
        Me.lblGLAcctTo.TabIndex = 9
        Me.lblGLAcctTo.Text = "To"
        '
        'lblSource
        '
        Me.lblSource.AutoSize = True
        Me.lblSource.Location = New System.Drawing.Point(85, 97)
        Me.lblSource.Name = "lblSource"
        Me.lblSource.Size = New System.Drawing.Size(46, 15)
        Me.lblSource.TabIndex = 11
        Me.lblSource.Text = "Source"
        '
        'lblReference
        '
        Me.lblReference.AutoSize = True
        Me.lblReference.Location = New System.Drawing.Point(67, 124)
        Me.lblReference.Name = "lblReference"
        Me.lblReference.Size = New System.Drawing.Size(64, 15)
        Me.lblReference.TabIndex = 13
        Me.lblReference.Text = "Reference"
        '
        'txtGLAcctFrom
        '
        Me.txtGLAcctFrom.Location = New System.Drawing.Point(137, 66)
        Me.txtGLAcctFrom.Mask = "###########"
        Me.txtGLAcctFrom.MaxLength = 13
        Me.txtGLAcctFrom.Name = "txtGLAcctFrom"
        Me.txtGLAcctFrom.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtGLAcctFrom.Size = New System.Drawing.Size(100, 21)
        Me.txtGLAcctFrom.TabIndex = 8
        '
        'txtGLAcctTo
        '
        Me.txtGLAcctTo.Location = New System.Drawing.Point(270, 66)
        Me.txtGLAcctTo.Mask = "###########"
        Me.txtGLAcctTo.MaxLength = 13
        Me.txtGLAcctTo.Name = "txtGLAcctTo"
        Me.txtGLAcctTo.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtGLAcctTo.Size = New System.Drawing.Size(100, 21)
        Me.txtGLAcctTo.TabIndex = 10
        '
        'txtReference
        '
        Me.txtReference.Location = New System.Drawing.Point(137, 120)
        Me.txtReference.MaxLength = 15
        Me.txtReference.Name = "txtReference"
        Me.txtReference.Size = New System.Drawing.Size(100, 21)
        Me.txtReference.TabIndex = 14
        '
        'chkYTD
        '
        Me.chkYTD.AutoSize = True
        Me.chkYTD.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYTD.Location = New System.Drawing.Point(376, 42)
        Me.chkYTD.Name = "chkYTD"
        Me.chkYTD.Size = New System.Drawing.Size(49, 19)
        Me.chkYTD.TabIndex = 6
        Me.chkYTD.Text = "YTD"
        Me.chkYTD.UseVisualStyleBackColor = True
        '
        'txtRptDateFrom
        '
        Me.txtRptDateFrom.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.txtRptDateFrom.Location = New System.Drawing.Point(137, 39)
        Me.txtRptDateFrom.Name = "txtRptDateFrom"
        Me.txtRptDateFrom.Size = New System.Drawing.Size(100, 21)
        Me.txtRptDateFrom.TabIndex = 3
        Me.txtRptDateFrom.Value = New Date(1, 2, 1, 0, 0, 0, 0)
        Me.txtRptDateFrom.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'txtRptDateTo
        '
        Me.txtRptDateTo.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.txtRptDateTo.Location = New System.Drawing.Point(270, 39)
        Me.txtRptDateTo.Name = "txtRptDateTo"
        Me.txtRptDateTo.Size = New System.Drawing.Size(100, 21)
        Me.txtRptDateTo.TabIndex = 5
        Me.txtRptDateTo.Value = New Date(1, 2, 1, 0, 0, 0, 0)
        Me.txtRptDateTo.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'picGLAcctLookup
        '
        Me.picGLAcctLookup.BackColor = System.Drawing.Color.Transparent
        Me.picGLAcctLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picGLAcctLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picGLAcctLookup.Location = New System.Drawing.Point(371, 68)
        Me.picGLAcctLookup.Name = "picGLAcctLookup"
        Me.picGLAcctLookup.Size = New System.Drawing.Size(20, 20)
        Me.picGLAcctLookup.TabIndex = 42
        Me.picGLAcctLookup.TabStop = False
        Me.picGLAcctLookup.Tag = "txtGLAcctFrom"
        '
        'picSrcLookup
        '
        Me.picSrcLookup.BackColor = System.Drawing.Color.Transparent
        Me.picSrcLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picSrcLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picSrcLookup.Location = New System.Drawing.Point(238, 95)
        Me.picSrcLookup.Name = "picSrcLookup"
        Me.picSrcLookup.Size = New System.Drawing.Size(20, 20)
        Me.picSrcLookup.TabIndex = 41
        Me.picSrcLookup.TabStop = False
        Me.picSrcLookup.Tag = "txtSource"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(352, 154)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 18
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
        Me.btnOK.Location = New System.Drawing.Point(271, 154)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 17
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'chkActivityOnly
        '
        Me.chkActivityOnly.AutoSize = True
        Me.chkActivityOnly.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkActivityOnly.Location = New System.Drawing.Point(137, 148)
        Me.chkActivityOnly.Name = "chkActivityOnly"
        Me.chkActivityOnly.Size = New System.Drawing.Size(15, 14)
        Me.chkActivityOnly.TabIndex = 16
        Me.chkActivityOnly.UseVisualStyleBackColor = True
        '
        'lblActivityOnly
        '
        Me.lblActivityOnly.AutoSize = True
        Me.lblActivityOnly.Location = New System.Drawing.Point(62, 148)
        Me.lblActivityOnly.Name = "lblActivityOnly"
        Me.lblActivityOnly.Size = New System.Drawing.Size(69, 15)
        Me.lblActivityOnly.TabIndex = 15
        Me.lblActivityOnly.Text = "Activity Only"
        '
        'frmGLRptGenLedger
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(439, 193)
        Me.Controls.Add(Me.lblActivityOnly)
        Me.Controls.Add(Me.chkActivityOnly)
        Me.Controls.Add(Me.txtRptDateTo)
        Me.Controls.Add(Me.txtRptDateFrom)
        Me.Controls.Add(Me.chkYTD)
        Me.Controls.Add(Me.picGLAcctLookup)
        Me.Controls.Add(Me.picSrcLookup)
        Me.Controls.Add(Me.txtReference)
        Me.Controls.Add(Me.txtGLAcctTo)
        Me.Controls.Add(Me.txtGLAcctFrom)
        Me.Controls.Add(Me.lblReference)
        Me.Controls.Add(Me.lblSource)
        Me.Controls.Add(Me.lblGLAcctTo)
        Me.Controls.Add(Me.lblGLAcctFrom)
        Me.Controls.Add(Me.lblRptDateTo)
        Me.Controls.Add(Me.lblRptDateFrom)
        Me.Controls.Add(Me.cboReportsDest)
        Me.Controls.Add(Me.txtSource)
        Me.Controls.Add(Me.lblReportsDest)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGLRptGenLedger"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmGLRptGenLedger"
        CType(Me.picGLAcctLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSrcLookup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblReportsDest As System.Windows.Forms.Label
    Friend WithEvents txtSource As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents cboReportsDest As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblRptDateFrom As System.Windows.Forms.Label
    Friend WithEvents lblRptDateTo As System.Windows.Forms.Label
    Friend WithEvents lblGLAcctFrom As System.Windows.Forms.Label
    Friend WithEvents lblGLAcctTo As System.Windows.Forms.Label
    Friend WithEvents lblSource As System.Windows.Forms.Label
    Friend WithEvents lblReference As System.Windows.Forms.Label
    Friend WithEvents txtGLAcctFrom As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txtGLAcctTo As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txtReference As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents picSrcLookup As System.Windows.Forms.PictureBox
    Friend WithEvents picGLAcctLookup As System.Windows.Forms.PictureBox
    Friend WithEvents chkYTD As System.Windows.Forms.CheckBox
    Friend WithEvents txtRptDateFrom As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents txtRptDateTo As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents chkActivityOnly As System.Windows.Forms.CheckBox
    Friend WithEvents lblActivityOnly As System.Windows.Forms.Label
End Class
