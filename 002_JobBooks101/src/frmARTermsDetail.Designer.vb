<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmARTermsDetail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmARTermsDetail))
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.lblTermNo = New System.Windows.Forms.Label
        Me.lblDueDays = New System.Windows.Forms.Label
        Me.lblDesc = New System.Windows.Forms.Label
        Me.txtTermNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtDesc = New System.Windows.Forms.TextBox
        Me.txtDueDays = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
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
        Me.btnCancel.Location = New System.Drawing.Point(348, 91)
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
        Me.btnOK.Location = New System.Drawing.Point(267, 91)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'lblTermNo
        '
        Me.lblTermNo.AutoSize = True
        Me.lblTermNo.Location = New System.Drawing.Point(25, 16)
        Me.lblTermNo.Name = "lblTermNo"
        Me.lblTermNo.Size = New System.Drawing.Size(58, 15)
        Me.lblTermNo.TabIndex = 8
        Me.lblTermNo.Text = "Term No."
        '
        'lblDueDays
        '
        Me.lblDueDays.AutoSize = True
        Me.lblDueDays.Location = New System.Drawing.Point(22, 70)
        Me.lblDueDays.Name = "lblDueDays"
        Me.lblDueDays.Size = New System.Drawing.Size(61, 15)
        Me.lblDueDays.TabIndex = 11
        Me.lblDueDays.Text = "Due Days"
        '
        'lblDesc
        '
        Me.lblDesc.AutoSize = True
        Me.lblDesc.Location = New System.Drawing.Point(13, 42)
        Me.lblDesc.Name = "lblDesc"
        Me.lblDesc.Size = New System.Drawing.Size(70, 15)
        Me.lblDesc.TabIndex = 12
        Me.lblDesc.Text = "Description"
        '
        'txtTermNo
        '
        Me.txtTermNo.DecimalDigits = 0
        Me.txtTermNo.Location = New System.Drawing.Point(89, 12)
        Me.txtTermNo.MaxLength = 2
        Me.txtTermNo.Name = "txtTermNo"
        Me.txtTermNo.Size = New System.Drawing.Size(47, 21)
        Me.txtTermNo.TabIndex = 0
        Me.txtTermNo.Text = "0"
        Me.txtTermNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtTermNo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtDesc
        '
        Me.txtDesc.Location = New System.Drawing.Point(89, 39)
        Me.txtDesc.MaxLength = 50
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.Size = New System.Drawing.Size(321, 21)
        Me.txtDesc.TabIndex = 1
        '
        'txtDueDays
        '
        Me.txtDueDays.DecimalDigits = 0
        Me.txtDueDays.Location = New System.Drawing.Point(89, 66)
        Me.txtDueDays.MaxLength = 3
        Me.txtDueDays.Name = "txtDueDays"
        Me.txtDueDays.Size = New System.Drawing.Size(47, 21)
        Me.txtDueDays.TabIndex = 2
        Me.txtDueDays.Text = "0"
        Me.txtDueDays.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDueDays.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmARTermsDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(435, 130)
        Me.Controls.Add(Me.txtDueDays)
        Me.Controls.Add(Me.txtDesc)
        Me.Controls.Add(Me.txtTermNo)
        Me.Controls.Add(Me.lblDesc)
        Me.Controls.Add(Me.lblDueDays)
        Me.Controls.Add(Me.lblTermNo)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmARTermsDetail"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "A/R Terms Detail"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblTermNo As System.Windows.Forms.Label
    Friend WithEvents lblDueDays As System.Windows.Forms.Label
    Friend WithEvents lblDesc As System.Windows.Forms.Label
    Friend WithEvents txtTermNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDesc As System.Windows.Forms.TextBox
    Friend WithEvents txtDueDays As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
