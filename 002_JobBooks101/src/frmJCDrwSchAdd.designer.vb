<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJCDrwSchAdd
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
        Dim cboLender_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJCDrwSchAdd))
        cboLender_DesignTimeLayout = New Janus.Windows.GridEX.GridEXLayout
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.lblTemplate = New System.Windows.Forms.Label
        Me.picJobLookup = New System.Windows.Forms.PictureBox
        Me.picProjLookup = New System.Windows.Forms.PictureBox
        Me.txtJobName = New System.Windows.Forms.TextBox
        Me.lblProject = New System.Windows.Forms.Label
        Me.lblJob = New System.Windows.Forms.Label
        Me.txtJob = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtProject = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtProjectName = New System.Windows.Forms.TextBox
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.cboTemplate = New Janus.Windows.EditControls.UIComboBox
        Me.lblLender = New System.Windows.Forms.Label
        Me.lblLoanNo = New System.Windows.Forms.Label
        Me.txtLoanNo = New System.Windows.Forms.TextBox
        Me.cboLender = New Janus.Windows.GridEX.EditControls.MultiColumnCombo
        CType(Me.picJobLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picProjLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboLender, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(359, 149)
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
        Me.btnOK.Location = New System.Drawing.Point(278, 149)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'lblTemplate
        '
        Me.lblTemplate.AutoSize = True
        Me.lblTemplate.Location = New System.Drawing.Point(18, 71)
        Me.lblTemplate.Name = "lblTemplate"
        Me.lblTemplate.Size = New System.Drawing.Size(59, 15)
        Me.lblTemplate.TabIndex = 13
        Me.lblTemplate.Text = "Template"
        '
        'picJobLookup
        '
        Me.picJobLookup.BackColor = System.Drawing.Color.Transparent
        Me.picJobLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picJobLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picJobLookup.Location = New System.Drawing.Point(141, 41)
        Me.picJobLookup.Name = "picJobLookup"
        Me.picJobLookup.Size = New System.Drawing.Size(20, 20)
        Me.picJobLookup.TabIndex = 50
        Me.picJobLookup.TabStop = False
        Me.picJobLookup.Tag = "txtJob"
        '
        'picProjLookup
        '
        Me.picProjLookup.BackColor = System.Drawing.Color.Transparent
        Me.picProjLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picProjLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picProjLookup.Location = New System.Drawing.Point(127, 14)
        Me.picProjLookup.Name = "picProjLookup"
        Me.picProjLookup.Size = New System.Drawing.Size(20, 20)
        Me.picProjLookup.TabIndex = 49
        Me.picProjLookup.TabStop = False
        Me.picProjLookup.Tag = "txtProject"
        '
        'txtJobName
        '
        Me.txtJobName.BackColor = System.Drawing.Color.LightGray
        Me.txtJobName.Location = New System.Drawing.Point(167, 40)
        Me.txtJobName.Name = "txtJobName"
        Me.txtJobName.ReadOnly = True
        Me.txtJobName.Size = New System.Drawing.Size(258, 21)
        Me.txtJobName.TabIndex = 48
        Me.txtJobName.TabStop = False
        '
        'lblProject
        '
        Me.lblProject.AutoSize = True
        Me.lblProject.Location = New System.Drawing.Point(32, 16)
        Me.lblProject.Name = "lblProject"
        Me.lblProject.Size = New System.Drawing.Size(45, 15)
        Me.lblProject.TabIndex = 46
        Me.lblProject.Text = "Project"
        '
        'lblJob
        '
        Me.lblJob.AutoSize = True
        Me.lblJob.Location = New System.Drawing.Point(50, 43)
        Me.lblJob.Name = "lblJob"
        Me.lblJob.Size = New System.Drawing.Size(27, 15)
        Me.lblJob.TabIndex = 45
        Me.lblJob.Text = "Job"
        '
        'txtJob
        '
        Me.txtJob.FormatString = "####0"
        Me.txtJob.Location = New System.Drawing.Point(83, 39)
        Me.txtJob.MaxLength = 5
        Me.txtJob.Name = "txtJob"
        Me.txtJob.Size = New System.Drawing.Size(57, 21)
        Me.txtJob.TabIndex = 1
        Me.txtJob.Text = "0"
        Me.txtJob.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtJob.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtProject
        '
        Me.txtProject.FormatString = "#0"
        Me.txtProject.Location = New System.Drawing.Point(83, 12)
        Me.txtProject.MaxLength = 2
        Me.txtProject.Name = "txtProject"
        Me.txtProject.Size = New System.Drawing.Size(43, 21)
        Me.txtProject.TabIndex = 0
        Me.txtProject.Text = "0"
        Me.txtProject.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtProject.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtProjectName
        '
        Me.txtProjectName.BackColor = System.Drawing.Color.LightGray
        Me.txtProjectName.Location = New System.Drawing.Point(153, 12)
        Me.txtProjectName.Name = "txtProjectName"
        Me.txtProjectName.ReadOnly = True
        Me.txtProjectName.Size = New System.Drawing.Size(272, 21)
        Me.txtProjectName.TabIndex = 51
        Me.txtProjectName.TabStop = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'cboTemplate
        '
        Me.cboTemplate.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboTemplate.Location = New System.Drawing.Point(83, 67)
        Me.cboTemplate.Name = "cboTemplate"
        Me.cboTemplate.Size = New System.Drawing.Size(189, 21)
        Me.cboTemplate.TabIndex = 2
        Me.cboTemplate.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblLender
        '
        Me.lblLender.AutoSize = True
        Me.lblLender.Location = New System.Drawing.Point(31, 97)
        Me.lblLender.Name = "lblLender"
        Me.lblLender.Size = New System.Drawing.Size(46, 15)
        Me.lblLender.TabIndex = 53
        Me.lblLender.Text = "Lender"
        '
        'lblLoanNo
        '
        Me.lblLoanNo.AutoSize = True
        Me.lblLoanNo.Location = New System.Drawing.Point(20, 124)
        Me.lblLoanNo.Name = "lblLoanNo"
        Me.lblLoanNo.Size = New System.Drawing.Size(57, 15)
        Me.lblLoanNo.TabIndex = 54
        Me.lblLoanNo.Text = "Loan No."
        '
        'txtLoanNo
        '
        Me.txtLoanNo.Location = New System.Drawing.Point(83, 121)
        Me.txtLoanNo.MaxLength = 30
        Me.txtLoanNo.Name = "txtLoanNo"
        Me.txtLoanNo.Size = New System.Drawing.Size(189, 21)
        Me.txtLoanNo.TabIndex = 4
        '
        'cboLender
        '
        Me.cboLender.ComboStyle = Janus.Windows.GridEX.ComboStyle.DropDownList
        Me.cboLender.DataMember = "JCDrLndr"
        cboLender_DesignTimeLayout.LayoutString = resources.GetString("cboLender_DesignTimeLayout.LayoutString")
        Me.cboLender.DesignTimeLayout = cboLender_DesignTimeLayout
        Me.cboLender.DisplayMember = "LenderName"
        Me.cboLender.Location = New System.Drawing.Point(83, 94)
        Me.cboLender.Name = "cboLender"
        Me.cboLender.SelectedIndex = -1
        Me.cboLender.SelectedItem = Nothing
        Me.cboLender.Size = New System.Drawing.Size(189, 21)
        Me.cboLender.TabIndex = 3
        Me.cboLender.ValueMember = "LenderID"
        Me.cboLender.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'frmJCDrwSchAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(446, 188)
        Me.Controls.Add(Me.cboLender)
        Me.Controls.Add(Me.txtLoanNo)
        Me.Controls.Add(Me.lblLoanNo)
        Me.Controls.Add(Me.lblLender)
        Me.Controls.Add(Me.cboTemplate)
        Me.Controls.Add(Me.txtProjectName)
        Me.Controls.Add(Me.picJobLookup)
        Me.Controls.Add(Me.picProjLookup)
        Me.Controls.Add(Me.txtJobName)
        Me.Controls.Add(Me.lblProject)
        Me.Controls.Add(Me.lblJob)
        Me.Controls.Add(Me.txtJob)
        Me.Controls.Add(Me.txtProject)
        Me.Controls.Add(Me.lblTemplate)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmJCDrwSchAdd"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Add Draw Schedule"
        CType(Me.picJobLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picProjLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboLender, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblTemplate As System.Windows.Forms.Label
    Friend WithEvents picJobLookup As System.Windows.Forms.PictureBox
    Friend WithEvents picProjLookup As System.Windows.Forms.PictureBox
    Friend WithEvents txtJobName As System.Windows.Forms.TextBox
    Friend WithEvents lblProject As System.Windows.Forms.Label
    Friend WithEvents lblJob As System.Windows.Forms.Label
    Friend WithEvents txtJob As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtProject As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtProjectName As System.Windows.Forms.TextBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents cboTemplate As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents txtLoanNo As System.Windows.Forms.TextBox
    Friend WithEvents lblLoanNo As System.Windows.Forms.Label
    Friend WithEvents lblLender As System.Windows.Forms.Label
    Friend WithEvents cboLender As Janus.Windows.GridEX.EditControls.MultiColumnCombo
End Class
