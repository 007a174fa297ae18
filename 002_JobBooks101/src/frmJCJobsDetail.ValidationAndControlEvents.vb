' Validates the job-detail form before a save and handles its control events: selecting text on
' focus, double-click or tab change, recalculating loan draw figures, looking up projects, and
' loading or filtering drop-down lists. ValidateForm combines in-memory lookups against
' frmMain.CometDataSet with parameterised OLE DB queries on frmMain.g_CompanyConnection. It marks
' each failing field through ErrorProvider1 and returns one overall flag. FormMode decides how
' much validation runs: the project, job number, G/L account and duplicate-name checks apply only
' in Add mode, while the blank job-name check applies in every mode. The loan handlers keep draw
' balance, percent drawn and cash required in step whenever the loan amount or draws to date
' change, and project lookups pass the target text box to frmJCProjectLookup before showing it as
' a dialog.
Imports System.Data.OleDb
Imports Janus.Windows.GridEX

Partial Public Class frmJCJobsDetail
    Inherits System.Windows.Forms.Form

    '06/02/2011 - local variable to store text from the actJobAcctPrefix

    '05/02/2011 - a local copy of the active form mode (Add, Edit)

    Private Function ValidateForm() As Boolean
        ' Starts True and can only be set to False. The checks keep running after a failure, so
        ' every bad field gets its own error marker in a single pass.
        Dim Valid As Boolean = True
        ' sSQL, the adapter and the table are reused by the account query and then by the job-name
        ' query.
        Dim sSQL As String
        Dim aOleDbDataAdapter As OleDbDataAdapter
        Dim aOLEDBDataTable As DataTable

        '' Only validate project and job numbers on Add
        If FormMode = "Add" Then
            '07/01/2008 - validate project number not blank 
            If IsBlank(txtProjNo.Text) OrElse CDbl(txtProjNo.Text) = 0 Then
                ' OrElse short-circuits, so CDbl is never applied to a blank entry. A nonblank
                ' entry that evaluates to 0 fails the same way as a blank one.
                Valid = False
                ' The error is shown on txtProjName rather than txtProjNo, beside the project name
                ' that txtProjNo_TextChanged fills in or replaces with the red invalid text.
                ErrorProvider1.SetError(txtProjName, "Valid Project is required.")
            End If

            'Validate project number
            Dim projectNumberRow As CometDatabaseDataSet.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(CByte(txtProjNo.Value))
            ' FindByPrjNo is a key lookup on the JCPRJ rows held in frmMain.CometDataSet rather
            ' than a database query. A Nothing result means the number is not among those rows.
            If projectNumberRow Is Nothing Then
                Valid = False
                ' If the project was also blank, this sets the same message again; a second
                ' SetError on a control replaces the first.
                ErrorProvider1.SetError(txtProjName, "Valid Project is required.")
            End If

            '07/01/2008 - validate job number not blank 
            If IsBlank(txtJobNo.Text) OrElse CDbl(txtJobNo.Text) = 0 Then
                Valid = False
                ErrorProvider1.SetError(txtJobNo, "Job Number is required.")
            End If

            'Verify no existing entry with the same Proj No:Job No
            Dim jobNumberRow As CometDatabaseDataSet.JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(CByte(txtProjNo.Value), CInt(txtJobNo.Value))
            ' A hit means this project/job pair is already among the JCDES rows of the dataset, so
            ' adding it would repeat an existing key.
            If jobNumberRow IsNot Nothing Then
                Valid = False
                ' This runs after the blank-number check, so when both fail the duplicate message
                ' replaces the required message on txtJobNo.
                ErrorProvider1.SetError(txtJobNo, "Project/Job already exists.")
            End If

            '07/01/2008 - Verify job number doesn't exist in the general ledger
            If txtJobNo.Value = 1 Or txtJobNo.Value = 99999 Then

                ' Reached only when the job number is exactly 1 or 99999. Any other number skips
                ' the G/L account lookup and goes straight to the job-name check.
                Dim lJobAcct As String = String.Empty

                'Build the job number used in the chart of accounts-this value is used during verification checks below
                If cboDept.Value IsNot Nothing Then
                    ' Builds department-prefix-job, padded to three and five digits. Values 0 and
                    ' 2 use the job number and 1 and 3 use 00000; 0 and 1 take WIPAcctPrefix, 2
                    ' and 3 COCAcctPrefix. Example: department 7, job 1 and value 0 give "007-" &
                    ' WIPAcctPrefix & "-00001".
                    Select Case cboDefaultGL.SelectedValue
                        Case 0
                            lJobAcct = Format(cboDept.Value, "000") & "-" & WIPAcctPrefix & "-" & Format(CDbl(txtJobNo.Text), "00000")
                        Case 1
                            lJobAcct = Format(cboDept.Value, "000") & "-" & WIPAcctPrefix & "-" & "00000"
                        Case 2
                            lJobAcct = Format(cboDept.Value, "000") & "-" & COCAcctPrefix & "-" & Format(CDbl(txtJobNo.Text), "00000")
                        Case 3
                            lJobAcct = Format(cboDept.Value, "000") & "-" & COCAcctPrefix & "-" & "00000"
                    End Select
                Else
                    ' With no department chosen, the same four patterns are built with 000 as the
                    ' department part. For example, value 3 gives "000-" & COCAcctPrefix &
                    ' "-00000".
                    Select Case cboDefaultGL.SelectedValue
                        Case 0
                            lJobAcct = "000" & "-" & WIPAcctPrefix & "-" & Format(CDbl(txtJobNo.Text), "00000")
                        Case 1
                            lJobAcct = "000" & "-" & WIPAcctPrefix & "-" & "00000"
                        Case 2
                            lJobAcct = "000" & "-" & COCAcctPrefix & "-" & Format(CDbl(txtJobNo.Text), "00000")
                        Case 3
                            lJobAcct = "000" & "-" & COCAcctPrefix & "-" & "00000"
                    End Select
                End If

                'Collect the data in SHACT that matches the lJobAcct
                sSQL = "SELECT * FROM SHACT WHERE ActAcct=?"

                ' Queries the company database directly. Fill opens and closes the connection
                ' itself if it is not already open.
                aOleDbDataAdapter = New OleDbDataAdapter(sSQL, frmMain.g_CompanyConnection)
                ' OLE DB uses positional ? placeholders, so the parameter name is ignored and only
                ' its order matters. The account string is passed as a value rather than joined
                ' into the SQL text.
                aOleDbDataAdapter.SelectCommand.Parameters.AddWithValue("?", lJobAcct)
                aOLEDBDataTable = New DataTable
                aOleDbDataAdapter.Fill(aOLEDBDataTable)

                ' Only the existence of a matching SHACT row matters; none of the returned columns
                ' are read.
                If aOLEDBDataTable.Rows.Count > 0 Then
                    Valid = False
                    ErrorProvider1.SetError(txtJobNo, "A G/L Account number already exists that matches this Job Number.")
                End If
            End If

            ' The duplicate-name query is skipped for a blank name, which the required check after
            ' the Add block reports instead.
            If Not IsBlank(txtJobName.Text) Then
                'Verify no existing entry with the same Job Name
                sSQL = "SELECT DISTINCT DesName FROM JCDES WHERE DesName=?"

                ' A fresh adapter and table are made for this query, so rows from the account
                ' lookup are not counted here.
                aOleDbDataAdapter = New OleDbDataAdapter(sSQL, frmMain.g_CompanyConnection)
                ' The match runs against every project's rows in JCDES, so a job name must be
                ' unique across all projects, not just within the project in txtProjNo.
                aOleDbDataAdapter.SelectCommand.Parameters.AddWithValue("?", txtJobName.Text)
                aOLEDBDataTable = New DataTable
                aOleDbDataAdapter.Fill(aOLEDBDataTable)

                If aOLEDBDataTable.Rows.Count > 0 Then
                    Valid = False
                    ErrorProvider1.SetError(txtJobName, "Job Name already exists.")
                End If
            End If
        End If

        '07/01/2008 - Verify job name not blank
        If IsBlank(txtJobName.Text) Then
            ' Runs in every form mode, so on Edit this is the only check that can fail.
            Valid = False
            ErrorProvider1.SetError(txtJobName, "Job Name is required.")
        End If
        ' True only if none of the checks above failed. The ErrorProvider1 markers set in this
        ' pass remain on their controls after the function returns.
        Return Valid
    End Function

    ''' <summary>
    ''' When the user switches tabs, selects the text of a key field on the new tab. On the first
    ''' tab, Add mode picks the project name and Edit mode the lot number. Tab 5 focuses the
    ''' loan-type combo instead, and any other index does nothing.
    ''' </summary>
    Private Sub UiTab1_SelectedTabChanged(ByVal sender As System.Object, ByVal e As Janus.Windows.UI.Tab.TabEventArgs) Handles UiTab1.SelectedTabChanged
        '04/19/2006 - Add code to select all text when tab is changed.
        Select Case UiTab1.SelectedIndex
            ' SelectedIndex is an Integer; VB converts these string cases so the comparison works.
            Case "0"
                If FormMode = "Add" Then
                    Me.txtProjName.SelectAll()
                Else
                    Me.txtLotNo.SelectAll()
                End If
            Case "1"
                Me.txtAddress1.SelectAll()
            Case "2"
                Me.txtSuprJobSupr.SelectAll()
            Case "3"
                Me.txtMaintTotBilled.SelectAll()
            Case "4"
                Me.txtClosListPrice.SelectAll()
            Case "5"
                Me.cboJTDLoanType.Focus()
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Setting DialogResult gives a caller that used ShowDialog the Cancel result; Close then ends
    ''' the form.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        '10/22/2007 - Add code to handle cancel
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each double-click handler selects its field's whole contents so typing replaces it. Each one
    ''' is bound to a single control through its Handles clause.
    ''' </summary>
    Private Sub txtLotNo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLotNo.DoubleClick
        '04/19/2006 - Add code to select all text when double clicked
        Me.txtLotNo.SelectAll()
    End Sub

    Private Sub txtJobName_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJobName.DoubleClick
        '04/19/2006 - Add code to select all text when double clicked
        Me.txtJobName.SelectAll()
    End Sub

    Private Sub txtJobDesc_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJobDesc.DoubleClick
        '04/19/2006 - Add code to select all text when double clicked
        Me.txtJobDesc.SelectAll()
    End Sub

    Private Sub txtJobType_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJobType.DoubleClick
        '04/19/2006 - Add code to select all text when double clicked
        Me.txtJobType.SelectAll()
    End Sub

    Private Sub txtFloorPlan_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFloorPlan.DoubleClick
        '04/19/2006 - Add code to select all text when double clicked
        Me.txtFloorPlan.SelectAll()
    End Sub

    Private Sub txtFoundation_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFoundation.DoubleClick
        '04/19/2006 - Add code to select all text when double clicked
        Me.txtFoundation.SelectAll()
    End Sub

    Private Sub txtElevation_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtElevation.DoubleClick
        '04/19/2006 - Add code to select all text when double clicked
        Me.txtElevation.SelectAll()
    End Sub

    Private Sub txtAddress1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddress1.DoubleClick
        '04/19/2006 - Add code to select all text when double clicked
        Me.txtAddress1.SelectAll()
    End Sub

    Private Sub txtAddress2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddress2.DoubleClick
        '04/19/2006 - Add code to select all text when double clicked
        Me.txtAddress2.SelectAll()
    End Sub

    Private Sub txtAddress3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddress3.DoubleClick
        '04/19/2006 - Add code to select all text when double clicked
        Me.txtAddress3.SelectAll()
    End Sub

    Private Sub txtAddrCity_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddrCity.DoubleClick
        '04/19/2006 - Add code to select all text when double clicked
        Me.txtAddrCity.SelectAll()
    End Sub

    Private Sub txtAddrZip_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddrZip.DoubleClick
        '04/19/2006 - Add code to select all text when double clicked
        Me.txtAddrZip.SelectAll()
    End Sub

    Private Sub txtAddrPrimary_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddrPrimary.DoubleClick
        '04/19/2006 - Add code to select all text when double clicked
        Me.txtAddrPrimary.SelectAll()
    End Sub

    Private Sub txtAddrSecondary_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddrSecondary.DoubleClick
        '04/19/2006 - Add code to select all text when double clicked
        Me.txtAddrSecondary.SelectAll()
    End Sub

    Private Sub txtAddrPhone_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddrPhone.DoubleClick
        '04/19/2006 - Add code to select all text when double clicked
        Me.txtAddrPhone.SelectAll()
    End Sub

    Private Sub txtAddrFax_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddrFax.DoubleClick
        '04/19/2006 - Add code to select all text when double clicked
        Me.txtAddrFax.SelectAll()
    End Sub

    ''' <summary>
    ''' Supervisor-tab fields get the same whole-text selection on double-click as the address
    ''' fields above.
    ''' </summary>
    Private Sub txtSuprJobSupr_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSuprJobSupr.DoubleClick
        '04/19/2006 - Add code to select all text when double clicked
        Me.txtSuprJobSupr.SelectAll()
    End Sub

    Private Sub txtSuprSuprInit_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSuprSuprInit.DoubleClick
        '04/19/2006 - Add code to select all text when double clicked
        Me.txtSuprSuprInit.SelectAll()
    End Sub

    Private Sub txtSuprProjMgr_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSuprProjMgr.DoubleClick
        '04/19/2006 - Add code to select all text when double clicked
        Me.txtSuprProjMgr.SelectAll()
    End Sub

    Private Sub txtSuprProjMgrInit_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSuprProjMgrInit.DoubleClick
        '04/19/2006 - Add code to select all text when double clicked
        Me.txtSuprProjMgrInit.SelectAll()
    End Sub

    Private Sub txtSuprPermitNo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSuprPermitNo.DoubleClick
        '04/19/2006 - Add code to select all text when double clicked
        Me.txtSuprPermitNo.SelectAll()
    End Sub

    Private Sub txtMaintComments_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMaintComments.DoubleClick
        '04/19/2006 - Add code to select all text when double clicked
        Me.txtMaintComments.SelectAll()
    End Sub

    Private Sub txtClosRealtor_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClosRealtor.DoubleClick
        '04/19/2006 - Add code to select all text when double clicked
        Me.txtClosRealtor.SelectAll()
    End Sub

    Private Sub txtClosEM_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClosEM.DoubleClick
        '04/19/2006 - Add code to select all text when double clicked
        Me.txtClosEM.SelectAll()
    End Sub

    Private Sub txtClosLender_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClosLender.DoubleClick
        '04/19/2006 - Add code to select all text when double clicked
        Me.txtClosLender.SelectAll()
    End Sub

    Private Sub txtClosLoanType_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClosLoanType.DoubleClick
        '04/19/2006 - Add code to select all text when double clicked
        Me.txtClosLoanType.SelectAll()
    End Sub

    Private Sub txtClosAtty_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClosAtty.DoubleClick
        '04/19/2006 - Add code to select all text when double clicked
        Me.txtClosAtty.SelectAll()
    End Sub

    Private Sub txtClosTermReason_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClosTermReason.DoubleClick
        '04/19/2006 - Add code to select all text when double clicked
        Me.txtClosTermReason.SelectAll()
    End Sub

    Private Sub txtClosComments_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClosComments.DoubleClick
        '04/19/2006 - Add code to select all text when double clicked
        Me.txtClosComments.SelectAll()
    End Sub

    ''' <summary>
    ''' Recomputes draw balance and percent drawn from the loan amount and draws to date. Example: a
    ''' loan of 200,000 with draws of 50,000 gives a balance of 150,000 and 25 percent drawn.
    ''' </summary>
    Private Sub txtJTDLoanAmt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJTDLoanAmt.LostFocus
        'Dec 25,2008 Compute pct drawn when loan amount lost focus
        txtJTDDrawBal.Value = txtJTDLoanAmt.Value - txtJTDDrawsToDate.Value
        txtJTDDrawBal.Value = txtJTDLoanAmt.Value - txtJTDDrawsToDate.Value

        ' Requiring a positive loan avoids dividing by zero; a zero or negative loan shows 0
        ' percent.
        If txtJTDLoanAmt.Value > 0 Then
            txtJTDPctDrawn.Value = (txtJTDDrawsToDate.Value / txtJTDLoanAmt.Value) * 100
        Else
            txtJTDPctDrawn.Value = 0
        End If

        If txtJTDLoanAmt.Value > 0 Then
            txtJTDPctDrawn.Value = (txtJTDDrawsToDate.Value / txtJTDLoanAmt.Value) * 100
        Else
            txtJTDPctDrawn.Value = 0
        End If
    End Sub

    ''' <summary>
    ''' Same calculation as the LostFocus handler, run on each text change so the balance and
    ''' percent follow the loan amount while it is being typed.
    ''' </summary>
    Private Sub txtJTDLoanAmt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJTDLoanAmt.TextChanged
        'Dec 25,2008 Compute pct drawn when loan amount changed -obtain correct display
        txtJTDDrawBal.Value = txtJTDLoanAmt.Value - txtJTDDrawsToDate.Value
        txtJTDDrawBal.Value = txtJTDLoanAmt.Value - txtJTDDrawsToDate.Value

        If txtJTDLoanAmt.Value > 0 Then
            txtJTDPctDrawn.Value = (txtJTDDrawsToDate.Value / txtJTDLoanAmt.Value) * 100
        Else
            txtJTDPctDrawn.Value = 0
        End If

        If txtJTDLoanAmt.Value > 0 Then
            txtJTDPctDrawn.Value = (txtJTDDrawsToDate.Value / txtJTDLoanAmt.Value) * 100
        Else
            txtJTDPctDrawn.Value = 0
        End If
    End Sub

    ''' <summary>
    ''' Besides balance and percent drawn, also sets cash required to costs minus draws to date.
    ''' Example: costs of 80,000 and draws of 50,000 give 30,000 cash required.
    ''' </summary>
    Private Sub txtJTDDrawsToDate_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJTDDrawsToDate.LostFocus
        txtJTDCashReq.Value = txtJTDCosts.Value - txtJTDDrawsToDate.Value
        txtJTDDrawBal.Value = txtJTDLoanAmt.Value - txtJTDDrawsToDate.Value

        If txtJTDLoanAmt.Value > 0 Then
            txtJTDPctDrawn.Value = (txtJTDDrawsToDate.Value / txtJTDLoanAmt.Value) * 100
        Else
            txtJTDPctDrawn.Value = 0
        End If

        ' A positive cash requirement, meaning costs exceed draws, is shown in red; zero or
        ' negative is shown in black.
        If txtJTDCashReq.Value > 0 Then
            txtJTDCashReq.ForeColor = Color.Red
        Else
            txtJTDCashReq.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Repeats the LostFocus calculation on every text change, so all derived figures stay current
    ''' while draws to date is being edited.
    ''' </summary>
    Private Sub txtJTDDrawsToDate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJTDDrawsToDate.TextChanged
        txtJTDCashReq.Value = txtJTDCosts.Value - txtJTDDrawsToDate.Value
        txtJTDDrawBal.Value = txtJTDLoanAmt.Value - txtJTDDrawsToDate.Value

        If txtJTDLoanAmt.Value > 0 Then
            txtJTDPctDrawn.Value = (txtJTDDrawsToDate.Value / txtJTDLoanAmt.Value) * 100
        Else
            txtJTDPctDrawn.Value = 0
        End If

        If txtJTDCashReq.Value > 0 Then
            txtJTDCashReq.ForeColor = Color.Red
        Else
            txtJTDCashReq.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' F5 opens the project lookup for this text box. After the modal dialog returns, this form is
    ''' brought forward and focus moves to the job number.
    ''' </summary>
    Private Sub txtProjNo_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtProjNo.KeyDown
        If e.KeyCode = Keys.F5 Then
            ' DestinationField must be set before ShowDialog so the lookup knows which control to
            ' fill.
            frmJCProjectLookup.DestinationField = sender
            frmJCProjectLookup.ShowDialog()
            Me.BringToFront()
            txtJobNo.Select()
        End If
    End Sub

    ''' <summary>
    ''' Shows the matching project name, or a red invalid message, beside the number as it is typed.
    ''' </summary>
    Private Sub txtProjNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtProjNo.TextChanged
        Me.Cursor = Cursors.WaitCursor
        ' Blank text leaves txtProjName unchanged.
        If Not IsBlank(txtProjNo.Text) Then
            'Verify valid Project
            Dim projectNumberRow As CometDatabaseDataSet.JCPRJRow = Nothing
            Try
                ' CByte accepts only values in the Byte range 0–255. Non-numeric text throws
                ' InvalidCastException and larger numbers throw OverflowException; both are
                ' swallowed, which leaves the row as Nothing so the invalid message is shown.
                projectNumberRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(CByte(txtProjNo.Text))
            Catch ex As InvalidCastException
            Catch ex As OverflowException
            End Try
            If projectNumberRow IsNot Nothing Then
                txtProjName.Text = projectNumberRow.PrjName
                txtProjName.ForeColor = Color.Black
            Else
                txtProjName.Text = "Invalid project number"
                txtProjName.ForeColor = Color.Red
            End If
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Reloads the phase list from JCSPH each time the list is about to drop down, so phases added
    ''' elsewhere appear without reopening the form.
    ''' </summary>
    Private Sub cboCostPhaseList_DroppingDown(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cboCostPhaseList.DroppingDown
        Dim sSQL As String
        Dim aOleDbDataAdapter As OleDbDataAdapter
        Dim aOLEDBDataTable As DataTable

        'Create a local connection to the company db and get the list of phases in the JCSPH table
        sSQL = "SELECT DISTINCT SPhID FROM JCSPH ORDER BY SPhID ASC"
        aOleDbDataAdapter = New OleDbDataAdapter(sSQL, frmMain.g_CompanyConnection)
        aOLEDBDataTable = New DataTable
        aOleDbDataAdapter.Fill(aOLEDBDataTable)

        ' The new table replaces the previous DataSource. Display and value both bind to SPhID, so
        ' the selected value is the phase ID itself.
        cboCostPhaseList.DataSource = aOLEDBDataTable
        cboCostPhaseList.DisplayMember = "SPhID"
        cboCostPhaseList.ValueMember = "SPhID"
    End Sub

    ''' <summary>
    ''' Turns a negative square-footage entry positive, e.g. -1200 becomes 1200. Zero and positive
    ''' entries are left unchanged.
    ''' </summary>
    Private Sub txtSqFt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSqFt.LostFocus
        '06/06/2011 - added logic to validate the sq ft. entry is positive - this corrects problem in JSJOBS conversion
        If CDbl(txtSqFt.Text) < 0 Then
            ' Assigning the Double to Text relies on VB's implicit conversion back to a string.
            txtSqFt.Text = CDbl(txtSqFt.Text) * -1
        End If
    End Sub

    ''' <summary>
    ''' These GotFocus handlers select a field's whole entry however it is entered, including by
    ''' Tab, matching the double-click handlers above.
    ''' </summary>
    Private Sub txtLotNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLotNo.GotFocus
        txtLotNo.SelectAll()
    End Sub

    Private Sub txtJobName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJobName.GotFocus
        txtJobName.SelectAll()
    End Sub

    Private Sub txtJobDesc_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJobDesc.GotFocus
        txtJobDesc.SelectAll()
    End Sub

    Private Sub txtJobType_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJobType.GotFocus
        txtJobType.SelectAll()
    End Sub

    Private Sub txtFloorPlan_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFloorPlan.GotFocus
        txtFloorPlan.SelectAll()
    End Sub

    Private Sub txtFoundation_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFoundation.GotFocus
        txtFoundation.SelectAll()
    End Sub

    Private Sub txtElevation_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtElevation.GotFocus
        txtElevation.SelectAll()
    End Sub

    Private Sub txtAddress1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddress1.GotFocus
        txtAddress1.SelectAll()
    End Sub

    Private Sub txtAddress2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddress2.GotFocus
        txtAddress2.SelectAll()
    End Sub

    Private Sub txtAddress3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddress3.GotFocus
        txtAddress3.SelectAll()
    End Sub

    Private Sub txtAddrCity_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddrCity.GotFocus
        txtAddrCity.SelectAll()
    End Sub

    Private Sub txtAddrZip_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddrZip.GotFocus
        txtAddrZip.SelectAll()
    End Sub

    Private Sub txtAddrPrimary_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddrPrimary.GotFocus
        txtAddrPrimary.SelectAll()
    End Sub

    Private Sub txtAddrSecondary_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddrSecondary.GotFocus
        txtAddrSecondary.SelectAll()
    End Sub

    Private Sub txtAddrPhone_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddrPhone.GotFocus
        txtAddrPhone.SelectAll()
    End Sub

    Private Sub txtAddrFax_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddrFax.GotFocus
        txtAddrFax.SelectAll()
    End Sub

    ''' <summary>
    ''' Supervisor and maintenance fields follow the same select-on-focus pattern as the job and
    ''' address fields.
    ''' </summary>
    Private Sub txtSuprJobSupr_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSuprJobSupr.GotFocus
        txtSuprJobSupr.SelectAll()
    End Sub

    Private Sub txtSuprSuprInit_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSuprSuprInit.GotFocus
        txtSuprSuprInit.SelectAll()
    End Sub

    Private Sub txtSuprProjMgr_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSuprProjMgr.GotFocus
        txtSuprProjMgr.SelectAll()
    End Sub

    Private Sub txtSuprProjMgrInit_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSuprProjMgrInit.GotFocus
        txtSuprProjMgrInit.SelectAll()
    End Sub

    Private Sub txtSuprPermitNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSuprPermitNo.GotFocus
        txtSuprPermitNo.SelectAll()
    End Sub

    Private Sub txtMaintComments_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMaintComments.GotFocus
        txtMaintComments.SelectAll()
    End Sub

    Private Sub txtClosRealtor_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClosRealtor.GotFocus
        txtClosRealtor.SelectAll()
    End Sub

    Private Sub txtClosEM_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClosEM.GotFocus
        txtClosEM.SelectAll()
    End Sub

    Private Sub txtClosLender_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClosLender.GotFocus
        txtClosLender.SelectAll()
    End Sub

    Private Sub txtClosLoanType_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClosLoanType.GotFocus
        txtClosLoanType.SelectAll()
    End Sub

    Private Sub txtClosAtty_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClosAtty.GotFocus
        txtClosAtty.SelectAll()
    End Sub

    Private Sub txtClosTermReason_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClosTermReason.GotFocus
        txtClosTermReason.SelectAll()
    End Sub

    Private Sub txtClosComments_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClosComments.GotFocus
        txtClosComments.SelectAll()
    End Sub

    ''' <summary>
    ''' A negative percentage is flipped positive, e.g. -40 becomes 40. A value over 100 is flagged
    ''' and selected for retyping but left unchanged.
    ''' </summary>
    Private Sub txtMaintPctComp_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMaintPctComp.LostFocus
        If CDbl(txtMaintPctComp.Text) < 0 Then
            txtMaintPctComp.Text = CDbl(txtMaintPctComp.Text) * -1
        ElseIf CDbl(txtMaintPctComp.Text) > 100 Then
            ErrorProvider1.SetError(txtMaintPctComp, "Percentage Complete cannot be over 100%.")
            txtMaintPctComp.SelectAll()
        Else
            ' Clear removes every error on ErrorProvider1, not only this field's, so markers left
            ' by ValidateForm disappear as well.
            ErrorProvider1.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Limits the county drop-down rows to those whose StateNo equals the chosen state's value.
    ''' </summary>
    Private Sub cboAddrState_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAddrState.ValueChanged
        Dim col1 As GridEXColumn = cboAddrCounty.DropDownList.Columns("StateNo")
        Dim myFilter1 As GridEXFilterCondition = New GridEXFilterCondition(col1, ConditionOperator.Equal, cboAddrState.Value)

        cboAddrCounty.DropDownList.ApplyFilter(myFilter1)
    End Sub

    ''' <summary>
    ''' Shared picture-box handler. The clicked box's Tag holds the name of the control that should
    ''' receive the project, and Find searches for it through all nested controls on the form.
    ''' </summary>
    Private Sub picProjLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picProjLookup.Click
        Dim pic As PictureBox
        pic = sender

        ' Find returns an array and the first match is used, so the Tag must name an existing
        ' control.
        frmJCProjectLookup.DestinationField = Me.Controls.Find(pic.Tag, True)(0)
        frmJCProjectLookup.ShowDialog()
        Me.BringToFront()
        txtJobNo.Select()

    End Sub

    ''' <summary>
    ''' Total contract is the original contract plus change orders, e.g. 250,000 plus 12,500 gives
    ''' 262,500. It is recalculated here when the original contract field loses focus.
    ''' </summary>
    Private Sub txtClosOrigContract_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClosOrigContract.LostFocus
        '07/21/08 - Add code to compute the total contract amt when the orig contract or change orders are modified.
        txtClosTotContract.Value = txtClosOrigContract.Value + txtClosChgOrd.Value
    End Sub

End Class
