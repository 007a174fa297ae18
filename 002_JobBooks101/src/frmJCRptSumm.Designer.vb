<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJCRptSumm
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
        Dim UIComboBoxItem11 As Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJCRptSumm))
        Dim UIComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem9 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem10 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        UIComboBoxItem2 = New Janus.Windows.EditControls.UIComboBoxItem
        UIComboBoxItem11 = New Janus.Windows.EditControls.UIComboBoxItem
        Me.txtRptDateTo = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.txtRptDateFrom = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.lblRptDateTo = New System.Windows.Forms.Label
        Me.lblRptDateFrom = New System.Windows.Forms.Label
        Me.cboReportsDest = New Janus.Windows.EditControls.UIComboBox
        Me.lblReportsDest = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.cboJobStatus = New Janus.Windows.EditControls.UIComboBox
        Me.lblJobStatus = New System.Windows.Forms.Label
        Me.picProjLookup = New System.Windows.Forms.PictureBox
        Me.txtProjName = New System.Windows.Forms.TextBox
        Me.lblProject = New System.Windows.Forms.Label
        Me.picJobLookup = New System.Windows.Forms.PictureBox
        Me.txtJobName = New System.Windows.Forms.TextBox
        Me.lblJob = New System.Windows.Forms.Label
        Me.cboRptType = New Janus.Windows.EditControls.UIComboBox
        Me.lblRptType = New System.Windows.Forms.Label
        Me.lblSupervisor = New System.Windows.Forms.Label
        Me.cboSupervisorList = New Janus.Windows.EditControls.UIComboBox
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.txtProjNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtJobNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        CType(Me.picProjLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picJobLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtRptDateTo
        '
        Me.txtRptDateTo.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.txtRptDateTo.Enabled = False
        Me.txtRptDateTo.Location = New System.Drawing.Point(140, 148)
        Me.txtRptDateTo.Name = "txtRptDateTo"
        Me.txtRptDateTo.Size = New System.Drawing.Size(100, 21)
        Me.txtRptDateTo.TabIndex = 13
        Me.txtRptDateTo.Value = New Date(1, 2, 1, 0, 0, 0, 0)
        Me.txtRptDateTo.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'txtRptDateFrom
        '
        Me.txtRptDateFrom.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.txtRptDateFrom.Enabled = False
        Me.txtRptDateFrom.Location = New System.Drawing.Point(140, 121)
        Me.txtRptDateFrom.Name = "txtRptDateFrom"
        Me.txtRptDateFrom.Size = New System.Drawing.Size(100, 21)
        Me.txtRptDateFrom.TabIndex = 11
        Me.txtRptDateFrom.Value = New Date(1, 2, 1, 0, 0, 0, 0)
        Me.txtRptDateFrom.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'lblRptDateTo
        '
        Me.lblRptDateTo.AutoSize = True
        Me.lblRptDateTo.Location = New System.Drawing.Point(113, 151)
        Me.lblRptDateTo.Name = "lblRptDateTo"
        Me.lblRptDateTo.Size = New System.Drawing.Size(21, 15)
        Me.lblRptDateTo.TabIndex = 12
        Me.lblRptDateTo.Text = "To"
        '
        'lblRptDateFrom
        '
        Me.lblRptDateFrom.AutoSize = True
        Me.lblRptDateFrom.Location = New System.Drawing.Point(12, 124)
        Me.lblRptDateFrom.Name = "lblRptDateFrom"
        Me.lblRptDateFrom.Size = New System.Drawing.Size(122, 15)
        Me.lblRptDateFrom.TabIndex = 10
        Me.lblRptDateFrom.Text = "Reporting Date From"
        '
        'cboReportsDest
        '
        Me.cboReportsDest.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem1.FormatStyle.Alpha = 0
        UIComboBoxItem1.IsSeparator = False
        UIComboBoxItem1.Text = "Preview"
        UIComboBoxItem1.Value = CType(0, Short)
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
        Me.cboReportsDest.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem1, UIComboBoxItem3, UIComboBoxItem4, UIComboBoxItem5, UIComboBoxItem6, UIComboBoxItem7})
        Me.cboReportsDest.Location = New System.Drawing.Point(140, 13)
        Me.cboReportsDest.Name = "cboReportsDest"
        Me.cboReportsDest.Size = New System.Drawing.Size(159, 21)
        Me.cboReportsDest.TabIndex = 1
        Me.cboReportsDest.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblReportsDest
        '
        Me.lblReportsDest.AutoSize = True
        Me.lblReportsDest.Location = New System.Drawing.Point(64, 16)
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
        Me.btnCancel.Location = New System.Drawing.Point(327, 238)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 19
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
        Me.btnOK.Location = New System.Drawing.Point(246, 238)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 18
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'cboJobStatus
        '
        Me.cboJobStatus.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem8.FormatStyle.Alpha = 0
        UIComboBoxItem8.IsSeparator = False
        UIComboBoxItem8.Text = "Open"
        UIComboBoxItem8.Value = CType(0, Short)
        UIComboBoxItem9.FormatStyle.Alpha = 0
        UIComboBoxItem9.IsSeparator = False
        UIComboBoxItem9.Text = "Closed"
        UIComboBoxItem9.Value = CType(1, Short)
        UIComboBoxItem10.FormatStyle.Alpha = 0
        UIComboBoxItem10.IsSeparator = False
        UIComboBoxItem10.Text = "All"
        UIComboBoxItem10.Value = CType(2, Short)
        Me.cboJobStatus.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem8, UIComboBoxItem9, UIComboBoxItem10})
        Me.cboJobStatus.Location = New System.Drawing.Point(140, 40)
        Me.cboJobStatus.Name = "cboJobStatus"
        Me.cboJobStatus.Size = New System.Drawing.Size(159, 21)
        Me.cboJobStatus.TabIndex = 3
        Me.cboJobStatus.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblJobStatus
        '
        Me.lblJobStatus.AutoSize = True
        Me.lblJobStatus.Location = New System.Drawing.Point(69, 43)
        Me.lblJobStatus.Name = "lblJobStatus"
        Me.lblJobStatus.Size = New System.Drawing.Size(65, 15)
        Me.lblJobStatus.TabIndex = 2
        Me.lblJobStatus.Text = "Job Status"
        '
        'picProjLookup
        '
        Me.picProjLookup.BackColor = System.Drawing.Color.Transparent
        Me.picProjLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picProjLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picProjLookup.Location = New System.Drawing.Point(181, 69)
        Me.picProjLookup.Name = "picProjLookup"
        Me.picProjLookup.Size = New System.Drawing.Size(20, 20)
        Me.picProjLookup.TabIndex = 45
        Me.picProjLookup.TabStop = False
        Me.picProjLookup.Tag = "txtProjNo"
        '
        'txtProjName
        '
        Me.txtProjName.BackColor = System.Drawing.Color.LightGray
        Me.txtProjName.Location = New System.Drawing.Point(207, 67)
        Me.txtProjName.Name = "txtProjName"
        Me.txtProjName.ReadOnly = True
        Me.txtProjName.Size = New System.Drawing.Size(184, 21)
        Me.txtProjName.TabIndex = 6
        Me.txtProjName.TabStop = False
        '
        'lblProject
        '
        Me.lblProject.AutoSize = True
        Me.lblProject.BackColor = System.Drawing.Color.Transparent
        Me.lblProject.Location = New System.Drawing.Point(89, 70)
        Me.lblProject.Name = "lblProject"
        Me.lblProject.Size = New System.Drawing.Size(45, 15)
        Me.lblProject.TabIndex = 4
        Me.lblProject.Text = "Project"
        '
        'picJobLookup
        '
        Me.picJobLookup.BackColor = System.Drawing.Color.Transparent
        Me.picJobLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picJobLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picJobLookup.Location = New System.Drawing.Point(181, 96)
        Me.picJobLookup.Name = "picJobLookup"
        Me.picJobLookup.Size = New System.Drawing.Size(20, 20)
        Me.picJobLookup.TabIndex = 49
        Me.picJobLookup.TabStop = False
        Me.picJobLookup.Tag = "txtJobNo"
        '
        'txtJobName
        '
        Me.txtJobName.BackColor = System.Drawing.Color.LightGray
        Me.txtJobName.Location = New System.Drawing.Point(207, 94)
        Me.txtJobName.Name = "txtJobName"
        Me.txtJobName.ReadOnly = True
        Me.txtJobName.Size = New System.Drawing.Size(184, 21)
        Me.txtJobName.TabIndex = 9
        Me.txtJobName.TabStop = False
        '
        'lblJob
        '
        Me.lblJob.AutoSize = True
        Me.lblJob.BackColor = System.Drawing.Color.Transparent
        Me.lblJob.Location = New System.Drawing.Point(107, 97)
        Me.lblJob.Name = "lblJob"
        Me.lblJob.Size = New System.Drawing.Size(27, 15)
        Me.lblJob.TabIndex = 7
        Me.lblJob.Text = "Job"
        '
        'cboRptType
        '
        Me.cboRptType.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboRptType.Enabled = False
        UIComboBoxItem2.FormatStyle.Alpha = 0
        UIComboBoxItem2.IsSeparator = False
        UIComboBoxItem2.Text = "Change Orders by Job"
        UIComboBoxItem2.Value = CType(0, Short)
        UIComboBoxItem11.FormatStyle.Alpha = 0
        UIComboBoxItem11.IsSeparator = False
        UIComboBoxItem11.Text = "Change Orders by Supervisor"
        UIComboBoxItem11.Value = CType(1, Short)
        Me.cboRptType.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem2, UIComboBoxItem11})
        Me.cboRptType.Location = New System.Drawing.Point(140, 175)
        Me.cboRptType.Name = "cboRptType"
        Me.cboRptType.Size = New System.Drawing.Size(159, 21)
        Me.cboRptType.TabIndex = 15
        Me.cboRptType.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblRptType
        '
        Me.lblRptType.AutoSize = True
        Me.lblRptType.Location = New System.Drawing.Point(61, 178)
        Me.lblRptType.Name = "lblRptType"
        Me.lblRptType.Size = New System.Drawing.Size(73, 15)
        Me.lblRptType.TabIndex = 14
        Me.lblRptType.Text = "Report Type"
        '
        'lblSupervisor
        '
        Me.lblSupervisor.AutoSize = True
        Me.lblSupervisor.BackColor = System.Drawing.Color.Transparent
        Me.lblSupervisor.Location = New System.Drawing.Point(68, 205)
        Me.lblSupervisor.Name = "lblSupervisor"
        Me.lblSupervisor.Size = New System.Drawing.Size(66, 15)
        Me.lblSupervisor.TabIndex = 16
        Me.lblSupervisor.Text = "Supervisor"
        '
        'cboSupervisorList
        '
        Me.cboSupervisorList.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboSupervisorList.Enabled = False
        Me.cboSupervisorList.Location = New System.Drawing.Point(140, 202)
        Me.cboSupervisorList.Name = "cboSupervisorList"
        Me.cboSupervisorList.Size = New System.Drawing.Size(159, 21)
        Me.cboSupervisorList.TabIndex = 17
        Me.cboSupervisorList.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'txtProjNo
        '
        Me.txtProjNo.FormatString = "#0"
        Me.txtProjNo.Location = New System.Drawing.Point(140, 67)
        Me.txtProjNo.MaxLength = 2
        Me.txtProjNo.Name = "txtProjNo"
        Me.txtProjNo.Size = New System.Drawing.Size(40, 21)
        Me.txtProjNo.TabIndex = 5
        Me.txtProjNo.Text = "0"
        Me.txtProjNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtProjNo.Value = CType(0, Decimal)
        '
        'txtJobNo
        '
        Me.txtJobNo.FormatString = "####0"
        Me.txtJobNo.Location = New System.Drawing.Point(140, 94)
        Me.txtJobNo.MaxLength = 5
        Me.txtJobNo.Name = "txtJobNo"
        Me.txtJobNo.Size = New System.Drawing.Size(40, 21)
        Me.txtJobNo.TabIndex = 8
        Me.txtJobNo.Text = "0"
        Me.txtJobNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJobNo.Value = CType(0, Decimal)
        '
        'frmJCRptSumm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(414, 277)
        Me.Controls.Add(Me.txtJobNo)
        Me.Controls.Add(Me.txtProjNo)
        Me.Controls.Add(Me.cboSupervisorList)
        Me.Controls.Add(Me.lblSupervisor)
        Me.Controls.Add(Me.cboRptType)
        Me.Controls.Add(Me.lblRptType)
        Me.Controls.Add(Me.picJobLookup)
        Me.Controls.Add(Me.txtJobName)
        Me.Controls.Add(Me.lblJob)
        Me.Controls.Add(Me.picProjLookup)
        Me.Controls.Add(Me.txtProjName)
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
        Me.Name = "frmJCRptSumm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmJCRptSumm"
        CType(Me.picProjLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picJobLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtRptDateTo As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents txtRptDateFrom As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents lblRptDateTo As System.Windows.Forms.Label
    Friend WithEvents lblRptDateFrom As System.Windows.Forms.Label
    Friend WithEvents cboReportsDest As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblReportsDest As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents cboJobStatus As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblJobStatus As System.Windows.Forms.Label
    Friend WithEvents picProjLookup As System.Windows.Forms.PictureBox
    Friend WithEvents txtProjName As System.Windows.Forms.TextBox
    Friend WithEvents lblProject As System.Windows.Forms.Label
    Friend WithEvents picJobLookup As System.Windows.Forms.PictureBox
    Friend WithEvents txtJobName As System.Windows.Forms.TextBox
    Friend WithEvents lblJob As System.Windows.Forms.Label
    Friend WithEvents cboRptType As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblRptType As System.Windows.Forms.Label
    Friend WithEvents lblSupervisor As System.Windows.Forms.Label
    Friend WithEvents cboSupervisorList As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents txtProjNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtJobNo As Janus.Windows.GridEX.EditControls.NumericEditBox
End Class
