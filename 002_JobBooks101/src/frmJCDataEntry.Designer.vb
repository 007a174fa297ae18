<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJCDataEntry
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJCDataEntry))
        Dim GridEXLayoutData1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim Column2 As Janus.Windows.Common.Layouts.JanusLayoutReference = New Janus.Windows.Common.Layouts.JanusLayoutReference("GridEXLayoutData.RootTable.Columns.Column2.ButtonImage")
        Dim Column3 As Janus.Windows.Common.Layouts.JanusLayoutReference = New Janus.Windows.Common.Layouts.JanusLayoutReference("GridEXLayoutData.RootTable.Columns.Column3.ButtonImage")
        Dim Column4 As Janus.Windows.Common.Layouts.JanusLayoutReference = New Janus.Windows.Common.Layouts.JanusLayoutReference("GridEXLayoutData.RootTable.Columns.Column4.ButtonImage")
        Dim Column5 As Janus.Windows.Common.Layouts.JanusLayoutReference = New Janus.Windows.Common.Layouts.JanusLayoutReference("GridEXLayoutData.RootTable.Columns.Column5.ButtonImage")
        Dim Column9 As Janus.Windows.Common.Layouts.JanusLayoutReference = New Janus.Windows.Common.Layouts.JanusLayoutReference("GridEXLayoutData.RootTable.Columns.Column9.ButtonImage")
        Dim Column10 As Janus.Windows.Common.Layouts.JanusLayoutReference = New Janus.Windows.Common.Layouts.JanusLayoutReference("GridEXLayoutData.RootTable.Columns.Column10.ButtonImage")
        Me.txtTotalCredit = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.btnDelete = New System.Windows.Forms.Button
        Me.txtTotalDebit = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.grdEX1 = New Janus.Windows.GridEX.GridEX
        Me.picSrcLookup = New System.Windows.Forms.PictureBox
        Me.lblSource = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.txtSource = New System.Windows.Forms.TextBox
        Me.btnAccept = New System.Windows.Forms.Button
        Me.btnPost = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.txtTotalAmount = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtClosedJob = New System.Windows.Forms.TextBox
        Me.txtDesc = New System.Windows.Forms.TextBox
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSrcLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtTotalCredit
        '
        Me.txtTotalCredit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalCredit.BackColor = System.Drawing.Color.LightGray
        Me.txtTotalCredit.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtTotalCredit.Location = New System.Drawing.Point(664, 394)
        Me.txtTotalCredit.Name = "txtTotalCredit"
        Me.txtTotalCredit.ReadOnly = True
        Me.txtTotalCredit.Size = New System.Drawing.Size(103, 21)
        Me.txtTotalCredit.TabIndex = 40
        Me.txtTotalCredit.TabStop = False
        Me.txtTotalCredit.Text = "$0.00"
        Me.txtTotalCredit.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDelete.Location = New System.Drawing.Point(95, 394)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 27)
        Me.btnDelete.TabIndex = 41
        Me.btnDelete.Text = " &Delete"
        Me.btnDelete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'txtTotalDebit
        '
        Me.txtTotalDebit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalDebit.BackColor = System.Drawing.Color.LightGray
        Me.txtTotalDebit.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtTotalDebit.Location = New System.Drawing.Point(555, 394)
        Me.txtTotalDebit.Name = "txtTotalDebit"
        Me.txtTotalDebit.ReadOnly = True
        Me.txtTotalDebit.Size = New System.Drawing.Size(103, 21)
        Me.txtTotalDebit.TabIndex = 39
        Me.txtTotalDebit.TabStop = False
        Me.txtTotalDebit.Text = "$0.00"
        Me.txtTotalDebit.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'grdEX1
        '
        Me.grdEX1.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.grdEX1.AlternatingColors = True
        Me.grdEX1.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.LemonChiffon
        Me.grdEX1.CellSelectionMode = Janus.Windows.GridEX.CellSelectionMode.SingleCell
        Me.grdEX1.ColumnAutoResize = True
        Column2.Instance = CType(resources.GetObject("grdEX1_DesignTimeLayout_Reference_0.Instance"), Object)
        Column3.Instance = CType(resources.GetObject("grdEX1_DesignTimeLayout_Reference_1.Instance"), Object)
        Column4.Instance = CType(resources.GetObject("grdEX1_DesignTimeLayout_Reference_2.Instance"), Object)
        Column5.Instance = CType(resources.GetObject("grdEX1_DesignTimeLayout_Reference_3.Instance"), Object)
        Column9.Instance = CType(resources.GetObject("grdEX1_DesignTimeLayout_Reference_4.Instance"), Object)
        Column10.Instance = CType(resources.GetObject("grdEX1_DesignTimeLayout_Reference_5.Instance"), Object)
        GridEXLayoutData1.LayoutReferences.AddRange(New Janus.Windows.Common.Layouts.JanusLayoutReference() {Column2, Column3, Column4, Column5, Column9, Column10})
        GridEXLayoutData1.LayoutString = resources.GetString("grdEX1_DesignTimeLayout.LayoutString")
        Me.grdEX1.DesignTimeLayout = GridEXLayoutData1
        Me.grdEX1.EnterKeyBehavior = Janus.Windows.GridEX.EnterKeyBehavior.None
        Me.grdEX1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.grdEX1.GroupByBoxVisible = False
        Me.grdEX1.Location = New System.Drawing.Point(12, 34)
        Me.grdEX1.Name = "grdEX1"
        Me.grdEX1.NewRowEnterKeyBehavior = Janus.Windows.GridEX.NewRowEnterKeyBehavior.BeginEdit
        Me.grdEX1.NewRowPosition = Janus.Windows.GridEX.NewRowPosition.AboveFilterRow
        Me.grdEX1.Size = New System.Drawing.Size(848, 292)
        Me.grdEX1.TabIndex = 28
        Me.grdEX1.TotalRow = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.grdEX1.TotalRowPosition = Janus.Windows.GridEX.TotalRowPosition.BottomFixed
        Me.grdEX1.UpdateMode = Janus.Windows.GridEX.UpdateMode.CellUpdate
        Me.grdEX1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'picSrcLookup
        '
        Me.picSrcLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picSrcLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picSrcLookup.Location = New System.Drawing.Point(123, 8)
        Me.picSrcLookup.Name = "picSrcLookup"
        Me.picSrcLookup.Size = New System.Drawing.Size(22, 20)
        Me.picSrcLookup.TabIndex = 31
        Me.picSrcLookup.TabStop = False
        '
        'lblSource
        '
        Me.lblSource.AutoSize = True
        Me.lblSource.Location = New System.Drawing.Point(20, 9)
        Me.lblSource.Name = "lblSource"
        Me.lblSource.Size = New System.Drawing.Size(46, 15)
        Me.lblSource.TabIndex = 30
        Me.lblSource.Text = "Source"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(785, 394)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 27)
        Me.btnClose.TabIndex = 34
        Me.btnClose.Text = " &Close"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'txtSource
        '
        Me.txtSource.BackColor = System.Drawing.Color.White
        Me.txtSource.Location = New System.Drawing.Point(72, 6)
        Me.txtSource.MaxLength = 2
        Me.txtSource.Name = "txtSource"
        Me.txtSource.Size = New System.Drawing.Size(49, 21)
        Me.txtSource.TabIndex = 29
        '
        'btnAccept
        '
        Me.btnAccept.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAccept.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAccept.Image = CType(resources.GetObject("btnAccept.Image"), System.Drawing.Image)
        Me.btnAccept.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAccept.Location = New System.Drawing.Point(12, 394)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(77, 27)
        Me.btnAccept.TabIndex = 32
        Me.btnAccept.Text = "&Accept +"
        Me.btnAccept.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAccept.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAccept.UseVisualStyleBackColor = True
        '
        'btnPost
        '
        Me.btnPost.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPost.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPost.Image = CType(resources.GetObject("btnPost.Image"), System.Drawing.Image)
        Me.btnPost.Location = New System.Drawing.Point(257, 394)
        Me.btnPost.Name = "btnPost"
        Me.btnPost.Size = New System.Drawing.Size(75, 27)
        Me.btnPost.TabIndex = 35
        Me.btnPost.Text = " P&ost"
        Me.btnPost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPost.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPost.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPrint.Location = New System.Drawing.Point(176, 394)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 27)
        Me.btnPrint.TabIndex = 33
        Me.btnPrint.Text = " &Print"
        Me.btnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'txtTotalAmount
        '
        Me.txtTotalAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalAmount.Enabled = False
        Me.txtTotalAmount.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtTotalAmount.Location = New System.Drawing.Point(411, 394)
        Me.txtTotalAmount.Name = "txtTotalAmount"
        Me.txtTotalAmount.Size = New System.Drawing.Size(105, 21)
        Me.txtTotalAmount.TabIndex = 42
        Me.txtTotalAmount.TabStop = False
        Me.txtTotalAmount.Text = "$0.00"
        Me.txtTotalAmount.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalAmount.Visible = False
        '
        'txtClosedJob
        '
        Me.txtClosedJob.BackColor = System.Drawing.Color.Red
        Me.txtClosedJob.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClosedJob.ForeColor = System.Drawing.Color.White
        Me.txtClosedJob.Location = New System.Drawing.Point(176, 3)
        Me.txtClosedJob.Name = "txtClosedJob"
        Me.txtClosedJob.ReadOnly = True
        Me.txtClosedJob.Size = New System.Drawing.Size(121, 26)
        Me.txtClosedJob.TabIndex = 86
        Me.txtClosedJob.TabStop = False
        Me.txtClosedJob.Text = "Closed Job"
        Me.txtClosedJob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtClosedJob.Visible = False
        '
        'txtDesc
        '
        Me.txtDesc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDesc.BackColor = System.Drawing.Color.Wheat
        Me.txtDesc.Location = New System.Drawing.Point(12, 332)
        Me.txtDesc.MaxLength = 15
        Me.txtDesc.Multiline = True
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.ReadOnly = True
        Me.txtDesc.Size = New System.Drawing.Size(201, 21)
        Me.txtDesc.TabIndex = 87
        Me.txtDesc.TabStop = False
        Me.txtDesc.Visible = False
        '
        'frmJCDataEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(872, 433)
        Me.Controls.Add(Me.txtDesc)
        Me.Controls.Add(Me.txtClosedJob)
        Me.Controls.Add(Me.txtTotalAmount)
        Me.Controls.Add(Me.txtTotalCredit)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.txtTotalDebit)
        Me.Controls.Add(Me.grdEX1)
        Me.Controls.Add(Me.picSrcLookup)
        Me.Controls.Add(Me.lblSource)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.txtSource)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.btnPost)
        Me.Controls.Add(Me.btnPrint)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmJCDataEntry"
        Me.Text = "Enter Job Costs"
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSrcLookup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtTotalCredit As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents txtTotalDebit As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents grdEX1 As Janus.Windows.GridEX.GridEX
    Friend WithEvents picSrcLookup As System.Windows.Forms.PictureBox
    Friend WithEvents lblSource As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents txtSource As System.Windows.Forms.TextBox
    Friend WithEvents btnAccept As System.Windows.Forms.Button
    Friend WithEvents btnPost As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents txtTotalAmount As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtClosedJob As System.Windows.Forms.TextBox
    Friend WithEvents txtDesc As System.Windows.Forms.TextBox
End Class
