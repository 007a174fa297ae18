<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmARUtilClearCatg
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmARUtilClearCatg))
        Me.btnOK = New System.Windows.Forms.Button
        Me.gbxOption = New System.Windows.Forms.GroupBox
        Me.rdoYTD = New System.Windows.Forms.RadioButton
        Me.rdoMTD = New System.Windows.Forms.RadioButton
        Me.btnClose = New System.Windows.Forms.Button
        Me.gbxOption.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Image = CType(resources.GetObject("btnOK.Image"), System.Drawing.Image)
        Me.btnOK.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnOK.Location = New System.Drawing.Point(74, 105)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'gbxOption
        '
        Me.gbxOption.Controls.Add(Me.rdoYTD)
        Me.gbxOption.Controls.Add(Me.rdoMTD)
        Me.gbxOption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxOption.Location = New System.Drawing.Point(12, 12)
        Me.gbxOption.Name = "gbxOption"
        Me.gbxOption.Size = New System.Drawing.Size(218, 81)
        Me.gbxOption.TabIndex = 0
        Me.gbxOption.TabStop = False
        Me.gbxOption.Text = "Select One"
        '
        'rdoYTD
        '
        Me.rdoYTD.AutoSize = True
        Me.rdoYTD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoYTD.Location = New System.Drawing.Point(24, 47)
        Me.rdoYTD.Name = "rdoYTD"
        Me.rdoYTD.Size = New System.Drawing.Size(94, 19)
        Me.rdoYTD.TabIndex = 1
        Me.rdoYTD.TabStop = True
        Me.rdoYTD.Text = "Year-to-Date"
        Me.rdoYTD.UseVisualStyleBackColor = True
        '
        'rdoMTD
        '
        Me.rdoMTD.AutoSize = True
        Me.rdoMTD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoMTD.Location = New System.Drawing.Point(24, 22)
        Me.rdoMTD.Name = "rdoMTD"
        Me.rdoMTD.Size = New System.Drawing.Size(102, 19)
        Me.rdoMTD.TabIndex = 0
        Me.rdoMTD.TabStop = True
        Me.rdoMTD.Text = "Month-to-Date"
        Me.rdoMTD.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.Location = New System.Drawing.Point(156, 105)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(74, 27)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = " &Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'frmARUtilClearCatg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(242, 144)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.gbxOption)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmARUtilClearCatg"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "A/R Clear Category Balances"
        Me.gbxOption.ResumeLayout(False)
        Me.gbxOption.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents gbxOption As System.Windows.Forms.GroupBox
    Friend WithEvents rdoYTD As System.Windows.Forms.RadioButton
    Friend WithEvents rdoMTD As System.Windows.Forms.RadioButton
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
