<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJCClosingStmt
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
        Dim GridEXLayout1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim GridEXLayoutData1_ButtonImage As Janus.Windows.Common.Layouts.JanusLayoutReference = New Janus.Windows.Common.Layouts.JanusLayoutReference("GridEXLayoutData.RootTable.Columns.Column7.ButtonImage")
        Dim GridEXLayoutData1_ButtonImage1 As Janus.Windows.Common.Layouts.JanusLayoutReference
        Dim GridEXLayoutData1_ButtonImage2 As Janus.Windows.Common.Layouts.JanusLayoutReference
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJCClosingStmt))
        GridEXLayoutData1_ButtonImage1 = New Janus.Windows.Common.Layouts.JanusLayoutReference("GridEXLayoutData.RootTable.Columns.Column9.ButtonImage")
        GridEXLayoutData1_ButtonImage2 = New Janus.Windows.Common.Layouts.JanusLayoutReference("GridEXLayoutData.RootTable.Columns.Column10.ButtonImage")
        Me.txtProjNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtJobNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtProjName = New System.Windows.Forms.TextBox
        Me.lblJobNo = New System.Windows.Forms.Label
        Me.lblProject = New System.Windows.Forms.Label
        Me.txtJobName = New System.Windows.Forms.TextBox
        Me.lblLoanBalance = New System.Windows.Forms.Label
        Me.lblEM = New System.Windows.Forms.Label
        Me.txtLoanBalance = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtEM = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtEMAcct = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txtLoanAcct = New Janus.Windows.GridEX.EditControls.EditBox
        Me.lblSource = New System.Windows.Forms.Label
        Me.txtSource = New Janus.Windows.GridEX.EditControls.EditBox
        Me.grdEX1 = New Janus.Windows.GridEX.GridEX
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.btnAccept = New System.Windows.Forms.Button
        Me.btnPost = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.picJobLookup = New System.Windows.Forms.PictureBox
        Me.picProjLookup = New System.Windows.Forms.PictureBox
        Me.txtTotalDebits = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtTotalCredits = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtDesc = New System.Windows.Forms.TextBox
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picJobLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picProjLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtProjNo
        '
        Me.txtProjNo.BackColor = System.Drawing.Color.White
        Me.txtProjNo.DecimalDigits = 0
        Me.txtProjNo.FormatString = "#0"
        Me.txtProjNo.Location = New System.Drawing.Point(101, 39)
        Me.txtProjNo.MaxLength = 2
        Me.txtProjNo.Name = "txtProjNo"
        Me.txtProjNo.Size = New System.Drawing.Size(55, 21)
        Me.txtProjNo.TabIndex = 0
        Me.txtProjNo.Tag = ""
        Me.txtProjNo.Text = "0"
        Me.txtProjNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtProjNo.Value = 0
        '
        'txtJobNo
        '
        Me.txtJobNo.BackColor = System.Drawing.Color.White
        Me.txtJobNo.DecimalDigits = 0
        Me.txtJobNo.FormatString = "####0"
        Me.txtJobNo.Location = New System.Drawing.Point(101, 66)
        Me.txtJobNo.MaxLength = 5
        Me.txtJobNo.Name = "txtJobNo"
        Me.txtJobNo.Size = New System.Drawing.Size(55, 21)
        Me.txtJobNo.TabIndex = 1
        Me.txtJobNo.Text = "0"
        Me.txtJobNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtJobNo.Value = 0
        '
        'txtProjName
        '
        Me.txtProjName.BackColor = System.Drawing.Color.LightGray
        Me.txtProjName.Location = New System.Drawing.Point(184, 40)
        Me.txtProjName.Name = "txtProjName"
        Me.txtProjName.ReadOnly = True
        Me.txtProjName.Size = New System.Drawing.Size(217, 21)
        Me.txtProjName.TabIndex = 46
        Me.txtProjName.TabStop = False
        '
        'lblJobNo
        '
        Me.lblJobNo.AutoSize = True
        Me.lblJobNo.BackColor = System.Drawing.Color.Transparent
        Me.lblJobNo.Location = New System.Drawing.Point(46, 70)
        Me.lblJobNo.Name = "lblJobNo"
        Me.lblJobNo.Size = New System.Drawing.Size(49, 15)
        Me.lblJobNo.TabIndex = 44
        Me.lblJobNo.Text = "Job No."
        '
        'lblProject
        '
        Me.lblProject.AutoSize = True
        Me.lblProject.BackColor = System.Drawing.Color.Transparent
        Me.lblProject.Location = New System.Drawing.Point(50, 43)
        Me.lblProject.Name = "lblProject"
        Me.lblProject.Size = New System.Drawing.Size(45, 15)
        Me.lblProject.TabIndex = 42
        Me.lblProject.Text = "Project"
        '
        'txtJobName
        '
        Me.txtJobName.BackColor = System.Drawing.Color.LightGray
        Me.txtJobName.Location = New System.Drawing.Point(184, 67)
        Me.txtJobName.Name = "txtJobName"
        Me.txtJobName.ReadOnly = True
        Me.txtJobName.Size = New System.Drawing.Size(217, 21)
        Me.txtJobName.TabIndex = 48
        Me.txtJobName.TabStop = False
        '
        'lblLoanBalance
        '
        Me.lblLoanBalance.AutoSize = True
        Me.lblLoanBalance.BackColor = System.Drawing.Color.Transparent
        Me.lblLoanBalance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoanBalance.Location = New System.Drawing.Point(12, 124)
        Me.lblLoanBalance.Name = "lblLoanBalance"
        Me.lblLoanBalance.Size = New System.Drawing.Size(83, 15)
        Me.lblLoanBalance.TabIndex = 52
        Me.lblLoanBalance.Text = "Loan Balance"
        '
        'lblEM
        '
        Me.lblEM.AutoSize = True
        Me.lblEM.BackColor = System.Drawing.Color.Transparent
        Me.lblEM.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEM.Location = New System.Drawing.Point(20, 97)
        Me.lblEM.Name = "lblEM"
        Me.lblEM.Size = New System.Drawing.Size(75, 15)
        Me.lblEM.TabIndex = 53
        Me.lblEM.Text = "E/M Balance"
        '
        'txtLoanBalance
        '
        Me.txtLoanBalance.BackColor = System.Drawing.Color.LightGray
        Me.txtLoanBalance.DecimalDigits = 2
        Me.txtLoanBalance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLoanBalance.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtLoanBalance.FormatString = "$###,###,##0.00"
        Me.txtLoanBalance.Location = New System.Drawing.Point(101, 120)
        Me.txtLoanBalance.MaxLength = 12
        Me.txtLoanBalance.Name = "txtLoanBalance"
        Me.txtLoanBalance.ReadOnly = True
        Me.txtLoanBalance.Size = New System.Drawing.Size(103, 21)
        Me.txtLoanBalance.TabIndex = 1
        Me.txtLoanBalance.TabStop = False
        Me.txtLoanBalance.Text = "$0.00"
        Me.txtLoanBalance.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtLoanBalance.Value = 0
        '
        'txtEM
        '
        Me.txtEM.BackColor = System.Drawing.Color.LightGray
        Me.txtEM.DecimalDigits = 2
        Me.txtEM.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEM.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtEM.FormatString = "$###,###,##0.00"
        Me.txtEM.Location = New System.Drawing.Point(101, 93)
        Me.txtEM.MaxLength = 12
        Me.txtEM.Name = "txtEM"
        Me.txtEM.ReadOnly = True
        Me.txtEM.Size = New System.Drawing.Size(103, 21)
        Me.txtEM.TabIndex = 0
        Me.txtEM.TabStop = False
        Me.txtEM.Text = "$0.00"
        Me.txtEM.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtEM.Value = 0
        '
        'txtEMAcct
        '
        Me.txtEMAcct.BackColor = System.Drawing.Color.LightGray
        Me.txtEMAcct.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEMAcct.Location = New System.Drawing.Point(210, 93)
        Me.txtEMAcct.Name = "txtEMAcct"
        Me.txtEMAcct.ReadOnly = True
        Me.txtEMAcct.Size = New System.Drawing.Size(102, 21)
        Me.txtEMAcct.TabIndex = 56
        Me.txtEMAcct.TabStop = False
        Me.txtEMAcct.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        '
        'txtLoanAcct
        '
        Me.txtLoanAcct.BackColor = System.Drawing.Color.LightGray
        Me.txtLoanAcct.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLoanAcct.Location = New System.Drawing.Point(210, 120)
        Me.txtLoanAcct.Name = "txtLoanAcct"
        Me.txtLoanAcct.ReadOnly = True
        Me.txtLoanAcct.Size = New System.Drawing.Size(102, 21)
        Me.txtLoanAcct.TabIndex = 57
        Me.txtLoanAcct.TabStop = False
        Me.txtLoanAcct.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        '
        'lblSource
        '
        Me.lblSource.AutoSize = True
        Me.lblSource.BackColor = System.Drawing.Color.Transparent
        Me.lblSource.Location = New System.Drawing.Point(49, 16)
        Me.lblSource.Name = "lblSource"
        Me.lblSource.Size = New System.Drawing.Size(46, 15)
        Me.lblSource.TabIndex = 60
        Me.lblSource.Text = "Source"
        '
        'txtSource
        '
        Me.txtSource.BackColor = System.Drawing.Color.LightGray
        Me.txtSource.Location = New System.Drawing.Point(101, 12)
        Me.txtSource.Name = "txtSource"
        Me.txtSource.ReadOnly = True
        Me.txtSource.Size = New System.Drawing.Size(55, 21)
        Me.txtSource.TabIndex = 61
        Me.txtSource.Text = "CS"
        '
        'grdEX1
        '
        Me.grdEX1.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.grdEX1.AllowColumnDrag = False
        Me.grdEX1.AlternatingColors = True
        Me.grdEX1.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.LemonChiffon
        Me.grdEX1.CellSelectionMode = Janus.Windows.GridEX.CellSelectionMode.SingleCell
        Me.grdEX1.ColumnAutoResize = True
        GridEXLayoutData1_ButtonImage.Instance = CType(resources.GetObject("grdEX1_DesignTimeLayout_Reference_0.Instance"), Object)
        GridEXLayoutData1_ButtonImage1.Instance = CType(resources.GetObject("grdEX1_DesignTimeLayout_Reference_1.Instance"), Object)
        GridEXLayoutData1_ButtonImage2.Instance = CType(resources.GetObject("grdEX1_DesignTimeLayout_Reference_2.Instance"), Object)
        GridEXLayout1.LayoutReferences.AddRange(New Janus.Windows.Common.Layouts.JanusLayoutReference() {GridEXLayoutData1_ButtonImage, GridEXLayoutData1_ButtonImage1, GridEXLayoutData1_ButtonImage2})
        GridEXLayout1.LayoutString = resources.GetString("grdEX1_DesignTimeLayout.LayoutString")
        Me.grdEX1.DesignTimeLayout = GridEXLayout1
        Me.grdEX1.EnterKeyBehavior = Janus.Windows.GridEX.EnterKeyBehavior.NextCell
        Me.grdEX1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.grdEX1.GroupByBoxVisible = False
        Me.grdEX1.Location = New System.Drawing.Point(15, 151)
        Me.grdEX1.Name = "grdEX1"
        Me.grdEX1.NewRowPosition = Janus.Windows.GridEX.NewRowPosition.BottomRow
        Me.grdEX1.Size = New System.Drawing.Size(654, 286)
        Me.grdEX1.TabIndex = 2
        Me.grdEX1.TotalRowPosition = Janus.Windows.GridEX.TotalRowPosition.BottomFixed
        Me.grdEX1.Visible = False
        Me.grdEX1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'btnAccept
        '
        Me.btnAccept.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAccept.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAccept.Image = CType(resources.GetObject("btnAccept.Image"), System.Drawing.Image)
        Me.btnAccept.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAccept.Location = New System.Drawing.Point(15, 443)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(83, 27)
        Me.btnAccept.TabIndex = 3
        Me.btnAccept.Text = " &Accept +"
        Me.btnAccept.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAccept.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAccept.UseVisualStyleBackColor = True
        '
        'btnPost
        '
        Me.btnPost.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPost.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPost.Image = CType(resources.GetObject("btnPost.Image"), System.Drawing.Image)
        Me.btnPost.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPost.Location = New System.Drawing.Point(185, 443)
        Me.btnPost.Name = "btnPost"
        Me.btnPost.Size = New System.Drawing.Size(75, 27)
        Me.btnPost.TabIndex = 5
        Me.btnPost.Text = " P&ost"
        Me.btnPost.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPost.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.Location = New System.Drawing.Point(595, 443)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(74, 27)
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = " &Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPrint.Location = New System.Drawing.Point(104, 443)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 27)
        Me.btnPrint.TabIndex = 4
        Me.btnPrint.Text = " &Print"
        Me.btnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDelete.Location = New System.Drawing.Point(266, 443)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 27)
        Me.btnDelete.TabIndex = 6
        Me.btnDelete.Text = " &Delete"
        Me.btnDelete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'picJobLookup
        '
        Me.picJobLookup.BackColor = System.Drawing.Color.Transparent
        Me.picJobLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picJobLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picJobLookup.Location = New System.Drawing.Point(158, 68)
        Me.picJobLookup.Name = "picJobLookup"
        Me.picJobLookup.Size = New System.Drawing.Size(20, 20)
        Me.picJobLookup.TabIndex = 49
        Me.picJobLookup.TabStop = False
        Me.picJobLookup.Tag = "txtJobNo"
        '
        'picProjLookup
        '
        Me.picProjLookup.BackColor = System.Drawing.Color.Transparent
        Me.picProjLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picProjLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picProjLookup.Location = New System.Drawing.Point(158, 42)
        Me.picProjLookup.Name = "picProjLookup"
        Me.picProjLookup.Size = New System.Drawing.Size(20, 20)
        Me.picProjLookup.TabIndex = 47
        Me.picProjLookup.TabStop = False
        Me.picProjLookup.Tag = "txtProjNo"
        '
        'txtTotalDebits
        '
        Me.txtTotalDebits.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalDebits.BackColor = System.Drawing.Color.LightGray
        Me.txtTotalDebits.DecimalDigits = 2
        Me.txtTotalDebits.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalDebits.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtTotalDebits.FormatString = "$###,###,##0.00"
        Me.txtTotalDebits.Location = New System.Drawing.Point(362, 445)
        Me.txtTotalDebits.MaxLength = 12
        Me.txtTotalDebits.Name = "txtTotalDebits"
        Me.txtTotalDebits.ReadOnly = True
        Me.txtTotalDebits.Size = New System.Drawing.Size(103, 21)
        Me.txtTotalDebits.TabIndex = 62
        Me.txtTotalDebits.TabStop = False
        Me.txtTotalDebits.Text = "$0.00"
        Me.txtTotalDebits.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtTotalDebits.Value = 0
        Me.txtTotalDebits.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtTotalCredits
        '
        Me.txtTotalCredits.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalCredits.BackColor = System.Drawing.Color.LightGray
        Me.txtTotalCredits.DecimalDigits = 2
        Me.txtTotalCredits.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalCredits.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtTotalCredits.FormatString = "$###,###,##0.00"
        Me.txtTotalCredits.Location = New System.Drawing.Point(471, 445)
        Me.txtTotalCredits.MaxLength = 12
        Me.txtTotalCredits.Name = "txtTotalCredits"
        Me.txtTotalCredits.ReadOnly = True
        Me.txtTotalCredits.Size = New System.Drawing.Size(103, 21)
        Me.txtTotalCredits.TabIndex = 63
        Me.txtTotalCredits.TabStop = False
        Me.txtTotalCredits.Text = "$0.00"
        Me.txtTotalCredits.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtTotalCredits.Value = 0
        Me.txtTotalCredits.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDesc
        '
        Me.txtDesc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDesc.BackColor = System.Drawing.Color.Wheat
        Me.txtDesc.Location = New System.Drawing.Point(392, 107)
        Me.txtDesc.MaxLength = 15
        Me.txtDesc.Multiline = True
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.ReadOnly = True
        Me.txtDesc.Size = New System.Drawing.Size(201, 21)
        Me.txtDesc.TabIndex = 87
        Me.txtDesc.TabStop = False
        Me.txtDesc.Visible = False
        '
        'frmJCClosingStmt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(681, 482)
        Me.Controls.Add(Me.txtDesc)
        Me.Controls.Add(Me.txtTotalCredits)
        Me.Controls.Add(Me.txtTotalDebits)
        Me.Controls.Add(Me.lblEM)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.lblLoanBalance)
        Me.Controls.Add(Me.btnPost)
        Me.Controls.Add(Me.txtLoanBalance)
        Me.Controls.Add(Me.grdEX1)
        Me.Controls.Add(Me.txtEM)
        Me.Controls.Add(Me.txtLoanAcct)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.txtEMAcct)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.txtSource)
        Me.Controls.Add(Me.lblSource)
        Me.Controls.Add(Me.picJobLookup)
        Me.Controls.Add(Me.txtJobName)
        Me.Controls.Add(Me.txtProjNo)
        Me.Controls.Add(Me.txtJobNo)
        Me.Controls.Add(Me.picProjLookup)
        Me.Controls.Add(Me.txtProjName)
        Me.Controls.Add(Me.lblJobNo)
        Me.Controls.Add(Me.lblProject)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmJCClosingStmt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Enter Closing Statements"
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picJobLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picProjLookup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtProjNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtJobNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents picProjLookup As System.Windows.Forms.PictureBox
    Friend WithEvents txtProjName As System.Windows.Forms.TextBox
    Friend WithEvents lblJobNo As System.Windows.Forms.Label
    Friend WithEvents lblProject As System.Windows.Forms.Label
    Friend WithEvents txtJobName As System.Windows.Forms.TextBox
    Friend WithEvents picJobLookup As System.Windows.Forms.PictureBox
    Friend WithEvents lblLoanBalance As System.Windows.Forms.Label
    Friend WithEvents lblEM As System.Windows.Forms.Label
    Friend WithEvents txtLoanBalance As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtEM As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtEMAcct As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtLoanAcct As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents lblSource As System.Windows.Forms.Label
    Friend WithEvents txtSource As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents grdEX1 As Janus.Windows.GridEX.GridEX
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents btnAccept As System.Windows.Forms.Button
    Friend WithEvents btnPost As System.Windows.Forms.Button
    Friend WithEvents txtTotalCredits As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtTotalDebits As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDesc As System.Windows.Forms.TextBox
End Class
