<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmARRptHistory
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
        Dim UIComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmARRptHistory))
        Me.txtCustName = New System.Windows.Forms.TextBox
        Me.datpkrEndDate = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.lblEndDate = New System.Windows.Forms.Label
        Me.txtProjectName = New System.Windows.Forms.TextBox
        Me.txtJobName = New System.Windows.Forms.TextBox
        Me.txtJobNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtProjNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.picJobLookup = New System.Windows.Forms.PictureBox
        Me.lblJob = New System.Windows.Forms.Label
        Me.picProjLookup = New System.Windows.Forms.PictureBox
        Me.lblProject = New System.Windows.Forms.Label
        Me.txtCustomer = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.picCustLookup = New System.Windows.Forms.PictureBox
        Me.lblCustomer = New System.Windows.Forms.Label
        Me.datpkrStartDate = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.lblStartDate = New System.Windows.Forms.Label
        Me.cboSumDetail = New Janus.Windows.EditControls.UIComboBox
        Me.lblSumDetail = New System.Windows.Forms.Label
        Me.cboReportsDest = New Janus.Windows.EditControls.UIComboBox
        Me.lblReportsDest = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.picJobLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picProjLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCustLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtCustName
        '
        Me.txtCustName.BackColor = System.Drawing.Color.LightGray
        Me.txtCustName.Location = New System.Drawing.Point(208, 66)
        Me.txtCustName.Name = "txtCustName"
        Me.txtCustName.ReadOnly = True
        Me.txtCustName.Size = New System.Drawing.Size(258, 21)
        Me.txtCustName.TabIndex = 119
        Me.txtCustName.TabStop = False
        '
        'datpkrEndDate
        '
        Me.datpkrEndDate.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.datpkrEndDate.Location = New System.Drawing.Point(127, 174)
        Me.datpkrEndDate.Name = "datpkrEndDate"
        Me.datpkrEndDate.ShowNullButton = True
        Me.datpkrEndDate.Size = New System.Drawing.Size(93, 21)
        Me.datpkrEndDate.TabIndex = 6
        Me.datpkrEndDate.Value = New Date(1, 2, 1, 0, 0, 0, 0)
        Me.datpkrEndDate.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'lblEndDate
        '
        Me.lblEndDate.AutoSize = True
        Me.lblEndDate.Location = New System.Drawing.Point(46, 177)
        Me.lblEndDate.Name = "lblEndDate"
        Me.lblEndDate.Size = New System.Drawing.Size(75, 15)
        Me.lblEndDate.TabIndex = 118
        Me.lblEndDate.Text = "Ending Date"
        '
        'txtProjectName
        '
        Me.txtProjectName.BackColor = System.Drawing.Color.LightGray
        Me.txtProjectName.Location = New System.Drawing.Point(208, 93)
        Me.txtProjectName.Name = "txtProjectName"
        Me.txtProjectName.ReadOnly = True
        Me.txtProjectName.Size = New System.Drawing.Size(258, 21)
        Me.txtProjectName.TabIndex = 113
        Me.txtProjectName.TabStop = False
        '
        'txtJobName
        '
        Me.txtJobName.BackColor = System.Drawing.Color.LightGray
        Me.txtJobName.Location = New System.Drawing.Point(208, 120)
        Me.txtJobName.Name = "txtJobName"
        Me.txtJobName.ReadOnly = True
        Me.txtJobName.Size = New System.Drawing.Size(258, 21)
        Me.txtJobName.TabIndex = 115
        Me.txtJobName.TabStop = False
        '
        'txtJobNo
        '
        Me.txtJobNo.FormatString = "####0"
        Me.txtJobNo.Location = New System.Drawing.Point(127, 120)
        Me.txtJobNo.MaxLength = 5
        Me.txtJobNo.Name = "txtJobNo"
        Me.txtJobNo.Size = New System.Drawing.Size(50, 21)
        Me.txtJobNo.TabIndex = 4
        Me.txtJobNo.Text = "0"
        Me.txtJobNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJobNo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtProjNo
        '
        Me.txtProjNo.FormatString = "#0"
        Me.txtProjNo.Location = New System.Drawing.Point(127, 93)
        Me.txtProjNo.MaxLength = 2
        Me.txtProjNo.Name = "txtProjNo"
        Me.txtProjNo.Size = New System.Drawing.Size(50, 21)
        Me.txtProjNo.TabIndex = 3
        Me.txtProjNo.Text = "0"
        Me.txtProjNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtProjNo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'picJobLookup
        '
        Me.picJobLookup.BackColor = System.Drawing.Color.Transparent
        Me.picJobLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picJobLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picJobLookup.Location = New System.Drawing.Point(179, 122)
        Me.picJobLookup.Name = "picJobLookup"
        Me.picJobLookup.Size = New System.Drawing.Size(23, 23)
        Me.picJobLookup.TabIndex = 117
        Me.picJobLookup.TabStop = False
        Me.picJobLookup.Tag = "txtJobNo"
        '
        'lblJob
        '
        Me.lblJob.AutoSize = True
        Me.lblJob.BackColor = System.Drawing.Color.Transparent
        Me.lblJob.Location = New System.Drawing.Point(94, 123)
        Me.lblJob.Name = "lblJob"
        Me.lblJob.Size = New System.Drawing.Size(27, 15)
        Me.lblJob.TabIndex = 114
        Me.lblJob.Text = "Job"
        '
        'picProjLookup
        '
        Me.picProjLookup.BackColor = System.Drawing.Color.Transparent
        Me.picProjLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picProjLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picProjLookup.Location = New System.Drawing.Point(179, 95)
        Me.picProjLookup.Name = "picProjLookup"
        Me.picProjLookup.Size = New System.Drawing.Size(23, 23)
        Me.picProjLookup.TabIndex = 116
        Me.picProjLookup.TabStop = False
        Me.picProjLookup.Tag = "txtProjNo"
        '
        'lblProject
        '
        Me.lblProject.AutoSize = True
        Me.lblProject.BackColor = System.Drawing.Color.Transparent
        Me.lblProject.Location = New System.Drawing.Point(76, 96)
        Me.lblProject.Name = "lblProject"
        Me.lblProject.Size = New System.Drawing.Size(45, 15)
        Me.lblProject.TabIndex = 112
        Me.lblProject.Text = "Project"
        '
        'txtCustomer
        '
        Me.txtCustomer.FormatString = "#0"
        Me.txtCustomer.Location = New System.Drawing.Point(127, 66)
        Me.txtCustomer.MaxLength = 5
        Me.txtCustomer.Name = "txtCustomer"
        Me.txtCustomer.Size = New System.Drawing.Size(50, 21)
        Me.txtCustomer.TabIndex = 2
        Me.txtCustomer.Text = "0"
        Me.txtCustomer.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtCustomer.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'picCustLookup
        '
        Me.picCustLookup.BackColor = System.Drawing.Color.Transparent
        Me.picCustLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCustLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picCustLookup.Location = New System.Drawing.Point(179, 68)
        Me.picCustLookup.Name = "picCustLookup"
        Me.picCustLookup.Size = New System.Drawing.Size(23, 23)
        Me.picCustLookup.TabIndex = 111
        Me.picCustLookup.TabStop = False
        Me.picCustLookup.Tag = "txtCustomer"
        '
        'lblCustomer
        '
        Me.lblCustomer.AutoSize = True
        Me.lblCustomer.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomer.Location = New System.Drawing.Point(59, 69)
        Me.lblCustomer.Name = "lblCustomer"
        Me.lblCustomer.Size = New System.Drawing.Size(62, 15)
        Me.lblCustomer.TabIndex = 109
        Me.lblCustomer.Text = "Customer"
        '
        'datpkrStartDate
        '
        Me.datpkrStartDate.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.datpkrStartDate.Location = New System.Drawing.Point(127, 147)
        Me.datpkrStartDate.Name = "datpkrStartDate"
        Me.datpkrStartDate.Nullable = True
        Me.datpkrStartDate.ShowNullButton = True
        Me.datpkrStartDate.Size = New System.Drawing.Size(93, 21)
        Me.datpkrStartDate.TabIndex = 5
        Me.datpkrStartDate.Value = New Date(1, 2, 1, 0, 0, 0, 0)
        Me.datpkrStartDate.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'lblStartDate
        '
        Me.lblStartDate.AutoSize = True
        Me.lblStartDate.Location = New System.Drawing.Point(43, 150)
        Me.lblStartDate.Name = "lblStartDate"
        Me.lblStartDate.Size = New System.Drawing.Size(78, 15)
        Me.lblStartDate.TabIndex = 110
        Me.lblStartDate.Text = "Starting Date"
        '
        'cboSumDetail
        '
        Me.cboSumDetail.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboSumDetail.Location = New System.Drawing.Point(127, 39)
        Me.cboSumDetail.Name = "cboSumDetail"
        Me.cboSumDetail.Size = New System.Drawing.Size(185, 21)
        Me.cboSumDetail.TabIndex = 1
        Me.cboSumDetail.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblSumDetail
        '
        Me.lblSumDetail.AutoSize = True
        Me.lblSumDetail.Location = New System.Drawing.Point(12, 42)
        Me.lblSumDetail.Name = "lblSumDetail"
        Me.lblSumDetail.Size = New System.Drawing.Size(109, 15)
        Me.lblSumDetail.TabIndex = 106
        Me.lblSumDetail.Text = "Summary or Detail"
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
        Me.cboReportsDest.Location = New System.Drawing.Point(127, 12)
        Me.cboReportsDest.Name = "cboReportsDest"
        Me.cboReportsDest.Size = New System.Drawing.Size(185, 21)
        Me.cboReportsDest.TabIndex = 0
        Me.cboReportsDest.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblReportsDest
        '
        Me.lblReportsDest.AutoSize = True
        Me.lblReportsDest.Location = New System.Drawing.Point(51, 15)
        Me.lblReportsDest.Name = "lblReportsDest"
        Me.lblReportsDest.Size = New System.Drawing.Size(70, 15)
        Me.lblReportsDest.TabIndex = 102
        Me.lblReportsDest.Text = "Destination"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(399, 205)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 8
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
        Me.btnOK.Location = New System.Drawing.Point(318, 205)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 7
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmARRptHistory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(486, 244)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtCustName)
        Me.Controls.Add(Me.datpkrEndDate)
        Me.Controls.Add(Me.lblEndDate)
        Me.Controls.Add(Me.txtProjectName)
        Me.Controls.Add(Me.txtJobName)
        Me.Controls.Add(Me.txtJobNo)
        Me.Controls.Add(Me.txtProjNo)
        Me.Controls.Add(Me.picJobLookup)
        Me.Controls.Add(Me.lblJob)
        Me.Controls.Add(Me.picProjLookup)
        Me.Controls.Add(Me.lblProject)
        Me.Controls.Add(Me.txtCustomer)
        Me.Controls.Add(Me.picCustLookup)
        Me.Controls.Add(Me.lblCustomer)
        Me.Controls.Add(Me.datpkrStartDate)
        Me.Controls.Add(Me.lblStartDate)
        Me.Controls.Add(Me.cboSumDetail)
        Me.Controls.Add(Me.lblSumDetail)
        Me.Controls.Add(Me.cboReportsDest)
        Me.Controls.Add(Me.lblReportsDest)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmARRptHistory"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmARRptHistory"
        CType(Me.picJobLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picProjLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCustLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtCustName As System.Windows.Forms.TextBox
    Friend WithEvents datpkrEndDate As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents lblEndDate As System.Windows.Forms.Label
    Friend WithEvents txtProjectName As System.Windows.Forms.TextBox
    Friend WithEvents txtJobName As System.Windows.Forms.TextBox
    Friend WithEvents txtJobNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtProjNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents picJobLookup As System.Windows.Forms.PictureBox
    Friend WithEvents lblJob As System.Windows.Forms.Label
    Friend WithEvents picProjLookup As System.Windows.Forms.PictureBox
    Friend WithEvents lblProject As System.Windows.Forms.Label
    Friend WithEvents txtCustomer As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents picCustLookup As System.Windows.Forms.PictureBox
    Friend WithEvents lblCustomer As System.Windows.Forms.Label
    Friend WithEvents datpkrStartDate As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents lblStartDate As System.Windows.Forms.Label
    Friend WithEvents cboSumDetail As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblSumDetail As System.Windows.Forms.Label
    Friend WithEvents cboReportsDest As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblReportsDest As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
