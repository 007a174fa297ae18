' Adds or edits one change order (CODAT) row for the project, job and cost phase picked on
' frmJCChgOrders, whose TempProjectID, TempJobID, TempPhaseNumber and TempCONumber supply the
' keys. Callers use the overloaded ShowDialog with "Add" or "Edit", which fills the controls
' through ProcessAddLoad or ProcessEditLoad before the base dialog opens. The Load handler then
' fills the shared JCJPH phase table for that project and job. In Add mode, leaving the cost phase
' box looks up the phase and proposes the next CO number from the database. OK validates the form,
' copies the controls into the row through SetCODATRow, writes CODAT back with daCODATAdapter and
' accepts the changes in frmMain.CometDataSet.
Imports System.Data.OleDb

Public Class frmJCChgOrdersDetail
    ''' <summary>
    ''' Holds "Add" or "Edit", set only by ProcessAddLoad or ProcessEditLoad; GetPhaseRow, the cost
    ''' phase LostFocus handler, ValidateForm, SetCODATRow and btnOK_Click all branch on it.
    ''' </summary>
    Private FormMode As String
    Private ProjectRow As CometDatabaseDataSet.JCPRJRow
    Private JobRow As CometDatabaseDataSet.JCDESRow
    Private PhaseRow As CometDatabaseDataSet.JCJPHRow
    ''' <summary>
    ''' Copies of the keys from the rows found in GetProjectJobRows; they are passed to the phase
    ''' lookup dialog and keep their old values when a row is not found.
    ''' </summary>
    Private TempProjectID As Byte
    Private TempJobID As Long

    Private Sub frmJCChgOrdersDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Cursor = Cursors.WaitCursor

        modGlobal.gfn_EnterTab(Me)

        'Fill the cost phase dataset
        'Fill the combo with the list of Cost Phases associated with selected Job.
        daJCJPHAdapter.FillByProjectJob(frmMain.CometDataSet.JCJPH, frmJCChgOrders.TempProjectID, frmJCChgOrders.TempJobID)

        Me.ErrorProvider1.Clear()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' The parameter shadows the FormMode field, which is set inside the Process*Load call instead.
    ''' Any value other than "Add" or "Edit" opens the dialog without loading anything.
    ''' </summary>
    Public Overloads Function ShowDialog(ByRef FormMode As String) As Windows.Forms.DialogResult
        If FormMode = "Add" Then
            ProcessAddLoad()
        ElseIf FormMode = "Edit" Then
            ProcessEditLoad()
        End If

        Return MyBase.ShowDialog()

    End Function

    ''' <summary>
    ''' Looks up the project and job in frmMain's dataset by the keys held on frmJCChgOrders and
    ''' shows their names; a missing row shows a message in the text box instead.
    ''' </summary>
    Private Sub GetProjectJobRows()
        ProjectRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(frmJCChgOrders.TempProjectID)
        If Not ProjectRow Is Nothing Then
            Me.txtProject.Text = ProjectRow.PrjName
            TempProjectID = ProjectRow.PrjNo
        Else
            Me.txtProject.Text = "Project no found."
        End If

        JobRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(frmJCChgOrders.TempProjectID, frmJCChgOrders.TempJobID)
        If Not JobRow Is Nothing Then
            Me.txtJob.Text = JobRow.DesName
            TempJobID = JobRow.DesJbNo
        Else
            Me.txtJob.Text = "Job not found."
        End If
    End Sub

    ''' <summary>
    ''' Add mode keys the phase by the number typed in txtCostPhase, which must convert with CInt;
    ''' Edit mode uses the phase number held on frmJCChgOrders. When no row matches, PhaseRow is
    ''' Nothing and the description box is left unchanged.
    ''' </summary>
    Private Sub GetPhaseRow()

        If FormMode = "Add" Then
            PhaseRow = frmMain.CometDataSet.JCJPH.FindByJPhPrNoJPhJbNoJPhPhNo(frmJCChgOrders.TempProjectID, frmJCChgOrders.TempJobID, CInt(txtCostPhase.Text))
        Else
            PhaseRow = frmMain.CometDataSet.JCJPH.FindByJPhPrNoJPhJbNoJPhPhNo(frmJCChgOrders.TempProjectID, frmJCChgOrders.TempJobID, frmJCChgOrders.TempPhaseNumber)
        End If

        If Not PhaseRow Is Nothing Then
            Me.txtPhaseDesc.Text = PhaseRow.JPhDesc
        End If

    End Sub

    ''' <summary>
    ''' Queries the highest CONo already stored for this project, job and phase and returns the next
    ''' one as "CO-" plus three digits.
    ''' </summary>
    Private Function GetNextCONumber()
        Dim CONoValue As String = String.Empty
        Dim Counter As Integer
        Dim cmd As String
        Dim MaxCoNo As String

        cmd = "SELECT Max(CONo) as MaxCoNo FROM CODAT WHERE PrNo = ? AND JbNo = ? AND PhNo = ?"

        Dim data01 As New OleDbDataAdapter(cmd, frmMain.g_CompanyConnection)
        data01.SelectCommand.Parameters.AddWithValue("@PrNo", frmJCChgOrders.TempProjectID)
        data01.SelectCommand.Parameters.AddWithValue("@JbNo", frmJCChgOrders.TempJobID)
        data01.SelectCommand.Parameters.AddWithValue("@PhNo", CInt(txtCostPhase.Text))

        Dim dt01 As New DataTable
        data01.Fill(dt01)

        If Not dt01 Is Nothing Then
            ' With no change orders yet, Max returns a null value, whose ToString is empty.
            If dt01.Rows(0).Item(0).ToString = "" Then

                Counter = 0

            Else

                ' Characters 3 to 5 are the digits after "CO-"; for example, a maximum of "CO-007"
                ' gives 7 + 1 = 8, which is formatted below as "CO-008".
                Counter = CInt(dt01.Rows(0).Item(0).ToString().Substring(3, 3)) + 1

            End If

            If Counter <> 0 Then

                MaxCoNo = Format(Counter, "000")
                CONoValue = "CO-" & MaxCoNo

            Else

                CONoValue = "CO-001"

            End If
        Else

            CONoValue = "CO-001"

        End If

        Return CONoValue

    End Function

    ''' <summary>
    ''' Prepares an empty form for a new change order. Both date pickers stay disabled because both
    ''' check boxes start unchecked, and the cost phase box is left editable so the user can key a
    ''' phase.
    ''' </summary>
    Private Sub ProcessAddLoad()
        ClearFormControls(Me)

        FormMode = "Add"
        Me.Text = "Add Change Order"

        GetProjectJobRows()

        With Me
            .datpkrEstDate.Text = String.Empty
            .txtEstAmt.Text = 0
            .txtEstQty.Text = 0
            .txtEstNotes.Text = String.Empty

            .datpkrConDate.Text = String.Empty
            .txtConAmt.Text = 0
            .txtConNotes.Text = String.Empty

            .datpkrConReturned.Text = String.Empty
            .datpkrConSubmitted.Text = String.Empty
            .chkConReturned.Checked = False
            .chkConSubmitted.Checked = False

            If chkConSubmitted.Checked = True Then
                .datpkrConSubmitted.Enabled = True
            Else
                .datpkrConSubmitted.Enabled = False
            End If

            If chkConReturned.Checked = True Then
                .datpkrConReturned.Enabled = True
            Else
                .datpkrConReturned.Enabled = False
            End If


        End With

        Me.UiTab1.SelectedTab = UiTabPage1

        Me.txtCostPhase.ReadOnly = False
        Me.txtCostPhase.BackColor = System.Drawing.Color.White
        Me.txtCostPhase.SelectAll()
    End Sub

    ''' <summary>
    ''' Loads the change order chosen on frmJCChgOrders into the controls. The cost phase is made
    ''' read-only because it is part of the row's key.
    ''' </summary>
    Private Sub ProcessEditLoad()
        ClearFormControls(Me)

        FormMode = "Edit"
        Me.Text = "Edit Change Order"

        GetProjectJobRows()

        GetPhaseRow()

        Dim ChgOrderRow As CometDatabaseDataSet.CODATRow = frmMain.CometDataSet.CODAT.FindByPrNoJbNoPhNoCONo(frmJCChgOrders.TempProjectID, frmJCChgOrders.TempJobID, frmJCChgOrders.TempPhaseNumber, frmJCChgOrders.TempCONumber)

        'Popluate form
        With ChgOrderRow
            Me.txtCONumber.Text = .CONo
            Me.txtCostPhase.Text = .PhNo

            ' A blank result from GetDBValue leaves the picker blank instead of showing a date.
            If GetDBValue(ChgOrderRow, "EstDate") = "" Then
                Me.datpkrEstDate.Text = ""
            Else
                Me.datpkrEstDate.Text = GetDBValue(ChgOrderRow, "EstDate")
            End If

            Me.txtEstAmt.Text = .EstAmnt
            Me.txtEstQty.Text = .EstQty
            Me.txtEstNotes.Text = .EstNotes


            If GetDBValue(ChgOrderRow, "ConDate") = "" Then
                Me.datpkrConDate.Text = ""
            Else
                Me.datpkrConDate.Text = GetDBValue(ChgOrderRow, "ConDate")
            End If

            Me.txtConAmt.Text = .ConAmnt
            Me.txtConNotes.Text = .ConNotes

            If GetDBValue(ChgOrderRow, "ConRetDate") = "" Then
                Me.datpkrConReturned.Text = ""
            Else
                Me.datpkrConReturned.Text = GetDBValue(ChgOrderRow, "ConRetDate")
            End If

            If GetDBValue(ChgOrderRow, "ConSubDate") = "" Then
                Me.datpkrConSubmitted.Text = ""
            Else
                Me.datpkrConSubmitted.Text = GetDBValue(ChgOrderRow, "ConSubDate")
            End If

            Me.chkConReturned.Checked = .ConReturned
            Me.chkConSubmitted.Checked = .ConSubmitted

            ' Enables each date picker only when its check box is ticked, matching what the
            ' CheckedChanged handlers do later.
            If chkConSubmitted.Checked = True Then
                Me.datpkrConSubmitted.Enabled = True
            Else
                Me.datpkrConSubmitted.Enabled = False
            End If

            If chkConReturned.Checked = True Then
                Me.datpkrConReturned.Enabled = True
            Else
                Me.datpkrConReturned.Enabled = False
            End If

        End With

        Me.UiTab1.SelectedTab = UiTabPage1

        Me.txtCostPhase.ReadOnly = True
        Me.txtCostPhase.BackColor = System.Drawing.Color.LightGray
        Me.datpkrEstDate.Select()
    End Sub

    ''' <summary>
    ''' F5 opens the phase lookup for this project and job and hands it this text box as its
    ''' destination field.
    ''' </summary>
    Private Sub txtCostPhase_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCostPhase.KeyDown
        If e.KeyCode = Keys.F5 Then
            frmJCPhaseLookup.DestinationField = sender
            frmJCPhaseLookup.ShowDialog(TempProjectID, TempJobID)
            Me.BringToFront()
            Me.datpkrEstDate.Select()
        End If

    End Sub

    Private Sub txtCostPhase_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCostPhase.LostFocus
        'This event only applies to ADD mode.
        If FormMode = "Add" AndAlso (txtCostPhase.Text <> "" AndAlso txtCostPhase.Text <> 0) Then
            GetPhaseRow()

            If Not PhaseRow Is Nothing Then
                txtCONumber.Text = GetNextCONumber()
            End If
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateForm() Then
            Dim ChgOrderRow As CometDatabaseDataSet.CODATRow = Nothing

            If FormMode = "Add" Then
                'Create New record
                Try
                    ' If the update fails, an Added row is rejected, which removes it from the
                    ' table so a retry does not leave a duplicate in the dataset.
                    ChgOrderRow = frmMain.CometDataSet.CODAT.NewCODATRow
                    ChgOrderRow = SetCODATRow(ChgOrderRow)
                    frmMain.CometDataSet.CODAT.AddCODATRow(ChgOrderRow)

                    daCODATAdapter.Update(frmMain.CometDataSet.CODAT)
                    frmMain.CometDataSet.CODAT.AcceptChanges()

                Catch ex As Exception
                    If ChgOrderRow IsNot Nothing AndAlso ChgOrderRow.RowState = DataRowState.Added Then
                        ChgOrderRow.RejectChanges()
                    End If
                    MsgBox("Adding record failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Change Order")
                    Me.Cursor = Cursors.Default
                    Return
                End Try


            Else
                'Edit existing record
                Try
                    'Get row to be edited
                    ChgOrderRow = frmMain.CometDataSet.CODAT.FindByPrNoJbNoPhNoCONo(frmJCChgOrders.TempProjectID, frmJCChgOrders.TempJobID, CInt(txtCostPhase.Text), txtCONumber.Text)
                    ChgOrderRow = SetCODATRow(ChgOrderRow)

                    'Edit the current record
                    daCODATAdapter.Update(frmMain.CometDataSet.CODAT)
                    frmMain.CometDataSet.CODAT.AcceptChanges()

                Catch ex As Exception
                    MsgBox("Edit record failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Change Order")
                    Me.Cursor = Cursors.Default
                    Return
                End Try

            End If


            ' Reached only when the update succeeded; each failure path returns early and leaves
            ' the dialog open.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()

        End If

    End Sub

    ''' <summary>
    ''' Copies the control values into the given row between BeginEdit and EndEdit and returns that
    ''' same row. The key columns are written only in Add mode, because an edited row keeps its key.
    ''' CDec, CInt and CDate throw on text that will not convert, which btnOK_Click reports through
    ''' its Catch block.
    ''' </summary>
    Private Function SetCODATRow(ByVal CODATRow As CometDatabaseDataSet.CODATRow)

        Dim WorkingRow As CometDatabaseDataSet.CODATRow = CODATRow

        With WorkingRow

            .BeginEdit()
            If FormMode = "Add" Then
                .PrNo = frmJCChgOrders.TempProjectID
                .JbNo = frmJCChgOrders.TempJobID
                .PhNo = CInt(txtCostPhase.Text)
                .CONo = txtCONumber.Text
            End If

            .EstAmnt = CDec(txtEstAmt.Text)
            .EstQty = CInt(txtEstQty.Text)
            .EstNotes = txtEstNotes.Text

            ' A blank estimate date defaults to today, while the other blank dates are stored as
            ' DBNull.
            If datpkrEstDate.Text <> "" Then
                .EstDate = CDate(datpkrEstDate.Text)
            Else
                .EstDate = Today
            End If

            If datpkrConDate.Text <> "" Then
                .ConDate = CDate(datpkrConDate.Text)
            Else
                .Item("ConDate") = DBNull.Value
            End If

            .ConAmnt = CDec(Me.txtConAmt.Text)

            If chkConSubmitted.Checked = True Then
                .ConSubmitted = True
            Else
                .ConSubmitted = False
            End If

            ' The check box handlers clear these pickers when they are unticked, so an unticked
            ' box stores a null date here.
            If datpkrConSubmitted.Text <> "" Then
                .ConSubDate = CDate(datpkrConSubmitted.Text)
            Else
                .Item("ConSubDate") = DBNull.Value

            End If

            If chkConReturned.Checked = True Then
                .ConReturned = True
            Else
                .ConReturned = False
            End If

            If datpkrConReturned.Text <> "" Then
                .ConRetDate = CDate(datpkrConReturned.Text)
            Else
                .Item("ConRetDate") = DBNull.Value
            End If

            .ConNotes = txtConNotes.Text

            .EndEdit()

        End With

        Return CODATRow
    End Function

    ''' <summary>
    ''' Checks only the cost phase, and only in Add mode; Edit mode always passes.
    ''' </summary>
    Private Function ValidateForm() As Boolean
        Dim Valid As Boolean = True

        'Valid Cost Phase is required.
        If FormMode = "Add" Then
            ' A blank entry or zero fails at once and clears PhaseRow so that the check below also
            ' reports it; otherwise the phase must exist for this project and job.
            If IsBlank(txtCostPhase.Text) OrElse CDbl(txtCostPhase.Text) = 0 Then
                Valid = False
                ErrorProvider1.SetError(txtCostPhase, "Valid Cost Phase is required.")
                txtCostPhase.SelectAll()
                PhaseRow = Nothing
            Else
                PhaseRow = frmMain.CometDataSet.JCJPH.FindByJPhPrNoJPhJbNoJPhPhNo(frmJCChgOrders.TempProjectID, frmJCChgOrders.TempJobID, CInt(txtCostPhase.Text))
            End If
            If PhaseRow Is Nothing Then
                Valid = False
                ErrorProvider1.SetError(Me.txtCostPhase, "Valid Cost Phase is required.")
                ' The lookup picture moves 16 pixels right of the text box while the error is
                ' shown, keeping it clear of the error icon, and returns to 2 pixels once the
                ' phase is valid.
                Me.picPhaseLookup.Left = Me.txtCostPhase.Right + 16
                txtCostPhase.SelectAll()
            Else
                Me.picPhaseLookup.Left = Me.txtCostPhase.Right + 2
            End If
        End If

        Return Valid
    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.DialogResult = Windows.Forms.DialogResult.Cancel

        Me.Close()

    End Sub

    ''' <summary>
    ''' Unticking clears the submitted date, so SetCODATRow stores it as null.
    ''' </summary>
    Private Sub chkConSubmitted_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkConSubmitted.CheckedChanged
        If chkConSubmitted.Checked = True Then
            Me.datpkrConSubmitted.Enabled = True
        Else
            Me.datpkrConSubmitted.Enabled = False
            Me.datpkrConSubmitted.Text = ""
        End If

    End Sub

    Private Sub chkConReturned_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkConReturned.CheckedChanged
        If chkConReturned.Checked = True Then
            Me.datpkrConReturned.Enabled = True
        Else
            Me.datpkrConReturned.Enabled = False
            Me.datpkrConReturned.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' The picture's Tag holds the name of the control that receives the chosen phase; the search
    ''' covers nested controls and takes the first match.
    ''' </summary>
    Private Sub picPhaseLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picPhaseLookup.Click
        Dim pic As PictureBox = CType(sender, PictureBox)
        frmJCPhaseLookup.DestinationField = Me.Controls.Find(pic.Tag, True)(0)
        frmJCPhaseLookup.ShowDialog(TempProjectID, TempJobID)
        Me.BringToFront()
        Me.datpkrEstDate.Select()
    End Sub
End Class
