Public Class frmARTermsDetail

    ''' <summary>
    ''' Set by ProcessAddLoad or ProcessEditLoad. btnOK_Click treats any value other than "Add" as
    ''' an edit.
    ''' </summary>
    Private FormMode As String = String.Empty
    Private tmpTermNo As Long 'holds term # as entered
    Private Sub frmARTermsDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor

        gfn_EnterTab(Me)

        ' Fills the shared ArTerm table that the duplicate check and the saves look up.
        daARTermAdapter.Fill(frmMain.CometDataSet.ArTerm)
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Hides the base ShowDialog so the mode is set up before the dialog opens. Errors from an
    ''' earlier showing of this form are cleared first.
    ''' </summary>
    Public Overloads Function ShowDialog(ByRef FormMode As String) As System.Windows.Forms.DialogResult

        ErrorProvider1.Clear()

        If FormMode = "Add" Then

            ProcessAddLoad()

        ElseIf FormMode = "Edit" Then

            ProcessEditLoad()
        End If

        'Call base ShowDialog to get the dialog displayed.
        Return MyBase.ShowDialog()
    End Function
    Private Sub ProcessAddLoad()
        FormMode = "Add"
        Me.Text = "Add Term"

        txtTermNo.Enabled = True

        txtTermNo.ReadOnly = False
        txtTermNo.BackColor = Color.White

        ' Starting at 0 makes the "required" check fail until a term number is entered.
        txtTermNo.Value = 0
        txtDesc.Text = String.Empty
        txtDueDays.Value = 0

        txtTermNo.Select()
    End Sub
    Private Sub ProcessEditLoad()
        FormMode = "Edit"
        Me.Text = "Edit Term"

        Dim drArTermRow As CometDatabaseDataSet.ArTermRow 'data row for A/R terms record from Database

        ' The term to edit comes from frmARTerms.tmpTerm. The row is filled in only if it exists
        ' in the loaded table.
        drArTermRow = frmMain.CometDataSet.ArTerm.FindByARTrmNo(CType(frmARTerms.tmpTerm, Byte))

        If Not drArTermRow Is Nothing Then
            txtTermNo.Text = drArTermRow.ARTrmNo
            txtDesc.Text = drArTermRow.ARTrmDesc
            txtDueDays.Value = drArTermRow.ARTrmDDay
        End If

        ' In Edit mode the term number is the key EditRecord uses to find the row, so it cannot be
        ' changed.
        txtTermNo.ReadOnly = True
        txtTermNo.BackColor = Color.LightGray

        txtDesc.Select()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Cursor = Cursors.WaitCursor

        If FormMode = "Add" Then
            AddRecord()
        Else
            EditRecord()
        End If
    End Sub

    Private Function ValidateForm() As Boolean
        Dim Temp As Boolean = True

        If FormMode = "Add" Then

            If txtTermNo.Value = 0 Then
                Temp = False
                ErrorProvider1.SetError(txtTermNo, "Term No. is required.")
            End If
            ' Negative entries are looked up by their absolute value. For example, -5 is checked
            ' as term 5.
            If Not txtTermNo.Value = 0 Then
                'make copy of term no. in case we change it to positive value
                If txtTermNo.Value < 0 Then
                    tmpTermNo = txtTermNo.Value * -1
                Else
                    tmpTermNo = txtTermNo.Value
                End If

                Dim drArTermRow As CometDatabaseDataSet.ArTermRow 'data row for A/R terms record from Database
                ' CType to Byte throws for values above 255. MaxLength 2 on the box keeps entries
                ' within range.
                drArTermRow = frmMain.CometDataSet.ArTerm.FindByARTrmNo(CType(tmpTermNo, Byte))
                If Not drArTermRow Is Nothing Then
                    Temp = False
                    ErrorProvider1.SetError(txtTermNo, "Term already exists.")
                    ' On a duplicate, the box is reset to the positive number that was checked.
                    txtTermNo.Text = tmpTermNo
                End If
            End If

        End If

        If IsBlank(txtDesc.Text) Then
            Temp = False
            ErrorProvider1.SetError(txtDesc, "Description is required.")
        End If
        If IsBlank(CType(txtDueDays.Value, String)) Then
            Temp = False
            ErrorProvider1.SetError(txtDueDays, "Due Days is required.")
        End If

        Return Temp
    End Function

    Private Sub AddRecord()
        Dim drArTermRow As DataRow 'data row for A/R terms record from Database

        If ValidateForm() = True Then


            drArTermRow = frmMain.CometDataSet.ArTerm.NewRow

            drArTermRow.Item("ARTrmNo") = tmpTermNo
            drArTermRow.Item("ARTrmDesc") = txtDesc.Text
            drArTermRow.Item("ARTrmDDay") = txtDueDays.Value
            ' The form has no entry for these columns, so new terms start them at 0.
            drArTermRow.Item("ARTrmDis") = 0
            drArTermRow.Item("ARTrmdisPaid") = 0
            drArTermRow.Item("ARTrmfinchrg") = 0

            Try
                frmMain.CometDataSet.ArTerm.Rows.Add(drArTermRow)
                daARTermAdapter.Update(frmMain.CometDataSet.ArTerm)
                'Accept changes into DataTable. Once changes are added to the dataset, become pending until accepted; 
                '   otherwise in case client cancels/rejects the pending changes, you could restore the old values;
                '   otherwise changes are considered to be final as of AcceptChanges()
                frmMain.CometDataSet.ArTerm.AcceptChanges()
            Catch ex As Exception
                MsgBox("Add Term failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Add Term")
                drArTermRow.RejectChanges()
                Me.Cursor = Cursors.Default
                Exit Sub
            End Try

            Me.DialogResult = DialogResult.OK
            Me.Close()
        Else
            ' On failed validation the dialog stays open, so the wait cursor is reset here.
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub EditRecord()
        Dim drArTermRow As CometDatabaseDataSet.ArTermRow 'data row for A/R terms record from Database

        If ValidateForm() = True Then
            drArTermRow = frmMain.CometDataSet.ArTerm.FindByARTrmNo(CType(txtTermNo.Value, Byte))

            drArTermRow.ARTrmDesc = txtDesc.Text
            drArTermRow.ARTrmDDay = txtDueDays.Value

            Try
                Me.Validate()
                daARTermAdapter.Update(frmMain.CometDataSet.ArTerm)
                'Accept changes into DataTable. Once changes are added to the dataset, become pending until accepted; 
                '   otherwise in case client cancels/rejects the pending changes, you could restore the old values;
                '   otherwise changes are considered to be final as of AcceptChanges()
                frmMain.CometDataSet.ArTerm.AcceptChanges()
            Catch ex As Exception
                MsgBox("Edit Term failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Edit Term")
                drArTermRow.RejectChanges()
                Me.Cursor = Cursors.Default
                Exit Sub
            End Try

            Me.DialogResult = DialogResult.OK
            Me.Close()
        Else
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Selecting the text means typing replaces the current description.
    ''' </summary>
    Private Sub txtDesc_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDesc.GotFocus
        txtDesc.SelectAll()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
