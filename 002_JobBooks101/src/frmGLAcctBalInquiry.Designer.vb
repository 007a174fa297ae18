<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGLAcctBalInquiry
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
        Dim UIComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem9 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem10 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem11 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem12 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem13 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem14 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem15 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim GridEXLayout1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGLAcctBalInquiry))
        Me.lblAccount = New System.Windows.Forms.Label
        Me.lblPeriod = New System.Windows.Forms.Label
        Me.cboPeriod = New Janus.Windows.EditControls.UIComboBox
        Me.lblBegBal = New System.Windows.Forms.Label
        Me.lblEndBal = New System.Windows.Forms.Label
        Me.txtBegBal = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtEndBal = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.grdEX1 = New Janus.Windows.GridEX.GridEX
        Me.txtAccount = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.picAcctLookup = New System.Windows.Forms.PictureBox
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAcctLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblAccount
        '
        Me.lblAccount.AutoSize = True
        Me.lblAccount.Location = New System.Drawing.Point(12, 16)
        Me.lblAccount.Name = "lblAccount"
        Me.lblAccount.Size = New System.Drawing.Size(50, 15)
        Me.lblAccount.TabIndex = 14
        Me.lblAccount.Text = "Account"
        '
        'lblPeriod
        '
        Me.lblPeriod.AutoSize = True
        Me.lblPeriod.Location = New System.Drawing.Point(245, 16)
        Me.lblPeriod.Name = "lblPeriod"
        Me.lblPeriod.Size = New System.Drawing.Size(43, 15)
        Me.lblPeriod.TabIndex = 17
        Me.lblPeriod.Text = "Period"
        '
        'cboPeriod
        '
        Me.cboPeriod.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem1.FormatStyle.Alpha = 0
        UIComboBoxItem1.IsSeparator = False
        UIComboBoxItem1.Text = "All"
        UIComboBoxItem1.Value = "0"
        UIComboBoxItem2.FormatStyle.Alpha = 0
        UIComboBoxItem2.IsSeparator = False
        UIComboBoxItem2.Text = "January"
        UIComboBoxItem2.Value = "1"
        UIComboBoxItem3.FormatStyle.Alpha = 0
        UIComboBoxItem3.IsSeparator = False
        UIComboBoxItem3.Text = "February"
        UIComboBoxItem3.Value = "2"
        UIComboBoxItem4.FormatStyle.Alpha = 0
        UIComboBoxItem4.IsSeparator = False
        UIComboBoxItem4.Text = "March"
        UIComboBoxItem4.Value = "3"
        UIComboBoxItem5.FormatStyle.Alpha = 0
        UIComboBoxItem5.IsSeparator = False
        UIComboBoxItem5.Text = "April"
        UIComboBoxItem5.Value = "4"
        UIComboBoxItem6.FormatStyle.Alpha = 0
        UIComboBoxItem6.IsSeparator = False
        UIComboBoxItem6.Text = "May"
        UIComboBoxItem6.Value = "5"
        UIComboBoxItem7.FormatStyle.Alpha = 0
        UIComboBoxItem7.IsSeparator = False
        UIComboBoxItem7.Text = "June"
        UIComboBoxItem7.Value = "6"
        UIComboBoxItem8.FormatStyle.Alpha = 0
        UIComboBoxItem8.IsSeparator = False
        UIComboBoxItem8.Text = "July"
        UIComboBoxItem8.Value = "7"
        UIComboBoxItem9.FormatStyle.Alpha = 0
        UIComboBoxItem9.IsSeparator = False
        UIComboBoxItem9.Text = "August"
        UIComboBoxItem9.Value = "8"
        UIComboBoxItem10.FormatStyle.Alpha = 0
        UIComboBoxItem10.IsSeparator = False
        UIComboBoxItem10.Text = "September"
        UIComboBoxItem10.Value = "9"
        UIComboBoxItem11.FormatStyle.Alpha = 0
        UIComboBoxItem11.IsSeparator = False
        UIComboBoxItem11.Text = "October"
        UIComboBoxItem11.Value = "10"
        UIComboBoxItem12.FormatStyle.Alpha = 0
        UIComboBoxItem12.IsSeparator = False
        UIComboBoxItem12.Text = "November"
        UIComboBoxItem12.Value = "11"
        UIComboBoxItem13.FormatStyle.Alpha = 0
        UIComboBoxItem13.IsSeparator = False
        UIComboBoxItem13.Text = "December"
        UIComboBoxItem13.Value = "12"
        UIComboBoxItem14.FormatStyle.Alpha = 0
        UIComboBoxItem14.IsSeparator = False
        UIComboBoxItem14.Text = "Fiscal Year"
        UIComboBoxItem14.Value = "13"
        UIComboBoxItem15.FormatStyle.Alpha = 0
        UIComboBoxItem15.IsSeparator = False
        UIComboBoxItem15.Text = "Period 13"
        UIComboBoxItem15.Value = "14"
        Me.cboPeriod.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem1, UIComboBoxItem2, UIComboBoxItem3, UIComboBoxItem4, UIComboBoxItem5, UIComboBoxItem6, UIComboBoxItem7, UIComboBoxItem8, UIComboBoxItem9, UIComboBoxItem10, UIComboBoxItem11, UIComboBoxItem12, UIComboBoxItem13, UIComboBoxItem14, UIComboBoxItem15})
        Me.cboPeriod.Location = New System.Drawing.Point(294, 12)
        Me.cboPeriod.Name = "cboPeriod"
        Me.cboPeriod.Size = New System.Drawing.Size(130, 21)
        Me.cboPeriod.TabIndex = 1
        Me.cboPeriod.Text = "UiComboBox1"
        Me.cboPeriod.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'lblBegBal
        '
        Me.lblBegBal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBegBal.AutoSize = True
        Me.lblBegBal.Location = New System.Drawing.Point(466, 16)
        Me.lblBegBal.Name = "lblBegBal"
        Me.lblBegBal.Size = New System.Drawing.Size(80, 15)
        Me.lblBegBal.TabIndex = 19
        Me.lblBegBal.Text = "Beg. Balance"
        '
        'lblEndBal
        '
        Me.lblEndBal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEndBal.AutoSize = True
        Me.lblEndBal.Location = New System.Drawing.Point(452, 318)
        Me.lblEndBal.Name = "lblEndBal"
        Me.lblEndBal.Size = New System.Drawing.Size(94, 15)
        Me.lblEndBal.TabIndex = 21
        Me.lblEndBal.Text = "Ending Balance"
        '
        'txtBegBal
        '
        Me.txtBegBal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBegBal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBegBal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtBegBal.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtBegBal.Location = New System.Drawing.Point(552, 12)
        Me.txtBegBal.Name = "txtBegBal"
        Me.txtBegBal.ReadOnly = True
        Me.txtBegBal.Size = New System.Drawing.Size(110, 21)
        Me.txtBegBal.TabIndex = 2
        Me.txtBegBal.Text = "$0.00"
        Me.txtBegBal.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtEndBal
        '
        Me.txtEndBal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEndBal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEndBal.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtEndBal.Location = New System.Drawing.Point(552, 314)
        Me.txtEndBal.Name = "txtEndBal"
        Me.txtEndBal.ReadOnly = True
        Me.txtEndBal.Size = New System.Drawing.Size(110, 21)
        Me.txtEndBal.TabIndex = 4
        Me.txtEndBal.Text = "$0.00"
        Me.txtEndBal.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'grdEX1
        '
        Me.grdEX1.AllowColumnDrag = False
        Me.grdEX1.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.grdEX1.AlternatingColors = True
        Me.grdEX1.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.LemonChiffon
        Me.grdEX1.ColumnAutoResize = True
        GridEXLayout1.LayoutString = resources.GetString("grdEX1_DesignTimeLayout.LayoutString")
        Me.grdEX1.DesignTimeLayout = GridEXLayout1
        Me.grdEX1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdEX1.GroupByBoxVisible = False
        Me.grdEX1.Location = New System.Drawing.Point(12, 43)
        Me.grdEX1.Name = "grdEX1"
        Me.grdEX1.Size = New System.Drawing.Size(650, 265)
        Me.grdEX1.TabIndex = 3
        Me.grdEX1.TotalRow = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.grdEX1.TotalRowPosition = Janus.Windows.GridEX.TotalRowPosition.BottomFixed
        Me.grdEX1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtAccount
        '
        Me.txtAccount.Location = New System.Drawing.Point(68, 12)
        Me.txtAccount.Mask = "###########"
        Me.txtAccount.MaxLength = 13
        Me.txtAccount.Name = "txtAccount"
        Me.txtAccount.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtAccount.Size = New System.Drawing.Size(100, 21)
        Me.txtAccount.TabIndex = 0
        Me.txtAccount.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        '
        'picAcctLookup
        '
        Me.picAcctLookup.BackColor = System.Drawing.Color.Transparent
        Me.picAcctLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picAcctLookup.Location = New System.Drawing.Point(169, 14)
        Me.picAcctLookup.Name = "picAcctLookup"
        Me.picAcctLookup.Size = New System.Drawing.Size(20, 20)
        Me.picAcctLookup.TabIndex = 41
        Me.picAcctLookup.TabStop = False
        Me.picAcctLookup.Tag = "txtAccount"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPrint.Location = New System.Drawing.Point(12, 341)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 27)
        Me.btnPrint.TabIndex = 5
        Me.btnPrint.Text = " &Print"
        Me.btnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.Location = New System.Drawing.Point(587, 341)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 27)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = " &Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmGLAcctBalInquiry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(674, 380)
        Me.Controls.Add(Me.txtAccount)
        Me.Controls.Add(Me.grdEX1)
        Me.Controls.Add(Me.picAcctLookup)
        Me.Controls.Add(Me.txtEndBal)
        Me.Controls.Add(Me.txtBegBal)
        Me.Controls.Add(Me.lblEndBal)
        Me.Controls.Add(Me.lblBegBal)
        Me.Controls.Add(Me.cboPeriod)
        Me.Controls.Add(Me.lblPeriod)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.lblAccount)
        Me.Controls.Add(Me.btnClose)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmGLAcctBalInquiry"
        Me.Text = "Account Balance Inquiry"
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAcctLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblAccount As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents lblPeriod As System.Windows.Forms.Label
    Friend WithEvents cboPeriod As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblBegBal As System.Windows.Forms.Label
    Friend WithEvents lblEndBal As System.Windows.Forms.Label
    Friend WithEvents txtBegBal As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtEndBal As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents picAcctLookup As System.Windows.Forms.PictureBox
    Friend WithEvents grdEX1 As Janus.Windows.GridEX.GridEX
    Friend WithEvents txtAccount As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider

End Class
