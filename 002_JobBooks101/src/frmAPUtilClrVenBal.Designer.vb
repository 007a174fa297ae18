<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAPUtilClrVenBal
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAPUtilClrVenBal))
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.rdbtnMTDWC = New Janus.Windows.EditControls.UIRadioButton
        Me.rdbtnYTDWC = New Janus.Windows.EditControls.UIRadioButton
        Me.rdbtnYTDGL = New Janus.Windows.EditControls.UIRadioButton
        Me.rdbtnMTDGL = New Janus.Windows.EditControls.UIRadioButton
        Me.rdbtnYTDPur = New Janus.Windows.EditControls.UIRadioButton
        Me.gbxSelect = New System.Windows.Forms.GroupBox
        Me.gbxSelect.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(187, 190)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 6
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
        Me.btnOK.Location = New System.Drawing.Point(106, 190)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'rdbtnMTDWC
        '
        Me.rdbtnMTDWC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbtnMTDWC.Location = New System.Drawing.Point(11, 20)
        Me.rdbtnMTDWC.Name = "rdbtnMTDWC"
        Me.rdbtnMTDWC.Size = New System.Drawing.Size(232, 23)
        Me.rdbtnMTDWC.TabIndex = 0
        Me.rdbtnMTDWC.Text = "Clear &MTD Worker's Compensation"
        '
        'rdbtnYTDWC
        '
        Me.rdbtnYTDWC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbtnYTDWC.Location = New System.Drawing.Point(11, 49)
        Me.rdbtnYTDWC.Name = "rdbtnYTDWC"
        Me.rdbtnYTDWC.Size = New System.Drawing.Size(232, 23)
        Me.rdbtnYTDWC.TabIndex = 1
        Me.rdbtnYTDWC.Text = "Clear &YTD Worker's Compensation"
        '
        'rdbtnYTDGL
        '
        Me.rdbtnYTDGL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbtnYTDGL.Location = New System.Drawing.Point(11, 107)
        Me.rdbtnYTDGL.Name = "rdbtnYTDGL"
        Me.rdbtnYTDGL.Size = New System.Drawing.Size(232, 23)
        Me.rdbtnYTDGL.TabIndex = 3
        Me.rdbtnYTDGL.Text = "Clear YTD General &Liability"
        '
        'rdbtnMTDGL
        '
        Me.rdbtnMTDGL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbtnMTDGL.Location = New System.Drawing.Point(11, 78)
        Me.rdbtnMTDGL.Name = "rdbtnMTDGL"
        Me.rdbtnMTDGL.Size = New System.Drawing.Size(232, 23)
        Me.rdbtnMTDGL.TabIndex = 2
        Me.rdbtnMTDGL.Text = "Clear MTD &General Liability"
        '
        'rdbtnYTDPur
        '
        Me.rdbtnYTDPur.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbtnYTDPur.Location = New System.Drawing.Point(11, 136)
        Me.rdbtnYTDPur.Name = "rdbtnYTDPur"
        Me.rdbtnYTDPur.Size = New System.Drawing.Size(232, 23)
        Me.rdbtnYTDPur.TabIndex = 4
        Me.rdbtnYTDPur.Text = "&Clear YTD Purchases"
        '
        'gbxSelect
        '
        Me.gbxSelect.Controls.Add(Me.rdbtnMTDWC)
        Me.gbxSelect.Controls.Add(Me.rdbtnYTDPur)
        Me.gbxSelect.Controls.Add(Me.rdbtnYTDWC)
        Me.gbxSelect.Controls.Add(Me.rdbtnYTDGL)
        Me.gbxSelect.Controls.Add(Me.rdbtnMTDGL)
        Me.gbxSelect.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxSelect.Location = New System.Drawing.Point(12, 12)
        Me.gbxSelect.Name = "gbxSelect"
        Me.gbxSelect.Size = New System.Drawing.Size(246, 167)
        Me.gbxSelect.TabIndex = 7
        Me.gbxSelect.TabStop = False
        Me.gbxSelect.Text = "Select Option"
        '
        'frmAPUtilClrVenBal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(274, 229)
        Me.Controls.Add(Me.gbxSelect)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAPUtilClrVenBal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Clear Vendor Balances"
        Me.gbxSelect.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents rdbtnMTDWC As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents rdbtnYTDWC As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents rdbtnYTDGL As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents rdbtnMTDGL As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents rdbtnYTDPur As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents gbxSelect As System.Windows.Forms.GroupBox
End Class
