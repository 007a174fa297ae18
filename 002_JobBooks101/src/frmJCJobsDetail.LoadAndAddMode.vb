' Prepares the job detail dialog for loading and for adding a new job. Callers open it through the
' shadowed ShowDialog, which runs the add or edit setup first and then shows the form modally. The
' Load handler runs during that modal show, so it comes after the mode setup. Add setup sets the
' mode before reading company defaults, because that read depends on the mode.
Imports Janus.Windows.GridEX.EditControls
Imports Janus.Windows.GridEX

Partial Public Class frmJCJobsDetail
    Inherits System.Windows.Forms.Form

    'Accounts Revenue and Jobs Cost

    Private Sub frmJCJobsDetail_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor

        gfn_EnterTab(Me)

        ' Each lookup table is filled into the shared CometDataSet before its combo is bound to
        ' it.
        daGLDeptAdapter.Fill(frmMain.CometDataSet.GLDept)
        cboDept.DataSource = frmMain.CometDataSet.GLDept
        cboDept.DisplayMember = "DeptName"
        cboDept.ValueMember = "DeptNo"
        cboDept.SetDataBinding(frmMain.CometDataSet, "GLDept")

        daArCountyTaxAdapter.Fill(frmMain.CometDataSet.ArCountytax)
        cboAddrCounty.SetDataBinding(frmMain.CometDataSet, "ArCountytax")
        cboAddrCounty.DisplayMember = "CntyName"
        cboAddrCounty.ValueMember = "CntyNo"

        daArStateTaxAdapter.Fill(frmMain.CometDataSet.ArStateTax)
        cboAddrState.SetDataBinding(frmMain.CometDataSet, "ArStateTax")
        cboAddrState.DisplayMember = "StateName"
        cboAddrState.ValueMember = "StateNo"

        Dim CntyStateCond As GridEXFilterCondition
        ' The county list is filtered once, by whatever state is selected when the form loads.
        CntyStateCond = New GridEXFilterCondition(cboAddrCounty.DropDownList.Columns("StateNo"), ConditionOperator.Equal, cboAddrState.Value)
        cboAddrCounty.DropDownList.ApplyFilter(CntyStateCond)

        ' SHACT is only filled here; nothing in this file binds a control to it.
        daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Any mode other than "Add" or "Edit" skips both setup routines and shows the form as it is.
    ''' </summary>
    Public Shadows Function ShowDialog(ByRef FormMode As String) As DialogResult

        If FormMode = "Add" Then
            ProcessAddLoad()
        ElseIf FormMode = "Edit" Then
            ProcessEditLoad()
        End If

        ' The Load handler fills and binds the lookup combos during this call, so it runs after
        ' the add or edit setup.
        Return MyBase.ShowDialog()
    End Function

    Private Sub GetNeededCompanyData()
        'Get the company information that will be needed for this form.
        CompanyRow = frmMain.MainDataSet.SHCMP.FindByCmpNo(CInt(frmMain.g_CurrentCompanyNumber))

        If Not CompanyRow Is Nothing Then

            ' Only a new job gets the company's default GL account; an edited job keeps its own.
            If FormMode = "Add" Then
                cboDefaultGL.SelectedValue = GetDBValue(CompanyRow, "CmpJC")
            End If

            If CompanyRow.CmpWiPAccY Then
                WIPAcctChecked = True
                ' Substring(4, 3) takes the fifth to seventh characters, so "1234567890" gives
                ' "567". A stored account shorter than seven characters throws here.
                WIPAcctPrefix = CompanyRow.CmpWiPAcc.Substring(4, 3)
            Else
                WIPAcctChecked = False
                ' "000" is the prefix whenever the company leaves an account option off; the same
                ' pattern repeats below.
                WIPAcctPrefix = "000"
            End If

            If CompanyRow.CmpConsAccY Then
                COCAcctChecked = True
                COCAcctPrefix = CompanyRow.CmpConsAcc.Substring(4, 3)
            Else
                COCAcctChecked = False
                COCAcctPrefix = "000"
            End If

            If CompanyRow.CmpBillAccY Then
                BILAcctChecked = True
                BILAcctPrefix = CompanyRow.CmpBillAcc.Substring(4, 3)
            Else
                BILAcctChecked = False
                BILAcctPrefix = "000"
            End If

            If CompanyRow.CmpRevAccY Then
                REVAcctChecked = True
                REVAcctPrefix = CompanyRow.CmpRevAcc.Substring(4, 3)
            Else
                REVAcctChecked = False
                REVAcctPrefix = "000"
            End If

            If CompanyRow.CmpEarnAccY Then
                EMAcctChecked = True
                EMAcctPrefix = CompanyRow.CmpEarnAcc.Substring(4, 3)
            Else
                EMAcctChecked = False
                EMAcctPrefix = "000"
            End If

            If CompanyRow.CmpLoanAccY Then
                CLAcctChecked = True
                CLAcctPrefix = CompanyRow.CmpLoanAcc.Substring(4, 3)
            Else
                CLAcctChecked = False
                CLAcctPrefix = "000"
            End If

        End If

    End Sub

    Private Sub ProcessAddLoad()

        ClearFormControls(Me)

        ' The mode must be "Add" before GetNeededCompanyData runs, because that call sets the
        ' default GL only in add mode.
        FormMode = "Add"
        Me.Text = "Add Job"

        GetNeededCompanyData()

        picProjLookup.Visible = True
        btnCloseJob.Visible = False

        txtJobNo.ReadOnly = False
        txtProjNo.ReadOnly = False
        txtProjName.ReadOnly = False
        txtJobNo.BackColor = System.Drawing.Color.White
        txtProjNo.BackColor = System.Drawing.Color.White
        txtProjName.BackColor = System.Drawing.Color.LightGray

        If frmMain.g_NumberJobs = True Then
            Dim IntoutputValues As Integer? = daJCDESAdapter.GetMaxJobNo

            ' A Nullable Integer with no value gives an empty string from ToString, so an empty
            ' job table falls through to 2.
            If IntoutputValues.ToString <> String.Empty Then
                ' The maximum is queried a second time here. A highest job number of 41 proposes
                ' 42.
                txtJobNo.Value = CInt(daJCDESAdapter.GetMaxJobNo) + 1
                ' Any proposal above 99999 is replaced by 0, so a highest existing number of
                ' 99999 or above always yields 0.
                If txtJobNo.Value > 99999 Then
                    MsgBox("Automatic job numbering has reached the maximum of 99999." & vbNewLine & "Default Job Number will be set to 0.", MsgBoxStyle.Information, "Add Job")
                    txtJobNo.Value = 0
                End If
            Else
                txtJobNo.Value = 2
            End If

        Else
            ' With automatic numbering off, the user must type the job number.
            txtJobNo.Value = 0
        End If


        txtProjNo.Value = 0
        cboStatus.SelectedIndex = 0
        cboDept.Value = 0
        cboCostPhaseList.Text = "Default"

        ' The date pickers are blanked so a new job starts with no closing or supervisor dates.
        datpkrClosClientWalk.Text = String.Empty
        datpkrClosCODate.Text = String.Empty
        datpkrClosCompWalk.Text = String.Empty
        datpkrClosContDate.Text = String.Empty
        datpkrClosContTerm.Text = String.Empty
        datpkrClosingDate.Text = String.Empty
        datpkrClosingTime.Text = String.Empty
        datpkrClosKeys.Text = String.Empty
        datpkrClosSeptic.Text = String.Empty
        datpkrClosSoldDate.Text = String.Empty
        datpkrClosTermite.Text = String.Empty

        datpkrSuprBldRisk.Text = String.Empty
        datpkrSuprCompletion.Text = String.Empty
        datpkrSuprDueDate.Text = String.Empty
        datpkrSuprJobStart.Text = String.Empty
        datpkrSuprPOPkg.Text = String.Empty

        ' The dialog opens on the first tab, with the cursor in the project number.
        UiTab1.SelectedTab = UiTabPage1
        txtProjNo.Select()

    End Sub

End Class
