''' <summary>
''' Adds or edits one customer (ArCus row): number, name, address, phone and e-mail. The caller
''' opens it with ShowDialog("Add") or ShowDialog("Edit"); Edit loads frmARCust.tmpCustNo.
''' </summary>
Public Class frmARCustDetail

    ''' <summary>
    ''' Holds "Add" or "Edit" once ProcessAddLoad or ProcessEditLoad has run. ValidateForm and
    ''' btnOK_Click read it, and any value other than "Add" sends btnOK_Click down the edit path.
    ''' </summary>
    Private FormMode As String = String.Empty

    ''' <summary>Entry boxes and the ArCus columns they hold.</summary>
    Private Function FieldList() As Object()()
        ' Each inner array pairs an entry box with its ArCus column name. ProcessEditLoad uses
        ' this one list to load the boxes and btnOK_Click uses it to save them, so a field added
        ' here is handled in both places.
        Return New Object()() {New Object() {txtName, "CusName"}, New Object() {txtAddr1, "CusAdd1"}, New Object() {txtAddr2, "CusAdd2"}, _
            New Object() {txtCity, "CusCity"}, New Object() {txtState, "CusState"}, New Object() {txtZip, "CusZip"}, _
            New Object() {txtPhone, "CusPhNo1"}, New Object() {txtEmail, "CusEMal"}}
    End Function

    Private Sub frmARCustDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        gfn_EnterTab(Me)
        ' The customer table belongs to frmMain's shared data set, so it is filled only while
        ' empty and then reused by later openings.
        If frmMain.CometDataSet.ArCus.Rows.Count = 0 Then daARCusAdapter.Fill(frmMain.CometDataSet.ArCus)
    End Sub

    ''' <summary>
    ''' The ByRef parameter hides the FormMode field; the field is set only inside ProcessAddLoad or
    ''' ProcessEditLoad. Mode text other than "Add" or "Edit" shows the form without setting it.
    ''' </summary>
    Public Overloads Function ShowDialog(ByRef FormMode As String) As DialogResult
        ErrorProvider1.Clear()
        If FormMode = "Add" Then
            ProcessAddLoad()
        ElseIf FormMode = "Edit" Then
            ProcessEditLoad()
        End If
        Return MyBase.ShowDialog()
    End Function

    Private Sub ProcessAddLoad()
        FormMode = "Add"
        Me.Text = "Add Customer"
        txtCustNo.ReadOnly = False
        txtCustNo.BackColor = Color.White
        txtCustNo.Select()
    End Sub

    Private Sub ProcessEditLoad()
        FormMode = "Edit"
        Me.Text = "Edit Customer"
        Dim cusRow As CometDatabaseDataSet.ArCusRow = frmMain.CometDataSet.ArCus.FindByCusNo(CInt(frmARCust.tmpCustNo))
        txtCustNo.Text = frmARCust.tmpCustNo
        For Each fld As Object() In FieldList()
            CType(fld(0), TextBox).Text = GetDBValue(cusRow, fld(1))
        Next
        ' The number is the key EditRecord finds the row by, so it cannot be changed.
        txtCustNo.ReadOnly = True
        txtCustNo.BackColor = Color.LightGray
        txtName.Select()
    End Sub

    Private Function ValidateForm() As Boolean
        ValidateForm = True
        ErrorProvider1.Clear()
        If FormMode = "Add" Then
            ' Val rejects zero and negatives, so "-5" fails even though it is numeric, while "12"
            ' goes on to the duplicate check.
            If Not IsNumeric(txtCustNo.Text) OrElse Val(txtCustNo.Text) <= 0 Then
                ValidateForm = False
                ErrorProvider1.SetError(txtCustNo, "Customer No. is required.")
            ElseIf Not frmMain.CometDataSet.ArCus.FindByCusNo(CInt(txtCustNo.Text)) Is Nothing Then
                ValidateForm = False
                ErrorProvider1.SetError(txtCustNo, "Customer already exists.")
            End If
        End If
        ' The name check runs in both modes, so a bad number and a blank name are flagged
        ' together.
        If IsBlank(txtName.Text) Then
            ValidateForm = False
            ErrorProvider1.SetError(txtName, "Name is required.")
        End If
    End Function

    ''' <summary>
    ''' Saves the customer. A new customer starts with every amount and code at 0, so the posting
    ''' routines can add to them.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not ValidateForm() Then Exit Sub
        Dim cusRow As CometDatabaseDataSet.ArCusRow
        If FormMode = "Add" Then
            cusRow = frmMain.CometDataSet.ArCus.NewArCusRow
            ' Only columns that are neither String nor Date are zeroed; text and date columns are
            ' left untouched here.
            For Each col As DataColumn In cusRow.Table.Columns
                If col.DataType IsNot GetType(String) AndAlso col.DataType IsNot GetType(Date) Then cusRow(col) = 0
            Next
            ' The key is set after the loop, because the loop also sets CusNo to 0.
            cusRow.CusNo = CInt(txtCustNo.Text)
        Else
            cusRow = frmMain.CometDataSet.ArCus.FindByCusNo(CInt(txtCustNo.Text))
        End If
        For Each fld As Object() In FieldList()
            cusRow(CStr(fld(1))) = CType(fld(0), TextBox).Text
        Next
        Try
            ' Only a new row needs adding; in Edit mode the row is already in the table and is
            ' only modified.
            If FormMode = "Add" Then frmMain.CometDataSet.ArCus.AddArCusRow(cusRow)
            daARCusAdapter.Update(frmMain.CometDataSet.ArCus)
            frmMain.CometDataSet.ArCus.AcceptChanges()
        Catch ex As Exception
            MsgBox("Saving customer failed with error: " & ex.Message, MsgBoxStyle.OkOnly, Me.Text)
            Exit Sub
        End Try
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
