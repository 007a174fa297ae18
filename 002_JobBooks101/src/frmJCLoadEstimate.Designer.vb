<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJCLoadEstimate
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
        Dim grdEX1_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout
        Dim grdEX2_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJCLoadEstimate))
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        grdEX1_DesignTimeLayout = New Janus.Windows.GridEX.GridEXLayout
        grdEX2_DesignTimeLayout = New Janus.Windows.GridEX.GridEXLayout
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnImport = New System.Windows.Forms.Button
        Me.btnLoad = New System.Windows.Forms.Button
        Me.cboLoadValues = New Janus.Windows.EditControls.UIComboBox
        Me.lblLoadValues = New System.Windows.Forms.Label
        Me.grdEX1 = New Janus.Windows.GridEX.GridEX
        Me.lblSelectFrom = New System.Windows.Forms.Label
        Me.grdEX2 = New Janus.Windows.GridEX.GridEX
        Me.lblSelectTo = New System.Windows.Forms.Label
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.prgBar = New Janus.Windows.EditControls.UIProgressBar
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdEX2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.Location = New System.Drawing.Point(578, 456)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(74, 27)
        Me.btnClose.TabIndex = 14
        Me.btnClose.Text = " &Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnImport
        '
        Me.btnImport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnImport.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImport.Image = CType(resources.GetObject("btnImport.Image"), System.Drawing.Image)
        Me.btnImport.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnImport.Location = New System.Drawing.Point(12, 456)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(81, 27)
        Me.btnImport.TabIndex = 15
        Me.btnImport.Text = " &Import"
        Me.btnImport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnImport.UseVisualStyleBackColor = True
        Me.btnImport.Visible = False
        '
        'btnLoad
        '
        Me.btnLoad.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLoad.Image = CType(resources.GetObject("btnLoad.Image"), System.Drawing.Image)
        Me.btnLoad.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLoad.Location = New System.Drawing.Point(498, 456)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(74, 27)
        Me.btnLoad.TabIndex = 16
        Me.btnLoad.Text = " &Load"
        Me.btnLoad.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'cboLoadValues
        '
        Me.cboLoadValues.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = "Estimated Costs"
        UiComboBoxItem1.Value = "0"
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "Actual Costs"
        UiComboBoxItem2.Value = "1"
        Me.cboLoadValues.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2})
        Me.cboLoadValues.Location = New System.Drawing.Point(92, 9)
        Me.cboLoadValues.Name = "cboLoadValues"
        Me.cboLoadValues.Size = New System.Drawing.Size(133, 21)
        Me.cboLoadValues.TabIndex = 17
        Me.cboLoadValues.Text = "UiComboBox1"
        Me.cboLoadValues.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblLoadValues
        '
        Me.lblLoadValues.AutoSize = True
        Me.lblLoadValues.Location = New System.Drawing.Point(10, 12)
        Me.lblLoadValues.Name = "lblLoadValues"
        Me.lblLoadValues.Size = New System.Drawing.Size(76, 15)
        Me.lblLoadValues.TabIndex = 18
        Me.lblLoadValues.Text = "Load Values"
        '
        'grdEX1
        '
        Me.grdEX1.AllowColumnDrag = False
        Me.grdEX1.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.grdEX1.AlternatingColors = True
        Me.grdEX1.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.LemonChiffon
        Me.grdEX1.ColumnAutoResize = True
        grdEX1_DesignTimeLayout.LayoutString = resources.GetString("grdEX1_DesignTimeLayout.LayoutString")
        Me.grdEX1.DesignTimeLayout = grdEX1_DesignTimeLayout
        Me.grdEX1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.grdEX1.GroupByBoxVisible = False
        Me.grdEX1.Location = New System.Drawing.Point(12, 57)
        Me.grdEX1.Name = "grdEX1"
        Me.grdEX1.Size = New System.Drawing.Size(317, 393)
        Me.grdEX1.TabIndex = 19
        Me.grdEX1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'lblSelectFrom
        '
        Me.lblSelectFrom.AutoSize = True
        Me.lblSelectFrom.Location = New System.Drawing.Point(9, 39)
        Me.lblSelectFrom.Name = "lblSelectFrom"
        Me.lblSelectFrom.Size = New System.Drawing.Size(149, 15)
        Me.lblSelectFrom.TabIndex = 20
        Me.lblSelectFrom.Text = "Select from job (only one):"
        '
        'grdEX2
        '
        Me.grdEX2.AllowColumnDrag = False
        Me.grdEX2.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.grdEX2.AlternatingColors = True
        Me.grdEX2.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.LemonChiffon
        Me.grdEX2.ColumnAutoResize = True
        grdEX2_DesignTimeLayout.LayoutString = resources.GetString("grdEX2_DesignTimeLayout.LayoutString")
        Me.grdEX2.DesignTimeLayout = grdEX2_DesignTimeLayout
        Me.grdEX2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.grdEX2.GroupByBoxVisible = False
        Me.grdEX2.Location = New System.Drawing.Point(335, 57)
        Me.grdEX2.Name = "grdEX2"
        Me.grdEX2.Size = New System.Drawing.Size(317, 393)
        Me.grdEX2.TabIndex = 21
        Me.grdEX2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'lblSelectTo
        '
        Me.lblSelectTo.AutoSize = True
        Me.lblSelectTo.Location = New System.Drawing.Point(332, 39)
        Me.lblSelectTo.Name = "lblSelectTo"
        Me.lblSelectTo.Size = New System.Drawing.Size(142, 15)
        Me.lblSelectTo.TabIndex = 22
        Me.lblSelectTo.Text = "Select job(s) to load into:"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'prgBar
        '
        Me.prgBar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prgBar.Location = New System.Drawing.Point(471, 9)
        Me.prgBar.Name = "prgBar"
        Me.prgBar.ShowPercentage = True
        Me.prgBar.Size = New System.Drawing.Size(181, 23)
        Me.prgBar.TabIndex = 23
        Me.prgBar.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'frmJCLoadEstimate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(664, 495)
        Me.Controls.Add(Me.prgBar)
        Me.Controls.Add(Me.lblSelectTo)
        Me.Controls.Add(Me.grdEX2)
        Me.Controls.Add(Me.lblSelectFrom)
        Me.Controls.Add(Me.grdEX1)
        Me.Controls.Add(Me.lblLoadValues)
        Me.Controls.Add(Me.cboLoadValues)
        Me.Controls.Add(Me.btnLoad)
        Me.Controls.Add(Me.btnImport)
        Me.Controls.Add(Me.btnClose)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmJCLoadEstimate"
        Me.Text = "Load Estimate"
        CType(Me.grdEX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdEX2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnImport As System.Windows.Forms.Button
    Friend WithEvents btnLoad As System.Windows.Forms.Button
    Friend WithEvents cboLoadValues As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblLoadValues As System.Windows.Forms.Label
    Friend WithEvents grdEX1 As Janus.Windows.GridEX.GridEX
    Friend WithEvents lblSelectFrom As System.Windows.Forms.Label
    Friend WithEvents grdEX2 As Janus.Windows.GridEX.GridEX
    Friend WithEvents lblSelectTo As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents prgBar As Janus.Windows.EditControls.UIProgressBar
End Class
