''' <summary>
''' Adds or edits one lender (JCDrLndr row). The caller opens it with ShowDialog("Add") or
''' ShowDialog("Edit"); Edit loads frmJCLender.TempLender. LenderID is numbered by the table.
''' </summary>
Public Class frmJCLenderDetail

    ''' <summary>
    ''' Holds the mode passed to ShowDialog. btnOK_Click treats any value other than "Add" as an
    ''' edit of frmJCLender.TempLender.
    ''' </summary>
    Private FormMode As String = String.Empty

    ''' <summary>Entry boxes and the JCDrLndr columns they hold.</summary>
    Private Function FieldList() As Object()()
        ' ShowDialog and btnOK_Click both walk these box/column pairs, so a field added here is
        ' loaded on edit and saved in both modes.
        Return New Object()() {New Object() {txtName, "LenderName"}, New Object() {txtContact, "ContactName"}, _
            New Object() {txtPhone, "ContactPhone"}, New Object() {txtFax, "ContactFax"}, New Object() {txtAddr1, "Addr1"}, _
            New Object() {txtAddr2, "Addr2"}, New Object() {txtAddr3, "Addr3"}, New Object() {txtCity, "City"}, _
            New Object() {txtST, "ST"}, New Object() {txtZip, "Zip"}}
    End Function

    Private Sub frmJCLenderDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        gfn_EnterTab(Me)
    End Sub

    Public Overloads Function ShowDialog(ByRef FormMode As String) As DialogResult
        ' This clears any error flag left from the last time the dialog was shown.
        ErrorProvider1.Clear()
        ' The ByRef parameter hides the field, so Me is needed to store the mode.
        Me.FormMode = FormMode
        If FormMode = "Add" Then
            Me.Text = "Add Lender"
        ElseIf FormMode = "Edit" Then
            Me.Text = "Edit Lender"
            Dim lndrRow As CometDatabaseDataSet.JCDrLndrRow = frmMain.CometDataSet.JCDrLndr.FindByLenderID(frmJCLender.TempLender)
            For Each fld As Object() In FieldList()
                CType(fld(0), TextBox).Text = GetDBValue(lndrRow, fld(1))
            Next
        End If
        txtName.Select()
        Return MyBase.ShowDialog()
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' A blank name keeps the dialog open with an error flag, and nothing is written.
        If IsBlank(txtName.Text) Then
            ErrorProvider1.SetError(txtName, "Lender Name is required.")
            Exit Sub
        End If
        Dim lndrRow As CometDatabaseDataSet.JCDrLndrRow
        If FormMode = "Add" Then
            lndrRow = frmMain.CometDataSet.JCDrLndr.NewJCDrLndrRow
        Else
            lndrRow = frmMain.CometDataSet.JCDrLndr.FindByLenderID(frmJCLender.TempLender)
        End If
        For Each fld As Object() In FieldList()
            ' Text is stored as typed, so an empty box saves an empty string to its column.
            lndrRow(CStr(fld(1))) = CType(fld(0), TextBox).Text
        Next
        Try
            ' Only Add inserts the row. In both modes, Update writes the table to the database and
            ' AcceptChanges marks its rows unchanged. If this fails, the message is shown and the
            ' dialog stays open.
            If FormMode = "Add" Then frmMain.CometDataSet.JCDrLndr.AddJCDrLndrRow(lndrRow)
            daJCDrLndrAdapter.Update(frmMain.CometDataSet.JCDrLndr)
            frmMain.CometDataSet.JCDrLndr.AcceptChanges()
        Catch ex As Exception
            MsgBox("Saving lender failed with error: " & ex.Message, MsgBoxStyle.OkOnly, Me.Text)
            Exit Sub
        End Try
        ' OK is returned only after a successful save.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
