' Fills this account detail form so an existing G/L account can be edited. ProcessEditLoad takes
' the account key held in frmGLChartOfAccts.TempGLAcct and finds its row in the SHACT table of
' frmMain's shared dataset. It locks the account number and turns the stored type and group codes
' into combo box text. For postable accounts it fills the current-year, prior-year and budget tabs
' and shows a computed balance. Other account types get those tabs disabled instead.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmGLChartOfAcctsDetail
    Inherits System.Windows.Forms.Form
	Dim FormMode As String 'Are we editing or adding a new account

	Friend WithEvents txtDesc As System.Windows.Forms.TextBox
	Friend WithEvents UiTabPage2 As Janus.Windows.UI.Tab.UITabPage
	Friend WithEvents UiTabPage3 As Janus.Windows.UI.Tab.UITabPage
	Friend WithEvents cboGroup As Janus.Windows.EditControls.UIComboBox
	Friend WithEvents cboOption As Janus.Windows.EditControls.UIComboBox
	Friend WithEvents cboType As Janus.Windows.EditControls.UIComboBox
	Friend WithEvents txtBalNov As Janus.Windows.GridEX.EditControls.NumericEditBox
	Friend WithEvents txtBalAug As Janus.Windows.GridEX.EditControls.NumericEditBox
	Friend WithEvents txtBalOct As Janus.Windows.GridEX.EditControls.NumericEditBox
	Friend WithEvents txtBalSep As Janus.Windows.GridEX.EditControls.NumericEditBox
	Friend WithEvents txtBalApr As Janus.Windows.GridEX.EditControls.NumericEditBox
	Friend WithEvents txtBalJul As Janus.Windows.GridEX.EditControls.NumericEditBox
	Friend WithEvents txtBalJan As Janus.Windows.GridEX.EditControls.NumericEditBox
	Friend WithEvents txtBalMar As Janus.Windows.GridEX.EditControls.NumericEditBox
	Friend WithEvents txtBalFeb As Janus.Windows.GridEX.EditControls.NumericEditBox
	Friend WithEvents txtBalBeginning As Janus.Windows.GridEX.EditControls.NumericEditBox
	Friend WithEvents txtBalBalance As Janus.Windows.GridEX.EditControls.NumericEditBox
	Friend WithEvents txtBalAccount As System.Windows.Forms.TextBox
	Friend WithEvents txtBalPer13 As Janus.Windows.GridEX.EditControls.NumericEditBox
	Friend WithEvents txtBalDec As Janus.Windows.GridEX.EditControls.NumericEditBox
	Friend WithEvents txtBalMay As Janus.Windows.GridEX.EditControls.NumericEditBox
	Friend WithEvents txtBalJun As Janus.Windows.GridEX.EditControls.NumericEditBox
	Friend WithEvents txtPriorPer13 As Janus.Windows.GridEX.EditControls.NumericEditBox

    ''' <summary>
    ''' Expects TempGLAcct to be set first. If no row matches, nothing is filled, yet focus still
    ''' moves to the description box.
    ''' </summary>
    Private Sub ProcessEditLoad()
        Dim dr As CometDatabaseDataSet.SHACTRow
        Dim Balance As Decimal

        FormMode = "Edit"
        Text = "Edit G/L Account"
        ' The account number is the lookup key, so edit mode makes it read-only and grays it out
        ' so the key stays unchanged.
        txtAccount.ReadOnly = True
        txtAccount.BackColor = Color.LightGray

        ' FindByActAcct returns Nothing when no row has this key, and the If below skips all
        ' loading in that case.
        dr = frmMain.CometDataSet.SHACT.FindByActAcct(frmGLChartOfAccts.TempGLAcct)
        If Not dr Is Nothing Then
            txtAccount.Text = dr.ActAcct
            txtDesc.Text = dr.ActDesc

            ' Maps the numeric type codes 0 to 5 onto the combo text. Any other code leaves
            ' cboType's text as it was.
            Select Case dr.ActType
                Case 0
                    cboType.Text = "E - Postable Account"
                Case 1
                    cboType.Text = "B - Title Account"
                Case 2
                    cboType.Text = "C - Centered Title Account"
                Case 3
                    cboType.Text = "D - Scheduled Account"
                Case 4
                    cboType.Text = "G - Total Account"
                Case 5
                    cboType.Text = "N - Net Total Account"
            End Select

            ' The group code is compared as a string, "0" to "4". Any other value leaves
            ' cboGroup's text unchanged.
            Select Case dr.ActGroup
                Case "0"
                    cboGroup.Text = "Assets"
                Case "1"
                    cboGroup.Text = "Liability"
                Case "2"
                    cboGroup.Text = "Equity"
                Case "3"
                    cboGroup.Text = "Income"
                Case "4"
                    cboGroup.Text = "Expense"
            End Select

            ' The option is matched by value rather than by text, so cboOption's values must match
            ' the ActOpt codes.
            cboOption.SelectedValue = dr.ActOpt

            ' Only type 0, a postable account, carries balance, prior-year and budget figures on
            ' the tabs.
            If dr.ActType = 0 Then
                txtBalAccount.Text = dr.ActAcct
                ' The balance is the beginning balance plus periods 1 to 12; period 13 is left
                ' out. For example, beginning 100, period 1 at 20, period 2 at -5 and the rest at
                ' 0 give 115.
                Balance = dr.ActBeg + dr.ActBaln1 + dr.ActBaln2 + dr.ActBaln3 + dr.ActBaln4 + _
                dr.ActBaln5 + dr.ActBaln6 + dr.ActBaln7 + dr.ActBaln8 + dr.ActBaln9 + _
                dr.ActBaln10 + dr.ActBaln11 + dr.ActBaln12
                txtBalBalance.Value = Balance
                ' Each field from here on is read by column name through GetDBValue, not through
                ' the typed properties used in the sum above. Columns 1 to 12 go to January
                ' through December, and 13 goes to the thirteenth period.
                txtBalBeginning.Value = GetDBValue(dr, "ActBeg")
                txtBalJan.Value = GetDBValue(dr, "ActBaln1")
                txtBalFeb.Value = GetDBValue(dr, "ActBaln2")
                txtBalMar.Value = GetDBValue(dr, "ActBaln3")
                txtBalApr.Value = GetDBValue(dr, "ActBaln4")
                txtBalMay.Value = GetDBValue(dr, "ActBaln5")
                txtBalJun.Value = GetDBValue(dr, "ActBaln6")
                txtBalJul.Value = GetDBValue(dr, "ActBaln7")
                txtBalAug.Value = GetDBValue(dr, "ActBaln8")
                txtBalSep.Value = GetDBValue(dr, "ActBaln9")
                txtBalOct.Value = GetDBValue(dr, "ActBaln10")
                txtBalNov.Value = GetDBValue(dr, "ActBaln11")
                txtBalDec.Value = GetDBValue(dr, "ActBaln12")
                txtBalPer13.Value = GetDBValue(dr, "ActBaln13")

                'load prior year
                txtPriorAccount.Text = dr.ActAcct
                ' The prior-year and budget tabs repeat the account number and description so each
                ' tab identifies the account on its own.
                txtPriorDesc.Text = dr.ActDesc
                ' Prior-year figures come from ActPrior1 to ActPrior13, in the same period order
                ' as the current year.
                txtPriorJan.Value = GetDBValue(dr, "ActPrior1")
                txtPriorFeb.Value = GetDBValue(dr, "ActPrior2")
                txtPriorMar.Value = GetDBValue(dr, "ActPrior3")
                txtPriorApr.Value = GetDBValue(dr, "ActPrior4")
                txtPriorMay.Value = GetDBValue(dr, "ActPrior5")
                txtPriorJun.Value = GetDBValue(dr, "ActPrior6")
                txtPriorJul.Value = GetDBValue(dr, "ActPrior7")
                txtPriorAug.Value = GetDBValue(dr, "ActPrior8")
                txtPriorSep.Value = GetDBValue(dr, "ActPrior9")
                txtPriorOct.Value = GetDBValue(dr, "ActPrior10")
                txtPriorNov.Value = GetDBValue(dr, "ActPrior11")
                txtPriorDec.Value = GetDBValue(dr, "ActPrior12")
                txtPriorPer13.Value = GetDBValue(dr, "ActPrior13")

                'load budget 
                txtBudAcct.Text = dr.ActAcct
                txtBudDesc.Text = dr.ActDesc
                ' Budget figures come from ActBugt1 to ActBugt13, again one per period.
                txtBudJan.Value = GetDBValue(dr, "ActBugt1")
                txtBudFeb.Value = GetDBValue(dr, "ActBugt2")
                txtBudMar.Value = GetDBValue(dr, "ActBugt3")
                txtBudApr.Value = GetDBValue(dr, "ActBugt4")
                txtBudMay.Value = GetDBValue(dr, "ActBugt5")
                txtBudJun.Value = GetDBValue(dr, "ActBugt6")
                txtBudJul.Value = GetDBValue(dr, "ActBugt7")
                txtBudAug.Value = GetDBValue(dr, "ActBugt8")
                txtBudSep.Value = GetDBValue(dr, "ActBugt9")
                txtBudOct.Value = GetDBValue(dr, "ActBugt10")
                txtBudNov.Value = GetDBValue(dr, "ActBugt11")
                txtBudDec.Value = GetDBValue(dr, "ActBugt12")
                txtBudPer13.Value = GetDBValue(dr, "ActBugt13")

            Else
                ' Title, total and other non-postable types hold no period figures, so their tabs
                ' are disabled and their fields are not filled.
                UiTabPage2.Enabled = False
                UiTabPage3.Enabled = False
                UiTabPage4.Enabled = False
            End If
        End If
        ' The description is the first field the user can change here, since the account number is
        ' locked.
        txtDesc.Select()
    End Sub

End Class
