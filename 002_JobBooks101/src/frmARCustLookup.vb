''' <summary>
''' A customer lookup dialog. On load it fills frmMain's shared ArCus table only if that table is
''' empty, binds the grid to it and puts focus in the search box. Typing in the search box moves the
''' grid to the first row whose value begins with the typed text, searching the column of the grid's
''' first sort key. OK, a grid double-click or Enter in the search box sets DialogResult to OK and
''' copies the current row out through SetDestinationField. Callers read DestinationField,
''' SelectedCustomer or SelectedCustName after the dialog closes.
''' </summary>
Public Class frmARCustLookup
    Public DestinationField As System.Windows.Forms.Control
    Public SelectedCustomer As String = String.Empty
    Public SelectedCustName As String = String.Empty

    Private Sub frmARCustLookup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ClearFormControls(Me)
        With Me.grdEX1

            'Set data grid to "ArCus" table
            If frmMain.CometDataSet.ArCus.Rows.Count = 0 Then
                ' The table is filled only when it is empty, so rows already loaded into the
                ' shared dataset are reused instead of queried again.
                daARCusAdapter.Fill(frmMain.CometDataSet.ArCus)
            End If

            .SetDataBinding(frmMain.CometDataSet, "ArCus")

            btnOK.Enabled = True

            ' With no customers, OK stays disabled, and every accept path later checks the row
            ' count too.
            If grdEX1.RowCount <> 0 Then
                grdEX1.Row = 0
            ElseIf grdEX1.RowCount = 0 Then
                btnOK.Enabled = False
            End If
        End With
        txtSearch.Text = String.Empty
        txtSearch.Select()
    End Sub

    Private Sub SetDestinationField()
        ' With a DestinationField, CusNo goes into that control's Text and SelectedCustomer is
        ' left unchanged. Without one, CusNo goes into SelectedCustomer. CusName always goes into
        ' SelectedCustName.
        If Not DestinationField Is Nothing Then
            With Me.grdEX1
                DestinationField.Text = .CurrentRow.Cells.Item("CusNo").Value.ToString
                SelectedCustName = .CurrentRow.Cells.Item("CusName").Value.ToString
            End With

        Else
            With Me.grdEX1
                SelectedCustomer = .CurrentRow.Cells.Item("CusNo").Value.ToString
                SelectedCustName = grdEX1.CurrentRow.Cells.Item("CusName").Value.ToString
            End With
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' In this branch DialogResult is never set to OK, so the caller gets no selection.
        If grdEX1.RowCount = 0 Then
            MsgBox("There are no Customers. Please add Customers to continue.", MsgBoxStyle.OkOnly, "Customer Lookup")
            btnOK.Enabled = False
        Else
            Me.DialogResult = DialogResult.OK
            SetDestinationField()
        End If
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub grdEX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick
        ' This leaves the dialog open when the grid has no rows, since SetDestinationField reads
        ' CurrentRow.
        If grdEX1.RowCount = 0 Then Exit Sub
        Me.DialogResult = DialogResult.OK
        SetDestinationField()
        Me.Close()
    End Sub


    Private Sub txtSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                If grdEX1.RowCount = 0 Then Exit Sub
                Me.DialogResult = DialogResult.OK
                SetDestinationField()
                Me.Close()
        End Select
    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged

        Dim stringReturn As String = ""

        Dim sKey As Janus.Windows.GridEX.GridEXSortKey
        ' Only the first sort key counts, because the loop exits after one pass.
        For Each sKey In grdEX1.RootTable.SortKeys
            stringReturn = sKey.Column.Key
            Exit For
        Next
        Dim RowFound As Boolean
        ' If the first sort key is neither CusNo nor CusName, or the grid is unsorted, no search
        ' runs and RowFound stays False.
        Select Case stringReturn
            Case "CusNo"
                RowFound = grdEX1.Find(grdEX1.RootTable.Columns("CusNo"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "CusName"
                RowFound = grdEX1.Find(grdEX1.RootTable.Columns("CusName"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
        End Select

        ' For example, typing text that no row begins with sends the selection back to the first
        ' row.
        If RowFound = False AndAlso grdEX1.RowCount <> 0 Then grdEX1.Row = 0

    End Sub

    Private Sub grdEX1_SortKeysChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.SortKeysChanged
        ' After a re-sort the selection returns to the top row and focus goes back to the search
        ' box, so the user can keep typing.
        If grdEX1.RowCount <> 0 Then grdEX1.Row = 0
        txtSearch.Select()
    End Sub

End Class
