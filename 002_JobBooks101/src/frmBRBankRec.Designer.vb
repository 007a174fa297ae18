<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBRBankRec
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblAccount = New System.Windows.Forms.Label
        Me.cboAccount = New Janus.Windows.GridEX.EditControls.MultiColumnCombo
        Me.lblCutOff = New System.Windows.Forms.Label
        Me.datpkrCutOff = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.lblChecks = New System.Windows.Forms.Label
        Me.grdEXChecks = New Janus.Windows.GridEX.GridEX
        Me.lblOtherTrans = New System.Windows.Forms.Label
        Me.grdEXOtherTrans = New Janus.Windows.GridEX.GridEX
        Me.lblDeposits = New System.Windows.Forms.Label
        Me.grdEXDeposits = New Janus.Windows.GridEX.GridEX
        Me.lblOpenBal = New System.Windows.Forms.Label
        Me.txtOpenBal = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblRecapDep = New System.Windows.Forms.Label
        Me.txtRecapDep = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblIntEarned = New System.Windows.Forms.Label
        Me.txtIntEarned = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblRecapChks = New System.Windows.Forms.Label
        Me.txtRecapChks = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblSvcChg = New System.Windows.Forms.Label
        Me.txtSvcChg = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        CType(Me.grdEXChecks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdEXOtherTrans, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdEXDeposits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblAccount
        '
        Me.lblAccount.AutoSize = True
        Me.lblAccount.Location = New System.Drawing.Point(12, 15)
        Me.lblAccount.Name = "lblAccount"
        Me.lblAccount.Text = "Account"
        '
        'cboAccount
        '
        Me.cboAccount.ComboStyle = Janus.Windows.GridEX.ComboStyle.DropDownList
        Me.cboAccount.Location = New System.Drawing.Point(110, 12)
        Me.cboAccount.Name = "cboAccount"
        Me.cboAccount.Size = New System.Drawing.Size(220, 21)
        Me.cboAccount.TabIndex = 1
        '
        'lblCutOff
        '
        Me.lblCutOff.AutoSize = True
        Me.lblCutOff.Location = New System.Drawing.Point(350, 15)
        Me.lblCutOff.Name = "lblCutOff"
        Me.lblCutOff.Text = "Cut-off Date"
        '
        'datpkrCutOff
        '
        Me.datpkrCutOff.Location = New System.Drawing.Point(440, 12)
        Me.datpkrCutOff.Name = "datpkrCutOff"
        Me.datpkrCutOff.Size = New System.Drawing.Size(110, 21)
        Me.datpkrCutOff.TabIndex = 3
        '
        'lblChecks
        '
        Me.lblChecks.AutoSize = True
        Me.lblChecks.Location = New System.Drawing.Point(12, 45)
        Me.lblChecks.Name = "lblChecks"
        Me.lblChecks.Text = "Outstanding Checks"
        '
        'grdEXChecks
        '
        Me.grdEXChecks.Location = New System.Drawing.Point(12, 63)
        Me.grdEXChecks.Name = "grdEXChecks"
        Me.grdEXChecks.Size = New System.Drawing.Size(370, 200)
        Me.grdEXChecks.TabIndex = 5
        '
        'lblOtherTrans
        '
        Me.lblOtherTrans.AutoSize = True
        Me.lblOtherTrans.Location = New System.Drawing.Point(392, 45)
        Me.lblOtherTrans.Name = "lblOtherTrans"
        Me.lblOtherTrans.Text = "Other Withdrawals"
        '
        'grdEXOtherTrans
        '
        Me.grdEXOtherTrans.Location = New System.Drawing.Point(392, 63)
        Me.grdEXOtherTrans.Name = "grdEXOtherTrans"
        Me.grdEXOtherTrans.Size = New System.Drawing.Size(370, 200)
        Me.grdEXOtherTrans.TabIndex = 7
        '
        'lblDeposits
        '
        Me.lblDeposits.AutoSize = True
        Me.lblDeposits.Location = New System.Drawing.Point(12, 275)
        Me.lblDeposits.Name = "lblDeposits"
        Me.lblDeposits.Text = "Deposits in Transit"
        '
        'grdEXDeposits
        '
        Me.grdEXDeposits.Location = New System.Drawing.Point(12, 293)
        Me.grdEXDeposits.Name = "grdEXDeposits"
        Me.grdEXDeposits.Size = New System.Drawing.Size(370, 200)
        Me.grdEXDeposits.TabIndex = 9
        '
        'lblOpenBal
        '
        Me.lblOpenBal.AutoSize = True
        Me.lblOpenBal.Location = New System.Drawing.Point(400, 296)
        Me.lblOpenBal.Name = "lblOpenBal"
        Me.lblOpenBal.Text = "Opening Balance"
        '
        'txtOpenBal
        '
        Me.txtOpenBal.DecimalDigits = 2
        Me.txtOpenBal.Location = New System.Drawing.Point(530, 293)
        Me.txtOpenBal.Name = "txtOpenBal"
        Me.txtOpenBal.Size = New System.Drawing.Size(120, 21)
        Me.txtOpenBal.TabIndex = 11
        Me.txtOpenBal.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblRecapDep
        '
        Me.lblRecapDep.AutoSize = True
        Me.lblRecapDep.Location = New System.Drawing.Point(400, 323)
        Me.lblRecapDep.Name = "lblRecapDep"
        Me.lblRecapDep.Text = "Deposits"
        '
        'txtRecapDep
        '
        Me.txtRecapDep.DecimalDigits = 2
        Me.txtRecapDep.ReadOnly = True
        Me.txtRecapDep.Location = New System.Drawing.Point(530, 320)
        Me.txtRecapDep.Name = "txtRecapDep"
        Me.txtRecapDep.Size = New System.Drawing.Size(120, 21)
        Me.txtRecapDep.TabIndex = 13
        Me.txtRecapDep.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblIntEarned
        '
        Me.lblIntEarned.AutoSize = True
        Me.lblIntEarned.Location = New System.Drawing.Point(400, 350)
        Me.lblIntEarned.Name = "lblIntEarned"
        Me.lblIntEarned.Text = "Interest Earned"
        '
        'txtIntEarned
        '
        Me.txtIntEarned.DecimalDigits = 2
        Me.txtIntEarned.Location = New System.Drawing.Point(530, 347)
        Me.txtIntEarned.Name = "txtIntEarned"
        Me.txtIntEarned.Size = New System.Drawing.Size(120, 21)
        Me.txtIntEarned.TabIndex = 15
        Me.txtIntEarned.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblRecapChks
        '
        Me.lblRecapChks.AutoSize = True
        Me.lblRecapChks.Location = New System.Drawing.Point(400, 377)
        Me.lblRecapChks.Name = "lblRecapChks"
        Me.lblRecapChks.Text = "Checks"
        '
        'txtRecapChks
        '
        Me.txtRecapChks.DecimalDigits = 2
        Me.txtRecapChks.ReadOnly = True
        Me.txtRecapChks.Location = New System.Drawing.Point(530, 374)
        Me.txtRecapChks.Name = "txtRecapChks"
        Me.txtRecapChks.Size = New System.Drawing.Size(120, 21)
        Me.txtRecapChks.TabIndex = 17
        Me.txtRecapChks.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblSvcChg
        '
        Me.lblSvcChg.AutoSize = True
        Me.lblSvcChg.Location = New System.Drawing.Point(400, 404)
        Me.lblSvcChg.Name = "lblSvcChg"
        Me.lblSvcChg.Text = "Service Charge"
        '
        'txtSvcChg
        '
        Me.txtSvcChg.DecimalDigits = 2
        Me.txtSvcChg.Location = New System.Drawing.Point(530, 401)
        Me.txtSvcChg.Name = "txtSvcChg"
        Me.txtSvcChg.Size = New System.Drawing.Size(120, 21)
        Me.txtSvcChg.TabIndex = 19
        Me.txtSvcChg.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(520, 505)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(85, 27)
        Me.btnClear.TabIndex = 20
        Me.btnClear.Text = "Clear &Items"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(611, 505)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 27)
        Me.btnPrint.TabIndex = 21
        Me.btnPrint.Text = "&Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(692, 505)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 27)
        Me.btnClose.TabIndex = 22
        Me.btnClose.Text = "&Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmBRBankRec
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(775, 545)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.txtSvcChg)
        Me.Controls.Add(Me.lblSvcChg)
        Me.Controls.Add(Me.txtRecapChks)
        Me.Controls.Add(Me.lblRecapChks)
        Me.Controls.Add(Me.txtIntEarned)
        Me.Controls.Add(Me.lblIntEarned)
        Me.Controls.Add(Me.txtRecapDep)
        Me.Controls.Add(Me.lblRecapDep)
        Me.Controls.Add(Me.txtOpenBal)
        Me.Controls.Add(Me.lblOpenBal)
        Me.Controls.Add(Me.grdEXDeposits)
        Me.Controls.Add(Me.lblDeposits)
        Me.Controls.Add(Me.grdEXOtherTrans)
        Me.Controls.Add(Me.lblOtherTrans)
        Me.Controls.Add(Me.grdEXChecks)
        Me.Controls.Add(Me.lblChecks)
        Me.Controls.Add(Me.datpkrCutOff)
        Me.Controls.Add(Me.lblCutOff)
        Me.Controls.Add(Me.cboAccount)
        Me.Controls.Add(Me.lblAccount)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBRBankRec"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Bank Reconciliation"
        CType(Me.grdEXChecks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdEXOtherTrans, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdEXDeposits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblAccount As System.Windows.Forms.Label
    Friend WithEvents cboAccount As Janus.Windows.GridEX.EditControls.MultiColumnCombo
    Friend WithEvents lblCutOff As System.Windows.Forms.Label
    Friend WithEvents datpkrCutOff As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents lblChecks As System.Windows.Forms.Label
    Friend WithEvents grdEXChecks As Janus.Windows.GridEX.GridEX
    Friend WithEvents lblOtherTrans As System.Windows.Forms.Label
    Friend WithEvents grdEXOtherTrans As Janus.Windows.GridEX.GridEX
    Friend WithEvents lblDeposits As System.Windows.Forms.Label
    Friend WithEvents grdEXDeposits As Janus.Windows.GridEX.GridEX
    Friend WithEvents lblOpenBal As System.Windows.Forms.Label
    Friend WithEvents txtOpenBal As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblRecapDep As System.Windows.Forms.Label
    Friend WithEvents txtRecapDep As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblIntEarned As System.Windows.Forms.Label
    Friend WithEvents txtIntEarned As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblRecapChks As System.Windows.Forms.Label
    Friend WithEvents txtRecapChks As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblSvcChg As System.Windows.Forms.Label
    Friend WithEvents txtSvcChg As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
