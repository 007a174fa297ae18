<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGNBackupRestore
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
        Dim grdBackup_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout
        Dim grdRestore_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGNBackupRestore))
        grdBackup_DesignTimeLayout = New Janus.Windows.GridEX.GridEXLayout
        grdRestore_DesignTimeLayout = New Janus.Windows.GridEX.GridEXLayout
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOption = New System.Windows.Forms.Button
        Me.grdBackup = New Janus.Windows.GridEX.GridEX
        Me.lblText1 = New System.Windows.Forms.Label
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.UiTab1 = New Janus.Windows.UI.Tab.UITab
        Me.tabBackup = New Janus.Windows.UI.Tab.UITabPage
        Me.lblZip = New System.Windows.Forms.Label
        Me.lblBackupFile = New System.Windows.Forms.Label
        Me.txtBackupFile = New System.Windows.Forms.TextBox
        Me.tabRestore = New Janus.Windows.UI.Tab.UITabPage
        Me.grdRestore = New Janus.Windows.GridEX.GridEX
        Me.txtFileName = New System.Windows.Forms.TextBox
        Me.btnLocate = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.btnUnselectAll = New System.Windows.Forms.Button
        Me.btnSelectAll = New System.Windows.Forms.Button
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.grdBackup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTab1.SuspendLayout()
        Me.tabBackup.SuspendLayout()
        Me.tabRestore.SuspendLayout()
        CType(Me.grdRestore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(619, 384)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = " &Cancel"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOption
        '
        Me.btnOption.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOption.Image = CType(resources.GetObject("btnOption.Image"), System.Drawing.Image)
        Me.btnOption.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnOption.Location = New System.Drawing.Point(538, 384)
        Me.btnOption.Name = "btnOption"
        Me.btnOption.Size = New System.Drawing.Size(75, 27)
        Me.btnOption.TabIndex = 6
        Me.btnOption.Text = "&Option"
        Me.btnOption.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOption.UseVisualStyleBackColor = True
        '
        'grdBackup
        '
        Me.grdBackup.AllowColumnDrag = False
        Me.grdBackup.AlternatingColors = True
        Me.grdBackup.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.LemonChiffon
        Me.grdBackup.ColumnAutoResize = True
        grdBackup_DesignTimeLayout.LayoutString = resources.GetString("grdBackup_DesignTimeLayout.LayoutString")
        Me.grdBackup.DesignTimeLayout = grdBackup_DesignTimeLayout
        Me.grdBackup.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.grdBackup.GroupByBoxVisible = False
        Me.grdBackup.HideSelection = Janus.Windows.GridEX.HideSelection.Highlight
        Me.grdBackup.Location = New System.Drawing.Point(18, 53)
        Me.grdBackup.Name = "grdBackup"
        Me.grdBackup.Size = New System.Drawing.Size(643, 244)
        Me.grdBackup.TabIndex = 8
        Me.grdBackup.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'lblText1
        '
        Me.lblText1.AutoSize = True
        Me.lblText1.BackColor = System.Drawing.Color.Transparent
        Me.lblText1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblText1.Location = New System.Drawing.Point(17, 11)
        Me.lblText1.Name = "lblText1"
        Me.lblText1.Size = New System.Drawing.Size(523, 30)
        Me.lblText1.TabIndex = 9
        Me.lblText1.Text = "Select the company file(s) that you want to back up using the checkbox on the lef" & _
            "t and then click" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the Backup button.  Th" & _
            "e program will prompt you for the location to save the backup file(s)."
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.Description = "Select the Drive/Folder where you want to back up the data.  Then, click the OK b" & _
            "utton.  Note: This utility does not allow you to backup directly to a CD/DVD driv" & _
            "e."
        Me.FolderBrowserDialog1.RootFolder = System.Environment.SpecialFolder.MyComputer
        '
        'UiTab1
        '
        Me.UiTab1.BackColor = System.Drawing.Color.Transparent
        Me.UiTab1.Location = New System.Drawing.Point(12, 12)
        Me.UiTab1.Name = "UiTab1"
        Me.UiTab1.Size = New System.Drawing.Size(682, 361)
        Me.UiTab1.TabIndex = 10
        Me.UiTab1.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabBackup, Me.tabRestore})
        Me.UiTab1.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'tabBackup
        '
        Me.tabBackup.Controls.Add(Me.lblZip)
        Me.tabBackup.Controls.Add(Me.lblBackupFile)
        Me.tabBackup.Controls.Add(Me.txtBackupFile)
        Me.tabBackup.Controls.Add(Me.grdBackup)
        Me.tabBackup.Controls.Add(Me.lblText1)
        Me.tabBackup.Location = New System.Drawing.Point(1, 23)
        Me.tabBackup.Name = "tabBackup"
        Me.tabBackup.PanelFormatStyle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.tabBackup.Size = New System.Drawing.Size(680, 337)
        Me.tabBackup.StateStyles.FormatStyle.BackColor = System.Drawing.SystemColors.Control
        Me.tabBackup.TabStop = True
        Me.tabBackup.Text = "Backup"
        '
        'lblZip
        '
        Me.lblZip.AutoSize = True
        Me.lblZip.BackColor = System.Drawing.Color.Transparent
        Me.lblZip.Location = New System.Drawing.Point(327, 306)
        Me.lblZip.Name = "lblZip"
        Me.lblZip.Size = New System.Drawing.Size(25, 15)
        Me.lblZip.TabIndex = 12
        Me.lblZip.Text = ".zip"
        '
        'lblBackupFile
        '
        Me.lblBackupFile.AutoSize = True
        Me.lblBackupFile.BackColor = System.Drawing.Color.Transparent
        Me.lblBackupFile.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBackupFile.Location = New System.Drawing.Point(18, 306)
        Me.lblBackupFile.Name = "lblBackupFile"
        Me.lblBackupFile.Size = New System.Drawing.Size(108, 15)
        Me.lblBackupFile.TabIndex = 11
        Me.lblBackupFile.Text = "Backup File Name"
        '
        'txtBackupFile
        '
        Me.txtBackupFile.BackColor = System.Drawing.Color.White
        Me.txtBackupFile.Location = New System.Drawing.Point(132, 303)
        Me.txtBackupFile.MaxLength = 100
        Me.txtBackupFile.Name = "txtBackupFile"
        Me.txtBackupFile.Size = New System.Drawing.Size(195, 21)
        Me.txtBackupFile.TabIndex = 10
        '
        'tabRestore
        '
        Me.tabRestore.Controls.Add(Me.grdRestore)
        Me.tabRestore.Controls.Add(Me.txtFileName)
        Me.tabRestore.Controls.Add(Me.btnLocate)
        Me.tabRestore.Location = New System.Drawing.Point(1, 23)
        Me.tabRestore.Name = "tabRestore"
        Me.tabRestore.PanelFormatStyle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.tabRestore.Size = New System.Drawing.Size(680, 337)
        Me.tabRestore.StateStyles.FormatStyle.BackColor = System.Drawing.SystemColors.Control
        Me.tabRestore.TabStop = True
        Me.tabRestore.Text = "Restore"
        '
        'grdRestore
        '
        Me.grdRestore.AllowColumnDrag = False
        Me.grdRestore.AlternatingColors = True
        Me.grdRestore.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.LemonChiffon
        Me.grdRestore.BoundMode = Janus.Windows.GridEX.BoundMode.Unbound
        Me.grdRestore.ColumnAutoResize = True
        grdRestore_DesignTimeLayout.LayoutString = resources.GetString("grdRestore_DesignTimeLayout.LayoutString")
        Me.grdRestore.DesignTimeLayout = grdRestore_DesignTimeLayout
        Me.grdRestore.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.grdRestore.GroupByBoxVisible = False
        Me.grdRestore.HideSelection = Janus.Windows.GridEX.HideSelection.Highlight
        Me.grdRestore.Location = New System.Drawing.Point(18, 57)
        Me.grdRestore.Name = "grdRestore"
        Me.grdRestore.Size = New System.Drawing.Size(643, 260)
        Me.grdRestore.TabIndex = 9
        Me.grdRestore.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtFileName
        '
        Me.txtFileName.BackColor = System.Drawing.Color.LightGray
        Me.txtFileName.Location = New System.Drawing.Point(144, 19)
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.ReadOnly = True
        Me.txtFileName.Size = New System.Drawing.Size(511, 21)
        Me.txtFileName.TabIndex = 8
        Me.txtFileName.TabStop = False
        '
        'btnLocate
        '
        Me.btnLocate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLocate.Image = CType(resources.GetObject("btnLocate.Image"), System.Drawing.Image)
        Me.btnLocate.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLocate.Location = New System.Drawing.Point(21, 16)
        Me.btnLocate.Name = "btnLocate"
        Me.btnLocate.Size = New System.Drawing.Size(117, 27)
        Me.btnLocate.TabIndex = 7
        Me.btnLocate.Text = "&Locate Backup"
        Me.btnLocate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLocate.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'btnUnselectAll
        '
        Me.btnUnselectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUnselectAll.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUnselectAll.Image = CType(resources.GetObject("btnUnselectAll.Image"), System.Drawing.Image)
        Me.btnUnselectAll.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUnselectAll.Location = New System.Drawing.Point(119, 384)
        Me.btnUnselectAll.Name = "btnUnselectAll"
        Me.btnUnselectAll.Size = New System.Drawing.Size(101, 27)
        Me.btnUnselectAll.TabIndex = 52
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
        Me.btnSelectAll.Location = New System.Drawing.Point(12, 384)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(101, 27)
        Me.btnSelectAll.TabIndex = 51
        Me.btnSelectAll.Text = " &Select All"
        Me.btnSelectAll.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSelectAll.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSelectAll.UseVisualStyleBackColor = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmGNBackupRestore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(706, 423)
        Me.Controls.Add(Me.btnUnselectAll)
        Me.Controls.Add(Me.btnSelectAll)
        Me.Controls.Add(Me.UiTab1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOption)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGNBackupRestore"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Backup/Restore"
        CType(Me.grdBackup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTab1.ResumeLayout(False)
        Me.tabBackup.ResumeLayout(False)
        Me.tabBackup.PerformLayout()
        Me.tabRestore.ResumeLayout(False)
        Me.tabRestore.PerformLayout()
        CType(Me.grdRestore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOption As System.Windows.Forms.Button
    Friend WithEvents grdBackup As Janus.Windows.GridEX.GridEX
    Friend WithEvents lblText1 As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents UiTab1 As Janus.Windows.UI.Tab.UITab
    Friend WithEvents tabBackup As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents tabRestore As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents btnLocate As System.Windows.Forms.Button
    Friend WithEvents txtFileName As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnUnselectAll As System.Windows.Forms.Button
    Friend WithEvents btnSelectAll As System.Windows.Forms.Button
    Friend WithEvents lblBackupFile As System.Windows.Forms.Label
    Friend WithEvents txtBackupFile As System.Windows.Forms.TextBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents lblZip As System.Windows.Forms.Label
    Friend WithEvents grdRestore As Janus.Windows.GridEX.GridEX
End Class
