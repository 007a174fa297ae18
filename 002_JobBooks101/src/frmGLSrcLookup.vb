' Lets the user pick a GL source code from the shared GLSOR table and hands it back to the caller.
' On load, the table is filled if it is empty and bound to the grid. Typing in the search box
' moves the grid to the first match in whichever column is the first sort key. OK, Enter or a
' double-click sets DialogResult to OK, copies the current row's SorCode into DestinationField or
' SelectedSource, and closes the form.
Imports Janus.Windows.GridEX

Public Class frmGLSrcLookup

    Public DestinationField As Control
    Public SelectedSource As String

    Private Sub frmSrcLookup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The table lives on frmMain's dataset, so it is filled only when empty and is reused by
        ' later lookups.
        If frmMain.CometDataSet.GLSOR.Rows.Count = 0 Then
            daGLSORAdapter.Fill(frmMain.CometDataSet.GLSOR)
        End If

        grdEX1.DataSource = frmMain.CometDataSet
        grdEX1.DataMember = frmMain.CometDataSet.GLSOR.TableName

        btnOK.Enabled = True

        ' With no rows, OK is disabled because SetDestinationField reads the current row.
        If grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        ElseIf grdEX1.RowCount = 0 Then
            btnOK.Enabled = False
        End If

        txtSearch.Select()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()

    End Sub

    Private Sub SetDestinationField()

        ' Callers either pass a control to receive the code, or read SelectedSource after the
        ' dialog closes.
        If Not DestinationField Is Nothing Then
            DestinationField.Text = grdEX1.CurrentRow.Cells("SorCode").Value.ToString
        Else
            SelectedSource = grdEX1.CurrentRow.Cells("SorCode").Value.ToString
        End If

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        DialogResult = Windows.Forms.DialogResult.OK
        SetDestinationField()
        Close()

    End Sub

    Private Sub txtSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown

        Select Case e.KeyCode

            Case Keys.Enter

                If grdEX1.CurrentRow Is Nothing Then Exit Sub
                DialogResult = Windows.Forms.DialogResult.OK
                SetDestinationField()
                Close()

        End Select

    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged

        Dim strKey As String = ""

        ' Only the first sort key matters; with none, strKey stays empty and no search runs.
        For Each FirstKey As GridEXSortKey In grdEX1.RootTable.SortKeys
            strKey = FirstKey.Column.Key
            Exit For
        Next

        Dim bSearch As Boolean

        Select Case strKey
            Case "SorCode"
                bSearch = grdEX1.Find(grdEX1.RootTable.Columns("SorCode"), ConditionOperator.Contains, txtSearch.Text, -1, 1)
            Case "SorDesc"
                bSearch = grdEX1.Find(grdEX1.RootTable.Columns("SorDesc"), ConditionOperator.Contains, txtSearch.Text, -1, 1)
        End Select

        ' A failed search, or none at all, puts the selection back on the first row.
        If Not bSearch AndAlso grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If

    End Sub

    Private Sub grdEX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick

        If grdEX1.CurrentRow Is Nothing Then Exit Sub

        DialogResult = Windows.Forms.DialogResult.OK
        SetDestinationField()
        Close()

    End Sub
End Class
