<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJCChgOrdersDetail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJCChgOrdersDetail))
        Me.lblProject = New System.Windows.Forms.Label
        Me.lblJob = New System.Windows.Forms.Label
        Me.lblCostPhase = New System.Windows.Forms.Label
        Me.lblCONumber = New System.Windows.Forms.Label
        Me.txtProject = New System.Windows.Forms.TextBox
        Me.txtJob = New System.Windows.Forms.TextBox
        Me.txtCostPhase = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtCONumber = New System.Windows.Forms.TextBox
        Me.UiTab1 = New Janus.Windows.UI.Tab.UITab
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage
        Me.txtEstNotes = New System.Windows.Forms.TextBox
        Me.txtEstQty = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtEstAmt = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.datpkrEstDate = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.lblEstNotes = New System.Windows.Forms.Label
        Me.lblEstQty = New System.Windows.Forms.Label
        Me.lblEstDate = New System.Windows.Forms.Label
        Me.lblEstAmt = New System.Windows.Forms.Label
        Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage
        Me.chkConReturned = New Janus.Windows.EditControls.UICheckBox
        Me.chkConSubmitted = New Janus.Windows.EditControls.UICheckBox
        Me.txtConNotes = New System.Windows.Forms.TextBox
        Me.txtConAmt = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.datpkrConDate = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.datpkrConSubmitted = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.datpkrConReturned = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.lblConNotes = New System.Windows.Forms.Label
        Me.lblConDate = New System.Windows.Forms.Label
        Me.lblConAmt = New System.Windows.Forms.Label
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.picPhaseLookup = New System.Windows.Forms.PictureBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.txtPhaseDesc = New System.Windows.Forms.TextBox
        Me.lblPhaseDesc = New System.Windows.Forms.Label
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTab1.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.UiTabPage2.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPhaseLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblProject
        '
        Me.lblProject.AutoSize = True
        Me.lblProject.Location = New System.Drawing.Point(10, 9)
        Me.lblProject.Name = "lblProject"
        Me.lblProject.Size = New System.Drawing.Size(45, 15)
        Me.lblProject.TabIndex = 5
        Me.lblProject.Text = "Project"
        '
        'lblJob
        '
        Me.lblJob.AutoSize = True
        Me.lblJob.Location = New System.Drawing.Point(231, 9)
        Me.lblJob.Name = "lblJob"
        Me.lblJob.Size = New System.Drawing.Size(27, 15)
        Me.lblJob.TabIndex = 6
        Me.lblJob.Text = "Job"
        '
        'lblCostPhase
        '
        Me.lblCostPhase.AutoSize = True
        Me.lblCostPhase.Location = New System.Drawing.Point(485, 9)
        Me.lblCostPhase.Name = "lblCostPhase"
        Me.lblCostPhase.Size = New System.Drawing.Size(72, 15)
        Me.lblCostPhase.TabIndex = 7
        Me.lblCostPhase.Text = "Cost Phase"
        '
        'lblCONumber
        '
        Me.lblCONumber.AutoSize = True
        Me.lblCONumber.Location = New System.Drawing.Point(10, 36)
        Me.lblCONumber.Name = "lblCONumber"
        Me.lblCONumber.Size = New System.Drawing.Size(73, 15)
        Me.lblCONumber.TabIndex = 8
        Me.lblCONumber.Text = "CO Number"
        '
        'txtProject
        '
        Me.txtProject.BackColor = System.Drawing.Color.LightGray
        Me.txtProject.Location = New System.Drawing.Point(61, 6)
        Me.txtProject.Name = "txtProject"
        Me.txtProject.ReadOnly = True
        Me.txtProject.Size = New System.Drawing.Size(164, 21)
        Me.txtProject.TabIndex = 9
        Me.txtProject.TabStop = False
        '
        'txtJob
        '
        Me.txtJob.BackColor = System.Drawing.Color.LightGray
        Me.txtJob.Location = New System.Drawing.Point(264, 6)
        Me.txtJob.Name = "txtJob"
        Me.txtJob.ReadOnly = True
        Me.txtJob.Size = New System.Drawing.Size(215, 21)
        Me.txtJob.TabIndex = 10
        Me.txtJob.TabStop = False
        '
        'txtCostPhase
        '
        Me.txtCostPhase.BackColor = System.Drawing.Color.White
        Me.txtCostPhase.DecimalDigits = 0
        Me.txtCostPhase.FormatString = "####0"
        Me.txtCostPhase.Location = New System.Drawing.Point(563, 5)
        Me.txtCostPhase.Name = "txtCostPhase"
        Me.txtCostPhase.Size = New System.Drawing.Size(60, 21)
        Me.txtCostPhase.TabIndex = 0
        Me.txtCostPhase.Text = "0"
        Me.txtCostPhase.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtCostPhase.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtCONumber
        '
        Me.txtCONumber.BackColor = System.Drawing.Color.LightGray
        Me.txtCONumber.Location = New System.Drawing.Point(89, 33)
        Me.txtCONumber.Name = "txtCONumber"
        Me.txtCONumber.ReadOnly = True
        Me.txtCONumber.Size = New System.Drawing.Size(136, 21)
        Me.txtCONumber.TabIndex = 12
        Me.txtCONumber.TabStop = False
        '
        'UiTab1
        '
        Me.UiTab1.BackColor = System.Drawing.Color.Transparent
        Me.UiTab1.Location = New System.Drawing.Point(12, 60)
        Me.UiTab1.Name = "UiTab1"
        Me.UiTab1.Size = New System.Drawing.Size(632, 263)
        Me.UiTab1.TabIndex = 1
        Me.UiTab1.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1, Me.UiTabPage2})
        Me.UiTab1.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.txtEstNotes)
        Me.UiTabPage1.Controls.Add(Me.txtEstQty)
        Me.UiTabPage1.Controls.Add(Me.txtEstAmt)
        Me.UiTabPage1.Controls.Add(Me.datpkrEstDate)
        Me.UiTabPage1.Controls.Add(Me.lblEstNotes)
        Me.UiTabPage1.Controls.Add(Me.lblEstQty)
        Me.UiTabPage1.Controls.Add(Me.lblEstDate)
        Me.UiTabPage1.Controls.Add(Me.lblEstAmt)
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 23)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.PanelFormatStyle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.UiTabPage1.Size = New System.Drawing.Size(630, 239)
        Me.UiTabPage1.StateStyles.FormatStyle.BackColor = System.Drawing.SystemColors.Control
        Me.UiTabPage1.TabStop = True
        Me.UiTabPage1.Text = "Estimated Cost Details"
        '
        'txtEstNotes
        '
        Me.txtEstNotes.Location = New System.Drawing.Point(76, 95)
        Me.txtEstNotes.Multiline = True
        Me.txtEstNotes.Name = "txtEstNotes"
        Me.txtEstNotes.Size = New System.Drawing.Size(510, 124)
        Me.txtEstNotes.TabIndex = 3
        '
        'txtEstQty
        '
        Me.txtEstQty.DecimalDigits = 2
        Me.txtEstQty.Location = New System.Drawing.Point(76, 68)
        Me.txtEstQty.MaxLength = 12
        Me.txtEstQty.Name = "txtEstQty"
        Me.txtEstQty.Size = New System.Drawing.Size(100, 21)
        Me.txtEstQty.TabIndex = 2
        Me.txtEstQty.Text = "0.00"
        Me.txtEstQty.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtEstQty.Value = 0
        Me.txtEstQty.ValueType = Janus.Windows.GridEX.NumericEditValueType.FourByteSignedInteger
        '
        'txtEstAmt
        '
        Me.txtEstAmt.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtEstAmt.Location = New System.Drawing.Point(76, 41)
        Me.txtEstAmt.MaxLength = 12
        Me.txtEstAmt.Name = "txtEstAmt"
        Me.txtEstAmt.Size = New System.Drawing.Size(100, 21)
        Me.txtEstAmt.TabIndex = 1
        Me.txtEstAmt.Text = "$0.00"
        Me.txtEstAmt.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtEstAmt.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'datpkrEstDate
        '
        Me.datpkrEstDate.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.datpkrEstDate.Location = New System.Drawing.Point(76, 14)
        Me.datpkrEstDate.Name = "datpkrEstDate"
        Me.datpkrEstDate.ShowNullButton = True
        Me.datpkrEstDate.Size = New System.Drawing.Size(100, 21)
        Me.datpkrEstDate.TabIndex = 0
        Me.datpkrEstDate.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'lblEstNotes
        '
        Me.lblEstNotes.AutoSize = True
        Me.lblEstNotes.BackColor = System.Drawing.Color.Transparent
        Me.lblEstNotes.Location = New System.Drawing.Point(30, 98)
        Me.lblEstNotes.Name = "lblEstNotes"
        Me.lblEstNotes.Size = New System.Drawing.Size(40, 15)
        Me.lblEstNotes.TabIndex = 12
        Me.lblEstNotes.Text = "Notes"
        '
        'lblEstQty
        '
        Me.lblEstQty.AutoSize = True
        Me.lblEstQty.BackColor = System.Drawing.Color.Transparent
        Me.lblEstQty.Location = New System.Drawing.Point(19, 72)
        Me.lblEstQty.Name = "lblEstQty"
        Me.lblEstQty.Size = New System.Drawing.Size(51, 15)
        Me.lblEstQty.TabIndex = 11
        Me.lblEstQty.Text = "Quantity"
        '
        'lblEstDate
        '
        Me.lblEstDate.AutoSize = True
        Me.lblEstDate.BackColor = System.Drawing.Color.Transparent
        Me.lblEstDate.Location = New System.Drawing.Point(37, 18)
        Me.lblEstDate.Name = "lblEstDate"
        Me.lblEstDate.Size = New System.Drawing.Size(33, 15)
        Me.lblEstDate.TabIndex = 10
        Me.lblEstDate.Text = "Date"
        '
        'lblEstAmt
        '
        Me.lblEstAmt.AutoSize = True
        Me.lblEstAmt.BackColor = System.Drawing.Color.Transparent
        Me.lblEstAmt.Location = New System.Drawing.Point(21, 45)
        Me.lblEstAmt.Name = "lblEstAmt"
        Me.lblEstAmt.Size = New System.Drawing.Size(49, 15)
        Me.lblEstAmt.TabIndex = 9
        Me.lblEstAmt.Text = "Amount"
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Controls.Add(Me.chkConReturned)
        Me.UiTabPage2.Controls.Add(Me.chkConSubmitted)
        Me.UiTabPage2.Controls.Add(Me.txtConNotes)
        Me.UiTabPage2.Controls.Add(Me.txtConAmt)
        Me.UiTabPage2.Controls.Add(Me.datpkrConDate)
        Me.UiTabPage2.Controls.Add(Me.datpkrConSubmitted)
        Me.UiTabPage2.Controls.Add(Me.datpkrConReturned)
        Me.UiTabPage2.Controls.Add(Me.lblConNotes)
        Me.UiTabPage2.Controls.Add(Me.lblConDate)
        Me.UiTabPage2.Controls.Add(Me.lblConAmt)
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 23)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.PanelFormatStyle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.UiTabPage2.Size = New System.Drawing.Size(630, 239)
        Me.UiTabPage2.StateStyles.FormatStyle.BackColor = System.Drawing.SystemColors.Control
        Me.UiTabPage2.TabStop = True
        Me.UiTabPage2.Text = "Contract/Sales Details"
        '
        'chkConReturned
        '
        Me.chkConReturned.BackColor = System.Drawing.Color.Transparent
        Me.chkConReturned.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkConReturned.Location = New System.Drawing.Point(221, 39)
        Me.chkConReturned.Name = "chkConReturned"
        Me.chkConReturned.Size = New System.Drawing.Size(78, 23)
        Me.chkConReturned.TabIndex = 4
        Me.chkConReturned.Text = "Returned"
        '
        'chkConSubmitted
        '
        Me.chkConSubmitted.BackColor = System.Drawing.Color.Transparent
        Me.chkConSubmitted.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkConSubmitted.Location = New System.Drawing.Point(221, 13)
        Me.chkConSubmitted.Name = "chkConSubmitted"
        Me.chkConSubmitted.Size = New System.Drawing.Size(78, 23)
        Me.chkConSubmitted.TabIndex = 2
        Me.chkConSubmitted.Text = "Submitted"
        '
        'txtConNotes
        '
        Me.txtConNotes.Location = New System.Drawing.Point(76, 68)
        Me.txtConNotes.Multiline = True
        Me.txtConNotes.Name = "txtConNotes"
        Me.txtConNotes.Size = New System.Drawing.Size(510, 124)
        Me.txtConNotes.TabIndex = 6
        '
        'txtConAmt
        '
        Me.txtConAmt.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtConAmt.Location = New System.Drawing.Point(76, 41)
        Me.txtConAmt.MaxLength = 12
        Me.txtConAmt.Name = "txtConAmt"
        Me.txtConAmt.Size = New System.Drawing.Size(100, 21)
        Me.txtConAmt.TabIndex = 1
        Me.txtConAmt.Text = "$0.00"
        Me.txtConAmt.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtConAmt.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'datpkrConDate
        '
        Me.datpkrConDate.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.datpkrConDate.Location = New System.Drawing.Point(76, 14)
        Me.datpkrConDate.Name = "datpkrConDate"
        Me.datpkrConDate.ShowNullButton = True
        Me.datpkrConDate.Size = New System.Drawing.Size(100, 21)
        Me.datpkrConDate.TabIndex = 0
        Me.datpkrConDate.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'datpkrConSubmitted
        '
        Me.datpkrConSubmitted.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.datpkrConSubmitted.Location = New System.Drawing.Point(305, 13)
        Me.datpkrConSubmitted.Name = "datpkrConSubmitted"
        Me.datpkrConSubmitted.ShowNullButton = True
        Me.datpkrConSubmitted.Size = New System.Drawing.Size(95, 21)
        Me.datpkrConSubmitted.TabIndex = 3
        Me.datpkrConSubmitted.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'datpkrConReturned
        '
        Me.datpkrConReturned.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.datpkrConReturned.Location = New System.Drawing.Point(305, 40)
        Me.datpkrConReturned.Name = "datpkrConReturned"
        Me.datpkrConReturned.ShowNullButton = True
        Me.datpkrConReturned.Size = New System.Drawing.Size(95, 21)
        Me.datpkrConReturned.TabIndex = 5
        Me.datpkrConReturned.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'lblConNotes
        '
        Me.lblConNotes.AutoSize = True
        Me.lblConNotes.BackColor = System.Drawing.Color.Transparent
        Me.lblConNotes.Location = New System.Drawing.Point(30, 71)
        Me.lblConNotes.Name = "lblConNotes"
        Me.lblConNotes.Size = New System.Drawing.Size(40, 15)
        Me.lblConNotes.TabIndex = 16
        Me.lblConNotes.Text = "Notes"
        '
        'lblConDate
        '
        Me.lblConDate.AutoSize = True
        Me.lblConDate.BackColor = System.Drawing.Color.Transparent
        Me.lblConDate.Location = New System.Drawing.Point(37, 18)
        Me.lblConDate.Name = "lblConDate"
        Me.lblConDate.Size = New System.Drawing.Size(33, 15)
        Me.lblConDate.TabIndex = 14
        Me.lblConDate.Text = "Date"
        '
        'lblConAmt
        '
        Me.lblConAmt.AutoSize = True
        Me.lblConAmt.BackColor = System.Drawing.Color.Transparent
        Me.lblConAmt.Location = New System.Drawing.Point(21, 45)
        Me.lblConAmt.Name = "lblConAmt"
        Me.lblConAmt.Size = New System.Drawing.Size(49, 15)
        Me.lblConAmt.TabIndex = 13
        Me.lblConAmt.Text = "Amount"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'picPhaseLookup
        '
        Me.picPhaseLookup.BackColor = System.Drawing.Color.Transparent
        Me.picPhaseLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picPhaseLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picPhaseLookup.Location = New System.Drawing.Point(624, 8)
        Me.picPhaseLookup.Name = "picPhaseLookup"
        Me.picPhaseLookup.Size = New System.Drawing.Size(20, 20)
        Me.picPhaseLookup.TabIndex = 42
        Me.picPhaseLookup.TabStop = False
        Me.picPhaseLookup.Tag = "txtCostPhase"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(570, 333)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = " &Cancel"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Image = CType(resources.GetObject("btnOK.Image"), System.Drawing.Image)
        Me.btnOK.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnOK.Location = New System.Drawing.Point(489, 333)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'txtPhaseDesc
        '
        Me.txtPhaseDesc.BackColor = System.Drawing.Color.LightGray
        Me.txtPhaseDesc.Location = New System.Drawing.Point(315, 33)
        Me.txtPhaseDesc.Name = "txtPhaseDesc"
        Me.txtPhaseDesc.ReadOnly = True
        Me.txtPhaseDesc.Size = New System.Drawing.Size(164, 21)
        Me.txtPhaseDesc.TabIndex = 43
        Me.txtPhaseDesc.TabStop = False
        '
        'lblPhaseDesc
        '
        Me.lblPhaseDesc.AutoSize = True
        Me.lblPhaseDesc.Location = New System.Drawing.Point(231, 36)
        Me.lblPhaseDesc.Name = "lblPhaseDesc"
        Me.lblPhaseDesc.Size = New System.Drawing.Size(78, 15)
        Me.lblPhaseDesc.TabIndex = 44
        Me.lblPhaseDesc.Text = "Phase Desc."
        '
        'frmJCChgOrdersDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(657, 372)
        Me.Controls.Add(Me.lblPhaseDesc)
        Me.Controls.Add(Me.txtPhaseDesc)
        Me.Controls.Add(Me.picPhaseLookup)
        Me.Controls.Add(Me.UiTab1)
        Me.Controls.Add(Me.txtCONumber)
        Me.Controls.Add(Me.txtCostPhase)
        Me.Controls.Add(Me.txtJob)
        Me.Controls.Add(Me.txtProject)
        Me.Controls.Add(Me.lblCONumber)
        Me.Controls.Add(Me.lblCostPhase)
        Me.Controls.Add(Me.lblJob)
        Me.Controls.Add(Me.lblProject)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmJCChgOrdersDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Change Order Detail"
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTab1.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPhaseLookup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblProject As System.Windows.Forms.Label
    Friend WithEvents lblJob As System.Windows.Forms.Label
    Friend WithEvents lblCostPhase As System.Windows.Forms.Label
    Friend WithEvents lblCONumber As System.Windows.Forms.Label
    Friend WithEvents txtProject As System.Windows.Forms.TextBox
    Friend WithEvents txtJob As System.Windows.Forms.TextBox
    Friend WithEvents txtCostPhase As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtCONumber As System.Windows.Forms.TextBox
    Friend WithEvents UiTab1 As Janus.Windows.UI.Tab.UITab
    Friend WithEvents UiTabPage1 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage2 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents lblEstNotes As System.Windows.Forms.Label
    Friend WithEvents lblEstQty As System.Windows.Forms.Label
    Friend WithEvents lblEstDate As System.Windows.Forms.Label
    Friend WithEvents lblEstAmt As System.Windows.Forms.Label
    Friend WithEvents txtEstNotes As System.Windows.Forms.TextBox
    Friend WithEvents txtEstQty As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtEstAmt As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents datpkrEstDate As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents txtConNotes As System.Windows.Forms.TextBox
    Friend WithEvents txtConAmt As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents datpkrConDate As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents datpkrConSubmitted As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents datpkrConReturned As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents lblConNotes As System.Windows.Forms.Label
    Friend WithEvents lblConDate As System.Windows.Forms.Label
    Friend WithEvents lblConAmt As System.Windows.Forms.Label
    Friend WithEvents chkConSubmitted As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkConReturned As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents picPhaseLookup As System.Windows.Forms.PictureBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents lblPhaseDesc As System.Windows.Forms.Label
    Friend WithEvents txtPhaseDesc As System.Windows.Forms.TextBox
End Class
