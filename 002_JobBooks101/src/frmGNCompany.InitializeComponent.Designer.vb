Partial Public Class frmGNCompany
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim cboJCType_Item4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim cboJCType_Item16 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim cboJCType_Item17 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim cboJCType_Item18 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim cboReportsDest_Item12 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim cboReportsDest_Item13 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim cboReportsDest_Item14 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem28 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem29 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem30 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem15 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem16 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem19 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem20 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem21 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem22 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem23 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem24 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem25 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem26 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem27 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem31 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem13 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem17 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem18 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem9 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim grdChkAccts_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim Column2_ButtonImage_Reference_0Reference As Janus.Windows.Common.Layouts.JanusLayoutReference = New Janus.Windows.Common.Layouts.JanusLayoutReference("GridEXLayoutData.RootTable.Columns.Column2.ButtonImage")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGNCompany))
        Dim UIComboBoxItem10 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UIComboBoxItem11 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Me.lblCompanyNo = New System.Windows.Forms.Label
        Me.lblCompanyName = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblYear = New System.Windows.Forms.Label
        Me.txtCompanyYear = New System.Windows.Forms.TextBox
        Me.txtCompanyName = New System.Windows.Forms.TextBox
        Me.txtCompanyNo = New System.Windows.Forms.TextBox
        Me.UiTab1 = New Janus.Windows.UI.Tab.UITab
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage
        Me.txtFaxNo = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtPhoneNo = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtState = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtZip = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.chkPasswords = New Janus.Windows.EditControls.UICheckBox
        Me.cboJCType = New Janus.Windows.EditControls.UIComboBox
        Me.txtStateID = New System.Windows.Forms.TextBox
        Me.txtFedID = New System.Windows.Forms.TextBox
        Me.txtWebSite = New System.Windows.Forms.TextBox
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.txtAddr3 = New System.Windows.Forms.TextBox
        Me.txtAddr2 = New System.Windows.Forms.TextBox
        Me.txtAddr1 = New System.Windows.Forms.TextBox
        Me.lblWebSite = New System.Windows.Forms.Label
        Me.lblJCType = New System.Windows.Forms.Label
        Me.lblPhoneNo = New System.Windows.Forms.Label
        Me.lblFaxNo = New System.Windows.Forms.Label
        Me.lblPasswords = New System.Windows.Forms.Label
        Me.lblCityStZip = New System.Windows.Forms.Label
        Me.lblStateID = New System.Windows.Forms.Label
        Me.lblEmail = New System.Windows.Forms.Label
        Me.lblFedID = New System.Windows.Forms.Label
        Me.lblAddr3 = New System.Windows.Forms.Label
        Me.lblAddr2 = New System.Windows.Forms.Label
        Me.lblAddr1 = New System.Windows.Forms.Label
        Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage
        Me.txtNoChkCopies = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lbl1099FeedLimit = New System.Windows.Forms.Label
        Me.lblChkFeedLimit = New System.Windows.Forms.Label
        Me.txtNo1099LineFeeds = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtNoChkLineFeeds = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.chkPrtOverEstimate = New Janus.Windows.EditControls.UICheckBox
        Me.chkPrtAuditTrails = New Janus.Windows.EditControls.UICheckBox
        Me.cboReportsDest = New Janus.Windows.EditControls.UIComboBox
        Me.lblPrtOverEstimate = New System.Windows.Forms.Label
        Me.lblPrtAuditTrails = New System.Windows.Forms.Label
        Me.lblNoChkLineFeeds = New System.Windows.Forms.Label
        Me.lblNo1099LineFeeds = New System.Windows.Forms.Label
        Me.lblReportsDest = New System.Windows.Forms.Label
        Me.lblNoCopiesChks = New System.Windows.Forms.Label
        Me.UiTabPage3 = New Janus.Windows.UI.Tab.UITabPage
        Me.picCurrProfit = New System.Windows.Forms.PictureBox
        Me.picBankCharges = New System.Windows.Forms.PictureBox
        Me.picBankInterest = New System.Windows.Forms.PictureBox
        Me.picDiscRetained = New System.Windows.Forms.PictureBox
        Me.picWrkComp = New System.Windows.Forms.PictureBox
        Me.picGenLiab = New System.Windows.Forms.PictureBox
        Me.picAPRetainage = New System.Windows.Forms.PictureBox
        Me.picRetEarnings = New System.Windows.Forms.PictureBox
        Me.picAcctsPayable = New System.Windows.Forms.PictureBox
        Me.picLastRevenue = New System.Windows.Forms.PictureBox
        Me.picFirstCost = New System.Windows.Forms.PictureBox
        Me.picFirstExpense = New System.Windows.Forms.PictureBox
        Me.picLastBalance = New System.Windows.Forms.PictureBox
        Me.picFirstCash = New System.Windows.Forms.PictureBox
        Me.picLastCash = New System.Windows.Forms.PictureBox
        Me.picFirstIncome = New System.Windows.Forms.PictureBox
        Me.picLastIncome = New System.Windows.Forms.PictureBox
        Me.picFirstBalance = New System.Windows.Forms.PictureBox
        Me.txtDiscRetained = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtWrkComp = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtGenLiab = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtBankInterest = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtAPRetainage = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtRetEarnings = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtCurrProfit = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtBankCharges = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtAcctsPayable = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.lblDiscRetained = New System.Windows.Forms.Label
        Me.lblGenLiab = New System.Windows.Forms.Label
        Me.lblAPRetainage = New System.Windows.Forms.Label
        Me.lblRetEarnings = New System.Windows.Forms.Label
        Me.lblCurrProfit = New System.Windows.Forms.Label
        Me.lblBankInterest = New System.Windows.Forms.Label
        Me.lblWrkComp = New System.Windows.Forms.Label
        Me.lblBankCharges = New System.Windows.Forms.Label
        Me.lblAcctsPayable = New System.Windows.Forms.Label
        Me.txtLastBalance = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtFirstCash = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtLastCash = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtFirstExpense = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtFirstIncome = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtLastIncome = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtLastRevenue = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtFirstCost = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtFirstBalance = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.lblLastBalance = New System.Windows.Forms.Label
        Me.lblLastCash = New System.Windows.Forms.Label
        Me.lblFirstIncome = New System.Windows.Forms.Label
        Me.lblLastIncome = New System.Windows.Forms.Label
        Me.lblLastRevenue = New System.Windows.Forms.Label
        Me.lblFirstExpense = New System.Windows.Forms.Label
        Me.lblFirstCash = New System.Windows.Forms.Label
        Me.lblFirstCost = New System.Windows.Forms.Label
        Me.lblFirstBalance = New System.Windows.Forms.Label
        Me.UiTabPage4 = New Janus.Windows.UI.Tab.UITabPage
        Me.chkAutoNbrJobs = New Janus.Windows.EditControls.UICheckBox
        Me.cboFYEndMonth = New Janus.Windows.EditControls.UIComboBox
        Me.lblPeriod13Cutoff = New System.Windows.Forms.Label
        Me.lblFYEnd = New System.Windows.Forms.Label
        Me.lblFYStart = New System.Windows.Forms.Label
        Me.txtPeriod13Cutoff = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtFYStartYear = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtFYEndYear = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.cboFYStartMonth = New Janus.Windows.EditControls.UIComboBox
        Me.picCOC = New System.Windows.Forms.PictureBox
        Me.picBilling = New System.Windows.Forms.PictureBox
        Me.picConstRev = New System.Windows.Forms.PictureBox
        Me.picEM = New System.Windows.Forms.PictureBox
        Me.picConstLoan = New System.Windows.Forms.PictureBox
        Me.picWIP = New System.Windows.Forms.PictureBox
        Me.txtCOC = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtBilling = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtConstLoan = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtEM = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtConstRev = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtWIP = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.chkCOC = New Janus.Windows.EditControls.UICheckBox
        Me.chkBilling = New Janus.Windows.EditControls.UICheckBox
        Me.chkConstRev = New Janus.Windows.EditControls.UICheckBox
        Me.chkEM = New Janus.Windows.EditControls.UICheckBox
        Me.chkConstLoan = New Janus.Windows.EditControls.UICheckBox
        Me.chkWIP = New Janus.Windows.EditControls.UICheckBox
        Me.UiTabPage5 = New Janus.Windows.UI.Tab.UITabPage
        Me.grdChkAccts = New Janus.Windows.GridEX.GridEX
        Me.CometDatabaseDataSet = New JobBooks101.CometDatabaseDataSet
        Me.UiTabPage7 = New Janus.Windows.UI.Tab.UITabPage
        Me.picARRetainage = New System.Windows.Forms.PictureBox
        Me.picARSalesTax = New System.Windows.Forms.PictureBox
        Me.txtARRetainage = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtARSalesTaxAcct = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtStartInvNo = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtNoInvCopies = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblStartInvNo = New System.Windows.Forms.Label
        Me.lblARRetainage = New System.Windows.Forms.Label
        Me.lblNoInvCopies = New System.Windows.Forms.Label
        Me.lblARSalesTaxAcct = New System.Windows.Forms.Label
        Me.txtPOCopies = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.cboPOFormat = New Janus.Windows.EditControls.UIComboBox
        Me.lblPOCopies = New System.Windows.Forms.Label
        Me.lblPOFormat = New System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.MainDataSet = New JobBooks101.MainDataSet
        Me.GroupBox1.SuspendLayout()
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTab1.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.UiTabPage2.SuspendLayout()
        Me.UiTabPage3.SuspendLayout()
        CType(Me.picCurrProfit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBankCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBankInterest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDiscRetained, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWrkComp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picGenLiab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAPRetainage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRetEarnings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAcctsPayable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLastRevenue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFirstCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFirstExpense, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLastBalance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFirstCash, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLastCash, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFirstIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLastIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFirstBalance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage4.SuspendLayout()
        CType(Me.picCOC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBilling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picConstRev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picConstLoan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWIP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage5.SuspendLayout()
        CType(Me.grdChkAccts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CometDatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage7.SuspendLayout()
        CType(Me.picARRetainage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picARSalesTax, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCompanyNo
        '
        Me.lblCompanyNo.AutoSize = True
        Me.lblCompanyNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompanyNo.Location = New System.Drawing.Point(21, 23)
        Me.lblCompanyNo.Name = "lblCompanyNo"
        Me.lblCompanyNo.Size = New System.Drawing.Size(82, 15)
        Me.lblCompanyNo.TabIndex = 0
        Me.lblCompanyNo.Text = "Company No."
        '
        'lblCompanyName
        '
        Me.lblCompanyName.AutoSize = True
        Me.lblCompanyName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompanyName.Location = New System.Drawing.Point(6, 50)
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Size = New System.Drawing.Size(97, 15)
        Me.lblCompanyName.TabIndex = 1
        Me.lblCompanyName.Text = "Company Name"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblYear)
        Me.GroupBox1.Controls.Add(Me.txtCompanyYear)
        Me.GroupBox1.Controls.Add(Me.txtCompanyName)
        Me.GroupBox1.Controls.Add(Me.txtCompanyNo)
        Me.GroupBox1.Controls.Add(Me.lblCompanyNo)
        Me.GroupBox1.Controls.Add(Me.lblCompanyName)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(590, 84)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Company Identification"
        '
        'lblYear
        '
        Me.lblYear.AutoSize = True
        Me.lblYear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYear.Location = New System.Drawing.Point(412, 50)
        Me.lblYear.Name = "lblYear"
        Me.lblYear.Size = New System.Drawing.Size(32, 15)
        Me.lblYear.TabIndex = 3
        Me.lblYear.Text = "Year"
        '
        'txtCompanyYear
        '
        Me.txtCompanyYear.BackColor = System.Drawing.Color.White
        Me.txtCompanyYear.Enabled = False
        Me.txtCompanyYear.Location = New System.Drawing.Point(450, 47)
        Me.txtCompanyYear.MaxLength = 4
        Me.txtCompanyYear.Name = "txtCompanyYear"
        Me.txtCompanyYear.Size = New System.Drawing.Size(64, 21)
        Me.txtCompanyYear.TabIndex = 2
        '
        'txtCompanyName
        '
        Me.txtCompanyName.BackColor = System.Drawing.Color.White
        Me.txtCompanyName.Enabled = False
        Me.txtCompanyName.Location = New System.Drawing.Point(109, 47)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(295, 21)
        Me.txtCompanyName.TabIndex = 1
        '
        'txtCompanyNo
        '
        Me.txtCompanyNo.BackColor = System.Drawing.Color.White
        Me.txtCompanyNo.Enabled = False
        Me.txtCompanyNo.Location = New System.Drawing.Point(109, 20)
        Me.txtCompanyNo.MaxLength = 2
        Me.txtCompanyNo.Name = "txtCompanyNo"
        Me.txtCompanyNo.Size = New System.Drawing.Size(49, 21)
        Me.txtCompanyNo.TabIndex = 0
        '
        'UiTab1
        '
        Me.UiTab1.BackColor = System.Drawing.Color.Transparent
        Me.UiTab1.Location = New System.Drawing.Point(12, 102)
        Me.UiTab1.MultiLine = True
        Me.UiTab1.Name = "UiTab1"
        Me.UiTab1.Size = New System.Drawing.Size(591, 290)
        Me.UiTab1.TabIndex = 3
        Me.UiTab1.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1, Me.UiTabPage2, Me.UiTabPage3, Me.UiTabPage4, Me.UiTabPage5, Me.UiTabPage7})
        Me.UiTab1.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.txtFaxNo)
        Me.UiTabPage1.Controls.Add(Me.txtPhoneNo)
        Me.UiTabPage1.Controls.Add(Me.txtState)
        Me.UiTabPage1.Controls.Add(Me.txtZip)
        Me.UiTabPage1.Controls.Add(Me.chkPasswords)
        Me.UiTabPage1.Controls.Add(Me.cboJCType)
        Me.UiTabPage1.Controls.Add(Me.txtStateID)
        Me.UiTabPage1.Controls.Add(Me.txtFedID)
        Me.UiTabPage1.Controls.Add(Me.txtWebSite)
        Me.UiTabPage1.Controls.Add(Me.txtEmail)
        Me.UiTabPage1.Controls.Add(Me.txtCity)
        Me.UiTabPage1.Controls.Add(Me.txtAddr3)
        Me.UiTabPage1.Controls.Add(Me.txtAddr2)
        Me.UiTabPage1.Controls.Add(Me.txtAddr1)
        Me.UiTabPage1.Controls.Add(Me.lblWebSite)
        Me.UiTabPage1.Controls.Add(Me.lblJCType)
        Me.UiTabPage1.Controls.Add(Me.lblPhoneNo)
        Me.UiTabPage1.Controls.Add(Me.lblFaxNo)
        Me.UiTabPage1.Controls.Add(Me.lblPasswords)
        Me.UiTabPage1.Controls.Add(Me.lblCityStZip)
        Me.UiTabPage1.Controls.Add(Me.lblStateID)
        Me.UiTabPage1.Controls.Add(Me.lblEmail)
        Me.UiTabPage1.Controls.Add(Me.lblFedID)
        Me.UiTabPage1.Controls.Add(Me.lblAddr3)
        Me.UiTabPage1.Controls.Add(Me.lblAddr2)
        Me.UiTabPage1.Controls.Add(Me.lblAddr1)
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 23)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.PanelFormatStyle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.UiTabPage1.Size = New System.Drawing.Size(589, 266)
        Me.UiTabPage1.StateStyles.FormatStyle.BackColor = System.Drawing.SystemColors.Control
        Me.UiTabPage1.TabStop = True
        Me.UiTabPage1.Text = "Co&mpany"
        '
        'txtFaxNo
        '
        Me.txtFaxNo.Location = New System.Drawing.Point(78, 149)
        Me.txtFaxNo.Mask = "!(###) 000-0000"
        Me.txtFaxNo.Name = "txtFaxNo"
        Me.txtFaxNo.Size = New System.Drawing.Size(108, 21)
        Me.txtFaxNo.TabIndex = 10
        '
        'txtPhoneNo
        '
        Me.txtPhoneNo.Location = New System.Drawing.Point(78, 122)
        Me.txtPhoneNo.Mask = "!(###) 000-0000"
        Me.txtPhoneNo.Name = "txtPhoneNo"
        Me.txtPhoneNo.Size = New System.Drawing.Size(108, 21)
        Me.txtPhoneNo.TabIndex = 9
        '
        'txtState
        '
        Me.txtState.Location = New System.Drawing.Point(192, 95)
        Me.txtState.Mask = "LL"
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(43, 21)
        Me.txtState.TabIndex = 7
        '
        'txtZip
        '
        Me.txtZip.Location = New System.Drawing.Point(241, 95)
        Me.txtZip.Mask = "00000-####"
        Me.txtZip.MaxLength = 10
        Me.txtZip.Name = "txtZip"
        Me.txtZip.Size = New System.Drawing.Size(84, 21)
        Me.txtZip.TabIndex = 8
        '
        'chkPasswords
        '
        Me.chkPasswords.BackColor = System.Drawing.Color.Transparent
        Me.chkPasswords.Location = New System.Drawing.Point(422, 93)
        Me.chkPasswords.Name = "chkPasswords"
        Me.chkPasswords.Size = New System.Drawing.Size(28, 23)
        Me.chkPasswords.TabIndex = 16
        '
        'cboJCType
        '
        Me.cboJCType.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        cboJCType_Item4.FormatStyle.Alpha = 0
        cboJCType_Item4.IsSeparator = False
        cboJCType_Item4.Text = "WIP + Job No."
        cboJCType_Item4.Value = "0"
        cboJCType_Item16.FormatStyle.Alpha = 0
        cboJCType_Item16.IsSeparator = False
        cboJCType_Item16.Text = "WIP Summarized"
        cboJCType_Item16.Value = "1"
        cboJCType_Item17.FormatStyle.Alpha = 0
        cboJCType_Item17.IsSeparator = False
        cboJCType_Item17.Text = "COC + Job No."
        cboJCType_Item17.Value = "2"
        cboJCType_Item18.FormatStyle.Alpha = 0
        cboJCType_Item18.IsSeparator = False
        cboJCType_Item18.Text = "COC Summarized"
        cboJCType_Item18.Value = "3"
        Me.cboJCType.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {cboJCType_Item4, cboJCType_Item16, cboJCType_Item17, cboJCType_Item18})
        Me.cboJCType.Location = New System.Drawing.Point(422, 68)
        Me.cboJCType.Name = "cboJCType"
        Me.cboJCType.Size = New System.Drawing.Size(159, 21)
        Me.cboJCType.TabIndex = 15
        Me.cboJCType.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtStateID
        '
        Me.txtStateID.Location = New System.Drawing.Point(422, 41)
        Me.txtStateID.MaxLength = 16
        Me.txtStateID.Name = "txtStateID"
        Me.txtStateID.Size = New System.Drawing.Size(125, 21)
        Me.txtStateID.TabIndex = 14
        '
        'txtFedID
        '
        Me.txtFedID.Location = New System.Drawing.Point(422, 14)
        Me.txtFedID.MaxLength = 15
        Me.txtFedID.Name = "txtFedID"
        Me.txtFedID.Size = New System.Drawing.Size(125, 21)
        Me.txtFedID.TabIndex = 13
        '
        'txtWebSite
        '
        Me.txtWebSite.Location = New System.Drawing.Point(78, 203)
        Me.txtWebSite.MaxLength = 50
        Me.txtWebSite.Name = "txtWebSite"
        Me.txtWebSite.Size = New System.Drawing.Size(247, 21)
        Me.txtWebSite.TabIndex = 12
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(78, 176)
        Me.txtEmail.MaxLength = 50
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(247, 21)
        Me.txtEmail.TabIndex = 11
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(78, 95)
        Me.txtCity.MaxLength = 35
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(108, 21)
        Me.txtCity.TabIndex = 6
        '
        'txtAddr3
        '
        Me.txtAddr3.Location = New System.Drawing.Point(78, 68)
        Me.txtAddr3.MaxLength = 45
        Me.txtAddr3.Name = "txtAddr3"
        Me.txtAddr3.Size = New System.Drawing.Size(247, 21)
        Me.txtAddr3.TabIndex = 5
        '
        'txtAddr2
        '
        Me.txtAddr2.Location = New System.Drawing.Point(78, 41)
        Me.txtAddr2.MaxLength = 45
        Me.txtAddr2.Name = "txtAddr2"
        Me.txtAddr2.Size = New System.Drawing.Size(247, 21)
        Me.txtAddr2.TabIndex = 4
        '
        'txtAddr1
        '
        Me.txtAddr1.Location = New System.Drawing.Point(78, 14)
        Me.txtAddr1.MaxLength = 45
        Me.txtAddr1.Name = "txtAddr1"
        Me.txtAddr1.Size = New System.Drawing.Size(247, 21)
        Me.txtAddr1.TabIndex = 3
        '
        'lblWebSite
        '
        Me.lblWebSite.AutoSize = True
        Me.lblWebSite.BackColor = System.Drawing.Color.Transparent
        Me.lblWebSite.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWebSite.Location = New System.Drawing.Point(16, 206)
        Me.lblWebSite.Name = "lblWebSite"
        Me.lblWebSite.Size = New System.Drawing.Size(56, 15)
        Me.lblWebSite.TabIndex = 13
        Me.lblWebSite.Text = "Web Site"
        '
        'lblJCType
        '
        Me.lblJCType.AutoSize = True
        Me.lblJCType.BackColor = System.Drawing.Color.Transparent
        Me.lblJCType.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJCType.Location = New System.Drawing.Point(331, 71)
        Me.lblJCType.Name = "lblJCType"
        Me.lblJCType.Size = New System.Drawing.Size(85, 15)
        Me.lblJCType.TabIndex = 12
        Me.lblJCType.Text = "Job Cost Type"
        '
        'lblPhoneNo
        '
        Me.lblPhoneNo.AutoSize = True
        Me.lblPhoneNo.BackColor = System.Drawing.Color.Transparent
        Me.lblPhoneNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhoneNo.Location = New System.Drawing.Point(7, 126)
        Me.lblPhoneNo.Name = "lblPhoneNo"
        Me.lblPhoneNo.Size = New System.Drawing.Size(65, 15)
        Me.lblPhoneNo.TabIndex = 11
        Me.lblPhoneNo.Text = "Phone No."
        '
        'lblFaxNo
        '
        Me.lblFaxNo.AutoSize = True
        Me.lblFaxNo.BackColor = System.Drawing.Color.Transparent
        Me.lblFaxNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFaxNo.Location = New System.Drawing.Point(24, 153)
        Me.lblFaxNo.Name = "lblFaxNo"
        Me.lblFaxNo.Size = New System.Drawing.Size(48, 15)
        Me.lblFaxNo.TabIndex = 10
        Me.lblFaxNo.Text = "Fax No."
        '
        'lblPasswords
        '
        Me.lblPasswords.AutoSize = True
        Me.lblPasswords.BackColor = System.Drawing.Color.Transparent
        Me.lblPasswords.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPasswords.Location = New System.Drawing.Point(346, 97)
        Me.lblPasswords.Name = "lblPasswords"
        Me.lblPasswords.Size = New System.Drawing.Size(70, 15)
        Me.lblPasswords.TabIndex = 9
        Me.lblPasswords.Text = "Passwords"
        '
        'lblCityStZip
        '
        Me.lblCityStZip.AutoSize = True
        Me.lblCityStZip.BackColor = System.Drawing.Color.Transparent
        Me.lblCityStZip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCityStZip.Location = New System.Drawing.Point(23, 97)
        Me.lblCityStZip.Name = "lblCityStZip"
        Me.lblCityStZip.Size = New System.Drawing.Size(49, 15)
        Me.lblCityStZip.TabIndex = 7
        Me.lblCityStZip.Text = "C / S / Z"
        '
        'lblStateID
        '
        Me.lblStateID.AutoSize = True
        Me.lblStateID.BackColor = System.Drawing.Color.Transparent
        Me.lblStateID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateID.Location = New System.Drawing.Point(366, 44)
        Me.lblStateID.Name = "lblStateID"
        Me.lblStateID.Size = New System.Drawing.Size(50, 15)
        Me.lblStateID.TabIndex = 6
        Me.lblStateID.Text = "State ID"
        '
        'lblEmail
        '
        Me.lblEmail.AutoSize = True
        Me.lblEmail.BackColor = System.Drawing.Color.Transparent
        Me.lblEmail.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmail.Location = New System.Drawing.Point(33, 179)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(39, 15)
        Me.lblEmail.TabIndex = 5
        Me.lblEmail.Text = "Email"
        '
        'lblFedID
        '
        Me.lblFedID.AutoSize = True
        Me.lblFedID.BackColor = System.Drawing.Color.Transparent
        Me.lblFedID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFedID.Location = New System.Drawing.Point(352, 17)
        Me.lblFedID.Name = "lblFedID"
        Me.lblFedID.Size = New System.Drawing.Size(64, 15)
        Me.lblFedID.TabIndex = 4
        Me.lblFedID.Text = "Federal ID"
        '
        'lblAddr3
        '
        Me.lblAddr3.AutoSize = True
        Me.lblAddr3.BackColor = System.Drawing.Color.Transparent
        Me.lblAddr3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddr3.Location = New System.Drawing.Point(9, 71)
        Me.lblAddr3.Name = "lblAddr3"
        Me.lblAddr3.Size = New System.Drawing.Size(63, 15)
        Me.lblAddr3.TabIndex = 3
        Me.lblAddr3.Text = "Address 3"
        '
        'lblAddr2
        '
        Me.lblAddr2.AutoSize = True
        Me.lblAddr2.BackColor = System.Drawing.Color.Transparent
        Me.lblAddr2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddr2.Location = New System.Drawing.Point(9, 44)
        Me.lblAddr2.Name = "lblAddr2"
        Me.lblAddr2.Size = New System.Drawing.Size(63, 15)
        Me.lblAddr2.TabIndex = 2
        Me.lblAddr2.Text = "Address 2"
        '
        'lblAddr1
        '
        Me.lblAddr1.AutoSize = True
        Me.lblAddr1.BackColor = System.Drawing.Color.Transparent
        Me.lblAddr1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddr1.Location = New System.Drawing.Point(9, 17)
        Me.lblAddr1.Name = "lblAddr1"
        Me.lblAddr1.Size = New System.Drawing.Size(63, 15)
        Me.lblAddr1.TabIndex = 1
        Me.lblAddr1.Text = "Address 1"
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Controls.Add(Me.txtNoChkCopies)
        Me.UiTabPage2.Controls.Add(Me.lbl1099FeedLimit)
        Me.UiTabPage2.Controls.Add(Me.lblChkFeedLimit)
        Me.UiTabPage2.Controls.Add(Me.txtNo1099LineFeeds)
        Me.UiTabPage2.Controls.Add(Me.txtNoChkLineFeeds)
        Me.UiTabPage2.Controls.Add(Me.chkPrtOverEstimate)
        Me.UiTabPage2.Controls.Add(Me.chkPrtAuditTrails)
        Me.UiTabPage2.Controls.Add(Me.cboReportsDest)
        Me.UiTabPage2.Controls.Add(Me.lblPrtOverEstimate)
        Me.UiTabPage2.Controls.Add(Me.lblPrtAuditTrails)
        Me.UiTabPage2.Controls.Add(Me.lblNoChkLineFeeds)
        Me.UiTabPage2.Controls.Add(Me.lblNo1099LineFeeds)
        Me.UiTabPage2.Controls.Add(Me.lblReportsDest)
        Me.UiTabPage2.Controls.Add(Me.lblNoCopiesChks)
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 23)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.PanelFormatStyle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.UiTabPage2.Size = New System.Drawing.Size(589, 266)
        Me.UiTabPage2.StateStyles.FormatStyle.BackColor = System.Drawing.SystemColors.Control
        Me.UiTabPage2.TabStop = True
        Me.UiTabPage2.Text = "&Form Printing"
        '
        'txtNoChkCopies
        '
        Me.txtNoChkCopies.DecimalDigits = 0
        Me.txtNoChkCopies.Location = New System.Drawing.Point(266, 43)
        Me.txtNoChkCopies.MaxLength = 1
        Me.txtNoChkCopies.Name = "txtNoChkCopies"
        Me.txtNoChkCopies.Size = New System.Drawing.Size(28, 21)
        Me.txtNoChkCopies.TabIndex = 1
        Me.txtNoChkCopies.Text = "0"
        Me.txtNoChkCopies.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lbl1099FeedLimit
        '
        Me.lbl1099FeedLimit.AutoSize = True
        Me.lbl1099FeedLimit.BackColor = System.Drawing.Color.Transparent
        Me.lbl1099FeedLimit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1099FeedLimit.Location = New System.Drawing.Point(300, 101)
        Me.lbl1099FeedLimit.Name = "lbl1099FeedLimit"
        Me.lbl1099FeedLimit.Size = New System.Drawing.Size(41, 15)
        Me.lbl1099FeedLimit.TabIndex = 35
        Me.lbl1099FeedLimit.Text = "-3 to 3"
        '
        'lblChkFeedLimit
        '
        Me.lblChkFeedLimit.AutoSize = True
        Me.lblChkFeedLimit.BackColor = System.Drawing.Color.Transparent
        Me.lblChkFeedLimit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChkFeedLimit.Location = New System.Drawing.Point(300, 74)
        Me.lblChkFeedLimit.Name = "lblChkFeedLimit"
        Me.lblChkFeedLimit.Size = New System.Drawing.Size(41, 15)
        Me.lblChkFeedLimit.TabIndex = 34
        Me.lblChkFeedLimit.Text = "-3 to 5"
        '
        'txtNo1099LineFeeds
        '
        Me.txtNo1099LineFeeds.DecimalDigits = 0
        Me.txtNo1099LineFeeds.Location = New System.Drawing.Point(266, 97)
        Me.txtNo1099LineFeeds.MaxLength = 2
        Me.txtNo1099LineFeeds.Name = "txtNo1099LineFeeds"
        Me.txtNo1099LineFeeds.Size = New System.Drawing.Size(28, 21)
        Me.txtNo1099LineFeeds.TabIndex = 3
        Me.txtNo1099LineFeeds.Text = "0"
        Me.txtNo1099LineFeeds.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtNoChkLineFeeds
        '
        Me.txtNoChkLineFeeds.DecimalDigits = 0
        Me.txtNoChkLineFeeds.Location = New System.Drawing.Point(266, 70)
        Me.txtNoChkLineFeeds.MaxLength = 2
        Me.txtNoChkLineFeeds.Name = "txtNoChkLineFeeds"
        Me.txtNoChkLineFeeds.Size = New System.Drawing.Size(28, 21)
        Me.txtNoChkLineFeeds.TabIndex = 2
        Me.txtNoChkLineFeeds.Text = "0"
        Me.txtNoChkLineFeeds.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'chkPrtOverEstimate
        '
        Me.chkPrtOverEstimate.BackColor = System.Drawing.Color.Transparent
        Me.chkPrtOverEstimate.Location = New System.Drawing.Point(266, 151)
        Me.chkPrtOverEstimate.Name = "chkPrtOverEstimate"
        Me.chkPrtOverEstimate.Size = New System.Drawing.Size(28, 23)
        Me.chkPrtOverEstimate.TabIndex = 5
        '
        'chkPrtAuditTrails
        '
        Me.chkPrtAuditTrails.BackColor = System.Drawing.Color.Transparent
        Me.chkPrtAuditTrails.Location = New System.Drawing.Point(266, 124)
        Me.chkPrtAuditTrails.Name = "chkPrtAuditTrails"
        Me.chkPrtAuditTrails.Size = New System.Drawing.Size(28, 23)
        Me.chkPrtAuditTrails.TabIndex = 4
        '
        'cboReportsDest
        '
        Me.cboReportsDest.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        cboReportsDest_Item12.FormatStyle.Alpha = 0
        cboReportsDest_Item12.IsSeparator = False
        cboReportsDest_Item12.Text = "Preview"
        cboReportsDest_Item12.Value = CType(0, Short)
        cboReportsDest_Item13.FormatStyle.Alpha = 0
        cboReportsDest_Item13.IsSeparator = False
        cboReportsDest_Item13.Text = "Print"
        cboReportsDest_Item13.Value = CType(1, Short)
        cboReportsDest_Item14.FormatStyle.Alpha = 0
        cboReportsDest_Item14.IsSeparator = False
        cboReportsDest_Item14.Text = "Adobe PDF"
        cboReportsDest_Item14.Value = CType(2, Short)
        UIComboBoxItem28.FormatStyle.Alpha = 0
        UIComboBoxItem28.IsSeparator = False
        UIComboBoxItem28.Text = "MS Word"
        UIComboBoxItem28.Value = CType(3, Short)
        UIComboBoxItem29.FormatStyle.Alpha = 0
        UIComboBoxItem29.IsSeparator = False
        UIComboBoxItem29.Text = "MS Excel"
        UIComboBoxItem29.Value = CType(4, Short)
        UIComboBoxItem30.FormatStyle.Alpha = 0
        UIComboBoxItem30.IsSeparator = False
        UIComboBoxItem30.Text = "HTML"
        UIComboBoxItem30.Value = CType(5, Short)
        Me.cboReportsDest.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {cboReportsDest_Item12, cboReportsDest_Item13, cboReportsDest_Item14, UIComboBoxItem28, UIComboBoxItem29, UIComboBoxItem30})
        Me.cboReportsDest.Location = New System.Drawing.Point(266, 16)
        Me.cboReportsDest.Name = "cboReportsDest"
        Me.cboReportsDest.Size = New System.Drawing.Size(159, 21)
        Me.cboReportsDest.TabIndex = 0
        Me.cboReportsDest.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'lblPrtOverEstimate
        '
        Me.lblPrtOverEstimate.AutoSize = True
        Me.lblPrtOverEstimate.BackColor = System.Drawing.Color.Transparent
        Me.lblPrtOverEstimate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrtOverEstimate.Location = New System.Drawing.Point(38, 155)
        Me.lblPrtOverEstimate.Name = "lblPrtOverEstimate"
        Me.lblPrtOverEstimate.Size = New System.Drawing.Size(222, 15)
        Me.lblPrtOverEstimate.TabIndex = 8
        Me.lblPrtOverEstimate.Text = "Always Print Cost Over Estimate Report"
        '
        'lblPrtAuditTrails
        '
        Me.lblPrtAuditTrails.AutoSize = True
        Me.lblPrtAuditTrails.BackColor = System.Drawing.Color.Transparent
        Me.lblPrtAuditTrails.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrtAuditTrails.Location = New System.Drawing.Point(123, 128)
        Me.lblPrtAuditTrails.Name = "lblPrtAuditTrails"
        Me.lblPrtAuditTrails.Size = New System.Drawing.Size(137, 15)
        Me.lblPrtAuditTrails.TabIndex = 7
        Me.lblPrtAuditTrails.Text = "Always Print Audit Trails"
        '
        'lblNoChkLineFeeds
        '
        Me.lblNoChkLineFeeds.AutoSize = True
        Me.lblNoChkLineFeeds.BackColor = System.Drawing.Color.Transparent
        Me.lblNoChkLineFeeds.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoChkLineFeeds.Location = New System.Drawing.Point(33, 74)
        Me.lblNoChkLineFeeds.Name = "lblNoChkLineFeeds"
        Me.lblNoChkLineFeeds.Size = New System.Drawing.Size(227, 15)
        Me.lblNoChkLineFeeds.TabIndex = 6
        Me.lblNoChkLineFeeds.Text = "No. of Check Line Feed Adjustments, +/-"
        '
        'lblNo1099LineFeeds
        '
        Me.lblNo1099LineFeeds.AutoSize = True
        Me.lblNo1099LineFeeds.BackColor = System.Drawing.Color.Transparent
        Me.lblNo1099LineFeeds.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNo1099LineFeeds.Location = New System.Drawing.Point(19, 101)
        Me.lblNo1099LineFeeds.Name = "lblNo1099LineFeeds"
        Me.lblNo1099LineFeeds.Size = New System.Drawing.Size(241, 15)
        Me.lblNo1099LineFeeds.TabIndex = 5
        Me.lblNo1099LineFeeds.Text = "No. of 1099/W2 Line Feed Adjustments, +/-"
        '
        'lblReportsDest
        '
        Me.lblReportsDest.AutoSize = True
        Me.lblReportsDest.BackColor = System.Drawing.Color.Transparent
        Me.lblReportsDest.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReportsDest.Location = New System.Drawing.Point(143, 21)
        Me.lblReportsDest.Name = "lblReportsDest"
        Me.lblReportsDest.Size = New System.Drawing.Size(117, 15)
        Me.lblReportsDest.TabIndex = 3
        Me.lblReportsDest.Text = "Reports Destination"
        '
        'lblNoCopiesChks
        '
        Me.lblNoCopiesChks.AutoSize = True
        Me.lblNoCopiesChks.BackColor = System.Drawing.Color.Transparent
        Me.lblNoCopiesChks.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoCopiesChks.Location = New System.Drawing.Point(105, 47)
        Me.lblNoCopiesChks.Name = "lblNoCopiesChks"
        Me.lblNoCopiesChks.Size = New System.Drawing.Size(155, 15)
        Me.lblNoCopiesChks.TabIndex = 2
        Me.lblNoCopiesChks.Text = "A/P Checks - No. of Copies"
        '
        'UiTabPage3
        '
        Me.UiTabPage3.Controls.Add(Me.picCurrProfit)
        Me.UiTabPage3.Controls.Add(Me.picBankCharges)
        Me.UiTabPage3.Controls.Add(Me.picBankInterest)
        Me.UiTabPage3.Controls.Add(Me.picDiscRetained)
        Me.UiTabPage3.Controls.Add(Me.picWrkComp)
        Me.UiTabPage3.Controls.Add(Me.picGenLiab)
        Me.UiTabPage3.Controls.Add(Me.picAPRetainage)
        Me.UiTabPage3.Controls.Add(Me.picRetEarnings)
        Me.UiTabPage3.Controls.Add(Me.picAcctsPayable)
        Me.UiTabPage3.Controls.Add(Me.picLastRevenue)
        Me.UiTabPage3.Controls.Add(Me.picFirstCost)
        Me.UiTabPage3.Controls.Add(Me.picFirstExpense)
        Me.UiTabPage3.Controls.Add(Me.picLastBalance)
        Me.UiTabPage3.Controls.Add(Me.picFirstCash)
        Me.UiTabPage3.Controls.Add(Me.picLastCash)
        Me.UiTabPage3.Controls.Add(Me.picFirstIncome)
        Me.UiTabPage3.Controls.Add(Me.picLastIncome)
        Me.UiTabPage3.Controls.Add(Me.picFirstBalance)
        Me.UiTabPage3.Controls.Add(Me.txtDiscRetained)
        Me.UiTabPage3.Controls.Add(Me.txtWrkComp)
        Me.UiTabPage3.Controls.Add(Me.txtGenLiab)
        Me.UiTabPage3.Controls.Add(Me.txtBankInterest)
        Me.UiTabPage3.Controls.Add(Me.txtAPRetainage)
        Me.UiTabPage3.Controls.Add(Me.txtRetEarnings)
        Me.UiTabPage3.Controls.Add(Me.txtCurrProfit)
        Me.UiTabPage3.Controls.Add(Me.txtBankCharges)
        Me.UiTabPage3.Controls.Add(Me.txtAcctsPayable)
        Me.UiTabPage3.Controls.Add(Me.lblDiscRetained)
        Me.UiTabPage3.Controls.Add(Me.lblGenLiab)
        Me.UiTabPage3.Controls.Add(Me.lblAPRetainage)
        Me.UiTabPage3.Controls.Add(Me.lblRetEarnings)
        Me.UiTabPage3.Controls.Add(Me.lblCurrProfit)
        Me.UiTabPage3.Controls.Add(Me.lblBankInterest)
        Me.UiTabPage3.Controls.Add(Me.lblWrkComp)
        Me.UiTabPage3.Controls.Add(Me.lblBankCharges)
        Me.UiTabPage3.Controls.Add(Me.lblAcctsPayable)
        Me.UiTabPage3.Controls.Add(Me.txtLastBalance)
        Me.UiTabPage3.Controls.Add(Me.txtFirstCash)
        Me.UiTabPage3.Controls.Add(Me.txtLastCash)
        Me.UiTabPage3.Controls.Add(Me.txtFirstExpense)
        Me.UiTabPage3.Controls.Add(Me.txtFirstIncome)
        Me.UiTabPage3.Controls.Add(Me.txtLastIncome)
        Me.UiTabPage3.Controls.Add(Me.txtLastRevenue)
        Me.UiTabPage3.Controls.Add(Me.txtFirstCost)
        Me.UiTabPage3.Controls.Add(Me.txtFirstBalance)
        Me.UiTabPage3.Controls.Add(Me.lblLastBalance)
        Me.UiTabPage3.Controls.Add(Me.lblLastCash)
        Me.UiTabPage3.Controls.Add(Me.lblFirstIncome)
        Me.UiTabPage3.Controls.Add(Me.lblLastIncome)
        Me.UiTabPage3.Controls.Add(Me.lblLastRevenue)
        Me.UiTabPage3.Controls.Add(Me.lblFirstExpense)
        Me.UiTabPage3.Controls.Add(Me.lblFirstCash)
        Me.UiTabPage3.Controls.Add(Me.lblFirstCost)
        Me.UiTabPage3.Controls.Add(Me.lblFirstBalance)
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 23)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.PanelFormatStyle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.UiTabPage3.Size = New System.Drawing.Size(589, 266)
        Me.UiTabPage3.StateStyles.FormatStyle.BackColor = System.Drawing.SystemColors.Control
        Me.UiTabPage3.TabStop = True
        Me.UiTabPage3.Text = "&Account No."
        '
        'picCurrProfit
        '
        Me.picCurrProfit.BackColor = System.Drawing.Color.Transparent
        Me.picCurrProfit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCurrProfit.Image = My.Resources.Resources._23_6_16x16
        Me.picCurrProfit.Location = New System.Drawing.Point(529, 179)
        Me.picCurrProfit.Name = "picCurrProfit"
        Me.picCurrProfit.Size = New System.Drawing.Size(20, 20)
        Me.picCurrProfit.TabIndex = 57
        Me.picCurrProfit.TabStop = False
        Me.picCurrProfit.Tag = "txtCurrProfit"
        '
        'picBankCharges
        '
        Me.picBankCharges.BackColor = System.Drawing.Color.Transparent
        Me.picBankCharges.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picBankCharges.Image = My.Resources.Resources._23_6_16x16
        Me.picBankCharges.Location = New System.Drawing.Point(529, 206)
        Me.picBankCharges.Name = "picBankCharges"
        Me.picBankCharges.Size = New System.Drawing.Size(20, 20)
        Me.picBankCharges.TabIndex = 56
        Me.picBankCharges.TabStop = False
        Me.picBankCharges.Tag = "txtBankCharges"
        '
        'picBankInterest
        '
        Me.picBankInterest.BackColor = System.Drawing.Color.Transparent
        Me.picBankInterest.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picBankInterest.Image = My.Resources.Resources._23_6_16x16
        Me.picBankInterest.Location = New System.Drawing.Point(529, 233)
        Me.picBankInterest.Name = "picBankInterest"
        Me.picBankInterest.Size = New System.Drawing.Size(20, 20)
        Me.picBankInterest.TabIndex = 55
        Me.picBankInterest.TabStop = False
        Me.picBankInterest.Tag = "txtBankInterest"
        '
        'picDiscRetained
        '
        Me.picDiscRetained.BackColor = System.Drawing.Color.Transparent
        Me.picDiscRetained.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picDiscRetained.Image = My.Resources.Resources._23_6_16x16
        Me.picDiscRetained.Location = New System.Drawing.Point(529, 44)
        Me.picDiscRetained.Name = "picDiscRetained"
        Me.picDiscRetained.Size = New System.Drawing.Size(20, 20)
        Me.picDiscRetained.TabIndex = 54
        Me.picDiscRetained.TabStop = False
        Me.picDiscRetained.Tag = "txtDiscRetained"
        '
        'picWrkComp
        '
        Me.picWrkComp.BackColor = System.Drawing.Color.Transparent
        Me.picWrkComp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picWrkComp.Image = My.Resources.Resources._23_6_16x16
        Me.picWrkComp.Location = New System.Drawing.Point(529, 71)
        Me.picWrkComp.Name = "picWrkComp"
        Me.picWrkComp.Size = New System.Drawing.Size(20, 20)
        Me.picWrkComp.TabIndex = 53
        Me.picWrkComp.TabStop = False
        Me.picWrkComp.Tag = "txtWrkComp"
        '
        'picGenLiab
        '
        Me.picGenLiab.BackColor = System.Drawing.Color.Transparent
        Me.picGenLiab.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picGenLiab.Image = My.Resources.Resources._23_6_16x16
        Me.picGenLiab.Location = New System.Drawing.Point(529, 98)
        Me.picGenLiab.Name = "picGenLiab"
        Me.picGenLiab.Size = New System.Drawing.Size(20, 20)
        Me.picGenLiab.TabIndex = 52
        Me.picGenLiab.TabStop = False
        Me.picGenLiab.Tag = "txtGenLiab"
        '
        'picAPRetainage
        '
        Me.picAPRetainage.BackColor = System.Drawing.Color.Transparent
        Me.picAPRetainage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picAPRetainage.Image = My.Resources.Resources._23_6_16x16
        Me.picAPRetainage.Location = New System.Drawing.Point(529, 125)
        Me.picAPRetainage.Name = "picAPRetainage"
        Me.picAPRetainage.Size = New System.Drawing.Size(20, 20)
        Me.picAPRetainage.TabIndex = 51
        Me.picAPRetainage.TabStop = False
        Me.picAPRetainage.Tag = "txtAPRetainage"
        '
        'picRetEarnings
        '
        Me.picRetEarnings.BackColor = System.Drawing.Color.Transparent
        Me.picRetEarnings.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picRetEarnings.Image = My.Resources.Resources._23_6_16x16
        Me.picRetEarnings.Location = New System.Drawing.Point(529, 152)
        Me.picRetEarnings.Name = "picRetEarnings"
        Me.picRetEarnings.Size = New System.Drawing.Size(20, 20)
        Me.picRetEarnings.TabIndex = 50
        Me.picRetEarnings.TabStop = False
        Me.picRetEarnings.Tag = "txtRetEarnings"
        '
        'picAcctsPayable
        '
        Me.picAcctsPayable.BackColor = System.Drawing.Color.Transparent
        Me.picAcctsPayable.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picAcctsPayable.Image = My.Resources.Resources._23_6_16x16
        Me.picAcctsPayable.Location = New System.Drawing.Point(529, 17)
        Me.picAcctsPayable.Name = "picAcctsPayable"
        Me.picAcctsPayable.Size = New System.Drawing.Size(20, 20)
        Me.picAcctsPayable.TabIndex = 49
        Me.picAcctsPayable.TabStop = False
        Me.picAcctsPayable.Tag = "txtAcctsPayable"
        '
        'picLastRevenue
        '
        Me.picLastRevenue.BackColor = System.Drawing.Color.Transparent
        Me.picLastRevenue.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picLastRevenue.Image = My.Resources.Resources._23_6_16x16
        Me.picLastRevenue.Location = New System.Drawing.Point(251, 178)
        Me.picLastRevenue.Name = "picLastRevenue"
        Me.picLastRevenue.Size = New System.Drawing.Size(20, 20)
        Me.picLastRevenue.TabIndex = 48
        Me.picLastRevenue.TabStop = False
        Me.picLastRevenue.Tag = "txtLastRevenue"
        '
        'picFirstCost
        '
        Me.picFirstCost.BackColor = System.Drawing.Color.Transparent
        Me.picFirstCost.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picFirstCost.Image = My.Resources.Resources._23_6_16x16
        Me.picFirstCost.Location = New System.Drawing.Point(251, 205)
        Me.picFirstCost.Name = "picFirstCost"
        Me.picFirstCost.Size = New System.Drawing.Size(20, 20)
        Me.picFirstCost.TabIndex = 47
        Me.picFirstCost.TabStop = False
        Me.picFirstCost.Tag = "txtFirstCost"
        '
        'picFirstExpense
        '
        Me.picFirstExpense.BackColor = System.Drawing.Color.Transparent
        Me.picFirstExpense.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picFirstExpense.Image = My.Resources.Resources._23_6_16x16
        Me.picFirstExpense.Location = New System.Drawing.Point(251, 232)
        Me.picFirstExpense.Name = "picFirstExpense"
        Me.picFirstExpense.Size = New System.Drawing.Size(20, 20)
        Me.picFirstExpense.TabIndex = 46
        Me.picFirstExpense.TabStop = False
        Me.picFirstExpense.Tag = "txtFirstExpense"
        '
        'picLastBalance
        '
        Me.picLastBalance.BackColor = System.Drawing.Color.Transparent
        Me.picLastBalance.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picLastBalance.Image = My.Resources.Resources._23_6_16x16
        Me.picLastBalance.Location = New System.Drawing.Point(251, 43)
        Me.picLastBalance.Name = "picLastBalance"
        Me.picLastBalance.Size = New System.Drawing.Size(20, 20)
        Me.picLastBalance.TabIndex = 45
        Me.picLastBalance.TabStop = False
        Me.picLastBalance.Tag = "txtLastBalance"
        '
        'picFirstCash
        '
        Me.picFirstCash.BackColor = System.Drawing.Color.Transparent
        Me.picFirstCash.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picFirstCash.Image = My.Resources.Resources._23_6_16x16
        Me.picFirstCash.Location = New System.Drawing.Point(251, 70)
        Me.picFirstCash.Name = "picFirstCash"
        Me.picFirstCash.Size = New System.Drawing.Size(20, 20)
        Me.picFirstCash.TabIndex = 44
        Me.picFirstCash.TabStop = False
        Me.picFirstCash.Tag = "txtFirstCash"
        '
        'picLastCash
        '
        Me.picLastCash.BackColor = System.Drawing.Color.Transparent
        Me.picLastCash.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picLastCash.Image = My.Resources.Resources._23_6_16x16
        Me.picLastCash.Location = New System.Drawing.Point(251, 97)
        Me.picLastCash.Name = "picLastCash"
        Me.picLastCash.Size = New System.Drawing.Size(20, 20)
        Me.picLastCash.TabIndex = 43
        Me.picLastCash.TabStop = False
        Me.picLastCash.Tag = "txtLastCash"
        '
        'picFirstIncome
        '
        Me.picFirstIncome.BackColor = System.Drawing.Color.Transparent
        Me.picFirstIncome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picFirstIncome.Image = My.Resources.Resources._23_6_16x16
        Me.picFirstIncome.Location = New System.Drawing.Point(251, 124)
        Me.picFirstIncome.Name = "picFirstIncome"
        Me.picFirstIncome.Size = New System.Drawing.Size(20, 20)
        Me.picFirstIncome.TabIndex = 42
        Me.picFirstIncome.TabStop = False
        Me.picFirstIncome.Tag = "txtFirstIncome"
        '
        'picLastIncome
        '
        Me.picLastIncome.BackColor = System.Drawing.Color.Transparent
        Me.picLastIncome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picLastIncome.Image = My.Resources.Resources._23_6_16x16
        Me.picLastIncome.Location = New System.Drawing.Point(251, 151)
        Me.picLastIncome.Name = "picLastIncome"
        Me.picLastIncome.Size = New System.Drawing.Size(20, 20)
        Me.picLastIncome.TabIndex = 41
        Me.picLastIncome.TabStop = False
        Me.picLastIncome.Tag = "txtLastIncome"
        '
        'picFirstBalance
        '
        Me.picFirstBalance.BackColor = System.Drawing.Color.Transparent
        Me.picFirstBalance.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picFirstBalance.Image = My.Resources.Resources._23_6_16x16
        Me.picFirstBalance.Location = New System.Drawing.Point(251, 16)
        Me.picFirstBalance.Name = "picFirstBalance"
        Me.picFirstBalance.Size = New System.Drawing.Size(20, 20)
        Me.picFirstBalance.TabIndex = 40
        Me.picFirstBalance.TabStop = False
        Me.picFirstBalance.Tag = "txtFirstBalance"
        '
        'txtDiscRetained
        '
        Me.txtDiscRetained.Location = New System.Drawing.Point(427, 41)
        Me.txtDiscRetained.Mask = "###-###-#####"
        Me.txtDiscRetained.Name = "txtDiscRetained"
        Me.txtDiscRetained.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtDiscRetained.Size = New System.Drawing.Size(100, 21)
        Me.txtDiscRetained.TabIndex = 10
        Me.txtDiscRetained.Tag = "txtDiscRetained"
        '
        'txtWrkComp
        '
        Me.txtWrkComp.Location = New System.Drawing.Point(427, 68)
        Me.txtWrkComp.Mask = "###-###-#####"
        Me.txtWrkComp.Name = "txtWrkComp"
        Me.txtWrkComp.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtWrkComp.Size = New System.Drawing.Size(100, 21)
        Me.txtWrkComp.TabIndex = 11
        Me.txtWrkComp.Tag = "txtWrkComp"
        '
        'txtGenLiab
        '
        Me.txtGenLiab.Location = New System.Drawing.Point(427, 95)
        Me.txtGenLiab.Mask = "###-###-#####"
        Me.txtGenLiab.Name = "txtGenLiab"
        Me.txtGenLiab.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtGenLiab.Size = New System.Drawing.Size(100, 21)
        Me.txtGenLiab.TabIndex = 12
        Me.txtGenLiab.Tag = "txtGenLiab"
        '
        'txtBankInterest
        '
        Me.txtBankInterest.Location = New System.Drawing.Point(427, 230)
        Me.txtBankInterest.Mask = "###-###-#####"
        Me.txtBankInterest.Name = "txtBankInterest"
        Me.txtBankInterest.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtBankInterest.Size = New System.Drawing.Size(100, 21)
        Me.txtBankInterest.TabIndex = 17
        Me.txtBankInterest.Tag = "txtBankInterest"
        '
        'txtAPRetainage
        '
        Me.txtAPRetainage.Location = New System.Drawing.Point(427, 122)
        Me.txtAPRetainage.Mask = "###-###-#####"
        Me.txtAPRetainage.Name = "txtAPRetainage"
        Me.txtAPRetainage.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtAPRetainage.Size = New System.Drawing.Size(100, 21)
        Me.txtAPRetainage.TabIndex = 13
        Me.txtAPRetainage.Tag = "txtAPRetainage"
        '
        'txtRetEarnings
        '
        Me.txtRetEarnings.Location = New System.Drawing.Point(427, 149)
        Me.txtRetEarnings.Mask = "###-###-#####"
        Me.txtRetEarnings.Name = "txtRetEarnings"
        Me.txtRetEarnings.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtRetEarnings.Size = New System.Drawing.Size(100, 21)
        Me.txtRetEarnings.TabIndex = 14
        Me.txtRetEarnings.Tag = "txtRetEarnings"
        '
        'txtCurrProfit
        '
        Me.txtCurrProfit.Location = New System.Drawing.Point(427, 176)
        Me.txtCurrProfit.Mask = "###-###-#####"
        Me.txtCurrProfit.Name = "txtCurrProfit"
        Me.txtCurrProfit.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtCurrProfit.Size = New System.Drawing.Size(100, 21)
        Me.txtCurrProfit.TabIndex = 15
        Me.txtCurrProfit.Tag = "txtCurrProfit"
        '
        'txtBankCharges
        '
        Me.txtBankCharges.Location = New System.Drawing.Point(427, 203)
        Me.txtBankCharges.Mask = "###-###-#####"
        Me.txtBankCharges.Name = "txtBankCharges"
        Me.txtBankCharges.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtBankCharges.Size = New System.Drawing.Size(100, 21)
        Me.txtBankCharges.TabIndex = 16
        Me.txtBankCharges.Tag = "txtBankCharges"
        '
        'txtAcctsPayable
        '
        Me.txtAcctsPayable.Location = New System.Drawing.Point(427, 14)
        Me.txtAcctsPayable.Mask = "###-###-#####"
        Me.txtAcctsPayable.Name = "txtAcctsPayable"
        Me.txtAcctsPayable.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtAcctsPayable.Size = New System.Drawing.Size(100, 21)
        Me.txtAcctsPayable.TabIndex = 9
        Me.txtAcctsPayable.Tag = "txtAcctsPayable"
        '
        'lblDiscRetained
        '
        Me.lblDiscRetained.AutoSize = True
        Me.lblDiscRetained.BackColor = System.Drawing.Color.Transparent
        Me.lblDiscRetained.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiscRetained.Location = New System.Drawing.Point(305, 45)
        Me.lblDiscRetained.Name = "lblDiscRetained"
        Me.lblDiscRetained.Size = New System.Drawing.Size(116, 15)
        Me.lblDiscRetained.TabIndex = 30
        Me.lblDiscRetained.Text = "Discounts Retained"
        '
        'lblGenLiab
        '
        Me.lblGenLiab.AutoSize = True
        Me.lblGenLiab.BackColor = System.Drawing.Color.Transparent
        Me.lblGenLiab.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGenLiab.Location = New System.Drawing.Point(326, 99)
        Me.lblGenLiab.Name = "lblGenLiab"
        Me.lblGenLiab.Size = New System.Drawing.Size(95, 15)
        Me.lblGenLiab.TabIndex = 29
        Me.lblGenLiab.Text = "General Liability"
        '
        'lblAPRetainage
        '
        Me.lblAPRetainage.AutoSize = True
        Me.lblAPRetainage.BackColor = System.Drawing.Color.Transparent
        Me.lblAPRetainage.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAPRetainage.Location = New System.Drawing.Point(285, 126)
        Me.lblAPRetainage.Name = "lblAPRetainage"
        Me.lblAPRetainage.Size = New System.Drawing.Size(136, 15)
        Me.lblAPRetainage.TabIndex = 28
        Me.lblAPRetainage.Text = "A/P Retainage Withheld"
        '
        'lblRetEarnings
        '
        Me.lblRetEarnings.AutoSize = True
        Me.lblRetEarnings.BackColor = System.Drawing.Color.Transparent
        Me.lblRetEarnings.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetEarnings.Location = New System.Drawing.Point(311, 153)
        Me.lblRetEarnings.Name = "lblRetEarnings"
        Me.lblRetEarnings.Size = New System.Drawing.Size(110, 15)
        Me.lblRetEarnings.TabIndex = 27
        Me.lblRetEarnings.Text = "Retained Earnings"
        '
        'lblCurrProfit
        '
        Me.lblCurrProfit.AutoSize = True
        Me.lblCurrProfit.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrProfit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrProfit.Location = New System.Drawing.Point(314, 180)
        Me.lblCurrProfit.Name = "lblCurrProfit"
        Me.lblCurrProfit.Size = New System.Drawing.Size(107, 15)
        Me.lblCurrProfit.TabIndex = 26
        Me.lblCurrProfit.Text = "Current Year Profit"
        '
        'lblBankInterest
        '
        Me.lblBankInterest.AutoSize = True
        Me.lblBankInterest.BackColor = System.Drawing.Color.Transparent
        Me.lblBankInterest.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBankInterest.Location = New System.Drawing.Point(299, 234)
        Me.lblBankInterest.Name = "lblBankInterest"
        Me.lblBankInterest.Size = New System.Drawing.Size(122, 15)
        Me.lblBankInterest.TabIndex = 25
        Me.lblBankInterest.Text = "Bank Interest Earned"
        '
        'lblWrkComp
        '
        Me.lblWrkComp.AutoSize = True
        Me.lblWrkComp.BackColor = System.Drawing.Color.Transparent
        Me.lblWrkComp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWrkComp.Location = New System.Drawing.Point(329, 72)
        Me.lblWrkComp.Name = "lblWrkComp"
        Me.lblWrkComp.Size = New System.Drawing.Size(92, 15)
        Me.lblWrkComp.TabIndex = 24
        Me.lblWrkComp.Text = "Worker's Comp"
        '
        'lblBankCharges
        '
        Me.lblBankCharges.AutoSize = True
        Me.lblBankCharges.BackColor = System.Drawing.Color.Transparent
        Me.lblBankCharges.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBankCharges.Location = New System.Drawing.Point(285, 207)
        Me.lblBankCharges.Name = "lblBankCharges"
        Me.lblBankCharges.Size = New System.Drawing.Size(136, 15)
        Me.lblBankCharges.TabIndex = 23
        Me.lblBankCharges.Text = "Bank Services Charges"
        '
        'lblAcctsPayable
        '
        Me.lblAcctsPayable.AutoSize = True
        Me.lblAcctsPayable.BackColor = System.Drawing.Color.Transparent
        Me.lblAcctsPayable.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAcctsPayable.Location = New System.Drawing.Point(317, 18)
        Me.lblAcctsPayable.Name = "lblAcctsPayable"
        Me.lblAcctsPayable.Size = New System.Drawing.Size(104, 15)
        Me.lblAcctsPayable.TabIndex = 22
        Me.lblAcctsPayable.Text = "Accounts Payable"
        '
        'txtLastBalance
        '
        Me.txtLastBalance.Location = New System.Drawing.Point(149, 41)
        Me.txtLastBalance.Mask = "###-###-#####"
        Me.txtLastBalance.Name = "txtLastBalance"
        Me.txtLastBalance.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtLastBalance.Size = New System.Drawing.Size(100, 21)
        Me.txtLastBalance.TabIndex = 1
        Me.txtLastBalance.Tag = "txtLastBalance"
        '
        'txtFirstCash
        '
        Me.txtFirstCash.Location = New System.Drawing.Point(149, 68)
        Me.txtFirstCash.Mask = "###-###-#####"
        Me.txtFirstCash.Name = "txtFirstCash"
        Me.txtFirstCash.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtFirstCash.Size = New System.Drawing.Size(100, 21)
        Me.txtFirstCash.TabIndex = 2
        Me.txtFirstCash.Tag = "txtFirstCash"
        '
        'txtLastCash
        '
        Me.txtLastCash.Location = New System.Drawing.Point(149, 95)
        Me.txtLastCash.Mask = "###-###-#####"
        Me.txtLastCash.Name = "txtLastCash"
        Me.txtLastCash.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtLastCash.Size = New System.Drawing.Size(100, 21)
        Me.txtLastCash.TabIndex = 3
        Me.txtLastCash.Tag = "txtLastCash"
        '
        'txtFirstExpense
        '
        Me.txtFirstExpense.Location = New System.Drawing.Point(149, 230)
        Me.txtFirstExpense.Mask = "###-###-#####"
        Me.txtFirstExpense.Name = "txtFirstExpense"
        Me.txtFirstExpense.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtFirstExpense.Size = New System.Drawing.Size(100, 21)
        Me.txtFirstExpense.TabIndex = 8
        Me.txtFirstExpense.Tag = "txtFirstExpense"
        '
        'txtFirstIncome
        '
        Me.txtFirstIncome.Location = New System.Drawing.Point(149, 122)
        Me.txtFirstIncome.Mask = "###-###-#####"
        Me.txtFirstIncome.Name = "txtFirstIncome"
        Me.txtFirstIncome.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtFirstIncome.Size = New System.Drawing.Size(100, 21)
        Me.txtFirstIncome.TabIndex = 4
        Me.txtFirstIncome.Tag = "txtFirstIncome"
        '
        'txtLastIncome
        '
        Me.txtLastIncome.Location = New System.Drawing.Point(149, 149)
        Me.txtLastIncome.Mask = "###-###-#####"
        Me.txtLastIncome.Name = "txtLastIncome"
        Me.txtLastIncome.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtLastIncome.Size = New System.Drawing.Size(100, 21)
        Me.txtLastIncome.TabIndex = 5
        Me.txtLastIncome.Tag = "txtLastIncome"
        '
        'txtLastRevenue
        '
        Me.txtLastRevenue.Location = New System.Drawing.Point(149, 176)
        Me.txtLastRevenue.Mask = "###-###-#####"
        Me.txtLastRevenue.Name = "txtLastRevenue"
        Me.txtLastRevenue.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtLastRevenue.Size = New System.Drawing.Size(100, 21)
        Me.txtLastRevenue.TabIndex = 6
        Me.txtLastRevenue.Tag = "txtLastRevenue"
        '
        'txtFirstCost
        '
        Me.txtFirstCost.Location = New System.Drawing.Point(149, 203)
        Me.txtFirstCost.Mask = "###-###-#####"
        Me.txtFirstCost.Name = "txtFirstCost"
        Me.txtFirstCost.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtFirstCost.Size = New System.Drawing.Size(100, 21)
        Me.txtFirstCost.TabIndex = 7
        Me.txtFirstCost.Tag = "txtFirstCost"
        '
        'txtFirstBalance
        '
        Me.txtFirstBalance.Location = New System.Drawing.Point(149, 14)
        Me.txtFirstBalance.Mask = "###-###-#####"
        Me.txtFirstBalance.Name = "txtFirstBalance"
        Me.txtFirstBalance.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtFirstBalance.Size = New System.Drawing.Size(100, 21)
        Me.txtFirstBalance.TabIndex = 0
        Me.txtFirstBalance.Tag = "txtFirstBalance"
        '
        'lblLastBalance
        '
        Me.lblLastBalance.AutoSize = True
        Me.lblLastBalance.BackColor = System.Drawing.Color.Transparent
        Me.lblLastBalance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLastBalance.Location = New System.Drawing.Point(29, 45)
        Me.lblLastBalance.Name = "lblLastBalance"
        Me.lblLastBalance.Size = New System.Drawing.Size(114, 15)
        Me.lblLastBalance.TabIndex = 12
        Me.lblLastBalance.Text = "Last Balance Sheet"
        '
        'lblLastCash
        '
        Me.lblLastCash.AutoSize = True
        Me.lblLastCash.BackColor = System.Drawing.Color.Transparent
        Me.lblLastCash.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLastCash.Location = New System.Drawing.Point(33, 99)
        Me.lblLastCash.Name = "lblLastCash"
        Me.lblLastCash.Size = New System.Drawing.Size(110, 15)
        Me.lblLastCash.TabIndex = 11
        Me.lblLastCash.Text = "Last Cash Account"
        '
        'lblFirstIncome
        '
        Me.lblFirstIncome.AutoSize = True
        Me.lblFirstIncome.BackColor = System.Drawing.Color.Transparent
        Me.lblFirstIncome.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstIncome.Location = New System.Drawing.Point(40, 126)
        Me.lblFirstIncome.Name = "lblFirstIncome"
        Me.lblFirstIncome.Size = New System.Drawing.Size(103, 15)
        Me.lblFirstIncome.TabIndex = 10
        Me.lblFirstIncome.Text = "First Income Stmt"
        '
        'lblLastIncome
        '
        Me.lblLastIncome.AutoSize = True
        Me.lblLastIncome.BackColor = System.Drawing.Color.Transparent
        Me.lblLastIncome.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLastIncome.Location = New System.Drawing.Point(40, 153)
        Me.lblLastIncome.Name = "lblLastIncome"
        Me.lblLastIncome.Size = New System.Drawing.Size(103, 15)
        Me.lblLastIncome.TabIndex = 9
        Me.lblLastIncome.Text = "Last Income Stmt"
        '
        'lblLastRevenue
        '
        Me.lblLastRevenue.AutoSize = True
        Me.lblLastRevenue.BackColor = System.Drawing.Color.Transparent
        Me.lblLastRevenue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLastRevenue.Location = New System.Drawing.Point(14, 180)
        Me.lblLastRevenue.Name = "lblLastRevenue"
        Me.lblLastRevenue.Size = New System.Drawing.Size(129, 15)
        Me.lblLastRevenue.TabIndex = 8
        Me.lblLastRevenue.Text = "Last Revenue Account"
        '
        'lblFirstExpense
        '
        Me.lblFirstExpense.AutoSize = True
        Me.lblFirstExpense.BackColor = System.Drawing.Color.Transparent
        Me.lblFirstExpense.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstExpense.Location = New System.Drawing.Point(15, 234)
        Me.lblFirstExpense.Name = "lblFirstExpense"
        Me.lblFirstExpense.Size = New System.Drawing.Size(128, 15)
        Me.lblFirstExpense.TabIndex = 7
        Me.lblFirstExpense.Text = "First Expense Account"
        '
        'lblFirstCash
        '
        Me.lblFirstCash.AutoSize = True
        Me.lblFirstCash.BackColor = System.Drawing.Color.Transparent
        Me.lblFirstCash.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstCash.Location = New System.Drawing.Point(33, 72)
        Me.lblFirstCash.Name = "lblFirstCash"
        Me.lblFirstCash.Size = New System.Drawing.Size(110, 15)
        Me.lblFirstCash.TabIndex = 6
        Me.lblFirstCash.Text = "First Cash Account"
        '
        'lblFirstCost
        '
        Me.lblFirstCost.AutoSize = True
        Me.lblFirstCost.BackColor = System.Drawing.Color.Transparent
        Me.lblFirstCost.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstCost.Location = New System.Drawing.Point(37, 207)
        Me.lblFirstCost.Name = "lblFirstCost"
        Me.lblFirstCost.Size = New System.Drawing.Size(106, 15)
        Me.lblFirstCost.TabIndex = 5
        Me.lblFirstCost.Text = "First Cost Account"
        '
        'lblFirstBalance
        '
        Me.lblFirstBalance.AutoSize = True
        Me.lblFirstBalance.BackColor = System.Drawing.Color.Transparent
        Me.lblFirstBalance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstBalance.Location = New System.Drawing.Point(29, 18)
        Me.lblFirstBalance.Name = "lblFirstBalance"
        Me.lblFirstBalance.Size = New System.Drawing.Size(114, 15)
        Me.lblFirstBalance.TabIndex = 4
        Me.lblFirstBalance.Text = "First Balance Sheet"
        '
        'UiTabPage4
        '
        Me.UiTabPage4.Controls.Add(Me.chkAutoNbrJobs)
        Me.UiTabPage4.Controls.Add(Me.cboFYEndMonth)
        Me.UiTabPage4.Controls.Add(Me.lblPeriod13Cutoff)
        Me.UiTabPage4.Controls.Add(Me.lblFYEnd)
        Me.UiTabPage4.Controls.Add(Me.lblFYStart)
        Me.UiTabPage4.Controls.Add(Me.txtPeriod13Cutoff)
        Me.UiTabPage4.Controls.Add(Me.txtFYStartYear)
        Me.UiTabPage4.Controls.Add(Me.txtFYEndYear)
        Me.UiTabPage4.Controls.Add(Me.cboFYStartMonth)
        Me.UiTabPage4.Controls.Add(Me.picCOC)
        Me.UiTabPage4.Controls.Add(Me.picBilling)
        Me.UiTabPage4.Controls.Add(Me.picConstRev)
        Me.UiTabPage4.Controls.Add(Me.picEM)
        Me.UiTabPage4.Controls.Add(Me.picConstLoan)
        Me.UiTabPage4.Controls.Add(Me.picWIP)
        Me.UiTabPage4.Controls.Add(Me.txtCOC)
        Me.UiTabPage4.Controls.Add(Me.txtBilling)
        Me.UiTabPage4.Controls.Add(Me.txtConstLoan)
        Me.UiTabPage4.Controls.Add(Me.txtEM)
        Me.UiTabPage4.Controls.Add(Me.txtConstRev)
        Me.UiTabPage4.Controls.Add(Me.txtWIP)
        Me.UiTabPage4.Controls.Add(Me.chkCOC)
        Me.UiTabPage4.Controls.Add(Me.chkBilling)
        Me.UiTabPage4.Controls.Add(Me.chkConstRev)
        Me.UiTabPage4.Controls.Add(Me.chkEM)
        Me.UiTabPage4.Controls.Add(Me.chkConstLoan)
        Me.UiTabPage4.Controls.Add(Me.chkWIP)
        Me.UiTabPage4.Location = New System.Drawing.Point(1, 23)
        Me.UiTabPage4.Name = "UiTabPage4"
        Me.UiTabPage4.PanelFormatStyle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.UiTabPage4.Size = New System.Drawing.Size(589, 266)
        Me.UiTabPage4.StateStyles.FormatStyle.BackColor = System.Drawing.SystemColors.Control
        Me.UiTabPage4.TabStop = True
        Me.UiTabPage4.Text = "A&uto Accounts"
        '
        'chkAutoNbrJobs
        '
        Me.chkAutoNbrJobs.BackColor = System.Drawing.Color.Transparent
        Me.chkAutoNbrJobs.Location = New System.Drawing.Point(18, 163)
        Me.chkAutoNbrJobs.Name = "chkAutoNbrJobs"
        Me.chkAutoNbrJobs.Size = New System.Drawing.Size(330, 23)
        Me.chkAutoNbrJobs.TabIndex = 56
        Me.chkAutoNbrJobs.Text = "Automatically number new jobs sequentially"
        '
        'cboFYEndMonth
        '
        Me.cboFYEndMonth.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem15.FormatStyle.Alpha = 0
        UIComboBoxItem15.IsSeparator = False
        UIComboBoxItem15.Text = "January"
        UIComboBoxItem15.Value = 1
        UIComboBoxItem16.FormatStyle.Alpha = 0
        UIComboBoxItem16.IsSeparator = False
        UIComboBoxItem16.Text = "February"
        UIComboBoxItem16.Value = 2
        UIComboBoxItem19.FormatStyle.Alpha = 0
        UIComboBoxItem19.IsSeparator = False
        UIComboBoxItem19.Text = "March"
        UIComboBoxItem19.Value = 3
        UIComboBoxItem20.FormatStyle.Alpha = 0
        UIComboBoxItem20.IsSeparator = False
        UIComboBoxItem20.Text = "April"
        UIComboBoxItem20.Value = 4
        UIComboBoxItem21.FormatStyle.Alpha = 0
        UIComboBoxItem21.IsSeparator = False
        UIComboBoxItem21.Text = "May"
        UIComboBoxItem21.Value = 5
        UIComboBoxItem22.FormatStyle.Alpha = 0
        UIComboBoxItem22.IsSeparator = False
        UIComboBoxItem22.Text = "June"
        UIComboBoxItem22.Value = 6
        UIComboBoxItem23.FormatStyle.Alpha = 0
        UIComboBoxItem23.IsSeparator = False
        UIComboBoxItem23.Text = "July"
        UIComboBoxItem23.Value = 7
        UIComboBoxItem24.FormatStyle.Alpha = 0
        UIComboBoxItem24.IsSeparator = False
        UIComboBoxItem24.Text = "August"
        UIComboBoxItem24.Value = 8
        UIComboBoxItem25.FormatStyle.Alpha = 0
        UIComboBoxItem25.IsSeparator = False
        UIComboBoxItem25.Text = "September"
        UIComboBoxItem25.Value = 9
        UIComboBoxItem26.FormatStyle.Alpha = 0
        UIComboBoxItem26.IsSeparator = False
        UIComboBoxItem26.Text = "October"
        UIComboBoxItem26.Value = 10
        UIComboBoxItem27.FormatStyle.Alpha = 0
        UIComboBoxItem27.IsSeparator = False
        UIComboBoxItem27.Text = "November"
        UIComboBoxItem27.Value = 11
        UIComboBoxItem31.FormatStyle.Alpha = 0
        UIComboBoxItem31.IsSeparator = False
        UIComboBoxItem31.Text = "December"
        UIComboBoxItem31.Value = 12
        Me.cboFYEndMonth.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem15, UIComboBoxItem16, UIComboBoxItem19, UIComboBoxItem20, UIComboBoxItem21, UIComboBoxItem22, UIComboBoxItem23, UIComboBoxItem24, UIComboBoxItem25, UIComboBoxItem26, UIComboBoxItem27, UIComboBoxItem31})
        Me.cboFYEndMonth.Location = New System.Drawing.Point(406, 49)
        Me.cboFYEndMonth.Name = "cboFYEndMonth"
        Me.cboFYEndMonth.Size = New System.Drawing.Size(111, 21)
        Me.cboFYEndMonth.TabIndex = 14
        Me.cboFYEndMonth.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'lblPeriod13Cutoff
        '
        Me.lblPeriod13Cutoff.AutoSize = True
        Me.lblPeriod13Cutoff.BackColor = System.Drawing.Color.Transparent
        Me.lblPeriod13Cutoff.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriod13Cutoff.Location = New System.Drawing.Point(301, 80)
        Me.lblPeriod13Cutoff.Name = "lblPeriod13Cutoff"
        Me.lblPeriod13Cutoff.Size = New System.Drawing.Size(99, 15)
        Me.lblPeriod13Cutoff.TabIndex = 55
        Me.lblPeriod13Cutoff.Text = "Period 13 Cut-off"
        '
        'lblFYEnd
        '
        Me.lblFYEnd.AutoSize = True
        Me.lblFYEnd.BackColor = System.Drawing.Color.Transparent
        Me.lblFYEnd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFYEnd.Location = New System.Drawing.Point(307, 54)
        Me.lblFYEnd.Name = "lblFYEnd"
        Me.lblFYEnd.Size = New System.Drawing.Size(93, 15)
        Me.lblFYEnd.TabIndex = 54
        Me.lblFYEnd.Text = "Fiscal Year End"
        '
        'lblFYStart
        '
        Me.lblFYStart.AutoSize = True
        Me.lblFYStart.BackColor = System.Drawing.Color.Transparent
        Me.lblFYStart.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFYStart.Location = New System.Drawing.Point(304, 27)
        Me.lblFYStart.Name = "lblFYStart"
        Me.lblFYStart.Size = New System.Drawing.Size(96, 15)
        Me.lblFYStart.TabIndex = 53
        Me.lblFYStart.Text = "Fiscal Year Start"
        '
        'txtPeriod13Cutoff
        '
        Me.txtPeriod13Cutoff.Location = New System.Drawing.Point(406, 76)
        Me.txtPeriod13Cutoff.Mask = "00/00/0000"
        Me.txtPeriod13Cutoff.Name = "txtPeriod13Cutoff"
        Me.txtPeriod13Cutoff.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtPeriod13Cutoff.Size = New System.Drawing.Size(111, 21)
        Me.txtPeriod13Cutoff.TabIndex = 16
        '
        'txtFYStartYear
        '
        Me.txtFYStartYear.DecimalDigits = 0
        Me.txtFYStartYear.FormatString = "0000"
        Me.txtFYStartYear.Location = New System.Drawing.Point(523, 22)
        Me.txtFYStartYear.Name = "txtFYStartYear"
        Me.txtFYStartYear.Size = New System.Drawing.Size(45, 21)
        Me.txtFYStartYear.TabIndex = 13
        Me.txtFYStartYear.Text = "0000"
        Me.txtFYStartYear.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtFYEndYear
        '
        Me.txtFYEndYear.DecimalDigits = 0
        Me.txtFYEndYear.FormatString = "0000"
        Me.txtFYEndYear.Location = New System.Drawing.Point(523, 49)
        Me.txtFYEndYear.Name = "txtFYEndYear"
        Me.txtFYEndYear.Size = New System.Drawing.Size(45, 21)
        Me.txtFYEndYear.TabIndex = 15
        Me.txtFYEndYear.Text = "0000"
        Me.txtFYEndYear.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'cboFYStartMonth
        '
        Me.cboFYStartMonth.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem1.FormatStyle.Alpha = 0
        UIComboBoxItem1.IsSeparator = False
        UIComboBoxItem1.Text = "January"
        UIComboBoxItem1.Value = 1
        UIComboBoxItem13.FormatStyle.Alpha = 0
        UIComboBoxItem13.IsSeparator = False
        UIComboBoxItem13.Text = "February"
        UIComboBoxItem13.Value = 2
        UIComboBoxItem17.FormatStyle.Alpha = 0
        UIComboBoxItem17.IsSeparator = False
        UIComboBoxItem17.Text = "March"
        UIComboBoxItem17.Value = 3
        UIComboBoxItem18.FormatStyle.Alpha = 0
        UIComboBoxItem18.IsSeparator = False
        UIComboBoxItem18.Text = "April"
        UIComboBoxItem18.Value = 4
        UIComboBoxItem2.FormatStyle.Alpha = 0
        UIComboBoxItem2.IsSeparator = False
        UIComboBoxItem2.Text = "May"
        UIComboBoxItem2.Value = 5
        UIComboBoxItem3.FormatStyle.Alpha = 0
        UIComboBoxItem3.IsSeparator = False
        UIComboBoxItem3.Text = "June"
        UIComboBoxItem3.Value = 6
        UIComboBoxItem4.FormatStyle.Alpha = 0
        UIComboBoxItem4.IsSeparator = False
        UIComboBoxItem4.Text = "July"
        UIComboBoxItem4.Value = 7
        UIComboBoxItem5.FormatStyle.Alpha = 0
        UIComboBoxItem5.IsSeparator = False
        UIComboBoxItem5.Text = "August"
        UIComboBoxItem5.Value = 8
        UIComboBoxItem6.FormatStyle.Alpha = 0
        UIComboBoxItem6.IsSeparator = False
        UIComboBoxItem6.Text = "September"
        UIComboBoxItem6.Value = 9
        UIComboBoxItem7.FormatStyle.Alpha = 0
        UIComboBoxItem7.IsSeparator = False
        UIComboBoxItem7.Text = "October"
        UIComboBoxItem7.Value = 10
        UIComboBoxItem8.FormatStyle.Alpha = 0
        UIComboBoxItem8.IsSeparator = False
        UIComboBoxItem8.Text = "November"
        UIComboBoxItem8.Value = 11
        UIComboBoxItem9.FormatStyle.Alpha = 0
        UIComboBoxItem9.IsSeparator = False
        UIComboBoxItem9.Text = "December"
        UIComboBoxItem9.Value = 12
        Me.cboFYStartMonth.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem1, UIComboBoxItem13, UIComboBoxItem17, UIComboBoxItem18, UIComboBoxItem2, UIComboBoxItem3, UIComboBoxItem4, UIComboBoxItem5, UIComboBoxItem6, UIComboBoxItem7, UIComboBoxItem8, UIComboBoxItem9})
        Me.cboFYStartMonth.Location = New System.Drawing.Point(406, 22)
        Me.cboFYStartMonth.Name = "cboFYStartMonth"
        Me.cboFYStartMonth.Size = New System.Drawing.Size(111, 21)
        Me.cboFYStartMonth.TabIndex = 12
        Me.cboFYStartMonth.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'picCOC
        '
        Me.picCOC.BackColor = System.Drawing.Color.Transparent
        Me.picCOC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCOC.Image = My.Resources.Resources._23_6_16x16
        Me.picCOC.Location = New System.Drawing.Point(266, 53)
        Me.picCOC.Name = "picCOC"
        Me.picCOC.Size = New System.Drawing.Size(20, 20)
        Me.picCOC.TabIndex = 47
        Me.picCOC.TabStop = False
        Me.picCOC.Tag = "txtCOC"
        '
        'picBilling
        '
        Me.picBilling.BackColor = System.Drawing.Color.Transparent
        Me.picBilling.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picBilling.Image = My.Resources.Resources._23_6_16x16
        Me.picBilling.Location = New System.Drawing.Point(266, 224)
        Me.picBilling.Name = "picBilling"
        Me.picBilling.Size = New System.Drawing.Size(20, 20)
        Me.picBilling.TabIndex = 46
        Me.picBilling.TabStop = False
        Me.picBilling.Tag = "txtBilling"
        Me.picBilling.Visible = False
        '
        'picConstRev
        '
        Me.picConstRev.BackColor = System.Drawing.Color.Transparent
        Me.picConstRev.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picConstRev.Image = My.Resources.Resources._23_6_16x16
        Me.picConstRev.Location = New System.Drawing.Point(266, 79)
        Me.picConstRev.Name = "picConstRev"
        Me.picConstRev.Size = New System.Drawing.Size(20, 20)
        Me.picConstRev.TabIndex = 45
        Me.picConstRev.TabStop = False
        Me.picConstRev.Tag = "txtConstRev"
        '
        'picEM
        '
        Me.picEM.BackColor = System.Drawing.Color.Transparent
        Me.picEM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picEM.Image = My.Resources.Resources._23_6_16x16
        Me.picEM.Location = New System.Drawing.Point(266, 108)
        Me.picEM.Name = "picEM"
        Me.picEM.Size = New System.Drawing.Size(20, 20)
        Me.picEM.TabIndex = 44
        Me.picEM.TabStop = False
        Me.picEM.Tag = "txtEM"
        '
        'picConstLoan
        '
        Me.picConstLoan.BackColor = System.Drawing.Color.Transparent
        Me.picConstLoan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picConstLoan.Image = My.Resources.Resources._23_6_16x16
        Me.picConstLoan.Location = New System.Drawing.Point(266, 138)
        Me.picConstLoan.Name = "picConstLoan"
        Me.picConstLoan.Size = New System.Drawing.Size(20, 20)
        Me.picConstLoan.TabIndex = 43
        Me.picConstLoan.TabStop = False
        Me.picConstLoan.Tag = "txtConstLoan"
        '
        'picWIP
        '
        Me.picWIP.BackColor = System.Drawing.Color.Transparent
        Me.picWIP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picWIP.Image = My.Resources.Resources._23_6_16x16
        Me.picWIP.Location = New System.Drawing.Point(266, 24)
        Me.picWIP.Name = "picWIP"
        Me.picWIP.Size = New System.Drawing.Size(20, 20)
        Me.picWIP.TabIndex = 42
        Me.picWIP.TabStop = False
        Me.picWIP.Tag = "txtWIP"
        '
        'txtCOC
        '
        Me.txtCOC.Location = New System.Drawing.Point(164, 50)
        Me.txtCOC.Mask = "###-###-#####"
        Me.txtCOC.Name = "txtCOC"
        Me.txtCOC.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtCOC.Size = New System.Drawing.Size(100, 21)
        Me.txtCOC.TabIndex = 3
        Me.txtCOC.Tag = "txtCOC"
        '
        'txtBilling
        '
        Me.txtBilling.Location = New System.Drawing.Point(164, 221)
        Me.txtBilling.Mask = "###-###-#####"
        Me.txtBilling.Name = "txtBilling"
        Me.txtBilling.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtBilling.Size = New System.Drawing.Size(100, 21)
        Me.txtBilling.TabIndex = 5
        Me.txtBilling.Tag = "txtBilling"
        Me.txtBilling.Visible = False
        '
        'txtConstLoan
        '
        Me.txtConstLoan.Location = New System.Drawing.Point(164, 135)
        Me.txtConstLoan.Mask = "###-###-#####"
        Me.txtConstLoan.Name = "txtConstLoan"
        Me.txtConstLoan.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtConstLoan.Size = New System.Drawing.Size(100, 21)
        Me.txtConstLoan.TabIndex = 11
        Me.txtConstLoan.Tag = "txtConstLoan"
        '
        'txtEM
        '
        Me.txtEM.Location = New System.Drawing.Point(164, 106)
        Me.txtEM.Mask = "###-###-#####"
        Me.txtEM.Name = "txtEM"
        Me.txtEM.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtEM.Size = New System.Drawing.Size(100, 21)
        Me.txtEM.TabIndex = 9
        Me.txtEM.Tag = "txtEM"
        '
        'txtConstRev
        '
        Me.txtConstRev.Location = New System.Drawing.Point(164, 77)
        Me.txtConstRev.Mask = "###-###-#####"
        Me.txtConstRev.Name = "txtConstRev"
        Me.txtConstRev.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtConstRev.Size = New System.Drawing.Size(100, 21)
        Me.txtConstRev.TabIndex = 7
        Me.txtConstRev.Tag = "txtConstRev"
        '
        'txtWIP
        '
        Me.txtWIP.Location = New System.Drawing.Point(164, 21)
        Me.txtWIP.Mask = "###-###-#####"
        Me.txtWIP.Name = "txtWIP"
        Me.txtWIP.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtWIP.Size = New System.Drawing.Size(100, 21)
        Me.txtWIP.TabIndex = 1
        Me.txtWIP.Tag = "txtWIP"
        '
        'chkCOC
        '
        Me.chkCOC.BackColor = System.Drawing.Color.Transparent
        Me.chkCOC.Location = New System.Drawing.Point(19, 49)
        Me.chkCOC.Name = "chkCOC"
        Me.chkCOC.Size = New System.Drawing.Size(139, 23)
        Me.chkCOC.TabIndex = 2
        Me.chkCOC.Text = "Cost of Construction"
        '
        'chkBilling
        '
        Me.chkBilling.BackColor = System.Drawing.Color.Transparent
        Me.chkBilling.Location = New System.Drawing.Point(19, 220)
        Me.chkBilling.Name = "chkBilling"
        Me.chkBilling.Size = New System.Drawing.Size(124, 23)
        Me.chkBilling.TabIndex = 4
        Me.chkBilling.Text = "Billing of WIP"
        Me.chkBilling.Visible = False
        '
        'chkConstRev
        '
        Me.chkConstRev.BackColor = System.Drawing.Color.Transparent
        Me.chkConstRev.Location = New System.Drawing.Point(19, 76)
        Me.chkConstRev.Name = "chkConstRev"
        Me.chkConstRev.Size = New System.Drawing.Size(148, 23)
        Me.chkConstRev.TabIndex = 6
        Me.chkConstRev.Text = "Construction Revenue"
        '
        'chkEM
        '
        Me.chkEM.BackColor = System.Drawing.Color.Transparent
        Me.chkEM.Location = New System.Drawing.Point(19, 105)
        Me.chkEM.Name = "chkEM"
        Me.chkEM.Size = New System.Drawing.Size(124, 23)
        Me.chkEM.TabIndex = 8
        Me.chkEM.Text = "Earnest Money"
        '
        'chkConstLoan
        '
        Me.chkConstLoan.BackColor = System.Drawing.Color.Transparent
        Me.chkConstLoan.Location = New System.Drawing.Point(19, 134)
        Me.chkConstLoan.Name = "chkConstLoan"
        Me.chkConstLoan.Size = New System.Drawing.Size(139, 23)
        Me.chkConstLoan.TabIndex = 10
        Me.chkConstLoan.Text = "Construction Loan"
        '
        'chkWIP
        '
        Me.chkWIP.BackColor = System.Drawing.Color.Transparent
        Me.chkWIP.Location = New System.Drawing.Point(19, 20)
        Me.chkWIP.Name = "chkWIP"
        Me.chkWIP.Size = New System.Drawing.Size(124, 23)
        Me.chkWIP.TabIndex = 0
        Me.chkWIP.Text = "Work-In-Process"
        '
        'UiTabPage5
        '
        Me.UiTabPage5.Controls.Add(Me.grdChkAccts)
        Me.UiTabPage5.Location = New System.Drawing.Point(1, 23)
        Me.UiTabPage5.Name = "UiTabPage5"
        Me.UiTabPage5.PanelFormatStyle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.UiTabPage5.Size = New System.Drawing.Size(589, 266)
        Me.UiTabPage5.StateStyles.FormatStyle.BackColor = System.Drawing.Color.WhiteSmoke
        Me.UiTabPage5.StateStyles.FormatStyle.BackColorGradient = System.Drawing.SystemColors.Control
        Me.UiTabPage5.TabStop = True
        Me.UiTabPage5.Text = "Checki&ng Accts"
        '
        'grdChkAccts
        '
        Me.grdChkAccts.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.grdChkAccts.AlternatingColors = True
        Me.grdChkAccts.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.LemonChiffon
        Me.grdChkAccts.ColumnAutoResize = True
        Me.grdChkAccts.DataMember = "APCHK"
        Me.grdChkAccts.DataSource = Me.CometDatabaseDataSet
        Column2_ButtonImage_Reference_0Reference.Instance = CType(resources.GetObject("grdChkAccts_DesignTimeLayout_Reference_0.Instance"), Object)
        grdChkAccts_DesignTimeLayout.LayoutReferences.AddRange(New Janus.Windows.Common.Layouts.JanusLayoutReference() {Column2_ButtonImage_Reference_0Reference})
        grdChkAccts_DesignTimeLayout.LayoutString = resources.GetString("grdChkAccts_DesignTimeLayout.LayoutString")
        Me.grdChkAccts.DesignTimeLayout = grdChkAccts_DesignTimeLayout
        Me.grdChkAccts.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdChkAccts.GroupByBoxVisible = False
        Me.grdChkAccts.Location = New System.Drawing.Point(23, 22)
        Me.grdChkAccts.Name = "grdChkAccts"
        Me.grdChkAccts.Size = New System.Drawing.Size(534, 222)
        Me.grdChkAccts.TabIndex = 0
        Me.grdChkAccts.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'CometDatabaseDataSet
        '
        Me.CometDatabaseDataSet.DataSetName = "CometDatabaseDataSet"
        Me.CometDatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UiTabPage7
        '
        Me.UiTabPage7.Controls.Add(Me.picARRetainage)
        Me.UiTabPage7.Controls.Add(Me.picARSalesTax)
        Me.UiTabPage7.Controls.Add(Me.txtARRetainage)
        Me.UiTabPage7.Controls.Add(Me.txtARSalesTaxAcct)
        Me.UiTabPage7.Controls.Add(Me.txtStartInvNo)
        Me.UiTabPage7.Controls.Add(Me.txtNoInvCopies)
        Me.UiTabPage7.Controls.Add(Me.lblStartInvNo)
        Me.UiTabPage7.Controls.Add(Me.lblARRetainage)
        Me.UiTabPage7.Controls.Add(Me.lblNoInvCopies)
        Me.UiTabPage7.Controls.Add(Me.lblARSalesTaxAcct)
        Me.UiTabPage7.Location = New System.Drawing.Point(1, 23)
        Me.UiTabPage7.Name = "UiTabPage7"
        Me.UiTabPage7.PanelFormatStyle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.UiTabPage7.Size = New System.Drawing.Size(589, 266)
        Me.UiTabPage7.StateStyles.FormatStyle.BackColor = System.Drawing.SystemColors.Control
        Me.UiTabPage7.TabStop = True
        Me.UiTabPage7.Text = "A/&R"
        '
        'picARRetainage
        '
        Me.picARRetainage.BackColor = System.Drawing.Color.Transparent
        Me.picARRetainage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picARRetainage.Image = My.Resources.Resources._23_6_16x16
        Me.picARRetainage.Location = New System.Drawing.Point(550, 216)
        Me.picARRetainage.Name = "picARRetainage"
        Me.picARRetainage.Size = New System.Drawing.Size(20, 20)
        Me.picARRetainage.TabIndex = 61
        Me.picARRetainage.TabStop = False
        Me.picARRetainage.Tag = "txtARRetainage"
        Me.picARRetainage.Visible = False
        '
        'picARSalesTax
        '
        Me.picARSalesTax.BackColor = System.Drawing.Color.Transparent
        Me.picARSalesTax.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picARSalesTax.Image = My.Resources.Resources._23_6_16x16
        Me.picARSalesTax.Location = New System.Drawing.Point(280, 23)
        Me.picARSalesTax.Name = "picARSalesTax"
        Me.picARSalesTax.Size = New System.Drawing.Size(20, 20)
        Me.picARSalesTax.TabIndex = 60
        Me.picARSalesTax.TabStop = False
        Me.picARSalesTax.Tag = "txtARSalesTaxAcct"
        '
        'txtARRetainage
        '
        Me.txtARRetainage.Location = New System.Drawing.Point(449, 214)
        Me.txtARRetainage.Mask = "###-###-#####"
        Me.txtARRetainage.Name = "txtARRetainage"
        Me.txtARRetainage.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtARRetainage.Size = New System.Drawing.Size(100, 21)
        Me.txtARRetainage.TabIndex = 3
        Me.txtARRetainage.Tag = "txtARRetainage"
        Me.txtARRetainage.Visible = False
        '
        'txtARSalesTaxAcct
        '
        Me.txtARSalesTaxAcct.Location = New System.Drawing.Point(179, 21)
        Me.txtARSalesTaxAcct.Mask = "###-###-#####"
        Me.txtARSalesTaxAcct.Name = "txtARSalesTaxAcct"
        Me.txtARSalesTaxAcct.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtARSalesTaxAcct.Size = New System.Drawing.Size(100, 21)
        Me.txtARSalesTaxAcct.TabIndex = 0
        Me.txtARSalesTaxAcct.Tag = "txtARSalesTaxAcct"
        '
        'txtStartInvNo
        '
        Me.txtStartInvNo.DecimalDigits = 0
        Me.txtStartInvNo.Location = New System.Drawing.Point(449, 132)
        Me.txtStartInvNo.MaxLength = 15
        Me.txtStartInvNo.Name = "txtStartInvNo"
        Me.txtStartInvNo.Size = New System.Drawing.Size(45, 21)
        Me.txtStartInvNo.TabIndex = 1
        Me.txtStartInvNo.Text = "0"
        Me.txtStartInvNo.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtStartInvNo.Visible = False
        '
        'txtNoInvCopies
        '
        Me.txtNoInvCopies.DecimalDigits = 0
        Me.txtNoInvCopies.Location = New System.Drawing.Point(449, 159)
        Me.txtNoInvCopies.MaxLength = 1
        Me.txtNoInvCopies.Name = "txtNoInvCopies"
        Me.txtNoInvCopies.Size = New System.Drawing.Size(45, 21)
        Me.txtNoInvCopies.TabIndex = 2
        Me.txtNoInvCopies.Text = "0"
        Me.txtNoInvCopies.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNoInvCopies.Visible = False
        '
        'lblStartInvNo
        '
        Me.lblStartInvNo.AutoSize = True
        Me.lblStartInvNo.BackColor = System.Drawing.Color.Transparent
        Me.lblStartInvNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartInvNo.Location = New System.Drawing.Point(331, 136)
        Me.lblStartInvNo.Name = "lblStartInvNo"
        Me.lblStartInvNo.Size = New System.Drawing.Size(112, 15)
        Me.lblStartInvNo.TabIndex = 59
        Me.lblStartInvNo.Text = "Starting Invoice No."
        Me.lblStartInvNo.Visible = False
        '
        'lblARRetainage
        '
        Me.lblARRetainage.AutoSize = True
        Me.lblARRetainage.BackColor = System.Drawing.Color.Transparent
        Me.lblARRetainage.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblARRetainage.Location = New System.Drawing.Point(345, 217)
        Me.lblARRetainage.Name = "lblARRetainage"
        Me.lblARRetainage.Size = New System.Drawing.Size(98, 15)
        Me.lblARRetainage.TabIndex = 58
        Me.lblARRetainage.Text = "Retainage Billed"
        Me.lblARRetainage.Visible = False
        '
        'lblNoInvCopies
        '
        Me.lblNoInvCopies.AutoSize = True
        Me.lblNoInvCopies.BackColor = System.Drawing.Color.Transparent
        Me.lblNoInvCopies.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoInvCopies.Location = New System.Drawing.Point(320, 163)
        Me.lblNoInvCopies.Name = "lblNoInvCopies"
        Me.lblNoInvCopies.Size = New System.Drawing.Size(123, 15)
        Me.lblNoInvCopies.TabIndex = 57
        Me.lblNoInvCopies.Text = "No. of Invoice Copies"
        Me.lblNoInvCopies.Visible = False
        '
        'lblARSalesTaxAcct
        '
        Me.lblARSalesTaxAcct.AutoSize = True
        Me.lblARSalesTaxAcct.BackColor = System.Drawing.Color.Transparent
        Me.lblARSalesTaxAcct.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblARSalesTaxAcct.Location = New System.Drawing.Point(18, 25)
        Me.lblARSalesTaxAcct.Name = "lblARSalesTaxAcct"
        Me.lblARSalesTaxAcct.Size = New System.Drawing.Size(155, 15)
        Me.lblARSalesTaxAcct.TabIndex = 56
        Me.lblARSalesTaxAcct.Text = "Sales Tax Payable G/L Acct"
        '
        'txtPOCopies
        '
        Me.txtPOCopies.DecimalDigits = 0
        Me.txtPOCopies.Location = New System.Drawing.Point(164, 27)
        Me.txtPOCopies.MaxLength = 1
        Me.txtPOCopies.Name = "txtPOCopies"
        Me.txtPOCopies.Size = New System.Drawing.Size(45, 20)
        Me.txtPOCopies.TabIndex = 0
        Me.txtPOCopies.Text = "0"
        Me.txtPOCopies.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'cboPOFormat
        '
        Me.cboPOFormat.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem10.FormatStyle.Alpha = 0
        UIComboBoxItem10.IsSeparator = False
        UIComboBoxItem10.Text = "One"
        UIComboBoxItem10.Value = CType(1, Short)
        UIComboBoxItem11.FormatStyle.Alpha = 0
        UIComboBoxItem11.IsSeparator = False
        UIComboBoxItem11.Text = "Two"
        UIComboBoxItem11.Value = CType(2, Short)
        Me.cboPOFormat.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem10, UIComboBoxItem11})
        Me.cboPOFormat.Location = New System.Drawing.Point(164, 54)
        Me.cboPOFormat.Name = "cboPOFormat"
        Me.cboPOFormat.Size = New System.Drawing.Size(84, 20)
        Me.cboPOFormat.TabIndex = 1
        Me.cboPOFormat.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'lblPOCopies
        '
        Me.lblPOCopies.AutoSize = True
        Me.lblPOCopies.BackColor = System.Drawing.Color.Transparent
        Me.lblPOCopies.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPOCopies.Location = New System.Drawing.Point(56, 31)
        Me.lblPOCopies.Name = "lblPOCopies"
        Me.lblPOCopies.Size = New System.Drawing.Size(102, 15)
        Me.lblPOCopies.TabIndex = 55
        Me.lblPOCopies.Text = "No. of PO Copies"
        '
        'lblPOFormat
        '
        Me.lblPOFormat.AutoSize = True
        Me.lblPOFormat.BackColor = System.Drawing.Color.Transparent
        Me.lblPOFormat.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPOFormat.Location = New System.Drawing.Point(92, 59)
        Me.lblPOFormat.Name = "lblPOFormat"
        Me.lblPOFormat.Size = New System.Drawing.Size(66, 15)
        Me.lblPOFormat.TabIndex = 54
        Me.lblPOFormat.Text = "PO Format"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnOK, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnCancel, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(438, 398)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(170, 33)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'btnOK
        '
        Me.btnOK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnOK.Image = CType(resources.GetObject("btnOK.Image"), System.Drawing.Image)
        Me.btnOK.Location = New System.Drawing.Point(5, 3)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(90, 3)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider1.ContainerControl = Me
        '
        'MainDataSet
        '
        Me.MainDataSet.DataSetName = "MainDataSet"
        Me.MainDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmGNCompany
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(620, 443)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.UiTab1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGNCompany"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Open Company"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTab1.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        Me.UiTabPage3.ResumeLayout(False)
        Me.UiTabPage3.PerformLayout()
        CType(Me.picCurrProfit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBankCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBankInterest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDiscRetained, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWrkComp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picGenLiab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAPRetainage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRetEarnings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAcctsPayable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLastRevenue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFirstCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFirstExpense, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLastBalance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFirstCash, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLastCash, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFirstIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLastIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFirstBalance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage4.ResumeLayout(False)
        Me.UiTabPage4.PerformLayout()
        CType(Me.picCOC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBilling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picConstRev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picConstLoan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWIP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage5.ResumeLayout(False)
        CType(Me.grdChkAccts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CometDatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage7.ResumeLayout(False)
        Me.UiTabPage7.PerformLayout()
        CType(Me.picARRetainage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picARSalesTax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
