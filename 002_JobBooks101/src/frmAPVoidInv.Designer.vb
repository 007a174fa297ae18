<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAPVoidInv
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAPVoidInv))
        Dim grdEX1_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim cboVendor_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnVoid = New System.Windows.Forms.Button
        Me.lblVendor = New System.Windows.Forms.Label
        Me.lblInvNo = New System.Windows.Forms.Label
        Me.lblVoidDate = New System.Windows.Forms.Label
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.cboInvoice = New Janus.Windows.EditControls.UIComboBox
        Me.grdEX1 = New Janus.Windows.GridEX.GridEX
        Me.picVendorLookup = New System.Windows.Forms.PictureBox
        Me.txtVenNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.cboVendor = New Janus.Windows.GridEX.EditControls.MultiColumnCombo
        Me.btnClose = New System.Windows.Forms.Button
        Me.datpkrVoidDate = New Janus.Windows.CalendarCombo.CalendarCombo
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVendorLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboVendor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPrint.Location = New System.Drawing.Point(15, 347)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 27)
        Me.btnPrint.TabIndex = 5
        Me.btnPrint.Text = " &Print"
        Me.btnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnVoid
        '
        Me.btnVoid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVoid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVoid.Image = CType(resources.GetObject("btnVoid.Image"), System.Drawing.Image)
        Me.btnVoid.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnVoid.Location = New System.Drawing.Point(518, 347)
        Me.btnVoid.Name = "btnVoid"
        Me.btnVoid.Size = New System.Drawing.Size(75, 27)
        Me.btnVoid.TabIndex = 6
        Me.btnVoid.Text = " &Void"
        Me.btnVoid.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnVoid.UseVisualStyleBackColor = True
        '
        'lblVendor
        '
        Me.lblVendor.AutoSize = True
        Me.lblVendor.Location = New System.Drawing.Point(33, 14)
        Me.lblVendor.Name = "lblVendor"
        Me.lblVendor.Size = New System.Drawing.Size(46, 15)
        Me.lblVendor.TabIndex = 0
        Me.lblVendor.Text = "Vendor"
        '
        'lblInvNo
        '
        Me.lblInvNo.AutoSize = True
        Me.lblInvNo.Location = New System.Drawing.Point(12, 40)
        Me.lblInvNo.Name = "lblInvNo"
        Me.lblInvNo.Size = New System.Drawing.Size(67, 15)
        Me.lblInvNo.TabIndex = 3
        Me.lblInvNo.Text = "Invoice No."
        '
        'lblVoidDate
        '
        Me.lblVoidDate.AutoSize = True
        Me.lblVoidDate.Location = New System.Drawing.Point(260, 40)
        Me.lblVoidDate.Name = "lblVoidDate"
        Me.lblVoidDate.Size = New System.Drawing.Size(60, 15)
        Me.lblVoidDate.TabIndex = 3
        Me.lblVoidDate.Text = "Void Date"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'cboInvoice
        '
        Me.cboInvoice.Location = New System.Drawing.Point(85, 37)
        Me.cboInvoice.Name = "cboInvoice"
        Me.cboInvoice.Size = New System.Drawing.Size(152, 21)
        Me.cboInvoice.TabIndex = 2
        Me.cboInvoice.Text = "Select Invoice"
        Me.cboInvoice.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'grdEX1
        '
        Me.grdEX1.AllowColumnDrag = False
        Me.grdEX1.AlternatingColors = True
        Me.grdEX1.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.LemonChiffon
        Me.grdEX1.ColumnAutoResize = True
        grdEX1_DesignTimeLayout.LayoutString = resources.GetString("grdEX1_DesignTimeLayout.LayoutString")
        Me.grdEX1.DesignTimeLayout = grdEX1_DesignTimeLayout
        Me.grdEX1.EnterKeyBehavior = Janus.Windows.GridEX.EnterKeyBehavior.MoveToNextControl
        Me.grdEX1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdEX1.GroupByBoxVisible = False
        Me.grdEX1.HideSelection = Janus.Windows.GridEX.HideSelection.Highlight
        Me.grdEX1.Location = New System.Drawing.Point(15, 66)
        Me.grdEX1.Name = "grdEX1"
        Me.grdEX1.Size = New System.Drawing.Size(658, 275)
        Me.grdEX1.TabIndex = 4
        Me.grdEX1.TabKeyBehavior = Janus.Windows.GridEX.TabKeyBehavior.MoveToNextControl
        Me.grdEX1.TabStop = False
        Me.grdEX1.TotalRow = Janus.Windows.GridEX.InheritableBoolean.True
        Me.grdEX1.TotalRowPosition = Janus.Windows.GridEX.TotalRowPosition.BottomFixed
        Me.grdEX1.Visible = False
        Me.grdEX1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'picVendorLookup
        '
        Me.picVendorLookup.BackColor = System.Drawing.Color.Transparent
        Me.picVendorLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picVendorLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picVendorLookup.Location = New System.Drawing.Point(136, 11)
        Me.picVendorLookup.Name = "picVendorLookup"
        Me.picVendorLookup.Size = New System.Drawing.Size(20, 20)
        Me.picVendorLookup.TabIndex = 55
        Me.picVendorLookup.TabStop = False
        Me.picVendorLookup.Tag = "txtVenNo"
        '
        'txtVenNo
        '
        Me.txtVenNo.DecimalDigits = 0
        Me.txtVenNo.Location = New System.Drawing.Point(85, 10)
        Me.txtVenNo.Name = "txtVenNo"
        Me.txtVenNo.Size = New System.Drawing.Size(49, 21)
        Me.txtVenNo.TabIndex = 0
        Me.txtVenNo.Text = "0"
        Me.txtVenNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtVenNo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'cboVendor
        '
        cboVendor_DesignTimeLayout.LayoutString = resources.GetString("cboVendor_DesignTimeLayout.LayoutString")
        Me.cboVendor.DesignTimeLayout = cboVendor_DesignTimeLayout
        Me.cboVendor.DisplayMember = "VenName"
        Me.cboVendor.Location = New System.Drawing.Point(162, 10)
        Me.cboVendor.Name = "cboVendor"
        Me.cboVendor.SelectedIndex = -1
        Me.cboVendor.SelectedItem = Nothing
        Me.cboVendor.Size = New System.Drawing.Size(258, 21)
        Me.cboVendor.TabIndex = 1
        Me.cboVendor.Text = "Select Vendor"
        Me.cboVendor.ValueMember = "VenNo"
        Me.cboVendor.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.Location = New System.Drawing.Point(599, 347)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(74, 27)
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = " &Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'datpkrVoidDate
        '
        Me.datpkrVoidDate.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.VS2005
        Me.datpkrVoidDate.Location = New System.Drawing.Point(326, 37)
        Me.datpkrVoidDate.Name = "datpkrVoidDate"
        Me.datpkrVoidDate.Size = New System.Drawing.Size(94, 21)
        Me.datpkrVoidDate.TabIndex = 3
        Me.datpkrVoidDate.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.VS2005
        '
        'frmAPVoidInv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(685, 386)
        Me.Controls.Add(Me.datpkrVoidDate)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.cboVendor)
        Me.Controls.Add(Me.picVendorLookup)
        Me.Controls.Add(Me.txtVenNo)
        Me.Controls.Add(Me.grdEX1)
        Me.Controls.Add(Me.cboInvoice)
        Me.Controls.Add(Me.lblVoidDate)
        Me.Controls.Add(Me.lblInvNo)
        Me.Controls.Add(Me.lblVendor)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnVoid)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAPVoidInv"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "A/P Void Invoice"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picVendorLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboVendor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnVoid As System.Windows.Forms.Button
    Friend WithEvents lblVendor As System.Windows.Forms.Label
    Friend WithEvents lblInvNo As System.Windows.Forms.Label
    Friend WithEvents lblVoidDate As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents cboInvoice As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents grdEX1 As Janus.Windows.GridEX.GridEX
    Friend WithEvents picVendorLookup As System.Windows.Forms.PictureBox
    Friend WithEvents txtVenNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents cboVendor As Janus.Windows.GridEX.EditControls.MultiColumnCombo
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents datpkrVoidDate As Janus.Windows.CalendarCombo.CalendarCombo
End Class
