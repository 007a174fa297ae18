<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJCDrwSchPrint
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJCDrwSchPrint))
        Dim UIComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Me.lblDrawNo = New System.Windows.Forms.Label
        Me.lblProjectJob = New System.Windows.Forms.Label
        Me.cboReportsDest = New Janus.Windows.EditControls.UIComboBox
        Me.lblReportsDest = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.txtDrawNo = New System.Windows.Forms.TextBox
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.picSchLookup = New System.Windows.Forms.PictureBox
        Me.txtProjJob = New System.Windows.Forms.TextBox
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSchLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDrawNo
        '
        Me.lblDrawNo.AutoSize = True
        Me.lblDrawNo.Location = New System.Drawing.Point(30, 69)
        Me.lblDrawNo.Name = "lblDrawNo"
        Me.lblDrawNo.Size = New System.Drawing.Size(58, 15)
        Me.lblDrawNo.TabIndex = 18
        Me.lblDrawNo.Text = "Draw No."
        '
        'lblProjectJob
        '
        Me.lblProjectJob.AutoSize = True
        Me.lblProjectJob.Location = New System.Drawing.Point(20, 42)
        Me.lblProjectJob.Name = "lblProjectJob"
        Me.lblProjectJob.Size = New System.Drawing.Size(68, 15)
        Me.lblProjectJob.TabIndex = 17
        Me.lblProjectJob.Text = "Project/Job"
        '
        'cboReportsDest
        '
        Me.cboReportsDest.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem1.FormatStyle.Alpha = 0
        UIComboBoxItem1.IsSeparator = False
        UIComboBoxItem1.Text = "Preview"
        UIComboBoxItem1.Value = CShort(0)
        UIComboBoxItem2.FormatStyle.Alpha = 0
        UIComboBoxItem2.IsSeparator = False
        UIComboBoxItem2.Text = "Print"
        UIComboBoxItem2.Value = CShort(1)
        UIComboBoxItem3.FormatStyle.Alpha = 0
        UIComboBoxItem3.IsSeparator = False
        UIComboBoxItem3.Text = "Adobe PDF"
        UIComboBoxItem3.Value = CShort(2)
        UIComboBoxItem4.FormatStyle.Alpha = 0
        UIComboBoxItem4.IsSeparator = False
        UIComboBoxItem4.Text = "MS Word"
        UIComboBoxItem4.Value = CShort(3)
        UIComboBoxItem5.FormatStyle.Alpha = 0
        UIComboBoxItem5.IsSeparator = False
        UIComboBoxItem5.Text = "MS Excel"
        UIComboBoxItem5.Value = CShort(4)
        UIComboBoxItem6.FormatStyle.Alpha = 0
        UIComboBoxItem6.IsSeparator = False
        UIComboBoxItem6.Text = "HTML"
        UIComboBoxItem6.Value = CShort(5)
        Me.cboReportsDest.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem1, UIComboBoxItem2, UIComboBoxItem3, UIComboBoxItem4, UIComboBoxItem5, UIComboBoxItem6})
        Me.cboReportsDest.Location = New System.Drawing.Point(94, 12)
        Me.cboReportsDest.Name = "cboReportsDest"
        Me.cboReportsDest.Size = New System.Drawing.Size(159, 21)
        Me.cboReportsDest.TabIndex = 0
        Me.cboReportsDest.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblReportsDest
        '
        Me.lblReportsDest.AutoSize = True
        Me.lblReportsDest.Location = New System.Drawing.Point(18, 15)
        Me.lblReportsDest.Name = "lblReportsDest"
        Me.lblReportsDest.Size = New System.Drawing.Size(70, 15)
        Me.lblReportsDest.TabIndex = 15
        Me.lblReportsDest.Text = "Destination"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(378, 89)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 4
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
        Me.btnOK.Location = New System.Drawing.Point(297, 89)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'txtDrawNo
        '
        Me.txtDrawNo.BackColor = System.Drawing.Color.LightGray
        Me.txtDrawNo.Location = New System.Drawing.Point(94, 66)
        Me.txtDrawNo.Name = "txtDrawNo"
        Me.txtDrawNo.ReadOnly = True
        Me.txtDrawNo.Size = New System.Drawing.Size(59, 21)
        Me.txtDrawNo.TabIndex = 2
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'picSchLookup
        '
        Me.picSchLookup.BackColor = System.Drawing.Color.Transparent
        Me.picSchLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picSchLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picSchLookup.Location = New System.Drawing.Point(426, 41)
        Me.picSchLookup.Name = "picSchLookup"
        Me.picSchLookup.Size = New System.Drawing.Size(20, 20)
        Me.picSchLookup.TabIndex = 79
        Me.picSchLookup.TabStop = False
        Me.picSchLookup.Tag = "cboProjectJob"
        '
        'txtProjJob
        '
        Me.txtProjJob.BackColor = System.Drawing.Color.LightGray
        Me.txtProjJob.Location = New System.Drawing.Point(94, 39)
        Me.txtProjJob.Name = "txtProjJob"
        Me.txtProjJob.ReadOnly = True
        Me.txtProjJob.Size = New System.Drawing.Size(330, 21)
        Me.txtProjJob.TabIndex = 1
        '
        'frmJCDrwSchPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(465, 128)
        Me.Controls.Add(Me.txtProjJob)
        Me.Controls.Add(Me.picSchLookup)
        Me.Controls.Add(Me.txtDrawNo)
        Me.Controls.Add(Me.lblDrawNo)
        Me.Controls.Add(Me.lblProjectJob)
        Me.Controls.Add(Me.cboReportsDest)
        Me.Controls.Add(Me.lblReportsDest)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmJCDrwSchPrint"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Print Draw Schedule"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSchLookup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDrawNo As System.Windows.Forms.Label
    Friend WithEvents lblProjectJob As System.Windows.Forms.Label
    Friend WithEvents cboReportsDest As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblReportsDest As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents txtDrawNo As System.Windows.Forms.TextBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents picSchLookup As System.Windows.Forms.PictureBox
    Friend WithEvents txtProjJob As System.Windows.Forms.TextBox

End Class
