''' <summary>
''' Lets a user add or edit one payment term row in the shared APTRM table of frmMain's data set and
''' save it through daAPTRMAdapter. Callers open it with the ShowDialog overload, which records the
''' module and the mode and sets up the controls before the modal dialog appears. The stored mode
''' later decides whether OK inserts or updates. Edit mode loads the row whose key is
''' frmAPTerms.tmpTerm, so that value must be set before the call. On OK the form is validated and
''' then saved: success closes with OK, while a failed check or save keeps the dialog open and
''' resets the cursor.
''' </summary>
Public Class frmAPTermsDetail
    ''' <summary>
    ''' Set only by ProcessAddLoad ("Add") or ProcessEditLoad ("Edit"); any other mode passed to
    ''' ShowDialog leaves it Nothing, and btnOK then takes the edit path.
    ''' </summary>
    Private FormMode As String
    ''' <summary>
    ''' Holds "PO" when the caller passes "PO" and "AP" otherwise; it decides whether due days and
    ''' the always-take box can be changed.
    ''' </summary>
    Private SWModule As String

    Private Sub frmAPTermsDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor = Cursors.WaitCursor
        gfn_EnterTab(Me)
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The FormMode parameter hides the field of the same name and is only compared here; the field
    ''' itself is assigned inside the load routines, which must run before MyBase.ShowDialog so the
    ''' controls are ready when the form appears.
    ''' </summary>
    Public Overloads Function ShowDialog(ByRef FormMode As String, ByRef SWMod As String) As DialogResult

        If SWMod = "PO" Then
            SWModule = "PO"
        Else
            SWModule = "AP"
        End If

        If FormMode = "Add" Then
            ProcessAddLoad()
        ElseIf FormMode = "Edit" Then
            ProcessEditLoad()
        End If

        Return MyBase.ShowDialog()

    End Function

    Private Sub ProcessAddLoad()
        ClearFormControls(Me)

        Me.FormMode = "Add"
        Me.Text = "Add Term"

        With txtTermNo
            .ReadOnly = False
            .BackColor = Color.White
        End With

        ' In PO mode, adding leaves these two controls in whatever enabled state and colour the
        ' designer gives them.
        If SWModule <> "PO" Then
            With txtDueDays
                .Enabled = True
                .BackColor = Color.White
            End With
            With chkAlwaysTake
                .Enabled = True
                .BackColor = Color.White
            End With
        End If

        txtTermNo.Focus()

    End Sub

    Private Sub ProcessEditLoad()
        ClearFormControls(Me)

        Me.FormMode = "Edit"
        Me.Text = "Edit Term"

        With txtTermNo
            .ReadOnly = True
            .BackColor = Color.LightGray
        End With

        If SWModule = "PO" Then
            With txtDueDays
                .Enabled = False
                .BackColor = Color.LightGray
            End With
            With chkAlwaysTake
                .Enabled = False
                .BackColor = Color.LightGray
            End With
        End If

        Dim aptrmrow As CometDatabaseDataSet.APTRMRow
        ' If no row has this key, every field stays cleared and the user edits an empty form.
        aptrmrow = frmMain.CometDataSet.APTRM.FindByTrmNo(frmAPTerms.tmpTerm)
        If Not aptrmrow Is Nothing Then
            txtTermNo.Text = GetDBValue(aptrmrow, "TrmNo")
            txtDesc.Text = GetDBValue(aptrmrow, "TrmDesc")
            txtDueDays.Text = GetDBValue(aptrmrow, "TrmDDay")
            txtDiscDays.Text = GetDBValue(aptrmrow, "TrmDays")
            txtDiscPct.Text = GetDBValue(aptrmrow, "TrmDis")
            txtDiscDate.Text = GetDBValue(aptrmrow, "TrmDate")
            ' The save routines store this flag as 1 or 0, and CBool turns any nonzero value into
            ' True.
            If CBool(GetDBValue(aptrmrow, "Trmdisc")) Then
                chkAlwaysTake.Checked = True
            Else
                chkAlwaysTake.Checked = False
            End If
        End If

        txtDesc.Focus()
        txtDesc.Select()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        ' The form is disposed rather than closed, but the caller still receives Cancel as the
        ' result of ShowDialog.
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Cursor = Cursors.WaitCursor

        ' The cursor is reset when validation or the save fails; otherwise the form closes.
        If ValidateForm() Then
            If FormMode = "Add" Then
                AddRecord()
            Else
                EditRecord()
            End If
        Else
            Cursor = Cursors.Default
            Exit Sub
        End If

    End Sub


    Private Sub AddRecord()
        Dim aptrmrow As DataRow
        aptrmrow = frmMain.CometDataSet.APTRM.NewRow

        aptrmrow("TrmNo") = txtTermNo.Text
        aptrmrow("TrmDesc") = txtDesc.Text
        ' NumOrZero turns a blank numeric box into 0, while TrmDate keeps the raw text as typed.
        aptrmrow("TrmDDay") = NumOrZero(txtDueDays.Text)
        aptrmrow("TrmDays") = NumOrZero(txtDiscDays.Text)
        aptrmrow("TrmDis") = NumOrZero(txtDiscPct.Text)
        aptrmrow("TrmDate") = txtDiscDate.Text
        If chkAlwaysTake.Checked = True Then
            aptrmrow("TrmDisc") = 1
        Else
            aptrmrow("TrmDisc") = 0
        End If

        Try
            ' The row is added to the table, written to the database, then accepted, so it becomes
            ' Unchanged and is not sent again by a later Update.
            frmMain.CometDataSet.APTRM.Rows.Add(aptrmrow)
            daAPTRMAdapter.Update(frmMain.CometDataSet.APTRM)
            frmMain.CometDataSet.APTRM.AcceptChanges()
        Catch ex As Exception
            ' A failed save is reported, the unsaved row is removed and the dialog stays open.
            If aptrmrow.RowState <> DataRowState.Detached Then
                frmMain.CometDataSet.APTRM.Rows.Remove(aptrmrow)
            End If
            MsgBox("Add term failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Add Term")
            Cursor = Cursors.Default
            Exit Sub
        End Try


        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub EditRecord()
        Dim aptrmrow As CometDatabaseDataSet.APTRMRow
        ' The term number box is read-only in edit mode, so this finds the same row that
        ' ProcessEditLoad loaded.
        aptrmrow = frmMain.CometDataSet.APTRM.FindByTrmNo(txtTermNo.Text)

        aptrmrow.TrmDesc = txtDesc.Text
        aptrmrow.TrmDDay = NumOrZero(txtDueDays.Text)
        aptrmrow.TrmDays = NumOrZero(txtDiscDays.Text)
        aptrmrow.TrmDis = NumOrZero(txtDiscPct.Text)
        aptrmrow.TrmDate = txtDiscDate.Text
        If chkAlwaysTake.Checked = True Then
            aptrmrow.Trmdisc = 1
        Else
            aptrmrow.Trmdisc = 0
        End If

        Try
            daAPTRMAdapter.Update(frmMain.CometDataSet.APTRM)
            frmMain.CometDataSet.APTRM.AcceptChanges()
        Catch ex As Exception
            ' RejectChanges puts back the values the row had at its last AcceptChanges, so the
            ' shared table does not keep edits that were never saved.
            aptrmrow.RejectChanges()
            MsgBox("Edit term failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Edit Term")
            Cursor = Cursors.Default
            Exit Sub
        End Try

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    ''' <summary>
    ''' Every check runs and its errors build up, so several fields can be flagged at once; focus
    ''' ends on the control of the last failing check.
    ''' </summary>
    Private Function ValidateForm()
        Dim blnvalid As Boolean = True
        Dim aptrmrow As CometDatabaseDataSet.APTRMRow

        ErrorProvider1.Clear()

        'Term Number Required
        If FormMode = "Add" Then
            If IsBlank(txtTermNo.Text) Or txtTermNo.Text = "" Then
                blnvalid = False
                ErrorProvider1.SetError(txtTermNo, "Term Number is required for a new term record.")
                txtTermNo.Select()
            End If
            'Make sure Term Number doesn't already exist
            If Not IsBlank(txtTermNo.Text) Then aptrmrow = frmMain.CometDataSet.APTRM.FindByTrmNo(txtTermNo.Text)
            If Not aptrmrow Is Nothing Then
                blnvalid = False
                ErrorProvider1.SetError(txtTermNo, "Term Number already exists")
                txtTermNo.Select()
            End If
        End If

        'Description required
        If IsBlank(txtDesc.Text) Then
            blnvalid = False
            ErrorProvider1.SetError(txtDesc, "Term Description is required")
            txtDesc.Select()
        End If

        'Either due days or discount date requried
        If NumOrZero(txtDueDays.Text) = 0 And NumOrZero(txtDiscDate.Text) = 0 Then
            blnvalid = False
            ErrorProvider1.SetError(txtDueDays, "Either Due Days or Discount Date Required.")
            ErrorProvider1.SetError(txtDiscDate, "Either Due Days or Discount Date Required.")
            txtDueDays.Select()
        End If

        'Discount days and discount date cannot both have values
        If NumOrZero(txtDiscDays.Text) <> 0 And NumOrZero(txtDiscDate.Text) <> 0 Then
            blnvalid = False
            MsgBox("Both Discount Days and Discount Date cannot have values." & _
                   vbCrLf & "Enter either Discount Days or Discount Date, not both.", MsgBoxStyle.OkOnly, "Validate Term")
            ErrorProvider1.SetError(txtDiscDays, "Enter either Discount Days or Discount Date, not both.")
            ErrorProvider1.SetError(txtDiscDate, "Enter either Discount Days or Discount Date, not both.")
            txtDiscDate.Select()
        End If

        Return blnvalid

    End Function

    Private Function NumOrZero(ByVal s As String) As Double
        ' Nothing, "" and "  " all return 0, and "2.5" returns 2.5; text that is not numeric makes
        ' CDbl throw an InvalidCastException.
        If s Is Nothing OrElse s.Trim() = "" Then Return 0
        Return CDbl(s)
    End Function
End Class
