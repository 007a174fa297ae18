<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAPChksSelInv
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
        Dim grdEX1_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAPChksSelInv))
        Me.grdEX1 = New Janus.Windows.GridEX.GridEX
        Me.CometDatabaseDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CometDatabaseDataSet = New JobBooks101.CometDatabaseDataSet
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnUnselectAll = New System.Windows.Forms.Button
        Me.btnSelectAll = New System.Windows.Forms.Button
        Me.lblNet = New System.Windows.Forms.Label
        Me.txtNetTotal = New Janus.Windows.GridEX.EditControls.NumericEditBox
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CometDatabaseDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CometDatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdEX1
        '
        Me.grdEX1.AllowColumnDrag = False
        Me.grdEX1.AlternatingColors = True
        Me.grdEX1.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.LemonChiffon
        Me.grdEX1.ColumnAutoResize = True
        Me.grdEX1.DataMember = "JCJTD"
        Me.grdEX1.DataSource = Me.CometDatabaseDataSetBindingSource
        grdEX1_DesignTimeLayout.LayoutString = resources.GetString("grdEX1_DesignTimeLayout.LayoutString")
        Me.grdEX1.DesignTimeLayout = grdEX1_DesignTimeLayout
        Me.grdEX1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.grdEX1.GroupByBoxVisible = False
        Me.grdEX1.HideSelection = Janus.Windows.GridEX.HideSelection.Highlight
        Me.grdEX1.Location = New System.Drawing.Point(12, 12)
        Me.grdEX1.Name = "grdEX1"
        Me.grdEX1.Size = New System.Drawing.Size(690, 379)
        Me.grdEX1.TabIndex = 80
        Me.grdEX1.TotalRow = Janus.Windows.GridEX.InheritableBoolean.True
        Me.grdEX1.TotalRowPosition = Janus.Windows.GridEX.TotalRowPosition.BottomFixed
        Me.grdEX1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'CometDatabaseDataSetBindingSource
        '
        Me.CometDatabaseDataSetBindingSource.DataSource = Me.CometDatabaseDataSet
        Me.CometDatabaseDataSetBindingSource.Position = 0
        '
        'CometDatabaseDataSet
        '
        Me.CometDatabaseDataSet.DataSetName = "CometDatabaseDataSet"
        Me.CometDatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(628, 397)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 79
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
        Me.btnOK.Location = New System.Drawing.Point(547, 397)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 78
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnUnselectAll
        '
        Me.btnUnselectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUnselectAll.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUnselectAll.Image = CType(resources.GetObject("btnUnselectAll.Image"), System.Drawing.Image)
        Me.btnUnselectAll.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUnselectAll.Location = New System.Drawing.Point(119, 397)
        Me.btnUnselectAll.Name = "btnUnselectAll"
        Me.btnUnselectAll.Size = New System.Drawing.Size(101, 27)
        Me.btnUnselectAll.TabIndex = 77
        Me.btnUnselectAll.Text = " &Unselect All"
        Me.btnUnselectAll.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUnselectAll.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnUnselectAll.UseVisualStyleBackColor = True
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSelectAll.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelectAll.Image = CType(resources.GetObject("btnSelectAll.Image"), System.Drawing.Image)
        Me.btnSelectAll.Location = New System.Drawing.Point(12, 397)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(101, 27)
        Me.btnSelectAll.TabIndex = 76
        Me.btnSelectAll.Text = " &Select All"
        Me.btnSelectAll.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSelectAll.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSelectAll.UseVisualStyleBackColor = True
        '
        'lblNet
        '
        Me.lblNet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNet.AutoSize = True
        Me.lblNet.Location = New System.Drawing.Point(280, 403)
        Me.lblNet.Name = "lblNet"
        Me.lblNet.Size = New System.Drawing.Size(29, 15)
        Me.lblNet.TabIndex = 81
        Me.lblNet.Text = "Net:"
        '
        'txtNetTotal
        '
        Me.txtNetTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtNetTotal.BackColor = System.Drawing.Color.LightGray
        Me.txtNetTotal.Location = New System.Drawing.Point(315, 399)
        Me.txtNetTotal.Name = "txtNetTotal"
        Me.txtNetTotal.ReadOnly = True
        Me.txtNetTotal.Size = New System.Drawing.Size(100, 21)
        Me.txtNetTotal.TabIndex = 82
        Me.txtNetTotal.TabStop = False
        Me.txtNetTotal.Text = "0.00"
        Me.txtNetTotal.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'frmAPChksSelInv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(715, 436)
        Me.Controls.Add(Me.txtNetTotal)
        Me.Controls.Add(Me.lblNet)
        Me.Controls.Add(Me.grdEX1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnUnselectAll)
        Me.Controls.Add(Me.btnSelectAll)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAPChksSelInv"
        Me.Text = "Select Invoices"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CometDatabaseDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CometDatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdEX1 As Janus.Windows.GridEX.GridEX
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnUnselectAll As System.Windows.Forms.Button
    Friend WithEvents btnSelectAll As System.Windows.Forms.Button
    Friend WithEvents lblNet As System.Windows.Forms.Label
    Friend WithEvents txtNetTotal As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents CometDatabaseDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CometDatabaseDataSet As JobBooks101.CometDatabaseDataSet
End Class
