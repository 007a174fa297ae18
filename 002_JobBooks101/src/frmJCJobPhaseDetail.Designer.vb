<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJCJobPhaseDetail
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
        Dim UIComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJCJobPhaseDetail))
        Dim UIComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem9 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem10 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem11 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem14 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Me.picPhaseLookup = New System.Windows.Forms.PictureBox
        Me.txtPhaseName = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtPhaseNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.picProjLookup = New System.Windows.Forms.PictureBox
        Me.txtProjectName = New System.Windows.Forms.TextBox
        Me.lblProject = New System.Windows.Forms.Label
        Me.txtProjectNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.picJobLookup = New System.Windows.Forms.PictureBox
        Me.txtJobName = New System.Windows.Forms.TextBox
        Me.lblJob = New System.Windows.Forms.Label
        Me.txtJobNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cboJobPhaseStatus = New Janus.Windows.EditControls.UIComboBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtProjAdditional = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtProjFinal = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtJTD = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtEstimate = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtVariance = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtCommitted = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtCurrent = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboType = New Janus.Windows.EditControls.UIComboBox
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.picPhaseLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picProjLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picJobLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picPhaseLookup
        '
        Me.picPhaseLookup.BackColor = System.Drawing.Color.Transparent
        Me.picPhaseLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picPhaseLookup.Image = Global.JobBooks101.My.Resources.Resources._23_6_16x16
        Me.picPhaseLookup.Location = New System.Drawing.Point(166, 71)
        Me.picPhaseLookup.Name = "picPhaseLookup"
        Me.picPhaseLookup.Size = New System.Drawing.Size(20, 20)
        Me.picPhaseLookup.TabIndex = 72
        Me.picPhaseLookup.TabStop = False
        Me.picPhaseLookup.Tag = "txtPhaseNo"
        '
        'txtPhaseName
        '
        Me.txtPhaseName.BackColor = System.Drawing.Color.White
        Me.txtPhaseName.Location = New System.Drawing.Point(192, 69)
        Me.txtPhaseName.Name = "txtPhaseName"
        Me.txtPhaseName.Size = New System.Drawing.Size(272, 21)
        Me.txtPhaseName.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(73, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 15)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Phase"
        '
        'txtPhaseNo
        '
        Me.txtPhaseNo.FormatString = "####0"
        Me.txtPhaseNo.Location = New System.Drawing.Point(122, 69)
        Me.txtPhaseNo.MaxLength = 5
        Me.txtPhaseNo.Name = "txtPhaseNo"
        Me.txtPhaseNo.Size = New System.Drawing.Size(43, 21)
        Me.txtPhaseNo.TabIndex = 2
        Me.txtPhaseNo.Text = "0"
        Me.txtPhaseNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtPhaseNo.Value = 0
        '
        'picProjLookup
        '
        Me.picProjLookup.BackColor = System.Drawing.Color.Transparent
        Me.picProjLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picProjLookup.Image = Global.JobBooks101.My.Resources.Resources._23_6_16x16
        Me.picProjLookup.Location = New System.Drawing.Point(166, 13)
        Me.picProjLookup.Name = "picProjLookup"
        Me.picProjLookup.Size = New System.Drawing.Size(20, 20)
        Me.picProjLookup.TabIndex = 67
        Me.picProjLookup.TabStop = False
        Me.picProjLookup.Tag = "txtProjectNo"
        '
        'txtProjectName
        '
        Me.txtProjectName.BackColor = System.Drawing.Color.LightGray
        Me.txtProjectName.Location = New System.Drawing.Point(192, 12)
        Me.txtProjectName.Name = "txtProjectName"
        Me.txtProjectName.ReadOnly = True
        Me.txtProjectName.Size = New System.Drawing.Size(272, 21)
        Me.txtProjectName.TabIndex = 2
        Me.txtProjectName.TabStop = False
        '
        'lblProject
        '
        Me.lblProject.AutoSize = True
        Me.lblProject.Location = New System.Drawing.Point(71, 15)
        Me.lblProject.Name = "lblProject"
        Me.lblProject.Size = New System.Drawing.Size(45, 15)
        Me.lblProject.TabIndex = 0
        Me.lblProject.Text = "Project"
        '
        'txtProjectNo
        '
        Me.txtProjectNo.FormatString = "#0"
        Me.txtProjectNo.Location = New System.Drawing.Point(122, 12)
        Me.txtProjectNo.MaxLength = 2
        Me.txtProjectNo.Name = "txtProjectNo"
        Me.txtProjectNo.Size = New System.Drawing.Size(43, 21)
        Me.txtProjectNo.TabIndex = 0
        Me.txtProjectNo.Text = "0"
        Me.txtProjectNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtProjectNo.Value = 0
        '
        'picJobLookup
        '
        Me.picJobLookup.BackColor = System.Drawing.Color.Transparent
        Me.picJobLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picJobLookup.Image = Global.JobBooks101.My.Resources.Resources._23_6_16x16
        Me.picJobLookup.Location = New System.Drawing.Point(166, 41)
        Me.picJobLookup.Name = "picJobLookup"
        Me.picJobLookup.Size = New System.Drawing.Size(20, 20)
        Me.picJobLookup.TabIndex = 62
        Me.picJobLookup.TabStop = False
        Me.picJobLookup.Tag = "txtJobNo"
        '
        'txtJobName
        '
        Me.txtJobName.BackColor = System.Drawing.Color.LightGray
        Me.txtJobName.Location = New System.Drawing.Point(192, 40)
        Me.txtJobName.Name = "txtJobName"
        Me.txtJobName.ReadOnly = True
        Me.txtJobName.Size = New System.Drawing.Size(272, 21)
        Me.txtJobName.TabIndex = 5
        Me.txtJobName.TabStop = False
        '
        'lblJob
        '
        Me.lblJob.AutoSize = True
        Me.lblJob.Location = New System.Drawing.Point(89, 43)
        Me.lblJob.Name = "lblJob"
        Me.lblJob.Size = New System.Drawing.Size(27, 15)
        Me.lblJob.TabIndex = 3
        Me.lblJob.Text = "Job"
        '
        'txtJobNo
        '
        Me.txtJobNo.FormatString = "####0"
        Me.txtJobNo.Location = New System.Drawing.Point(122, 40)
        Me.txtJobNo.MaxLength = 5
        Me.txtJobNo.Name = "txtJobNo"
        Me.txtJobNo.Size = New System.Drawing.Size(43, 21)
        Me.txtJobNo.TabIndex = 1
        Me.txtJobNo.Text = "0"
        Me.txtJobNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtJobNo.Value = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 15)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Job Phase Status"
        '
        'cboJobPhaseStatus
        '
        Me.cboJobPhaseStatus.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem1.FormatStyle.Alpha = 0
        UIComboBoxItem1.IsSeparator = False
        UIComboBoxItem1.Text = "Pending"
        UIComboBoxItem4.FormatStyle.Alpha = 0
        UIComboBoxItem4.IsSeparator = False
        UIComboBoxItem4.Text = "In Process"
        UIComboBoxItem5.FormatStyle.Alpha = 0
        UIComboBoxItem5.IsSeparator = False
        UIComboBoxItem5.Text = "Complete"
        Me.cboJobPhaseStatus.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem1, UIComboBoxItem4, UIComboBoxItem5})
        Me.cboJobPhaseStatus.Location = New System.Drawing.Point(122, 97)
        Me.cboJobPhaseStatus.Name = "cboJobPhaseStatus"
        Me.cboJobPhaseStatus.Size = New System.Drawing.Size(132, 21)
        Me.cboJobPhaseStatus.TabIndex = 4
        Me.cboJobPhaseStatus.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(398, 313)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 14
        Me.btnCancel.Text = " &Cancel"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Image = CType(resources.GetObject("btnOK.Image"), System.Drawing.Image)
        Me.btnOK.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnOK.Location = New System.Drawing.Point(317, 313)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 13
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(28, 291)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(89, 15)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Proj. Additional"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(87, 183)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 15)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "JTD"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(54, 318)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(62, 15)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "Proj. Final"
        '
        'txtProjAdditional
        '
        Me.txtProjAdditional.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Decimal
        Me.txtProjAdditional.Location = New System.Drawing.Point(122, 287)
        Me.txtProjAdditional.MaxLength = 10
        Me.txtProjAdditional.Name = "txtProjAdditional"
        Me.txtProjAdditional.Size = New System.Drawing.Size(100, 21)
        Me.txtProjAdditional.TabIndex = 11
        Me.txtProjAdditional.Text = "$0.00"
        Me.txtProjAdditional.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtProjAdditional.Value = 0
        '
        'txtProjFinal
        '
        Me.txtProjFinal.BackColor = System.Drawing.Color.LightGray
        Me.txtProjFinal.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Decimal
        Me.txtProjFinal.Location = New System.Drawing.Point(122, 314)
        Me.txtProjFinal.MaxLength = 10
        Me.txtProjFinal.Name = "txtProjFinal"
        Me.txtProjFinal.ReadOnly = True
        Me.txtProjFinal.Size = New System.Drawing.Size(100, 21)
        Me.txtProjFinal.TabIndex = 12
        Me.txtProjFinal.TabStop = False
        Me.txtProjFinal.Text = "$0.00"
        Me.txtProjFinal.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtProjFinal.Value = 0
        '
        'txtJTD
        '
        Me.txtJTD.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Decimal
        Me.txtJTD.Location = New System.Drawing.Point(122, 179)
        Me.txtJTD.MaxLength = 10
        Me.txtJTD.Name = "txtJTD"
        Me.txtJTD.Size = New System.Drawing.Size(100, 21)
        Me.txtJTD.TabIndex = 7
        Me.txtJTD.Text = "$0.00"
        Me.txtJTD.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJTD.Value = 0
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(60, 210)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 15)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Estimate"
        '
        'txtEstimate
        '
        Me.txtEstimate.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Decimal
        Me.txtEstimate.Location = New System.Drawing.Point(122, 206)
        Me.txtEstimate.MaxLength = 10
        Me.txtEstimate.Name = "txtEstimate"
        Me.txtEstimate.Size = New System.Drawing.Size(100, 21)
        Me.txtEstimate.TabIndex = 8
        Me.txtEstimate.Text = "$0.00"
        Me.txtEstimate.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtEstimate.Value = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(61, 237)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 15)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Variance"
        '
        'txtVariance
        '
        Me.txtVariance.BackColor = System.Drawing.Color.LightGray
        Me.txtVariance.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Decimal
        Me.txtVariance.Location = New System.Drawing.Point(122, 233)
        Me.txtVariance.MaxLength = 10
        Me.txtVariance.Name = "txtVariance"
        Me.txtVariance.ReadOnly = True
        Me.txtVariance.Size = New System.Drawing.Size(100, 21)
        Me.txtVariance.TabIndex = 9
        Me.txtVariance.Text = "$0.00"
        Me.txtVariance.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtVariance.Value = 0
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(48, 264)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(68, 15)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "Committed"
        '
        'txtCommitted
        '
        Me.txtCommitted.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Decimal
        Me.txtCommitted.Location = New System.Drawing.Point(122, 260)
        Me.txtCommitted.MaxLength = 10
        Me.txtCommitted.Name = "txtCommitted"
        Me.txtCommitted.Size = New System.Drawing.Size(100, 21)
        Me.txtCommitted.TabIndex = 10
        Me.txtCommitted.Text = "$0.00"
        Me.txtCommitted.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtCommitted.Value = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(68, 156)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 15)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Current"
        '
        'txtCurrent
        '
        Me.txtCurrent.DecimalDigits = 2
        Me.txtCurrent.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Decimal
        Me.txtCurrent.Location = New System.Drawing.Point(122, 152)
        Me.txtCurrent.MaxLength = 10
        Me.txtCurrent.Name = "txtCurrent"
        Me.txtCurrent.Size = New System.Drawing.Size(100, 21)
        Me.txtCurrent.TabIndex = 6
        Me.txtCurrent.Text = "$0.00"
        Me.txtCurrent.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtCurrent.Value = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(41, 128)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 15)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Type of Cost"
        '
        'cboType
        '
        Me.cboType.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem6.FormatStyle.Alpha = 0
        UIComboBoxItem6.IsSeparator = False
        UIComboBoxItem6.Text = "Material"
        UIComboBoxItem7.FormatStyle.Alpha = 0
        UIComboBoxItem7.IsSeparator = False
        UIComboBoxItem7.Text = "Subcontract"
        UIComboBoxItem8.FormatStyle.Alpha = 0
        UIComboBoxItem8.IsSeparator = False
        UIComboBoxItem8.Text = "Equipment"
        UIComboBoxItem9.FormatStyle.Alpha = 0
        UIComboBoxItem9.IsSeparator = False
        UIComboBoxItem9.Text = "Labor"
        UIComboBoxItem10.FormatStyle.Alpha = 0
        UIComboBoxItem10.IsSeparator = False
        UIComboBoxItem10.Text = "Lot Costs"
        UIComboBoxItem11.FormatStyle.Alpha = 0
        UIComboBoxItem11.IsSeparator = False
        UIComboBoxItem11.Text = "Closing Costs"
        UIComboBoxItem2.FormatStyle.Alpha = 0
        UIComboBoxItem2.IsSeparator = False
        UIComboBoxItem2.Text = "Sales Commissions"
        UIComboBoxItem3.FormatStyle.Alpha = 0
        UIComboBoxItem3.IsSeparator = False
        UIComboBoxItem3.Text = "Administrative"
        UIComboBoxItem14.FormatStyle.Alpha = 0
        UIComboBoxItem14.IsSeparator = False
        UIComboBoxItem14.Text = "Other"
        Me.cboType.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem6, UIComboBoxItem7, UIComboBoxItem8, UIComboBoxItem9, UIComboBoxItem10, UIComboBoxItem11, UIComboBoxItem2, UIComboBoxItem3, UIComboBoxItem14})
        Me.cboType.Location = New System.Drawing.Point(122, 125)
        Me.cboType.Name = "cboType"
        Me.cboType.Size = New System.Drawing.Size(132, 21)
        Me.cboType.TabIndex = 5
        Me.cboType.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmJCJobPhaseDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(485, 358)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtCurrent)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtJTD)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cboType)
        Me.Controls.Add(Me.txtEstimate)
        Me.Controls.Add(Me.txtProjAdditional)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtVariance)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.txtCommitted)
        Me.Controls.Add(Me.txtProjFinal)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cboJobPhaseStatus)
        Me.Controls.Add(Me.picPhaseLookup)
        Me.Controls.Add(Me.txtPhaseName)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtPhaseNo)
        Me.Controls.Add(Me.picProjLookup)
        Me.Controls.Add(Me.txtProjectName)
        Me.Controls.Add(Me.lblProject)
        Me.Controls.Add(Me.txtProjectNo)
        Me.Controls.Add(Me.picJobLookup)
        Me.Controls.Add(Me.txtJobName)
        Me.Controls.Add(Me.lblJob)
        Me.Controls.Add(Me.txtJobNo)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmJCJobPhaseDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Job Phase Detail"
        CType(Me.picPhaseLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picProjLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picJobLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picPhaseLookup As System.Windows.Forms.PictureBox
    Friend WithEvents txtPhaseName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPhaseNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents picProjLookup As System.Windows.Forms.PictureBox
    Friend WithEvents txtProjectName As System.Windows.Forms.TextBox
    Friend WithEvents lblProject As System.Windows.Forms.Label
    Friend WithEvents txtProjectNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents picJobLookup As System.Windows.Forms.PictureBox
    Friend WithEvents txtJobName As System.Windows.Forms.TextBox
    Friend WithEvents lblJob As System.Windows.Forms.Label
    Friend WithEvents txtJobNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboJobPhaseStatus As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCurrent As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtJTD As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtEstimate As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtVariance As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtProjAdditional As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtProjFinal As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtCommitted As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboType As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
