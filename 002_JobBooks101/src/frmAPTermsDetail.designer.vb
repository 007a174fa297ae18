<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAPTermsDetail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAPTermsDetail))
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.lblTermNo = New System.Windows.Forms.Label
        Me.lblDesc = New System.Windows.Forms.Label
        Me.lblDueDays = New System.Windows.Forms.Label
        Me.lblDiscDays = New System.Windows.Forms.Label
        Me.lblDiscPct = New System.Windows.Forms.Label
        Me.lblDiscDate = New System.Windows.Forms.Label
        Me.chkAlwaysTake = New System.Windows.Forms.CheckBox
        Me.txtDesc = New System.Windows.Forms.TextBox
        Me.txtTermNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtDiscDays = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtDiscPct = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtDueDays = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtDiscDate = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblAlwaysTake = New System.Windows.Forms.Label
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(276, 185)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = " &Cancel"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Image = CType(resources.GetObject("btnOK.Image"), System.Drawing.Image)
        Me.btnOK.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnOK.Location = New System.Drawing.Point(195, 185)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 7
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'lblTermNo
        '
        Me.lblTermNo.AutoSize = True
        Me.lblTermNo.Location = New System.Drawing.Point(55, 16)
        Me.lblTermNo.Name = "lblTermNo"
        Me.lblTermNo.Size = New System.Drawing.Size(58, 15)
        Me.lblTermNo.TabIndex = 9
        Me.lblTermNo.Text = "Term No."
        '
        'lblDesc
        '
        Me.lblDesc.AutoSize = True
        Me.lblDesc.Location = New System.Drawing.Point(43, 43)
        Me.lblDesc.Name = "lblDesc"
        Me.lblDesc.Size = New System.Drawing.Size(70, 15)
        Me.lblDesc.TabIndex = 10
        Me.lblDesc.Text = "Description"
        '
        'lblDueDays
        '
        Me.lblDueDays.AutoSize = True
        Me.lblDueDays.Location = New System.Drawing.Point(52, 70)
        Me.lblDueDays.Name = "lblDueDays"
        Me.lblDueDays.Size = New System.Drawing.Size(61, 15)
        Me.lblDueDays.TabIndex = 11
        Me.lblDueDays.Text = "Due Days"
        '
        'lblDiscDays
        '
        Me.lblDiscDays.AutoSize = True
        Me.lblDiscDays.Location = New System.Drawing.Point(26, 97)
        Me.lblDiscDays.Name = "lblDiscDays"
        Me.lblDiscDays.Size = New System.Drawing.Size(87, 15)
        Me.lblDiscDays.TabIndex = 12
        Me.lblDiscDays.Text = "Discount Days"
        '
        'lblDiscPct
        '
        Me.lblDiscPct.AutoSize = True
        Me.lblDiscPct.Location = New System.Drawing.Point(34, 151)
        Me.lblDiscPct.Name = "lblDiscPct"
        Me.lblDiscPct.Size = New System.Drawing.Size(79, 15)
        Me.lblDiscPct.TabIndex = 13
        Me.lblDiscPct.Text = "Discount Pct."
        '
        'lblDiscDate
        '
        Me.lblDiscDate.AutoSize = True
        Me.lblDiscDate.Location = New System.Drawing.Point(28, 124)
        Me.lblDiscDate.Name = "lblDiscDate"
        Me.lblDiscDate.Size = New System.Drawing.Size(85, 15)
        Me.lblDiscDate.TabIndex = 14
        Me.lblDiscDate.Text = "Discount Date"
        '
        'chkAlwaysTake
        '
        Me.chkAlwaysTake.AutoSize = True
        Me.chkAlwaysTake.Location = New System.Drawing.Point(119, 175)
        Me.chkAlwaysTake.Name = "chkAlwaysTake"
        Me.chkAlwaysTake.Size = New System.Drawing.Size(15, 14)
        Me.chkAlwaysTake.TabIndex = 6
        Me.chkAlwaysTake.UseVisualStyleBackColor = True
        '
        'txtDesc
        '
        Me.txtDesc.Location = New System.Drawing.Point(119, 40)
        Me.txtDesc.MaxLength = 30
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.Size = New System.Drawing.Size(226, 21)
        Me.txtDesc.TabIndex = 1
        '
        'txtTermNo
        '
        Me.txtTermNo.DecimalDigits = 0
        Me.txtTermNo.Location = New System.Drawing.Point(119, 12)
        Me.txtTermNo.MaxLength = 2
        Me.txtTermNo.Name = "txtTermNo"
        Me.txtTermNo.Size = New System.Drawing.Size(36, 21)
        Me.txtTermNo.TabIndex = 0
        Me.txtTermNo.Text = "0"
        Me.txtTermNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtTermNo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtDiscDays
        '
        Me.txtDiscDays.DecimalDigits = 0
        Me.txtDiscDays.Location = New System.Drawing.Point(119, 94)
        Me.txtDiscDays.MaxLength = 3
        Me.txtDiscDays.Name = "txtDiscDays"
        Me.txtDiscDays.Size = New System.Drawing.Size(36, 21)
        Me.txtDiscDays.TabIndex = 3
        Me.txtDiscDays.Text = "0"
        Me.txtDiscDays.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDiscDays.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtDiscPct
        '
        Me.txtDiscPct.Location = New System.Drawing.Point(119, 148)
        Me.txtDiscPct.MaxLength = 4
        Me.txtDiscPct.Name = "txtDiscPct"
        Me.txtDiscPct.Size = New System.Drawing.Size(36, 21)
        Me.txtDiscPct.TabIndex = 5
        Me.txtDiscPct.Text = "0.00"
        Me.txtDiscPct.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDiscPct.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtDueDays
        '
        Me.txtDueDays.DecimalDigits = 0
        Me.txtDueDays.Location = New System.Drawing.Point(119, 67)
        Me.txtDueDays.MaxLength = 3
        Me.txtDueDays.Name = "txtDueDays"
        Me.txtDueDays.Size = New System.Drawing.Size(36, 21)
        Me.txtDueDays.TabIndex = 2
        Me.txtDueDays.Text = "0"
        Me.txtDueDays.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDueDays.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtDiscDate
        '
        Me.txtDiscDate.DecimalDigits = 0
        Me.txtDiscDate.Location = New System.Drawing.Point(119, 121)
        Me.txtDiscDate.MaxLength = 2
        Me.txtDiscDate.Name = "txtDiscDate"
        Me.txtDiscDate.Size = New System.Drawing.Size(36, 21)
        Me.txtDiscDate.TabIndex = 4
        Me.txtDiscDate.Text = "0"
        Me.txtDiscDate.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDiscDate.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblAlwaysTake
        '
        Me.lblAlwaysTake.AutoSize = True
        Me.lblAlwaysTake.Location = New System.Drawing.Point(7, 174)
        Me.lblAlwaysTake.Name = "lblAlwaysTake"
        Me.lblAlwaysTake.Size = New System.Drawing.Size(106, 15)
        Me.lblAlwaysTake.TabIndex = 22
        Me.lblAlwaysTake.Text = "Always Take Disc."
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmAPTermsDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(363, 224)
        Me.Controls.Add(Me.lblAlwaysTake)
        Me.Controls.Add(Me.txtDiscDate)
        Me.Controls.Add(Me.txtDueDays)
        Me.Controls.Add(Me.txtDiscPct)
        Me.Controls.Add(Me.txtDiscDays)
        Me.Controls.Add(Me.txtTermNo)
        Me.Controls.Add(Me.txtDesc)
        Me.Controls.Add(Me.chkAlwaysTake)
        Me.Controls.Add(Me.lblDiscDate)
        Me.Controls.Add(Me.lblDiscPct)
        Me.Controls.Add(Me.lblDiscDays)
        Me.Controls.Add(Me.lblDueDays)
        Me.Controls.Add(Me.lblDesc)
        Me.Controls.Add(Me.lblTermNo)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAPTermsDetail"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Term Detail"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblTermNo As System.Windows.Forms.Label
    Friend WithEvents lblDesc As System.Windows.Forms.Label
    Friend WithEvents lblDueDays As System.Windows.Forms.Label
    Friend WithEvents lblDiscDays As System.Windows.Forms.Label
    Friend WithEvents lblDiscPct As System.Windows.Forms.Label
    Friend WithEvents lblDiscDate As System.Windows.Forms.Label
    Friend WithEvents chkAlwaysTake As System.Windows.Forms.CheckBox
    Friend WithEvents txtDesc As System.Windows.Forms.TextBox
    Friend WithEvents txtTermNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDiscDays As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDiscPct As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDueDays As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDiscDate As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblAlwaysTake As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
