<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGLChgNum
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGLChgNum))
        Me.lblCurGL = New System.Windows.Forms.Label()
        Me.lblNewGL = New System.Windows.Forms.Label()
        Me.lblProcess = New System.Windows.Forms.Label()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.txtNewGL = New Janus.Windows.GridEX.EditControls.MaskedEditBox()
        Me.txtCurGL = New Janus.Windows.GridEX.EditControls.MaskedEditBox()
        Me.btnCancel = New Janus.Windows.EditControls.UIButton()
        Me.btnOK = New Janus.Windows.EditControls.UIButton()
        Me.picAcctLookup = New System.Windows.Forms.PictureBox()
        CType(Me.picAcctLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCurGL
        '
        Me.lblCurGL.AutoSize = True
        Me.lblCurGL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurGL.Location = New System.Drawing.Point(87, 69)
        Me.lblCurGL.Name = "lblCurGL"
        Me.lblCurGL.Size = New System.Drawing.Size(116, 15)
        Me.lblCurGL.TabIndex = 1
        Me.lblCurGL.Text = "Current G/L Account"
        '
        'lblNewGL
        '
        Me.lblNewGL.AutoSize = True
        Me.lblNewGL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewGL.Location = New System.Drawing.Point(103, 96)
        Me.lblNewGL.Name = "lblNewGL"
        Me.lblNewGL.Size = New System.Drawing.Size(100, 15)
        Me.lblNewGL.TabIndex = 3
        Me.lblNewGL.Text = "New G/L Account"
        '
        'lblProcess
        '
        Me.lblProcess.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblProcess.AutoSize = True
        Me.lblProcess.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess.Location = New System.Drawing.Point(12, 132)
        Me.lblProcess.Name = "lblProcess"
        Me.lblProcess.Size = New System.Drawing.Size(97, 16)
        Me.lblProcess.TabIndex = 5
        Me.lblProcess.Text = "Processing......"
        Me.lblProcess.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblProcess.Visible = False
        '
        'lblInfo
        '
        Me.lblInfo.AutoSize = True
        Me.lblInfo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.Location = New System.Drawing.Point(12, 9)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(405, 45)
        Me.lblInfo.TabIndex = 0
        Me.lblInfo.Text = resources.GetString("lblInfo.Text")
        '
        'txtNewGL
        '
        Me.txtNewGL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNewGL.Location = New System.Drawing.Point(206, 93)
        Me.txtNewGL.Mask = "###########"
        Me.txtNewGL.MaxLength = 13
        Me.txtNewGL.Name = "txtNewGL"
        Me.txtNewGL.Size = New System.Drawing.Size(100, 21)
        Me.txtNewGL.TabIndex = 1
        '
        'txtCurGL
        '
        Me.txtCurGL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCurGL.Location = New System.Drawing.Point(206, 66)
        Me.txtCurGL.Mask = "###########"
        Me.txtCurGL.MaxLength = 13
        Me.txtCurGL.Name = "txtCurGL"
        Me.txtCurGL.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtCurGL.Size = New System.Drawing.Size(100, 21)
        Me.txtCurGL.TabIndex = 0
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(333, 127)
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
        Me.btnOK.Location = New System.Drawing.Point(252, 127)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = " &OK"
        '
        'picAcctLookup
        '
        Me.picAcctLookup.BackColor = System.Drawing.Color.Transparent
        Me.picAcctLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picAcctLookup.Location = New System.Drawing.Point(308, 67)
        Me.picAcctLookup.Name = "picAcctLookup"
        Me.picAcctLookup.Size = New System.Drawing.Size(20, 20)
        Me.picAcctLookup.TabIndex = 42
        Me.picAcctLookup.TabStop = False
        Me.picAcctLookup.Tag = "txtCurGL"
        '
        'frmGLChgNum
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(420, 160)
        Me.Controls.Add(Me.picAcctLookup)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtCurGL)
        Me.Controls.Add(Me.txtNewGL)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.lblProcess)
        Me.Controls.Add(Me.lblNewGL)
        Me.Controls.Add(Me.lblCurGL)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGLChgNum"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Change G/L Account Number"
        CType(Me.picAcctLookup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCurGL As System.Windows.Forms.Label
    Friend WithEvents lblNewGL As System.Windows.Forms.Label
    Friend WithEvents lblProcess As System.Windows.Forms.Label
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents txtNewGL As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txtCurGL As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents btnCancel As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnOK As Janus.Windows.EditControls.UIButton
    Friend WithEvents picAcctLookup As System.Windows.Forms.PictureBox
End Class
