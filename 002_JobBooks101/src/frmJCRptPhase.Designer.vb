<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJCRptPhase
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
        Dim cboPhaseStatus_Item1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim cboPhaseStatus_Item2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim cboPhaseStatus_Item3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim cboPhaseStatus_Item4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim cboJobStatus_Item1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim cboJobStatus_Item2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim cboJobStatus_Item3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim cboReportsDest_Item1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim cboReportsDest_Item2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim grdEX1_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJCRptPhase))
        Me.txtProjectName = New System.Windows.Forms.TextBox
        Me.lblWJTD = New System.Windows.Forms.Label
        Me.lblWEst = New System.Windows.Forms.Label
        Me.chkbxWJTD = New Janus.Windows.EditControls.UICheckBox
        Me.chkbxWEst = New Janus.Windows.EditControls.UICheckBox
        Me.txtProjNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.cboPhaseStatus = New Janus.Windows.EditControls.UIComboBox
        Me.lblPhaseStatus = New System.Windows.Forms.Label
        Me.picProjLookup = New System.Windows.Forms.PictureBox
        Me.lblProject = New System.Windows.Forms.Label
        Me.cboJobStatus = New Janus.Windows.EditControls.UIComboBox
        Me.lblJobStatus = New System.Windows.Forms.Label
        Me.cboReportsDest = New Janus.Windows.EditControls.UIComboBox
        Me.lblReportsDest = New System.Windows.Forms.Label
        Me.grdEX1 = New Janus.Windows.GridEX.GridEX
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.lblJob = New System.Windows.Forms.Label
        Me.chkbxProjFinal = New Janus.Windows.EditControls.UICheckBox
        Me.lblProjFinal = New System.Windows.Forms.Label
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.picProjLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtProjectName
        '
        Me.txtProjectName.BackColor = System.Drawing.Color.LightGray
        Me.txtProjectName.Location = New System.Drawing.Point(151, 93)
        Me.txtProjectName.Name = "txtProjectName"
        Me.txtProjectName.ReadOnly = True
        Me.txtProjectName.Size = New System.Drawing.Size(265, 21)
        Me.txtProjectName.TabIndex = 8
        Me.txtProjectName.TabStop = False
        '
        'lblWJTD
        '
        Me.lblWJTD.AutoSize = True
        Me.lblWJTD.BackColor = System.Drawing.Color.Transparent
        Me.lblWJTD.Enabled = False
        Me.lblWJTD.Location = New System.Drawing.Point(113, 349)
        Me.lblWJTD.Name = "lblWJTD"
        Me.lblWJTD.Size = New System.Drawing.Size(213, 15)
        Me.lblWJTD.TabIndex = 14
        Me.lblWJTD.Text = "Print Only Cost Phases with JTD Cost"
        '
        'lblWEst
        '
        Me.lblWEst.AutoSize = True
        Me.lblWEst.BackColor = System.Drawing.Color.Transparent
        Me.lblWEst.Enabled = False
        Me.lblWEst.Location = New System.Drawing.Point(113, 330)
        Me.lblWEst.Name = "lblWEst"
        Me.lblWEst.Size = New System.Drawing.Size(218, 15)
        Me.lblWEst.TabIndex = 12
        Me.lblWEst.Text = "Print Only Cost Phases with Estimates"
        '
        'chkbxWJTD
        '
        Me.chkbxWJTD.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkbxWJTD.Enabled = False
        Me.chkbxWJTD.ImageAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Near
        Me.chkbxWJTD.Location = New System.Drawing.Point(94, 350)
        Me.chkbxWJTD.Name = "chkbxWJTD"
        Me.chkbxWJTD.Size = New System.Drawing.Size(14, 13)
        Me.chkbxWJTD.TabIndex = 13
        Me.chkbxWJTD.TextVerticalAlignment = Janus.Windows.EditControls.TextAlignment.Near
        Me.chkbxWJTD.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkbxWEst
        '
        Me.chkbxWEst.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkbxWEst.Enabled = False
        Me.chkbxWEst.Location = New System.Drawing.Point(94, 331)
        Me.chkbxWEst.Name = "chkbxWEst"
        Me.chkbxWEst.Size = New System.Drawing.Size(14, 13)
        Me.chkbxWEst.TabIndex = 11
        Me.chkbxWEst.TextVerticalAlignment = Janus.Windows.EditControls.TextAlignment.Near
        Me.chkbxWEst.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtProjNo
        '
        Me.txtProjNo.FormatString = "#0"
        Me.txtProjNo.Location = New System.Drawing.Point(94, 93)
        Me.txtProjNo.MaxLength = 2
        Me.txtProjNo.Name = "txtProjNo"
        Me.txtProjNo.Size = New System.Drawing.Size(30, 21)
        Me.txtProjNo.TabIndex = 7
        Me.txtProjNo.Text = "0"
        Me.txtProjNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtProjNo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'cboPhaseStatus
        '
        Me.cboPhaseStatus.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        cboPhaseStatus_Item1.FormatStyle.Alpha = 0
        cboPhaseStatus_Item1.IsSeparator = False
        cboPhaseStatus_Item1.Text = "Pending"
        cboPhaseStatus_Item2.FormatStyle.Alpha = 0
        cboPhaseStatus_Item2.IsSeparator = False
        cboPhaseStatus_Item2.Text = "In Process"
        cboPhaseStatus_Item3.FormatStyle.Alpha = 0
        cboPhaseStatus_Item3.IsSeparator = False
        cboPhaseStatus_Item3.Text = "Complete"
        cboPhaseStatus_Item4.FormatStyle.Alpha = 0
        cboPhaseStatus_Item4.IsSeparator = False
        cboPhaseStatus_Item4.Text = "All"
        Me.cboPhaseStatus.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {cboPhaseStatus_Item1, cboPhaseStatus_Item2, cboPhaseStatus_Item3, cboPhaseStatus_Item4})
        Me.cboPhaseStatus.Location = New System.Drawing.Point(94, 66)
        Me.cboPhaseStatus.Name = "cboPhaseStatus"
        Me.cboPhaseStatus.Size = New System.Drawing.Size(159, 21)
        Me.cboPhaseStatus.TabIndex = 5
        Me.cboPhaseStatus.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'lblPhaseStatus
        '
        Me.lblPhaseStatus.AutoSize = True
        Me.lblPhaseStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblPhaseStatus.Location = New System.Drawing.Point(7, 69)
        Me.lblPhaseStatus.Name = "lblPhaseStatus"
        Me.lblPhaseStatus.Size = New System.Drawing.Size(81, 15)
        Me.lblPhaseStatus.TabIndex = 4
        Me.lblPhaseStatus.Text = "Phase Status"
        '
        'picProjLookup
        '
        Me.picProjLookup.BackColor = System.Drawing.Color.Transparent
        Me.picProjLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picProjLookup.Image = Global.JobBooks101.My.Resources.Resources._23_6_16x16
        Me.picProjLookup.Location = New System.Drawing.Point(125, 95)
        Me.picProjLookup.Name = "picProjLookup"
        Me.picProjLookup.Size = New System.Drawing.Size(20, 20)
        Me.picProjLookup.TabIndex = 84
        Me.picProjLookup.TabStop = False
        Me.picProjLookup.Tag = "txtProjNo"
        '
        'lblProject
        '
        Me.lblProject.AutoSize = True
        Me.lblProject.BackColor = System.Drawing.Color.Transparent
        Me.lblProject.Location = New System.Drawing.Point(43, 96)
        Me.lblProject.Name = "lblProject"
        Me.lblProject.Size = New System.Drawing.Size(45, 15)
        Me.lblProject.TabIndex = 6
        Me.lblProject.Text = "Project"
        '
        'cboJobStatus
        '
        Me.cboJobStatus.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        cboJobStatus_Item1.FormatStyle.Alpha = 0
        cboJobStatus_Item1.IsSeparator = False
        cboJobStatus_Item1.Text = "Open"
        cboJobStatus_Item1.Value = CType(0, Short)
        cboJobStatus_Item2.FormatStyle.Alpha = 0
        cboJobStatus_Item2.IsSeparator = False
        cboJobStatus_Item2.Text = "Closed"
        cboJobStatus_Item2.Value = CType(1, Short)
        cboJobStatus_Item3.FormatStyle.Alpha = 0
        cboJobStatus_Item3.IsSeparator = False
        cboJobStatus_Item3.Text = "All"
        cboJobStatus_Item3.Value = CType(2, Short)
        Me.cboJobStatus.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {cboJobStatus_Item1, cboJobStatus_Item2, cboJobStatus_Item3})
        Me.cboJobStatus.Location = New System.Drawing.Point(94, 39)
        Me.cboJobStatus.Name = "cboJobStatus"
        Me.cboJobStatus.Size = New System.Drawing.Size(159, 21)
        Me.cboJobStatus.TabIndex = 3
        Me.cboJobStatus.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'lblJobStatus
        '
        Me.lblJobStatus.AutoSize = True
        Me.lblJobStatus.Location = New System.Drawing.Point(23, 42)
        Me.lblJobStatus.Name = "lblJobStatus"
        Me.lblJobStatus.Size = New System.Drawing.Size(65, 15)
        Me.lblJobStatus.TabIndex = 2
        Me.lblJobStatus.Text = "Job Status"
        '
        'cboReportsDest
        '
        Me.cboReportsDest.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        cboReportsDest_Item1.FormatStyle.Alpha = 0
        cboReportsDest_Item1.IsSeparator = False
        cboReportsDest_Item1.Text = "Preview"
        cboReportsDest_Item1.Value = CType(0, Short)
        cboReportsDest_Item2.FormatStyle.Alpha = 0
        cboReportsDest_Item2.IsSeparator = False
        cboReportsDest_Item2.Text = "Print"
        cboReportsDest_Item2.Value = CType(1, Short)
        UIComboBoxItem1.FormatStyle.Alpha = 0
        UIComboBoxItem1.IsSeparator = False
        UIComboBoxItem1.Text = "Adobe PDF"
        UIComboBoxItem1.Value = CType(2, Short)
        UIComboBoxItem2.FormatStyle.Alpha = 0
        UIComboBoxItem2.IsSeparator = False
        UIComboBoxItem2.Text = "MS Word"
        UIComboBoxItem2.Value = CType(3, Short)
        UIComboBoxItem3.FormatStyle.Alpha = 0
        UIComboBoxItem3.IsSeparator = False
        UIComboBoxItem3.Text = "MS Excel"
        UIComboBoxItem3.Value = CType(4, Short)
        UIComboBoxItem4.FormatStyle.Alpha = 0
        UIComboBoxItem4.IsSeparator = False
        UIComboBoxItem4.Text = "HTML"
        UIComboBoxItem4.Value = CType(5, Short)
        Me.cboReportsDest.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {cboReportsDest_Item1, cboReportsDest_Item2, UIComboBoxItem1, UIComboBoxItem2, UIComboBoxItem3, UIComboBoxItem4})
        Me.cboReportsDest.Location = New System.Drawing.Point(94, 12)
        Me.cboReportsDest.Name = "cboReportsDest"
        Me.cboReportsDest.Size = New System.Drawing.Size(159, 21)
        Me.cboReportsDest.TabIndex = 1
        Me.cboReportsDest.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'lblReportsDest
        '
        Me.lblReportsDest.AutoSize = True
        Me.lblReportsDest.Location = New System.Drawing.Point(18, 15)
        Me.lblReportsDest.Name = "lblReportsDest"
        Me.lblReportsDest.Size = New System.Drawing.Size(70, 15)
        Me.lblReportsDest.TabIndex = 0
        Me.lblReportsDest.Text = "Destination"
        '
        'grdEX1
        '
        Me.grdEX1.AllowColumnDrag = False
        Me.grdEX1.AlternatingColors = True
        Me.grdEX1.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.LemonChiffon
        Me.grdEX1.ColumnAutoResize = True
        grdEX1_DesignTimeLayout.LayoutString = resources.GetString("grdEX1_DesignTimeLayout.LayoutString")
        Me.grdEX1.DesignTimeLayout = grdEX1_DesignTimeLayout
        Me.grdEX1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdEX1.GroupByBoxVisible = False
        Me.grdEX1.HideSelection = Janus.Windows.GridEX.HideSelection.HighlightInactive
        Me.grdEX1.Location = New System.Drawing.Point(94, 120)
        Me.grdEX1.Name = "grdEX1"
        Me.grdEX1.Size = New System.Drawing.Size(462, 205)
        Me.grdEX1.TabIndex = 10
        Me.grdEX1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(481, 387)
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
        Me.btnOK.Location = New System.Drawing.Point(400, 387)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 17
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'lblJob
        '
        Me.lblJob.AutoSize = True
        Me.lblJob.BackColor = System.Drawing.Color.Transparent
        Me.lblJob.Location = New System.Drawing.Point(61, 120)
        Me.lblJob.Name = "lblJob"
        Me.lblJob.Size = New System.Drawing.Size(27, 15)
        Me.lblJob.TabIndex = 9
        Me.lblJob.Text = "Job"
        '
        'chkbxProjFinal
        '
        Me.chkbxProjFinal.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkbxProjFinal.Enabled = False
        Me.chkbxProjFinal.ImageAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Near
        Me.chkbxProjFinal.Location = New System.Drawing.Point(94, 369)
        Me.chkbxProjFinal.Name = "chkbxProjFinal"
        Me.chkbxProjFinal.Size = New System.Drawing.Size(14, 13)
        Me.chkbxProjFinal.TabIndex = 15
        Me.chkbxProjFinal.TextVerticalAlignment = Janus.Windows.EditControls.TextAlignment.Near
        Me.chkbxProjFinal.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblProjFinal
        '
        Me.lblProjFinal.AutoSize = True
        Me.lblProjFinal.BackColor = System.Drawing.Color.Transparent
        Me.lblProjFinal.Enabled = False
        Me.lblProjFinal.Location = New System.Drawing.Point(113, 368)
        Me.lblProjFinal.Name = "lblProjFinal"
        Me.lblProjFinal.Size = New System.Drawing.Size(294, 30)
        Me.lblProjFinal.TabIndex = 16
        Me.lblProjFinal.Text = "If the Job to Date is zero, assume that the Estimated " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cost will be the Project" & _
            "ed Final Cost."
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmJCRptPhase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(568, 426)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblProjFinal)
        Me.Controls.Add(Me.chkbxProjFinal)
        Me.Controls.Add(Me.lblJob)
        Me.Controls.Add(Me.grdEX1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.txtProjectName)
        Me.Controls.Add(Me.lblWJTD)
        Me.Controls.Add(Me.lblWEst)
        Me.Controls.Add(Me.chkbxWJTD)
        Me.Controls.Add(Me.chkbxWEst)
        Me.Controls.Add(Me.txtProjNo)
        Me.Controls.Add(Me.cboPhaseStatus)
        Me.Controls.Add(Me.lblPhaseStatus)
        Me.Controls.Add(Me.picProjLookup)
        Me.Controls.Add(Me.lblProject)
        Me.Controls.Add(Me.cboJobStatus)
        Me.Controls.Add(Me.lblJobStatus)
        Me.Controls.Add(Me.cboReportsDest)
        Me.Controls.Add(Me.lblReportsDest)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmJCRptPhase"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmJCRptPhase"
        CType(Me.picProjLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtProjectName As System.Windows.Forms.TextBox
    Friend WithEvents lblWJTD As System.Windows.Forms.Label
    Friend WithEvents lblWEst As System.Windows.Forms.Label
    Friend WithEvents chkbxWJTD As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkbxWEst As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents txtProjNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents cboPhaseStatus As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblPhaseStatus As System.Windows.Forms.Label
    Friend WithEvents picProjLookup As System.Windows.Forms.PictureBox
    Friend WithEvents lblProject As System.Windows.Forms.Label
    Friend WithEvents cboJobStatus As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblJobStatus As System.Windows.Forms.Label
    Friend WithEvents cboReportsDest As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblReportsDest As System.Windows.Forms.Label
    Friend WithEvents grdEX1 As Janus.Windows.GridEX.GridEX
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblJob As System.Windows.Forms.Label
    Friend WithEvents chkbxProjFinal As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents lblProjFinal As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
