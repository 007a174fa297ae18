Partial Class frmAPVendorDetail
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim cboShipInst_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAPVendorDetail))
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim cboShipVia_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.UiTab1 = New Janus.Windows.UI.Tab.UITab
        Me.tabVenInfo = New Janus.Windows.UI.Tab.UITabPage
        Me.txtZip = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.lblContact2 = New System.Windows.Forms.Label
        Me.lblFedName = New System.Windows.Forms.Label
        Me.lblCommets = New System.Windows.Forms.Label
        Me.lblPhaseGL = New System.Windows.Forms.Label
        Me.lblCSZ = New System.Windows.Forms.Label
        Me.lblTerms = New System.Windows.Forms.Label
        Me.lblVenType = New System.Windows.Forms.Label
        Me.lblContact1 = New System.Windows.Forms.Label
        Me.lblAddr2 = New System.Windows.Forms.Label
        Me.lblChkMemo = New System.Windows.Forms.Label
        Me.lblPhone1 = New System.Windows.Forms.Label
        Me.lblPhone2 = New System.Windows.Forms.Label
        Me.lblPager = New System.Windows.Forms.Label
        Me.lblFax = New System.Windows.Forms.Label
        Me.lblMobile = New System.Windows.Forms.Label
        Me.lblNextel = New System.Windows.Forms.Label
        Me.lblEmail = New System.Windows.Forms.Label
        Me.lblWebSite = New System.Windows.Forms.Label
        Me.lblSSN = New System.Windows.Forms.Label
        Me.lblFedID = New System.Windows.Forms.Label
        Me.lblAddr1 = New System.Windows.Forms.Label
        Me.txtComments = New System.Windows.Forms.TextBox
        Me.txtFedID = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtSSN = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.txtWebSite = New System.Windows.Forms.TextBox
        Me.txtNextel = New System.Windows.Forms.TextBox
        Me.txtPhone2 = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtPager = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtFax = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtMobile = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtPhone1 = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.picPhase = New System.Windows.Forms.PictureBox
        Me.picGL = New System.Windows.Forms.PictureBox
        Me.picTerms = New System.Windows.Forms.PictureBox
        Me.txtContact2 = New System.Windows.Forms.TextBox
        Me.txtFedName = New System.Windows.Forms.TextBox
        Me.txtPhaseGL = New System.Windows.Forms.TextBox
        Me.cboVenType = New Janus.Windows.EditControls.UIComboBox
        Me.txtTerms = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtAddr2 = New System.Windows.Forms.TextBox
        Me.txtChkMemo = New System.Windows.Forms.TextBox
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.txtState = New System.Windows.Forms.TextBox
        Me.txtContact1 = New System.Windows.Forms.TextBox
        Me.txtAddr1 = New System.Windows.Forms.TextBox
        Me.tabWCGL = New Janus.Windows.UI.Tab.UITabPage
        Me.gbxRet = New System.Windows.Forms.GroupBox
        Me.lblRetRate = New System.Windows.Forms.Label
        Me.lblWithRetainage = New System.Windows.Forms.Label
        Me.txtRetRate = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.chkWithRetainage = New System.Windows.Forms.CheckBox
        Me.gbxGL = New System.Windows.Forms.GroupBox
        Me.lblGLLaborYTD = New System.Windows.Forms.Label
        Me.lblGLWithYTD = New System.Windows.Forms.Label
        Me.lblGLLaborMTD = New System.Windows.Forms.Label
        Me.lblGLWithMTD = New System.Windows.Forms.Label
        Me.lblGLExpDate = New System.Windows.Forms.Label
        Me.lblGLEffDate = New System.Windows.Forms.Label
        Me.lblGLPolicy = New System.Windows.Forms.Label
        Me.lblGLInsCo = New System.Windows.Forms.Label
        Me.lblGLRate = New System.Windows.Forms.Label
        Me.lblWithholdGL = New System.Windows.Forms.Label
        Me.txtGLLaborMTD = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtGLWithYTD = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtGLLaborYTD = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtGLWithMTD = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtGLInsCo = New System.Windows.Forms.TextBox
        Me.txtGLPolicy = New System.Windows.Forms.TextBox
        Me.txtGLRate = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtGLExpDate = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtGLEffDate = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.chkWithholdGL = New System.Windows.Forms.CheckBox
        Me.gbxWC = New System.Windows.Forms.GroupBox
        Me.lblCompClass = New System.Windows.Forms.Label
        Me.lblWCInsCo = New System.Windows.Forms.Label
        Me.lblWCPolicy = New System.Windows.Forms.Label
        Me.lblWCEffDate = New System.Windows.Forms.Label
        Me.lblWCExpDate = New System.Windows.Forms.Label
        Me.lblWCWithMTD = New System.Windows.Forms.Label
        Me.lblWCLaborMTD = New System.Windows.Forms.Label
        Me.lbl1099 = New System.Windows.Forms.Label
        Me.lblYTDPurchases = New System.Windows.Forms.Label
        Me.lblWCLaborYTD = New System.Windows.Forms.Label
        Me.lblWCWithYTD = New System.Windows.Forms.Label
        Me.lblWithholdComp = New System.Windows.Forms.Label
        Me.txtWCLaborMTD = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtWCWithYTD = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtWCLaborYTD = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtYTDPurchases = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtWCWithMTD = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtWCInsCo = New System.Windows.Forms.TextBox
        Me.txtWCPolicy = New System.Windows.Forms.TextBox
        Me.picCompClass = New System.Windows.Forms.PictureBox
        Me.txtCompClass = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtWCExpDate = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtWCEffDate = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.chk1099 = New System.Windows.Forms.CheckBox
        Me.chkWithholdcomp = New System.Windows.Forms.CheckBox
        Me.tabPODetails = New Janus.Windows.UI.Tab.UITabPage
        Me.cboShipInst = New Janus.Windows.GridEX.EditControls.MultiColumnCombo
        Me.cboShipVia = New Janus.Windows.GridEX.EditControls.MultiColumnCombo
        Me.lblConfComments = New System.Windows.Forms.Label
        Me.lblShipVia = New System.Windows.Forms.Label
        Me.lblShipInst = New System.Windows.Forms.Label
        Me.lblTaxRate = New System.Windows.Forms.Label
        Me.lblConfidential = New System.Windows.Forms.Label
        Me.lblPOComments = New System.Windows.Forms.Label
        Me.txtPOComments = New System.Windows.Forms.TextBox
        Me.txtConfCmnts = New System.Windows.Forms.TextBox
        Me.txtTaxRate = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblVendorNo = New System.Windows.Forms.Label
        Me.txtVenNo = New System.Windows.Forms.TextBox
        Me.lblVenName = New System.Windows.Forms.Label
        Me.txtVenName = New System.Windows.Forms.TextBox
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTab1.SuspendLayout()
        Me.tabVenInfo.SuspendLayout()
        CType(Me.picPhase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picGL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTerms, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabWCGL.SuspendLayout()
        Me.gbxRet.SuspendLayout()
        Me.gbxGL.SuspendLayout()
        Me.gbxWC.SuspendLayout()
        CType(Me.picCompClass, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPODetails.SuspendLayout()
        CType(Me.cboShipInst, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboShipVia, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.btnCancel.Location = New System.Drawing.Point(531, 430)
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
        Me.btnOK.Location = New System.Drawing.Point(450, 430)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'UiTab1
        '
        Me.UiTab1.BackColor = System.Drawing.Color.Transparent
        Me.UiTab1.Location = New System.Drawing.Point(12, 39)
        Me.UiTab1.Name = "UiTab1"
        Me.UiTab1.Size = New System.Drawing.Size(594, 385)
        Me.UiTab1.TabIndex = 2
        Me.UiTab1.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabVenInfo, Me.tabWCGL, Me.tabPODetails})
        Me.UiTab1.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'tabVenInfo
        '
        Me.tabVenInfo.Controls.Add(Me.txtZip)
        Me.tabVenInfo.Controls.Add(Me.lblContact2)
        Me.tabVenInfo.Controls.Add(Me.lblFedName)
        Me.tabVenInfo.Controls.Add(Me.lblCommets)
        Me.tabVenInfo.Controls.Add(Me.lblPhaseGL)
        Me.tabVenInfo.Controls.Add(Me.lblCSZ)
        Me.tabVenInfo.Controls.Add(Me.lblTerms)
        Me.tabVenInfo.Controls.Add(Me.lblVenType)
        Me.tabVenInfo.Controls.Add(Me.lblContact1)
        Me.tabVenInfo.Controls.Add(Me.lblAddr2)
        Me.tabVenInfo.Controls.Add(Me.lblChkMemo)
        Me.tabVenInfo.Controls.Add(Me.lblPhone1)
        Me.tabVenInfo.Controls.Add(Me.lblPhone2)
        Me.tabVenInfo.Controls.Add(Me.lblPager)
        Me.tabVenInfo.Controls.Add(Me.lblFax)
        Me.tabVenInfo.Controls.Add(Me.lblMobile)
        Me.tabVenInfo.Controls.Add(Me.lblNextel)
        Me.tabVenInfo.Controls.Add(Me.lblEmail)
        Me.tabVenInfo.Controls.Add(Me.lblWebSite)
        Me.tabVenInfo.Controls.Add(Me.lblSSN)
        Me.tabVenInfo.Controls.Add(Me.lblFedID)
        Me.tabVenInfo.Controls.Add(Me.lblAddr1)
        Me.tabVenInfo.Controls.Add(Me.txtComments)
        Me.tabVenInfo.Controls.Add(Me.txtFedID)
        Me.tabVenInfo.Controls.Add(Me.txtSSN)
        Me.tabVenInfo.Controls.Add(Me.txtEmail)
        Me.tabVenInfo.Controls.Add(Me.txtWebSite)
        Me.tabVenInfo.Controls.Add(Me.txtNextel)
        Me.tabVenInfo.Controls.Add(Me.txtPhone2)
        Me.tabVenInfo.Controls.Add(Me.txtPager)
        Me.tabVenInfo.Controls.Add(Me.txtFax)
        Me.tabVenInfo.Controls.Add(Me.txtMobile)
        Me.tabVenInfo.Controls.Add(Me.txtPhone1)
        Me.tabVenInfo.Controls.Add(Me.picPhase)
        Me.tabVenInfo.Controls.Add(Me.picGL)
        Me.tabVenInfo.Controls.Add(Me.picTerms)
        Me.tabVenInfo.Controls.Add(Me.txtContact2)
        Me.tabVenInfo.Controls.Add(Me.txtFedName)
        Me.tabVenInfo.Controls.Add(Me.txtPhaseGL)
        Me.tabVenInfo.Controls.Add(Me.cboVenType)
        Me.tabVenInfo.Controls.Add(Me.txtTerms)
        Me.tabVenInfo.Controls.Add(Me.txtAddr2)
        Me.tabVenInfo.Controls.Add(Me.txtChkMemo)
        Me.tabVenInfo.Controls.Add(Me.txtCity)
        Me.tabVenInfo.Controls.Add(Me.txtState)
        Me.tabVenInfo.Controls.Add(Me.txtContact1)
        Me.tabVenInfo.Controls.Add(Me.txtAddr1)
        Me.tabVenInfo.Location = New System.Drawing.Point(1, 23)
        Me.tabVenInfo.Name = "tabVenInfo"
        Me.tabVenInfo.PanelFormatStyle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.tabVenInfo.Size = New System.Drawing.Size(592, 361)
        Me.tabVenInfo.StateStyles.FormatStyle.BackColor = System.Drawing.SystemColors.Control
        Me.tabVenInfo.TabStop = True
        Me.tabVenInfo.Text = "Vendor Information"
        '
        'txtZip
        '
        Me.txtZip.Location = New System.Drawing.Point(251, 66)
        Me.txtZip.Mask = "00000-####"
        Me.txtZip.MaxLength = 10
        Me.txtZip.Name = "txtZip"
        Me.txtZip.Size = New System.Drawing.Size(86, 21)
        Me.txtZip.TabIndex = 4
        '
        'lblContact2
        '
        Me.lblContact2.AutoSize = True
        Me.lblContact2.BackColor = System.Drawing.Color.Transparent
        Me.lblContact2.Location = New System.Drawing.Point(34, 177)
        Me.lblContact2.Name = "lblContact2"
        Me.lblContact2.Size = New System.Drawing.Size(59, 15)
        Me.lblContact2.TabIndex = 76
        Me.lblContact2.Text = "Contact 2"
        '
        'lblFedName
        '
        Me.lblFedName.AutoSize = True
        Me.lblFedName.BackColor = System.Drawing.Color.Transparent
        Me.lblFedName.Location = New System.Drawing.Point(7, 204)
        Me.lblFedName.Name = "lblFedName"
        Me.lblFedName.Size = New System.Drawing.Size(86, 15)
        Me.lblFedName.TabIndex = 75
        Me.lblFedName.Text = "Federal Name"
        '
        'lblCommets
        '
        Me.lblCommets.AutoSize = True
        Me.lblCommets.BackColor = System.Drawing.Color.Transparent
        Me.lblCommets.Location = New System.Drawing.Point(24, 285)
        Me.lblCommets.Name = "lblCommets"
        Me.lblCommets.Size = New System.Drawing.Size(69, 15)
        Me.lblCommets.TabIndex = 74
        Me.lblCommets.Text = "Comments"
        '
        'lblPhaseGL
        '
        Me.lblPhaseGL.AutoSize = True
        Me.lblPhaseGL.BackColor = System.Drawing.Color.Transparent
        Me.lblPhaseGL.Location = New System.Drawing.Point(9, 232)
        Me.lblPhaseGL.Name = "lblPhaseGL"
        Me.lblPhaseGL.Size = New System.Drawing.Size(84, 15)
        Me.lblPhaseGL.TabIndex = 73
        Me.lblPhaseGL.Text = "Phase/GL No."
        '
        'lblCSZ
        '
        Me.lblCSZ.AutoSize = True
        Me.lblCSZ.BackColor = System.Drawing.Color.Transparent
        Me.lblCSZ.Location = New System.Drawing.Point(56, 70)
        Me.lblCSZ.Name = "lblCSZ"
        Me.lblCSZ.Size = New System.Drawing.Size(37, 15)
        Me.lblCSZ.TabIndex = 72
        Me.lblCSZ.Text = "C/S/Z"
        '
        'lblTerms
        '
        Me.lblTerms.AutoSize = True
        Me.lblTerms.BackColor = System.Drawing.Color.Transparent
        Me.lblTerms.Location = New System.Drawing.Point(50, 96)
        Me.lblTerms.Name = "lblTerms"
        Me.lblTerms.Size = New System.Drawing.Size(43, 15)
        Me.lblTerms.TabIndex = 71
        Me.lblTerms.Text = "Terms"
        '
        'lblVenType
        '
        Me.lblVenType.AutoSize = True
        Me.lblVenType.BackColor = System.Drawing.Color.Transparent
        Me.lblVenType.Location = New System.Drawing.Point(18, 124)
        Me.lblVenType.Name = "lblVenType"
        Me.lblVenType.Size = New System.Drawing.Size(75, 15)
        Me.lblVenType.TabIndex = 70
        Me.lblVenType.Text = "Vendor Type"
        '
        'lblContact1
        '
        Me.lblContact1.AutoSize = True
        Me.lblContact1.BackColor = System.Drawing.Color.Transparent
        Me.lblContact1.Location = New System.Drawing.Point(34, 150)
        Me.lblContact1.Name = "lblContact1"
        Me.lblContact1.Size = New System.Drawing.Size(59, 15)
        Me.lblContact1.TabIndex = 69
        Me.lblContact1.Text = "Contact 1"
        '
        'lblAddr2
        '
        Me.lblAddr2.AutoSize = True
        Me.lblAddr2.BackColor = System.Drawing.Color.Transparent
        Me.lblAddr2.Location = New System.Drawing.Point(30, 42)
        Me.lblAddr2.Name = "lblAddr2"
        Me.lblAddr2.Size = New System.Drawing.Size(63, 15)
        Me.lblAddr2.TabIndex = 68
        Me.lblAddr2.Text = "Address 2"
        '
        'lblChkMemo
        '
        Me.lblChkMemo.AutoSize = True
        Me.lblChkMemo.BackColor = System.Drawing.Color.Transparent
        Me.lblChkMemo.Location = New System.Drawing.Point(14, 258)
        Me.lblChkMemo.Name = "lblChkMemo"
        Me.lblChkMemo.Size = New System.Drawing.Size(79, 15)
        Me.lblChkMemo.TabIndex = 67
        Me.lblChkMemo.Text = "Check Memo"
        '
        'lblPhone1
        '
        Me.lblPhone1.AutoSize = True
        Me.lblPhone1.BackColor = System.Drawing.Color.Transparent
        Me.lblPhone1.Location = New System.Drawing.Point(360, 16)
        Me.lblPhone1.Name = "lblPhone1"
        Me.lblPhone1.Size = New System.Drawing.Size(53, 15)
        Me.lblPhone1.TabIndex = 66
        Me.lblPhone1.Text = "Phone 1"
        '
        'lblPhone2
        '
        Me.lblPhone2.AutoSize = True
        Me.lblPhone2.BackColor = System.Drawing.Color.Transparent
        Me.lblPhone2.Location = New System.Drawing.Point(360, 43)
        Me.lblPhone2.Name = "lblPhone2"
        Me.lblPhone2.Size = New System.Drawing.Size(53, 15)
        Me.lblPhone2.TabIndex = 65
        Me.lblPhone2.Text = "Phone 2"
        '
        'lblPager
        '
        Me.lblPager.AutoSize = True
        Me.lblPager.BackColor = System.Drawing.Color.Transparent
        Me.lblPager.Location = New System.Drawing.Point(373, 70)
        Me.lblPager.Name = "lblPager"
        Me.lblPager.Size = New System.Drawing.Size(40, 15)
        Me.lblPager.TabIndex = 64
        Me.lblPager.Text = "Pager"
        '
        'lblFax
        '
        Me.lblFax.AutoSize = True
        Me.lblFax.BackColor = System.Drawing.Color.Transparent
        Me.lblFax.Location = New System.Drawing.Point(387, 97)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Size = New System.Drawing.Size(26, 15)
        Me.lblFax.TabIndex = 63
        Me.lblFax.Text = "Fax"
        '
        'lblMobile
        '
        Me.lblMobile.AutoSize = True
        Me.lblMobile.BackColor = System.Drawing.Color.Transparent
        Me.lblMobile.Location = New System.Drawing.Point(370, 124)
        Me.lblMobile.Name = "lblMobile"
        Me.lblMobile.Size = New System.Drawing.Size(43, 15)
        Me.lblMobile.TabIndex = 62
        Me.lblMobile.Text = "Mobile"
        '
        'lblNextel
        '
        Me.lblNextel.AutoSize = True
        Me.lblNextel.BackColor = System.Drawing.Color.Transparent
        Me.lblNextel.Location = New System.Drawing.Point(372, 150)
        Me.lblNextel.Name = "lblNextel"
        Me.lblNextel.Size = New System.Drawing.Size(41, 15)
        Me.lblNextel.TabIndex = 61
        Me.lblNextel.Text = "Nextel"
        '
        'lblEmail
        '
        Me.lblEmail.AutoSize = True
        Me.lblEmail.BackColor = System.Drawing.Color.Transparent
        Me.lblEmail.Location = New System.Drawing.Point(374, 177)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(39, 15)
        Me.lblEmail.TabIndex = 60
        Me.lblEmail.Text = "Email"
        '
        'lblWebSite
        '
        Me.lblWebSite.AutoSize = True
        Me.lblWebSite.BackColor = System.Drawing.Color.Transparent
        Me.lblWebSite.Location = New System.Drawing.Point(357, 204)
        Me.lblWebSite.Name = "lblWebSite"
        Me.lblWebSite.Size = New System.Drawing.Size(56, 15)
        Me.lblWebSite.TabIndex = 59
        Me.lblWebSite.Text = "Web Site"
        '
        'lblSSN
        '
        Me.lblSSN.AutoSize = True
        Me.lblSSN.BackColor = System.Drawing.Color.Transparent
        Me.lblSSN.Location = New System.Drawing.Point(381, 232)
        Me.lblSSN.Name = "lblSSN"
        Me.lblSSN.Size = New System.Drawing.Size(32, 15)
        Me.lblSSN.TabIndex = 58
        Me.lblSSN.Text = "SSN"
        '
        'lblFedID
        '
        Me.lblFedID.AutoSize = True
        Me.lblFedID.BackColor = System.Drawing.Color.Transparent
        Me.lblFedID.Location = New System.Drawing.Point(367, 259)
        Me.lblFedID.Name = "lblFedID"
        Me.lblFedID.Size = New System.Drawing.Size(46, 15)
        Me.lblFedID.TabIndex = 57
        Me.lblFedID.Text = "Fed. ID"
        '
        'lblAddr1
        '
        Me.lblAddr1.AutoSize = True
        Me.lblAddr1.BackColor = System.Drawing.Color.Transparent
        Me.lblAddr1.Location = New System.Drawing.Point(30, 15)
        Me.lblAddr1.Name = "lblAddr1"
        Me.lblAddr1.Size = New System.Drawing.Size(63, 15)
        Me.lblAddr1.TabIndex = 56
        Me.lblAddr1.Text = "Address 1"
        '
        'txtComments
        '
        Me.txtComments.Location = New System.Drawing.Point(99, 282)
        Me.txtComments.Multiline = True
        Me.txtComments.Name = "txtComments"
        Me.txtComments.Size = New System.Drawing.Size(460, 50)
        Me.txtComments.TabIndex = 12
        '
        'txtFedID
        '
        Me.txtFedID.Location = New System.Drawing.Point(419, 255)
        Me.txtFedID.Mask = "00-0000000"
        Me.txtFedID.MaxLength = 15
        Me.txtFedID.Name = "txtFedID"
        Me.txtFedID.Size = New System.Drawing.Size(140, 21)
        Me.txtFedID.TabIndex = 22
        '
        'txtSSN
        '
        Me.txtSSN.Location = New System.Drawing.Point(419, 228)
        Me.txtSSN.Mask = "000-00-0000"
        Me.txtSSN.MaxLength = 11
        Me.txtSSN.Name = "txtSSN"
        Me.txtSSN.Size = New System.Drawing.Size(140, 21)
        Me.txtSSN.TabIndex = 21
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(419, 174)
        Me.txtEmail.MaxLength = 30
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(140, 21)
        Me.txtEmail.TabIndex = 19
        '
        'txtWebSite
        '
        Me.txtWebSite.Location = New System.Drawing.Point(419, 201)
        Me.txtWebSite.MaxLength = 30
        Me.txtWebSite.Name = "txtWebSite"
        Me.txtWebSite.Size = New System.Drawing.Size(140, 21)
        Me.txtWebSite.TabIndex = 20
        '
        'txtNextel
        '
        Me.txtNextel.Location = New System.Drawing.Point(419, 147)
        Me.txtNextel.MaxLength = 30
        Me.txtNextel.Name = "txtNextel"
        Me.txtNextel.Size = New System.Drawing.Size(140, 21)
        Me.txtNextel.TabIndex = 18
        '
        'txtPhone2
        '
        Me.txtPhone2.Location = New System.Drawing.Point(419, 39)
        Me.txtPhone2.Mask = "!(###) 000-0000"
        Me.txtPhone2.MaxLength = 10
        Me.txtPhone2.Name = "txtPhone2"
        Me.txtPhone2.Size = New System.Drawing.Size(140, 21)
        Me.txtPhone2.TabIndex = 14
        '
        'txtPager
        '
        Me.txtPager.Location = New System.Drawing.Point(419, 66)
        Me.txtPager.Mask = "!(###) 000-0000"
        Me.txtPager.MaxLength = 10
        Me.txtPager.Name = "txtPager"
        Me.txtPager.Size = New System.Drawing.Size(140, 21)
        Me.txtPager.TabIndex = 15
        '
        'txtFax
        '
        Me.txtFax.Location = New System.Drawing.Point(419, 93)
        Me.txtFax.Mask = "!(###) 000-0000"
        Me.txtFax.MaxLength = 10
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(140, 21)
        Me.txtFax.TabIndex = 16
        '
        'txtMobile
        '
        Me.txtMobile.Location = New System.Drawing.Point(419, 120)
        Me.txtMobile.Mask = "!(###) 000-0000"
        Me.txtMobile.MaxLength = 10
        Me.txtMobile.Name = "txtMobile"
        Me.txtMobile.Size = New System.Drawing.Size(140, 21)
        Me.txtMobile.TabIndex = 17
        '
        'txtPhone1
        '
        Me.txtPhone1.Location = New System.Drawing.Point(419, 12)
        Me.txtPhone1.Mask = "!(###) 000-0000"
        Me.txtPhone1.MaxLength = 10
        Me.txtPhone1.Name = "txtPhone1"
        Me.txtPhone1.Size = New System.Drawing.Size(140, 21)
        Me.txtPhone1.TabIndex = 13
        '
        'picPhase
        '
        Me.picPhase.BackColor = System.Drawing.Color.Transparent
        Me.picPhase.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picPhase.Image = My.Resources.Resources._23_6_16x16
        Me.picPhase.Location = New System.Drawing.Point(263, 230)
        Me.picPhase.Name = "picPhase"
        Me.picPhase.Size = New System.Drawing.Size(20, 20)
        Me.picPhase.TabIndex = 44
        Me.picPhase.TabStop = False
        Me.picPhase.Tag = "txtPhaseGL"
        '
        'picGL
        '
        Me.picGL.BackColor = System.Drawing.Color.Transparent
        Me.picGL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picGL.Image = My.Resources.Resources._23_6_16x16
        Me.picGL.Location = New System.Drawing.Point(285, 230)
        Me.picGL.Name = "picGL"
        Me.picGL.Size = New System.Drawing.Size(20, 20)
        Me.picGL.TabIndex = 43
        Me.picGL.TabStop = False
        Me.picGL.Tag = "txtPhaseGL"
        '
        'picTerms
        '
        Me.picTerms.BackColor = System.Drawing.Color.Transparent
        Me.picTerms.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picTerms.Image = My.Resources.Resources._23_6_16x16
        Me.picTerms.Location = New System.Drawing.Point(140, 95)
        Me.picTerms.Name = "picTerms"
        Me.picTerms.Size = New System.Drawing.Size(20, 20)
        Me.picTerms.TabIndex = 42
        Me.picTerms.TabStop = False
        Me.picTerms.Tag = "txtTerms"
        '
        'txtContact2
        '
        Me.txtContact2.Location = New System.Drawing.Point(99, 174)
        Me.txtContact2.MaxLength = 30
        Me.txtContact2.Name = "txtContact2"
        Me.txtContact2.Size = New System.Drawing.Size(215, 21)
        Me.txtContact2.TabIndex = 8
        '
        'txtFedName
        '
        Me.txtFedName.Location = New System.Drawing.Point(99, 201)
        Me.txtFedName.MaxLength = 30
        Me.txtFedName.Name = "txtFedName"
        Me.txtFedName.Size = New System.Drawing.Size(215, 21)
        Me.txtFedName.TabIndex = 9
        '
        'txtPhaseGL
        '
        Me.txtPhaseGL.Location = New System.Drawing.Point(99, 228)
        Me.txtPhaseGL.MaxLength = 13
        Me.txtPhaseGL.Name = "txtPhaseGL"
        Me.txtPhaseGL.Size = New System.Drawing.Size(163, 21)
        Me.txtPhaseGL.TabIndex = 10
        '
        'cboVenType
        '
        Me.cboVenType.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = "Subcontractor"
        UiComboBoxItem1.Value = "0"
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "Supplier"
        UiComboBoxItem2.Value = "1"
        UiComboBoxItem3.FormatStyle.Alpha = 0
        UiComboBoxItem3.IsSeparator = False
        UiComboBoxItem3.Text = "Overhead"
        UiComboBoxItem3.Value = "2"
        UiComboBoxItem4.FormatStyle.Alpha = 0
        UiComboBoxItem4.IsSeparator = False
        UiComboBoxItem4.Text = "Other"
        UiComboBoxItem4.Value = "3"
        Me.cboVenType.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2, UiComboBoxItem3, UiComboBoxItem4})
        Me.cboVenType.Location = New System.Drawing.Point(99, 120)
        Me.cboVenType.Name = "cboVenType"
        Me.cboVenType.Size = New System.Drawing.Size(215, 21)
        Me.cboVenType.TabIndex = 6
        Me.cboVenType.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'txtTerms
        '
        Me.txtTerms.DecimalDigits = 0
        Me.txtTerms.Location = New System.Drawing.Point(99, 93)
        Me.txtTerms.MaxLength = 2
        Me.txtTerms.Name = "txtTerms"
        Me.txtTerms.Size = New System.Drawing.Size(40, 21)
        Me.txtTerms.TabIndex = 5
        Me.txtTerms.Text = "0"
        Me.txtTerms.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtTerms.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtAddr2
        '
        Me.txtAddr2.Location = New System.Drawing.Point(99, 39)
        Me.txtAddr2.MaxLength = 30
        Me.txtAddr2.Name = "txtAddr2"
        Me.txtAddr2.Size = New System.Drawing.Size(238, 21)
        Me.txtAddr2.TabIndex = 1
        '
        'txtChkMemo
        '
        Me.txtChkMemo.Location = New System.Drawing.Point(99, 255)
        Me.txtChkMemo.MaxLength = 30
        Me.txtChkMemo.Name = "txtChkMemo"
        Me.txtChkMemo.Size = New System.Drawing.Size(215, 21)
        Me.txtChkMemo.TabIndex = 11
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(99, 66)
        Me.txtCity.MaxLength = 25
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(106, 21)
        Me.txtCity.TabIndex = 2
        '
        'txtState
        '
        Me.txtState.Location = New System.Drawing.Point(211, 66)
        Me.txtState.MaxLength = 2
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(34, 21)
        Me.txtState.TabIndex = 3
        '
        'txtContact1
        '
        Me.txtContact1.Location = New System.Drawing.Point(99, 147)
        Me.txtContact1.MaxLength = 30
        Me.txtContact1.Name = "txtContact1"
        Me.txtContact1.Size = New System.Drawing.Size(215, 21)
        Me.txtContact1.TabIndex = 7
        '
        'txtAddr1
        '
        Me.txtAddr1.Location = New System.Drawing.Point(99, 12)
        Me.txtAddr1.MaxLength = 30
        Me.txtAddr1.Name = "txtAddr1"
        Me.txtAddr1.Size = New System.Drawing.Size(238, 21)
        Me.txtAddr1.TabIndex = 0
        '
        'tabWCGL
        '
        Me.tabWCGL.Controls.Add(Me.gbxRet)
        Me.tabWCGL.Controls.Add(Me.gbxGL)
        Me.tabWCGL.Controls.Add(Me.gbxWC)
        Me.tabWCGL.Location = New System.Drawing.Point(1, 23)
        Me.tabWCGL.Name = "tabWCGL"
        Me.tabWCGL.PanelFormatStyle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.tabWCGL.Size = New System.Drawing.Size(592, 361)
        Me.tabWCGL.StateStyles.FormatStyle.BackColor = System.Drawing.SystemColors.Control
        Me.tabWCGL.TabStop = True
        Me.tabWCGL.Text = "Worker's Comp./Gen. Liability"
        '
        'gbxRet
        '
        Me.gbxRet.BackColor = System.Drawing.Color.Transparent
        Me.gbxRet.Controls.Add(Me.lblRetRate)
        Me.gbxRet.Controls.Add(Me.lblWithRetainage)
        Me.gbxRet.Controls.Add(Me.txtRetRate)
        Me.gbxRet.Controls.Add(Me.chkWithRetainage)
        Me.gbxRet.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxRet.Location = New System.Drawing.Point(302, 302)
        Me.gbxRet.Name = "gbxRet"
        Me.gbxRet.Size = New System.Drawing.Size(278, 45)
        Me.gbxRet.TabIndex = 2
        Me.gbxRet.TabStop = False
        Me.gbxRet.Text = "A/P Retainage"
        '
        'lblRetRate
        '
        Me.lblRetRate.AutoSize = True
        Me.lblRetRate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetRate.Location = New System.Drawing.Point(140, 20)
        Me.lblRetRate.Name = "lblRetRate"
        Me.lblRetRate.Size = New System.Drawing.Size(33, 15)
        Me.lblRetRate.TabIndex = 62
        Me.lblRetRate.Text = "Rate"
        '
        'lblWithRetainage
        '
        Me.lblWithRetainage.AutoSize = True
        Me.lblWithRetainage.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWithRetainage.Location = New System.Drawing.Point(16, 21)
        Me.lblWithRetainage.Name = "lblWithRetainage"
        Me.lblWithRetainage.Size = New System.Drawing.Size(87, 15)
        Me.lblWithRetainage.TabIndex = 0
        Me.lblWithRetainage.Text = "Withhold Ret.?"
        '
        'txtRetRate
        '
        Me.txtRetRate.DecimalDigits = 2
        Me.txtRetRate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRetRate.FormatString = "00.00"
        Me.txtRetRate.Location = New System.Drawing.Point(179, 17)
        Me.txtRetRate.MaxLength = 5
        Me.txtRetRate.Name = "txtRetRate"
        Me.txtRetRate.Size = New System.Drawing.Size(58, 21)
        Me.txtRetRate.TabIndex = 2
        Me.txtRetRate.Text = "00.00"
        Me.txtRetRate.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtRetRate.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'chkWithRetainage
        '
        Me.chkWithRetainage.AutoSize = True
        Me.chkWithRetainage.Location = New System.Drawing.Point(109, 21)
        Me.chkWithRetainage.Name = "chkWithRetainage"
        Me.chkWithRetainage.Size = New System.Drawing.Size(15, 14)
        Me.chkWithRetainage.TabIndex = 1
        Me.chkWithRetainage.UseVisualStyleBackColor = True
        '
        'gbxGL
        '
        Me.gbxGL.BackColor = System.Drawing.Color.Transparent
        Me.gbxGL.Controls.Add(Me.lblGLLaborYTD)
        Me.gbxGL.Controls.Add(Me.lblGLWithYTD)
        Me.gbxGL.Controls.Add(Me.lblGLLaborMTD)
        Me.gbxGL.Controls.Add(Me.lblGLWithMTD)
        Me.gbxGL.Controls.Add(Me.lblGLExpDate)
        Me.gbxGL.Controls.Add(Me.lblGLEffDate)
        Me.gbxGL.Controls.Add(Me.lblGLPolicy)
        Me.gbxGL.Controls.Add(Me.lblGLInsCo)
        Me.gbxGL.Controls.Add(Me.lblGLRate)
        Me.gbxGL.Controls.Add(Me.lblWithholdGL)
        Me.gbxGL.Controls.Add(Me.txtGLLaborMTD)
        Me.gbxGL.Controls.Add(Me.txtGLWithYTD)
        Me.gbxGL.Controls.Add(Me.txtGLLaborYTD)
        Me.gbxGL.Controls.Add(Me.txtGLWithMTD)
        Me.gbxGL.Controls.Add(Me.txtGLInsCo)
        Me.gbxGL.Controls.Add(Me.txtGLPolicy)
        Me.gbxGL.Controls.Add(Me.txtGLRate)
        Me.gbxGL.Controls.Add(Me.txtGLExpDate)
        Me.gbxGL.Controls.Add(Me.txtGLEffDate)
        Me.gbxGL.Controls.Add(Me.chkWithholdGL)
        Me.gbxGL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxGL.Location = New System.Drawing.Point(302, 6)
        Me.gbxGL.Name = "gbxGL"
        Me.gbxGL.Size = New System.Drawing.Size(278, 290)
        Me.gbxGL.TabIndex = 1
        Me.gbxGL.TabStop = False
        Me.gbxGL.Text = "General Liability"
        '
        'lblGLLaborYTD
        '
        Me.lblGLLaborYTD.AutoSize = True
        Me.lblGLLaborYTD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGLLaborYTD.Location = New System.Drawing.Point(10, 260)
        Me.lblGLLaborYTD.Name = "lblGLLaborYTD"
        Me.lblGLLaborYTD.Size = New System.Drawing.Size(93, 15)
        Me.lblGLLaborYTD.TabIndex = 64
        Me.lblGLLaborYTD.Text = "Labor Paid YTD"
        '
        'lblGLWithYTD
        '
        Me.lblGLWithYTD.AutoSize = True
        Me.lblGLWithYTD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGLWithYTD.Location = New System.Drawing.Point(5, 233)
        Me.lblGLWithYTD.Name = "lblGLWithYTD"
        Me.lblGLWithYTD.Size = New System.Drawing.Size(98, 15)
        Me.lblGLWithYTD.TabIndex = 65
        Me.lblGLWithYTD.Text = "Withholding YTD"
        '
        'lblGLLaborMTD
        '
        Me.lblGLLaborMTD.AutoSize = True
        Me.lblGLLaborMTD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGLLaborMTD.Location = New System.Drawing.Point(10, 206)
        Me.lblGLLaborMTD.Name = "lblGLLaborMTD"
        Me.lblGLLaborMTD.Size = New System.Drawing.Size(95, 15)
        Me.lblGLLaborMTD.TabIndex = 66
        Me.lblGLLaborMTD.Text = "Labor Paid MTD"
        '
        'lblGLWithMTD
        '
        Me.lblGLWithMTD.AutoSize = True
        Me.lblGLWithMTD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGLWithMTD.Location = New System.Drawing.Point(3, 179)
        Me.lblGLWithMTD.Name = "lblGLWithMTD"
        Me.lblGLWithMTD.Size = New System.Drawing.Size(100, 15)
        Me.lblGLWithMTD.TabIndex = 67
        Me.lblGLWithMTD.Text = "Withholding MTD"
        '
        'lblGLExpDate
        '
        Me.lblGLExpDate.AutoSize = True
        Me.lblGLExpDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGLExpDate.Location = New System.Drawing.Point(13, 152)
        Me.lblGLExpDate.Name = "lblGLExpDate"
        Me.lblGLExpDate.Size = New System.Drawing.Size(90, 15)
        Me.lblGLExpDate.TabIndex = 68
        Me.lblGLExpDate.Text = "Expiration Date"
        '
        'lblGLEffDate
        '
        Me.lblGLEffDate.AutoSize = True
        Me.lblGLEffDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGLEffDate.Location = New System.Drawing.Point(22, 125)
        Me.lblGLEffDate.Name = "lblGLEffDate"
        Me.lblGLEffDate.Size = New System.Drawing.Size(81, 15)
        Me.lblGLEffDate.TabIndex = 69
        Me.lblGLEffDate.Text = "Effective Date"
        '
        'lblGLPolicy
        '
        Me.lblGLPolicy.AutoSize = True
        Me.lblGLPolicy.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGLPolicy.Location = New System.Drawing.Point(42, 99)
        Me.lblGLPolicy.Name = "lblGLPolicy"
        Me.lblGLPolicy.Size = New System.Drawing.Size(61, 15)
        Me.lblGLPolicy.TabIndex = 70
        Me.lblGLPolicy.Text = "Policy No."
        '
        'lblGLInsCo
        '
        Me.lblGLInsCo.AutoSize = True
        Me.lblGLInsCo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGLInsCo.Location = New System.Drawing.Point(20, 70)
        Me.lblGLInsCo.Name = "lblGLInsCo"
        Me.lblGLInsCo.Size = New System.Drawing.Size(83, 15)
        Me.lblGLInsCo.TabIndex = 71
        Me.lblGLInsCo.Text = "Ins. Company"
        '
        'lblGLRate
        '
        Me.lblGLRate.AutoSize = True
        Me.lblGLRate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGLRate.Location = New System.Drawing.Point(48, 44)
        Me.lblGLRate.Name = "lblGLRate"
        Me.lblGLRate.Size = New System.Drawing.Size(55, 15)
        Me.lblGLRate.TabIndex = 72
        Me.lblGLRate.Text = "G/L Rate"
        '
        'lblWithholdGL
        '
        Me.lblWithholdGL.AutoSize = True
        Me.lblWithholdGL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWithholdGL.Location = New System.Drawing.Point(19, 20)
        Me.lblWithholdGL.Name = "lblWithholdGL"
        Me.lblWithholdGL.Size = New System.Drawing.Size(84, 15)
        Me.lblWithholdGL.TabIndex = 73
        Me.lblWithholdGL.Text = "Withhold G/L?"
        '
        'txtGLLaborMTD
        '
        Me.txtGLLaborMTD.DecimalDigits = 2
        Me.txtGLLaborMTD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGLLaborMTD.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtGLLaborMTD.Location = New System.Drawing.Point(109, 202)
        Me.txtGLLaborMTD.MaxLength = 12
        Me.txtGLLaborMTD.Name = "txtGLLaborMTD"
        Me.txtGLLaborMTD.Size = New System.Drawing.Size(100, 21)
        Me.txtGLLaborMTD.TabIndex = 7
        Me.txtGLLaborMTD.Text = "$0.00"
        Me.txtGLLaborMTD.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtGLLaborMTD.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtGLWithYTD
        '
        Me.txtGLWithYTD.DecimalDigits = 2
        Me.txtGLWithYTD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGLWithYTD.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtGLWithYTD.Location = New System.Drawing.Point(109, 229)
        Me.txtGLWithYTD.MaxLength = 12
        Me.txtGLWithYTD.Name = "txtGLWithYTD"
        Me.txtGLWithYTD.Size = New System.Drawing.Size(100, 21)
        Me.txtGLWithYTD.TabIndex = 8
        Me.txtGLWithYTD.Text = "$0.00"
        Me.txtGLWithYTD.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtGLWithYTD.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtGLLaborYTD
        '
        Me.txtGLLaborYTD.DecimalDigits = 2
        Me.txtGLLaborYTD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGLLaborYTD.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtGLLaborYTD.Location = New System.Drawing.Point(109, 256)
        Me.txtGLLaborYTD.MaxLength = 12
        Me.txtGLLaborYTD.Name = "txtGLLaborYTD"
        Me.txtGLLaborYTD.Size = New System.Drawing.Size(100, 21)
        Me.txtGLLaborYTD.TabIndex = 9
        Me.txtGLLaborYTD.Text = "$0.00"
        Me.txtGLLaborYTD.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtGLLaborYTD.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtGLWithMTD
        '
        Me.txtGLWithMTD.DecimalDigits = 2
        Me.txtGLWithMTD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGLWithMTD.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtGLWithMTD.Location = New System.Drawing.Point(109, 175)
        Me.txtGLWithMTD.MaxLength = 12
        Me.txtGLWithMTD.Name = "txtGLWithMTD"
        Me.txtGLWithMTD.Size = New System.Drawing.Size(100, 21)
        Me.txtGLWithMTD.TabIndex = 6
        Me.txtGLWithMTD.Text = "$0.00"
        Me.txtGLWithMTD.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtGLWithMTD.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtGLInsCo
        '
        Me.txtGLInsCo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGLInsCo.Location = New System.Drawing.Point(109, 67)
        Me.txtGLInsCo.MaxLength = 25
        Me.txtGLInsCo.Name = "txtGLInsCo"
        Me.txtGLInsCo.Size = New System.Drawing.Size(161, 21)
        Me.txtGLInsCo.TabIndex = 2
        '
        'txtGLPolicy
        '
        Me.txtGLPolicy.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGLPolicy.Location = New System.Drawing.Point(109, 94)
        Me.txtGLPolicy.MaxLength = 25
        Me.txtGLPolicy.Name = "txtGLPolicy"
        Me.txtGLPolicy.Size = New System.Drawing.Size(161, 21)
        Me.txtGLPolicy.TabIndex = 3
        '
        'txtGLRate
        '
        Me.txtGLRate.DecimalDigits = 2
        Me.txtGLRate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGLRate.FormatString = "00.00"
        Me.txtGLRate.Location = New System.Drawing.Point(109, 40)
        Me.txtGLRate.MaxLength = 5
        Me.txtGLRate.Name = "txtGLRate"
        Me.txtGLRate.Size = New System.Drawing.Size(58, 21)
        Me.txtGLRate.TabIndex = 1
        Me.txtGLRate.Text = "00.00"
        Me.txtGLRate.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtGLRate.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtGLExpDate
        '
        Me.txtGLExpDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGLExpDate.Location = New System.Drawing.Point(109, 148)
        Me.txtGLExpDate.Mask = "00/00/0000"
        Me.txtGLExpDate.Name = "txtGLExpDate"
        Me.txtGLExpDate.Size = New System.Drawing.Size(100, 21)
        Me.txtGLExpDate.TabIndex = 5
        '
        'txtGLEffDate
        '
        Me.txtGLEffDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGLEffDate.Location = New System.Drawing.Point(109, 121)
        Me.txtGLEffDate.Mask = "00/00/0000"
        Me.txtGLEffDate.Name = "txtGLEffDate"
        Me.txtGLEffDate.Size = New System.Drawing.Size(100, 21)
        Me.txtGLEffDate.TabIndex = 4
        '
        'chkWithholdGL
        '
        Me.chkWithholdGL.AutoSize = True
        Me.chkWithholdGL.Location = New System.Drawing.Point(109, 20)
        Me.chkWithholdGL.Name = "chkWithholdGL"
        Me.chkWithholdGL.Size = New System.Drawing.Size(15, 14)
        Me.chkWithholdGL.TabIndex = 0
        Me.chkWithholdGL.UseVisualStyleBackColor = True
        '
        'gbxWC
        '
        Me.gbxWC.BackColor = System.Drawing.Color.Transparent
        Me.gbxWC.Controls.Add(Me.lblCompClass)
        Me.gbxWC.Controls.Add(Me.lblWCInsCo)
        Me.gbxWC.Controls.Add(Me.lblWCPolicy)
        Me.gbxWC.Controls.Add(Me.lblWCEffDate)
        Me.gbxWC.Controls.Add(Me.lblWCExpDate)
        Me.gbxWC.Controls.Add(Me.lblWCWithMTD)
        Me.gbxWC.Controls.Add(Me.lblWCLaborMTD)
        Me.gbxWC.Controls.Add(Me.lbl1099)
        Me.gbxWC.Controls.Add(Me.lblYTDPurchases)
        Me.gbxWC.Controls.Add(Me.lblWCLaborYTD)
        Me.gbxWC.Controls.Add(Me.lblWCWithYTD)
        Me.gbxWC.Controls.Add(Me.lblWithholdComp)
        Me.gbxWC.Controls.Add(Me.txtWCLaborMTD)
        Me.gbxWC.Controls.Add(Me.txtWCWithYTD)
        Me.gbxWC.Controls.Add(Me.txtWCLaborYTD)
        Me.gbxWC.Controls.Add(Me.txtYTDPurchases)
        Me.gbxWC.Controls.Add(Me.txtWCWithMTD)
        Me.gbxWC.Controls.Add(Me.txtWCInsCo)
        Me.gbxWC.Controls.Add(Me.txtWCPolicy)
        Me.gbxWC.Controls.Add(Me.picCompClass)
        Me.gbxWC.Controls.Add(Me.txtCompClass)
        Me.gbxWC.Controls.Add(Me.txtWCExpDate)
        Me.gbxWC.Controls.Add(Me.txtWCEffDate)
        Me.gbxWC.Controls.Add(Me.chk1099)
        Me.gbxWC.Controls.Add(Me.chkWithholdcomp)
        Me.gbxWC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxWC.Location = New System.Drawing.Point(11, 6)
        Me.gbxWC.Name = "gbxWC"
        Me.gbxWC.Size = New System.Drawing.Size(285, 341)
        Me.gbxWC.TabIndex = 0
        Me.gbxWC.TabStop = False
        Me.gbxWC.Text = "Worker's Compensation"
        '
        'lblCompClass
        '
        Me.lblCompClass.AutoSize = True
        Me.lblCompClass.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompClass.Location = New System.Drawing.Point(25, 47)
        Me.lblCompClass.Name = "lblCompClass"
        Me.lblCompClass.Size = New System.Drawing.Size(80, 15)
        Me.lblCompClass.TabIndex = 68
        Me.lblCompClass.Text = "Comp. Class"
        '
        'lblWCInsCo
        '
        Me.lblWCInsCo.AutoSize = True
        Me.lblWCInsCo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWCInsCo.Location = New System.Drawing.Point(22, 75)
        Me.lblWCInsCo.Name = "lblWCInsCo"
        Me.lblWCInsCo.Size = New System.Drawing.Size(83, 15)
        Me.lblWCInsCo.TabIndex = 67
        Me.lblWCInsCo.Text = "Ins. Company"
        '
        'lblWCPolicy
        '
        Me.lblWCPolicy.AutoSize = True
        Me.lblWCPolicy.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWCPolicy.Location = New System.Drawing.Point(44, 102)
        Me.lblWCPolicy.Name = "lblWCPolicy"
        Me.lblWCPolicy.Size = New System.Drawing.Size(61, 15)
        Me.lblWCPolicy.TabIndex = 66
        Me.lblWCPolicy.Text = "Policy No."
        '
        'lblWCEffDate
        '
        Me.lblWCEffDate.AutoSize = True
        Me.lblWCEffDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWCEffDate.Location = New System.Drawing.Point(24, 129)
        Me.lblWCEffDate.Name = "lblWCEffDate"
        Me.lblWCEffDate.Size = New System.Drawing.Size(81, 15)
        Me.lblWCEffDate.TabIndex = 65
        Me.lblWCEffDate.Text = "Effective Date"
        '
        'lblWCExpDate
        '
        Me.lblWCExpDate.AutoSize = True
        Me.lblWCExpDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWCExpDate.Location = New System.Drawing.Point(15, 156)
        Me.lblWCExpDate.Name = "lblWCExpDate"
        Me.lblWCExpDate.Size = New System.Drawing.Size(90, 15)
        Me.lblWCExpDate.TabIndex = 64
        Me.lblWCExpDate.Text = "Expiration Date"
        '
        'lblWCWithMTD
        '
        Me.lblWCWithMTD.AutoSize = True
        Me.lblWCWithMTD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWCWithMTD.Location = New System.Drawing.Point(5, 184)
        Me.lblWCWithMTD.Name = "lblWCWithMTD"
        Me.lblWCWithMTD.Size = New System.Drawing.Size(100, 15)
        Me.lblWCWithMTD.TabIndex = 63
        Me.lblWCWithMTD.Text = "Withholding MTD"
        '
        'lblWCLaborMTD
        '
        Me.lblWCLaborMTD.AutoSize = True
        Me.lblWCLaborMTD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWCLaborMTD.Location = New System.Drawing.Point(10, 210)
        Me.lblWCLaborMTD.Name = "lblWCLaborMTD"
        Me.lblWCLaborMTD.Size = New System.Drawing.Size(95, 15)
        Me.lblWCLaborMTD.TabIndex = 62
        Me.lblWCLaborMTD.Text = "Labor Paid MTD"
        '
        'lbl1099
        '
        Me.lbl1099.AutoSize = True
        Me.lbl1099.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1099.Location = New System.Drawing.Point(35, 315)
        Me.lbl1099.Name = "lbl1099"
        Me.lbl1099.Size = New System.Drawing.Size(70, 15)
        Me.lbl1099.TabIndex = 61
        Me.lbl1099.Text = "Print 1099?"
        '
        'lblYTDPurchases
        '
        Me.lblYTDPurchases.AutoSize = True
        Me.lblYTDPurchases.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYTDPurchases.Location = New System.Drawing.Point(12, 292)
        Me.lblYTDPurchases.Name = "lblYTDPurchases"
        Me.lblYTDPurchases.Size = New System.Drawing.Size(93, 15)
        Me.lblYTDPurchases.TabIndex = 60
        Me.lblYTDPurchases.Text = "YTD Purchases"
        '
        'lblWCLaborYTD
        '
        Me.lblWCLaborYTD.AutoSize = True
        Me.lblWCLaborYTD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWCLaborYTD.Location = New System.Drawing.Point(12, 264)
        Me.lblWCLaborYTD.Name = "lblWCLaborYTD"
        Me.lblWCLaborYTD.Size = New System.Drawing.Size(93, 15)
        Me.lblWCLaborYTD.TabIndex = 59
        Me.lblWCLaborYTD.Text = "Labor Paid YTD"
        '
        'lblWCWithYTD
        '
        Me.lblWCWithYTD.AutoSize = True
        Me.lblWCWithYTD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWCWithYTD.Location = New System.Drawing.Point(7, 238)
        Me.lblWCWithYTD.Name = "lblWCWithYTD"
        Me.lblWCWithYTD.Size = New System.Drawing.Size(98, 15)
        Me.lblWCWithYTD.TabIndex = 58
        Me.lblWCWithYTD.Text = "Withholding YTD"
        '
        'lblWithholdComp
        '
        Me.lblWithholdComp.AutoSize = True
        Me.lblWithholdComp.BackColor = System.Drawing.Color.Transparent
        Me.lblWithholdComp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWithholdComp.Location = New System.Drawing.Point(3, 23)
        Me.lblWithholdComp.Name = "lblWithholdComp"
        Me.lblWithholdComp.Size = New System.Drawing.Size(102, 15)
        Me.lblWithholdComp.TabIndex = 57
        Me.lblWithholdComp.Text = "Withhold Comp.?"
        '
        'txtWCLaborMTD
        '
        Me.txtWCLaborMTD.DecimalDigits = 2
        Me.txtWCLaborMTD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWCLaborMTD.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtWCLaborMTD.Location = New System.Drawing.Point(111, 207)
        Me.txtWCLaborMTD.MaxLength = 12
        Me.txtWCLaborMTD.Name = "txtWCLaborMTD"
        Me.txtWCLaborMTD.Size = New System.Drawing.Size(100, 21)
        Me.txtWCLaborMTD.TabIndex = 7
        Me.txtWCLaborMTD.Text = "$0.00"
        Me.txtWCLaborMTD.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtWCLaborMTD.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtWCWithYTD
        '
        Me.txtWCWithYTD.DecimalDigits = 2
        Me.txtWCWithYTD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWCWithYTD.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtWCWithYTD.Location = New System.Drawing.Point(111, 234)
        Me.txtWCWithYTD.MaxLength = 12
        Me.txtWCWithYTD.Name = "txtWCWithYTD"
        Me.txtWCWithYTD.Size = New System.Drawing.Size(100, 21)
        Me.txtWCWithYTD.TabIndex = 8
        Me.txtWCWithYTD.Text = "$0.00"
        Me.txtWCWithYTD.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtWCWithYTD.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtWCLaborYTD
        '
        Me.txtWCLaborYTD.DecimalDigits = 2
        Me.txtWCLaborYTD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWCLaborYTD.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtWCLaborYTD.Location = New System.Drawing.Point(111, 261)
        Me.txtWCLaborYTD.MaxLength = 12
        Me.txtWCLaborYTD.Name = "txtWCLaborYTD"
        Me.txtWCLaborYTD.Size = New System.Drawing.Size(100, 21)
        Me.txtWCLaborYTD.TabIndex = 9
        Me.txtWCLaborYTD.Text = "$0.00"
        Me.txtWCLaborYTD.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtWCLaborYTD.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtYTDPurchases
        '
        Me.txtYTDPurchases.DecimalDigits = 2
        Me.txtYTDPurchases.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYTDPurchases.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtYTDPurchases.Location = New System.Drawing.Point(111, 288)
        Me.txtYTDPurchases.MaxLength = 12
        Me.txtYTDPurchases.Name = "txtYTDPurchases"
        Me.txtYTDPurchases.Size = New System.Drawing.Size(100, 21)
        Me.txtYTDPurchases.TabIndex = 10
        Me.txtYTDPurchases.Text = "$0.00"
        Me.txtYTDPurchases.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtYTDPurchases.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtWCWithMTD
        '
        Me.txtWCWithMTD.DecimalDigits = 2
        Me.txtWCWithMTD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWCWithMTD.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.txtWCWithMTD.Location = New System.Drawing.Point(111, 180)
        Me.txtWCWithMTD.MaxLength = 12
        Me.txtWCWithMTD.Name = "txtWCWithMTD"
        Me.txtWCWithMTD.Size = New System.Drawing.Size(100, 21)
        Me.txtWCWithMTD.TabIndex = 6
        Me.txtWCWithMTD.Text = "$0.00"
        Me.txtWCWithMTD.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtWCWithMTD.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtWCInsCo
        '
        Me.txtWCInsCo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWCInsCo.Location = New System.Drawing.Point(111, 72)
        Me.txtWCInsCo.MaxLength = 25
        Me.txtWCInsCo.Name = "txtWCInsCo"
        Me.txtWCInsCo.Size = New System.Drawing.Size(165, 21)
        Me.txtWCInsCo.TabIndex = 2
        '
        'txtWCPolicy
        '
        Me.txtWCPolicy.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWCPolicy.Location = New System.Drawing.Point(111, 99)
        Me.txtWCPolicy.MaxLength = 25
        Me.txtWCPolicy.Name = "txtWCPolicy"
        Me.txtWCPolicy.Size = New System.Drawing.Size(165, 21)
        Me.txtWCPolicy.TabIndex = 3
        '
        'picCompClass
        '
        Me.picCompClass.BackColor = System.Drawing.Color.Transparent
        Me.picCompClass.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCompClass.Image = My.Resources.Resources._23_6_16x16
        Me.picCompClass.Location = New System.Drawing.Point(144, 46)
        Me.picCompClass.Name = "picCompClass"
        Me.picCompClass.Size = New System.Drawing.Size(20, 20)
        Me.picCompClass.TabIndex = 43
        Me.picCompClass.TabStop = False
        Me.picCompClass.Tag = "txtCompClass"
        '
        'txtCompClass
        '
        Me.txtCompClass.DecimalDigits = 0
        Me.txtCompClass.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompClass.Location = New System.Drawing.Point(111, 44)
        Me.txtCompClass.MaxLength = 2
        Me.txtCompClass.Name = "txtCompClass"
        Me.txtCompClass.Size = New System.Drawing.Size(32, 21)
        Me.txtCompClass.TabIndex = 1
        Me.txtCompClass.Text = "0"
        Me.txtCompClass.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtCompClass.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtWCExpDate
        '
        Me.txtWCExpDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWCExpDate.Location = New System.Drawing.Point(111, 153)
        Me.txtWCExpDate.Mask = "00/00/0000"
        Me.txtWCExpDate.Name = "txtWCExpDate"
        Me.txtWCExpDate.Size = New System.Drawing.Size(100, 21)
        Me.txtWCExpDate.TabIndex = 5
        '
        'txtWCEffDate
        '
        Me.txtWCEffDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWCEffDate.Location = New System.Drawing.Point(111, 126)
        Me.txtWCEffDate.Mask = "00/00/0000"
        Me.txtWCEffDate.Name = "txtWCEffDate"
        Me.txtWCEffDate.Size = New System.Drawing.Size(100, 21)
        Me.txtWCEffDate.TabIndex = 4
        '
        'chk1099
        '
        Me.chk1099.AutoSize = True
        Me.chk1099.Location = New System.Drawing.Point(111, 315)
        Me.chk1099.Name = "chk1099"
        Me.chk1099.Size = New System.Drawing.Size(15, 14)
        Me.chk1099.TabIndex = 11
        Me.chk1099.UseVisualStyleBackColor = True
        '
        'chkWithholdcomp
        '
        Me.chkWithholdcomp.AutoSize = True
        Me.chkWithholdcomp.Location = New System.Drawing.Point(111, 24)
        Me.chkWithholdcomp.Name = "chkWithholdcomp"
        Me.chkWithholdcomp.Size = New System.Drawing.Size(15, 14)
        Me.chkWithholdcomp.TabIndex = 0
        Me.chkWithholdcomp.UseVisualStyleBackColor = True
        '
        'tabPODetails
        '
        Me.tabPODetails.Controls.Add(Me.cboShipInst)
        Me.tabPODetails.Controls.Add(Me.cboShipVia)
        Me.tabPODetails.Controls.Add(Me.lblConfComments)
        Me.tabPODetails.Controls.Add(Me.lblShipVia)
        Me.tabPODetails.Controls.Add(Me.lblShipInst)
        Me.tabPODetails.Controls.Add(Me.lblTaxRate)
        Me.tabPODetails.Controls.Add(Me.lblConfidential)
        Me.tabPODetails.Controls.Add(Me.lblPOComments)
        Me.tabPODetails.Controls.Add(Me.txtPOComments)
        Me.tabPODetails.Controls.Add(Me.txtConfCmnts)
        Me.tabPODetails.Controls.Add(Me.txtTaxRate)
        Me.tabPODetails.Location = New System.Drawing.Point(1, 23)
        Me.tabPODetails.Name = "tabPODetails"
        Me.tabPODetails.PanelFormatStyle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.tabPODetails.Size = New System.Drawing.Size(592, 361)
        Me.tabPODetails.StateStyles.FormatStyle.BackColor = System.Drawing.SystemColors.Control
        Me.tabPODetails.TabStop = True
        Me.tabPODetails.Text = "Purchase Order Details"
        '
        'cboShipInst
        '
        Me.cboShipInst.ComboStyle = Janus.Windows.GridEX.ComboStyle.DropDownList
        cboShipInst_DesignTimeLayout.LayoutString = resources.GetString("cboShipInst_DesignTimeLayout.LayoutString")
        Me.cboShipInst.DesignTimeLayout = cboShipInst_DesignTimeLayout
        Me.cboShipInst.DisplayMember = "POShipInsDesc"
        Me.cboShipInst.Location = New System.Drawing.Point(110, 41)
        Me.cboShipInst.Name = "cboShipInst"
        Me.cboShipInst.SelectedIndex = -1
        Me.cboShipInst.SelectedItem = Nothing
        Me.cboShipInst.Size = New System.Drawing.Size(166, 21)
        Me.cboShipInst.TabIndex = 67
        Me.cboShipInst.ValueMember = "POShipInsDesc"
        Me.cboShipInst.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'cboShipVia
        '
        Me.cboShipVia.ComboStyle = Janus.Windows.GridEX.ComboStyle.DropDownList
        cboShipVia_DesignTimeLayout.LayoutString = resources.GetString("cboShipVia_DesignTimeLayout.LayoutString")
        Me.cboShipVia.DesignTimeLayout = cboShipVia_DesignTimeLayout
        Me.cboShipVia.DisplayMember = "POShipDesc"
        Me.cboShipVia.Location = New System.Drawing.Point(110, 13)
        Me.cboShipVia.Name = "cboShipVia"
        Me.cboShipVia.SelectedIndex = -1
        Me.cboShipVia.SelectedItem = Nothing
        Me.cboShipVia.Size = New System.Drawing.Size(166, 21)
        Me.cboShipVia.TabIndex = 66
        Me.cboShipVia.ValueMember = "POShipDesc"
        Me.cboShipVia.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'lblConfComments
        '
        Me.lblConfComments.AutoSize = True
        Me.lblConfComments.BackColor = System.Drawing.Color.Transparent
        Me.lblConfComments.Location = New System.Drawing.Point(35, 113)
        Me.lblConfComments.Name = "lblConfComments"
        Me.lblConfComments.Size = New System.Drawing.Size(69, 15)
        Me.lblConfComments.TabIndex = 65
        Me.lblConfComments.Text = "Comments"
        '
        'lblShipVia
        '
        Me.lblShipVia.AutoSize = True
        Me.lblShipVia.BackColor = System.Drawing.Color.Transparent
        Me.lblShipVia.Location = New System.Drawing.Point(52, 19)
        Me.lblShipVia.Name = "lblShipVia"
        Me.lblShipVia.Size = New System.Drawing.Size(52, 15)
        Me.lblShipVia.TabIndex = 64
        Me.lblShipVia.Text = "Ship Via"
        '
        'lblShipInst
        '
        Me.lblShipInst.AutoSize = True
        Me.lblShipInst.BackColor = System.Drawing.Color.Transparent
        Me.lblShipInst.Location = New System.Drawing.Point(22, 46)
        Me.lblShipInst.Name = "lblShipInst"
        Me.lblShipInst.Size = New System.Drawing.Size(82, 15)
        Me.lblShipInst.TabIndex = 63
        Me.lblShipInst.Text = "Shipping Inst."
        '
        'lblTaxRate
        '
        Me.lblTaxRate.AutoSize = True
        Me.lblTaxRate.BackColor = System.Drawing.Color.Transparent
        Me.lblTaxRate.Location = New System.Drawing.Point(14, 72)
        Me.lblTaxRate.Name = "lblTaxRate"
        Me.lblTaxRate.Size = New System.Drawing.Size(90, 15)
        Me.lblTaxRate.TabIndex = 62
        Me.lblTaxRate.Text = "Sales Tax Rate"
        '
        'lblConfidential
        '
        Me.lblConfidential.AutoSize = True
        Me.lblConfidential.BackColor = System.Drawing.Color.Transparent
        Me.lblConfidential.Location = New System.Drawing.Point(31, 98)
        Me.lblConfidential.Name = "lblConfidential"
        Me.lblConfidential.Size = New System.Drawing.Size(73, 15)
        Me.lblConfidential.TabIndex = 59
        Me.lblConfidential.Text = "Confidential"
        '
        'lblPOComments
        '
        Me.lblPOComments.AutoSize = True
        Me.lblPOComments.BackColor = System.Drawing.Color.Transparent
        Me.lblPOComments.Location = New System.Drawing.Point(35, 174)
        Me.lblPOComments.Name = "lblPOComments"
        Me.lblPOComments.Size = New System.Drawing.Size(69, 15)
        Me.lblPOComments.TabIndex = 58
        Me.lblPOComments.Text = "Comments"
        '
        'txtPOComments
        '
        Me.txtPOComments.Location = New System.Drawing.Point(110, 171)
        Me.txtPOComments.Multiline = True
        Me.txtPOComments.Name = "txtPOComments"
        Me.txtPOComments.Size = New System.Drawing.Size(460, 70)
        Me.txtPOComments.TabIndex = 5
        '
        'txtConfCmnts
        '
        Me.txtConfCmnts.Location = New System.Drawing.Point(110, 95)
        Me.txtConfCmnts.Multiline = True
        Me.txtConfCmnts.Name = "txtConfCmnts"
        Me.txtConfCmnts.Size = New System.Drawing.Size(460, 70)
        Me.txtConfCmnts.TabIndex = 4
        '
        'txtTaxRate
        '
        Me.txtTaxRate.DecimalDigits = 2
        Me.txtTaxRate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTaxRate.FormatString = "00.00"
        Me.txtTaxRate.Location = New System.Drawing.Point(110, 68)
        Me.txtTaxRate.MaxLength = 5
        Me.txtTaxRate.Name = "txtTaxRate"
        Me.txtTaxRate.Size = New System.Drawing.Size(58, 21)
        Me.txtTaxRate.TabIndex = 2
        Me.txtTaxRate.Text = "00.00"
        Me.txtTaxRate.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtTaxRate.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblVendorNo
        '
        Me.lblVendorNo.AutoSize = True
        Me.lblVendorNo.Location = New System.Drawing.Point(12, 15)
        Me.lblVendorNo.Name = "lblVendorNo"
        Me.lblVendorNo.Size = New System.Drawing.Size(68, 15)
        Me.lblVendorNo.TabIndex = 9
        Me.lblVendorNo.Text = "Vendor No."
        '
        'txtVenNo
        '
        Me.txtVenNo.BackColor = System.Drawing.Color.LightGray
        Me.txtVenNo.Location = New System.Drawing.Point(86, 12)
        Me.txtVenNo.Name = "txtVenNo"
        Me.txtVenNo.ReadOnly = True
        Me.txtVenNo.Size = New System.Drawing.Size(76, 21)
        Me.txtVenNo.TabIndex = 0
        Me.txtVenNo.TabStop = False
        '
        'lblVenName
        '
        Me.lblVenName.AutoSize = True
        Me.lblVenName.Location = New System.Drawing.Point(168, 15)
        Me.lblVenName.Name = "lblVenName"
        Me.lblVenName.Size = New System.Drawing.Size(41, 15)
        Me.lblVenName.TabIndex = 11
        Me.lblVenName.Text = "Name"
        '
        'txtVenName
        '
        Me.txtVenName.Location = New System.Drawing.Point(215, 12)
        Me.txtVenName.MaxLength = 50
        Me.txtVenName.Name = "txtVenName"
        Me.txtVenName.Size = New System.Drawing.Size(337, 21)
        Me.txtVenName.TabIndex = 1
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmAPVendorDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(618, 469)
        Me.Controls.Add(Me.txtVenName)
        Me.Controls.Add(Me.lblVenName)
        Me.Controls.Add(Me.txtVenNo)
        Me.Controls.Add(Me.lblVendorNo)
        Me.Controls.Add(Me.UiTab1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAPVendorDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Vendor Detail"
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTab1.ResumeLayout(False)
        Me.tabVenInfo.ResumeLayout(False)
        Me.tabVenInfo.PerformLayout()
        CType(Me.picPhase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picGL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTerms, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabWCGL.ResumeLayout(False)
        Me.gbxRet.ResumeLayout(False)
        Me.gbxRet.PerformLayout()
        Me.gbxGL.ResumeLayout(False)
        Me.gbxGL.PerformLayout()
        Me.gbxWC.ResumeLayout(False)
        Me.gbxWC.PerformLayout()
        CType(Me.picCompClass, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPODetails.ResumeLayout(False)
        Me.tabPODetails.PerformLayout()
        CType(Me.cboShipInst, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboShipVia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
