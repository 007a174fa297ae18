Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmARRptAging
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmARRptAging))
        Dim UIComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem9 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem10 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.cboSumDetail = New Janus.Windows.EditControls.UIComboBox()
        Me.lblSumDetail = New System.Windows.Forms.Label()
        Me.cboReportsDest = New Janus.Windows.EditControls.UIComboBox()
        Me.lblReportsDest = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.txtCustomer = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.picCustLookup = New System.Windows.Forms.PictureBox()
        Me.lblCustomer = New System.Windows.Forms.Label()
        Me.datpkrStartDate = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.lblStartDate = New System.Windows.Forms.Label()
        Me.txtProjectName = New System.Windows.Forms.TextBox()
        Me.txtJobName = New System.Windows.Forms.TextBox()
        Me.txtJobNo = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.txtProjNo = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.picJobLookup = New System.Windows.Forms.PictureBox()
        Me.lblJob = New System.Windows.Forms.Label()
        Me.picProjLookup = New System.Windows.Forms.PictureBox()
        Me.lblProject = New System.Windows.Forms.Label()
        Me.datpkrEndDate = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.lblEndDate = New System.Windows.Forms.Label()
        Me.txtCustName = New System.Windows.Forms.TextBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.picCustLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picJobLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picProjLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboSumDetail
        '
        Me.cboSumDetail.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem1.FormatStyle.Alpha = 0
        UIComboBoxItem1.IsSeparator = False
        UIComboBoxItem1.Text = "Detail"
        UIComboBoxItem1.Value = CType(0, Short)
        UIComboBoxItem7.FormatStyle.Alpha = 0
        UIComboBoxItem7.IsSeparator = False
        UIComboBoxItem7.Text = "Summary"
        UIComboBoxItem7.Value = CType(1, Short)
        UIComboBoxItem2.FormatStyle.Alpha = 0
        UIComboBoxItem2.IsSeparator = False
        UIComboBoxItem2.Text = "Detail by Supervisor"
        UIComboBoxItem2.Value = CType(2, Short)
        UIComboBoxItem3.FormatStyle.Alpha = 0
        UIComboBoxItem3.IsSeparator = False
        UIComboBoxItem3.Text = "Summary by Supervisor"
        UIComboBoxItem3.Value = CType(3, Short)
        Me.cboSumDetail.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem1, UIComboBoxItem7, UIComboBoxItem2, UIComboBoxItem3})
        Me.cboSumDetail.Location = New System.Drawing.Point(133, 39)
        Me.cboSumDetail.Name = "cboSumDetail"
        Me.cboSumDetail.Size = New System.Drawing.Size(159, 21)
        Me.cboSumDetail.TabIndex = 1
        Me.cboSumDetail.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblSumDetail
        '
        Me.lblSumDetail.AutoSize = True
        Me.lblSumDetail.Location = New System.Drawing.Point(18, 42)
        Me.lblSumDetail.Name = "lblSumDetail"
        Me.lblSumDetail.Size = New System.Drawing.Size(109, 15)
        Me.lblSumDetail.TabIndex = 6
        Me.lblSumDetail.Text = "Summary or Detail"
        '
        'cboReportsDest
        '
        Me.cboReportsDest.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem4.FormatStyle.Alpha = 0
        UIComboBoxItem4.IsSeparator = False
        UIComboBoxItem4.Text = "Preview"
        UIComboBoxItem4.Value = CType(0, Short)
        UIComboBoxItem5.FormatStyle.Alpha = 0
        UIComboBoxItem5.IsSeparator = False
        UIComboBoxItem5.Text = "Print"
        UIComboBoxItem5.Value = CType(1, Short)
        UIComboBoxItem6.FormatStyle.Alpha = 0
        UIComboBoxItem6.IsSeparator = False
        UIComboBoxItem6.Text = "Adobe PDF"
        UIComboBoxItem6.Value = CType(2, Short)
        UIComboBoxItem8.FormatStyle.Alpha = 0
        UIComboBoxItem8.IsSeparator = False
        UIComboBoxItem8.Text = "MS Word"
        UIComboBoxItem8.Value = CType(3, Short)
        UIComboBoxItem9.FormatStyle.Alpha = 0
        UIComboBoxItem9.IsSeparator = False
        UIComboBoxItem9.Text = "MS Excel"
        UIComboBoxItem9.Value = CType(4, Short)
        UIComboBoxItem10.FormatStyle.Alpha = 0
        UIComboBoxItem10.IsSeparator = False
        UIComboBoxItem10.Text = "HTML"
        UIComboBoxItem10.Value = CType(5, Short)
        Me.cboReportsDest.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem4, UIComboBoxItem5, UIComboBoxItem6, UIComboBoxItem8, UIComboBoxItem9, UIComboBoxItem10})
        Me.cboReportsDest.Location = New System.Drawing.Point(133, 12)
        Me.cboReportsDest.Name = "cboReportsDest"
        Me.cboReportsDest.Size = New System.Drawing.Size(159, 21)
        Me.cboReportsDest.TabIndex = 0
        Me.cboReportsDest.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblReportsDest
        '
        Me.lblReportsDest.AutoSize = True
        Me.lblReportsDest.Location = New System.Drawing.Point(57, 15)
        Me.lblReportsDest.Name = "lblReportsDest"
        Me.lblReportsDest.Size = New System.Drawing.Size(70, 15)
        Me.lblReportsDest.TabIndex = 4
        Me.lblReportsDest.Text = "Destination"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(366, 209)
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
        Me.btnOK.Location = New System.Drawing.Point(285, 209)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 7
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'txtCustomer
        '
        Me.txtCustomer.FormatString = "#0"
        Me.txtCustomer.Location = New System.Drawing.Point(133, 66)
        Me.txtCustomer.MaxLength = 5
        Me.txtCustomer.Name = "txtCustomer"
        Me.txtCustomer.Size = New System.Drawing.Size(43, 21)
        Me.txtCustomer.TabIndex = 2
        Me.txtCustomer.Text = "0"
        Me.txtCustomer.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtCustomer.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'picCustLookup
        '
        Me.picCustLookup.BackColor = System.Drawing.Color.Transparent
        Me.picCustLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCustLookup.Image = Global.JobBooks101.My.Resources.Resources._23_6_16x16
        Me.picCustLookup.Location = New System.Drawing.Point(177, 67)
        Me.picCustLookup.Name = "picCustLookup"
        Me.picCustLookup.Size = New System.Drawing.Size(20, 20)
        Me.picCustLookup.TabIndex = 86
        Me.picCustLookup.TabStop = False
        Me.picCustLookup.Tag = "txtCustomer"
        '
        'lblCustomer
        '
        Me.lblCustomer.AutoSize = True
        Me.lblCustomer.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomer.Location = New System.Drawing.Point(65, 70)
        Me.lblCustomer.Name = "lblCustomer"
        Me.lblCustomer.Size = New System.Drawing.Size(62, 15)
        Me.lblCustomer.TabIndex = 82
        Me.lblCustomer.Text = "Customer"
        '
        'datpkrStartDate
        '
        Me.datpkrStartDate.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.datpkrStartDate.Location = New System.Drawing.Point(133, 147)
        Me.datpkrStartDate.Name = "datpkrStartDate"
        Me.datpkrStartDate.Nullable = True
        Me.datpkrStartDate.ShowNullButton = True
        Me.datpkrStartDate.Size = New System.Drawing.Size(100, 21)
        Me.datpkrStartDate.TabIndex = 5
        Me.datpkrStartDate.Value = New Date(1, 2, 1, 0, 0, 0, 0)
        Me.datpkrStartDate.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'lblStartDate
        '
        Me.lblStartDate.AutoSize = True
        Me.lblStartDate.Location = New System.Drawing.Point(49, 150)
        Me.lblStartDate.Name = "lblStartDate"
        Me.lblStartDate.Size = New System.Drawing.Size(78, 15)
        Me.lblStartDate.TabIndex = 84
        Me.lblStartDate.Text = "Starting Date"
        '
        'txtProjectName
        '
        Me.txtProjectName.BackColor = System.Drawing.Color.LightGray
        Me.txtProjectName.Location = New System.Drawing.Point(203, 93)
        Me.txtProjectName.Name = "txtProjectName"
        Me.txtProjectName.ReadOnly = True
        Me.txtProjectName.Size = New System.Drawing.Size(222, 21)
        Me.txtProjectName.TabIndex = 90
        Me.txtProjectName.TabStop = False
        '
        'txtJobName
        '
        Me.txtJobName.BackColor = System.Drawing.Color.LightGray
        Me.txtJobName.Location = New System.Drawing.Point(203, 120)
        Me.txtJobName.Name = "txtJobName"
        Me.txtJobName.ReadOnly = True
        Me.txtJobName.Size = New System.Drawing.Size(222, 21)
        Me.txtJobName.TabIndex = 92
        Me.txtJobName.TabStop = False
        '
        'txtJobNo
        '
        Me.txtJobNo.FormatString = "####0"
        Me.txtJobNo.Location = New System.Drawing.Point(133, 120)
        Me.txtJobNo.MaxLength = 5
        Me.txtJobNo.Name = "txtJobNo"
        Me.txtJobNo.Size = New System.Drawing.Size(43, 21)
        Me.txtJobNo.TabIndex = 4
        Me.txtJobNo.Text = "0"
        Me.txtJobNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtJobNo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtProjNo
        '
        Me.txtProjNo.FormatString = "#0"
        Me.txtProjNo.Location = New System.Drawing.Point(133, 93)
        Me.txtProjNo.MaxLength = 2
        Me.txtProjNo.Name = "txtProjNo"
        Me.txtProjNo.Size = New System.Drawing.Size(43, 21)
        Me.txtProjNo.TabIndex = 3
        Me.txtProjNo.Text = "0"
        Me.txtProjNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtProjNo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'picJobLookup
        '
        Me.picJobLookup.BackColor = System.Drawing.Color.Transparent
        Me.picJobLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picJobLookup.Image = Global.JobBooks101.My.Resources.Resources._23_6_16x16
        Me.picJobLookup.Location = New System.Drawing.Point(177, 122)
        Me.picJobLookup.Name = "picJobLookup"
        Me.picJobLookup.Size = New System.Drawing.Size(20, 20)
        Me.picJobLookup.TabIndex = 94
        Me.picJobLookup.TabStop = False
        Me.picJobLookup.Tag = "txtJobNo"
        '
        'lblJob
        '
        Me.lblJob.AutoSize = True
        Me.lblJob.BackColor = System.Drawing.Color.Transparent
        Me.lblJob.Location = New System.Drawing.Point(100, 123)
        Me.lblJob.Name = "lblJob"
        Me.lblJob.Size = New System.Drawing.Size(27, 15)
        Me.lblJob.TabIndex = 91
        Me.lblJob.Text = "Job"
        '
        'picProjLookup
        '
        Me.picProjLookup.BackColor = System.Drawing.Color.Transparent
        Me.picProjLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picProjLookup.Image = Global.JobBooks101.My.Resources.Resources._23_6_16x16
        Me.picProjLookup.Location = New System.Drawing.Point(177, 95)
        Me.picProjLookup.Name = "picProjLookup"
        Me.picProjLookup.Size = New System.Drawing.Size(20, 20)
        Me.picProjLookup.TabIndex = 93
        Me.picProjLookup.TabStop = False
        Me.picProjLookup.Tag = "txtProjNo"
        '
        'lblProject
        '
        Me.lblProject.AutoSize = True
        Me.lblProject.BackColor = System.Drawing.Color.Transparent
        Me.lblProject.Location = New System.Drawing.Point(82, 96)
        Me.lblProject.Name = "lblProject"
        Me.lblProject.Size = New System.Drawing.Size(45, 15)
        Me.lblProject.TabIndex = 89
        Me.lblProject.Text = "Project"
        '
        'datpkrEndDate
        '
        Me.datpkrEndDate.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.datpkrEndDate.Location = New System.Drawing.Point(133, 174)
        Me.datpkrEndDate.Name = "datpkrEndDate"
        Me.datpkrEndDate.ShowNullButton = True
        Me.datpkrEndDate.Size = New System.Drawing.Size(100, 21)
        Me.datpkrEndDate.TabIndex = 6
        Me.datpkrEndDate.Value = New Date(1, 2, 1, 0, 0, 0, 0)
        Me.datpkrEndDate.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'lblEndDate
        '
        Me.lblEndDate.AutoSize = True
        Me.lblEndDate.Location = New System.Drawing.Point(49, 177)
        Me.lblEndDate.Name = "lblEndDate"
        Me.lblEndDate.Size = New System.Drawing.Size(75, 15)
        Me.lblEndDate.TabIndex = 95
        Me.lblEndDate.Text = "Ending Date"
        '
        'txtCustName
        '
        Me.txtCustName.BackColor = System.Drawing.Color.LightGray
        Me.txtCustName.Location = New System.Drawing.Point(203, 66)
        Me.txtCustName.Name = "txtCustName"
        Me.txtCustName.ReadOnly = True
        Me.txtCustName.Size = New System.Drawing.Size(222, 21)
        Me.txtCustName.TabIndex = 97
        Me.txtCustName.TabStop = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmARRptAging
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(453, 248)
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
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.cboSumDetail)
        Me.Controls.Add(Me.lblSumDetail)
        Me.Controls.Add(Me.cboReportsDest)
        Me.Controls.Add(Me.lblReportsDest)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmARRptAging"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "A/R Aging Report"
        CType(Me.picCustLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picJobLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picProjLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboSumDetail As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblSumDetail As System.Windows.Forms.Label
    Friend WithEvents cboReportsDest As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblReportsDest As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents txtCustomer As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents picCustLookup As System.Windows.Forms.PictureBox
    Friend WithEvents lblCustomer As System.Windows.Forms.Label
    Friend WithEvents datpkrStartDate As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents lblStartDate As System.Windows.Forms.Label
    Friend WithEvents txtProjectName As System.Windows.Forms.TextBox
    Friend WithEvents txtJobName As System.Windows.Forms.TextBox
    Friend WithEvents txtJobNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtProjNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents picJobLookup As System.Windows.Forms.PictureBox
    Friend WithEvents lblJob As System.Windows.Forms.Label
    Friend WithEvents picProjLookup As System.Windows.Forms.PictureBox
    Friend WithEvents lblProject As System.Windows.Forms.Label
    Friend WithEvents datpkrEndDate As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents lblEndDate As System.Windows.Forms.Label
    Friend WithEvents txtCustName As System.Windows.Forms.TextBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
