<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJCDrwSchPrintSumm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJCDrwSchPrintSumm))
        Dim UIComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.cboReportsDest = New Janus.Windows.EditControls.UIComboBox
        Me.lblReportsDest = New System.Windows.Forms.Label
        Me.txtProjectName = New System.Windows.Forms.TextBox
        Me.txtJobName = New System.Windows.Forms.TextBox
        Me.txtJobNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtProjNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.picJobLookup = New System.Windows.Forms.PictureBox
        Me.lblJob = New System.Windows.Forms.Label
        Me.picProjLookup = New System.Windows.Forms.PictureBox
        Me.lblProject = New System.Windows.Forms.Label
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.picJobLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picProjLookup, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.btnCancel.Location = New System.Drawing.Point(315, 100)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 4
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
        Me.btnOK.Location = New System.Drawing.Point(234, 100)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOK.UseVisualStyleBackColor = True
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
        Me.cboReportsDest.Location = New System.Drawing.Point(88, 12)
        Me.cboReportsDest.Name = "cboReportsDest"
        Me.cboReportsDest.Size = New System.Drawing.Size(159, 21)
        Me.cboReportsDest.TabIndex = 0
        Me.cboReportsDest.VisualStyle = CType(5, Janus.Windows.UI.VisualStyle)
        '
        'lblReportsDest
        '
        Me.lblReportsDest.AutoSize = True
        Me.lblReportsDest.Location = New System.Drawing.Point(12, 15)
        Me.lblReportsDest.Name = "lblReportsDest"
        Me.lblReportsDest.Size = New System.Drawing.Size(70, 15)
        Me.lblReportsDest.TabIndex = 39
        Me.lblReportsDest.Text = "Destination"
        '
        'txtProjectName
        '
        Me.txtProjectName.BackColor = System.Drawing.Color.LightGray
        Me.txtProjectName.Location = New System.Drawing.Point(158, 37)
        Me.txtProjectName.Name = "txtProjectName"
        Me.txtProjectName.ReadOnly = True
        Me.txtProjectName.Size = New System.Drawing.Size(219, 21)
        Me.txtProjectName.TabIndex = 74
        Me.txtProjectName.TabStop = False
        '
        'txtJobName
        '
        Me.txtJobName.BackColor = System.Drawing.Color.LightGray
        Me.txtJobName.Location = New System.Drawing.Point(158, 64)
        Me.txtJobName.Name = "txtJobName"
        Me.txtJobName.ReadOnly = True
        Me.txtJobName.Size = New System.Drawing.Size(219, 21)
        Me.txtJobName.TabIndex = 77
        Me.txtJobName.TabStop = False
        '
        'txtJobNo
        '
        Me.txtJobNo.FormatString = "####0"
        Me.txtJobNo.Location = New System.Drawing.Point(88, 64)
        Me.txtJobNo.MaxLength = 5
        Me.txtJobNo.Name = "txtJobNo"
        Me.txtJobNo.Size = New System.Drawing.Size(43, 21)
        Me.txtJobNo.TabIndex = 2
        Me.txtJobNo.Text = "0"
        Me.txtJobNo.TextAlignment = CType(1, Janus.Windows.GridEX.TextAlignment)
        Me.txtJobNo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtProjNo
        '
        Me.txtProjNo.FormatString = "#0"
        Me.txtProjNo.Location = New System.Drawing.Point(88, 37)
        Me.txtProjNo.MaxLength = 2
        Me.txtProjNo.Name = "txtProjNo"
        Me.txtProjNo.Size = New System.Drawing.Size(43, 21)
        Me.txtProjNo.TabIndex = 1
        Me.txtProjNo.Text = "0"
        Me.txtProjNo.TextAlignment = CType(1, Janus.Windows.GridEX.TextAlignment)
        Me.txtProjNo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'picJobLookup
        '
        Me.picJobLookup.BackColor = System.Drawing.Color.Transparent
        Me.picJobLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picJobLookup.Image = My.Resources._23_6_16x16
        Me.picJobLookup.Location = New System.Drawing.Point(132, 66)
        Me.picJobLookup.Name = "picJobLookup"
        Me.picJobLookup.Size = New System.Drawing.Size(20, 20)
        Me.picJobLookup.TabIndex = 79
        Me.picJobLookup.TabStop = False
        Me.picJobLookup.Tag = "txtJobNo"
        '
        'lblJob
        '
        Me.lblJob.AutoSize = True
        Me.lblJob.BackColor = System.Drawing.Color.Transparent
        Me.lblJob.Location = New System.Drawing.Point(55, 67)
        Me.lblJob.Name = "lblJob"
        Me.lblJob.Size = New System.Drawing.Size(27, 15)
        Me.lblJob.TabIndex = 75
        Me.lblJob.Text = "Job"
        '
        'picProjLookup
        '
        Me.picProjLookup.BackColor = System.Drawing.Color.Transparent
        Me.picProjLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picProjLookup.Image = My.Resources._23_6_16x16
        Me.picProjLookup.Location = New System.Drawing.Point(132, 39)
        Me.picProjLookup.Name = "picProjLookup"
        Me.picProjLookup.Size = New System.Drawing.Size(20, 20)
        Me.picProjLookup.TabIndex = 78
        Me.picProjLookup.TabStop = False
        Me.picProjLookup.Tag = "txtProjNo"
        '
        'lblProject
        '
        Me.lblProject.AutoSize = True
        Me.lblProject.BackColor = System.Drawing.Color.Transparent
        Me.lblProject.Location = New System.Drawing.Point(37, 40)
        Me.lblProject.Name = "lblProject"
        Me.lblProject.Size = New System.Drawing.Size(45, 15)
        Me.lblProject.TabIndex = 72
        Me.lblProject.Text = "Project"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmJCDrwSchPrintSumm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(402, 139)
        Me.Controls.Add(Me.txtProjectName)
        Me.Controls.Add(Me.txtJobName)
        Me.Controls.Add(Me.txtJobNo)
        Me.Controls.Add(Me.txtProjNo)
        Me.Controls.Add(Me.picJobLookup)
        Me.Controls.Add(Me.lblJob)
        Me.Controls.Add(Me.picProjLookup)
        Me.Controls.Add(Me.lblProject)
        Me.Controls.Add(Me.cboReportsDest)
        Me.Controls.Add(Me.lblReportsDest)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmJCDrwSchPrintSumm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Print Draw Schedule Summary"
        CType(Me.picJobLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picProjLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents cboReportsDest As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblReportsDest As System.Windows.Forms.Label
    Friend WithEvents txtProjectName As System.Windows.Forms.TextBox
    Friend WithEvents txtJobName As System.Windows.Forms.TextBox
    Friend WithEvents txtJobNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtProjNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents picJobLookup As System.Windows.Forms.PictureBox
    Friend WithEvents lblJob As System.Windows.Forms.Label
    Friend WithEvents picProjLookup As System.Windows.Forms.PictureBox
    Friend WithEvents lblProject As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
