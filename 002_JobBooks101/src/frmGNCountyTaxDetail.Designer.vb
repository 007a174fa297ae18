<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGNCountyTaxDetail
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
        Dim cboStateNo_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGNCountyTaxDetail))
        cboStateNo_DesignTimeLayout = New Janus.Windows.GridEX.GridEXLayout
        Me.lblSearch = New System.Windows.Forms.Label
        Me.txtCntyName = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtTaxDesc = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.txtCntyNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtTaxRate = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.cboStateNo = New Janus.Windows.GridEX.EditControls.MultiColumnCombo
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.cboStateNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblSearch
        '
        Me.lblSearch.AutoSize = True
        Me.lblSearch.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSearch.Location = New System.Drawing.Point(20, 69)
        Me.lblSearch.Name = "lblSearch"
        Me.lblSearch.Size = New System.Drawing.Size(82, 15)
        Me.lblSearch.TabIndex = 4
        Me.lblSearch.Text = "County Name"
        '
        'txtCntyName
        '
        Me.txtCntyName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCntyName.Location = New System.Drawing.Point(108, 66)
        Me.txtCntyName.MaxLength = 20
        Me.txtCntyName.Name = "txtCntyName"
        Me.txtCntyName.Size = New System.Drawing.Size(184, 21)
        Me.txtCntyName.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 15)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Tax Description"
        '
        'txtTaxDesc
        '
        Me.txtTaxDesc.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTaxDesc.Location = New System.Drawing.Point(108, 93)
        Me.txtTaxDesc.MaxLength = 20
        Me.txtTaxDesc.Name = "txtTaxDesc"
        Me.txtTaxDesc.Size = New System.Drawing.Size(184, 21)
        Me.txtTaxDesc.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(47, 124)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 15)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Tax Rate"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(35, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "County No."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(48, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 15)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "State No"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(221, 152)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = " &Cancel"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Image = CType(resources.GetObject("btnOK.Image"), System.Drawing.Image)
        Me.btnOK.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnOK.Location = New System.Drawing.Point(140, 152)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 10
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'txtCntyNo
        '
        Me.txtCntyNo.DecimalDigits = 0
        Me.txtCntyNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCntyNo.FormatString = "####"
        Me.txtCntyNo.Location = New System.Drawing.Point(108, 39)
        Me.txtCntyNo.MaxLength = 4
        Me.txtCntyNo.Name = "txtCntyNo"
        Me.txtCntyNo.Size = New System.Drawing.Size(76, 21)
        Me.txtCntyNo.TabIndex = 3
        Me.txtCntyNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtCntyNo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtTaxRate
        '
        Me.txtTaxRate.DecimalDigits = 2
        Me.txtTaxRate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTaxRate.FormatString = "##.##"
        Me.txtTaxRate.Location = New System.Drawing.Point(108, 120)
        Me.txtTaxRate.MaxLength = 4
        Me.txtTaxRate.Name = "txtTaxRate"
        Me.txtTaxRate.Size = New System.Drawing.Size(76, 21)
        Me.txtTaxRate.TabIndex = 9
        Me.txtTaxRate.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtTaxRate.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'cboStateNo
        '
        Me.cboStateNo.DataMember = "ArStateTax"
        cboStateNo_DesignTimeLayout.LayoutString = resources.GetString("cboStateNo_DesignTimeLayout.LayoutString")
        Me.cboStateNo.DesignTimeLayout = cboStateNo_DesignTimeLayout
        Me.cboStateNo.DisplayMember = "StateNo"
        Me.cboStateNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStateNo.Location = New System.Drawing.Point(108, 12)
        Me.cboStateNo.Name = "cboStateNo"
        Me.cboStateNo.SelectedIndex = -1
        Me.cboStateNo.SelectedItem = Nothing
        Me.cboStateNo.Size = New System.Drawing.Size(117, 21)
        Me.cboStateNo.TabIndex = 1
        Me.cboStateNo.ValueMember = "StateNo"
        Me.cboStateNo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmGNCountyTaxDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(308, 191)
        Me.Controls.Add(Me.cboStateNo)
        Me.Controls.Add(Me.txtTaxRate)
        Me.Controls.Add(Me.txtCntyNo)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtTaxDesc)
        Me.Controls.Add(Me.lblSearch)
        Me.Controls.Add(Me.txtCntyName)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGNCountyTaxDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "County Tax"
        CType(Me.cboStateNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblSearch As System.Windows.Forms.Label
    Friend WithEvents txtCntyName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTaxDesc As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents txtCntyNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtTaxRate As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents cboStateNo As Janus.Windows.GridEX.EditControls.MultiColumnCombo
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
