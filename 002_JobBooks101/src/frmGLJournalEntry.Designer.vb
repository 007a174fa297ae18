<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGLJournalEntry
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGLJournalEntry))
        Dim grdEX1_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim grdEX1_DesignTimeLayout_Reference_0 As Janus.Windows.Common.Layouts.JanusLayoutReference = New Janus.Windows.Common.Layouts.JanusLayoutReference("GridEXLayoutData.RootTable.Columns.Column3.ButtonImage")
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.txtTotalCompany = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.txtTotalSource = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.lblTotalCompany = New System.Windows.Forms.Label()
        Me.lblTotalSource = New System.Windows.Forms.Label()
        Me.lblTotals = New System.Windows.Forms.Label()
        Me.btnPost = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnAccept = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.picSrcLookup = New System.Windows.Forms.PictureBox()
        Me.lblSource = New System.Windows.Forms.Label()
        Me.txtSource = New System.Windows.Forms.TextBox()
        Me.grdEX1 = New Janus.Windows.GridEX.GridEX()
        Me.txtDesc = New System.Windows.Forms.TextBox()
        CType(Me.picSrcLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDelete.Location = New System.Drawing.Point(95, 332)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 27)
        Me.btnDelete.TabIndex = 27
        Me.btnDelete.Text = " &Delete"
        Me.btnDelete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'txtTotalCompany
        '
        Me.txtTotalCompany.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalCompany.BackColor = System.Drawing.Color.LightGray
        Me.txtTotalCompany.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtTotalCompany.Location = New System.Drawing.Point(618, 305)
        Me.txtTotalCompany.Name = "txtTotalCompany"
        Me.txtTotalCompany.ReadOnly = True
        Me.txtTotalCompany.Size = New System.Drawing.Size(100, 21)
        Me.txtTotalCompany.TabIndex = 26
        Me.txtTotalCompany.TabStop = False
        Me.txtTotalCompany.Text = "$0.00"
        Me.txtTotalCompany.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtTotalSource
        '
        Me.txtTotalSource.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalSource.BackColor = System.Drawing.Color.LightGray
        Me.txtTotalSource.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtTotalSource.Location = New System.Drawing.Point(512, 305)
        Me.txtTotalSource.Name = "txtTotalSource"
        Me.txtTotalSource.ReadOnly = True
        Me.txtTotalSource.Size = New System.Drawing.Size(100, 21)
        Me.txtTotalSource.TabIndex = 25
        Me.txtTotalSource.TabStop = False
        Me.txtTotalSource.Text = "$0.00"
        Me.txtTotalSource.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblTotalCompany
        '
        Me.lblTotalCompany.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotalCompany.AutoSize = True
        Me.lblTotalCompany.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalCompany.Location = New System.Drawing.Point(640, 287)
        Me.lblTotalCompany.Name = "lblTotalCompany"
        Me.lblTotalCompany.Size = New System.Drawing.Size(60, 15)
        Me.lblTotalCompany.TabIndex = 24
        Me.lblTotalCompany.Text = "Company"
        '
        'lblTotalSource
        '
        Me.lblTotalSource.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotalSource.AutoSize = True
        Me.lblTotalSource.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalSource.Location = New System.Drawing.Point(537, 287)
        Me.lblTotalSource.Name = "lblTotalSource"
        Me.lblTotalSource.Size = New System.Drawing.Size(48, 15)
        Me.lblTotalSource.TabIndex = 23
        Me.lblTotalSource.Text = "Source"
        '
        'lblTotals
        '
        Me.lblTotals.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotals.AutoSize = True
        Me.lblTotals.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotals.Location = New System.Drawing.Point(464, 309)
        Me.lblTotals.Name = "lblTotals"
        Me.lblTotals.Size = New System.Drawing.Size(42, 15)
        Me.lblTotals.TabIndex = 22
        Me.lblTotals.Text = "Totals"
        '
        'btnPost
        '
        Me.btnPost.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPost.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPost.Image = CType(resources.GetObject("btnPost.Image"), System.Drawing.Image)
        Me.btnPost.Location = New System.Drawing.Point(257, 332)
        Me.btnPost.Name = "btnPost"
        Me.btnPost.Size = New System.Drawing.Size(75, 27)
        Me.btnPost.TabIndex = 21
        Me.btnPost.Text = " P&ost"
        Me.btnPost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPost.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPost.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(643, 332)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 27)
        Me.btnClose.TabIndex = 20
        Me.btnClose.Text = " &Close"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnAccept
        '
        Me.btnAccept.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAccept.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAccept.Image = CType(resources.GetObject("btnAccept.Image"), System.Drawing.Image)
        Me.btnAccept.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAccept.Location = New System.Drawing.Point(12, 332)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(77, 27)
        Me.btnAccept.TabIndex = 18
        Me.btnAccept.Text = "&Accept +"
        Me.btnAccept.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAccept.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAccept.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPrint.Location = New System.Drawing.Point(176, 332)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 27)
        Me.btnPrint.TabIndex = 19
        Me.btnPrint.Text = " &Print"
        Me.btnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'picSrcLookup
        '
        Me.picSrcLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picSrcLookup.Image = Global.JobBooks101.My.Resources.Resources._23_6_16x16
        Me.picSrcLookup.Location = New System.Drawing.Point(123, 14)
        Me.picSrcLookup.Name = "picSrcLookup"
        Me.picSrcLookup.Size = New System.Drawing.Size(22, 20)
        Me.picSrcLookup.TabIndex = 11
        Me.picSrcLookup.TabStop = False
        '
        'lblSource
        '
        Me.lblSource.AutoSize = True
        Me.lblSource.Location = New System.Drawing.Point(20, 15)
        Me.lblSource.Name = "lblSource"
        Me.lblSource.Size = New System.Drawing.Size(46, 15)
        Me.lblSource.TabIndex = 10
        Me.lblSource.Text = "Source"
        '
        'txtSource
        '
        Me.txtSource.BackColor = System.Drawing.Color.White
        Me.txtSource.Location = New System.Drawing.Point(72, 12)
        Me.txtSource.MaxLength = 2
        Me.txtSource.Name = "txtSource"
        Me.txtSource.Size = New System.Drawing.Size(49, 21)
        Me.txtSource.TabIndex = 9
        '
        'grdEX1
        '
        Me.grdEX1.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.True
        Me.grdEX1.AlternatingColors = True
        Me.grdEX1.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.LemonChiffon
        Me.grdEX1.CellSelectionMode = Janus.Windows.GridEX.CellSelectionMode.SingleCell
        Me.grdEX1.ColumnAutoResize = True
        grdEX1_DesignTimeLayout_Reference_0.Instance = resources.GetObject("grdEX1_DesignTimeLayout_Reference_0.Instance")
        grdEX1_DesignTimeLayout.LayoutReferences.AddRange(New Janus.Windows.Common.Layouts.JanusLayoutReference() {grdEX1_DesignTimeLayout_Reference_0})
        grdEX1_DesignTimeLayout.LayoutString = resources.GetString("grdEX1_DesignTimeLayout.LayoutString")
        Me.grdEX1.DesignTimeLayout = grdEX1_DesignTimeLayout
        Me.grdEX1.EnterKeyBehavior = Janus.Windows.GridEX.EnterKeyBehavior.NextCell
        Me.grdEX1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.grdEX1.GroupByBoxVisible = False
        Me.grdEX1.Location = New System.Drawing.Point(12, 40)
        Me.grdEX1.Name = "grdEX1"
        Me.grdEX1.NewRowEnterKeyBehavior = Janus.Windows.GridEX.NewRowEnterKeyBehavior.AddRowAndStayInNewRow
        Me.grdEX1.NewRowPosition = Janus.Windows.GridEX.NewRowPosition.BottomRow
        Me.grdEX1.Size = New System.Drawing.Size(706, 244)
        Me.grdEX1.TabIndex = 3
        Me.grdEX1.TotalRow = Janus.Windows.GridEX.InheritableBoolean.True
        Me.grdEX1.TotalRowPosition = Janus.Windows.GridEX.TotalRowPosition.BottomFixed
        Me.grdEX1.UpdateMode = Janus.Windows.GridEX.UpdateMode.CellUpdate
        Me.grdEX1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtDesc
        '
        Me.txtDesc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDesc.BackColor = System.Drawing.Color.Wheat
        Me.txtDesc.Location = New System.Drawing.Point(12, 290)
        Me.txtDesc.MaxLength = 15
        Me.txtDesc.Multiline = True
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.ReadOnly = True
        Me.txtDesc.Size = New System.Drawing.Size(201, 21)
        Me.txtDesc.TabIndex = 87
        Me.txtDesc.TabStop = False
        Me.txtDesc.Visible = False
        '
        'frmGLJournalEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(730, 371)
        Me.Controls.Add(Me.txtDesc)
        Me.Controls.Add(Me.txtTotalCompany)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.txtTotalSource)
        Me.Controls.Add(Me.grdEX1)
        Me.Controls.Add(Me.lblTotalCompany)
        Me.Controls.Add(Me.picSrcLookup)
        Me.Controls.Add(Me.lblTotalSource)
        Me.Controls.Add(Me.lblTotals)
        Me.Controls.Add(Me.lblSource)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.txtSource)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.btnPost)
        Me.Controls.Add(Me.btnPrint)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmGLJournalEntry"
        Me.Text = "Journal Entry"
        CType(Me.picSrcLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents txtTotalCompany As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtTotalSource As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblTotalCompany As System.Windows.Forms.Label
    Friend WithEvents lblTotalSource As System.Windows.Forms.Label
    Friend WithEvents lblTotals As System.Windows.Forms.Label
    Friend WithEvents btnPost As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnAccept As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents picSrcLookup As System.Windows.Forms.PictureBox
    Friend WithEvents lblSource As System.Windows.Forms.Label
    Friend WithEvents txtSource As System.Windows.Forms.TextBox
    Friend WithEvents grdEX1 As Janus.Windows.GridEX.GridEX
    Friend WithEvents txtDesc As System.Windows.Forms.TextBox
End Class
