<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmARVoidInv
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
        Me.components = New System.ComponentModel.Container()
        Dim grdEX1_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmARVoidInv))
        Dim cboCustomer_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Me.grdEX1 = New Janus.Windows.GridEX.GridEX
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnVoid = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.datpkrVoidDate = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.cboCustomer = New Janus.Windows.GridEX.EditControls.MultiColumnCombo
        Me.picCustLookup = New System.Windows.Forms.PictureBox
        Me.txtCustNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.cboInvoice = New Janus.Windows.EditControls.UIComboBox
        Me.lblVoidDate = New System.Windows.Forms.Label
        Me.lblInvNo = New System.Windows.Forms.Label
        Me.lblCustomer = New System.Windows.Forms.Label
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.lblInvDate = New System.Windows.Forms.Label
        Me.datpkrInvDate = New Janus.Windows.CalendarCombo.CalendarCombo
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCustLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdEX1
        '
        Me.grdEX1.AllowColumnDrag = False
        Me.grdEX1.AlternatingColors = True
        Me.grdEX1.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.LemonChiffon
        Me.grdEX1.ColumnAutoResize = True
        grdEX1_DesignTimeLayout.LayoutString = resources.GetString("grdEX1_DesignTimeLayout.LayoutString")
        Me.grdEX1.DesignTimeLayout = grdEX1_DesignTimeLayout
        Me.grdEX1.GroupByBoxVisible = False
        Me.grdEX1.HideSelection = Janus.Windows.GridEX.HideSelection.Highlight
        Me.grdEX1.Location = New System.Drawing.Point(14, 66)
        Me.grdEX1.Name = "grdEX1"
        Me.grdEX1.Size = New System.Drawing.Size(612, 242)
        Me.grdEX1.TabIndex = 2
        Me.grdEX1.Visible = False
        Me.grdEX1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.Location = New System.Drawing.Point(552, 314)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(74, 27)
        Me.btnClose.TabIndex = 9
        Me.btnClose.Text = " &Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnVoid
        '
        Me.btnVoid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVoid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVoid.Image = CType(resources.GetObject("btnVoid.Image"), System.Drawing.Image)
        Me.btnVoid.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnVoid.Location = New System.Drawing.Point(471, 314)
        Me.btnVoid.Name = "btnVoid"
        Me.btnVoid.Size = New System.Drawing.Size(75, 27)
        Me.btnVoid.TabIndex = 8
        Me.btnVoid.Text = " &Void"
        Me.btnVoid.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnVoid.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPrint.Location = New System.Drawing.Point(14, 314)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 27)
        Me.btnPrint.TabIndex = 10
        Me.btnPrint.Text = " &Print"
        Me.btnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'datpkrVoidDate
        '
        Me.datpkrVoidDate.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.datpkrVoidDate.Location = New System.Drawing.Point(468, 37)
        Me.datpkrVoidDate.Name = "datpkrVoidDate"
        Me.datpkrVoidDate.Size = New System.Drawing.Size(94, 21)
        Me.datpkrVoidDate.TabIndex = 61
        Me.datpkrVoidDate.Value = New Date(2010, 3, 15, 0, 0, 0, 0)
        Me.datpkrVoidDate.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'cboCustomer
        '
        cboCustomer_DesignTimeLayout.LayoutString = resources.GetString("cboCustomer_DesignTimeLayout.LayoutString")
        Me.cboCustomer.DesignTimeLayout = cboCustomer_DesignTimeLayout
        Me.cboCustomer.DisplayMember = "CusName"
        Me.cboCustomer.Location = New System.Drawing.Point(161, 10)
        Me.cboCustomer.Name = "cboCustomer"
        Me.cboCustomer.SelectedIndex = -1
        Me.cboCustomer.SelectedItem = Nothing
        Me.cboCustomer.Size = New System.Drawing.Size(258, 21)
        Me.cboCustomer.TabIndex = 58
        Me.cboCustomer.Text = "Select Customer"
        Me.cboCustomer.ValueMember = "CusNo"
        Me.cboCustomer.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'picCustLookup
        '
        Me.picCustLookup.BackColor = System.Drawing.Color.Transparent
        Me.picCustLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCustLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picCustLookup.Location = New System.Drawing.Point(135, 11)
        Me.picCustLookup.Name = "picCustLookup"
        Me.picCustLookup.Size = New System.Drawing.Size(20, 20)
        Me.picCustLookup.TabIndex = 63
        Me.picCustLookup.TabStop = False
        Me.picCustLookup.Tag = "txtCustNo"
        '
        'txtCustNo
        '
        Me.txtCustNo.DecimalDigits = 0
        Me.txtCustNo.Location = New System.Drawing.Point(84, 10)
        Me.txtCustNo.Name = "txtCustNo"
        Me.txtCustNo.Size = New System.Drawing.Size(49, 21)
        Me.txtCustNo.TabIndex = 57
        Me.txtCustNo.Text = "0"
        Me.txtCustNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtCustNo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'cboInvoice
        '
        Me.cboInvoice.Location = New System.Drawing.Point(84, 37)
        Me.cboInvoice.Name = "cboInvoice"
        Me.cboInvoice.Size = New System.Drawing.Size(152, 21)
        Me.cboInvoice.TabIndex = 59
        Me.cboInvoice.Text = "Select Invoice"
        Me.cboInvoice.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblVoidDate
        '
        Me.lblVoidDate.AutoSize = True
        Me.lblVoidDate.Location = New System.Drawing.Point(402, 40)
        Me.lblVoidDate.Name = "lblVoidDate"
        Me.lblVoidDate.Size = New System.Drawing.Size(60, 15)
        Me.lblVoidDate.TabIndex = 62
        Me.lblVoidDate.Text = "Void Date"
        '
        'lblInvNo
        '
        Me.lblInvNo.AutoSize = True
        Me.lblInvNo.Location = New System.Drawing.Point(11, 40)
        Me.lblInvNo.Name = "lblInvNo"
        Me.lblInvNo.Size = New System.Drawing.Size(67, 15)
        Me.lblInvNo.TabIndex = 60
        Me.lblInvNo.Text = "Invoice No."
        '
        'lblCustomer
        '
        Me.lblCustomer.AutoSize = True
        Me.lblCustomer.Location = New System.Drawing.Point(16, 13)
        Me.lblCustomer.Name = "lblCustomer"
        Me.lblCustomer.Size = New System.Drawing.Size(62, 15)
        Me.lblCustomer.TabIndex = 56
        Me.lblCustomer.Text = "Customer"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'lblInvDate
        '
        Me.lblInvDate.AutoSize = True
        Me.lblInvDate.Location = New System.Drawing.Point(242, 40)
        Me.lblInvDate.Name = "lblInvDate"
        Me.lblInvDate.Size = New System.Drawing.Size(54, 15)
        Me.lblInvDate.TabIndex = 64
        Me.lblInvDate.Text = "Inv. Date"
        '
        'datpkrInvDate
        '
        Me.datpkrInvDate.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.datpkrInvDate.Enabled = False
        Me.datpkrInvDate.Location = New System.Drawing.Point(302, 37)
        Me.datpkrInvDate.Name = "datpkrInvDate"
        Me.datpkrInvDate.Size = New System.Drawing.Size(94, 21)
        Me.datpkrInvDate.TabIndex = 65
        Me.datpkrInvDate.TabStop = False
        Me.datpkrInvDate.Value = New Date(2010, 3, 15, 0, 0, 0, 0)
        Me.datpkrInvDate.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'frmARVoidInv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(638, 353)
        Me.Controls.Add(Me.datpkrInvDate)
        Me.Controls.Add(Me.lblInvDate)
        Me.Controls.Add(Me.datpkrVoidDate)
        Me.Controls.Add(Me.cboCustomer)
        Me.Controls.Add(Me.picCustLookup)
        Me.Controls.Add(Me.txtCustNo)
        Me.Controls.Add(Me.cboInvoice)
        Me.Controls.Add(Me.lblVoidDate)
        Me.Controls.Add(Me.lblInvNo)
        Me.Controls.Add(Me.lblCustomer)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnVoid)
        Me.Controls.Add(Me.grdEX1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmARVoidInv"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "A/R Void Invoice"
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCustLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdEX1 As Janus.Windows.GridEX.GridEX
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnVoid As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents datpkrVoidDate As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents cboCustomer As Janus.Windows.GridEX.EditControls.MultiColumnCombo
    Friend WithEvents picCustLookup As System.Windows.Forms.PictureBox
    Friend WithEvents txtCustNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents cboInvoice As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblVoidDate As System.Windows.Forms.Label
    Friend WithEvents lblInvNo As System.Windows.Forms.Label
    Friend WithEvents lblCustomer As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents datpkrInvDate As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents lblInvDate As System.Windows.Forms.Label
End Class
