<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAPVoidUnpaidRec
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
        Dim cboVendor_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAPVoidUnpaidRec))
        Me.cboVendor = New Janus.Windows.GridEX.EditControls.MultiColumnCombo
        Me.picVendorLookup = New System.Windows.Forms.PictureBox
        Me.txtVenNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.cboInvoice = New Janus.Windows.EditControls.UIComboBox
        Me.lblInvNo = New System.Windows.Forms.Label
        Me.lblVendor = New System.Windows.Forms.Label
        Me.btnVoid = New System.Windows.Forms.Button
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.btnClose = New System.Windows.Forms.Button
        CType(Me.cboVendor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVendorLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboVendor
        '
        cboVendor_DesignTimeLayout.LayoutString = resources.GetString("cboVendor_DesignTimeLayout.LayoutString")
        Me.cboVendor.DesignTimeLayout = cboVendor_DesignTimeLayout
        Me.cboVendor.DisplayMember = "VenName"
        Me.cboVendor.Location = New System.Drawing.Point(163, 12)
        Me.cboVendor.Name = "cboVendor"
        Me.cboVendor.SelectedIndex = -1
        Me.cboVendor.SelectedItem = Nothing
        Me.cboVendor.Size = New System.Drawing.Size(258, 21)
        Me.cboVendor.TabIndex = 58
        Me.cboVendor.Text = "Select Vendor"
        Me.cboVendor.ValueMember = "VenNo"
        Me.cboVendor.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'picVendorLookup
        '
        Me.picVendorLookup.BackColor = System.Drawing.Color.Transparent
        Me.picVendorLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picVendorLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picVendorLookup.Location = New System.Drawing.Point(137, 13)
        Me.picVendorLookup.Name = "picVendorLookup"
        Me.picVendorLookup.Size = New System.Drawing.Size(20, 20)
        Me.picVendorLookup.TabIndex = 61
        Me.picVendorLookup.TabStop = False
        Me.picVendorLookup.Tag = "txtVenNo"
        '
        'txtVenNo
        '
        Me.txtVenNo.DecimalDigits = 0
        Me.txtVenNo.Location = New System.Drawing.Point(86, 12)
        Me.txtVenNo.Name = "txtVenNo"
        Me.txtVenNo.Size = New System.Drawing.Size(49, 21)
        Me.txtVenNo.TabIndex = 57
        Me.txtVenNo.Text = "0"
        Me.txtVenNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtVenNo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'cboInvoice
        '
        Me.cboInvoice.Location = New System.Drawing.Point(86, 39)
        Me.cboInvoice.Name = "cboInvoice"
        Me.cboInvoice.Size = New System.Drawing.Size(152, 21)
        Me.cboInvoice.TabIndex = 59
        Me.cboInvoice.Text = "Select Invoice"
        Me.cboInvoice.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblInvNo
        '
        Me.lblInvNo.AutoSize = True
        Me.lblInvNo.Location = New System.Drawing.Point(13, 42)
        Me.lblInvNo.Name = "lblInvNo"
        Me.lblInvNo.Size = New System.Drawing.Size(67, 15)
        Me.lblInvNo.TabIndex = 60
        Me.lblInvNo.Text = "Invoice No."
        '
        'lblVendor
        '
        Me.lblVendor.AutoSize = True
        Me.lblVendor.Location = New System.Drawing.Point(34, 16)
        Me.lblVendor.Name = "lblVendor"
        Me.lblVendor.Size = New System.Drawing.Size(46, 15)
        Me.lblVendor.TabIndex = 56
        Me.lblVendor.Text = "Vendor"
        '
        'btnVoid
        '
        Me.btnVoid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVoid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVoid.Image = CType(resources.GetObject("btnVoid.Image"), System.Drawing.Image)
        Me.btnVoid.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnVoid.Location = New System.Drawing.Point(276, 70)
        Me.btnVoid.Name = "btnVoid"
        Me.btnVoid.Size = New System.Drawing.Size(75, 27)
        Me.btnVoid.TabIndex = 62
        Me.btnVoid.Text = " &Void"
        Me.btnVoid.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnVoid.UseVisualStyleBackColor = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.Location = New System.Drawing.Point(358, 70)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(74, 27)
        Me.btnClose.TabIndex = 63
        Me.btnClose.Text = " &Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'frmAPVoidUnpaidRec
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(444, 109)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnVoid)
        Me.Controls.Add(Me.cboVendor)
        Me.Controls.Add(Me.picVendorLookup)
        Me.Controls.Add(Me.txtVenNo)
        Me.Controls.Add(Me.cboInvoice)
        Me.Controls.Add(Me.lblInvNo)
        Me.Controls.Add(Me.lblVendor)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAPVoidUnpaidRec"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "A/P Void Unpaid Recurring Charge"
        CType(Me.cboVendor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picVendorLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboVendor As Janus.Windows.GridEX.EditControls.MultiColumnCombo
    Friend WithEvents picVendorLookup As System.Windows.Forms.PictureBox
    Friend WithEvents txtVenNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents cboInvoice As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblInvNo As System.Windows.Forms.Label
    Friend WithEvents lblVendor As System.Windows.Forms.Label
    Friend WithEvents btnVoid As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
