<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGLCopyDepart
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGLCopyDepart))
        Me.lblInfo = New System.Windows.Forms.Label
        Me.btnCancel = New Janus.Windows.EditControls.UIButton
        Me.btnOK = New Janus.Windows.EditControls.UIButton
        Me.lblNewDepart = New System.Windows.Forms.Label
        Me.lblCurDepart = New System.Windows.Forms.Label
        Me.txtNewGL = New System.Windows.Forms.MaskedTextBox
        Me.txtCurGL = New System.Windows.Forms.MaskedTextBox
        Me.txtCurGLName = New System.Windows.Forms.TextBox
        Me.txtNewGLName = New System.Windows.Forms.TextBox
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblInfo
        '
        Me.lblInfo.AutoSize = True
        Me.lblInfo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.Location = New System.Drawing.Point(14, 10)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(386, 30)
        Me.lblInfo.TabIndex = 0
        Me.lblInfo.Text = "Enter the new Department Number and Description and then click the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OK button to copy the departm" & _
            "ent."
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(348, 116)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = " &Cancel"
        Me.btnCancel.TextHorizontalAlignment = Janus.Windows.EditControls.TextAlignment.Far
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Image = CType(resources.GetObject("btnOK.Image"), System.Drawing.Image)
        Me.btnOK.Location = New System.Drawing.Point(267, 116)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = " &OK"
        '
        'lblNewDepart
        '
        Me.lblNewDepart.AutoSize = True
        Me.lblNewDepart.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewDepart.Location = New System.Drawing.Point(30, 83)
        Me.lblNewDepart.Name = "lblNewDepart"
        Me.lblNewDepart.Size = New System.Drawing.Size(100, 15)
        Me.lblNewDepart.TabIndex = 4
        Me.lblNewDepart.Text = "New Department"
        '
        'lblCurDepart
        '
        Me.lblCurDepart.AutoSize = True
        Me.lblCurDepart.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurDepart.Location = New System.Drawing.Point(14, 56)
        Me.lblCurDepart.Name = "lblCurDepart"
        Me.lblCurDepart.Size = New System.Drawing.Size(116, 15)
        Me.lblCurDepart.TabIndex = 1
        Me.lblCurDepart.Text = "Current Department"
        '
        'txtNewGL
        '
        Me.txtNewGL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNewGL.Location = New System.Drawing.Point(136, 80)
        Me.txtNewGL.Mask = "###"
        Me.txtNewGL.Name = "txtNewGL"
        Me.txtNewGL.Size = New System.Drawing.Size(39, 21)
        Me.txtNewGL.TabIndex = 0
        '
        'txtCurGL
        '
        Me.txtCurGL.BackColor = System.Drawing.Color.LightGray
        Me.txtCurGL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCurGL.Location = New System.Drawing.Point(136, 53)
        Me.txtCurGL.Mask = "###"
        Me.txtCurGL.Name = "txtCurGL"
        Me.txtCurGL.ReadOnly = True
        Me.txtCurGL.Size = New System.Drawing.Size(39, 21)
        Me.txtCurGL.TabIndex = 2
        Me.txtCurGL.TabStop = False
        '
        'txtCurGLName
        '
        Me.txtCurGLName.BackColor = System.Drawing.Color.LightGray
        Me.txtCurGLName.Location = New System.Drawing.Point(181, 53)
        Me.txtCurGLName.MaxLength = 50
        Me.txtCurGLName.Name = "txtCurGLName"
        Me.txtCurGLName.ReadOnly = True
        Me.txtCurGLName.Size = New System.Drawing.Size(228, 21)
        Me.txtCurGLName.TabIndex = 3
        Me.txtCurGLName.TabStop = False
        '
        'txtNewGLName
        '
        Me.txtNewGLName.Location = New System.Drawing.Point(181, 80)
        Me.txtNewGLName.MaxLength = 50
        Me.txtNewGLName.Name = "txtNewGLName"
        Me.txtNewGLName.Size = New System.Drawing.Size(228, 21)
        Me.txtNewGLName.TabIndex = 1
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmGLCopyDepart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(435, 155)
        Me.Controls.Add(Me.txtNewGLName)
        Me.Controls.Add(Me.txtCurGLName)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblNewDepart)
        Me.Controls.Add(Me.lblCurDepart)
        Me.Controls.Add(Me.txtNewGL)
        Me.Controls.Add(Me.txtCurGL)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGLCopyDepart"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Copy Department"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents btnCancel As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnOK As Janus.Windows.EditControls.UIButton
    Friend WithEvents lblNewDepart As System.Windows.Forms.Label
    Friend WithEvents lblCurDepart As System.Windows.Forms.Label
    Friend WithEvents txtNewGL As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtCurGL As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtCurGLName As System.Windows.Forms.TextBox
    Friend WithEvents txtNewGLName As System.Windows.Forms.TextBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
