<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJCDrwSchEditAdd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJCDrwSchEditAdd))
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.lblPhase = New System.Windows.Forms.Label
        Me.txtPhase = New System.Windows.Forms.TextBox
        Me.lblPercent = New System.Windows.Forms.Label
        Me.txtPercent = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.txtPhaseID = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblPhaseID = New System.Windows.Forms.Label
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
        Me.btnCancel.Location = New System.Drawing.Point(279, 97)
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
        Me.btnOK.Location = New System.Drawing.Point(198, 97)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'lblPhase
        '
        Me.lblPhase.AutoSize = True
        Me.lblPhase.Location = New System.Drawing.Point(19, 42)
        Me.lblPhase.Name = "lblPhase"
        Me.lblPhase.Size = New System.Drawing.Size(43, 15)
        Me.lblPhase.TabIndex = 8
        Me.lblPhase.Text = "Phase"
        '
        'txtPhase
        '
        Me.txtPhase.Location = New System.Drawing.Point(68, 39)
        Me.txtPhase.MaxLength = 50
        Me.txtPhase.Name = "txtPhase"
        Me.txtPhase.Size = New System.Drawing.Size(281, 21)
        Me.txtPhase.TabIndex = 1
        '
        'lblPercent
        '
        Me.lblPercent.AutoSize = True
        Me.lblPercent.Location = New System.Drawing.Point(13, 69)
        Me.lblPercent.Name = "lblPercent"
        Me.lblPercent.Size = New System.Drawing.Size(49, 15)
        Me.lblPercent.TabIndex = 10
        Me.lblPercent.Text = "Percent"
        '
        'txtPercent
        '
        Me.txtPercent.DecimalDigits = 0
        Me.txtPercent.Location = New System.Drawing.Point(68, 66)
        Me.txtPercent.MaxLength = 3
        Me.txtPercent.Name = "txtPercent"
        Me.txtPercent.Size = New System.Drawing.Size(100, 21)
        Me.txtPercent.TabIndex = 2
        Me.txtPercent.Text = "0"
        Me.txtPercent.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtPercent.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'txtPhaseID
        '
        Me.txtPhaseID.DecimalDigits = 0
        Me.txtPhaseID.Location = New System.Drawing.Point(68, 12)
        Me.txtPhaseID.MaxLength = 3
        Me.txtPhaseID.Name = "txtPhaseID"
        Me.txtPhaseID.Size = New System.Drawing.Size(100, 21)
        Me.txtPhaseID.TabIndex = 0
        Me.txtPhaseID.Text = "0"
        Me.txtPhaseID.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtPhaseID.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblPhaseID
        '
        Me.lblPhaseID.AutoSize = True
        Me.lblPhaseID.Location = New System.Drawing.Point(4, 15)
        Me.lblPhaseID.Name = "lblPhaseID"
        Me.lblPhaseID.Size = New System.Drawing.Size(58, 15)
        Me.lblPhaseID.TabIndex = 12
        Me.lblPhaseID.Text = "Phase ID"
        '
        'frmJCDrwSchEditAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(366, 136)
        Me.Controls.Add(Me.txtPhaseID)
        Me.Controls.Add(Me.lblPhaseID)
        Me.Controls.Add(Me.txtPercent)
        Me.Controls.Add(Me.lblPercent)
        Me.Controls.Add(Me.txtPhase)
        Me.Controls.Add(Me.lblPhase)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmJCDrwSchEditAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Draw Schedule Detail - Add"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblPhase As System.Windows.Forms.Label
    Friend WithEvents txtPhase As System.Windows.Forms.TextBox
    Friend WithEvents lblPercent As System.Windows.Forms.Label
    Friend WithEvents txtPercent As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents txtPhaseID As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblPhaseID As System.Windows.Forms.Label
End Class
