<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJCDrwSchTmpDtlDtl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJCDrwSchTmpDtlDtl))
        Me.txtDesc = New System.Windows.Forms.TextBox
        Me.lblPhaseID = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.lblDesc = New System.Windows.Forms.Label
        Me.lblPct = New System.Windows.Forms.Label
        Me.txtPhaseID = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtPct = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.txtTemplate = New System.Windows.Forms.TextBox
        Me.lblTemplate = New System.Windows.Forms.Label
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtDesc
        '
        Me.txtDesc.BackColor = System.Drawing.Color.White
        Me.txtDesc.Location = New System.Drawing.Point(90, 66)
        Me.txtDesc.MaxLength = 50
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.Size = New System.Drawing.Size(239, 21)
        Me.txtDesc.TabIndex = 2
        '
        'lblPhaseID
        '
        Me.lblPhaseID.AutoSize = True
        Me.lblPhaseID.Location = New System.Drawing.Point(26, 42)
        Me.lblPhaseID.Name = "lblPhaseID"
        Me.lblPhaseID.Size = New System.Drawing.Size(58, 15)
        Me.lblPhaseID.TabIndex = 14
        Me.lblPhaseID.Text = "Phase ID"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(263, 120)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 5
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
        Me.btnOK.Location = New System.Drawing.Point(182, 120)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'lblDesc
        '
        Me.lblDesc.AutoSize = True
        Me.lblDesc.Location = New System.Drawing.Point(14, 69)
        Me.lblDesc.Name = "lblDesc"
        Me.lblDesc.Size = New System.Drawing.Size(70, 15)
        Me.lblDesc.TabIndex = 17
        Me.lblDesc.Text = "Description"
        '
        'lblPct
        '
        Me.lblPct.AutoSize = True
        Me.lblPct.Location = New System.Drawing.Point(14, 96)
        Me.lblPct.Name = "lblPct"
        Me.lblPct.Size = New System.Drawing.Size(70, 15)
        Me.lblPct.TabIndex = 18
        Me.lblPct.Text = "Percentage"
        '
        'txtPhaseID
        '
        Me.txtPhaseID.DecimalDigits = 0
        Me.txtPhaseID.Location = New System.Drawing.Point(90, 39)
        Me.txtPhaseID.MaxLength = 5
        Me.txtPhaseID.Name = "txtPhaseID"
        Me.txtPhaseID.Size = New System.Drawing.Size(100, 21)
        Me.txtPhaseID.TabIndex = 1
        Me.txtPhaseID.Text = "0"
        Me.txtPhaseID.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtPhaseID.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtPct
        '
        Me.txtPct.DecimalDigits = 0
        Me.txtPct.Location = New System.Drawing.Point(90, 93)
        Me.txtPct.MaxLength = 2
        Me.txtPct.Name = "txtPct"
        Me.txtPct.Size = New System.Drawing.Size(100, 21)
        Me.txtPct.TabIndex = 3
        Me.txtPct.Text = "0"
        Me.txtPct.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtPct.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'txtTemplate
        '
        Me.txtTemplate.BackColor = System.Drawing.Color.LightGray
        Me.txtTemplate.Location = New System.Drawing.Point(90, 12)
        Me.txtTemplate.MaxLength = 20
        Me.txtTemplate.Name = "txtTemplate"
        Me.txtTemplate.ReadOnly = True
        Me.txtTemplate.Size = New System.Drawing.Size(167, 21)
        Me.txtTemplate.TabIndex = 0
        Me.txtTemplate.TabStop = False
        '
        'lblTemplate
        '
        Me.lblTemplate.AutoSize = True
        Me.lblTemplate.Location = New System.Drawing.Point(26, 15)
        Me.lblTemplate.Name = "lblTemplate"
        Me.lblTemplate.Size = New System.Drawing.Size(59, 15)
        Me.lblTemplate.TabIndex = 20
        Me.lblTemplate.Text = "Template"
        '
        'frmJCDrwSchTmpDtlDtl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(350, 159)
        Me.Controls.Add(Me.txtTemplate)
        Me.Controls.Add(Me.lblTemplate)
        Me.Controls.Add(Me.txtPct)
        Me.Controls.Add(Me.txtPhaseID)
        Me.Controls.Add(Me.lblPct)
        Me.Controls.Add(Me.lblDesc)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtDesc)
        Me.Controls.Add(Me.lblPhaseID)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmJCDrwSchTmpDtlDtl"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Draw Schedule Template Detail"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtDesc As System.Windows.Forms.TextBox
    Friend WithEvents lblPhaseID As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblDesc As System.Windows.Forms.Label
    Friend WithEvents lblPct As System.Windows.Forms.Label
    Friend WithEvents txtPhaseID As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtPct As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents txtTemplate As System.Windows.Forms.TextBox
    Friend WithEvents lblTemplate As System.Windows.Forms.Label
End Class
