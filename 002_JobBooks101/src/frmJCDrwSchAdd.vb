' Lets the user start a loan draw schedule for a project and job by copying the phases of a chosen
' draw template. On load, the form fills the template and lender combos and caches the project and
' job tables from the main form's shared dataset. The project and job boxes resolve their names
' from those cached tables, through lookup dialogs or on leaving the field. OK first validates,
' then writes one JCDrwHeader row and then one JCDrwDetail row per template phase. Each table is
' pushed to the database before the next step runs.
Option Strict Off
Option Explicit On 

Imports Janus.Windows
Imports System.Data.Oledb

''' <summary>
''' Runs as a dialog: callers read DialogResult, which is OK only after both header and detail saves
''' succeed.
''' </summary>
Public Class frmJCDrwSchAdd
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the distinct template IDs and is the DataSource of cboTemplate, so it must stay alive
    ''' while the form is open.
    ''' </summary>
    Private PhaseTemplatesDataTable As New DataTable
    ''' <summary>
    ''' Reused on every OK press; OleDb Fill appends rows, so it must be cleared before each reload.
    ''' </summary>
    Private DrawTemplatePhasesDataTable As New DataTable
    ''' <summary>
    ''' Set by AddDrawHeaderRecord and AddDrawDetailRecords when a step fails, and read by
    ''' btnOK_Click to stop the remaining steps.
    ''' </summary>
    Private m_blnSaveFailed As Boolean

    ''' <summary>
    ''' Templates are checked first, because a schedule cannot be built without one; the form closes
    ''' before any dataset filling happens.
    ''' </summary>
    Private Sub frmJCDrwSchAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Cursor = Cursors.WaitCursor

        gfn_EnterTab(Me)

        Call GetListOfPhaseTemplates()

        If PhaseTemplatesDataTable.Rows.Count = 0 Then
            MsgBox("There are no Draw Schedule Templates.  Cannot add a schedule.", MsgBoxStyle.DefaultButton1 + MsgBoxStyle.Information, "Phase Templates")
            Me.Close()
            Exit Sub
        End If

        Call ClearFormControls(Me)
        ErrorProvider1.Clear()

        ' JCDES and JCPRJ are filled only when empty, so rows already loaded into frmMain's
        ' dataset are reused by later openings of this form.
        If frmMain.CometDataSet.JCDES.Rows.Count = 0 Then
            daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
        End If

        If frmMain.CometDataSet.JCPRJ.Rows.Count = 0 Then
            daJCPRJAdapter.Fill(frmMain.CometDataSet.JCPRJ)
        End If

        ' Lenders are refilled on every load before cboLender is bound to the JCDrLndr table.
        daJCDrLndrAdapter.Fill(frmMain.CometDataSet.JCDrLndr)
        cboLender.SetDataBinding(frmMain.CometDataSet, "JCDrLndr")

        txtProject.Select()

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' DISTINCT returns one row per template even though each template has a row per phase; for
    ''' example, 5 phase rows for one DrwID give one combo entry.
    ''' </summary>
    Private Sub GetListOfPhaseTemplates()
        ' --------------------------------------------------------------------------------
        ' Bind data to combo box
        ' --------------------------------------------------------------------------------
        Dim sSelStmt As String = "SELECT DISTINCT DrwID FROM JCDrwTemplate ORDER BY DrwID ASC"
        Dim cmdSel As New OleDbDataAdapter(sSelStmt, frmMain.g_CompanyConnection)
        cmdSel.Fill(PhaseTemplatesDataTable)

        ' DisplayMember and ValueMember are the same column, so cboTemplate.Text is the template
        ' ID that GetDrawTemplatePhases filters on.
        cboTemplate.DataSource = PhaseTemplatesDataTable
        cboTemplate.DisplayMember = "DrwID"
        cboTemplate.ValueMember = "DrwID"

    End Sub

    ''' <summary>
    ''' Loads the phases of the template whose ID is shown in cboTemplate, ordered by phase ID, for
    ''' AddDrawDetailRecords to copy.
    ''' </summary>
    Private Sub GetDrawTemplatePhases()
        ' --------------------------------------------------------------------------------
        ' Get phases from selected phase template
        ' --------------------------------------------------------------------------------
        Dim sSelStmt As String = "SELECT DrwPhaseID,DrwPhase,DrwPercent FROM JCDrwTemplate WHERE DrwID = ? ORDER BY DrwPhaseID ASC"
        Dim cmdSel As New OleDbDataAdapter(sSelStmt, frmMain.g_CompanyConnection)
        ' OleDb binds ? placeholders by position, not by name, so the order of added parameters is
        ' what matters.
        cmdSel.SelectCommand.Parameters.AddWithValue("@DrwID", cboTemplate.Text)
        cmdSel.Fill(DrawTemplatePhasesDataTable)

    End Sub


#Region " txtProject "

    ''' <summary>
    ''' Setting DialogResult on a modally shown form closes it without saving anything.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub txtProject_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProject.DoubleClick
        txtProject.SelectAll()
    End Sub

    Private Sub txtProject_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProject.GotFocus
        txtProject.SelectAll()
    End Sub

    Private Sub txtProject_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtProject.KeyDown
        If e.KeyCode = Keys.F5 Then
            ' The lookup dialog receives this text box as its destination; after it closes,
            ' txtProject.Text is used to find the project name.
            frmJCProjectLookup.DestinationField = sender
            frmJCProjectLookup.ShowDialog()

            If (txtProject.Text <> 0) Or txtProject.Text <> "" Then

                Dim drPRJROW As CometDatabaseDataSet.JCPRJRow
                ' The name is taken from the cached JCPRJ table only; when no row matches,
                ' txtProjectName keeps whatever it held before.
                drPRJROW = frmMain.CometDataSet.JCPRJ.FindByPrjNo(txtProject.Text)
                If Not drPRJROW Is Nothing Then

                    txtProjectName.Text = drPRJROW.PrjName

                End If
            End If

            Me.BringToFront()
            txtJob.Select()
        End If
    End Sub

    Private Sub picProjLookup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picProjLookup.Click
        Dim oPic As PictureBox
        oPic = sender

        ' --------------------------------------------------------------------------------
        ' Launch Proj lookup and set destination field
        ' --------------------------------------------------------------------------------

        ' Get the picture box control that fired the event
        ' The control's Tag property holds the receiving text box control name
        frmJCProjectLookup.DestinationField = Me.Controls.Find(oPic.Tag, True)(0)

        ' The lookup target comes from the picture box's Tag; Controls.Find searches nested
        ' controls, and indexing the result throws if no control has that name.
        frmJCProjectLookup.ShowDialog()

        If (txtProject.Text <> 0) Or txtProject.Text <> "" Then

            Dim drPRJROW As CometDatabaseDataSet.JCPRJRow
            drPRJROW = frmMain.CometDataSet.JCPRJ.FindByPrjNo(txtProject.Text)
            If Not drPRJROW Is Nothing Then

                txtProjectName.Text = drPRJROW.PrjName

            End If
        End If

        Me.BringToFront()
        txtJob.Select()

    End Sub

    Private Sub txtProject_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProject.LostFocus

        ' An empty box is set to 0 so FindByPrjNo gets a number; a project number of 0 normally
        ' finds no row, and the name box is left unchanged.
        If txtProject.Text = "" Then txtProject.Value = 0

        Dim drPRJROW As CometDatabaseDataSet.JCPRJRow
        drPRJROW = frmMain.CometDataSet.JCPRJ.FindByPrjNo(txtProject.Value)
        If Not drPRJROW Is Nothing Then

            txtProjectName.Text = drPRJROW.PrjName

        End If

    End Sub

#End Region

#Region " txtJob "

    Private Sub txtJob_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJob.DoubleClick
        txtJob.SelectAll()
    End Sub

    Private Sub txtJob_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJob.GotFocus
        txtJob.SelectAll()
    End Sub

    Private Sub txtJob_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtJob.KeyDown
        If e.KeyCode = Keys.F5 Then

            ' --------------------------------------------------------------------------------
            ' Launch job lookup and set destination field
            ' --------------------------------------------------------------------------------

            If IsBlank(txtProject.Text) OrElse txtProject.Text = 0 Then
                ' Job lookup is refused without a project, because the job dialog is opened for
                ' that project's number.
                ErrorProvider1.SetError(txtProjectName, "Project Number is required for job lookup.")
                txtProject.Focus()

                Exit Sub
            End If

            frmJCJobLookup.DestinationField = sender
            ' Opens the job lookup for the current project number; afterwards, the job name is
            ' read from cached JCDES by the project and job pair.
            frmJCJobLookup.ShowDialog(txtProject.Text)

            If ((txtProject.Text <> 0) Or txtProject.Text <> "") And ((txtJob.Text <> 0) Or txtJob.Text = "") Then

                Dim drDESROW As CometDatabaseDataSet.JCDESRow
                drDESROW = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(txtProject.Text, txtJob.Text)
                If Not drDESROW Is Nothing Then

                    txtJobName.Text = drDESROW.DesName

                End If
            End If

            Me.BringToFront()
            cboTemplate.Select()

        End If
    End Sub

    Private Sub picJobLookup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picJobLookup.Click

        ' --------------------------------------------------------------------------------
        ' Launch job lookup and set destination field
        ' --------------------------------------------------------------------------------

        If IsBlank(txtProject.Text) OrElse txtProject.Text = 0 Then
            ErrorProvider1.SetError(txtProjectName, "Project Number is required for job lookup.")
            txtProject.Focus()

            Exit Sub
        End If

        Dim oPic As PictureBox
        oPic = sender

        ' Get the picture box control that fired the event
        ' The control's Tag property holds the receiving text box control name
        frmJCJobLookup.DestinationField = Me.Controls.Find(oPic.Tag, True)(0)

        ' Uses the same project gate and Tag-based destination as the project lookup picture box.
        frmJCJobLookup.ShowDialog(txtProject.Text)

        If ((txtProject.Text <> 0) Or txtProject.Text <> "") And ((txtJob.Text <> 0) Or txtJob.Text = "") Then

            Dim drDESROW As CometDatabaseDataSet.JCDESRow
            drDESROW = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(txtProject.Text, txtJob.Text)
            If Not drDESROW Is Nothing Then

                txtJobName.Text = drDESROW.DesName

            End If
        End If

        Me.BringToFront()
        cboTemplate.Select()

    End Sub

    Private Sub txtJob_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJob.LostFocus

        ' Blank job text becomes 0 before the lookup; the name is filled only when the project and
        ' job pair exists in JCDES.
        If txtJob.Text = "" Then txtJob.Value = 0

        Dim drDESROW As CometDatabaseDataSet.JCDESRow
        drDESROW = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(txtProject.Value, txtJob.Value)
        If Not drDESROW Is Nothing Then

            txtJobName.Text = drDESROW.DesName

        End If

    End Sub

#End Region


    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' ValidateForm returns a Boolean boxed as Object, so this comparison relies on Option
        ' Strict Off.
        If ValidateForm() = True Then
            ' Reset on each attempt, so a failure from an earlier press does not block a retry.
            m_blnSaveFailed = False
            ' Without this clear, a second press would append the template's phases again and
            ' create duplicate detail rows.
            DrawTemplatePhasesDataTable.Clear()
            GetDrawTemplatePhases()
            ' The header is written and saved first; if it fails, no detail rows are created.
            AddDrawHeaderRecord()
            If m_blnSaveFailed Then Exit Sub
            ' For example, a template with 4 phases yields one header with draw number 1 and 4
            ' detail rows.
            AddDrawDetailRecords()
            If m_blnSaveFailed Then Exit Sub

            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Every check runs even after one fails, so the user sees the result of the last check that
    ''' set an error. Focus ends on the last failing control in check order; for example, a missing
    ''' lender wins over a missing template.
    ''' </summary>
    Private Function ValidateForm() As Object

        Dim m_bln As Boolean = True

        ' --------------------------------------------------------------------------------
        ' Make sure the required fields are not blank
        ' --------------------------------------------------------------------------------
        If IsBlank(txtProject.Text) Or txtProject.Text = 0 Then
            m_bln = False
            ErrorProvider1.SetError(txtProjectName, "Project Number is required.")
            txtProject.Focus()
        End If

        Dim drPRJROW As CometDatabaseDataSet.JCPRJRow
        drPRJROW = frmMain.CometDataSet.JCPRJ.FindByPrjNo(txtProject.Text)
        If drPRJROW Is Nothing Then
            ErrorProvider1.SetError(txtProjectName, "Invalid Project Number.")
            m_bln = False
            txtProject.Focus()
        Else
            ErrorProvider1.Clear()
        End If

        If IsBlank(txtJob.Text) Or txtJob.Text = 0 Then
            m_bln = False
            ErrorProvider1.SetError(txtJobName, "Job Number is required.")
            txtJob.Focus()
        Else
            ErrorProvider1.Clear()
        End If

        Dim drDESROW As CometDatabaseDataSet.JCDESRow
        drDESROW = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(txtProject.Text, txtJob.Text)
        If drDESROW Is Nothing Then
            ErrorProvider1.SetError(txtJobName, "Invalid Job Number.")
            m_bln = False
            txtJob.Focus()
        Else
            ErrorProvider1.Clear()
        End If

        Dim drHDRROW As CometDatabaseDataSet.JCDrwHeaderRow
        ' Only one draw schedule per project and job is allowed; the check sees only the rows held
        ' in frmMain's JCDrwHeader table.
        drHDRROW = frmMain.CometDataSet.JCDrwHeader.FindByHdrProjNoHdrJobNo(txtProject.Text, txtJob.Text)
        If Not drHDRROW Is Nothing Then
            ErrorProvider1.SetError(txtJobName, "Draw already exists for this Project/Job.")
            m_bln = False
            txtJob.Focus()
        End If

        ' An empty Text means no template is chosen, and GetDrawTemplatePhases would then filter
        ' on an empty ID.
        If cboTemplate.Text = String.Empty Then
            ErrorProvider1.SetError(cboTemplate, "Please select a draw schedule template.")
            m_bln = False
            cboTemplate.Focus()
        End If

        ' The lender's Value, not its Text, is what AddDrawHeaderRecord stores in HdrLender.
        If cboLender.Text = String.Empty Then
            ErrorProvider1.SetError(cboLender, "Please select a lender.")
            m_bln = False
            cboLender.Focus()
        End If

        Return m_bln

    End Function

    Private Sub AddDrawHeaderRecord()

        ' --------------------------------------------------------------------------------
        ' Add JCDrwHeader record
        ' --------------------------------------------------------------------------------

        Dim drDrwHeaderRow As DataRow = frmMain.CometDataSet.JCDrwHeader.NewRow
        ' New schedules always start at draw number 1, not printed and not posted, with no posted
        ' date.
        drDrwHeaderRow.BeginEdit()
        drDrwHeaderRow("HdrProjNo") = txtProject.Text
        drDrwHeaderRow("HdrJobNo") = txtJob.Text
        drDrwHeaderRow("HdrDrawNo") = 1
        drDrwHeaderRow("HdrLender") = cboLender.Value
        drDrwHeaderRow("HdrLoanNo") = txtLoanNo.Text
        drDrwHeaderRow("HdrPrinted") = False
        drDrwHeaderRow("HdrPosted") = False
        drDrwHeaderRow("HdrPostedDate") = DBNull.Value
        drDrwHeaderRow.EndEdit()

        Try
            ' Rows.Add enforces the dataset table's constraints, such as its key, before anything
            ' reaches the database.
            frmMain.CometDataSet.JCDrwHeader.Rows.Add(drDrwHeaderRow)

        Catch ex As Exception
            MsgBox("Add draw header record failed with error: " & ex.Message, MsgBoxStyle.ApplicationModal + MsgBoxStyle.OkOnly, "Add Draw Schedule")
            m_blnSaveFailed = True
            Exit Sub
        End Try

        Try
            ' Update sends the added row as an INSERT; AcceptChanges then marks it unchanged so
            ' later updates do not resend it.
            daJCDrwHeaderAdapter.Update(frmMain.CometDataSet.JCDrwHeader)
            frmMain.CometDataSet.JCDrwHeader.AcceptChanges()

        Catch ex As Exception
            MsgBox("Add draw header record failed with error: " & ex.Message, MsgBoxStyle.ApplicationModal + MsgBoxStyle.OkOnly, "Add Draw Schedule")
            ' On an added row, RejectChanges takes it back out of the table, so the cached header
            ' table matches the database again.
            drDrwHeaderRow.RejectChanges()
            m_blnSaveFailed = True

        End Try

    End Sub

    Private Sub AddDrawDetailRecords()

        ' --------------------------------------------------------------------------------
        ' Add JCDrwDetail records
        ' --------------------------------------------------------------------------------
        Dim iCount As Integer = DrawTemplatePhasesDataTable.Rows.Count
        Dim iDRowIndex As Integer

        ' With a template that has no phases, the loop adds nothing; Update then has nothing to
        ' send, and the save still counts as successful.
        For iDRowIndex = 0 To iCount - 1
            Dim DrwDtlRecord As DataRow = frmMain.CometDataSet.JCDrwDetail.NewRow()

            DrwDtlRecord.BeginEdit()
            DrwDtlRecord("DtlPrjNo") = txtProject.Text
            DrwDtlRecord("DtlJobNo") = txtJob.Text
            ' Phase ID, name and percent are copied from the template row as strings, and the
            ' row's columns convert them on assignment.
            DrwDtlRecord("DtlPhaseID") = DrawTemplatePhasesDataTable.Rows(iDRowIndex)("DrwPhaseID").ToString
            DrwDtlRecord("DtlPhase") = DrawTemplatePhasesDataTable.Rows(iDRowIndex)("DrwPhase").ToString
            DrwDtlRecord("DtlPercent") = DrawTemplatePhasesDataTable.Rows(iDRowIndex)("DrwPercent").ToString
            ' All twelve draw amount columns start at zero; the draws are entered later against
            ' this schedule.
            DrwDtlRecord("DtlDraw01") = 0.0
            DrwDtlRecord("DtlDraw02") = 0.0
            DrwDtlRecord("DtlDraw03") = 0.0
            DrwDtlRecord("DtlDraw04") = 0.0
            DrwDtlRecord("DtlDraw05") = 0.0
            DrwDtlRecord("DtlDraw06") = 0.0
            DrwDtlRecord("DtlDraw07") = 0.0
            DrwDtlRecord("DtlDraw08") = 0.0
            DrwDtlRecord("DtlDraw09") = 0.0
            DrwDtlRecord("DtlDraw10") = 0.0
            DrwDtlRecord("DtlDraw11") = 0.0
            DrwDtlRecord("DtlDraw12") = 0.0
            DrwDtlRecord.EndEdit()

            Try
                frmMain.CometDataSet.JCDrwDetail.Rows.Add(DrwDtlRecord)

            Catch ex As Exception
                MsgBox("Add draw details record failed with error: " & ex.Message, MsgBoxStyle.ApplicationModal + MsgBoxStyle.OkOnly, "Add Draw Schedule")
                ' Leaving here skips Update, so the detail rows added before the failure are
                ' taken back out of the table.
                frmMain.CometDataSet.JCDrwDetail.RejectChanges()
                m_blnSaveFailed = True
                Exit Sub
            End Try
        Next

        Try
            ' All detail rows are sent in one Update call after the loop, so a row that fails in
            ' the loop stops the whole batch before anything is written.
            daJCDrwDetailAdapter.Update(frmMain.CometDataSet.JCDrwDetail)
            frmMain.CometDataSet.JCDrwDetail.AcceptChanges()

        Catch ex As Exception
            MsgBox("Add draw details record failed with error: " & ex.Message, MsgBoxStyle.ApplicationModal + MsgBoxStyle.OkOnly, "Add Draw Schedule")
            ' RejectChanges on the whole JCDrwDetail table discards every pending change in it,
            ' including rows that were added but not yet accepted.
            frmMain.CometDataSet.JCDrwDetail.RejectChanges()
            m_blnSaveFailed = True

        End Try

    End Sub

End Class
