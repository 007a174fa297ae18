<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJCEstimate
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
        Dim grdEX1_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJCEstimate))
        grdEX1_DesignTimeLayout = New Janus.Windows.GridEX.GridEXLayout
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnImport = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.txtProject = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtJob = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblJob = New System.Windows.Forms.Label
        Me.lblProject = New System.Windows.Forms.Label
        Me.lblJobName = New System.Windows.Forms.Label
        Me.txtJobName = New System.Windows.Forms.TextBox
        Me.grdEX1 = New Janus.Windows.GridEX.GridEX
        Me.picProjLookup = New System.Windows.Forms.PictureBox
        Me.picJobLookup = New System.Windows.Forms.PictureBox
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.chkComplete = New Janus.Windows.EditControls.UICheckBox
        Me.txtComplete = New System.Windows.Forms.Label
        Me.txtGPPct = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtGP = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtTotalContract = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblContract = New System.Windows.Forms.Label
        Me.lblGPPct = New System.Windows.Forms.Label
        Me.lblGPDollars = New System.Windows.Forms.Label
        Me.gbxGP = New System.Windows.Forms.GroupBox
        Me.btnRefresh = New System.Windows.Forms.Button
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picProjLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picJobLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxGP.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(621, 434)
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
        Me.btnOK.Location = New System.Drawing.Point(540, 434)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 8
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnImport
        '
        Me.btnImport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImport.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImport.Image = CType(resources.GetObject("btnImport.Image"), System.Drawing.Image)
        Me.btnImport.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnImport.Location = New System.Drawing.Point(584, 401)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(112, 27)
        Me.btnImport.TabIndex = 7
        Me.btnImport.Text = " &Import/Export"
        Me.btnImport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnImport.UseVisualStyleBackColor = True
        Me.btnImport.Visible = False
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPrint.Location = New System.Drawing.Point(12, 434)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 27)
        Me.btnPrint.TabIndex = 3
        Me.btnPrint.Text = " &Print"
        Me.btnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'txtProject
        '
        Me.txtProject.FormatString = "#0"
        Me.txtProject.Location = New System.Drawing.Point(66, 9)
        Me.txtProject.MaxLength = 2
        Me.txtProject.Name = "txtProject"
        Me.txtProject.Size = New System.Drawing.Size(43, 21)
        Me.txtProject.TabIndex = 0
        Me.txtProject.Text = "0"
        Me.txtProject.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtProject.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtJob
        '
        Me.txtJob.FormatString = "####0"
        Me.txtJob.Location = New System.Drawing.Point(185, 9)
        Me.txtJob.MaxLength = 5
        Me.txtJob.Name = "txtJob"
        Me.txtJob.Size = New System.Drawing.Size(57, 21)
        Me.txtJob.TabIndex = 1
        Me.txtJob.Text = "0"
        Me.txtJob.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJob.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblJob
        '
        Me.lblJob.AutoSize = True
        Me.lblJob.Location = New System.Drawing.Point(152, 13)
        Me.lblJob.Name = "lblJob"
        Me.lblJob.Size = New System.Drawing.Size(27, 15)
        Me.lblJob.TabIndex = 12
        Me.lblJob.Text = "Job"
        '
        'lblProject
        '
        Me.lblProject.AutoSize = True
        Me.lblProject.Location = New System.Drawing.Point(15, 13)
        Me.lblProject.Name = "lblProject"
        Me.lblProject.Size = New System.Drawing.Size(45, 15)
        Me.lblProject.TabIndex = 13
        Me.lblProject.Text = "Project"
        '
        'lblJobName
        '
        Me.lblJobName.AutoSize = True
        Me.lblJobName.Location = New System.Drawing.Point(292, 13)
        Me.lblJobName.Name = "lblJobName"
        Me.lblJobName.Size = New System.Drawing.Size(64, 15)
        Me.lblJobName.TabIndex = 14
        Me.lblJobName.Text = "Job Name"
        '
        'txtJobName
        '
        Me.txtJobName.BackColor = System.Drawing.Color.LightGray
        Me.txtJobName.Location = New System.Drawing.Point(362, 10)
        Me.txtJobName.Name = "txtJobName"
        Me.txtJobName.ReadOnly = True
        Me.txtJobName.Size = New System.Drawing.Size(272, 21)
        Me.txtJobName.TabIndex = 15
        '
        'grdEX1
        '
        Me.grdEX1.AllowColumnDrag = False
        Me.grdEX1.AlternatingColors = True
        Me.grdEX1.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.LemonChiffon
        Me.grdEX1.ColumnAutoResize = True
        grdEX1_DesignTimeLayout.LayoutString = resources.GetString("grdEX1_DesignTimeLayout.LayoutString")
        Me.grdEX1.DesignTimeLayout = grdEX1_DesignTimeLayout
        Me.grdEX1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.grdEX1.GroupByBoxVisible = False
        Me.grdEX1.HideSelection = Janus.Windows.GridEX.HideSelection.Highlight
        Me.grdEX1.Location = New System.Drawing.Point(12, 40)
        Me.grdEX1.Name = "grdEX1"
        Me.grdEX1.Size = New System.Drawing.Size(684, 346)
        Me.grdEX1.TabIndex = 2
        Me.grdEX1.TotalRow = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.grdEX1.TotalRowPosition = Janus.Windows.GridEX.TotalRowPosition.BottomFixed
        Me.grdEX1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'picProjLookup
        '
        Me.picProjLookup.BackColor = System.Drawing.Color.Transparent
        Me.picProjLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picProjLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picProjLookup.Location = New System.Drawing.Point(110, 11)
        Me.picProjLookup.Name = "picProjLookup"
        Me.picProjLookup.Size = New System.Drawing.Size(20, 20)
        Me.picProjLookup.TabIndex = 41
        Me.picProjLookup.TabStop = False
        Me.picProjLookup.Tag = ("txtProject")
        '
        'picJobLookup
        '
        Me.picJobLookup.BackColor = System.Drawing.Color.Transparent
        Me.picJobLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picJobLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picJobLookup.Location = New System.Drawing.Point(243, 11)
        Me.picJobLookup.Name = "picJobLookup"
        Me.picJobLookup.Size = New System.Drawing.Size(20, 20)
        Me.picJobLookup.TabIndex = 42
        Me.picJobLookup.TabStop = False
        Me.picJobLookup.Tag = ("txtJob")
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'chkComplete
        '
        Me.chkComplete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkComplete.Location = New System.Drawing.Point(12, 392)
        Me.chkComplete.Name = "chkComplete"
        Me.chkComplete.Size = New System.Drawing.Size(254, 23)
        Me.chkComplete.TabIndex = 44
        Me.chkComplete.Text = "Assume all phases complete, except those"
        '
        'txtComplete
        '
        Me.txtComplete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtComplete.AutoSize = True
        Me.txtComplete.Location = New System.Drawing.Point(26, 411)
        Me.txtComplete.Name = "txtComplete"
        Me.txtComplete.Size = New System.Drawing.Size(204, 15)
        Me.txtComplete.TabIndex = 45
        Me.txtComplete.Text = "with Est. or Committed with no JTD. "
        '
        'txtGPPct
        '
        Me.txtGPPct.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGPPct.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGPPct.Location = New System.Drawing.Point(185, 40)
        Me.txtGPPct.MaxLength = 6
        Me.txtGPPct.Name = "txtGPPct"
        Me.txtGPPct.Size = New System.Drawing.Size(52, 21)
        Me.txtGPPct.TabIndex = 2
        Me.txtGPPct.Text = "0.00"
        Me.txtGPPct.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtGP
        '
        Me.txtGP.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGP.DecimalDigits = 0
        Me.txtGP.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGP.Location = New System.Drawing.Point(96, 40)
        Me.txtGP.MaxLength = 12
        Me.txtGP.Name = "txtGP"
        Me.txtGP.Size = New System.Drawing.Size(83, 21)
        Me.txtGP.TabIndex = 1
        Me.txtGP.Text = "0"
        Me.txtGP.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtTotalContract
        '
        Me.txtTotalContract.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalContract.DecimalDigits = 0
        Me.txtTotalContract.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalContract.Location = New System.Drawing.Point(7, 40)
        Me.txtTotalContract.MaxLength = 12
        Me.txtTotalContract.Name = "txtTotalContract"
        Me.txtTotalContract.Size = New System.Drawing.Size(83, 21)
        Me.txtTotalContract.TabIndex = 0
        Me.txtTotalContract.Text = "0"
        Me.txtTotalContract.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblContract
        '
        Me.lblContract.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblContract.AutoSize = True
        Me.lblContract.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContract.Location = New System.Drawing.Point(37, 22)
        Me.lblContract.Name = "lblContract"
        Me.lblContract.Size = New System.Drawing.Size(53, 15)
        Me.lblContract.TabIndex = 49
        Me.lblContract.Text = "Contract"
        '
        'lblGPPct
        '
        Me.lblGPPct.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGPPct.AutoSize = True
        Me.lblGPPct.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPPct.Location = New System.Drawing.Point(197, 22)
        Me.lblGPPct.Name = "lblGPPct"
        Me.lblGPPct.Size = New System.Drawing.Size(41, 15)
        Me.lblGPPct.TabIndex = 50
        Me.lblGPPct.Text = "G/P %"
        '
        'lblGPDollars
        '
        Me.lblGPDollars.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGPDollars.AutoSize = True
        Me.lblGPDollars.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPDollars.Location = New System.Drawing.Point(142, 22)
        Me.lblGPDollars.Name = "lblGPDollars"
        Me.lblGPDollars.Size = New System.Drawing.Size(37, 15)
        Me.lblGPDollars.TabIndex = 51
        Me.lblGPDollars.Text = "G/P $"
        '
        'gbxGP
        '
        Me.gbxGP.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxGP.Controls.Add(Me.txtGPPct)
        Me.gbxGP.Controls.Add(Me.lblGPDollars)
        Me.gbxGP.Controls.Add(Me.txtGP)
        Me.gbxGP.Controls.Add(Me.lblGPPct)
        Me.gbxGP.Controls.Add(Me.txtTotalContract)
        Me.gbxGP.Controls.Add(Me.lblContract)
        Me.gbxGP.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxGP.Location = New System.Drawing.Point(288, 394)
        Me.gbxGP.Name = "gbxGP"
        Me.gbxGP.Size = New System.Drawing.Size(246, 67)
        Me.gbxGP.TabIndex = 6
        Me.gbxGP.TabStop = False
        Me.gbxGP.Text = "Gross Profit"
        '
        'btnRefresh
        '
        Me.btnRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRefresh.Image = CType(resources.GetObject("btnRefresh.Image"), System.Drawing.Image)
        Me.btnRefresh.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRefresh.Location = New System.Drawing.Point(93, 434)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(79, 27)
        Me.btnRefresh.TabIndex = 5
        Me.btnRefresh.Text = "Re&fresh"
        Me.btnRefresh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRefresh.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'frmJCEstimate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(708, 473)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.gbxGP)
        Me.Controls.Add(Me.txtComplete)
        Me.Controls.Add(Me.chkComplete)
        Me.Controls.Add(Me.picJobLookup)
        Me.Controls.Add(Me.picProjLookup)
        Me.Controls.Add(Me.grdEX1)
        Me.Controls.Add(Me.txtJobName)
        Me.Controls.Add(Me.lblJobName)
        Me.Controls.Add(Me.lblProject)
        Me.Controls.Add(Me.lblJob)
        Me.Controls.Add(Me.txtJob)
        Me.Controls.Add(Me.txtProject)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnImport)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmJCEstimate"
        Me.Text = "Job Estimate"
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picProjLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picJobLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxGP.ResumeLayout(False)
        Me.gbxGP.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnImport As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents txtProject As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtJob As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblJob As System.Windows.Forms.Label
    Friend WithEvents lblProject As System.Windows.Forms.Label
    Friend WithEvents lblJobName As System.Windows.Forms.Label
    Friend WithEvents txtJobName As System.Windows.Forms.TextBox
    Friend WithEvents grdEX1 As Janus.Windows.GridEX.GridEX
    Friend WithEvents picProjLookup As System.Windows.Forms.PictureBox
    Friend WithEvents picJobLookup As System.Windows.Forms.PictureBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents txtComplete As System.Windows.Forms.Label
    Friend WithEvents chkComplete As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents lblGPDollars As System.Windows.Forms.Label
    Friend WithEvents lblGPPct As System.Windows.Forms.Label
    Friend WithEvents lblContract As System.Windows.Forms.Label
    Friend WithEvents txtTotalContract As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtGP As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtGPPct As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents gbxGP As System.Windows.Forms.GroupBox
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
End Class
