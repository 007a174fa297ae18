Partial Class frmJCJobsDetail
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem9 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem10 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem11 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem12 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem13 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem14 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem15 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem16 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem17 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem18 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem19 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem20 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem21 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem22 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Me.lblAddrZip.BackColor = System.Drawing.Color.Transparent
        Me.lblAddrZip.Location = New System.Drawing.Point(99, 199)
        Me.lblAddrZip.Name = "lblAddrZip"
        Me.lblAddrZip.Size = New System.Drawing.Size(24, 15)
        Me.lblAddrZip.TabIndex = 67
        Me.lblAddrZip.Text = "Zip"
        Me.lblAddrState.AutoSize = True
        Me.lblAddrState.BackColor = System.Drawing.Color.Transparent
        Me.lblAddrState.Location = New System.Drawing.Point(88, 171)
        Me.lblAddrState.Name = "lblAddrState"
        Me.lblAddrState.Size = New System.Drawing.Size(35, 15)
        Me.lblAddrState.TabIndex = 66
        Me.lblAddrState.Text = "State"
        Me.lblAddrCity.AutoSize = True
        Me.lblAddrCity.BackColor = System.Drawing.Color.Transparent
        Me.lblAddrCity.Location = New System.Drawing.Point(96, 144)
        Me.lblAddrCity.Name = "lblAddrCity"
        Me.lblAddrCity.Size = New System.Drawing.Size(27, 15)
        Me.lblAddrCity.TabIndex = 65
        Me.lblAddrCity.Text = "City"
        Me.lblAddress3.AutoSize = True
        Me.lblAddress3.BackColor = System.Drawing.Color.Transparent
        Me.lblAddress3.Location = New System.Drawing.Point(60, 118)
        Me.lblAddress3.Name = "lblAddress3"
        Me.lblAddress3.Size = New System.Drawing.Size(63, 15)
        Me.lblAddress3.TabIndex = 64
        Me.lblAddress3.Text = "Address 3"
        Me.lblAddrPhone.AutoSize = True
        Me.lblAddrPhone.BackColor = System.Drawing.Color.Transparent
        Me.lblAddrPhone.Location = New System.Drawing.Point(376, 118)
        Me.lblAddrPhone.Name = "lblAddrPhone"
        Me.lblAddrPhone.Size = New System.Drawing.Size(65, 15)
        Me.lblAddrPhone.TabIndex = 63
        Me.lblAddrPhone.Text = "Phone No."
        Me.lblAddrFax.AutoSize = True
        Me.lblAddrFax.BackColor = System.Drawing.Color.Transparent
        Me.lblAddrFax.Location = New System.Drawing.Point(393, 145)
        Me.lblAddrFax.Name = "lblAddrFax"
        Me.lblAddrFax.Size = New System.Drawing.Size(48, 15)
        Me.lblAddrFax.TabIndex = 62
        Me.lblAddrFax.Text = "Fax No."
        Me.txtAddrPrimary.Location = New System.Drawing.Point(447, 60)
        Me.txtAddrPrimary.MaxLength = 30
        Me.txtAddrPrimary.Name = "txtAddrPrimary"
        Me.txtAddrPrimary.Size = New System.Drawing.Size(202, 21)
        Me.txtAddrPrimary.TabIndex = 7
        Me.txtAddrSecondary.Location = New System.Drawing.Point(447, 87)
        Me.txtAddrSecondary.MaxLength = 30
        Me.txtAddrSecondary.Name = "txtAddrSecondary"
        Me.txtAddrSecondary.Size = New System.Drawing.Size(202, 21)
        Me.txtAddrSecondary.TabIndex = 8
        Me.txtAddress2.Location = New System.Drawing.Point(129, 87)
        Me.txtAddress2.MaxLength = 50
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Size = New System.Drawing.Size(202, 21)
        Me.txtAddress2.TabIndex = 1
        Me.txtAddress1.Location = New System.Drawing.Point(129, 60)
        Me.txtAddress1.MaxLength = 50
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Size = New System.Drawing.Size(202, 21)
        Me.txtAddress1.TabIndex = 0
        Me.lblAddress1.AutoSize = True
        Me.lblAddress1.BackColor = System.Drawing.Color.Transparent
        Me.lblAddress1.Location = New System.Drawing.Point(60, 63)
        Me.lblAddress1.Name = "lblAddress1"
        Me.lblAddress1.Size = New System.Drawing.Size(63, 15)
        Me.lblAddress1.TabIndex = 49
        Me.lblAddress1.Text = "Address 1"
        Me.lblAddress2.AutoSize = True
        Me.lblAddress2.BackColor = System.Drawing.Color.Transparent
        Me.lblAddress2.Location = New System.Drawing.Point(60, 90)
        Me.lblAddress2.Name = "lblAddress2"
        Me.lblAddress2.Size = New System.Drawing.Size(63, 15)
        Me.lblAddress2.TabIndex = 48
        Me.lblAddress2.Text = "Address 2"
        Me.lblAddrPrimary.AutoSize = True
        Me.lblAddrPrimary.BackColor = System.Drawing.Color.Transparent
        Me.lblAddrPrimary.Location = New System.Drawing.Point(347, 63)
        Me.lblAddrPrimary.Name = "lblAddrPrimary"
        Me.lblAddrPrimary.Size = New System.Drawing.Size(94, 15)
        Me.lblAddrPrimary.TabIndex = 47
        Me.lblAddrPrimary.Text = "Primary Contact"
        Me.lblAddrSecondary.AutoSize = True
        Me.lblAddrSecondary.BackColor = System.Drawing.Color.Transparent
        Me.lblAddrSecondary.Location = New System.Drawing.Point(365, 90)
        Me.lblAddrSecondary.Name = "lblAddrSecondary"
        Me.lblAddrSecondary.Size = New System.Drawing.Size(76, 15)
        Me.lblAddrSecondary.TabIndex = 46
        Me.lblAddrSecondary.Text = "Sec. Contact"
        Me.txtAddrJobName.BackColor = System.Drawing.Color.LightGray
        Me.txtAddrJobName.Location = New System.Drawing.Point(447, 20)
        Me.txtAddrJobName.Name = "txtAddrJobName"
        Me.txtAddrJobName.ReadOnly = True
        Me.txtAddrJobName.Size = New System.Drawing.Size(219, 21)
        Me.txtAddrJobName.TabIndex = 45
        Me.txtAddrJobName.TabStop = False
        Me.txtAddrJobNo.BackColor = System.Drawing.Color.LightGray
        Me.txtAddrJobNo.Location = New System.Drawing.Point(300, 20)
        Me.txtAddrJobNo.Name = "txtAddrJobNo"
        Me.txtAddrJobNo.ReadOnly = True
        Me.txtAddrJobNo.Size = New System.Drawing.Size(71, 21)
        Me.txtAddrJobNo.TabIndex = 43
        Me.txtAddrJobNo.TabStop = False
        Me.txtAddrProj.BackColor = System.Drawing.Color.LightGray
        Me.txtAddrProj.Location = New System.Drawing.Point(74, 20)
        Me.txtAddrProj.Name = "txtAddrProj"
        Me.txtAddrProj.ReadOnly = True
        Me.txtAddrProj.Size = New System.Drawing.Size(165, 21)
        Me.txtAddrProj.TabIndex = 0
        Me.txtAddrProj.TabStop = False
        Me.lblAddrJobName.AutoSize = True
        Me.lblAddrJobName.BackColor = System.Drawing.Color.Transparent
        Me.lblAddrJobName.Location = New System.Drawing.Point(377, 23)
        Me.lblAddrJobName.Name = "lblAddrJobName"
        Me.lblAddrJobName.Size = New System.Drawing.Size(64, 15)
        Me.lblAddrJobName.TabIndex = 7
        Me.lblAddrJobName.Text = "Job Name"
        Me.lblAddrJobNo.AutoSize = True
        Me.lblAddrJobNo.BackColor = System.Drawing.Color.Transparent
        Me.lblAddrJobNo.Location = New System.Drawing.Point(245, 23)
        Me.lblAddrJobNo.Name = "lblAddrJobNo"
        Me.lblAddrJobNo.Size = New System.Drawing.Size(49, 15)
        Me.lblAddrJobNo.TabIndex = 5
        Me.lblAddrJobNo.Text = "Job No."
        Me.lblAddrProj.AutoSize = True
        Me.lblAddrProj.BackColor = System.Drawing.Color.Transparent
        Me.lblAddrProj.Location = New System.Drawing.Point(23, 23)
        Me.lblAddrProj.Name = "lblAddrProj"
        Me.lblAddrProj.Size = New System.Drawing.Size(45, 15)
        Me.lblAddrProj.TabIndex = 4
        Me.lblAddrProj.Text = "Project"
        Me.UiTabPage3.Controls.Add(Me.lblSuprPmtStage)
        Me.UiTabPage3.Controls.Add(Me.lblSuprBldStage)
        Me.UiTabPage3.Controls.Add(Me.lblSuprPermitNo)
        Me.UiTabPage3.Controls.Add(Me.lblSuprCompletion)
        Me.UiTabPage3.Controls.Add(Me.lblSuprDueDate)
        Me.UiTabPage3.Controls.Add(Me.lblSuprJobStart)
        Me.UiTabPage3.Controls.Add(Me.lblSuprBldRisk)
        Me.UiTabPage3.Controls.Add(Me.lblSuprPOPkg)
        Me.UiTabPage3.Controls.Add(Me.txtSuprPermitNo)
        Me.UiTabPage3.Controls.Add(Me.datpkrSuprBldRisk)
        Me.UiTabPage3.Controls.Add(Me.datpkrSuprPOPkg)
        Me.UiTabPage3.Controls.Add(Me.datpkrSuprCompletion)
        Me.UiTabPage3.Controls.Add(Me.datpkrSuprDueDate)
        Me.UiTabPage3.Controls.Add(Me.datpkrSuprJobStart)
        Me.UiTabPage3.Controls.Add(Me.cboSuprBldStage)
        Me.UiTabPage3.Controls.Add(Me.cboSuprPmtStage)
        Me.UiTabPage3.Controls.Add(Me.txtSuprProjMgr)
        Me.UiTabPage3.Controls.Add(Me.txtSuprProjMgrInit)
        Me.UiTabPage3.Controls.Add(Me.txtSuprSuprInit)
        Me.UiTabPage3.Controls.Add(Me.txtSuprJobSupr)
        Me.UiTabPage3.Controls.Add(Me.lblSuprJobSupr)
        Me.UiTabPage3.Controls.Add(Me.lblSuprSuprInit)
        Me.UiTabPage3.Controls.Add(Me.lblSuprProjMgr)
        Me.UiTabPage3.Controls.Add(Me.lblSuprProjMgrInit)
        Me.UiTabPage3.Controls.Add(Me.txtSuprJobName)
        Me.UiTabPage3.Controls.Add(Me.txtSuprJobNo)
        Me.UiTabPage3.Controls.Add(Me.txtSuprProj)
        Me.UiTabPage3.Controls.Add(Me.lblSuprJobName)
        Me.UiTabPage3.Controls.Add(Me.lblSuprJobNo)
        Me.UiTabPage3.Controls.Add(Me.lblSuprProj)
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 23)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.PanelFormatStyle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.UiTabPage3.Size = New System.Drawing.Size(684, 374)
        Me.UiTabPage3.StateStyles.FormatStyle.BackColor = System.Drawing.SystemColors.Control
        Me.UiTabPage3.TabStop = True
        Me.UiTabPage3.Text = "&Supervisor"
        Me.lblSuprPmtStage.AutoSize = True
        Me.lblSuprPmtStage.BackColor = System.Drawing.Color.Transparent
        Me.lblSuprPmtStage.Location = New System.Drawing.Point(45, 234)
        Me.lblSuprPmtStage.Name = "lblSuprPmtStage"
        Me.lblSuprPmtStage.Size = New System.Drawing.Size(78, 15)
        Me.lblSuprPmtStage.TabIndex = 99
        Me.lblSuprPmtStage.Text = "Permit Stage"
        Me.lblSuprBldStage.AutoSize = True
        Me.lblSuprBldStage.BackColor = System.Drawing.Color.Transparent
        Me.lblSuprBldStage.Location = New System.Drawing.Point(53, 261)
        Me.lblSuprBldStage.Name = "lblSuprBldStage"
        Me.lblSuprBldStage.Size = New System.Drawing.Size(70, 15)
        Me.lblSuprBldStage.TabIndex = 98
        Me.lblSuprBldStage.Text = "Build Stage"
        Me.lblSuprPermitNo.AutoSize = True
        Me.lblSuprPermitNo.BackColor = System.Drawing.Color.Transparent
        Me.lblSuprPermitNo.Location = New System.Drawing.Point(32, 206)
        Me.lblSuprPermitNo.Name = "lblSuprPermitNo"
        Me.lblSuprPermitNo.Size = New System.Drawing.Size(91, 15)
        Me.lblSuprPermitNo.TabIndex = 97
        Me.lblSuprPermitNo.Text = "Permit Number"
        Me.lblSuprCompletion.AutoSize = True
        Me.lblSuprCompletion.BackColor = System.Drawing.Color.Transparent
        Me.lblSuprCompletion.Location = New System.Drawing.Point(16, 180)
        Me.lblSuprCompletion.Name = "lblSuprCompletion"
        Me.lblSuprCompletion.Size = New System.Drawing.Size(107, 15)
        Me.lblSuprCompletion.TabIndex = 96
        Me.lblSuprCompletion.Text = "Actual Completion"
        Me.lblSuprDueDate.AutoSize = True
        Me.lblSuprDueDate.BackColor = System.Drawing.Color.Transparent
        Me.lblSuprDueDate.Location = New System.Drawing.Point(64, 153)
        Me.lblSuprDueDate.Name = "lblSuprDueDate"
        Me.lblSuprDueDate.Size = New System.Drawing.Size(59, 15)
        Me.lblSuprDueDate.TabIndex = 95
        Me.lblSuprDueDate.Text = "Due Date"
        Me.lblSuprJobStart.AutoSize = True
        Me.lblSuprJobStart.BackColor = System.Drawing.Color.Transparent
        Me.lblSuprJobStart.Location = New System.Drawing.Point(39, 126)
        Me.lblSuprJobStart.Name = "lblSuprJobStart"
        Me.lblSuprJobStart.Size = New System.Drawing.Size(84, 15)
        Me.lblSuprJobStart.TabIndex = 94
        Me.lblSuprJobStart.Text = "Job Start Date"
        Me.lblSuprBldRisk.AutoSize = True
        Me.lblSuprBldRisk.BackColor = System.Drawing.Color.Transparent
        Me.lblSuprBldRisk.Location = New System.Drawing.Point(360, 126)
        Me.lblSuprBldRisk.Name = "lblSuprBldRisk"
        Me.lblSuprBldRisk.Size = New System.Drawing.Size(81, 15)
        Me.lblSuprBldRisk.TabIndex = 93
        Me.lblSuprBldRisk.Text = "Builders Risk"
        Me.lblSuprPOPkg.AutoSize = True
        Me.lblSuprPOPkg.BackColor = System.Drawing.Color.Transparent
        Me.lblSuprPOPkg.Location = New System.Drawing.Point(366, 153)
        Me.lblSuprPOPkg.Name = "lblSuprPOPkg"
        Me.lblSuprPOPkg.Size = New System.Drawing.Size(75, 15)
        Me.lblSuprPOPkg.TabIndex = 92
        Me.lblSuprPOPkg.Text = "PO Package"
        Me.txtSuprPermitNo.Location = New System.Drawing.Point(129, 203)
        Me.txtSuprPermitNo.MaxLength = 30
        Me.txtSuprPermitNo.Name = "txtSuprPermitNo"
        Me.txtSuprPermitNo.Size = New System.Drawing.Size(202, 21)
        Me.txtSuprPermitNo.TabIndex = 5
        Me.datpkrSuprBldRisk.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.datpkrSuprBldRisk.Location = New System.Drawing.Point(447, 122)
        Me.datpkrSuprBldRisk.Name = "datpkrSuprBldRisk"
        Me.datpkrSuprBldRisk.ShowNullButton = True
        Me.datpkrSuprBldRisk.Size = New System.Drawing.Size(94, 21)
        Me.datpkrSuprBldRisk.TabIndex = 10
        Me.datpkrSuprBldRisk.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.datpkrSuprPOPkg.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.datpkrSuprPOPkg.Location = New System.Drawing.Point(447, 149)
        Me.datpkrSuprPOPkg.Name = "datpkrSuprPOPkg"
        Me.datpkrSuprPOPkg.ShowNullButton = True
        Me.datpkrSuprPOPkg.Size = New System.Drawing.Size(94, 21)
        Me.datpkrSuprPOPkg.TabIndex = 11
        Me.datpkrSuprPOPkg.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.datpkrSuprCompletion.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.datpkrSuprCompletion.Location = New System.Drawing.Point(129, 176)
        Me.datpkrSuprCompletion.Name = "datpkrSuprCompletion"
        Me.datpkrSuprCompletion.ShowNullButton = True
        Me.datpkrSuprCompletion.Size = New System.Drawing.Size(94, 21)
        Me.datpkrSuprCompletion.TabIndex = 4
        Me.datpkrSuprCompletion.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.datpkrSuprDueDate.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.datpkrSuprDueDate.Location = New System.Drawing.Point(129, 149)
        Me.datpkrSuprDueDate.Name = "datpkrSuprDueDate"
        Me.datpkrSuprDueDate.ShowNullButton = True
        Me.datpkrSuprDueDate.Size = New System.Drawing.Size(94, 21)
        Me.datpkrSuprDueDate.TabIndex = 3
        Me.datpkrSuprDueDate.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.datpkrSuprJobStart.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.datpkrSuprJobStart.Location = New System.Drawing.Point(129, 122)
        Me.datpkrSuprJobStart.Name = "datpkrSuprJobStart"
        Me.datpkrSuprJobStart.ShowNullButton = True
        Me.datpkrSuprJobStart.Size = New System.Drawing.Size(94, 21)
        Me.datpkrSuprJobStart.TabIndex = 2
        Me.datpkrSuprJobStart.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.cboSuprBldStage.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = "1-Lot"
        UiComboBoxItem1.Value = "1-Lot"
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "2-Foundation"
        UiComboBoxItem2.Value = "2-Foundation"
        UiComboBoxItem3.FormatStyle.Alpha = 0
        UiComboBoxItem3.IsSeparator = False
        UiComboBoxItem3.Text = "3-Frame"
        UiComboBoxItem3.Value = "3-Frame"
        UiComboBoxItem4.FormatStyle.Alpha = 0
        UiComboBoxItem4.IsSeparator = False
        UiComboBoxItem4.Text = "4-Mech/Dry-In"
        UiComboBoxItem4.Value = "4-Mech/Dry-In"
        UiComboBoxItem5.FormatStyle.Alpha = 0
        UiComboBoxItem5.IsSeparator = False
        UiComboBoxItem5.Text = "5-Sheetrock"
        UiComboBoxItem5.Value = "5-Sheetrock"
        UiComboBoxItem6.FormatStyle.Alpha = 0
        UiComboBoxItem6.IsSeparator = False
        UiComboBoxItem6.Text = "6-Cabs/Trim/Paint"
        UiComboBoxItem6.Value = "6-Cabs/Trim/Paint"
        UiComboBoxItem7.FormatStyle.Alpha = 0
        UiComboBoxItem7.IsSeparator = False
        UiComboBoxItem7.Text = "7-Vinyl/Hdwds/Lock-Out"
        UiComboBoxItem7.Value = "7-Vinyl/Hdwds/Lock-Out"
        UiComboBoxItem8.FormatStyle.Alpha = 0
        UiComboBoxItem8.IsSeparator = False
        UiComboBoxItem8.Text = "8-Mech.Trim"
        UiComboBoxItem8.Value = "8-Mech.Trim"
        UiComboBoxItem9.FormatStyle.Alpha = 0
        UiComboBoxItem9.IsSeparator = False
        UiComboBoxItem9.Text = "9-Driveway/Landscape"
        UiComboBoxItem9.Value = "9-Driveway/Landscape"
        UiComboBoxItem10.FormatStyle.Alpha = 0
        UiComboBoxItem10.IsSeparator = False
        UiComboBoxItem10.Text = "10-Carpet"
        UiComboBoxItem10.Value = "10-Carpet"
        UiComboBoxItem11.FormatStyle.Alpha = 0
        UiComboBoxItem11.IsSeparator = False
        UiComboBoxItem11.Text = "11-C.O."
        UiComboBoxItem11.Value = "11-C.O."
        UiComboBoxItem12.FormatStyle.Alpha = 0
        UiComboBoxItem12.IsSeparator = False
        UiComboBoxItem12.Text = "12-100% Complete"
        UiComboBoxItem12.Value = "12-100% Complete"
        UiComboBoxItem13.FormatStyle.Alpha = 0
        UiComboBoxItem13.IsSeparator = False
        UiComboBoxItem13.Text = "13-All Invoices In"
        UiComboBoxItem13.Value = "13-All Invoices In"
        Me.cboSuprBldStage.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2, UiComboBoxItem3, UiComboBoxItem4, UiComboBoxItem5, UiComboBoxItem6, UiComboBoxItem7, UiComboBoxItem8, UiComboBoxItem9, UiComboBoxItem10, UiComboBoxItem11, UiComboBoxItem12, UiComboBoxItem13})
        Me.cboSuprBldStage.Location = New System.Drawing.Point(129, 257)
        Me.cboSuprBldStage.Name = "cboSuprBldStage"
        Me.cboSuprBldStage.Size = New System.Drawing.Size(202, 21)
        Me.cboSuprBldStage.TabIndex = 7
        Me.cboSuprBldStage.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        Me.cboSuprPmtStage.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem14.FormatStyle.Alpha = 0
        UiComboBoxItem14.IsSeparator = False
        UiComboBoxItem14.Text = "1-Engineering"
        UiComboBoxItem14.Value = "1-Engineering"
        UiComboBoxItem15.FormatStyle.Alpha = 0
        UiComboBoxItem15.IsSeparator = False
        UiComboBoxItem15.Text = "2-Site Plan"
        UiComboBoxItem15.Value = "2-Site Plan"
        UiComboBoxItem16.FormatStyle.Alpha = 0
        UiComboBoxItem16.IsSeparator = False
        UiComboBoxItem16.Text = "3-LDP Card"
        UiComboBoxItem16.Value = "3-LDP Card"
        UiComboBoxItem17.FormatStyle.Alpha = 0
        UiComboBoxItem17.IsSeparator = False
        UiComboBoxItem17.Text = "4-LDP Sign Off"
        UiComboBoxItem17.Value = "4-LDP Sign Off"
        UiComboBoxItem18.FormatStyle.Alpha = 0
        UiComboBoxItem18.IsSeparator = False
        UiComboBoxItem18.Text = "5-Septic Applied"
        UiComboBoxItem18.Value = "5-Septic Applied"
        UiComboBoxItem19.FormatStyle.Alpha = 0
        UiComboBoxItem19.IsSeparator = False
        UiComboBoxItem19.Text = "6-Tank in First"
        UiComboBoxItem19.Value = "6-Tank in First"
        UiComboBoxItem20.FormatStyle.Alpha = 0
        UiComboBoxItem20.IsSeparator = False
        UiComboBoxItem20.Text = "7-Septic Permit Obtained"
        UiComboBoxItem20.Value = "7-Septic Permit Obtained"
        UiComboBoxItem21.FormatStyle.Alpha = 0
        UiComboBoxItem21.IsSeparator = False
        UiComboBoxItem21.Text = "8-Build Permit Applied"
        UiComboBoxItem21.Value = "8-Build Permit Applied"
        UiComboBoxItem22.FormatStyle.Alpha = 0
        UiComboBoxItem22.IsSeparator = False
        UiComboBoxItem22.Text = "9-Build Permit Obtained"
        UiComboBoxItem22.Value = "9-Build Permit Obtained"
        Me.cboSuprPmtStage.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem14, UiComboBoxItem15, UiComboBoxItem16, UiComboBoxItem17, UiComboBoxItem18, UiComboBoxItem19, UiComboBoxItem20, UiComboBoxItem21, UiComboBoxItem22})
        Me.cboSuprPmtStage.Location = New System.Drawing.Point(129, 230)
        Me.cboSuprPmtStage.Name = "cboSuprPmtStage"
        Me.cboSuprPmtStage.Size = New System.Drawing.Size(202, 21)
        Me.cboSuprPmtStage.TabIndex = 6
        Me.cboSuprPmtStage.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        Me.txtSuprProjMgr.Location = New System.Drawing.Point(447, 60)
        Me.txtSuprProjMgr.MaxLength = 30
        Me.txtSuprProjMgr.Name = "txtSuprProjMgr"
        Me.txtSuprProjMgr.Size = New System.Drawing.Size(202, 21)
        Me.txtSuprProjMgr.TabIndex = 8
        Me.txtSuprProjMgrInit.Location = New System.Drawing.Point(447, 87)
        Me.txtSuprProjMgrInit.MaxLength = 4
        Me.txtSuprProjMgrInit.Name = "txtSuprProjMgrInit"
        Me.txtSuprProjMgrInit.Size = New System.Drawing.Size(68, 21)
        Me.txtSuprProjMgrInit.TabIndex = 9
        Me.txtSuprSuprInit.Location = New System.Drawing.Point(129, 87)
        Me.txtSuprSuprInit.MaxLength = 4
        Me.txtSuprSuprInit.Name = "txtSuprSuprInit"
        Me.txtSuprSuprInit.Size = New System.Drawing.Size(68, 21)
        Me.txtSuprSuprInit.TabIndex = 1
        Me.txtSuprJobSupr.Location = New System.Drawing.Point(129, 60)
        Me.txtSuprJobSupr.MaxLength = 30
        Me.txtSuprJobSupr.Name = "txtSuprJobSupr"
        Me.txtSuprJobSupr.Size = New System.Drawing.Size(202, 21)
        Me.txtSuprJobSupr.TabIndex = 0
        Me.lblSuprJobSupr.AutoSize = True
        Me.lblSuprJobSupr.BackColor = System.Drawing.Color.Transparent
        Me.lblSuprJobSupr.Location = New System.Drawing.Point(34, 63)
        Me.lblSuprJobSupr.Name = "lblSuprJobSupr"
        Me.lblSuprJobSupr.Size = New System.Drawing.Size(89, 15)
        Me.lblSuprJobSupr.TabIndex = 79
        Me.lblSuprJobSupr.Text = "Job Supervisor"
        Me.lblSuprSuprInit.AutoSize = True
        Me.lblSuprSuprInit.BackColor = System.Drawing.Color.Transparent
        Me.lblSuprSuprInit.Location = New System.Drawing.Point(80, 90)
        Me.lblSuprSuprInit.Name = "lblSuprSuprInit"
        Me.lblSuprSuprInit.Size = New System.Drawing.Size(43, 15)
        Me.lblSuprSuprInit.TabIndex = 78
        Me.lblSuprSuprInit.Text = "Initials"
        Me.lblSuprProjMgr.AutoSize = True
        Me.lblSuprProjMgr.BackColor = System.Drawing.Color.Transparent
        Me.lblSuprProjMgr.Location = New System.Drawing.Point(373, 63)
        Me.lblSuprProjMgr.Name = "lblSuprProjMgr"
        Me.lblSuprProjMgr.Size = New System.Drawing.Size(68, 15)
        Me.lblSuprProjMgr.TabIndex = 77
        Me.lblSuprProjMgr.Text = "Project Mgr"
        Me.lblSuprProjMgrInit.AutoSize = True
        Me.lblSuprProjMgrInit.BackColor = System.Drawing.Color.Transparent
        Me.lblSuprProjMgrInit.Location = New System.Drawing.Point(398, 90)
        Me.lblSuprProjMgrInit.Name = "lblSuprProjMgrInit"
        Me.lblSuprProjMgrInit.Size = New System.Drawing.Size(43, 15)
        Me.lblSuprProjMgrInit.TabIndex = 76
        Me.lblSuprProjMgrInit.Text = "Initials"
        Me.txtSuprJobName.BackColor = System.Drawing.Color.LightGray
        Me.txtSuprJobName.Location = New System.Drawing.Point(447, 20)
        Me.txtSuprJobName.Name = "txtSuprJobName"
        Me.txtSuprJobName.ReadOnly = True
        Me.txtSuprJobName.Size = New System.Drawing.Size(219, 21)
        Me.txtSuprJobName.TabIndex = 75
        Me.txtSuprJobName.TabStop = False
        Me.txtSuprJobNo.BackColor = System.Drawing.Color.LightGray
        Me.txtSuprJobNo.Location = New System.Drawing.Point(300, 20)
        Me.txtSuprJobNo.Name = "txtSuprJobNo"
        Me.txtSuprJobNo.ReadOnly = True
        Me.txtSuprJobNo.Size = New System.Drawing.Size(71, 21)
        Me.txtSuprJobNo.TabIndex = 74
        Me.txtSuprJobNo.TabStop = False
        Me.txtSuprProj.BackColor = System.Drawing.Color.LightGray
        Me.txtSuprProj.Location = New System.Drawing.Point(74, 20)
        Me.txtSuprProj.Name = "txtSuprProj"
        Me.txtSuprProj.ReadOnly = True
        Me.txtSuprProj.Size = New System.Drawing.Size(165, 21)
        Me.txtSuprProj.TabIndex = 73
        Me.txtSuprProj.TabStop = False
        Me.lblSuprJobName.AutoSize = True
        Me.lblSuprJobName.BackColor = System.Drawing.Color.Transparent
        Me.lblSuprJobName.Location = New System.Drawing.Point(377, 23)
        Me.lblSuprJobName.Name = "lblSuprJobName"
        Me.lblSuprJobName.Size = New System.Drawing.Size(64, 15)
        Me.lblSuprJobName.TabIndex = 72
        Me.lblSuprJobName.Text = "Job Name"
        Me.lblSuprJobNo.AutoSize = True
        Me.lblSuprJobNo.BackColor = System.Drawing.Color.Transparent
        Me.lblSuprJobNo.Location = New System.Drawing.Point(245, 23)
        Me.lblSuprJobNo.Name = "lblSuprJobNo"
        Me.lblSuprJobNo.Size = New System.Drawing.Size(49, 15)
        Me.lblSuprJobNo.TabIndex = 71
        Me.lblSuprJobNo.Text = "Job No."
        Me.lblSuprProj.AutoSize = True
        Me.lblSuprProj.BackColor = System.Drawing.Color.Transparent
        Me.lblSuprProj.Location = New System.Drawing.Point(23, 23)
        Me.lblSuprProj.Name = "lblSuprProj"
        Me.lblSuprProj.Size = New System.Drawing.Size(45, 15)
        Me.lblSuprProj.TabIndex = 70
        Me.lblSuprProj.Text = "Project"
        Me.UiTabPage4.Controls.Add(Me.gboxComments)
        Me.UiTabPage4.Controls.Add(Me.gboxOverhead)
        Me.UiTabPage4.Controls.Add(Me.gboxContract)
        Me.UiTabPage4.Controls.Add(Me.txtMaintJobName)
        Me.UiTabPage4.Controls.Add(Me.txtMaintJobNo)
        Me.UiTabPage4.Controls.Add(Me.txtMaintProj)
        Me.UiTabPage4.Controls.Add(Me.lblMaintJobName)
        Me.UiTabPage4.Controls.Add(Me.lblMaintJobNo)
        Me.UiTabPage4.Controls.Add(Me.lblMaintProj)
        Me.UiTabPage4.Location = New System.Drawing.Point(1, 23)
        Me.UiTabPage4.Name = "UiTabPage4"
        Me.UiTabPage4.PanelFormatStyle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.UiTabPage4.Size = New System.Drawing.Size(684, 374)
        Me.UiTabPage4.StateStyles.FormatStyle.BackColor = System.Drawing.SystemColors.Control
        Me.UiTabPage4.TabStop = True
        Me.UiTabPage4.Text = "Job &Maintenance"
        Me.gboxComments.BackColor = System.Drawing.Color.Transparent
        Me.gboxComments.Controls.Add(Me.txtMaintComments)
        Me.gboxComments.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxComments.Location = New System.Drawing.Point(88, 180)
        Me.gboxComments.Name = "gboxComments"
        Me.gboxComments.Size = New System.Drawing.Size(504, 121)
        Me.gboxComments.TabIndex = 84
        Me.gboxComments.TabStop = False
        Me.gboxComments.Text = "Comments"
        Me.txtMaintComments.Location = New System.Drawing.Point(12, 20)
        Me.txtMaintComments.MaxLength = 255
        Me.txtMaintComments.Multiline = True
        Me.txtMaintComments.Name = "txtMaintComments"
        Me.txtMaintComments.Size = New System.Drawing.Size(480, 90)
        Me.txtMaintComments.TabIndex = 0
        Me.gboxOverhead.BackColor = System.Drawing.Color.Transparent
        Me.gboxOverhead.Controls.Add(Me.txtMaintTotJob)
        Me.gboxOverhead.Controls.Add(Me.txtMaintMaterial)
        Me.gboxOverhead.Controls.Add(Me.txtMaintLabor)
        Me.gboxOverhead.Controls.Add(Me.lblMaintTotJob)
        Me.gboxOverhead.Controls.Add(Me.lblMaintLabor)
        Me.gboxOverhead.Controls.Add(Me.lblMaintMaterial)
        Me.gboxOverhead.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxOverhead.Location = New System.Drawing.Point(343, 58)
        Me.gboxOverhead.Name = "gboxOverhead"
        Me.gboxOverhead.Size = New System.Drawing.Size(249, 116)
        Me.gboxOverhead.TabIndex = 83
        Me.gboxOverhead.TabStop = False
        Me.gboxOverhead.Text = "Overhead Markup %"
        Me.txtMaintTotJob.DecimalDigits = 2
        Me.txtMaintTotJob.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMaintTotJob.Location = New System.Drawing.Point(104, 73)
        Me.txtMaintTotJob.MaxLength = 6
        Me.txtMaintTotJob.Name = "txtMaintTotJob"
        Me.txtMaintTotJob.Size = New System.Drawing.Size(71, 21)
        Me.txtMaintTotJob.TabIndex = 2
        Me.txtMaintTotJob.Text = "0.00"
        Me.txtMaintTotJob.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtMaintTotJob.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMaintMaterial.DecimalDigits = 2
        Me.txtMaintMaterial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMaintMaterial.Location = New System.Drawing.Point(104, 46)
        Me.txtMaintMaterial.MaxLength = 6
        Me.txtMaintMaterial.Name = "txtMaintMaterial"
        Me.txtMaintMaterial.Size = New System.Drawing.Size(71, 21)
        Me.txtMaintMaterial.TabIndex = 1
        Me.txtMaintMaterial.Text = "0.00"
        Me.txtMaintMaterial.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtMaintMaterial.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMaintLabor.DecimalDigits = 2
        Me.txtMaintLabor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMaintLabor.Location = New System.Drawing.Point(104, 19)
        Me.txtMaintLabor.MaxLength = 6
        Me.txtMaintLabor.Name = "txtMaintLabor"
        Me.txtMaintLabor.Size = New System.Drawing.Size(71, 21)
        Me.txtMaintLabor.TabIndex = 0
        Me.txtMaintLabor.Text = "0.00"
        Me.txtMaintLabor.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtMaintLabor.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.lblMaintTotJob.AutoSize = True
        Me.lblMaintTotJob.BackColor = System.Drawing.Color.Transparent
        Me.lblMaintTotJob.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaintTotJob.Location = New System.Drawing.Point(41, 77)
        Me.lblMaintTotJob.Name = "lblMaintTotJob"
        Me.lblMaintTotJob.Size = New System.Drawing.Size(57, 15)
        Me.lblMaintTotJob.TabIndex = 80
        Me.lblMaintTotJob.Text = "Total Job"
        Me.lblMaintLabor.AutoSize = True
        Me.lblMaintLabor.BackColor = System.Drawing.Color.Transparent
        Me.lblMaintLabor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaintLabor.Location = New System.Drawing.Point(59, 23)
        Me.lblMaintLabor.Name = "lblMaintLabor"
        Me.lblMaintLabor.Size = New System.Drawing.Size(39, 15)
        Me.lblMaintLabor.TabIndex = 79
        Me.lblMaintLabor.Text = "Labor"
        Me.lblMaintMaterial.AutoSize = True
        Me.lblMaintMaterial.BackColor = System.Drawing.Color.Transparent
        Me.lblMaintMaterial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaintMaterial.Location = New System.Drawing.Point(48, 50)
        Me.lblMaintMaterial.Name = "lblMaintMaterial"
        Me.lblMaintMaterial.Size = New System.Drawing.Size(50, 15)
        Me.lblMaintMaterial.TabIndex = 78
        Me.lblMaintMaterial.Text = "Material"
        Me.gboxContract.BackColor = System.Drawing.Color.Transparent
        Me.gboxContract.Controls.Add(Me.lblMaintPctComp)
        Me.gboxContract.Controls.Add(Me.lblMaintTotRecvd)
        Me.gboxContract.Controls.Add(Me.lblMaintTotBilled)
        Me.gboxContract.Controls.Add(Me.txtMaintPctComp)
        Me.gboxContract.Controls.Add(Me.txtMaintTotRecvd)
        Me.gboxContract.Controls.Add(Me.txtMaintTotBilled)
        Me.gboxContract.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxContract.Location = New System.Drawing.Point(88, 58)
        Me.gboxContract.Name = "gboxContract"
        Me.gboxContract.Size = New System.Drawing.Size(249, 116)
        Me.gboxContract.TabIndex = 82
        Me.gboxContract.TabStop = False
        Me.gboxContract.Text = "Contract"
        Me.lblMaintPctComp.AutoSize = True
        Me.lblMaintPctComp.BackColor = System.Drawing.Color.Transparent
        Me.lblMaintPctComp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaintPctComp.Location = New System.Drawing.Point(21, 79)
        Me.lblMaintPctComp.Name = "lblMaintPctComp"
        Me.lblMaintPctComp.Size = New System.Drawing.Size(75, 15)
        Me.lblMaintPctComp.TabIndex = 79
        Me.lblMaintPctComp.Text = "% Complete"
        Me.lblMaintTotRecvd.AutoSize = True
        Me.lblMaintTotRecvd.BackColor = System.Drawing.Color.Transparent
        Me.lblMaintTotRecvd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaintTotRecvd.Location = New System.Drawing.Point(6, 52)
        Me.lblMaintTotRecvd.Name = "lblMaintTotRecvd"
        Me.lblMaintTotRecvd.Size = New System.Drawing.Size(88, 15)
        Me.lblMaintTotRecvd.TabIndex = 78
        Me.lblMaintTotRecvd.Text = "Total Received"
        Me.lblMaintTotBilled.AutoSize = True
        Me.lblMaintTotBilled.BackColor = System.Drawing.Color.Transparent
        Me.lblMaintTotBilled.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaintTotBilled.Location = New System.Drawing.Point(28, 24)
        Me.lblMaintTotBilled.Name = "lblMaintTotBilled"
        Me.lblMaintTotBilled.Size = New System.Drawing.Size(68, 15)
        Me.lblMaintTotBilled.TabIndex = 77
        Me.lblMaintTotBilled.Text = "Total Billed"
        Me.txtMaintPctComp.DecimalDigits = 0
        Me.txtMaintPctComp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMaintPctComp.Location = New System.Drawing.Point(102, 75)
        Me.txtMaintPctComp.MaxLength = 3
        Me.txtMaintPctComp.Name = "txtMaintPctComp"
        Me.txtMaintPctComp.Size = New System.Drawing.Size(71, 21)
        Me.txtMaintPctComp.TabIndex = 2
        Me.txtMaintPctComp.Text = "0"
        Me.txtMaintPctComp.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtMaintPctComp.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMaintTotRecvd.DecimalDigits = 2
        Me.txtMaintTotRecvd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMaintTotRecvd.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtMaintTotRecvd.Location = New System.Drawing.Point(102, 48)
        Me.txtMaintTotRecvd.MaxLength = 12
        Me.txtMaintTotRecvd.Name = "txtMaintTotRecvd"
        Me.txtMaintTotRecvd.Size = New System.Drawing.Size(104, 21)
        Me.txtMaintTotRecvd.TabIndex = 1
        Me.txtMaintTotRecvd.Text = "$0.00"
        Me.txtMaintTotRecvd.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtMaintTotRecvd.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMaintTotBilled.DecimalDigits = 2
        Me.txtMaintTotBilled.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMaintTotBilled.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtMaintTotBilled.Location = New System.Drawing.Point(102, 20)
        Me.txtMaintTotBilled.MaxLength = 12
        Me.txtMaintTotBilled.Name = "txtMaintTotBilled"
        Me.txtMaintTotBilled.Size = New System.Drawing.Size(104, 21)
        Me.txtMaintTotBilled.TabIndex = 0
        Me.txtMaintTotBilled.Text = "$0.00"
        Me.txtMaintTotBilled.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtMaintTotBilled.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMaintJobName.BackColor = System.Drawing.Color.LightGray
        Me.txtMaintJobName.Location = New System.Drawing.Point(447, 20)
        Me.txtMaintJobName.Name = "txtMaintJobName"
        Me.txtMaintJobName.ReadOnly = True
        Me.txtMaintJobName.Size = New System.Drawing.Size(219, 21)
        Me.txtMaintJobName.TabIndex = 81
        Me.txtMaintJobName.TabStop = False
        Me.txtMaintJobNo.BackColor = System.Drawing.Color.LightGray
        Me.txtMaintJobNo.Location = New System.Drawing.Point(300, 20)
        Me.txtMaintJobNo.Name = "txtMaintJobNo"
        Me.txtMaintJobNo.ReadOnly = True
        Me.txtMaintJobNo.Size = New System.Drawing.Size(71, 21)
        Me.txtMaintJobNo.TabIndex = 80
        Me.txtMaintJobNo.TabStop = False
        Me.txtMaintProj.BackColor = System.Drawing.Color.LightGray
        Me.txtMaintProj.Location = New System.Drawing.Point(74, 20)
        Me.txtMaintProj.Name = "txtMaintProj"
        Me.txtMaintProj.ReadOnly = True
        Me.txtMaintProj.Size = New System.Drawing.Size(165, 21)
        Me.txtMaintProj.TabIndex = 79
        Me.txtMaintProj.TabStop = False
        Me.lblMaintJobName.AutoSize = True
        Me.lblMaintJobName.BackColor = System.Drawing.Color.Transparent
        Me.lblMaintJobName.Location = New System.Drawing.Point(377, 23)
        Me.lblMaintJobName.Name = "lblMaintJobName"
        Me.lblMaintJobName.Size = New System.Drawing.Size(64, 15)
        Me.lblMaintJobName.TabIndex = 78
        Me.lblMaintJobName.Text = "Job Name"
        Me.lblMaintJobNo.AutoSize = True
        Me.lblMaintJobNo.BackColor = System.Drawing.Color.Transparent
        Me.lblMaintJobNo.Location = New System.Drawing.Point(245, 23)
        Me.lblMaintJobNo.Name = "lblMaintJobNo"
        Me.lblMaintJobNo.Size = New System.Drawing.Size(49, 15)
        Me.lblMaintJobNo.TabIndex = 77
        Me.lblMaintJobNo.Text = "Job No."
        Me.lblMaintProj.AutoSize = True
        Me.lblMaintProj.BackColor = System.Drawing.Color.Transparent
        Me.lblMaintProj.Location = New System.Drawing.Point(23, 23)
        Me.lblMaintProj.Name = "lblMaintProj"
        Me.lblMaintProj.Size = New System.Drawing.Size(45, 15)
        Me.lblMaintProj.TabIndex = 76
        Me.lblMaintProj.Text = "Project"
        Me.UiTabPage5.Controls.Add(Me.lblWriteOffAmt)
        Me.UiTabPage5.Controls.Add(Me.txtWriteOffAmt)
        Me.UiTabPage5.Controls.Add(Me.datpkrClosingTime)
        Me.UiTabPage5.Controls.Add(Me.Label1)
        Me.UiTabPage5.Controls.Add(Me.txtEMRecd)
        Me.UiTabPage5.Controls.Add(Me.lblClosTermite)
        Me.UiTabPage5.Controls.Add(Me.lblClosAtty)
        Me.UiTabPage5.Controls.Add(Me.lblClosClientWalk)
        Me.UiTabPage5.Controls.Add(Me.lblEMRecd)
        Me.UiTabPage5.Controls.Add(Me.lblClosCompWalk)
        Me.UiTabPage5.Controls.Add(Me.lblClosKeys)
        Me.UiTabPage5.Controls.Add(Me.lblClosSeptic)
        Me.UiTabPage5.Controls.Add(Me.lblClosCODate)
        Me.UiTabPage5.Controls.Add(Me.lblClosOrigContract)
        Me.UiTabPage5.Controls.Add(Me.lblClosChgOrd)
        Me.UiTabPage5.Controls.Add(Me.lblClosTotContract)
        Me.UiTabPage5.Controls.Add(Me.lblClosContDate)
        Me.UiTabPage5.Controls.Add(Me.lblClosSoldDate)
        Me.UiTabPage5.Controls.Add(Me.lblClosSalesType)
        Me.UiTabPage5.Controls.Add(Me.lblClosRealtor)
    End Sub

End Class
