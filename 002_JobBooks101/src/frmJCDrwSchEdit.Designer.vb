<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJCDrwSchEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJCDrwSchEdit))
        Dim grdEX1_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Me.lblDrawNo = New System.Windows.Forms.Label
        Me.txtDrawNo = New System.Windows.Forms.TextBox
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.grdEX1 = New Janus.Windows.GridEX.GridEX
        Me.btnDrws1 = New System.Windows.Forms.Button
        Me.btnDrws2 = New System.Windows.Forms.Button
        Me.txtJobName = New System.Windows.Forms.TextBox
        Me.lblJobName = New System.Windows.Forms.Label
        Me.btnChgLender = New System.Windows.Forms.Button
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDrawNo
        '
        Me.lblDrawNo.AutoSize = True
        Me.lblDrawNo.Location = New System.Drawing.Point(312, 12)
        Me.lblDrawNo.Name = "lblDrawNo"
        Me.lblDrawNo.Size = New System.Drawing.Size(58, 15)
        Me.lblDrawNo.TabIndex = 12
        Me.lblDrawNo.Text = "Draw No."
        '
        'txtDrawNo
        '
        Me.txtDrawNo.BackColor = System.Drawing.Color.LightGray
        Me.txtDrawNo.Location = New System.Drawing.Point(376, 9)
        Me.txtDrawNo.Name = "txtDrawNo"
        Me.txtDrawNo.ReadOnly = True
        Me.txtDrawNo.Size = New System.Drawing.Size(52, 21)
        Me.txtDrawNo.TabIndex = 13
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAdd.Location = New System.Drawing.Point(12, 392)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(74, 27)
        Me.btnAdd.TabIndex = 14
        Me.btnAdd.Text = " &Add"
        Me.btnAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDelete.Location = New System.Drawing.Point(231, 392)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 27)
        Me.btnDelete.TabIndex = 16
        Me.btnDelete.Text = " &Delete"
        Me.btnDelete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.Location = New System.Drawing.Point(731, 392)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(74, 27)
        Me.btnClose.TabIndex = 17
        Me.btnClose.Text = " &Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'grdEX1
        '
        Me.grdEX1.AllowColumnDrag = False
        Me.grdEX1.AlternatingColors = True
        Me.grdEX1.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.LemonChiffon
        grdEX1_DesignTimeLayout.LayoutString = resources.GetString("grdEX1_DesignTimeLayout.LayoutString")
        Me.grdEX1.DesignTimeLayout = grdEX1_DesignTimeLayout
        Me.grdEX1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.grdEX1.GroupByBoxVisible = False
        Me.grdEX1.HideSelection = Janus.Windows.GridEX.HideSelection.HighlightInactive
        Me.grdEX1.Location = New System.Drawing.Point(12, 39)
        Me.grdEX1.Name = "grdEX1"
        Me.grdEX1.ScrollBars = Janus.Windows.GridEX.ScrollBars.Vertical
        Me.grdEX1.Size = New System.Drawing.Size(791, 347)
        Me.grdEX1.TabIndex = 18
        Me.grdEX1.TotalRow = Janus.Windows.GridEX.InheritableBoolean.True
        Me.grdEX1.TotalRowPosition = Janus.Windows.GridEX.TotalRowPosition.TopFixed
        Me.grdEX1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'btnDrws1
        '
        Me.btnDrws1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDrws1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDrws1.Location = New System.Drawing.Point(609, 6)
        Me.btnDrws1.Name = "btnDrws1"
        Me.btnDrws1.Size = New System.Drawing.Size(95, 27)
        Me.btnDrws1.TabIndex = 19
        Me.btnDrws1.Text = "< Draws 1-6"
        Me.btnDrws1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnDrws2
        '
        Me.btnDrws2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDrws2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDrws2.Location = New System.Drawing.Point(710, 6)
        Me.btnDrws2.Name = "btnDrws2"
        Me.btnDrws2.Size = New System.Drawing.Size(95, 27)
        Me.btnDrws2.TabIndex = 20
        Me.btnDrws2.Text = "Draws 7-12 >"
        Me.btnDrws2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'txtJobName
        '
        Me.txtJobName.BackColor = System.Drawing.Color.LightGray
        Me.txtJobName.Location = New System.Drawing.Point(92, 9)
        Me.txtJobName.Name = "txtJobName"
        Me.txtJobName.ReadOnly = True
        Me.txtJobName.Size = New System.Drawing.Size(214, 21)
        Me.txtJobName.TabIndex = 49
        Me.txtJobName.TabStop = False
        '
        'lblJobName
        '
        Me.lblJobName.AutoSize = True
        Me.lblJobName.BackColor = System.Drawing.Color.Transparent
        Me.lblJobName.Location = New System.Drawing.Point(22, 12)
        Me.lblJobName.Name = "lblJobName"
        Me.lblJobName.Size = New System.Drawing.Size(64, 15)
        Me.lblJobName.TabIndex = 48
        Me.lblJobName.Text = "Job Name"
        '
        'btnChgLender
        '
        Me.btnChgLender.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnChgLender.Image = CType(resources.GetObject("btnChgLender.Image"), System.Drawing.Image)
        Me.btnChgLender.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnChgLender.Location = New System.Drawing.Point(92, 392)
        Me.btnChgLender.Name = "btnChgLender"
        Me.btnChgLender.Size = New System.Drawing.Size(133, 27)
        Me.btnChgLender.TabIndex = 50
        Me.btnChgLender.Text = "Change Lender"
        Me.btnChgLender.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'frmJCDrwSchEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(817, 431)
        Me.Controls.Add(Me.btnChgLender)
        Me.Controls.Add(Me.txtJobName)
        Me.Controls.Add(Me.lblJobName)
        Me.Controls.Add(Me.btnDrws2)
        Me.Controls.Add(Me.btnDrws1)
        Me.Controls.Add(Me.grdEX1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.lblDrawNo)
        Me.Controls.Add(Me.txtDrawNo)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmJCDrwSchEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Edit Draw Schedule"
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDrawNo As System.Windows.Forms.Label
    Friend WithEvents txtDrawNo As System.Windows.Forms.TextBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents grdEX1 As Janus.Windows.GridEX.GridEX
    Friend WithEvents btnDrws1 As System.Windows.Forms.Button
    Friend WithEvents btnDrws2 As System.Windows.Forms.Button
    Friend WithEvents txtJobName As System.Windows.Forms.TextBox
    Friend WithEvents lblJobName As System.Windows.Forms.Label
    Friend WithEvents btnChgLender As System.Windows.Forms.Button
End Class
