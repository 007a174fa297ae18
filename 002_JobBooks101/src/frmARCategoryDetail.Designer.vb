<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmARCategoryDetail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmARCategoryDetail))
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.txtDesc = New System.Windows.Forms.TextBox
        Me.txtCatgNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblDesc = New System.Windows.Forms.Label
        Me.lblCatgNo = New System.Windows.Forms.Label
        Me.lblPrice = New System.Windows.Forms.Label
        Me.txtCreditAcct = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.picCreditAcct = New System.Windows.Forms.PictureBox
        Me.lblCredit = New System.Windows.Forms.Label
        Me.txtDebitAcct = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.picDebitAcct = New System.Windows.Forms.PictureBox
        Me.lblDebit = New System.Windows.Forms.Label
        Me.txtMTD = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblMTD = New System.Windows.Forms.Label
        Me.txtYTD = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblYTD = New System.Windows.Forms.Label
        Me.chkTaxable = New Janus.Windows.EditControls.UICheckBox
        Me.chkCostPlus = New Janus.Windows.EditControls.UICheckBox
        Me.lblTaxable = New System.Windows.Forms.Label
        Me.lblCostPlus = New System.Windows.Forms.Label
        Me.txtPrice = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblPayment = New System.Windows.Forms.Label
        Me.chkPayment = New Janus.Windows.EditControls.UICheckBox
        Me.lblInfo = New System.Windows.Forms.Label
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.chkRevByJob = New Janus.Windows.EditControls.UICheckBox
        Me.lblRevByJob = New System.Windows.Forms.Label
        Me.gbxPmt = New System.Windows.Forms.GroupBox
        Me.rdoWriteOff = New System.Windows.Forms.RadioButton
        Me.rdoCredit = New System.Windows.Forms.RadioButton
        Me.rdoPayment = New System.Windows.Forms.RadioButton
        CType(Me.picCreditAcct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDebitAcct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxPmt.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Image = CType(resources.GetObject("btnOK.Image"), System.Drawing.Image)
        Me.btnOK.Location = New System.Drawing.Point(226, 372)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 11
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(311, 372)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 12
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'txtDesc
        '
        Me.txtDesc.Location = New System.Drawing.Point(126, 40)
        Me.txtDesc.MaxLength = 40
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.Size = New System.Drawing.Size(236, 21)
        Me.txtDesc.TabIndex = 1
        '
        'txtCatgNo
        '
        Me.txtCatgNo.DecimalDigits = 0
        Me.txtCatgNo.Location = New System.Drawing.Point(126, 13)
        Me.txtCatgNo.MaxLength = 4
        Me.txtCatgNo.Name = "txtCatgNo"
        Me.txtCatgNo.Size = New System.Drawing.Size(47, 21)
        Me.txtCatgNo.TabIndex = 0
        Me.txtCatgNo.Text = "0"
        Me.txtCatgNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtCatgNo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblDesc
        '
        Me.lblDesc.AutoSize = True
        Me.lblDesc.Location = New System.Drawing.Point(50, 43)
        Me.lblDesc.Name = "lblDesc"
        Me.lblDesc.Size = New System.Drawing.Size(70, 15)
        Me.lblDesc.TabIndex = 16
        Me.lblDesc.Text = "Description"
        '
        'lblCatgNo
        '
        Me.lblCatgNo.AutoSize = True
        Me.lblCatgNo.Location = New System.Drawing.Point(42, 17)
        Me.lblCatgNo.Name = "lblCatgNo"
        Me.lblCatgNo.Size = New System.Drawing.Size(78, 15)
        Me.lblCatgNo.TabIndex = 15
        Me.lblCatgNo.Text = "Category No."
        '
        'lblPrice
        '
        Me.lblPrice.AutoSize = True
        Me.lblPrice.Location = New System.Drawing.Point(43, 71)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Size = New System.Drawing.Size(77, 15)
        Me.lblPrice.TabIndex = 19
        Me.lblPrice.Text = "Default Price"
        '
        'txtCreditAcct
        '
        Me.txtCreditAcct.Location = New System.Drawing.Point(126, 121)
        Me.txtCreditAcct.Mask = "###########"
        Me.txtCreditAcct.MaxLength = 13
        Me.txtCreditAcct.Name = "txtCreditAcct"
        Me.txtCreditAcct.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtCreditAcct.Size = New System.Drawing.Size(100, 21)
        Me.txtCreditAcct.TabIndex = 4
        Me.txtCreditAcct.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        '
        'picCreditAcct
        '
        Me.picCreditAcct.BackColor = System.Drawing.Color.Transparent
        Me.picCreditAcct.Image = My.Resources.Resources._23_6_16x16
        Me.picCreditAcct.Location = New System.Drawing.Point(228, 121)
        Me.picCreditAcct.Name = "picCreditAcct"
        Me.picCreditAcct.Size = New System.Drawing.Size(20, 20)
        Me.picCreditAcct.TabIndex = 44
        Me.picCreditAcct.TabStop = False
        Me.picCreditAcct.Tag = "txtCreditAcct"
        '
        'lblCredit
        '
        Me.lblCredit.AutoSize = True
        Me.lblCredit.Location = New System.Drawing.Point(52, 125)
        Me.lblCredit.Name = "lblCredit"
        Me.lblCredit.Size = New System.Drawing.Size(68, 15)
        Me.lblCredit.TabIndex = 43
        Me.lblCredit.Text = "Credit Acct."
        '
        'txtDebitAcct
        '
        Me.txtDebitAcct.Location = New System.Drawing.Point(126, 94)
        Me.txtDebitAcct.Mask = "###########"
        Me.txtDebitAcct.MaxLength = 13
        Me.txtDebitAcct.Name = "txtDebitAcct"
        Me.txtDebitAcct.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtDebitAcct.Size = New System.Drawing.Size(100, 21)
        Me.txtDebitAcct.TabIndex = 3
        Me.txtDebitAcct.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        '
        'picDebitAcct
        '
        Me.picDebitAcct.BackColor = System.Drawing.Color.Transparent
        Me.picDebitAcct.Image = My.Resources.Resources._23_6_16x16
        Me.picDebitAcct.Location = New System.Drawing.Point(228, 95)
        Me.picDebitAcct.Name = "picDebitAcct"
        Me.picDebitAcct.Size = New System.Drawing.Size(20, 20)
        Me.picDebitAcct.TabIndex = 47
        Me.picDebitAcct.TabStop = False
        Me.picDebitAcct.Tag = "txtDebitAcct"
        '
        'lblDebit
        '
        Me.lblDebit.AutoSize = True
        Me.lblDebit.Location = New System.Drawing.Point(56, 98)
        Me.lblDebit.Name = "lblDebit"
        Me.lblDebit.Size = New System.Drawing.Size(64, 15)
        Me.lblDebit.TabIndex = 46
        Me.lblDebit.Text = "Debit Acct."
        '
        'txtMTD
        '
        Me.txtMTD.BackColor = System.Drawing.Color.LightGray
        Me.txtMTD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMTD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtMTD.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtMTD.Location = New System.Drawing.Point(126, 224)
        Me.txtMTD.Name = "txtMTD"
        Me.txtMTD.ReadOnly = True
        Me.txtMTD.Size = New System.Drawing.Size(99, 21)
        Me.txtMTD.TabIndex = 8
        Me.txtMTD.TabStop = False
        Me.txtMTD.Text = "$0.00"
        Me.txtMTD.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblMTD
        '
        Me.lblMTD.AutoSize = True
        Me.lblMTD.Location = New System.Drawing.Point(58, 228)
        Me.lblMTD.Name = "lblMTD"
        Me.lblMTD.Size = New System.Drawing.Size(62, 15)
        Me.lblMTD.TabIndex = 49
        Me.lblMTD.Text = "MTD Total"
        '
        'txtYTD
        '
        Me.txtYTD.BackColor = System.Drawing.Color.LightGray
        Me.txtYTD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYTD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtYTD.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtYTD.Location = New System.Drawing.Point(126, 251)
        Me.txtYTD.Name = "txtYTD"
        Me.txtYTD.ReadOnly = True
        Me.txtYTD.Size = New System.Drawing.Size(99, 21)
        Me.txtYTD.TabIndex = 9
        Me.txtYTD.TabStop = False
        Me.txtYTD.Text = "$0.00"
        Me.txtYTD.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblYTD
        '
        Me.lblYTD.AutoSize = True
        Me.lblYTD.Location = New System.Drawing.Point(60, 255)
        Me.lblYTD.Name = "lblYTD"
        Me.lblYTD.Size = New System.Drawing.Size(60, 15)
        Me.lblYTD.TabIndex = 51
        Me.lblYTD.Text = "YTD Total"
        '
        'chkTaxable
        '
        Me.chkTaxable.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkTaxable.Location = New System.Drawing.Point(122, 195)
        Me.chkTaxable.Name = "chkTaxable"
        Me.chkTaxable.Size = New System.Drawing.Size(21, 23)
        Me.chkTaxable.TabIndex = 7
        Me.chkTaxable.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkCostPlus
        '
        Me.chkCostPlus.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkCostPlus.Location = New System.Drawing.Point(122, 172)
        Me.chkCostPlus.Name = "chkCostPlus"
        Me.chkCostPlus.Size = New System.Drawing.Size(21, 23)
        Me.chkCostPlus.TabIndex = 6
        Me.chkCostPlus.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'lblTaxable
        '
        Me.lblTaxable.AutoSize = True
        Me.lblTaxable.Location = New System.Drawing.Point(66, 200)
        Me.lblTaxable.Name = "lblTaxable"
        Me.lblTaxable.Size = New System.Drawing.Size(50, 15)
        Me.lblTaxable.TabIndex = 54
        Me.lblTaxable.Text = "Taxable"
        '
        'lblCostPlus
        '
        Me.lblCostPlus.AutoSize = True
        Me.lblCostPlus.Location = New System.Drawing.Point(54, 177)
        Me.lblCostPlus.Name = "lblCostPlus"
        Me.lblCostPlus.Size = New System.Drawing.Size(62, 15)
        Me.lblCostPlus.TabIndex = 55
        Me.lblCostPlus.Text = "Cost-Plus"
        '
        'txtPrice
        '
        Me.txtPrice.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrice.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtPrice.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtPrice.Location = New System.Drawing.Point(126, 67)
        Me.txtPrice.MaxLength = 11
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Size = New System.Drawing.Size(99, 21)
        Me.txtPrice.TabIndex = 2
        Me.txtPrice.Text = "$0.00"
        Me.txtPrice.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblPayment
        '
        Me.lblPayment.AutoSize = True
        Me.lblPayment.Location = New System.Drawing.Point(37, 297)
        Me.lblPayment.Name = "lblPayment"
        Me.lblPayment.Size = New System.Drawing.Size(79, 15)
        Me.lblPayment.TabIndex = 58
        Me.lblPayment.Text = "Pmts/Credits"
        '
        'chkPayment
        '
        Me.chkPayment.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPayment.Location = New System.Drawing.Point(6, 20)
        Me.chkPayment.Name = "chkPayment"
        Me.chkPayment.Size = New System.Drawing.Size(21, 23)
        Me.chkPayment.TabIndex = 0
        Me.chkPayment.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'lblInfo
        '
        Me.lblInfo.AutoSize = True
        Me.lblInfo.Location = New System.Drawing.Point(28, 17)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(215, 30)
        Me.lblInfo.TabIndex = 59
        Me.lblInfo.Text = "(select this option if this is a payment, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "credit or write-off category" & _
            ")"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'chkRevByJob
        '
        Me.chkRevByJob.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkRevByJob.Location = New System.Drawing.Point(122, 148)
        Me.chkRevByJob.Name = "chkRevByJob"
        Me.chkRevByJob.Size = New System.Drawing.Size(21, 23)
        Me.chkRevByJob.TabIndex = 5
        Me.chkRevByJob.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'lblRevByJob
        '
        Me.lblRevByJob.AutoSize = True
        Me.lblRevByJob.Location = New System.Drawing.Point(47, 153)
        Me.lblRevByJob.Name = "lblRevByJob"
        Me.lblRevByJob.Size = New System.Drawing.Size(69, 15)
        Me.lblRevByJob.TabIndex = 61
        Me.lblRevByJob.Text = "Rev. by Job"
        '
        'gbxPmt
        '
        Me.gbxPmt.Controls.Add(Me.rdoWriteOff)
        Me.gbxPmt.Controls.Add(Me.rdoCredit)
        Me.gbxPmt.Controls.Add(Me.rdoPayment)
        Me.gbxPmt.Controls.Add(Me.lblInfo)
        Me.gbxPmt.Controls.Add(Me.chkPayment)
        Me.gbxPmt.Location = New System.Drawing.Point(126, 273)
        Me.gbxPmt.Name = "gbxPmt"
        Me.gbxPmt.Size = New System.Drawing.Size(260, 87)
        Me.gbxPmt.TabIndex = 10
        Me.gbxPmt.TabStop = False
        '
        'rdoWriteOff
        '
        Me.rdoWriteOff.AutoSize = True
        Me.rdoWriteOff.Location = New System.Drawing.Point(174, 56)
        Me.rdoWriteOff.Name = "rdoWriteOff"
        Me.rdoWriteOff.Size = New System.Drawing.Size(72, 19)
        Me.rdoWriteOff.TabIndex = 3
        Me.rdoWriteOff.TabStop = True
        Me.rdoWriteOff.Text = "Write-Off"
        Me.rdoWriteOff.UseVisualStyleBackColor = True
        '
        'rdoCredit
        '
        Me.rdoCredit.AutoSize = True
        Me.rdoCredit.Location = New System.Drawing.Point(110, 56)
        Me.rdoCredit.Name = "rdoCredit"
        Me.rdoCredit.Size = New System.Drawing.Size(58, 19)
        Me.rdoCredit.TabIndex = 2
        Me.rdoCredit.TabStop = True
        Me.rdoCredit.Text = "Credit"
        Me.rdoCredit.UseVisualStyleBackColor = True
        '
        'rdoPayment
        '
        Me.rdoPayment.AutoSize = True
        Me.rdoPayment.Location = New System.Drawing.Point(31, 56)
        Me.rdoPayment.Name = "rdoPayment"
        Me.rdoPayment.Size = New System.Drawing.Size(73, 19)
        Me.rdoPayment.TabIndex = 1
        Me.rdoPayment.TabStop = True
        Me.rdoPayment.Text = "Payment"
        Me.rdoPayment.UseVisualStyleBackColor = True
        '
        'frmARCategoryDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(398, 411)
        Me.Controls.Add(Me.gbxPmt)
        Me.Controls.Add(Me.lblRevByJob)
        Me.Controls.Add(Me.chkRevByJob)
        Me.Controls.Add(Me.lblPayment)
        Me.Controls.Add(Me.txtPrice)
        Me.Controls.Add(Me.lblCostPlus)
        Me.Controls.Add(Me.lblTaxable)
        Me.Controls.Add(Me.chkCostPlus)
        Me.Controls.Add(Me.chkTaxable)
        Me.Controls.Add(Me.txtYTD)
        Me.Controls.Add(Me.lblYTD)
        Me.Controls.Add(Me.txtMTD)
        Me.Controls.Add(Me.lblMTD)
        Me.Controls.Add(Me.txtDebitAcct)
        Me.Controls.Add(Me.picDebitAcct)
        Me.Controls.Add(Me.lblDebit)
        Me.Controls.Add(Me.txtCreditAcct)
        Me.Controls.Add(Me.picCreditAcct)
        Me.Controls.Add(Me.lblCredit)
        Me.Controls.Add(Me.lblPrice)
        Me.Controls.Add(Me.txtDesc)
        Me.Controls.Add(Me.txtCatgNo)
        Me.Controls.Add(Me.lblDesc)
        Me.Controls.Add(Me.lblCatgNo)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmARCategoryDetail"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Category Detail"
        CType(Me.picCreditAcct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDebitAcct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxPmt.ResumeLayout(False)
        Me.gbxPmt.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents txtDesc As System.Windows.Forms.TextBox
    Friend WithEvents txtCatgNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblDesc As System.Windows.Forms.Label
    Friend WithEvents lblCatgNo As System.Windows.Forms.Label
    Friend WithEvents lblPrice As System.Windows.Forms.Label
    Friend WithEvents txtCreditAcct As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents picCreditAcct As System.Windows.Forms.PictureBox
    Friend WithEvents lblCredit As System.Windows.Forms.Label
    Friend WithEvents txtDebitAcct As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents picDebitAcct As System.Windows.Forms.PictureBox
    Friend WithEvents lblDebit As System.Windows.Forms.Label
    Friend WithEvents txtMTD As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblMTD As System.Windows.Forms.Label
    Friend WithEvents txtYTD As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblYTD As System.Windows.Forms.Label
    Friend WithEvents chkTaxable As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkCostPlus As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents lblTaxable As System.Windows.Forms.Label
    Friend WithEvents lblCostPlus As System.Windows.Forms.Label
    Friend WithEvents txtPrice As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblPayment As System.Windows.Forms.Label
    Friend WithEvents chkPayment As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents lblRevByJob As System.Windows.Forms.Label
    Friend WithEvents chkRevByJob As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents gbxPmt As System.Windows.Forms.GroupBox
    Friend WithEvents rdoWriteOff As System.Windows.Forms.RadioButton
    Friend WithEvents rdoCredit As System.Windows.Forms.RadioButton
    Friend WithEvents rdoPayment As System.Windows.Forms.RadioButton
End Class
