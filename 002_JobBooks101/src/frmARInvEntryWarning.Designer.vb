<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmARInvEntryWarning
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmARInvEntryWarning))
        Me.txtMsgBox1 = New System.Windows.Forms.TextBox
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnPost = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtMsgBox1
        '
        Me.txtMsgBox1.BackColor = System.Drawing.SystemColors.Control
        Me.txtMsgBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMsgBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMsgBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMsgBox1.Location = New System.Drawing.Point(10, 12)
        Me.txtMsgBox1.Multiline = True
        Me.txtMsgBox1.Name = "txtMsgBox1"
        Me.txtMsgBox1.ReadOnly = True
        Me.txtMsgBox1.Size = New System.Drawing.Size(375, 46)
        Me.txtMsgBox1.TabIndex = 89
        Me.txtMsgBox1.TabStop = False
        Me.txtMsgBox1.Text = "There are previous A/R invoices that have not been posted.  Select an option below" & _
            " to add additional invoices or post all the previous invoices and start a new bat" & _
            "ch." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAdd.Location = New System.Drawing.Point(88, 71)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(103, 27)
        Me.btnAdd.TabIndex = 86
        Me.btnAdd.Text = " &Add Entries"
        Me.btnAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnPost
        '
        Me.btnPost.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPost.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPost.Image = CType(resources.GetObject("btnPost.Image"), System.Drawing.Image)
        Me.btnPost.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPost.Location = New System.Drawing.Point(197, 71)
        Me.btnPost.Name = "btnPost"
        Me.btnPost.Size = New System.Drawing.Size(108, 27)
        Me.btnPost.TabIndex = 88
        Me.btnPost.Text = " P&ost Entries"
        Me.btnPost.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPost.UseVisualStyleBackColor = True
        '
        'frmARInvEntryWarning
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(393, 110)
        Me.Controls.Add(Me.txtMsgBox1)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnPost)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmARInvEntryWarning"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "A/R Enter Invoices"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtMsgBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnPost As System.Windows.Forms.Button
End Class
