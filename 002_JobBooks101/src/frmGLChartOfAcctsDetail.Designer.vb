Partial Class frmGLChartOfAcctsDetail
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGLChartOfAcctsDetail))
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem16 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem17 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem18 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem19 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem20 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem21 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem22 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem23 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem9 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem10 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Me.UiTab1 = New Janus.Windows.UI.Tab.UITab
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage
        Me.txtAccount = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.cboGroup = New Janus.Windows.EditControls.UIComboBox
        Me.cboOption = New Janus.Windows.EditControls.UIComboBox
        Me.cboType = New Janus.Windows.EditControls.UIComboBox
        Me.txtDesc = New System.Windows.Forms.TextBox
        Me.lblDesc = New System.Windows.Forms.Label
        Me.lblType = New System.Windows.Forms.Label
        Me.lblOption = New System.Windows.Forms.Label
        Me.lblGroup = New System.Windows.Forms.Label
        Me.lblAccount = New System.Windows.Forms.Label
        Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblBal13 = New System.Windows.Forms.Label
        Me.lblBal12 = New System.Windows.Forms.Label
        Me.lblBal11 = New System.Windows.Forms.Label
        Me.lblBal7 = New System.Windows.Forms.Label
        Me.lblBal8 = New System.Windows.Forms.Label
        Me.lblBal9 = New System.Windows.Forms.Label
        Me.lblBal2 = New System.Windows.Forms.Label
        Me.lblBal3 = New System.Windows.Forms.Label
        Me.lblBal4 = New System.Windows.Forms.Label
        Me.lblBal5 = New System.Windows.Forms.Label
        Me.lblBal6 = New System.Windows.Forms.Label
        Me.lblBal10 = New System.Windows.Forms.Label
        Me.lblBal1 = New System.Windows.Forms.Label
        Me.lblBalBeginning = New System.Windows.Forms.Label
        Me.txtBalBeginning = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtBalPer13 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtBalFeb = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtBalDec = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtBalMar = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtBalNov = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtBalMay = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtBalAug = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtBalJan = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtBalOct = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtBalApr = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtBalSep = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtBalJun = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtBalJul = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtBalBalance = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.lblBalBalance = New System.Windows.Forms.Label
        Me.txtBalAccount = New System.Windows.Forms.TextBox
        Me.lblBalAccount = New System.Windows.Forms.Label
        Me.UiTabPage3 = New Janus.Windows.UI.Tab.UITabPage
        Me.txtPriorDesc = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblPrior13 = New System.Windows.Forms.Label
        Me.lblPrior12 = New System.Windows.Forms.Label
        Me.lblPrior11 = New System.Windows.Forms.Label
        Me.lblPrior7 = New System.Windows.Forms.Label
        Me.lblPrior8 = New System.Windows.Forms.Label
        Me.lblPrior9 = New System.Windows.Forms.Label
        Me.lblPrior2 = New System.Windows.Forms.Label
        Me.lblPrior3 = New System.Windows.Forms.Label
        Me.lblPrior4 = New System.Windows.Forms.Label
        Me.lblPrior5 = New System.Windows.Forms.Label
        Me.lblPrior6 = New System.Windows.Forms.Label
        Me.lblPrior10 = New System.Windows.Forms.Label
        Me.lblPrior1 = New System.Windows.Forms.Label
        Me.txtPriorPer13 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtPriorFeb = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtPriorDec = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtPriorMar = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtPriorNov = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtPriorMay = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtPriorAug = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtPriorJan = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtPriorOct = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtPriorApr = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtPriorSep = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtPriorJun = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtPriorJul = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtPriorAccount = New System.Windows.Forms.TextBox
        Me.lblPriorAccount = New System.Windows.Forms.Label
        Me.UiTabPage4 = New Janus.Windows.UI.Tab.UITabPage
        Me.txtBudDesc = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lblBud13 = New System.Windows.Forms.Label
        Me.lblBud12 = New System.Windows.Forms.Label
        Me.lblBud11 = New System.Windows.Forms.Label
        Me.lblBud7 = New System.Windows.Forms.Label
        Me.lblBud8 = New System.Windows.Forms.Label
        Me.lblBud9 = New System.Windows.Forms.Label
        Me.lblBud2 = New System.Windows.Forms.Label
        Me.lblBud3 = New System.Windows.Forms.Label
        Me.lblBud4 = New System.Windows.Forms.Label
        Me.lblBud5 = New System.Windows.Forms.Label
        Me.lblBud6 = New System.Windows.Forms.Label
        Me.lblBud10 = New System.Windows.Forms.Label
        Me.lblBud1 = New System.Windows.Forms.Label
        Me.txtBudPer13 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtBudFeb = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtBudDec = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtBudMar = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtBudNov = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtBudMay = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtBudAug = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtBudJan = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtBudOct = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtBudApr = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtBudSep = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtBudJun = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtBudJul = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.txtBudAcct = New System.Windows.Forms.TextBox
        Me.lblBudAcct = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTab1.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.UiTabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.UiTabPage3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.UiTabPage4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UiTab1
        '
        Me.UiTab1.BackColor = System.Drawing.Color.Transparent
        Me.UiTab1.Location = New System.Drawing.Point(12, 12)
        Me.UiTab1.Name = "UiTab1"
        Me.UiTab1.Size = New System.Drawing.Size(398, 293)
        Me.UiTab1.TabIndex = 0
        Me.UiTab1.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1, Me.UiTabPage2, Me.UiTabPage3, Me.UiTabPage4})
        Me.UiTab1.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.txtAccount)
        Me.UiTabPage1.Controls.Add(Me.cboGroup)
        Me.UiTabPage1.Controls.Add(Me.cboOption)
        Me.UiTabPage1.Controls.Add(Me.cboType)
        Me.UiTabPage1.Controls.Add(Me.txtDesc)
        Me.UiTabPage1.Controls.Add(Me.lblDesc)
        Me.UiTabPage1.Controls.Add(Me.lblType)
        Me.UiTabPage1.Controls.Add(Me.lblOption)
        Me.UiTabPage1.Controls.Add(Me.lblGroup)
        Me.UiTabPage1.Controls.Add(Me.lblAccount)
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 23)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.PanelFormatStyle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.UiTabPage1.Size = New System.Drawing.Size(396, 269)
        Me.UiTabPage1.StateStyles.FormatStyle.BackColor = System.Drawing.SystemColors.Control
        Me.UiTabPage1.TabStop = True
        Me.UiTabPage1.Text = "Description"
        '
        'txtAccount
        '
        Me.txtAccount.BackColor = System.Drawing.Color.White
        Me.txtAccount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccount.Location = New System.Drawing.Point(83, 14)
        Me.txtAccount.Mask = "###########"
        Me.txtAccount.MaxLength = 13
        Me.txtAccount.Name = "txtAccount"
        Me.txtAccount.PromptChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtAccount.Size = New System.Drawing.Size(100, 21)
        Me.txtAccount.TabIndex = 0
        '
        'cboGroup
        '
        Me.cboGroup.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = "Assets"
        UiComboBoxItem1.Value = "0"
        UiComboBoxItem16.FormatStyle.Alpha = 0
        UiComboBoxItem16.IsSeparator = False
        UiComboBoxItem16.Text = "Liability"
        UiComboBoxItem16.Value = "1"
        UiComboBoxItem17.FormatStyle.Alpha = 0
        UiComboBoxItem17.IsSeparator = False
        UiComboBoxItem17.Text = "Equity"
        UiComboBoxItem17.Value = "2"
        UiComboBoxItem18.FormatStyle.Alpha = 0
        UiComboBoxItem18.IsSeparator = False
        UiComboBoxItem18.Text = "Income"
        UiComboBoxItem18.Value = "3"
        UiComboBoxItem19.FormatStyle.Alpha = 0
        UiComboBoxItem19.IsSeparator = False
        UiComboBoxItem19.Text = "Expense"
        UiComboBoxItem19.Value = "4"
        Me.cboGroup.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem16, UiComboBoxItem17, UiComboBoxItem18, UiComboBoxItem19})
        Me.cboGroup.Location = New System.Drawing.Point(83, 123)
        Me.cboGroup.Name = "cboGroup"
        Me.cboGroup.Size = New System.Drawing.Size(121, 21)
        Me.cboGroup.TabIndex = 4
        Me.cboGroup.Text = "UiComboBox3"
        Me.cboGroup.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cboOption
        '
        Me.cboOption.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem20.FormatStyle.Alpha = 0
        UiComboBoxItem20.IsSeparator = False
        UiComboBoxItem20.Text = "1"
        UiComboBoxItem20.Value = CType(0, Byte)
        UiComboBoxItem21.FormatStyle.Alpha = 0
        UiComboBoxItem21.IsSeparator = False
        UiComboBoxItem21.Text = "2"
        UiComboBoxItem21.Value = CType(1, Byte)
        UiComboBoxItem22.FormatStyle.Alpha = 0
        UiComboBoxItem22.IsSeparator = False
        UiComboBoxItem22.Text = "3"
        UiComboBoxItem22.Value = CType(2, Byte)
        UiComboBoxItem23.FormatStyle.Alpha = 0
        UiComboBoxItem23.IsSeparator = False
        UiComboBoxItem23.Text = "4"
        UiComboBoxItem23.Value = CType(3, Byte)
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "5"
        UiComboBoxItem2.Value = CType(4, Byte)
        UiComboBoxItem3.FormatStyle.Alpha = 0
        UiComboBoxItem3.IsSeparator = False
        UiComboBoxItem3.Text = "6"
        UiComboBoxItem3.Value = CType(5, Byte)
        UiComboBoxItem4.FormatStyle.Alpha = 0
        UiComboBoxItem4.IsSeparator = False
        UiComboBoxItem4.Text = "9"
        UiComboBoxItem4.Value = CType(9, Byte)
        Me.cboOption.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem20, UiComboBoxItem21, UiComboBoxItem22, UiComboBoxItem23, UiComboBoxItem2, UiComboBoxItem3, UiComboBoxItem4})
        Me.cboOption.Location = New System.Drawing.Point(83, 96)
        Me.cboOption.Name = "cboOption"
        Me.cboOption.Size = New System.Drawing.Size(121, 21)
        Me.cboOption.TabIndex = 3
        Me.cboOption.Text = "UiComboBox2"
        Me.cboOption.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cboType
        '
        Me.cboType.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem5.FormatStyle.Alpha = 0
        UiComboBoxItem5.IsSeparator = False
        UiComboBoxItem5.Text = "E - Postable Account"
        UiComboBoxItem5.Value = "0"
        UiComboBoxItem6.FormatStyle.Alpha = 0
        UiComboBoxItem6.IsSeparator = False
        UiComboBoxItem6.Text = "B - Title Account"
        UiComboBoxItem6.Value = "1"
        UiComboBoxItem7.FormatStyle.Alpha = 0
        UiComboBoxItem7.IsSeparator = False
        UiComboBoxItem7.Text = "C - Centered Title Account"
        UiComboBoxItem7.Value = "2"
        UiComboBoxItem8.FormatStyle.Alpha = 0
        UiComboBoxItem8.IsSeparator = False
        UiComboBoxItem8.Text = "D - Scheduled Account"
        UiComboBoxItem8.Value = "3"
        UiComboBoxItem9.FormatStyle.Alpha = 0
        UiComboBoxItem9.IsSeparator = False
        UiComboBoxItem9.Text = "G - Total Account"
        UiComboBoxItem9.Value = "4"
        UiComboBoxItem10.FormatStyle.Alpha = 0
        UiComboBoxItem10.IsSeparator = False
        UiComboBoxItem10.Text = "N - Net Total Account"
        UiComboBoxItem10.Value = "5"
        Me.cboType.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem5, UiComboBoxItem6, UiComboBoxItem7, UiComboBoxItem8, UiComboBoxItem9, UiComboBoxItem10})
        Me.cboType.Location = New System.Drawing.Point(83, 69)
        Me.cboType.Name = "cboType"
        Me.cboType.Size = New System.Drawing.Size(187, 21)
        Me.cboType.TabIndex = 2
        Me.cboType.Text = "UiComboBox1"
        Me.cboType.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtDesc
        '
        Me.txtDesc.Location = New System.Drawing.Point(83, 42)
        Me.txtDesc.MaxLength = 35
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.Size = New System.Drawing.Size(262, 21)
        Me.txtDesc.TabIndex = 1
        '
        'lblDesc
        '
        Me.lblDesc.AutoSize = True
        Me.lblDesc.BackColor = System.Drawing.Color.Transparent
        Me.lblDesc.Location = New System.Drawing.Point(7, 44)
        Me.lblDesc.Name = "lblDesc"
        Me.lblDesc.Size = New System.Drawing.Size(70, 15)
        Me.lblDesc.TabIndex = 4
        Me.lblDesc.Text = "Description"
        '
        'lblType
        '
        Me.lblType.AutoSize = True
        Me.lblType.BackColor = System.Drawing.Color.Transparent
        Me.lblType.Location = New System.Drawing.Point(44, 71)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(33, 15)
        Me.lblType.TabIndex = 3
        Me.lblType.Text = "Type"
        '
        'lblOption
        '
        Me.lblOption.AutoSize = True
        Me.lblOption.BackColor = System.Drawing.Color.Transparent
        Me.lblOption.Location = New System.Drawing.Point(34, 99)
        Me.lblOption.Name = "lblOption"
        Me.lblOption.Size = New System.Drawing.Size(43, 15)
        Me.lblOption.TabIndex = 2
        Me.lblOption.Text = "Option"
        '
        'lblGroup
        '
        Me.lblGroup.AutoSize = True
        Me.lblGroup.BackColor = System.Drawing.Color.Transparent
        Me.lblGroup.Location = New System.Drawing.Point(36, 125)
        Me.lblGroup.Name = "lblGroup"
        Me.lblGroup.Size = New System.Drawing.Size(41, 15)
        Me.lblGroup.TabIndex = 1
        Me.lblGroup.Text = "Group"
        '
        'lblAccount
        '
        Me.lblAccount.AutoSize = True
        Me.lblAccount.BackColor = System.Drawing.Color.Transparent
        Me.lblAccount.Location = New System.Drawing.Point(27, 17)
        Me.lblAccount.Name = "lblAccount"
        Me.lblAccount.Size = New System.Drawing.Size(50, 15)
        Me.lblAccount.TabIndex = 0
        Me.lblAccount.Text = "Account"
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Controls.Add(Me.GroupBox1)
        Me.UiTabPage2.Controls.Add(Me.txtBalBalance)
        Me.UiTabPage2.Controls.Add(Me.lblBalBalance)
        Me.UiTabPage2.Controls.Add(Me.txtBalAccount)
        Me.UiTabPage2.Controls.Add(Me.lblBalAccount)
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 23)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.PanelFormatStyle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.UiTabPage2.Size = New System.Drawing.Size(396, 269)
        Me.UiTabPage2.StateStyles.FormatStyle.BackColor = System.Drawing.SystemColors.Control
        Me.UiTabPage2.TabStop = True
        Me.UiTabPage2.Text = "Current Balance"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.lblBal13)
        Me.GroupBox1.Controls.Add(Me.lblBal12)
        Me.GroupBox1.Controls.Add(Me.lblBal11)
        Me.GroupBox1.Controls.Add(Me.lblBal7)
        Me.GroupBox1.Controls.Add(Me.lblBal8)
        Me.GroupBox1.Controls.Add(Me.lblBal9)
        Me.GroupBox1.Controls.Add(Me.lblBal2)
        Me.GroupBox1.Controls.Add(Me.lblBal3)
        Me.GroupBox1.Controls.Add(Me.lblBal4)
        Me.GroupBox1.Controls.Add(Me.lblBal5)
        Me.GroupBox1.Controls.Add(Me.lblBal6)
        Me.GroupBox1.Controls.Add(Me.lblBal10)
        Me.GroupBox1.Controls.Add(Me.lblBal1)
        Me.GroupBox1.Controls.Add(Me.lblBalBeginning)
        Me.GroupBox1.Controls.Add(Me.txtBalBeginning)
        Me.GroupBox1.Controls.Add(Me.txtBalPer13)
        Me.GroupBox1.Controls.Add(Me.txtBalFeb)
        Me.GroupBox1.Controls.Add(Me.txtBalDec)
        Me.GroupBox1.Controls.Add(Me.txtBalMar)
        Me.GroupBox1.Controls.Add(Me.txtBalNov)
        Me.GroupBox1.Controls.Add(Me.txtBalMay)
        Me.GroupBox1.Controls.Add(Me.txtBalAug)
        Me.GroupBox1.Controls.Add(Me.txtBalJan)
        Me.GroupBox1.Controls.Add(Me.txtBalOct)
        Me.GroupBox1.Controls.Add(Me.txtBalApr)
        Me.GroupBox1.Controls.Add(Me.txtBalSep)
        Me.GroupBox1.Controls.Add(Me.txtBalJun)
        Me.GroupBox1.Controls.Add(Me.txtBalJul)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(3, 45)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(388, 216)
        Me.GroupBox1.TabIndex = 23
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Period Balances"
        '
        'lblBal13
        '
        Me.lblBal13.BackColor = System.Drawing.Color.Transparent
        Me.lblBal13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBal13.Location = New System.Drawing.Point(199, 190)
        Me.lblBal13.Name = "lblBal13"
        Me.lblBal13.Size = New System.Drawing.Size(60, 15)
        Me.lblBal13.TabIndex = 36
        Me.lblBal13.Text = "Period 13"
        '
        'lblBal12
        '
        Me.lblBal12.BackColor = System.Drawing.Color.Transparent
        Me.lblBal12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBal12.Location = New System.Drawing.Point(191, 163)
        Me.lblBal12.Name = "lblBal12"
        Me.lblBal12.Size = New System.Drawing.Size(68, 15)
        Me.lblBal12.TabIndex = 35
        Me.lblBal12.Text = "December"
        Me.lblBal12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBal11
        '
        Me.lblBal11.BackColor = System.Drawing.Color.Transparent
        Me.lblBal11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBal11.Location = New System.Drawing.Point(191, 136)
        Me.lblBal11.Name = "lblBal11"
        Me.lblBal11.Size = New System.Drawing.Size(68, 15)
        Me.lblBal11.TabIndex = 34
        Me.lblBal11.Text = "November"
        Me.lblBal11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBal7
        '
        Me.lblBal7.BackColor = System.Drawing.Color.Transparent
        Me.lblBal7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBal7.Location = New System.Drawing.Point(191, 28)
        Me.lblBal7.Name = "lblBal7"
        Me.lblBal7.Size = New System.Drawing.Size(68, 15)
        Me.lblBal7.TabIndex = 33
        Me.lblBal7.Text = "July"
        Me.lblBal7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBal8
        '
        Me.lblBal8.BackColor = System.Drawing.Color.Transparent
        Me.lblBal8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBal8.Location = New System.Drawing.Point(191, 55)
        Me.lblBal8.Name = "lblBal8"
        Me.lblBal8.Size = New System.Drawing.Size(68, 15)
        Me.lblBal8.TabIndex = 32
        Me.lblBal8.Text = "August"
        Me.lblBal8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBal9
        '
        Me.lblBal9.BackColor = System.Drawing.Color.Transparent
        Me.lblBal9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBal9.Location = New System.Drawing.Point(191, 82)
        Me.lblBal9.Name = "lblBal9"
        Me.lblBal9.Size = New System.Drawing.Size(68, 15)
        Me.lblBal9.TabIndex = 31
        Me.lblBal9.Text = "September"
        Me.lblBal9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBal2
        '
        Me.lblBal2.BackColor = System.Drawing.Color.Transparent
        Me.lblBal2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBal2.Location = New System.Drawing.Point(6, 82)
        Me.lblBal2.Name = "lblBal2"
        Me.lblBal2.Size = New System.Drawing.Size(68, 15)
        Me.lblBal2.TabIndex = 30
        Me.lblBal2.Text = "February"
        Me.lblBal2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBal3
        '
        Me.lblBal3.BackColor = System.Drawing.Color.Transparent
        Me.lblBal3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBal3.Location = New System.Drawing.Point(6, 109)
        Me.lblBal3.Name = "lblBal3"
        Me.lblBal3.Size = New System.Drawing.Size(68, 15)
        Me.lblBal3.TabIndex = 29
        Me.lblBal3.Text = "March"
        Me.lblBal3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBal4
        '
        Me.lblBal4.BackColor = System.Drawing.Color.Transparent
        Me.lblBal4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBal4.Location = New System.Drawing.Point(6, 136)
        Me.lblBal4.Name = "lblBal4"
        Me.lblBal4.Size = New System.Drawing.Size(68, 15)
        Me.lblBal4.TabIndex = 28
        Me.lblBal4.Text = "April"
        Me.lblBal4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBal5
        '
        Me.lblBal5.BackColor = System.Drawing.Color.Transparent
        Me.lblBal5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBal5.Location = New System.Drawing.Point(6, 163)
        Me.lblBal5.Name = "lblBal5"
        Me.lblBal5.Size = New System.Drawing.Size(68, 15)
        Me.lblBal5.TabIndex = 27
        Me.lblBal5.Text = "May"
        Me.lblBal5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBal6
        '
        Me.lblBal6.BackColor = System.Drawing.Color.Transparent
        Me.lblBal6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBal6.Location = New System.Drawing.Point(6, 190)
        Me.lblBal6.Name = "lblBal6"
        Me.lblBal6.Size = New System.Drawing.Size(68, 15)
        Me.lblBal6.TabIndex = 26
        Me.lblBal6.Text = "June"
        Me.lblBal6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBal10
        '
        Me.lblBal10.BackColor = System.Drawing.Color.Transparent
        Me.lblBal10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBal10.Location = New System.Drawing.Point(191, 109)
        Me.lblBal10.Name = "lblBal10"
        Me.lblBal10.Size = New System.Drawing.Size(68, 15)
        Me.lblBal10.TabIndex = 25
        Me.lblBal10.Text = "October"
        Me.lblBal10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBal1
        '
        Me.lblBal1.BackColor = System.Drawing.Color.Transparent
        Me.lblBal1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBal1.Location = New System.Drawing.Point(6, 55)
        Me.lblBal1.Name = "lblBal1"
        Me.lblBal1.Size = New System.Drawing.Size(68, 15)
        Me.lblBal1.TabIndex = 24
        Me.lblBal1.Text = "January"
        Me.lblBal1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBalBeginning
        '
        Me.lblBalBeginning.BackColor = System.Drawing.Color.Transparent
        Me.lblBalBeginning.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBalBeginning.Location = New System.Drawing.Point(6, 28)
        Me.lblBalBeginning.Name = "lblBalBeginning"
        Me.lblBalBeginning.Size = New System.Drawing.Size(68, 15)
        Me.lblBalBeginning.TabIndex = 23
        Me.lblBalBeginning.Text = "Beginning"
        Me.lblBalBeginning.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBalBeginning
        '
        Me.txtBalBeginning.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalBeginning.Location = New System.Drawing.Point(80, 24)
        Me.txtBalBeginning.MaxLength = 12
        Me.txtBalBeginning.Name = "txtBalBeginning"
        Me.txtBalBeginning.Size = New System.Drawing.Size(100, 21)
        Me.txtBalBeginning.TabIndex = 0
        Me.txtBalBeginning.Text = "0.00"
        Me.txtBalBeginning.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBalPer13
        '
        Me.txtBalPer13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalPer13.Location = New System.Drawing.Point(265, 186)
        Me.txtBalPer13.MaxLength = 12
        Me.txtBalPer13.Name = "txtBalPer13"
        Me.txtBalPer13.Size = New System.Drawing.Size(100, 21)
        Me.txtBalPer13.TabIndex = 13
        Me.txtBalPer13.Text = "0.00"
        Me.txtBalPer13.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBalFeb
        '
        Me.txtBalFeb.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalFeb.Location = New System.Drawing.Point(80, 78)
        Me.txtBalFeb.MaxLength = 12
        Me.txtBalFeb.Name = "txtBalFeb"
        Me.txtBalFeb.Size = New System.Drawing.Size(100, 21)
        Me.txtBalFeb.TabIndex = 2
        Me.txtBalFeb.Text = "0.00"
        Me.txtBalFeb.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBalDec
        '
        Me.txtBalDec.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalDec.Location = New System.Drawing.Point(265, 159)
        Me.txtBalDec.MaxLength = 12
        Me.txtBalDec.Name = "txtBalDec"
        Me.txtBalDec.Size = New System.Drawing.Size(100, 21)
        Me.txtBalDec.TabIndex = 12
        Me.txtBalDec.Text = "0.00"
        Me.txtBalDec.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBalMar
        '
        Me.txtBalMar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalMar.Location = New System.Drawing.Point(80, 105)
        Me.txtBalMar.MaxLength = 12
        Me.txtBalMar.Name = "txtBalMar"
        Me.txtBalMar.Size = New System.Drawing.Size(100, 21)
        Me.txtBalMar.TabIndex = 3
        Me.txtBalMar.Text = "0.00"
        Me.txtBalMar.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBalNov
        '
        Me.txtBalNov.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalNov.Location = New System.Drawing.Point(265, 132)
        Me.txtBalNov.MaxLength = 12
        Me.txtBalNov.Name = "txtBalNov"
        Me.txtBalNov.Size = New System.Drawing.Size(100, 21)
        Me.txtBalNov.TabIndex = 11
        Me.txtBalNov.Text = "0.00"
        Me.txtBalNov.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBalMay
        '
        Me.txtBalMay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalMay.Location = New System.Drawing.Point(80, 159)
        Me.txtBalMay.MaxLength = 12
        Me.txtBalMay.Name = "txtBalMay"
        Me.txtBalMay.Size = New System.Drawing.Size(100, 21)
        Me.txtBalMay.TabIndex = 5
        Me.txtBalMay.Text = "0.00"
        Me.txtBalMay.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBalAug
        '
        Me.txtBalAug.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalAug.Location = New System.Drawing.Point(265, 51)
        Me.txtBalAug.MaxLength = 12
        Me.txtBalAug.Name = "txtBalAug"
        Me.txtBalAug.Size = New System.Drawing.Size(100, 21)
        Me.txtBalAug.TabIndex = 8
        Me.txtBalAug.Text = "0.00"
        Me.txtBalAug.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBalJan
        '
        Me.txtBalJan.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalJan.Location = New System.Drawing.Point(80, 51)
        Me.txtBalJan.MaxLength = 12
        Me.txtBalJan.Name = "txtBalJan"
        Me.txtBalJan.Size = New System.Drawing.Size(100, 21)
        Me.txtBalJan.TabIndex = 1
        Me.txtBalJan.Text = "0.00"
        Me.txtBalJan.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBalOct
        '
        Me.txtBalOct.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalOct.Location = New System.Drawing.Point(265, 105)
        Me.txtBalOct.MaxLength = 12
        Me.txtBalOct.Name = "txtBalOct"
        Me.txtBalOct.Size = New System.Drawing.Size(100, 21)
        Me.txtBalOct.TabIndex = 10
        Me.txtBalOct.Text = "0.00"
        Me.txtBalOct.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBalApr
        '
        Me.txtBalApr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalApr.Location = New System.Drawing.Point(80, 132)
        Me.txtBalApr.MaxLength = 12
        Me.txtBalApr.Name = "txtBalApr"
        Me.txtBalApr.Size = New System.Drawing.Size(100, 21)
        Me.txtBalApr.TabIndex = 4
        Me.txtBalApr.Text = "0.00"
        Me.txtBalApr.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBalSep
        '
        Me.txtBalSep.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalSep.Location = New System.Drawing.Point(265, 78)
        Me.txtBalSep.MaxLength = 12
        Me.txtBalSep.Name = "txtBalSep"
        Me.txtBalSep.Size = New System.Drawing.Size(100, 21)
        Me.txtBalSep.TabIndex = 9
        Me.txtBalSep.Text = "0.00"
        Me.txtBalSep.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBalJun
        '
        Me.txtBalJun.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalJun.Location = New System.Drawing.Point(80, 186)
        Me.txtBalJun.MaxLength = 12
        Me.txtBalJun.Name = "txtBalJun"
        Me.txtBalJun.Size = New System.Drawing.Size(100, 21)
        Me.txtBalJun.TabIndex = 6
        Me.txtBalJun.Text = "0.00"
        Me.txtBalJun.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBalJul
        '
        Me.txtBalJul.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalJul.Location = New System.Drawing.Point(265, 24)
        Me.txtBalJul.MaxLength = 12
        Me.txtBalJul.Name = "txtBalJul"
        Me.txtBalJul.Size = New System.Drawing.Size(100, 21)
        Me.txtBalJul.TabIndex = 7
        Me.txtBalJul.Text = "0.00"
        Me.txtBalJul.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBalBalance
        '
        Me.txtBalBalance.BackColor = System.Drawing.Color.LightGray
        Me.txtBalBalance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalBalance.Location = New System.Drawing.Point(268, 14)
        Me.txtBalBalance.Name = "txtBalBalance"
        Me.txtBalBalance.ReadOnly = True
        Me.txtBalBalance.Size = New System.Drawing.Size(100, 21)
        Me.txtBalBalance.TabIndex = 9
        Me.txtBalBalance.TabStop = False
        Me.txtBalBalance.Text = "0.00"
        Me.txtBalBalance.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblBalBalance
        '
        Me.lblBalBalance.BackColor = System.Drawing.Color.Transparent
        Me.lblBalBalance.Location = New System.Drawing.Point(194, 17)
        Me.lblBalBalance.Name = "lblBalBalance"
        Me.lblBalBalance.Size = New System.Drawing.Size(68, 15)
        Me.lblBalBalance.TabIndex = 8
        Me.lblBalBalance.Text = "Balance"
        Me.lblBalBalance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBalAccount
        '
        Me.txtBalAccount.BackColor = System.Drawing.Color.LightGray
        Me.txtBalAccount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalAccount.Location = New System.Drawing.Point(83, 14)
        Me.txtBalAccount.Name = "txtBalAccount"
        Me.txtBalAccount.ReadOnly = True
        Me.txtBalAccount.Size = New System.Drawing.Size(100, 21)
        Me.txtBalAccount.TabIndex = 7
        Me.txtBalAccount.TabStop = False
        '
        'lblBalAccount
        '
        Me.lblBalAccount.AutoSize = True
        Me.lblBalAccount.BackColor = System.Drawing.Color.Transparent
        Me.lblBalAccount.Location = New System.Drawing.Point(27, 17)
        Me.lblBalAccount.Name = "lblBalAccount"
        Me.lblBalAccount.Size = New System.Drawing.Size(50, 15)
        Me.lblBalAccount.TabIndex = 1
        Me.lblBalAccount.Text = "Account"
        '
        'UiTabPage3
        '
        Me.UiTabPage3.Controls.Add(Me.txtPriorDesc)
        Me.UiTabPage3.Controls.Add(Me.GroupBox2)
        Me.UiTabPage3.Controls.Add(Me.txtPriorAccount)
        Me.UiTabPage3.Controls.Add(Me.lblPriorAccount)
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 23)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.PanelFormatStyle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.UiTabPage3.Size = New System.Drawing.Size(396, 269)
        Me.UiTabPage3.StateStyles.FormatStyle.BackColor = System.Drawing.SystemColors.Control
        Me.UiTabPage3.TabStop = True
        Me.UiTabPage3.Text = "Prior Year"
        '
        'txtPriorDesc
        '
        Me.txtPriorDesc.BackColor = System.Drawing.Color.LightGray
        Me.txtPriorDesc.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPriorDesc.Location = New System.Drawing.Point(189, 14)
        Me.txtPriorDesc.Name = "txtPriorDesc"
        Me.txtPriorDesc.ReadOnly = True
        Me.txtPriorDesc.Size = New System.Drawing.Size(202, 21)
        Me.txtPriorDesc.TabIndex = 25
        Me.txtPriorDesc.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.lblPrior13)
        Me.GroupBox2.Controls.Add(Me.lblPrior12)
        Me.GroupBox2.Controls.Add(Me.lblPrior11)
        Me.GroupBox2.Controls.Add(Me.lblPrior7)
        Me.GroupBox2.Controls.Add(Me.lblPrior8)
        Me.GroupBox2.Controls.Add(Me.lblPrior9)
        Me.GroupBox2.Controls.Add(Me.lblPrior2)
        Me.GroupBox2.Controls.Add(Me.lblPrior3)
        Me.GroupBox2.Controls.Add(Me.lblPrior4)
        Me.GroupBox2.Controls.Add(Me.lblPrior5)
        Me.GroupBox2.Controls.Add(Me.lblPrior6)
        Me.GroupBox2.Controls.Add(Me.lblPrior10)
        Me.GroupBox2.Controls.Add(Me.lblPrior1)
        Me.GroupBox2.Controls.Add(Me.txtPriorPer13)
        Me.GroupBox2.Controls.Add(Me.txtPriorFeb)
        Me.GroupBox2.Controls.Add(Me.txtPriorDec)
        Me.GroupBox2.Controls.Add(Me.txtPriorMar)
        Me.GroupBox2.Controls.Add(Me.txtPriorNov)
        Me.GroupBox2.Controls.Add(Me.txtPriorMay)
        Me.GroupBox2.Controls.Add(Me.txtPriorAug)
        Me.GroupBox2.Controls.Add(Me.txtPriorJan)
        Me.GroupBox2.Controls.Add(Me.txtPriorOct)
        Me.GroupBox2.Controls.Add(Me.txtPriorApr)
        Me.GroupBox2.Controls.Add(Me.txtPriorSep)
        Me.GroupBox2.Controls.Add(Me.txtPriorJun)
        Me.GroupBox2.Controls.Add(Me.txtPriorJul)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(3, 45)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(388, 216)
        Me.GroupBox2.TabIndex = 24
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Period Balances"
        '
        'lblPrior13
        '
        Me.lblPrior13.AutoSize = True
        Me.lblPrior13.BackColor = System.Drawing.Color.Transparent
        Me.lblPrior13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrior13.Location = New System.Drawing.Point(199, 190)
        Me.lblPrior13.Name = "lblPrior13"
        Me.lblPrior13.Size = New System.Drawing.Size(60, 15)
        Me.lblPrior13.TabIndex = 36
        Me.lblPrior13.Text = "Period 13"
        '
        'lblPrior12
        '
        Me.lblPrior12.BackColor = System.Drawing.Color.Transparent
        Me.lblPrior12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrior12.Location = New System.Drawing.Point(191, 163)
        Me.lblPrior12.Name = "lblPrior12"
        Me.lblPrior12.Size = New System.Drawing.Size(68, 15)
        Me.lblPrior12.TabIndex = 35
        Me.lblPrior12.Text = "December"
        Me.lblPrior12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPrior11
        '
        Me.lblPrior11.BackColor = System.Drawing.Color.Transparent
        Me.lblPrior11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrior11.Location = New System.Drawing.Point(191, 136)
        Me.lblPrior11.Name = "lblPrior11"
        Me.lblPrior11.Size = New System.Drawing.Size(68, 15)
        Me.lblPrior11.TabIndex = 34
        Me.lblPrior11.Text = "November"
        Me.lblPrior11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPrior7
        '
        Me.lblPrior7.BackColor = System.Drawing.Color.Transparent
        Me.lblPrior7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrior7.Location = New System.Drawing.Point(191, 28)
        Me.lblPrior7.Name = "lblPrior7"
        Me.lblPrior7.Size = New System.Drawing.Size(68, 15)
        Me.lblPrior7.TabIndex = 33
        Me.lblPrior7.Text = "July"
        Me.lblPrior7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPrior8
        '
        Me.lblPrior8.BackColor = System.Drawing.Color.Transparent
        Me.lblPrior8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrior8.Location = New System.Drawing.Point(191, 55)
        Me.lblPrior8.Name = "lblPrior8"
        Me.lblPrior8.Size = New System.Drawing.Size(68, 15)
        Me.lblPrior8.TabIndex = 32
        Me.lblPrior8.Text = "August"
        Me.lblPrior8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPrior9
        '
        Me.lblPrior9.BackColor = System.Drawing.Color.Transparent
        Me.lblPrior9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrior9.Location = New System.Drawing.Point(191, 82)
        Me.lblPrior9.Name = "lblPrior9"
        Me.lblPrior9.Size = New System.Drawing.Size(68, 15)
        Me.lblPrior9.TabIndex = 31
        Me.lblPrior9.Text = "September"
        Me.lblPrior9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPrior2
        '
        Me.lblPrior2.BackColor = System.Drawing.Color.Transparent
        Me.lblPrior2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrior2.Location = New System.Drawing.Point(6, 82)
        Me.lblPrior2.Name = "lblPrior2"
        Me.lblPrior2.Size = New System.Drawing.Size(68, 15)
        Me.lblPrior2.TabIndex = 30
        Me.lblPrior2.Text = "February"
        Me.lblPrior2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPrior3
        '
        Me.lblPrior3.BackColor = System.Drawing.Color.Transparent
        Me.lblPrior3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrior3.Location = New System.Drawing.Point(6, 109)
        Me.lblPrior3.Name = "lblPrior3"
        Me.lblPrior3.Size = New System.Drawing.Size(68, 15)
        Me.lblPrior3.TabIndex = 29
        Me.lblPrior3.Text = "March"
        Me.lblPrior3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPrior4
        '
        Me.lblPrior4.BackColor = System.Drawing.Color.Transparent
        Me.lblPrior4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrior4.Location = New System.Drawing.Point(6, 136)
        Me.lblPrior4.Name = "lblPrior4"
        Me.lblPrior4.Size = New System.Drawing.Size(68, 15)
        Me.lblPrior4.TabIndex = 28
        Me.lblPrior4.Text = "April"
        Me.lblPrior4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPrior5
        '
        Me.lblPrior5.BackColor = System.Drawing.Color.Transparent
        Me.lblPrior5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrior5.Location = New System.Drawing.Point(6, 163)
        Me.lblPrior5.Name = "lblPrior5"
        Me.lblPrior5.Size = New System.Drawing.Size(68, 15)
        Me.lblPrior5.TabIndex = 27
        Me.lblPrior5.Text = "May"
        Me.lblPrior5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPrior6
        '
        Me.lblPrior6.BackColor = System.Drawing.Color.Transparent
        Me.lblPrior6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrior6.Location = New System.Drawing.Point(6, 190)
        Me.lblPrior6.Name = "lblPrior6"
        Me.lblPrior6.Size = New System.Drawing.Size(68, 15)
        Me.lblPrior6.TabIndex = 26
        Me.lblPrior6.Text = "June"
        Me.lblPrior6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPrior10
        '
        Me.lblPrior10.BackColor = System.Drawing.Color.Transparent
        Me.lblPrior10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrior10.Location = New System.Drawing.Point(191, 109)
        Me.lblPrior10.Name = "lblPrior10"
        Me.lblPrior10.Size = New System.Drawing.Size(68, 15)
        Me.lblPrior10.TabIndex = 25
        Me.lblPrior10.Text = "October"
        Me.lblPrior10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPrior1
        '
        Me.lblPrior1.BackColor = System.Drawing.Color.Transparent
        Me.lblPrior1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrior1.Location = New System.Drawing.Point(6, 55)
        Me.lblPrior1.Name = "lblPrior1"
        Me.lblPrior1.Size = New System.Drawing.Size(68, 15)
        Me.lblPrior1.TabIndex = 24
        Me.lblPrior1.Text = "January"
        Me.lblPrior1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPriorPer13
        '
        Me.txtPriorPer13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPriorPer13.Location = New System.Drawing.Point(265, 186)
        Me.txtPriorPer13.MaxLength = 12
        Me.txtPriorPer13.Name = "txtPriorPer13"
        Me.txtPriorPer13.Size = New System.Drawing.Size(100, 21)
        Me.txtPriorPer13.TabIndex = 12
        Me.txtPriorPer13.Text = "0.00"
        Me.txtPriorPer13.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtPriorFeb
        '
        Me.txtPriorFeb.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPriorFeb.Location = New System.Drawing.Point(80, 78)
        Me.txtPriorFeb.MaxLength = 12
        Me.txtPriorFeb.Name = "txtPriorFeb"
        Me.txtPriorFeb.Size = New System.Drawing.Size(100, 21)
        Me.txtPriorFeb.TabIndex = 1
        Me.txtPriorFeb.Text = "0.00"
        Me.txtPriorFeb.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtPriorDec
        '
        Me.txtPriorDec.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPriorDec.Location = New System.Drawing.Point(265, 159)
        Me.txtPriorDec.MaxLength = 12
        Me.txtPriorDec.Name = "txtPriorDec"
        Me.txtPriorDec.Size = New System.Drawing.Size(100, 21)
        Me.txtPriorDec.TabIndex = 11
        Me.txtPriorDec.Text = "0.00"
        Me.txtPriorDec.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtPriorMar
        '
        Me.txtPriorMar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPriorMar.Location = New System.Drawing.Point(80, 105)
        Me.txtPriorMar.MaxLength = 12
        Me.txtPriorMar.Name = "txtPriorMar"
        Me.txtPriorMar.Size = New System.Drawing.Size(100, 21)
        Me.txtPriorMar.TabIndex = 2
        Me.txtPriorMar.Text = "0.00"
        Me.txtPriorMar.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtPriorNov
        '
        Me.txtPriorNov.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPriorNov.Location = New System.Drawing.Point(265, 132)
        Me.txtPriorNov.MaxLength = 12
        Me.txtPriorNov.Name = "txtPriorNov"
        Me.txtPriorNov.Size = New System.Drawing.Size(100, 21)
        Me.txtPriorNov.TabIndex = 10
        Me.txtPriorNov.Text = "0.00"
        Me.txtPriorNov.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtPriorMay
        '
        Me.txtPriorMay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPriorMay.Location = New System.Drawing.Point(80, 159)
        Me.txtPriorMay.MaxLength = 12
        Me.txtPriorMay.Name = "txtPriorMay"
        Me.txtPriorMay.Size = New System.Drawing.Size(100, 21)
        Me.txtPriorMay.TabIndex = 4
        Me.txtPriorMay.Text = "0.00"
        Me.txtPriorMay.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtPriorAug
        '
        Me.txtPriorAug.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPriorAug.Location = New System.Drawing.Point(265, 51)
        Me.txtPriorAug.MaxLength = 12
        Me.txtPriorAug.Name = "txtPriorAug"
        Me.txtPriorAug.Size = New System.Drawing.Size(100, 21)
        Me.txtPriorAug.TabIndex = 7
        Me.txtPriorAug.Text = "0.00"
        Me.txtPriorAug.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtPriorJan
        '
        Me.txtPriorJan.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPriorJan.Location = New System.Drawing.Point(80, 51)
        Me.txtPriorJan.MaxLength = 12
        Me.txtPriorJan.Name = "txtPriorJan"
        Me.txtPriorJan.Size = New System.Drawing.Size(100, 21)
        Me.txtPriorJan.TabIndex = 0
        Me.txtPriorJan.Text = "0.00"
        Me.txtPriorJan.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtPriorOct
        '
        Me.txtPriorOct.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPriorOct.Location = New System.Drawing.Point(265, 105)
        Me.txtPriorOct.MaxLength = 12
        Me.txtPriorOct.Name = "txtPriorOct"
        Me.txtPriorOct.Size = New System.Drawing.Size(100, 21)
        Me.txtPriorOct.TabIndex = 9
        Me.txtPriorOct.Text = "0.00"
        Me.txtPriorOct.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtPriorApr
        '
        Me.txtPriorApr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPriorApr.Location = New System.Drawing.Point(80, 132)
        Me.txtPriorApr.MaxLength = 12
        Me.txtPriorApr.Name = "txtPriorApr"
        Me.txtPriorApr.Size = New System.Drawing.Size(100, 21)
        Me.txtPriorApr.TabIndex = 3
        Me.txtPriorApr.Text = "0.00"
        Me.txtPriorApr.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtPriorSep
        '
        Me.txtPriorSep.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPriorSep.Location = New System.Drawing.Point(265, 78)
        Me.txtPriorSep.MaxLength = 12
        Me.txtPriorSep.Name = "txtPriorSep"
        Me.txtPriorSep.Size = New System.Drawing.Size(100, 21)
        Me.txtPriorSep.TabIndex = 8
        Me.txtPriorSep.Text = "0.00"
        Me.txtPriorSep.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtPriorJun
        '
        Me.txtPriorJun.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPriorJun.Location = New System.Drawing.Point(80, 186)
        Me.txtPriorJun.MaxLength = 12
        Me.txtPriorJun.Name = "txtPriorJun"
        Me.txtPriorJun.Size = New System.Drawing.Size(100, 21)
        Me.txtPriorJun.TabIndex = 5
        Me.txtPriorJun.Text = "0.00"
        Me.txtPriorJun.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtPriorJul
        '
        Me.txtPriorJul.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPriorJul.Location = New System.Drawing.Point(265, 24)
        Me.txtPriorJul.MaxLength = 12
        Me.txtPriorJul.Name = "txtPriorJul"
        Me.txtPriorJul.Size = New System.Drawing.Size(100, 21)
        Me.txtPriorJul.TabIndex = 6
        Me.txtPriorJul.Text = "0.00"
        Me.txtPriorJul.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtPriorAccount
        '
        Me.txtPriorAccount.BackColor = System.Drawing.Color.LightGray
        Me.txtPriorAccount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPriorAccount.Location = New System.Drawing.Point(83, 14)
        Me.txtPriorAccount.Name = "txtPriorAccount"
        Me.txtPriorAccount.ReadOnly = True
        Me.txtPriorAccount.Size = New System.Drawing.Size(100, 21)
        Me.txtPriorAccount.TabIndex = 11
        Me.txtPriorAccount.TabStop = False
        '
        'lblPriorAccount
        '
        Me.lblPriorAccount.AutoSize = True
        Me.lblPriorAccount.BackColor = System.Drawing.Color.Transparent
        Me.lblPriorAccount.Location = New System.Drawing.Point(27, 17)
        Me.lblPriorAccount.Name = "lblPriorAccount"
        Me.lblPriorAccount.Size = New System.Drawing.Size(50, 15)
        Me.lblPriorAccount.TabIndex = 10
        Me.lblPriorAccount.Text = "Account"
        '
        'UiTabPage4
        '
        Me.UiTabPage4.Controls.Add(Me.txtBudDesc)
        Me.UiTabPage4.Controls.Add(Me.GroupBox3)
        Me.UiTabPage4.Controls.Add(Me.txtBudAcct)
        Me.UiTabPage4.Controls.Add(Me.lblBudAcct)
        Me.UiTabPage4.Location = New System.Drawing.Point(1, 23)
        Me.UiTabPage4.Name = "UiTabPage4"
        Me.UiTabPage4.PanelFormatStyle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.UiTabPage4.Size = New System.Drawing.Size(396, 269)
        Me.UiTabPage4.StateStyles.FormatStyle.BackColor = System.Drawing.SystemColors.Control
        Me.UiTabPage4.TabStop = True
        Me.UiTabPage4.Text = "Budget"
        '
        'txtBudDesc
        '
        Me.txtBudDesc.BackColor = System.Drawing.Color.LightGray
        Me.txtBudDesc.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBudDesc.Location = New System.Drawing.Point(189, 14)
        Me.txtBudDesc.Name = "txtBudDesc"
        Me.txtBudDesc.ReadOnly = True
        Me.txtBudDesc.Size = New System.Drawing.Size(202, 21)
        Me.txtBudDesc.TabIndex = 30
        Me.txtBudDesc.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.lblBud13)
        Me.GroupBox3.Controls.Add(Me.lblBud12)
        Me.GroupBox3.Controls.Add(Me.lblBud11)
        Me.GroupBox3.Controls.Add(Me.lblBud7)
        Me.GroupBox3.Controls.Add(Me.lblBud8)
        Me.GroupBox3.Controls.Add(Me.lblBud9)
        Me.GroupBox3.Controls.Add(Me.lblBud2)
        Me.GroupBox3.Controls.Add(Me.lblBud3)
        Me.GroupBox3.Controls.Add(Me.lblBud4)
        Me.GroupBox3.Controls.Add(Me.lblBud5)
        Me.GroupBox3.Controls.Add(Me.lblBud6)
        Me.GroupBox3.Controls.Add(Me.lblBud10)
        Me.GroupBox3.Controls.Add(Me.lblBud1)
        Me.GroupBox3.Controls.Add(Me.txtBudPer13)
        Me.GroupBox3.Controls.Add(Me.txtBudFeb)
        Me.GroupBox3.Controls.Add(Me.txtBudDec)
        Me.GroupBox3.Controls.Add(Me.txtBudMar)
        Me.GroupBox3.Controls.Add(Me.txtBudNov)
        Me.GroupBox3.Controls.Add(Me.txtBudMay)
        Me.GroupBox3.Controls.Add(Me.txtBudAug)
        Me.GroupBox3.Controls.Add(Me.txtBudJan)
        Me.GroupBox3.Controls.Add(Me.txtBudOct)
        Me.GroupBox3.Controls.Add(Me.txtBudApr)
        Me.GroupBox3.Controls.Add(Me.txtBudSep)
        Me.GroupBox3.Controls.Add(Me.txtBudJun)
        Me.GroupBox3.Controls.Add(Me.txtBudJul)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(3, 45)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(388, 216)
        Me.GroupBox3.TabIndex = 29
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Period Balances"
        '
        'lblBud13
        '
        Me.lblBud13.AutoSize = True
        Me.lblBud13.BackColor = System.Drawing.Color.Transparent
        Me.lblBud13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBud13.Location = New System.Drawing.Point(199, 190)
        Me.lblBud13.Name = "lblBud13"
        Me.lblBud13.Size = New System.Drawing.Size(60, 15)
        Me.lblBud13.TabIndex = 36
        Me.lblBud13.Text = "Period 13"
        '
        'lblBud12
        '
        Me.lblBud12.BackColor = System.Drawing.Color.Transparent
        Me.lblBud12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBud12.Location = New System.Drawing.Point(191, 163)
        Me.lblBud12.Name = "lblBud12"
        Me.lblBud12.Size = New System.Drawing.Size(68, 15)
        Me.lblBud12.TabIndex = 35
        Me.lblBud12.Text = "December"
        Me.lblBud12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBud11
        '
        Me.lblBud11.BackColor = System.Drawing.Color.Transparent
        Me.lblBud11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBud11.Location = New System.Drawing.Point(191, 136)
        Me.lblBud11.Name = "lblBud11"
        Me.lblBud11.Size = New System.Drawing.Size(68, 15)
        Me.lblBud11.TabIndex = 34
        Me.lblBud11.Text = "November"
        Me.lblBud11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBud7
        '
        Me.lblBud7.BackColor = System.Drawing.Color.Transparent
        Me.lblBud7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBud7.Location = New System.Drawing.Point(191, 28)
        Me.lblBud7.Name = "lblBud7"
        Me.lblBud7.Size = New System.Drawing.Size(68, 15)
        Me.lblBud7.TabIndex = 33
        Me.lblBud7.Text = "July"
        Me.lblBud7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBud8
        '
        Me.lblBud8.BackColor = System.Drawing.Color.Transparent
        Me.lblBud8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBud8.Location = New System.Drawing.Point(191, 55)
        Me.lblBud8.Name = "lblBud8"
        Me.lblBud8.Size = New System.Drawing.Size(68, 15)
        Me.lblBud8.TabIndex = 32
        Me.lblBud8.Text = "August"
        Me.lblBud8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBud9
        '
        Me.lblBud9.BackColor = System.Drawing.Color.Transparent
        Me.lblBud9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBud9.Location = New System.Drawing.Point(191, 82)
        Me.lblBud9.Name = "lblBud9"
        Me.lblBud9.Size = New System.Drawing.Size(68, 15)
        Me.lblBud9.TabIndex = 31
        Me.lblBud9.Text = "September"
        Me.lblBud9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBud2
        '
        Me.lblBud2.BackColor = System.Drawing.Color.Transparent
        Me.lblBud2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBud2.Location = New System.Drawing.Point(6, 82)
        Me.lblBud2.Name = "lblBud2"
        Me.lblBud2.Size = New System.Drawing.Size(68, 15)
        Me.lblBud2.TabIndex = 30
        Me.lblBud2.Text = "February"
        Me.lblBud2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBud3
        '
        Me.lblBud3.BackColor = System.Drawing.Color.Transparent
        Me.lblBud3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBud3.Location = New System.Drawing.Point(6, 109)
        Me.lblBud3.Name = "lblBud3"
        Me.lblBud3.Size = New System.Drawing.Size(68, 15)
        Me.lblBud3.TabIndex = 29
        Me.lblBud3.Text = "March"
        Me.lblBud3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBud4
        '
        Me.lblBud4.BackColor = System.Drawing.Color.Transparent
        Me.lblBud4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBud4.Location = New System.Drawing.Point(6, 136)
        Me.lblBud4.Name = "lblBud4"
        Me.lblBud4.Size = New System.Drawing.Size(68, 15)
        Me.lblBud4.TabIndex = 28
        Me.lblBud4.Text = "April"
        Me.lblBud4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBud5
        '
        Me.lblBud5.BackColor = System.Drawing.Color.Transparent
        Me.lblBud5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBud5.Location = New System.Drawing.Point(6, 163)
        Me.lblBud5.Name = "lblBud5"
        Me.lblBud5.Size = New System.Drawing.Size(68, 15)
        Me.lblBud5.TabIndex = 27
        Me.lblBud5.Text = "May"
        Me.lblBud5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBud6
        '
        Me.lblBud6.BackColor = System.Drawing.Color.Transparent
        Me.lblBud6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBud6.Location = New System.Drawing.Point(6, 190)
        Me.lblBud6.Name = "lblBud6"
        Me.lblBud6.Size = New System.Drawing.Size(68, 15)
        Me.lblBud6.TabIndex = 26
        Me.lblBud6.Text = "June"
        Me.lblBud6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBud10
        '
        Me.lblBud10.BackColor = System.Drawing.Color.Transparent
        Me.lblBud10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBud10.Location = New System.Drawing.Point(191, 109)
        Me.lblBud10.Name = "lblBud10"
        Me.lblBud10.Size = New System.Drawing.Size(68, 15)
        Me.lblBud10.TabIndex = 25
        Me.lblBud10.Text = "October"
        Me.lblBud10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBud1
        '
        Me.lblBud1.BackColor = System.Drawing.Color.Transparent
        Me.lblBud1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBud1.Location = New System.Drawing.Point(6, 55)
        Me.lblBud1.Name = "lblBud1"
        Me.lblBud1.Size = New System.Drawing.Size(68, 15)
        Me.lblBud1.TabIndex = 24
        Me.lblBud1.Text = "January"
        Me.lblBud1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBudPer13
        '
        Me.txtBudPer13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBudPer13.Location = New System.Drawing.Point(265, 186)
        Me.txtBudPer13.MaxLength = 12
        Me.txtBudPer13.Name = "txtBudPer13"
        Me.txtBudPer13.Size = New System.Drawing.Size(100, 21)
        Me.txtBudPer13.TabIndex = 12
        Me.txtBudPer13.Text = "0.00"
        Me.txtBudPer13.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBudFeb
        '
        Me.txtBudFeb.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBudFeb.Location = New System.Drawing.Point(80, 78)
        Me.txtBudFeb.MaxLength = 12
        Me.txtBudFeb.Name = "txtBudFeb"
        Me.txtBudFeb.Size = New System.Drawing.Size(100, 21)
        Me.txtBudFeb.TabIndex = 1
        Me.txtBudFeb.Text = "0.00"
        Me.txtBudFeb.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBudDec
        '
        Me.txtBudDec.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBudDec.Location = New System.Drawing.Point(265, 159)
        Me.txtBudDec.MaxLength = 12
        Me.txtBudDec.Name = "txtBudDec"
        Me.txtBudDec.Size = New System.Drawing.Size(100, 21)
        Me.txtBudDec.TabIndex = 11
        Me.txtBudDec.Text = "0.00"
        Me.txtBudDec.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBudMar
        '
        Me.txtBudMar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBudMar.Location = New System.Drawing.Point(80, 105)
        Me.txtBudMar.MaxLength = 12
        Me.txtBudMar.Name = "txtBudMar"
        Me.txtBudMar.Size = New System.Drawing.Size(100, 21)
        Me.txtBudMar.TabIndex = 2
        Me.txtBudMar.Text = "0.00"
        Me.txtBudMar.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBudNov
        '
        Me.txtBudNov.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBudNov.Location = New System.Drawing.Point(265, 132)
        Me.txtBudNov.MaxLength = 12
        Me.txtBudNov.Name = "txtBudNov"
        Me.txtBudNov.Size = New System.Drawing.Size(100, 21)
        Me.txtBudNov.TabIndex = 10
        Me.txtBudNov.Text = "0.00"
        Me.txtBudNov.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBudMay
        '
        Me.txtBudMay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBudMay.Location = New System.Drawing.Point(80, 159)
        Me.txtBudMay.MaxLength = 12
        Me.txtBudMay.Name = "txtBudMay"
        Me.txtBudMay.Size = New System.Drawing.Size(100, 21)
        Me.txtBudMay.TabIndex = 4
        Me.txtBudMay.Text = "0.00"
        Me.txtBudMay.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBudAug
        '
        Me.txtBudAug.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBudAug.Location = New System.Drawing.Point(265, 51)
        Me.txtBudAug.MaxLength = 12
        Me.txtBudAug.Name = "txtBudAug"
        Me.txtBudAug.Size = New System.Drawing.Size(100, 21)
        Me.txtBudAug.TabIndex = 7
        Me.txtBudAug.Text = "0.00"
        Me.txtBudAug.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBudJan
        '
        Me.txtBudJan.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBudJan.Location = New System.Drawing.Point(80, 51)
        Me.txtBudJan.MaxLength = 12
        Me.txtBudJan.Name = "txtBudJan"
        Me.txtBudJan.Size = New System.Drawing.Size(100, 21)
        Me.txtBudJan.TabIndex = 0
        Me.txtBudJan.Text = "0.00"
        Me.txtBudJan.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBudOct
        '
        Me.txtBudOct.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBudOct.Location = New System.Drawing.Point(265, 105)
        Me.txtBudOct.MaxLength = 12
        Me.txtBudOct.Name = "txtBudOct"
        Me.txtBudOct.Size = New System.Drawing.Size(100, 21)
        Me.txtBudOct.TabIndex = 9
        Me.txtBudOct.Text = "0.00"
        Me.txtBudOct.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBudApr
        '
        Me.txtBudApr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBudApr.Location = New System.Drawing.Point(80, 132)
        Me.txtBudApr.MaxLength = 12
        Me.txtBudApr.Name = "txtBudApr"
        Me.txtBudApr.Size = New System.Drawing.Size(100, 21)
        Me.txtBudApr.TabIndex = 3
        Me.txtBudApr.Text = "0.00"
        Me.txtBudApr.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBudSep
        '
        Me.txtBudSep.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBudSep.Location = New System.Drawing.Point(265, 78)
        Me.txtBudSep.MaxLength = 12
        Me.txtBudSep.Name = "txtBudSep"
        Me.txtBudSep.Size = New System.Drawing.Size(100, 21)
        Me.txtBudSep.TabIndex = 8
        Me.txtBudSep.Text = "0.00"
        Me.txtBudSep.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBudJun
        '
        Me.txtBudJun.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBudJun.Location = New System.Drawing.Point(80, 186)
        Me.txtBudJun.MaxLength = 12
        Me.txtBudJun.Name = "txtBudJun"
        Me.txtBudJun.Size = New System.Drawing.Size(100, 21)
        Me.txtBudJun.TabIndex = 5
        Me.txtBudJun.Text = "0.00"
        Me.txtBudJun.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBudJul
        '
        Me.txtBudJul.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBudJul.Location = New System.Drawing.Point(265, 24)
        Me.txtBudJul.MaxLength = 12
        Me.txtBudJul.Name = "txtBudJul"
        Me.txtBudJul.Size = New System.Drawing.Size(100, 21)
        Me.txtBudJul.TabIndex = 6
        Me.txtBudJul.Text = "0.00"
        Me.txtBudJul.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBudAcct
        '
        Me.txtBudAcct.BackColor = System.Drawing.Color.LightGray
        Me.txtBudAcct.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBudAcct.Location = New System.Drawing.Point(83, 14)
        Me.txtBudAcct.Name = "txtBudAcct"
        Me.txtBudAcct.ReadOnly = True
        Me.txtBudAcct.Size = New System.Drawing.Size(100, 21)
        Me.txtBudAcct.TabIndex = 26
        Me.txtBudAcct.TabStop = False
        '
        'lblBudAcct
        '
        Me.lblBudAcct.AutoSize = True
        Me.lblBudAcct.BackColor = System.Drawing.Color.Transparent
        Me.lblBudAcct.Location = New System.Drawing.Point(27, 17)
        Me.lblBudAcct.Name = "lblBudAcct"
        Me.lblBudAcct.Size = New System.Drawing.Size(50, 15)
        Me.lblBudAcct.TabIndex = 25
        Me.lblBudAcct.Text = "Account"
        '
        'btnOK
        '
        Me.btnOK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnOK.Image = CType(resources.GetObject("btnOK.Image"), System.Drawing.Image)
        Me.btnOK.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnOK.Location = New System.Drawing.Point(254, 313)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 27)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = " &OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(335, 313)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = " &Cancel"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmGLChartOfAcctsDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(422, 347)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.UiTab1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGLChartOfAcctsDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "G/L Account"
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTab1.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.UiTabPage3.ResumeLayout(False)
        Me.UiTabPage3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.UiTabPage4.ResumeLayout(False)
        Me.UiTabPage4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
