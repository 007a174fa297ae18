<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGLRptFinancials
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGLRptFinancials))
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem9 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem10 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.gbxReportType = New System.Windows.Forms.GroupBox
        Me.btnSchedule = New System.Windows.Forms.RadioButton
        Me.btnBalSheet = New System.Windows.Forms.RadioButton
        Me.btnIncStmt = New System.Windows.Forms.RadioButton
        Me.btnCompIncStmt = New System.Windows.Forms.RadioButton
        Me.btnBudgIncStmt = New System.Windows.Forms.RadioButton
        Me.btnStdRpts = New System.Windows.Forms.RadioButton
        Me.cboReportsDest = New Janus.Windows.EditControls.UIComboBox
        Me.lblReportsDest = New System.Windows.Forms.Label
        Me.cboRptOption = New Janus.Windows.EditControls.UIComboBox
        Me.lblRptOption = New System.Windows.Forms.Label
        Me.lblDate = New System.Windows.Forms.Label
        Me.txtDate = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.ProgressBar = New Janus.Windows.EditControls.UIProgressBar
        Me.cboDept = New Janus.Windows.EditControls.UIComboBox
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxReportType.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(262, 261)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 6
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
        Me.btnOK.Location = New System.Drawing.Point(181, 261)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'gbxReportType
        '
        Me.gbxReportType.Controls.Add(Me.btnSchedule)
        Me.gbxReportType.Controls.Add(Me.btnBalSheet)
        Me.gbxReportType.Controls.Add(Me.btnIncStmt)
        Me.gbxReportType.Controls.Add(Me.btnCompIncStmt)
        Me.gbxReportType.Controls.Add(Me.btnBudgIncStmt)
        Me.gbxReportType.Controls.Add(Me.btnStdRpts)
        Me.gbxReportType.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxReportType.Location = New System.Drawing.Point(12, 12)
        Me.gbxReportType.Name = "gbxReportType"
        Me.gbxReportType.Size = New System.Drawing.Size(323, 127)
        Me.gbxReportType.TabIndex = 0
        Me.gbxReportType.TabStop = False
        Me.gbxReportType.Text = "Report Type"
        '
        'btnSchedule
        '
        Me.btnSchedule.AutoSize = True
        Me.btnSchedule.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSchedule.Location = New System.Drawing.Point(17, 95)
        Me.btnSchedule.Name = "btnSchedule"
        Me.btnSchedule.Size = New System.Drawing.Size(77, 19)
        Me.btnSchedule.TabIndex = 3
        Me.btnSchedule.TabStop = True
        Me.btnSchedule.Text = "Schedule"
        Me.btnSchedule.UseVisualStyleBackColor = True
        '
        'btnBalSheet
        '
        Me.btnBalSheet.AutoSize = True
        Me.btnBalSheet.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBalSheet.Location = New System.Drawing.Point(17, 45)
        Me.btnBalSheet.Name = "btnBalSheet"
        Me.btnBalSheet.Size = New System.Drawing.Size(105, 19)
        Me.btnBalSheet.TabIndex = 1
        Me.btnBalSheet.TabStop = True
        Me.btnBalSheet.Text = "Balance Sheet"
        Me.btnBalSheet.UseVisualStyleBackColor = True
        '
        'btnIncStmt
        '
        Me.btnIncStmt.AutoSize = True
        Me.btnIncStmt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIncStmt.Location = New System.Drawing.Point(17, 70)
        Me.btnIncStmt.Name = "btnIncStmt"
        Me.btnIncStmt.Size = New System.Drawing.Size(125, 19)
        Me.btnIncStmt.TabIndex = 2
        Me.btnIncStmt.TabStop = True
        Me.btnIncStmt.Text = "Income Statement"
        Me.btnIncStmt.UseVisualStyleBackColor = True
        '
        'btnCompIncStmt
        '
        Me.btnCompIncStmt.AutoSize = True
        Me.btnCompIncStmt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompIncStmt.Location = New System.Drawing.Point(161, 20)
        Me.btnCompIncStmt.Name = "btnCompIncStmt"
        Me.btnCompIncStmt.Size = New System.Drawing.Size(148, 19)
        Me.btnCompIncStmt.TabIndex = 4
        Me.btnCompIncStmt.TabStop = True
        Me.btnCompIncStmt.Text = "Comparative Inc. Stmt."
        Me.btnCompIncStmt.UseVisualStyleBackColor = True
        '
        'btnBudgIncStmt
        '
        Me.btnBudgIncStmt.AutoSize = True
        Me.btnBudgIncStmt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBudgIncStmt.Location = New System.Drawing.Point(161, 45)
        Me.btnBudgIncStmt.Name = "btnBudgIncStmt"
        Me.btnBudgIncStmt.Size = New System.Drawing.Size(133, 19)
        Me.btnBudgIncStmt.TabIndex = 5
        Me.btnBudgIncStmt.TabStop = True
        Me.btnBudgIncStmt.Text = "Budgetary Inc. Stmt."
        Me.btnBudgIncStmt.UseVisualStyleBackColor = True
        '
        'btnStdRpts
        '
        Me.btnStdRpts.AutoSize = True
        Me.btnStdRpts.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStdRpts.Location = New System.Drawing.Point(17, 20)
        Me.btnStdRpts.Name = "btnStdRpts"
        Me.btnStdRpts.Size = New System.Drawing.Size(122, 19)
        Me.btnStdRpts.TabIndex = 0
        Me.btnStdRpts.TabStop = True
        Me.btnStdRpts.Text = "Standard Reports"
        Me.btnStdRpts.UseVisualStyleBackColor = True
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
        Me.cboReportsDest.Location = New System.Drawing.Point(97, 148)
        Me.cboReportsDest.Name = "cboReportsDest"
        Me.cboReportsDest.Size = New System.Drawing.Size(159, 21)
        Me.cboReportsDest.TabIndex = 1
        Me.cboReportsDest.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblReportsDest
        '
        Me.lblReportsDest.AutoSize = True
        Me.lblReportsDest.Location = New System.Drawing.Point(21, 152)
        Me.lblReportsDest.Name = "lblReportsDest"
        Me.lblReportsDest.Size = New System.Drawing.Size(70, 15)
        Me.lblReportsDest.TabIndex = 9
        Me.lblReportsDest.Text = "Destination"
        '
        'cboRptOption
        '
        Me.cboRptOption.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem7.FormatStyle.Alpha = 0
        UiComboBoxItem7.IsSeparator = False
        UiComboBoxItem7.Text = "Open"
        UiComboBoxItem7.Value = CType(0, Short)
        UiComboBoxItem8.FormatStyle.Alpha = 0
        UiComboBoxItem8.IsSeparator = False
        UiComboBoxItem8.Text = "Closed"
        UiComboBoxItem8.Value = CType(1, Short)
        UiComboBoxItem9.FormatStyle.Alpha = 0
        UiComboBoxItem9.IsSeparator = False
        UiComboBoxItem9.Text = "All"
        UiComboBoxItem9.Value = CType(2, Short)
        Me.cboRptOption.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem7, UiComboBoxItem8, UiComboBoxItem9})
        Me.cboRptOption.Location = New System.Drawing.Point(97, 202)
        Me.cboRptOption.Name = "cboRptOption"
        Me.cboRptOption.Size = New System.Drawing.Size(234, 21)
        Me.cboRptOption.TabIndex = 3
        Me.cboRptOption.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblRptOption
        '
        Me.lblRptOption.AutoSize = True
        Me.lblRptOption.Location = New System.Drawing.Point(8, 206)
        Me.lblRptOption.Name = "lblRptOption"
        Me.lblRptOption.Size = New System.Drawing.Size(83, 15)
        Me.lblRptOption.TabIndex = 11
        Me.lblRptOption.Text = "Report Option"
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.Location = New System.Drawing.Point(58, 179)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(33, 15)
        Me.lblDate.TabIndex = 13
        Me.lblDate.Text = "Date"
        '
        'txtDate
        '
        Me.txtDate.Location = New System.Drawing.Point(97, 175)
        Me.txtDate.Mask = "00/00/0000"
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Size = New System.Drawing.Size(100, 21)
        Me.txtDate.TabIndex = 2
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(11, 265)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.ShowPercentage = True
        Me.ProgressBar.Size = New System.Drawing.Size(325, 23)
        Me.ProgressBar.TabIndex = 14
        Me.ProgressBar.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'cboDept
        '
        Me.cboDept.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem10.FormatStyle.Alpha = 0
        UiComboBoxItem10.IsSeparator = False
        UiComboBoxItem10.Text = "Open"
        UiComboBoxItem10.Value = CType(0, Short)
        Dim UiComboBoxItem11 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        UiComboBoxItem11.FormatStyle.Alpha = 0
        UiComboBoxItem11.IsSeparator = False
        UiComboBoxItem11.Text = "Closed"
        UiComboBoxItem11.Value = CType(1, Short)
        Dim UiComboBoxItem12 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        UiComboBoxItem12.FormatStyle.Alpha = 0
        UiComboBoxItem12.IsSeparator = False
        UiComboBoxItem12.Text = "All"
        UiComboBoxItem12.Value = CType(2, Short)
        Me.cboDept.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem10, UiComboBoxItem11, UiComboBoxItem12})
        Me.cboDept.Location = New System.Drawing.Point(97, 229)
        Me.cboDept.Name = "cboDept"
        Me.cboDept.Size = New System.Drawing.Size(159, 21)
        Me.cboDept.TabIndex = 4
        Me.cboDept.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 232)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 15)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Department"
        '
        'frmGLRptFinancials
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(349, 300)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboDept)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.txtDate)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.cboRptOption)
        Me.Controls.Add(Me.lblRptOption)
        Me.Controls.Add(Me.cboReportsDest)
        Me.Controls.Add(Me.lblReportsDest)
        Me.Controls.Add(Me.gbxReportType)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGLRptFinancials"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Financial Reports"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxReportType.ResumeLayout(False)
        Me.gbxReportType.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents gbxReportType As System.Windows.Forms.GroupBox
    Friend WithEvents btnSchedule As System.Windows.Forms.RadioButton
    Friend WithEvents btnBalSheet As System.Windows.Forms.RadioButton
    Friend WithEvents btnIncStmt As System.Windows.Forms.RadioButton
    Friend WithEvents btnCompIncStmt As System.Windows.Forms.RadioButton
    Friend WithEvents btnBudgIncStmt As System.Windows.Forms.RadioButton
    Friend WithEvents btnStdRpts As System.Windows.Forms.RadioButton
    Friend WithEvents cboReportsDest As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblReportsDest As System.Windows.Forms.Label
    Friend WithEvents cboRptOption As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblRptOption As System.Windows.Forms.Label
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents txtDate As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents ProgressBar As Janus.Windows.EditControls.UIProgressBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboDept As Janus.Windows.EditControls.UIComboBox
End Class
