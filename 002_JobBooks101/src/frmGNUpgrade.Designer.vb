<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGNUpgrade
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGNUpgrade))
        Me.btnNo = New System.Windows.Forms.Button
        Me.btnYes = New System.Windows.Forms.Button
        Me.cboYear = New Janus.Windows.EditControls.UIComboBox
        Me.gbxOptions = New System.Windows.Forms.GroupBox
        Me.btnYear = New System.Windows.Forms.RadioButton
        Me.btnAll = New System.Windows.Forms.RadioButton
        Me.txtMessage = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnBrowseSource = New System.Windows.Forms.Button
        Me.txtSourcePath = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnBrowseDestination = New System.Windows.Forms.Button
        Me.txtDestinationPath = New System.Windows.Forms.TextBox
        Me.prgBar = New Janus.Windows.EditControls.UIProgressBar
        Me.lblProgres = New System.Windows.Forms.Label
        Me.gbxOptions.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnNo
        '
        Me.btnNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNo.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNo.Image = CType(resources.GetObject("btnNo.Image"), System.Drawing.Image)
        Me.btnNo.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnNo.Location = New System.Drawing.Point(423, 251)
        Me.btnNo.Name = "btnNo"
        Me.btnNo.Size = New System.Drawing.Size(62, 27)
        Me.btnNo.TabIndex = 7
        Me.btnNo.Text = "&No"
        Me.btnNo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnNo.UseVisualStyleBackColor = True
        '
        'btnYes
        '
        Me.btnYes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnYes.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnYes.Image = CType(resources.GetObject("btnYes.Image"), System.Drawing.Image)
        Me.btnYes.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnYes.Location = New System.Drawing.Point(355, 251)
        Me.btnYes.Name = "btnYes"
        Me.btnYes.Size = New System.Drawing.Size(62, 27)
        Me.btnYes.TabIndex = 6
        Me.btnYes.Text = " &Yes"
        Me.btnYes.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnYes.UseVisualStyleBackColor = True
        '
        'cboYear
        '
        Me.cboYear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboYear.Location = New System.Drawing.Point(109, 44)
        Me.cboYear.Name = "cboYear"
        Me.cboYear.Size = New System.Drawing.Size(70, 21)
        Me.cboYear.TabIndex = 49
        Me.cboYear.Text = "UiComboBox1"
        Me.cboYear.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'gbxOptions
        '
        Me.gbxOptions.Controls.Add(Me.btnYear)
        Me.gbxOptions.Controls.Add(Me.cboYear)
        Me.gbxOptions.Controls.Add(Me.btnAll)
        Me.gbxOptions.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxOptions.Location = New System.Drawing.Point(16, 198)
        Me.gbxOptions.Name = "gbxOptions"
        Me.gbxOptions.Size = New System.Drawing.Size(221, 79)
        Me.gbxOptions.TabIndex = 50
        Me.gbxOptions.TabStop = False
        Me.gbxOptions.Text = "Options"
        '
        'btnYear
        '
        Me.btnYear.AutoSize = True
        Me.btnYear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnYear.Location = New System.Drawing.Point(14, 45)
        Me.btnYear.Name = "btnYear"
        Me.btnYear.Size = New System.Drawing.Size(89, 19)
        Me.btnYear.TabIndex = 1
        Me.btnYear.TabStop = True
        Me.btnYear.Text = "Cut-off Year"
        Me.btnYear.UseVisualStyleBackColor = True
        '
        'btnAll
        '
        Me.btnAll.AutoSize = True
        Me.btnAll.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAll.Location = New System.Drawing.Point(14, 20)
        Me.btnAll.Name = "btnAll"
        Me.btnAll.Size = New System.Drawing.Size(102, 19)
        Me.btnAll.TabIndex = 0
        Me.btnAll.TabStop = True
        Me.btnAll.Text = "All Prior Years"
        Me.btnAll.UseVisualStyleBackColor = True
        '
        'txtMessage
        '
        Me.txtMessage.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMessage.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMessage.Location = New System.Drawing.Point(12, 10)
        Me.txtMessage.Multiline = True
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.ReadOnly = True
        Me.txtMessage.Size = New System.Drawing.Size(478, 47)
        Me.txtMessage.TabIndex = 51
        Me.txtMessage.Text = resources.GetString("txtMessage.Text")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnBrowseSource)
        Me.GroupBox1.Controls.Add(Me.txtSourcePath)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(16, 66)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(469, 60)
        Me.GroupBox1.TabIndex = 55
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Path to Previous Databases"
        '
        'btnBrowseSource
        '
        Me.btnBrowseSource.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrowseSource.Location = New System.Drawing.Point(393, 23)
        Me.btnBrowseSource.Name = "btnBrowseSource"
        Me.btnBrowseSource.Size = New System.Drawing.Size(67, 23)
        Me.btnBrowseSource.TabIndex = 56
        Me.btnBrowseSource.Text = "Browse"
        Me.btnBrowseSource.UseVisualStyleBackColor = True
        '
        'txtSourcePath
        '
        Me.txtSourcePath.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSourcePath.Location = New System.Drawing.Point(12, 24)
        Me.txtSourcePath.Name = "txtSourcePath"
        Me.txtSourcePath.ReadOnly = True
        Me.txtSourcePath.Size = New System.Drawing.Size(372, 21)
        Me.txtSourcePath.TabIndex = 55
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnBrowseDestination)
        Me.GroupBox2.Controls.Add(Me.txtDestinationPath)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(16, 132)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(469, 60)
        Me.GroupBox2.TabIndex = 56
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Destination Path"
        '
        'btnBrowseDestination
        '
        Me.btnBrowseDestination.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrowseDestination.Location = New System.Drawing.Point(393, 23)
        Me.btnBrowseDestination.Name = "btnBrowseDestination"
        Me.btnBrowseDestination.Size = New System.Drawing.Size(67, 23)
        Me.btnBrowseDestination.TabIndex = 56
        Me.btnBrowseDestination.Text = "Browse"
        Me.btnBrowseDestination.UseVisualStyleBackColor = True
        '
        'txtDestinationPath
        '
        Me.txtDestinationPath.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDestinationPath.Location = New System.Drawing.Point(12, 24)
        Me.txtDestinationPath.Name = "txtDestinationPath"
        Me.txtDestinationPath.ReadOnly = True
        Me.txtDestinationPath.Size = New System.Drawing.Size(372, 21)
        Me.txtDestinationPath.TabIndex = 55
        '
        'prgBar
        '
        Me.prgBar.Location = New System.Drawing.Point(254, 218)
        Me.prgBar.Name = "prgBar"
        Me.prgBar.ShowPercentage = True
        Me.prgBar.Size = New System.Drawing.Size(231, 23)
        Me.prgBar.TabIndex = 57
        Me.prgBar.Visible = False
        Me.prgBar.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'lblProgres
        '
        Me.lblProgres.AutoSize = True
        Me.lblProgres.Location = New System.Drawing.Point(251, 200)
        Me.lblProgres.Name = "lblProgres"
        Me.lblProgres.Size = New System.Drawing.Size(202, 15)
        Me.lblProgres.TabIndex = 58
        Me.lblProgres.Text = "Upgrade in progress...please wait..."
        Me.lblProgres.Visible = False
        '
        'frmGNUpgrade
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnNo
        Me.ClientSize = New System.Drawing.Size(497, 290)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblProgres)
        Me.Controls.Add(Me.prgBar)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtMessage)
        Me.Controls.Add(Me.gbxOptions)
        Me.Controls.Add(Me.btnNo)
        Me.Controls.Add(Me.btnYes)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGNUpgrade"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Upgrade"
        Me.gbxOptions.ResumeLayout(False)
        Me.gbxOptions.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNo As System.Windows.Forms.Button
    Friend WithEvents btnYes As System.Windows.Forms.Button
    Friend WithEvents cboYear As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents gbxOptions As System.Windows.Forms.GroupBox
    Friend WithEvents btnYear As System.Windows.Forms.RadioButton
    Friend WithEvents btnAll As System.Windows.Forms.RadioButton
    Friend WithEvents txtMessage As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnBrowseSource As System.Windows.Forms.Button
    Friend WithEvents txtSourcePath As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnBrowseDestination As System.Windows.Forms.Button
    Friend WithEvents txtDestinationPath As System.Windows.Forms.TextBox
    Friend WithEvents prgBar As Janus.Windows.EditControls.UIProgressBar
    Friend WithEvents lblProgres As System.Windows.Forms.Label
End Class
