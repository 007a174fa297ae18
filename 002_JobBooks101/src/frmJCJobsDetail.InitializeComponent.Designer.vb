Partial Public Class frmJCJobsDetail
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim cboDept_DesignTimeLayout_Reference_0 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJCJobsDetail))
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
        Dim cboAddrCounty_DesignTimeLayout_Reference_0 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim cboAddrState_DesignTimeLayout_Reference_0 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Me.UiTab1 = New Janus.Windows.UI.Tab.UITab
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage
        Me.txtProjNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.cboDept = New Janus.Windows.GridEX.EditControls.MultiColumnCombo
        Me.cboCostPhaseList = New Janus.Windows.EditControls.UIComboBox
        Me.lblCostPhase = New System.Windows.Forms.Label
        Me.cboStatus = New Janus.Windows.EditControls.UIComboBox
        Me.lblStatus = New System.Windows.Forms.Label
        Me.txtJobNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtElevation = New System.Windows.Forms.TextBox
        Me.txtFoundation = New System.Windows.Forms.TextBox
        Me.cboDefaultGL = New Janus.Windows.EditControls.UIComboBox
        Me.cboPlanType = New Janus.Windows.EditControls.UIComboBox
        Me.txtFloorPlan = New System.Windows.Forms.TextBox
        Me.txtSqFt = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.chkCostPlus = New Janus.Windows.EditControls.UICheckBox
        Me.cboJobClass = New Janus.Windows.EditControls.UIComboBox
        Me.txtJobType = New System.Windows.Forms.TextBox
        Me.txtJobDesc = New System.Windows.Forms.TextBox
        Me.txtJobName = New System.Windows.Forms.TextBox
        Me.txtLotNo = New System.Windows.Forms.TextBox
        Me.picProjLookup = New System.Windows.Forms.PictureBox
        Me.txtProjName = New System.Windows.Forms.TextBox
        Me.lblSqFt = New System.Windows.Forms.Label
        Me.lblFloorPlan = New System.Windows.Forms.Label
        Me.lblPlanType = New System.Windows.Forms.Label
        Me.lblFoundation = New System.Windows.Forms.Label
        Me.lblElevation = New System.Windows.Forms.Label
        Me.lblDept = New System.Windows.Forms.Label
        Me.lblDefaultGL = New System.Windows.Forms.Label
        Me.lblCostPlus = New System.Windows.Forms.Label
        Me.lblJobClass = New System.Windows.Forms.Label
        Me.lblJobType = New System.Windows.Forms.Label
        Me.lblJobDesc = New System.Windows.Forms.Label
        Me.lblJobName = New System.Windows.Forms.Label
        Me.lblLotNo = New System.Windows.Forms.Label
        Me.lblJobNo = New System.Windows.Forms.Label
        Me.lblProject = New System.Windows.Forms.Label
        Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage
        Me.cboAddrCounty = New Janus.Windows.GridEX.EditControls.MultiColumnCombo
        Me.cboAddrState = New Janus.Windows.GridEX.EditControls.MultiColumnCombo
        Me.txtAddrZip = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtAddrCity = New System.Windows.Forms.TextBox
        Me.txtAddress3 = New System.Windows.Forms.TextBox
        Me.txtAddrFax = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtAddrPhone = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.lblAddrCounty = New System.Windows.Forms.Label
        Me.lblAddrZip = New System.Windows.Forms.Label
        Me.lblAddrState = New System.Windows.Forms.Label
        Me.lblAddrCity = New System.Windows.Forms.Label
        Me.lblAddress3 = New System.Windows.Forms.Label
        Me.lblAddrPhone = New System.Windows.Forms.Label
        Me.lblAddrFax = New System.Windows.Forms.Label
        Me.txtAddrPrimary = New System.Windows.Forms.TextBox
        Me.txtAddrSecondary = New System.Windows.Forms.TextBox
        Me.txtAddress2 = New System.Windows.Forms.TextBox
        Me.txtAddress1 = New System.Windows.Forms.TextBox
        Me.lblAddress1 = New System.Windows.Forms.Label
        Me.lblAddress2 = New System.Windows.Forms.Label
        Me.lblAddrPrimary = New System.Windows.Forms.Label
        Me.lblAddrSecondary = New System.Windows.Forms.Label
        Me.txtAddrJobName = New System.Windows.Forms.TextBox
        Me.txtAddrJobNo = New System.Windows.Forms.TextBox
        Me.txtAddrProj = New System.Windows.Forms.TextBox
        Me.lblAddrJobName = New System.Windows.Forms.Label
        Me.lblAddrJobNo = New System.Windows.Forms.Label
        Me.lblAddrProj = New System.Windows.Forms.Label
        Me.UiTabPage3 = New Janus.Windows.UI.Tab.UITabPage
        Me.lblSuprPmtStage = New System.Windows.Forms.Label
        Me.lblSuprBldStage = New System.Windows.Forms.Label
        Me.lblSuprPermitNo = New System.Windows.Forms.Label
        Me.lblSuprCompletion = New System.Windows.Forms.Label
        Me.lblSuprDueDate = New System.Windows.Forms.Label
        Me.lblSuprJobStart = New System.Windows.Forms.Label
        Me.lblSuprBldRisk = New System.Windows.Forms.Label
        Me.lblSuprPOPkg = New System.Windows.Forms.Label
        Me.txtSuprPermitNo = New System.Windows.Forms.TextBox
        Me.datpkrSuprBldRisk = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.datpkrSuprPOPkg = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.datpkrSuprCompletion = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.datpkrSuprDueDate = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.datpkrSuprJobStart = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.cboSuprBldStage = New Janus.Windows.EditControls.UIComboBox
        Me.cboSuprPmtStage = New Janus.Windows.EditControls.UIComboBox
        Me.txtSuprProjMgr = New System.Windows.Forms.TextBox
        Me.txtSuprProjMgrInit = New System.Windows.Forms.TextBox
        Me.txtSuprSuprInit = New System.Windows.Forms.TextBox
        Me.txtSuprJobSupr = New System.Windows.Forms.TextBox
        Me.lblSuprJobSupr = New System.Windows.Forms.Label
        Me.lblSuprSuprInit = New System.Windows.Forms.Label
        Me.lblSuprProjMgr = New System.Windows.Forms.Label
        Me.lblSuprProjMgrInit = New System.Windows.Forms.Label
        Me.txtSuprJobName = New System.Windows.Forms.TextBox
        Me.txtSuprJobNo = New System.Windows.Forms.TextBox
        Me.txtSuprProj = New System.Windows.Forms.TextBox
        Me.lblSuprJobName = New System.Windows.Forms.Label
        Me.lblSuprJobNo = New System.Windows.Forms.Label
        Me.lblSuprProj = New System.Windows.Forms.Label
        Me.UiTabPage4 = New Janus.Windows.UI.Tab.UITabPage
        Me.gboxComments = New System.Windows.Forms.GroupBox
        Me.txtMaintComments = New System.Windows.Forms.TextBox
        Me.gboxOverhead = New System.Windows.Forms.GroupBox
        Me.txtMaintTotJob = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtMaintMaterial = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtMaintLabor = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblMaintTotJob = New System.Windows.Forms.Label
        Me.lblMaintLabor = New System.Windows.Forms.Label
        Me.lblMaintMaterial = New System.Windows.Forms.Label
        Me.gboxContract = New System.Windows.Forms.GroupBox
        Me.lblMaintPctComp = New System.Windows.Forms.Label
        Me.lblMaintTotRecvd = New System.Windows.Forms.Label
        Me.lblMaintTotBilled = New System.Windows.Forms.Label
        Me.txtMaintPctComp = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtMaintTotRecvd = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtMaintTotBilled = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtMaintJobName = New System.Windows.Forms.TextBox
        Me.txtMaintJobNo = New System.Windows.Forms.TextBox
        Me.txtMaintProj = New System.Windows.Forms.TextBox
        Me.lblMaintJobName = New System.Windows.Forms.Label
        Me.lblMaintJobNo = New System.Windows.Forms.Label
        Me.lblMaintProj = New System.Windows.Forms.Label
        Me.UiTabPage5 = New Janus.Windows.UI.Tab.UITabPage
        Me.lblWriteOffAmt = New System.Windows.Forms.Label
        Me.txtWriteOffAmt = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.datpkrClosingTime = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtEMRecd = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblClosTermite = New System.Windows.Forms.Label
        Me.lblClosAtty = New System.Windows.Forms.Label
        Me.lblClosClientWalk = New System.Windows.Forms.Label
        Me.lblEMRecd = New System.Windows.Forms.Label
        Me.lblClosCompWalk = New System.Windows.Forms.Label
        Me.lblClosKeys = New System.Windows.Forms.Label
        Me.lblClosSeptic = New System.Windows.Forms.Label
        Me.lblClosCODate = New System.Windows.Forms.Label
        Me.lblClosOrigContract = New System.Windows.Forms.Label
        Me.lblClosChgOrd = New System.Windows.Forms.Label
        Me.lblClosTotContract = New System.Windows.Forms.Label
        Me.lblClosContDate = New System.Windows.Forms.Label
        Me.lblClosSoldDate = New System.Windows.Forms.Label
        Me.lblClosSalesType = New System.Windows.Forms.Label
        Me.lblClosRealtor = New System.Windows.Forms.Label
        Me.lblClosLender = New System.Windows.Forms.Label
        Me.lblClosingDate = New System.Windows.Forms.Label
        Me.lblClosingTime = New System.Windows.Forms.Label
        Me.lblClosContTerm = New System.Windows.Forms.Label
        Me.lblClosTermReason = New System.Windows.Forms.Label
        Me.lblClosComments = New System.Windows.Forms.Label
        Me.lblClosLoanType = New System.Windows.Forms.Label
        Me.lblClosListPrice = New System.Windows.Forms.Label
        Me.txtClosComments = New System.Windows.Forms.TextBox
        Me.txtClosTermReason = New System.Windows.Forms.TextBox
        Me.datpkrClosContTerm = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.datpkrClosingDate = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.datpkrClosClientWalk = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.datpkrClosCompWalk = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.datpkrClosKeys = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.datpkrClosSeptic = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.datpkrClosTermite = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.datpkrClosCODate = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.txtClosLoanType = New System.Windows.Forms.TextBox
        Me.txtClosAtty = New System.Windows.Forms.TextBox
        Me.txtClosLender = New System.Windows.Forms.TextBox
        Me.txtClosEM = New System.Windows.Forms.TextBox
        Me.txtClosRealtor = New System.Windows.Forms.TextBox
        Me.cboClosSalesType = New Janus.Windows.EditControls.UIComboBox
        Me.datpkrClosContDate = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.datpkrClosSoldDate = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.txtClosListPrice = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtClosOrigContract = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtClosChgOrd = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtClosTotContract = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtClosJobName = New System.Windows.Forms.TextBox
        Me.txtClosJobNo = New System.Windows.Forms.TextBox
        Me.txtClosProj = New System.Windows.Forms.TextBox
        Me.lblClosJobName = New System.Windows.Forms.Label
        Me.lblClosJobNo = New System.Windows.Forms.Label
        Me.lblClosProj = New System.Windows.Forms.Label
        Me.UiTabPage6 = New Janus.Windows.UI.Tab.UITabPage
        Me.gboxVariance = New System.Windows.Forms.GroupBox
        Me.lblJTDCostVar2 = New System.Windows.Forms.Label
        Me.txtJTDCostVar = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblJTDCostVar1 = New System.Windows.Forms.Label
        Me.lblJTDCashReq2 = New System.Windows.Forms.Label
        Me.txtJTDCashReq = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblJTDCashReq1 = New System.Windows.Forms.Label
        Me.gboxJTDBreakDown = New System.Windows.Forms.GroupBox
        Me.txtJTDCurrTotal = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtJTDEstTotal = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtJTDJTDTotal = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtJTDCurrComm = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtJTDEstComm = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtJTDJTDComm = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtJTDCurrClosing = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtJTDEstClosing = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtJTDJTDClosing = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtJTDCurrHard = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtJTDEstHard = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtJTDJTDHard = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblJTDHardCosts = New System.Windows.Forms.Label
        Me.lblJTDClosing = New System.Windows.Forms.Label
        Me.lblJTDComm = New System.Windows.Forms.Label
        Me.lblJTDTotalCosts = New System.Windows.Forms.Label
        Me.lblJTDLotCosts = New System.Windows.Forms.Label
        Me.txtJTDCurrLot = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblJTDEst = New System.Windows.Forms.Label
        Me.lblJTDCurrent = New System.Windows.Forms.Label
        Me.txtJTDEstLot = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblJTDJobToDate = New System.Windows.Forms.Label
        Me.txtJTDJTDLot = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.gboxJTDCosts = New System.Windows.Forms.GroupBox
        Me.txtJTDCosts = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblJTDCosts = New System.Windows.Forms.Label
        Me.txtJTDTotEst = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblJTDTotEst = New System.Windows.Forms.Label
        Me.lblJTDChgOrd = New System.Windows.Forms.Label
        Me.lblJTDEstimate = New System.Windows.Forms.Label
        Me.txtJTDChgOrd = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtJTDEstimate = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.gboxLoanDetails = New System.Windows.Forms.GroupBox
        Me.cboJTDLoanType = New Janus.Windows.EditControls.UIComboBox
        Me.lblJTDLoanType = New System.Windows.Forms.Label
        Me.lblJTDPctDrawn = New System.Windows.Forms.Label
        Me.txtJTDPctDrawn = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblJTDDrawBal = New System.Windows.Forms.Label
        Me.txtJTDDrawBal = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtJTDDrawsToDate = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblJTDDrawsToDate = New System.Windows.Forms.Label
        Me.lblJTDApprDrws = New System.Windows.Forms.Label
        Me.lblJTDLoanAmt = New System.Windows.Forms.Label
        Me.txtJTDApprDrws = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtJTDLoanAmt = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtJTDJobName = New System.Windows.Forms.TextBox
        Me.txtJTDJobNo = New System.Windows.Forms.TextBox
        Me.txtJTDProj = New System.Windows.Forms.TextBox
        Me.lblJTDJobName = New System.Windows.Forms.Label
        Me.lblJTDJobNo = New System.Windows.Forms.Label
        Me.lblJTDProj = New System.Windows.Forms.Label
        Me.txtARRetainage = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtARSalesTaxAcct = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtStartInvNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtNoInvCopies = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblStartInvNo = New System.Windows.Forms.Label
        Me.lblARRetainage = New System.Windows.Forms.Label
        Me.lblNoInvCopies = New System.Windows.Forms.Label
        Me.lblARSalesTaxAcct = New System.Windows.Forms.Label
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCloseJob = New System.Windows.Forms.Button
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTab1.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        CType(Me.cboDept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picProjLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage2.SuspendLayout()
        CType(Me.cboAddrCounty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboAddrState, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage3.SuspendLayout()
        Me.UiTabPage4.SuspendLayout()
        Me.gboxComments.SuspendLayout()
        Me.gboxOverhead.SuspendLayout()
        Me.gboxContract.SuspendLayout()
        Me.UiTabPage5.SuspendLayout()
        Me.UiTabPage6.SuspendLayout()
        Me.gboxVariance.SuspendLayout()
        Me.gboxJTDBreakDown.SuspendLayout()
        Me.gboxJTDCosts.SuspendLayout()
        Me.gboxLoanDetails.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UiTab1
        '
        Me.UiTab1.BackColor = System.Drawing.Color.Transparent
        Me.UiTab1.Location = New System.Drawing.Point(12, 12)
        Me.UiTab1.MultiLine = True
        Me.UiTab1.Name = "UiTab1"
        Me.UiTab1.Size = New System.Drawing.Size(686, 398)
        Me.UiTab1.TabIndex = 0
        Me.UiTab1.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1, Me.UiTabPage2, Me.UiTabPage3, Me.UiTabPage4, Me.UiTabPage5, Me.UiTabPage6})
        Me.UiTab1.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.txtProjNo)
        Me.UiTabPage1.Controls.Add(Me.cboDept)
        Me.UiTabPage1.Controls.Add(Me.cboCostPhaseList)
        Me.UiTabPage1.Controls.Add(Me.lblCostPhase)
        Me.UiTabPage1.Controls.Add(Me.cboStatus)
        Me.UiTabPage1.Controls.Add(Me.lblStatus)
        Me.UiTabPage1.Controls.Add(Me.txtJobNo)
        Me.UiTabPage1.Controls.Add(Me.txtElevation)
        Me.UiTabPage1.Controls.Add(Me.txtFoundation)
        Me.UiTabPage1.Controls.Add(Me.cboDefaultGL)
        Me.UiTabPage1.Controls.Add(Me.cboPlanType)
        Me.UiTabPage1.Controls.Add(Me.txtFloorPlan)
        Me.UiTabPage1.Controls.Add(Me.txtSqFt)
        Me.UiTabPage1.Controls.Add(Me.chkCostPlus)
        Me.UiTabPage1.Controls.Add(Me.cboJobClass)
        Me.UiTabPage1.Controls.Add(Me.txtJobType)
        Me.UiTabPage1.Controls.Add(Me.txtJobDesc)
        Me.UiTabPage1.Controls.Add(Me.txtJobName)
        Me.UiTabPage1.Controls.Add(Me.txtLotNo)
        Me.UiTabPage1.Controls.Add(Me.picProjLookup)
        Me.UiTabPage1.Controls.Add(Me.txtProjName)
        Me.UiTabPage1.Controls.Add(Me.lblSqFt)
        Me.UiTabPage1.Controls.Add(Me.lblFloorPlan)
        Me.UiTabPage1.Controls.Add(Me.lblPlanType)
        Me.UiTabPage1.Controls.Add(Me.lblFoundation)
        Me.UiTabPage1.Controls.Add(Me.lblElevation)
        Me.UiTabPage1.Controls.Add(Me.lblDept)
        Me.UiTabPage1.Controls.Add(Me.lblDefaultGL)
        Me.UiTabPage1.Controls.Add(Me.lblCostPlus)
        Me.UiTabPage1.Controls.Add(Me.lblJobClass)
        Me.UiTabPage1.Controls.Add(Me.lblJobType)
        Me.UiTabPage1.Controls.Add(Me.lblJobDesc)
        Me.UiTabPage1.Controls.Add(Me.lblJobName)
        Me.UiTabPage1.Controls.Add(Me.lblLotNo)
        Me.UiTabPage1.Controls.Add(Me.lblJobNo)
        Me.UiTabPage1.Controls.Add(Me.lblProject)
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 23)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.PanelFormatStyle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.UiTabPage1.Size = New System.Drawing.Size(684, 374)
        Me.UiTabPage1.StateStyles.FormatStyle.BackColor = System.Drawing.SystemColors.Control
        Me.UiTabPage1.TabStop = True
        Me.UiTabPage1.Text = "&Description"
        '
        'txtProjNo
        '
        Me.txtProjNo.BackColor = System.Drawing.Color.White
        Me.txtProjNo.DecimalDigits = 0
        Me.txtProjNo.FormatString = "#0"
        Me.txtProjNo.Location = New System.Drawing.Point(98, 18)
        Me.txtProjNo.MaxLength = 5
        Me.txtProjNo.Name = "txtProjNo"
        Me.txtProjNo.Size = New System.Drawing.Size(40, 21)
        Me.txtProjNo.TabIndex = 0
        Me.txtProjNo.Tag = ""
        Me.txtProjNo.Text = "0"
        Me.txtProjNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtProjNo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'cboDept
        '
        Me.cboDept.ComboStyle = Janus.Windows.GridEX.ComboStyle.DropDownList
        cboDept_DesignTimeLayout_Reference_0.LayoutString = resources.GetString("cboDept_DesignTimeLayout.LayoutString")
        Me.cboDept.DesignTimeLayout = cboDept_DesignTimeLayout_Reference_0
        Me.cboDept.Location = New System.Drawing.Point(435, 208)
        Me.cboDept.Name = "cboDept"
        Me.cboDept.SelectedIndex = -1
        Me.cboDept.SelectedItem = Nothing
        Me.cboDept.Size = New System.Drawing.Size(218, 21)
        Me.cboDept.TabIndex = 15
        Me.cboDept.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'cboCostPhaseList
        '
        Me.cboCostPhaseList.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboCostPhaseList.Location = New System.Drawing.Point(435, 234)
        Me.cboCostPhaseList.Name = "cboCostPhaseList"
        Me.cboCostPhaseList.Size = New System.Drawing.Size(165, 21)
        Me.cboCostPhaseList.TabIndex = 16
        Me.cboCostPhaseList.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'lblCostPhase
        '
        Me.lblCostPhase.AutoSize = True
        Me.lblCostPhase.BackColor = System.Drawing.Color.Transparent
        Me.lblCostPhase.Location = New System.Drawing.Point(300, 237)
        Me.lblCostPhase.Name = "lblCostPhase"
        Me.lblCostPhase.Size = New System.Drawing.Size(129, 15)
        Me.lblCostPhase.TabIndex = 59
        Me.lblCostPhase.Text = "Cost Phase Dictionary"
        '
        'cboStatus
        '
        Me.cboStatus.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = "Open"
        UiComboBoxItem1.Value = CType(0, Byte)
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "Closed"
        UiComboBoxItem2.Value = CType(1, Byte)
        Me.cboStatus.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2})
        Me.cboStatus.Location = New System.Drawing.Point(98, 100)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Size = New System.Drawing.Size(165, 21)
        Me.cboStatus.TabIndex = 3
        Me.cboStatus.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.Location = New System.Drawing.Point(50, 103)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(42, 15)
        Me.lblStatus.TabIndex = 57
        Me.lblStatus.Text = "Status"
        '
        'txtJobNo
        '
        Me.txtJobNo.BackColor = System.Drawing.Color.White
        Me.txtJobNo.DecimalDigits = 0
        Me.txtJobNo.FormatString = "####0"
        Me.txtJobNo.Location = New System.Drawing.Point(98, 45)
        Me.txtJobNo.MaxLength = 5
        Me.txtJobNo.Name = "txtJobNo"
        Me.txtJobNo.Size = New System.Drawing.Size(71, 21)
        Me.txtJobNo.TabIndex = 1
        Me.txtJobNo.Text = "0"
        Me.txtJobNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtJobNo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtElevation
        '
        Me.txtElevation.Location = New System.Drawing.Point(435, 127)
        Me.txtElevation.MaxLength = 50
        Me.txtElevation.Name = "txtElevation"
        Me.txtElevation.Size = New System.Drawing.Size(218, 21)
        Me.txtElevation.TabIndex = 13
        '
        'txtFoundation
        '
        Me.txtFoundation.Location = New System.Drawing.Point(435, 100)
        Me.txtFoundation.MaxLength = 50
        Me.txtFoundation.Name = "txtFoundation"
        Me.txtFoundation.Size = New System.Drawing.Size(218, 21)
        Me.txtFoundation.TabIndex = 12
        '
        'cboDefaultGL
        '
        Me.cboDefaultGL.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem3.FormatStyle.Alpha = 0
        UiComboBoxItem3.IsSeparator = False
        UiComboBoxItem3.Text = "Work-in-Process + Job No."
        UiComboBoxItem3.Value = "0"
        UiComboBoxItem4.FormatStyle.Alpha = 0
        UiComboBoxItem4.IsSeparator = False
        UiComboBoxItem4.Text = "Work-in-Process Summarized"
        UiComboBoxItem4.Value = "1"
        UiComboBoxItem5.FormatStyle.Alpha = 0
        UiComboBoxItem5.IsSeparator = False
        UiComboBoxItem5.Text = "Cost of Construction + Job No."
        UiComboBoxItem5.Value = "2"
        UiComboBoxItem6.FormatStyle.Alpha = 0
        UiComboBoxItem6.IsSeparator = False
        UiComboBoxItem6.Text = "Cost of Construction Summarized"
        UiComboBoxItem6.Value = "3"
        Me.cboDefaultGL.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem3, UiComboBoxItem4, UiComboBoxItem5, UiComboBoxItem6})
        Me.cboDefaultGL.Location = New System.Drawing.Point(435, 180)
        Me.cboDefaultGL.Name = "cboDefaultGL"
        Me.cboDefaultGL.Size = New System.Drawing.Size(218, 21)
        Me.cboDefaultGL.TabIndex = 14
        Me.cboDefaultGL.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cboPlanType
        '
        Me.cboPlanType.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem7.FormatStyle.Alpha = 0
        UiComboBoxItem7.IsSeparator = False
        UiComboBoxItem7.Text = "Model"
        UiComboBoxItem7.Value = "Model"
        UiComboBoxItem8.FormatStyle.Alpha = 0
        UiComboBoxItem8.IsSeparator = False
        UiComboBoxItem8.Text = "Model/Under Contract"
        UiComboBoxItem8.Value = "Model/Under Contract"
        UiComboBoxItem9.FormatStyle.Alpha = 0
        UiComboBoxItem9.IsSeparator = False
        UiComboBoxItem9.Text = "Planned"
        UiComboBoxItem9.Value = "Planned"
        UiComboBoxItem10.FormatStyle.Alpha = 0
        UiComboBoxItem10.IsSeparator = False
        UiComboBoxItem10.Text = "Spec"
        UiComboBoxItem10.Value = "Spec"
        UiComboBoxItem11.FormatStyle.Alpha = 0
        UiComboBoxItem11.IsSeparator = False
        UiComboBoxItem11.Text = "Under Contract"
        UiComboBoxItem11.Value = "Under Contract"
        UiComboBoxItem12.FormatStyle.Alpha = 0
        UiComboBoxItem12.IsSeparator = False
        UiComboBoxItem12.Text = "Lot"
        UiComboBoxItem12.Value = "Lot"
        Me.cboPlanType.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem7, UiComboBoxItem8, UiComboBoxItem9, UiComboBoxItem10, UiComboBoxItem11, UiComboBoxItem12})
        Me.cboPlanType.Location = New System.Drawing.Point(435, 73)
        Me.cboPlanType.Name = "cboPlanType"
        Me.cboPlanType.Size = New System.Drawing.Size(218, 21)
        Me.cboPlanType.TabIndex = 11
        Me.cboPlanType.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtFloorPlan
        '
        Me.txtFloorPlan.Location = New System.Drawing.Point(435, 46)
        Me.txtFloorPlan.MaxLength = 20
        Me.txtFloorPlan.Name = "txtFloorPlan"
        Me.txtFloorPlan.Size = New System.Drawing.Size(218, 21)
        Me.txtFloorPlan.TabIndex = 10
        '
        'txtSqFt
        '
        Me.txtSqFt.DecimalDigits = 0
        Me.txtSqFt.FormatString = "###,##0"
        Me.txtSqFt.Location = New System.Drawing.Point(435, 19)
        Me.txtSqFt.MaxLength = 6
        Me.txtSqFt.Name = "txtSqFt"
        Me.txtSqFt.Size = New System.Drawing.Size(100, 21)
        Me.txtSqFt.TabIndex = 9
        Me.txtSqFt.Text = "0"
        Me.txtSqFt.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtSqFt.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'chkCostPlus
        '
        Me.chkCostPlus.BackColor = System.Drawing.Color.Transparent
        Me.chkCostPlus.Location = New System.Drawing.Point(98, 233)
        Me.chkCostPlus.Name = "chkCostPlus"
        Me.chkCostPlus.Size = New System.Drawing.Size(15, 23)
        Me.chkCostPlus.TabIndex = 8
        Me.chkCostPlus.TextVerticalAlignment = Janus.Windows.EditControls.TextAlignment.Near
        '
        'cboJobClass
        '
        Me.cboJobClass.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem13.FormatStyle.Alpha = 0
        UiComboBoxItem13.IsSeparator = False
        UiComboBoxItem13.Text = "Residential"
        UiComboBoxItem13.Value = "Residential"
        UiComboBoxItem14.FormatStyle.Alpha = 0
        UiComboBoxItem14.IsSeparator = False
        UiComboBoxItem14.Text = "Commercial"
        UiComboBoxItem14.Value = "Commercial"
        UiComboBoxItem15.FormatStyle.Alpha = 0
        UiComboBoxItem15.IsSeparator = False
        UiComboBoxItem15.Text = "Remodel"
        UiComboBoxItem15.Value = "Remodel"
        UiComboBoxItem16.FormatStyle.Alpha = 0
        UiComboBoxItem16.IsSeparator = False
        UiComboBoxItem16.Text = "Development"
        UiComboBoxItem16.Value = "Development"
        UiComboBoxItem17.FormatStyle.Alpha = 0
        UiComboBoxItem17.IsSeparator = False
        UiComboBoxItem17.Text = "Other"
        UiComboBoxItem17.Value = "Other"
        Me.cboJobClass.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem13, UiComboBoxItem14, UiComboBoxItem15, UiComboBoxItem16, UiComboBoxItem17})
        Me.cboJobClass.Location = New System.Drawing.Point(98, 208)
        Me.cboJobClass.Name = "cboJobClass"
        Me.cboJobClass.Size = New System.Drawing.Size(165, 21)
        Me.cboJobClass.TabIndex = 7
        Me.cboJobClass.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtJobType
        '
        Me.txtJobType.Location = New System.Drawing.Point(98, 181)
        Me.txtJobType.MaxLength = 50
        Me.txtJobType.Name = "txtJobType"
        Me.txtJobType.Size = New System.Drawing.Size(238, 21)
        Me.txtJobType.TabIndex = 6
        '
        'txtJobDesc
        '
        Me.txtJobDesc.Location = New System.Drawing.Point(98, 154)
        Me.txtJobDesc.MaxLength = 50
        Me.txtJobDesc.Name = "txtJobDesc"
        Me.txtJobDesc.Size = New System.Drawing.Size(238, 21)
        Me.txtJobDesc.TabIndex = 5
        '
        'txtJobName
        '
        Me.txtJobName.Location = New System.Drawing.Point(98, 127)
        Me.txtJobName.MaxLength = 50
        Me.txtJobName.Name = "txtJobName"
        Me.txtJobName.Size = New System.Drawing.Size(238, 21)
        Me.txtJobName.TabIndex = 4
        '
        'txtLotNo
        '
        Me.txtLotNo.Location = New System.Drawing.Point(98, 73)
        Me.txtLotNo.MaxLength = 5
        Me.txtLotNo.Name = "txtLotNo"
        Me.txtLotNo.Size = New System.Drawing.Size(71, 21)
        Me.txtLotNo.TabIndex = 2
        '
        'picProjLookup
        '
        Me.picProjLookup.BackColor = System.Drawing.Color.Transparent
        Me.picProjLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picProjLookup.Image = My.Resources.Resources._23_6_16x16
        Me.picProjLookup.Location = New System.Drawing.Point(139, 21)
        Me.picProjLookup.Name = "picProjLookup"
        Me.picProjLookup.Size = New System.Drawing.Size(20, 20)
        Me.picProjLookup.TabIndex = 41
        Me.picProjLookup.TabStop = False
        Me.picProjLookup.Tag = "txtProjNo"
        '
        'txtProjName
        '
        Me.txtProjName.BackColor = System.Drawing.Color.White
        Me.txtProjName.Location = New System.Drawing.Point(165, 19)
        Me.txtProjName.Name = "txtProjName"
        Me.txtProjName.Size = New System.Drawing.Size(171, 21)
        Me.txtProjName.TabIndex = 16
        '
        'lblSqFt
        '
        Me.lblSqFt.AutoSize = True
        Me.lblSqFt.BackColor = System.Drawing.Color.Transparent
        Me.lblSqFt.Location = New System.Drawing.Point(377, 23)
        Me.lblSqFt.Name = "lblSqFt"
        Me.lblSqFt.Size = New System.Drawing.Size(52, 15)
        Me.lblSqFt.TabIndex = 14
        Me.lblSqFt.Text = "Sq. Feet"
        '
        'lblFloorPlan
        '
        Me.lblFloorPlan.AutoSize = True
        Me.lblFloorPlan.BackColor = System.Drawing.Color.Transparent
        Me.lblFloorPlan.Location = New System.Drawing.Point(366, 49)
        Me.lblFloorPlan.Name = "lblFloorPlan"
        Me.lblFloorPlan.Size = New System.Drawing.Size(63, 15)
        Me.lblFloorPlan.TabIndex = 13
        Me.lblFloorPlan.Text = "Floor Plan"
        '
        'lblPlanType
        '
        Me.lblPlanType.AutoSize = True
        Me.lblPlanType.BackColor = System.Drawing.Color.Transparent
        Me.lblPlanType.Location = New System.Drawing.Point(368, 76)
        Me.lblPlanType.Name = "lblPlanType"
        Me.lblPlanType.Size = New System.Drawing.Size(61, 15)
        Me.lblPlanType.TabIndex = 12
        Me.lblPlanType.Text = "Plan Type"
        '
        'lblFoundation
        '
        Me.lblFoundation.AutoSize = True
        Me.lblFoundation.BackColor = System.Drawing.Color.Transparent
        Me.lblFoundation.Location = New System.Drawing.Point(360, 103)
        Me.lblFoundation.Name = "lblFoundation"
        Me.lblFoundation.Size = New System.Drawing.Size(69, 15)
        Me.lblFoundation.TabIndex = 11
        Me.lblFoundation.Text = "Foundation"
        '
        'lblElevation
        '
        Me.lblElevation.AutoSize = True
        Me.lblElevation.BackColor = System.Drawing.Color.Transparent
        Me.lblElevation.Location = New System.Drawing.Point(372, 130)
        Me.lblElevation.Name = "lblElevation"
        Me.lblElevation.Size = New System.Drawing.Size(57, 15)
        Me.lblElevation.TabIndex = 10
        Me.lblElevation.Text = "Elevation"
        '
        'lblDept
        '
        Me.lblDept.AutoSize = True
        Me.lblDept.BackColor = System.Drawing.Color.Transparent
        Me.lblDept.Location = New System.Drawing.Point(357, 212)
        Me.lblDept.Name = "lblDept"
        Me.lblDept.Size = New System.Drawing.Size(72, 15)
        Me.lblDept.TabIndex = 9
        Me.lblDept.Text = "Department"
        '
        'lblDefaultGL
        '
        Me.lblDefaultGL.AutoSize = True
        Me.lblDefaultGL.BackColor = System.Drawing.Color.Transparent
        Me.lblDefaultGL.Location = New System.Drawing.Point(339, 185)
        Me.lblDefaultGL.Name = "lblDefaultGL"
        Me.lblDefaultGL.Size = New System.Drawing.Size(90, 15)
        Me.lblDefaultGL.TabIndex = 8
        Me.lblDefaultGL.Text = "Default G/L No."
        '
        'lblCostPlus
        '
        Me.lblCostPlus.AutoSize = True
        Me.lblCostPlus.BackColor = System.Drawing.Color.Transparent
        Me.lblCostPlus.Location = New System.Drawing.Point(7, 238)
        Me.lblCostPlus.Name = "lblCostPlus"
        Me.lblCostPlus.Size = New System.Drawing.Size(85, 15)
        Me.lblCostPlus.TabIndex = 7
        Me.lblCostPlus.Text = "Cost-Plus Job"
        '
        'lblJobClass
        '
        Me.lblJobClass.AutoSize = True
        Me.lblJobClass.BackColor = System.Drawing.Color.Transparent
        Me.lblJobClass.Location = New System.Drawing.Point(29, 212)
        Me.lblJobClass.Name = "lblJobClass"
        Me.lblJobClass.Size = New System.Drawing.Size(63, 15)
        Me.lblJobClass.TabIndex = 6
        Me.lblJobClass.Text = "Job Class"
        '
        'lblJobType
        '
        Me.lblJobType.AutoSize = True
        Me.lblJobType.BackColor = System.Drawing.Color.Transparent
        Me.lblJobType.Location = New System.Drawing.Point(36, 184)
        Me.lblJobType.Name = "lblJobType"
        Me.lblJobType.Size = New System.Drawing.Size(56, 15)
        Me.lblJobType.TabIndex = 5
        Me.lblJobType.Text = "Job Type"
        '
        'lblJobDesc
        '
        Me.lblJobDesc.AutoSize = True
        Me.lblJobDesc.BackColor = System.Drawing.Color.Transparent
        Me.lblJobDesc.Location = New System.Drawing.Point(22, 157)
        Me.lblJobDesc.Name = "lblJobDesc"
        Me.lblJobDesc.Size = New System.Drawing.Size(70, 15)
        Me.lblJobDesc.TabIndex = 4
        Me.lblJobDesc.Text = "Description"
        '
        'lblJobName
        '
        Me.lblJobName.AutoSize = True
        Me.lblJobName.BackColor = System.Drawing.Color.Transparent
        Me.lblJobName.Location = New System.Drawing.Point(28, 130)
        Me.lblJobName.Name = "lblJobName"
        Me.lblJobName.Size = New System.Drawing.Size(64, 15)
        Me.lblJobName.TabIndex = 3
        Me.lblJobName.Text = "Job Name"
        '
        'lblLotNo
        '
        Me.lblLotNo.AutoSize = True
        Me.lblLotNo.BackColor = System.Drawing.Color.Transparent
        Me.lblLotNo.Location = New System.Drawing.Point(46, 76)
        Me.lblLotNo.Name = "lblLotNo"
        Me.lblLotNo.Size = New System.Drawing.Size(46, 15)
        Me.lblLotNo.TabIndex = 2
        Me.lblLotNo.Text = "Lot No."
        '
        'lblJobNo
        '
        Me.lblJobNo.AutoSize = True
        Me.lblJobNo.BackColor = System.Drawing.Color.Transparent
        Me.lblJobNo.Location = New System.Drawing.Point(43, 49)
        Me.lblJobNo.Name = "lblJobNo"
        Me.lblJobNo.Size = New System.Drawing.Size(49, 15)
        Me.lblJobNo.TabIndex = 1
        Me.lblJobNo.Text = "Job No."
        '
        'lblProject
        '
        Me.lblProject.AutoSize = True
        Me.lblProject.BackColor = System.Drawing.Color.Transparent
        Me.lblProject.Location = New System.Drawing.Point(47, 22)
        Me.lblProject.Name = "lblProject"
        Me.lblProject.Size = New System.Drawing.Size(45, 15)
        Me.lblProject.TabIndex = 0
        Me.lblProject.Text = "Project"
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Controls.Add(Me.cboAddrCounty)
        Me.UiTabPage2.Controls.Add(Me.cboAddrState)
        Me.UiTabPage2.Controls.Add(Me.txtAddrZip)
        Me.UiTabPage2.Controls.Add(Me.txtAddrCity)
        Me.UiTabPage2.Controls.Add(Me.txtAddress3)
        Me.UiTabPage2.Controls.Add(Me.txtAddrFax)
        Me.UiTabPage2.Controls.Add(Me.txtAddrPhone)
        Me.UiTabPage2.Controls.Add(Me.lblAddrCounty)
        Me.UiTabPage2.Controls.Add(Me.lblAddrZip)
        Me.UiTabPage2.Controls.Add(Me.lblAddrState)
        Me.UiTabPage2.Controls.Add(Me.lblAddrCity)
        Me.UiTabPage2.Controls.Add(Me.lblAddress3)
        Me.UiTabPage2.Controls.Add(Me.lblAddrPhone)
        Me.UiTabPage2.Controls.Add(Me.lblAddrFax)
        Me.UiTabPage2.Controls.Add(Me.txtAddrPrimary)
        Me.UiTabPage2.Controls.Add(Me.txtAddrSecondary)
        Me.UiTabPage2.Controls.Add(Me.txtAddress2)
        Me.UiTabPage2.Controls.Add(Me.txtAddress1)
        Me.UiTabPage2.Controls.Add(Me.lblAddress1)
        Me.UiTabPage2.Controls.Add(Me.lblAddress2)
        Me.UiTabPage2.Controls.Add(Me.lblAddrPrimary)
        Me.UiTabPage2.Controls.Add(Me.lblAddrSecondary)
        Me.UiTabPage2.Controls.Add(Me.txtAddrJobName)
        Me.UiTabPage2.Controls.Add(Me.txtAddrJobNo)
        Me.UiTabPage2.Controls.Add(Me.txtAddrProj)
        Me.UiTabPage2.Controls.Add(Me.lblAddrJobName)
        Me.UiTabPage2.Controls.Add(Me.lblAddrJobNo)
        Me.UiTabPage2.Controls.Add(Me.lblAddrProj)
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 23)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.PanelFormatStyle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.UiTabPage2.Size = New System.Drawing.Size(684, 374)
        Me.UiTabPage2.StateStyles.FormatStyle.BackColor = System.Drawing.SystemColors.Control
        Me.UiTabPage2.TabStop = True
        Me.UiTabPage2.Text = "Job &Address"
        '
        'cboAddrCounty
        '
        Me.cboAddrCounty.ComboStyle = Janus.Windows.GridEX.ComboStyle.DropDownList
        cboAddrCounty_DesignTimeLayout_Reference_0.LayoutString = resources.GetString("cboAddrCounty_DesignTimeLayout.LayoutString")
        Me.cboAddrCounty.DesignTimeLayout = cboAddrCounty_DesignTimeLayout_Reference_0
        Me.cboAddrCounty.DisplayMember = "CntyName"
        Me.cboAddrCounty.Location = New System.Drawing.Point(129, 222)
        Me.cboAddrCounty.Name = "cboAddrCounty"
        Me.cboAddrCounty.SelectedIndex = -1
        Me.cboAddrCounty.SelectedItem = Nothing
        Me.cboAddrCounty.Size = New System.Drawing.Size(165, 21)
        Me.cboAddrCounty.TabIndex = 6
        Me.cboAddrCounty.ValueMember = "CntyNo"
        Me.cboAddrCounty.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'cboAddrState
        '
        Me.cboAddrState.ComboStyle = Janus.Windows.GridEX.ComboStyle.DropDownList
        cboAddrState_DesignTimeLayout_Reference_0.LayoutString = resources.GetString("cboAddrState_DesignTimeLayout.LayoutString")
        Me.cboAddrState.DesignTimeLayout = cboAddrState_DesignTimeLayout_Reference_0
        Me.cboAddrState.DisplayMember = "StateName"
        Me.cboAddrState.Location = New System.Drawing.Point(129, 168)
        Me.cboAddrState.Name = "cboAddrState"
        Me.cboAddrState.SelectedIndex = -1
        Me.cboAddrState.SelectedItem = Nothing
        Me.cboAddrState.Size = New System.Drawing.Size(165, 21)
        Me.cboAddrState.TabIndex = 4
        Me.cboAddrState.ValueMember = "StateNo"
        Me.cboAddrState.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtAddrZip
        '
        Me.txtAddrZip.Location = New System.Drawing.Point(129, 195)
        Me.txtAddrZip.Mask = "00000-####"
        Me.txtAddrZip.MaxLength = 10
        Me.txtAddrZip.Name = "txtAddrZip"
        Me.txtAddrZip.Size = New System.Drawing.Size(110, 21)
        Me.txtAddrZip.TabIndex = 5
        '
        'txtAddrCity
        '
        Me.txtAddrCity.Location = New System.Drawing.Point(129, 141)
        Me.txtAddrCity.MaxLength = 30
        Me.txtAddrCity.Name = "txtAddrCity"
        Me.txtAddrCity.Size = New System.Drawing.Size(202, 21)
        Me.txtAddrCity.TabIndex = 3
        '
        'txtAddress3
        '
        Me.txtAddress3.Location = New System.Drawing.Point(129, 114)
        Me.txtAddress3.MaxLength = 50
        Me.txtAddress3.Name = "txtAddress3"
        Me.txtAddress3.Size = New System.Drawing.Size(202, 21)
        Me.txtAddress3.TabIndex = 2
        '
        'txtAddrFax
        '
        Me.txtAddrFax.Location = New System.Drawing.Point(447, 141)
        Me.txtAddrFax.Mask = "!(###) 000-0000"
        Me.txtAddrFax.Name = "txtAddrFax"
        Me.txtAddrFax.Size = New System.Drawing.Size(120, 21)
        Me.txtAddrFax.TabIndex = 10
        '
        'txtAddrPhone
        '
        Me.txtAddrPhone.Location = New System.Drawing.Point(447, 114)
        Me.txtAddrPhone.Mask = "!(###) 000-0000"
        Me.txtAddrPhone.Name = "txtAddrPhone"
        Me.txtAddrPhone.Size = New System.Drawing.Size(120, 21)
        Me.txtAddrPhone.TabIndex = 9
        '
        'lblAddrCounty
        '
        Me.lblAddrCounty.AutoSize = True
        Me.lblAddrCounty.BackColor = System.Drawing.Color.Transparent
        Me.lblAddrCounty.Location = New System.Drawing.Point(78, 225)
        Me.lblAddrCounty.Name = "lblAddrCounty"
        Me.lblAddrCounty.Size = New System.Drawing.Size(45, 15)
        Me.lblAddrCounty.TabIndex = 69
        Me.lblAddrCounty.Text = "County"
        '
        'lblAddrZip
        '
        Me.lblAddrZip.AutoSize = True
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
#End Region

End Class
