<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGNSystemAdmin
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGNSystemAdmin))
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Me.grdEX1 = New Janus.Windows.GridEX.GridEX
        Me.btnClose = New System.Windows.Forms.Button
        Me.cboTable = New Janus.Windows.EditControls.UIComboBox
        Me.lblTable = New System.Windows.Forms.Label
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.lblFilter = New System.Windows.Forms.Label
        Me.cboFields = New Janus.Windows.EditControls.UIComboBox
        Me.cboCompare = New Janus.Windows.EditControls.UIComboBox
        Me.txtFilterText = New Janus.Windows.GridEX.EditControls.EditBox
        Me.btnFilter = New System.Windows.Forms.Button
        Me.btnNoFilter = New System.Windows.Forms.Button
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdEX1
        '
        Me.grdEX1.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.grdEX1.AllowColumnDrag = False
        Me.grdEX1.AlternatingColors = True
        Me.grdEX1.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.LemonChiffon
        Me.grdEX1.GroupByBoxVisible = False
        Me.grdEX1.HideSelection = Janus.Windows.GridEX.HideSelection.Highlight
        Me.grdEX1.Location = New System.Drawing.Point(7, 64)
        Me.grdEX1.Name = "grdEX1"
        Me.grdEX1.ScrollBars = Janus.Windows.GridEX.ScrollBars.Vertical
        Me.grdEX1.Size = New System.Drawing.Size(532, 267)
        Me.grdEX1.TabIndex = 6
        Me.grdEX1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.Location = New System.Drawing.Point(268, 337)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(129, 27)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = " Save and &Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cboTable
        '
        Me.cboTable.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboTable.Location = New System.Drawing.Point(56, 10)
        Me.cboTable.Name = "cboTable"
        Me.cboTable.Size = New System.Drawing.Size(128, 21)
        Me.cboTable.TabIndex = 0
        Me.cboTable.Text = "UiComboBox1"
        Me.cboTable.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'lblTable
        '
        Me.lblTable.AutoSize = True
        Me.lblTable.Location = New System.Drawing.Point(12, 13)
        Me.lblTable.Name = "lblTable"
        Me.lblTable.Size = New System.Drawing.Size(38, 15)
        Me.lblTable.TabIndex = 50
        Me.lblTable.Text = "Table"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDelete.Location = New System.Drawing.Point(12, 337)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 27)
        Me.btnDelete.TabIndex = 7
        Me.btnDelete.Text = " &Delete"
        Me.btnDelete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(403, 337)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(136, 27)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = " &Cancel Changes"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'lblFilter
        '
        Me.lblFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFilter.AutoSize = True
        Me.lblFilter.Location = New System.Drawing.Point(193, 12)
        Me.lblFilter.Name = "lblFilter"
        Me.lblFilter.Size = New System.Drawing.Size(34, 15)
        Me.lblFilter.TabIndex = 53
        Me.lblFilter.Text = "Filter"
        '
        'cboFields
        '
        Me.cboFields.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboFields.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboFields.Location = New System.Drawing.Point(233, 9)
        Me.cboFields.Name = "cboFields"
        Me.cboFields.Size = New System.Drawing.Size(103, 21)
        Me.cboFields.TabIndex = 1
        Me.cboFields.Text = "Fields"
        Me.cboFields.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cboCompare
        '
        Me.cboCompare.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboCompare.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = "="
        UiComboBoxItem1.Value = "0"
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "<"
        UiComboBoxItem2.Value = "3"
        UiComboBoxItem3.FormatStyle.Alpha = 0
        UiComboBoxItem3.IsSeparator = False
        UiComboBoxItem3.Text = ">"
        UiComboBoxItem3.Value = "2"
        UiComboBoxItem4.FormatStyle.Alpha = 0
        UiComboBoxItem4.IsSeparator = False
        UiComboBoxItem4.Text = "<="
        UiComboBoxItem4.Value = "5"
        UiComboBoxItem5.FormatStyle.Alpha = 0
        UiComboBoxItem5.IsSeparator = False
        UiComboBoxItem5.Text = ">="
        UiComboBoxItem5.Value = "4"
        UiComboBoxItem6.FormatStyle.Alpha = 0
        UiComboBoxItem6.IsSeparator = False
        UiComboBoxItem6.Text = "<>"
        UiComboBoxItem6.Value = "1"
        Me.cboCompare.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2, UiComboBoxItem3, UiComboBoxItem4, UiComboBoxItem5, UiComboBoxItem6})
        Me.cboCompare.Location = New System.Drawing.Point(342, 9)
        Me.cboCompare.Name = "cboCompare"
        Me.cboCompare.Size = New System.Drawing.Size(54, 21)
        Me.cboCompare.TabIndex = 2
        Me.cboCompare.Text = "UiComboBox2"
        Me.cboCompare.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtFilterText
        '
        Me.txtFilterText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFilterText.Location = New System.Drawing.Point(402, 9)
        Me.txtFilterText.MaxLength = 20
        Me.txtFilterText.Name = "txtFilterText"
        Me.txtFilterText.Size = New System.Drawing.Size(137, 21)
        Me.txtFilterText.TabIndex = 3
        '
        'btnFilter
        '
        Me.btnFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFilter.Location = New System.Drawing.Point(403, 35)
        Me.btnFilter.Name = "btnFilter"
        Me.btnFilter.Size = New System.Drawing.Size(65, 23)
        Me.btnFilter.TabIndex = 4
        Me.btnFilter.Text = "Filter"
        Me.btnFilter.UseVisualStyleBackColor = True
        '
        'btnNoFilter
        '
        Me.btnNoFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNoFilter.Location = New System.Drawing.Point(474, 35)
        Me.btnNoFilter.Name = "btnNoFilter"
        Me.btnNoFilter.Size = New System.Drawing.Size(65, 23)
        Me.btnNoFilter.TabIndex = 5
        Me.btnNoFilter.Text = "No Filter"
        Me.btnNoFilter.UseVisualStyleBackColor = True
        '
        'frmGNSystemAdmin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(546, 376)
        Me.Controls.Add(Me.btnNoFilter)
        Me.Controls.Add(Me.btnFilter)
        Me.Controls.Add(Me.txtFilterText)
        Me.Controls.Add(Me.cboCompare)
        Me.Controls.Add(Me.cboFields)
        Me.Controls.Add(Me.lblFilter)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.lblTable)
        Me.Controls.Add(Me.cboTable)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grdEX1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmGNSystemAdmin"
        Me.Text = "System Administration"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdEX1 As Janus.Windows.GridEX.GridEX
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents cboTable As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblTable As System.Windows.Forms.Label
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblFilter As System.Windows.Forms.Label
    Friend WithEvents cboFields As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cboCompare As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents txtFilterText As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents btnFilter As System.Windows.Forms.Button
    Friend WithEvents btnNoFilter As System.Windows.Forms.Button
End Class
