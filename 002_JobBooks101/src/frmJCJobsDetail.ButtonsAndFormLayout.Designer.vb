Imports Janus.Windows.GridEX.EditControls
Imports Janus.Windows.GridEX
Partial Public Class frmJCJobsDetail
    Inherits System.Windows.Forms.Form

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJCJobsDetail))
        '
        'txtJTDJobName
        '
        Me.txtJTDJobName.Location = New System.Drawing.Point(447, 20)
        Me.txtJTDJobName.Name = "txtJTDJobName"
        Me.txtJTDJobName.ReadOnly = True
        Me.txtJTDJobName.Size = New System.Drawing.Size(219, 21)
        Me.txtJTDJobName.TabIndex = 93
        Me.txtJTDJobName.TabStop = False
        '
        'txtJTDJobNo
        '
        Me.txtJTDJobNo.BackColor = System.Drawing.Color.LightGray
        Me.txtJTDJobNo.Location = New System.Drawing.Point(300, 20)
        Me.txtJTDJobNo.Name = "txtJTDJobNo"
        Me.txtJTDJobNo.ReadOnly = True
        Me.txtJTDJobNo.Size = New System.Drawing.Size(71, 21)
        Me.txtJTDJobNo.TabIndex = 92
        Me.txtJTDJobNo.TabStop = False
        '
        'txtJTDProj
        '
        Me.txtJTDProj.BackColor = System.Drawing.Color.LightGray
        Me.txtJTDProj.Location = New System.Drawing.Point(74, 20)
        Me.txtJTDProj.Name = "txtJTDProj"
        Me.txtJTDProj.ReadOnly = True
        Me.txtJTDProj.Size = New System.Drawing.Size(165, 21)
        Me.txtJTDProj.TabIndex = 91
        Me.txtJTDProj.TabStop = False
        '
        'lblJTDJobName
        '
        Me.lblJTDJobName.AutoSize = True
        Me.lblJTDJobName.BackColor = System.Drawing.Color.Transparent
        Me.lblJTDJobName.Location = New System.Drawing.Point(377, 23)
        Me.lblJTDJobName.Name = "lblJTDJobName"
        Me.lblJTDJobName.Size = New System.Drawing.Size(64, 15)
        Me.lblJTDJobName.TabIndex = 90
        Me.lblJTDJobName.Text = "Job Name"
        '
        'lblJTDJobNo
        '
        Me.lblJTDJobNo.AutoSize = True
        Me.lblJTDJobNo.BackColor = System.Drawing.Color.Transparent
        Me.lblJTDJobNo.Location = New System.Drawing.Point(245, 23)
        Me.lblJTDJobNo.Name = "lblJTDJobNo"
        Me.lblJTDJobNo.Size = New System.Drawing.Size(49, 15)
        Me.lblJTDJobNo.TabIndex = 89
        Me.lblJTDJobNo.Text = "Job No."
        '
        'lblJTDProj
        '
        Me.lblJTDProj.AutoSize = True
        Me.lblJTDProj.BackColor = System.Drawing.Color.Transparent
        Me.lblJTDProj.Location = New System.Drawing.Point(23, 23)
        Me.lblJTDProj.Name = "lblJTDProj"
        Me.lblJTDProj.Size = New System.Drawing.Size(45, 15)
        Me.lblJTDProj.TabIndex = 88
        Me.lblJTDProj.Text = "Project"
        '
        'txtARRetainage
        '
        Me.txtARRetainage.Location = New System.Drawing.Point(164, 108)
        Me.txtARRetainage.Mask = "###-###-#####"
        Me.txtARRetainage.Name = "txtARRetainage"
        Me.txtARRetainage.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtARRetainage.Size = New System.Drawing.Size(100, 20)
        Me.txtARRetainage.TabIndex = 3
        '
        'txtARSalesTaxAcct
        '
        Me.txtARSalesTaxAcct.Location = New System.Drawing.Point(164, 81)
        Me.txtARSalesTaxAcct.Mask = "###-###-#####"
        Me.txtARSalesTaxAcct.Name = "txtARSalesTaxAcct"
        Me.txtARSalesTaxAcct.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtARSalesTaxAcct.Size = New System.Drawing.Size(100, 20)
        Me.txtARSalesTaxAcct.TabIndex = 2
        '
        'txtStartInvNo
        '
        Me.txtStartInvNo.DecimalDigits = 0
        Me.txtStartInvNo.Location = New System.Drawing.Point(164, 27)
        Me.txtStartInvNo.MaxLength = 32767
        Me.txtStartInvNo.Name = "txtStartInvNo"
        Me.txtStartInvNo.Size = New System.Drawing.Size(45, 20)
        Me.txtStartInvNo.TabIndex = 0
        Me.txtStartInvNo.Text = "0"
        Me.txtStartInvNo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtNoInvCopies
        '
        Me.txtNoInvCopies.DecimalDigits = 0
        Me.txtNoInvCopies.Location = New System.Drawing.Point(164, 54)
        Me.txtNoInvCopies.MaxLength = 1
        Me.txtNoInvCopies.Name = "txtNoInvCopies"
        Me.txtNoInvCopies.Size = New System.Drawing.Size(45, 20)
        Me.txtNoInvCopies.TabIndex = 1
        Me.txtNoInvCopies.Text = "0"
        Me.txtNoInvCopies.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblStartInvNo
        '
        Me.lblStartInvNo.AutoSize = True
        Me.lblStartInvNo.BackColor = System.Drawing.Color.Transparent
        Me.lblStartInvNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartInvNo.Location = New System.Drawing.Point(46, 31)
        Me.lblStartInvNo.Name = "lblStartInvNo"
        Me.lblStartInvNo.Size = New System.Drawing.Size(112, 15)
        Me.lblStartInvNo.TabIndex = 59
        Me.lblStartInvNo.Text = "Starting Invoice No."
        '
        'lblARRetainage
        '
        Me.lblARRetainage.AutoSize = True
        Me.lblARRetainage.BackColor = System.Drawing.Color.Transparent
        Me.lblARRetainage.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblARRetainage.Location = New System.Drawing.Point(60, 112)
        Me.lblARRetainage.Name = "lblARRetainage"
        Me.lblARRetainage.Size = New System.Drawing.Size(98, 15)
        Me.lblARRetainage.TabIndex = 58
        Me.lblARRetainage.Text = "Retainage Billed"
        '
        'lblNoInvCopies
        '
        Me.lblNoInvCopies.AutoSize = True
        Me.lblNoInvCopies.BackColor = System.Drawing.Color.Transparent
        Me.lblNoInvCopies.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoInvCopies.Location = New System.Drawing.Point(35, 58)
        Me.lblNoInvCopies.Name = "lblNoInvCopies"
        Me.lblNoInvCopies.Size = New System.Drawing.Size(123, 15)
        Me.lblNoInvCopies.TabIndex = 57
        Me.lblNoInvCopies.Text = "No. of Invoice Copies"
        '
        'lblARSalesTaxAcct
        '
        Me.lblARSalesTaxAcct.AutoSize = True
        Me.lblARSalesTaxAcct.BackColor = System.Drawing.Color.Transparent
        Me.lblARSalesTaxAcct.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblARSalesTaxAcct.Location = New System.Drawing.Point(50, 85)
        Me.lblARSalesTaxAcct.Name = "lblARSalesTaxAcct"
        Me.lblARSalesTaxAcct.Size = New System.Drawing.Size(108, 15)
        Me.lblARSalesTaxAcct.TabIndex = 56
        Me.lblARSalesTaxAcct.Text = "Sales Tax G/L Acct"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(623, 416)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 2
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
        Me.btnOK.Location = New System.Drawing.Point(542, 416)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnCloseJob
        '
        Me.btnCloseJob.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCloseJob.BackColor = System.Drawing.Color.Red
        Me.btnCloseJob.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCloseJob.ForeColor = System.Drawing.Color.White
        Me.btnCloseJob.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCloseJob.Location = New System.Drawing.Point(12, 416)
        Me.btnCloseJob.Name = "btnCloseJob"
        Me.btnCloseJob.Size = New System.Drawing.Size(93, 27)
        Me.btnCloseJob.TabIndex = 3
        Me.btnCloseJob.Text = "C&lose Job"
        Me.btnCloseJob.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCloseJob.UseVisualStyleBackColor = False
        '
        'frmJCJobsDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(710, 455)
        Me.Controls.Add(Me.btnCloseJob)
        Me.Controls.Add(Me.UiTab1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmJCJobsDetail"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Job Detail"
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTab1.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        CType(Me.cboDept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picProjLookup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        CType(Me.cboAddrCounty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAddrState, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage3.ResumeLayout(False)
        Me.UiTabPage3.PerformLayout()
        Me.UiTabPage4.ResumeLayout(False)
        Me.UiTabPage4.PerformLayout()
        Me.gboxComments.ResumeLayout(False)
        Me.gboxComments.PerformLayout()
        Me.gboxOverhead.ResumeLayout(False)
        Me.gboxOverhead.PerformLayout()
        Me.gboxContract.ResumeLayout(False)
        Me.gboxContract.PerformLayout()
        Me.UiTabPage5.ResumeLayout(False)
        Me.UiTabPage5.PerformLayout()
        Me.UiTabPage6.ResumeLayout(False)
        Me.UiTabPage6.PerformLayout()
        Me.gboxVariance.ResumeLayout(False)
        Me.gboxVariance.PerformLayout()
        Me.gboxJTDBreakDown.ResumeLayout(False)
        Me.gboxJTDBreakDown.PerformLayout()
        Me.gboxJTDCosts.ResumeLayout(False)
        Me.gboxJTDCosts.PerformLayout()
        Me.gboxLoanDetails.ResumeLayout(False)
        Me.gboxLoanDetails.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
