Public Class frmJCProjectsDetail

    Dim FormMode As String = String.Empty
    Dim PrjNo As Integer
    Private Sub frmJCProjectsDetail_Load(ByVal sender As System.Object, _
                                         ByVal e As System.EventArgs) Handles MyBase.Load
        gfn_EnterTab(Me)
        WindowState = FormWindowState.Normal

        Me.Cursor = Cursors.Default   'Start with the Default Mouse Cursor

    End Sub

    ''' <summary>
    ''' The FormMode parameter hides the field of the same name and is never written back. The field
    ''' is set only by ProcessAddLoad or ProcessEditLoad, so any other mode value leaves it
    ''' unchanged.
    ''' </summary>
    Public Overloads Function ShowDialog(ByRef FormMode As String) As DialogResult
        ErrorProvider1.Clear()
        If FormMode = "Add" Then
            ProcessAddLoad()
        ElseIf FormMode = "Edit" Then
            ProcessEditLoad()
        End If
        'Display the form
        Return MyBase.ShowDialog()
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Cursor = Cursors.WaitCursor  'Show the Wait Cursor while processing
        ' Any mode other than "Add", including an empty one, takes the edit path.
        If FormMode = "Add" Then
            AddRecord()
        Else
            EditRecord()
        End If
    End Sub

#Region " Initial Form Population Procedures "

    Private Sub ProcessAddLoad()
        'If we're adding a record, make sure the fields are enabled and clear
        FormMode = "Add"
        Me.Text = "Project Description"
        'Set the Project No to Enabled and clear the textbox
        txtPrjNo.Enabled = True
        txtPrjNo.BackColor = System.Drawing.Color.White
        txtPrjNo.Text = String.Empty
        txtDesc.Text = String.Empty
        txtPrjAbr.Text = String.Empty
        'Set the tab order to the Project No textbox
        txtPrjNo.Select()
    End Sub

    Private Sub ProcessEditLoad()

        FormMode = "Edit"
        Me.Text = "Edit Project Description"

        'Now find the row to edit using the project number saved on the projects form
        Dim editrow As CometDatabaseDataSet.JCPRJRow
        ' The key comes from frmJCProjects.TempPrjNo, so the caller must set it before calling
        ' ShowDialog in "Edit" mode.
        editrow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(frmJCProjects.TempPrjNo)
        If Not editrow Is Nothing Then
            ' The number is the lookup key for EditRecord, so it is made read-only here to keep
            ' the same row targeted on save.
            txtPrjNo.ReadOnly = True
            txtPrjNo.BackColor = Color.LightGray
            txtPrjNo.Text = editrow.PrjNo
            txtDesc.Text = editrow.PrjName
            txtPrjAbr.Text = editrow.PrjAbr
            'Set tab order to Description field
            txtDesc.Select()
        Else
            'We shouldn't be here, but just in case, tell the user that the recod is not found
            MsgBox("The selected record cannot be found.  It may have been removed by another user.", _
                   MsgBoxStyle.OkOnly, "Edit Project")
            Me.Close()
            Exit Sub
        End If
    End Sub

#End Region

#Region " Add/Edit Record Procedures "

    Private Sub AddRecord()

        'Perform form validations
        If ValidateForm() = True Then
            'If validations pass then
            'Create the new row
            'Add the values
            Dim drNew As DataRow
            drNew = frmMain.CometDataSet.JCPRJ.NewRow()
            ' PrjNo is filled by ValidateForm just above, already made positive, so the stored
            ' number can differ from what the box shows.
            drNew("PrjNo") = PrjNo
            drNew("PrjName") = txtDesc.Text
            drNew("PrjAbr") = txtPrjAbr.Text

            Try
                frmMain.CometDataSet.JCPRJ.Rows.Add(drNew)
                ' AcceptChanges runs only if Update does not throw. On failure the new row stays
                ' in the shared table with its Added state.
                daJCPRJAdapter.Update(frmMain.CometDataSet.JCPRJ)
                frmMain.CometDataSet.JCPRJ.AcceptChanges()
            Catch ex As Exception
                MsgBox("Add Project failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Add Project")
            End Try

            ' This is reached after a failed save as well, so OK here means the dialog was
            ' accepted, not that the row was stored.
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Else
            'Since the validations failed, reset the cursor and return to the form
            'so the user can correct the information
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
    End Sub

    Private Sub EditRecord()

        'Perform form validations
        If ValidateForm() = True Then
            'If validations pass then
            'Look for the row, and if it is found then
            '   Save the new values to the dataset
            'Edit the row and change the values
            Dim editrow As CometDatabaseDataSet.JCPRJRow
            ' The number box is read-only in edit mode, so this finds the row that was loaded
            ' unless it has since been removed.
            editrow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(Me.txtPrjNo.Text)
            If Not editrow Is Nothing Then
                editrow.PrjName = txtDesc.Text
                editrow.PrjAbr = txtPrjAbr.Text

                Try
                    'Update the dataset and save the changes
                    Me.Validate()
                    daJCPRJAdapter.Update(frmMain.CometDataSet.JCPRJ)

                    frmMain.CometDataSet.JCPRJ.AcceptChanges()
                Catch ex As Exception
                    MsgBox("Edit Project Description failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Edit Project")
                End Try
            Else
                MsgBox("The selected record cannot be found.  It may have been removed by another user.", _
                       MsgBoxStyle.OkOnly, "Edit Project")
            End If
            'Set the dialog return value and close the form
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Else
            'Since the validations failed, reset the cursor and return to the form
            'so the user can correct the information
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
    End Sub

#End Region

#Region " Common Procedures "

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        ' Dispose destroys the form, so this instance cannot be shown again after Cancel.
        Me.Dispose()
    End Sub

    Private Sub txtPrjNo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrjNo.DoubleClick
        'Select all of the text when the user double-clicks inside the text box
        txtPrjNo.SelectAll()
    End Sub

    Private Sub txtPrjNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrjNo.GotFocus
        'Select all of the text when the user tabs into the text box
        txtPrjNo.SelectAll()
    End Sub

    Private Sub txtDesc_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDesc.DoubleClick
        'Select all of the text when the user double-clicks inside the text box
        txtDesc.SelectAll()
    End Sub

    Private Sub txtDesc_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDesc.GotFocus
        'Select all of the text when the user tabs into the text box
        txtDesc.SelectAll()
    End Sub

    Private Sub txtPrjAbr_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrjAbr.DoubleClick
        'Select all of the text when the user double-clicks inside the text box
        txtPrjAbr.SelectAll()
    End Sub

    Private Sub txtPrjAbr_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrjAbr.GotFocus
        'Select all of the text when the user tabs into the text box
        txtPrjAbr.SelectAll()
    End Sub

    Private Function ValidateForm() As Boolean
        'Primary Validation Routine - if all rules are followed then return True (Valid)

        Dim Valid As Boolean = True

        If FormMode = "Add" Then
            'Check the Project Number if adding a record
            If IsBlank(Me.txtPrjNo.Text) Or Me.txtPrjNo.Text = "" Then
                Valid = False
                ErrorProvider1.SetError(txtPrjNo, "Project number is required.")
            End If
            'Make sure there are no dups
            If Not Me.txtPrjNo.Text = "" Then
                ' A negative entry is taken as its absolute value, e.g. "-12" becomes 12. The box
                ' allows no decimal digits, so the conversion to Integer does not round.
                If CDbl(Me.txtPrjNo.Text) < 0 Then
                    PrjNo = CDbl(Me.txtPrjNo.Text) * -1
                Else
                    PrjNo = Me.txtPrjNo.Text
                End If
                Dim TempRow As CometDatabaseDataSet.JCPRJRow
                ' The duplicate check runs only when adding. In edit mode the number cannot
                ' change.
                TempRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(PrjNo)
                If Not TempRow Is Nothing Then
                    Valid = False
                    ErrorProvider1.SetError(txtPrjNo, "Project number already exists.")
                    ' This writes the positive number back to the box so the user sees which
                    ' existing project it clashed with.
                    txtPrjNo.Text = PrjNo
                End If
            End If
        End If

        'Check the Description
        If IsBlank(Me.txtDesc.Text) Then
            Valid = False
            ErrorProvider1.SetError(txtDesc, "Project description is required.")
        End If

        'We're Done! All other fields are optional, so if they left anything blank, no message needs to be displayed.
        'All that is really important is to disallow duplicate Project Numbers.

        Return Valid
    End Function

#End Region

End Class
