''' <summary>
''' Adds or edits one job phase row in the shared JCJPH table held in frmMain.CometDataSet, keyed by
''' project, job and phase numbers. Callers open it through the ShowDialog overload, which prepares
''' the form for Add mode (key fields editable, lookups on) or Edit mode (key fields locked, values
''' loaded from the row chosen through frmJCJobPhase's Temp fields) before the modal loop starts.
''' Lookup pictures, F5 keys and focus-loss handlers fill the project, job and phase names, and the
''' job's DesPhase value is kept in TempPhaseDict to scope phase lookups. Amount changes recompute
''' Variance and Proj. Final, and OK validates, writes the row through daJCJPHAdapter and accepts
''' the changes.
''' </summary>
Public Class frmJCJobPhaseDetail

    ''' <summary>
    ''' Set to "Add" or "Edit" by the load routines. btnOK_Click and ValidateForm branch on it, and
    ''' anything other than "Add" is saved as an edit of an existing row.
    ''' </summary>
    Private FormMode As String = String.Empty
    ''' <summary>
    ''' Working value for Proj. Final. Only UpdateProjectedFinal writes it, and then copies it to
    ''' txtProjFinal.
    ''' </summary>
    Private tmpProjFinal As Decimal

    ''' <summary>
    ''' Phase dictionary ID taken from the job's DesPhase column whenever a job is picked or the job
    ''' box is left. It is passed to the phase lookup and paired with the phase number to find
    ''' descriptions in JCSPH. Neither load routine resets it, so it keeps the last job's value
    ''' until another job is chosen.
    ''' </summary>
    Public TempPhaseDict As String

#Region "Form methods"

    Private Sub frmJCJobPhaseDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load fires only after the overloaded ShowDialog has already run the mode-specific setup.
        gfn_EnterTab(Me)

        'Show mouse cursor
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Shadows the base ShowDialog so the mode picks the setup before the form is shown. The
    ''' parameter hides the FormMode field, and the setup routines are what set the field. Any other
    ''' mode runs no setup and leaves the field from an earlier use.
    ''' </summary>
    Public Overloads Function ShowDialog(ByRef FormMode As String) As DialogResult
        ''Prepare form for editing
        If FormMode = "Add" Then
            ProcessAddLoad()
        ElseIf FormMode = "Edit" Then
            ProcessEditLoad()
        End If
        Return MyBase.ShowDialog()
    End Function

    Private Sub ProcessAddLoad()

        'Clear error provider
        ErrorProvider1.Clear()

        FormMode = "Add"

        ClearFormControls(Me)
        ' Explicit -1 ensures no status or type is preselected, and ValidateForm rejects the save
        ' until both are chosen.
        cboJobPhaseStatus.SelectedIndex = -1
        cboType.SelectedIndex = -1

        'Activate Lookup Buttons
        txtProjectNo.Enabled = True
        txtProjectNo.BackColor = Color.White
        txtProjectNo.ReadOnly = False
        picProjLookup.Enabled = True

        txtJobNo.Enabled = True
        txtJobNo.BackColor = Color.White
        txtJobNo.ReadOnly = False
        picJobLookup.Enabled = True

        txtPhaseNo.Enabled = True
        txtPhaseNo.BackColor = Color.White
        txtPhaseNo.ReadOnly = False
        picPhaseLookup.Enabled = True

        ' Set focus to first element
        txtProjectNo.Select()

    End Sub

    ''' <summary>
    ''' Locks the key fields because btnOK_Click finds the row again by the same three frmJCJobPhase
    ''' IDs, so the key shown must not change.
    ''' </summary>
    Private Sub ProcessEditLoad()

        'Clear error provider
        ErrorProvider1.Clear()

        'Clear form controls
        ClearFormControls(Me)


        cboJobPhaseStatus.SelectedIndex = -1
        cboType.SelectedIndex = -1


        'Activate/Deactivate appropriate buttons
        FormMode = "Edit"
        Me.Text = "Edit Job Phase"

        'Deactivate Lookup Buttons
        txtProjectNo.ReadOnly = True
        txtProjectNo.BackColor = Color.LightGray
        txtProjectName.ReadOnly = True
        picProjLookup.Enabled = False

        txtJobNo.ReadOnly = True
        txtJobNo.BackColor = Color.LightGray
        txtJobName.ReadOnly = True
        picJobLookup.Enabled = False

        txtPhaseNo.ReadOnly = True
        txtPhaseNo.BackColor = Color.LightGray
        picPhaseLookup.Enabled = False


        ' Display record in control
        Dim tmpJCJPHRow As CometDatabaseDataSet.JCJPHRow

        ' Primary-key lookup on the three-part key. When no row matches, the form opens in Edit
        ' mode with blank fields.
        tmpJCJPHRow = frmMain.CometDataSet.JCJPH.FindByJPhPrNoJPhJbNoJPhPhNo(frmJCJobPhase.TempProjectID, frmJCJobPhase.TempJobID, frmJCJobPhase.TempPhaseID)

        If Not tmpJCJPHRow Is Nothing Then

            ' Set values in project and job textboxes
            Dim tmpJCPRJRow As CometDatabaseDataSet.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(frmJCJobPhase.TempProjectID)
            Dim tmpJCDESRow As CometDatabaseDataSet.JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(frmJCJobPhase.TempProjectID, frmJCJobPhase.TempJobID)

            txtProjectNo.Text = frmJCJobPhase.TempProjectID
            txtProjectName.Text = GetDBValue(tmpJCPRJRow, "PrjName")

            txtJobNo.Text = GetDBValue(tmpJCDESRow, "DesJbNo")
            txtJobName.Text = GetDBValue(tmpJCDESRow, "DesName")

            'Set phase values
            txtPhaseNo.Text = frmJCJobPhase.TempPhaseID
            ' The phase name comes from the caller's TempPhaseName, not from the row's JPhDesc
            ' column.
            txtPhaseName.Text = frmJCJobPhase.TempPhaseName
            If tmpJCJPHRow.IsNull("JPhStat") Then
                cboJobPhaseStatus.SelectedIndex = -1
            Else
                ' The stored status number is used directly as the list position, so the combo
                ' item order must match the stored codes. SetJCJPHRow writes the item index back
                ' the same way.
                cboJobPhaseStatus.SelectedIndex = CInt(tmpJCJPHRow.JPhStat)
            End If
            If tmpJCJPHRow.IsNull("JPhType") Then
                cboType.SelectedIndex = -1
            Else
                ' Type uses the same position-equals-code mapping as status.
                cboType.SelectedIndex = tmpJCJPHRow.JPhType
            End If

            'Set amounts
            txtCurrent.Text = GetDBValue(tmpJCJPHRow, "JPhCurD")
            txtJTD.Text = GetDBValue(tmpJCJPHRow, "JPhJtdD")
            txtEstimate.Text = GetDBValue(tmpJCJPHRow, "JPhEstD")
            ' Variance is Estimate minus Current. For example, 5000 - 3200 gives 1800.
            txtVariance.Text = CDec(txtEstimate.Text) - CDec(txtCurrent.Text)
            txtCommitted.Text = GetDBValue(tmpJCJPHRow, "JPhComt")
            txtProjAdditional.Text = GetDBValue(tmpJCJPHRow, "JPhAddl")

            ' Proj. Final is recomputed from the loaded amounts. The stored JPhCost is never read
            ' into the form.
            UpdateProjectedFinal()

        End If

        'Set focus to status field
        cboJobPhaseStatus.Focus()
        cboJobPhaseStatus.Select()

    End Sub

    Private Sub picProjLookup_Click(ByVal sender As Object, ByVal e As EventArgs) Handles picProjLookup.Click

        'Show project lookup form
        Dim CurrCtrl As PictureBox = sender
        ' The picture's Tag holds the name of the box the lookup writes into. Controls.Find
        ' searches nested containers, and the first match is used.
        frmJCProjectLookup.DestinationField = Me.Controls.Find(CStr(CurrCtrl.Tag), True)(0)
        frmJCProjectLookup.ShowDialog()
        Me.BringToFront()

        'Set project name based on the number
        If Me.txtProjectNo.Text <> 0 Then
            Dim tmpJCPRJRow As CometDatabaseDataSet.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(txtProjectNo.Text)
            If Not tmpJCPRJRow Is Nothing Then
                txtProjectName.Text = GetDBValue(tmpJCPRJRow, "PrjName")
            End If
        End If

        'Set focus to next control
        txtJobNo.Select()

    End Sub

    Private Sub picJobLookup_Click(ByVal sender As Object, ByVal e As EventArgs) Handles picJobLookup.Click

        'Show job lookup form
        Dim CurrCtrl As PictureBox = sender
        frmJCJobLookup.DestinationField = Me.Controls.Find(CStr(CurrCtrl.Tag), True)(0)
        ' Passes the current project number to the job lookup, so the project should be chosen
        ' first.
        frmJCJobLookup.ShowDialog(txtProjectNo.Text)
        Me.BringToFront()

        'Set job name based on number
        If Me.txtJobNo.Text <> 0 Then
            Dim tmpJCDESRow As CometDatabaseDataSet.JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(txtProjectNo.Text, txtJobNo.Text)
            If Not tmpJCDESRow Is Nothing Then
                txtJobName.Text = GetDBValue(tmpJCDESRow, "DesName")
                ' Remembers the job's phase dictionary so later phase lookups and phase-name
                ' searches use it.
                TempPhaseDict = GetDBValue(tmpJCDESRow, "DesPhase")
            End If
        End If

        'Set focus to next control
        txtPhaseNo.Select()

    End Sub

    Private Sub picPhaseLookup_Click(ByVal sender As Object, ByVal e As EventArgs) Handles picPhaseLookup.Click

        'Show phase lookup form
        Dim CurrCtrl As PictureBox = sender
        frmJCPhaseLookupDict.DestinationField = Me.Controls.Find(CStr(CurrCtrl.Tag), True)(0)
        ' The phase lookup is scoped by TempPhaseDict. Without a job chosen on this open, it
        ' receives whatever value was last stored.
        frmJCPhaseLookupDict.ShowDialog(TempPhaseDict)
        Me.BringToFront()

        'Set phase name based on the number
        If Me.txtPhaseNo.Text <> 0 Then
            ' JCSPH is keyed by dictionary ID plus phase number, so the same phase number can
            ' carry different descriptions in different dictionaries.
            Dim tmpJCSPHRow As CometDatabaseDataSet.JCSPHRow = frmMain.CometDataSet.JCSPH.FindBySPhIDSPhPhNo(TempPhaseDict, txtPhaseNo.Text)
            If Not tmpJCSPHRow Is Nothing Then
                txtPhaseName.Text = GetDBValue(tmpJCSPHRow, "SPhDesc")
            End If
        End If

        'Set focus to next control
        cboJobPhaseStatus.Select()

    End Sub

    ''' <summary>
    ''' Validates, writes through SetJCJPHRow, pushes the table to the database and calls
    ''' AcceptChanges. The form closes with OK only when every step succeeds; any exception keeps it
    ''' open.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click

        'Show wait cursor
        Me.Cursor = Cursors.WaitCursor

        If ValidateForm() Then

            ' Add or edit record
            Dim tmpJCJPHRow As CometDatabaseDataSet.JCJPHRow

            If FormMode = "Add" Then
                Try
                    ' NewJCJPHRow creates a detached row with the table's schema. It joins the
                    ' table only at AddJCJPHRow.
                    tmpJCJPHRow = frmMain.CometDataSet.JCJPH.NewJCJPHRow()
                    tmpJCJPHRow = SetJCJPHRow(tmpJCJPHRow)
                    frmMain.CometDataSet.JCJPH.AddJCJPHRow(tmpJCJPHRow)
                    ' Update sends every pending change in JCJPH, not just this row.
                    daJCJPHAdapter.Update(frmMain.CometDataSet.JCJPH)
                    frmMain.CometDataSet.JCJPH.AcceptChanges()
                Catch ex As Exception
                    ' An added row is rolled back out of the shared table on failure. A failure
                    ' before AddJCJPHRow leaves the row detached, so the state test skips it.
                    If tmpJCJPHRow IsNot Nothing AndAlso tmpJCJPHRow.RowState = System.Data.DataRowState.Added Then
                        tmpJCJPHRow.RejectChanges()
                    End If
                    MsgBox("Adding record failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Add Job Phase")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End Try
            Else
                Try
                    ' Re-finds the row by the frmJCJobPhase IDs, which match the locked key fields
                    ' on the form.
                    tmpJCJPHRow = frmMain.CometDataSet.JCJPH.FindByJPhPrNoJPhJbNoJPhPhNo(frmJCJobPhase.TempProjectID, frmJCJobPhase.TempJobID, frmJCJobPhase.TempPhaseID)
                    tmpJCJPHRow = SetJCJPHRow(tmpJCJPHRow)
                    daJCJPHAdapter.Update(frmMain.CometDataSet.JCJPH)
                    frmMain.CometDataSet.JCJPH.AcceptChanges()
                Catch ex As Exception
                    ' This path has no RejectChanges, so values already written by SetJCJPHRow
                    ' remain in the in-memory row after the message.
                    MsgBox("Edit record failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Edit Job Phase")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End Try
            End If


            'Set dialog result
            Me.DialogResult = Windows.Forms.DialogResult.OK

            'Close form
            Me.Close()

        Else
            ' The form stays open, and the ErrorProvider icons show what failed.
            Me.Cursor = Cursors.Default
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Copies the form fields into the row between BeginEdit and EndEdit, relying on implicit
    ''' conversion from text. It zeroes the unit, revision, PO commitment, change-order and _JPh_
    ''' columns, so an edit also overwrites those with 0. Returns the same row it received, typed as
    ''' Object.
    ''' </summary>
    Private Function SetJCJPHRow(ByVal JCJPHRow As CometDatabaseDataSet.JCJPHRow)

        With JCJPHRow
            .BeginEdit()
            .JPhPrNo = txtProjectNo.Text
            .JPhJbNo = txtJobNo.Text
            .JPhPhNo = txtPhaseNo.Text
            .JPhDesc = txtPhaseName.Text
            .JPhEstD = txtEstimate.Text
            .JPhCurD = txtCurrent.Text
            .JPhEstU = 0
            .JPhCurU = 0
            .JPhJtdD = txtJTD.Text
            .JPhRevEU = 0
            .JPhRevED = 0
            .JPhJtdU = 0
            .JPhComt = txtCommitted.Text
            .JCVPOComt = 0
            .JPhAddl = txtProjAdditional.Text
            ._JPh_Add = 0
            ._JPh_Cmp = 0
            ' JPhCost stores the Proj. Final value computed by UpdateProjectedFinal.
            .JPhCost = txtProjFinal.Text
            ' Status and type are saved as the selected item's list position, the reverse of the
            ' mapping in ProcessEditLoad.
            .JPhStat = cboJobPhaseStatus.SelectedItem.Index
            .JPhChOrSumEstAmnt = 0
            .JphChOrEstQty = 0
            .JPhChOrSumConAmnt = 0
            .JPhType = cboType.SelectedItem.Index
            .EndEdit()
        End With

        Return JCJPHRow

    End Function

    ''' <summary>
    ''' Key, existence and duplicate checks run only in Add mode because Edit locks the key. Status
    ''' and type are required in both modes. Every check runs rather than stopping at the first, so
    ''' all errors appear together.
    ''' </summary>
    Private Function ValidateForm() As Boolean

        Dim blnContinue As Boolean = True

        If Me.FormMode = "Add" Then
            'Check Project number
            If IsBlank(txtProjectNo.Text) OrElse txtProjectNo.Text = 0 Then
                blnContinue = False
                ErrorProvider1.SetError(txtProjectName, "Project is required.")
            ElseIf blnContinue Then
                ' ErrorProvider.Clear removes the icons on every control, not just this one, so it
                ' only runs while no earlier check has failed.
                ErrorProvider1.Clear()
            End If

            'Check Job Number
            If IsBlank(txtJobNo.Text) OrElse txtJobNo.Text = 0 Then
                blnContinue = False
                ErrorProvider1.SetError(txtJobName, "Job is required.")
            ElseIf blnContinue Then
                ErrorProvider1.Clear()
            End If

            'Check Phase
            If IsBlank(txtPhaseNo.Text) OrElse txtPhaseNo.Text = 0 Then
                blnContinue = False
                ErrorProvider1.SetError(txtPhaseName, "Valid Phase and Description are required.")
            ElseIf blnContinue Then
                ErrorProvider1.Clear()
            End If

            'Check Phase Description
            If IsBlank(txtPhaseName.Text) Then
                blnContinue = False
                ErrorProvider1.SetError(txtPhaseName, "Valid Phase and Description are required.")
            ElseIf blnContinue Then
                ErrorProvider1.Clear()
            End If

            ' From here on, checks only add errors and never clear earlier ones.
            Dim JCDESRow As CometDatabaseDataSet.JCDESRow

            ' Check that project and job combination is in JCDES table
            JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(txtProjectNo.Text, txtJobNo.Text)

            If JCDESRow Is Nothing Then
                blnContinue = False
                ErrorProvider1.SetError(txtProjectName, "Valid Project/Job is required.")
                ErrorProvider1.SetError(txtJobName, "Valid Project/Job is required.")
            End If

            'Check for duplicate job phase
            Dim JCJPHRow As CometDatabaseDataSet.JCJPHRow = frmMain.CometDataSet.JCJPH.FindByJPhPrNoJPhJbNoJPhPhNo(txtProjectNo.Value, txtJobNo.Value, txtPhaseNo.Value)
            If Not JCJPHRow Is Nothing Then
                blnContinue = False
                ErrorProvider1.SetError(txtPhaseName, "Cost Phase already exists for this job.")
            End If

        End If

        'Check for status and type
        If IsBlank(cboJobPhaseStatus.Text) Then
            blnContinue = False
            ErrorProvider1.SetError(cboJobPhaseStatus, "Job Phase Status is required.")
        End If
        If IsBlank(cboType.Text) Then
            blnContinue = False
            ErrorProvider1.SetError(cboType, "Job Phase Type is required.")
        End If



        ' Return flag
        Return blnContinue

    End Function

    ''' <summary>
    ''' Both boxes must hold text, since CDec of an empty string throws.
    ''' </summary>
    Private Sub txtCurrent_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCurrent.ValueChanged
        If Not txtEstimate.Text = "" And Not txtCurrent.Text = "" Then
            txtVariance.Text = CDec(txtEstimate.Text) - CDec(txtCurrent.Text)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the Current handler, this one also recomputes Proj. Final, because Estimate feeds the
    ''' no-commitment branch.
    ''' </summary>
    Private Sub txtEstimate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEstimate.ValueChanged
        If Not txtEstimate.Text = "" And Not txtCurrent.Text = "" Then
            txtVariance.Text = CDec(txtEstimate.Text) - CDec(txtCurrent.Text)
        End If
        UpdateProjectedFinal()
    End Sub

    ''' <summary>
    ''' All four amount boxes must hold numbers, or CDec throws. With a selected status other than
    ''' index 2, the result is the larger of JTD and a budget figure. That figure is Committed plus
    ''' Additional when Committed is nonzero, otherwise Estimate plus Additional.
    ''' </summary>
    Private Sub UpdateProjectedFinal()

        If cboJobPhaseStatus.SelectedIndex > -1 AndAlso cboJobPhaseStatus.SelectedItem.Index <> 2 Then

            If CDec(txtCommitted.Text) <> 0 Then
                ' Example: Committed 4000, Additional 500, JTD 3000. Since 3000 < 4500, Proj.
                ' Final is 4500.
                If CDec(txtJTD.Text) < CDec(txtCommitted.Text) + CDec(txtProjAdditional.Text) Then
                    tmpProjFinal = CDec(txtCommitted.Text) + CDec(txtProjAdditional.Text)
                Else
                    tmpProjFinal = txtJTD.Text
                End If

            Else
                ' Example: Committed 0, Estimate 6000, Additional 0, JTD 6500. Since 6500 > 6000,
                ' Proj. Final is 6500.
                If CDec(txtJTD.Text) > CDec(txtEstimate.Text) + CDec(txtProjAdditional.Text) Then
                    tmpProjFinal = txtJTD.Text
                Else
                    tmpProjFinal = CDec(txtEstimate.Text) + CDec(txtProjAdditional.Text)
                End If

            End If

        Else
            ' With no status or status index 2, Proj. Final is JTD alone. For example, JTD 3000
            ' gives 3000 whatever Estimate says.
            tmpProjFinal = txtJTD.Text
        End If


        txtProjFinal.Text = CStr(tmpProjFinal)

    End Sub

    Private Sub txtCommitted_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCommitted.ValueChanged
        ' With no status selected, changes to Committed, JTD and Additional leave Proj. Final as
        ' it was. Estimate changes always recompute.
        If cboJobPhaseStatus.SelectedIndex > -1 Then
            UpdateProjectedFinal()
        End If
    End Sub

    Private Sub txtJTD_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtJTD.ValueChanged
        If cboJobPhaseStatus.SelectedIndex > -1 Then
            UpdateProjectedFinal()
        End If
    End Sub

    Private Sub txtProjAdditional_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtProjAdditional.ValueChanged
        If cboJobPhaseStatus.SelectedIndex > -1 Then
            UpdateProjectedFinal()
        End If
    End Sub


    Private Sub txtProjectNo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProjectNo.DoubleClick
        txtProjectNo.SelectAll()
    End Sub

    ''' <summary>
    ''' Selecting all on focus and on double-click lets a typed number replace the old one in one
    ''' step; the job and phase boxes repeat this.
    ''' </summary>
    Private Sub txtProjectNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProjectNo.GotFocus
        txtProjectNo.SelectAll()
    End Sub

    ''' <summary>
    ''' F5 is the keyboard form of picProjLookup_Click, with the lookup writing straight into this
    ''' box. Unlike the click, it refreshes the name without the nonzero or found-row test.
    ''' </summary>
    Private Sub txtProjectNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtProjectNo.KeyDown
        If e.KeyCode = Keys.F5 Then
            frmJCProjectLookup.DestinationField = sender
            frmJCProjectLookup.ShowDialog()
            BringToFront()

            Dim drProj As CometDatabaseDataSet.JCPRJRow
            drProj = frmMain.CometDataSet.JCPRJ.FindByPrjNo(txtProjectNo.Text)
            txtProjectName.Text = GetDBValue(drProj, "PrjName")

            txtJobNo.Select()
        End If
    End Sub

    Private Sub txtProjectNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProjectNo.LostFocus
        ' An unknown number leaves the previous project name showing.
        If txtProjectNo.Text <> 0 Then
            Dim tmpJCPRJRow As CometDatabaseDataSet.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(txtProjectNo.Text)
            If Not tmpJCPRJRow Is Nothing Then
                txtProjectName.Text = GetDBValue(tmpJCPRJRow, "PrjName")
            End If
        End If
    End Sub

    Private Sub txtJobNo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJobNo.DoubleClick
        txtJobNo.SelectAll()
    End Sub

    Private Sub txtJobNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJobNo.GotFocus
        txtJobNo.SelectAll()
    End Sub

    Private Sub txtJobNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtJobNo.KeyDown
        If e.KeyCode = Keys.F5 Then
            frmJCJobLookup.DestinationField = sender
            ' Mirrors picJobLookup_Click but leaves focus in the job box, so the LostFocus check
            ' below runs when the user moves on.
            frmJCJobLookup.ShowDialog(txtProjectNo.Text)
            BringToFront()

            Dim tmpJCDESRow As CometDatabaseDataSet.JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(txtProjectNo.Text, txtJobNo.Text)

            If Not tmpJCDESRow Is Nothing Then
                txtJobName.Text = GetDBValue(tmpJCDESRow, "DesName")
                TempPhaseDict = GetDBValue(tmpJCDESRow, "DesPhase")
            End If

        End If
    End Sub

    ''' <summary>
    ''' Checks the project, then the job, whenever the job box loses focus. A failure flags the name
    ''' box and returns focus to the bad field; success fills the job name and phase dictionary. Its
    ''' Clear calls remove every icon on the form, including ones set by ValidateForm.
    ''' </summary>
    Private Sub txtJobNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJobNo.LostFocus

        ' Check if projects is on file
        Dim tmpJCPRJRow As CometDatabaseDataSet.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(txtProjectNo.Text)

        If tmpJCPRJRow Is Nothing Then
            ErrorProvider1.SetError(txtProjectName, "Invalid Project Number")
            txtProjectNo.Focus()
            Exit Sub
        Else
            ErrorProvider1.Clear()
        End If


        ' Check if job is on file
        Dim tmpJCDESRow As CometDatabaseDataSet.JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(txtProjectNo.Text, txtJobNo.Text)

        If tmpJCDESRow Is Nothing Then
            ErrorProvider1.SetError(txtJobName, "Invalid Job Number")
            txtJobNo.Focus()
            Exit Sub
        Else
            txtJobName.Text = GetDBValue(tmpJCDESRow, "DesName")
            TempPhaseDict = GetDBValue(tmpJCDESRow, "DesPhase")
            ErrorProvider1.Clear()
        End If


        txtJobName.Text = tmpJCDESRow.DesName

    End Sub


    Private Sub txtPhaseNo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPhaseNo.DoubleClick
        txtPhaseNo.SelectAll()
    End Sub

    Private Sub txtPhaseNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPhaseNo.GotFocus
        txtPhaseNo.SelectAll()
    End Sub

    Private Sub txtPhaseNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPhaseNo.KeyDown
        If e.KeyCode = Keys.F5 Then
            frmJCPhaseLookupDict.DestinationField = sender
            ' Mirrors picPhaseLookup_Click without the nonzero-number test, looking the
            ' description up in the current TempPhaseDict.
            frmJCPhaseLookupDict.ShowDialog(TempPhaseDict)
            BringToFront()

            Dim drPhase As CometDatabaseDataSet.JCSPHRow
            drPhase = frmMain.CometDataSet.JCSPH.FindBySPhIDSPhPhNo(TempPhaseDict, txtPhaseNo.Text)
            If Not drPhase Is Nothing Then
                txtPhaseName.Text = GetDBValue(drPhase, "SPhDesc")
            End If

            cboJobPhaseStatus.Select()
        End If
    End Sub

#End Region

End Class
