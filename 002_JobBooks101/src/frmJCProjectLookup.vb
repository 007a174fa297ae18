''' <summary>
''' Lets the user pick a project from a grid bound to the JCPRJ table of frmMain's shared data set,
''' filling that table through the adapter only when it has no rows. Typing in the search box moves
''' to the first row whose first sort column begins with the typed text. OK, Enter and a
''' double-click each set the result to OK, copy the current row's PrjNo and close. The number goes
''' into DestinationField when the caller set one, otherwise into SelectedProject.
''' </summary>
Public Class frmJCProjectLookup

    Public DestinationField As System.Windows.Forms.Control
    Public SelectedProject As String

    Private Sub frmProjectLookup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor

        ' Rows already loaded elsewhere are reused, so the table is queried only while it is
        ' empty.
        If frmMain.CometDataSet.JCPRJ.Rows.Count = 0 Then
            daJCPRJAdapter.Fill(frmMain.CometDataSet.JCPRJ)
        End If
        grdEX1.SetDataBinding(frmMain.CometDataSet, "JCPRJ")
        btnOK.Enabled = True

        ' With no rows OK is disabled, since there is no current row to copy.
        If grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        ElseIf grdEX1.RowCount = 0 Then
            btnOK.Enabled = False
        End If

        Me.txtSearch.Select()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        SetDestinationField()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub SetDestinationField()
        If grdEX1.RowCount = 0 Then
            Exit Sub
        Else
            ' DestinationField takes priority; SelectedProject is written only when no control was
            ' supplied.
            If Not DestinationField Is Nothing Then
                DestinationField.Text = grdEX1.CurrentRow.Cells("PrjNo").Value.ToString
            Else
                SelectedProject = grdEX1.CurrentRow.Cells("PrjNo").Value.ToString
            End If
        End If
    End Sub

    Private Sub grdEX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick
        Me.DialogResult = Windows.Forms.DialogResult.OK
        SetDestinationField()
        Me.Close()
    End Sub

    Private Sub txtSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Me.DialogResult = Windows.Forms.DialogResult.OK
                SetDestinationField()
                Me.Close()
        End Select
    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        Dim SearchField As String = ""
        ' Only the first sort key counts. With no sort keys, or a sort on another column, no case
        ' matches and result stays False.
        For Each SortKey As Janus.Windows.GridEX.GridEXSortKey In Me.grdEX1.RootTable.SortKeys() 'Return the sort order 
            SearchField = SortKey.Column.Key
            Exit For
        Next
        Dim result As Boolean
        Select Case SearchField
            Case "PrjNo"
                result = Me.grdEX1.Find(Me.grdEX1.RootTable.Columns("PrjNo"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, Me.txtSearch.Text, -1, 1)
            Case "PrjName"
                result = Me.grdEX1.Find(Me.grdEX1.RootTable.Columns("PrjName"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, Me.txtSearch.Text, -1, 1)
            Case "PrjAbr"
                result = Me.grdEX1.Find(Me.grdEX1.RootTable.Columns("PrjAbr"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, Me.txtSearch.Text, -1, 1)
        End Select

        ' When nothing matches, the cursor returns to the first row instead of staying on an
        ' earlier hit.
        If Not result Then
            Me.grdEX1.Row = 0
        End If
    End Sub

    Private Sub grdEX1_SortKeysChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.SortKeysChanged
        If grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0 ' reset the record pointer
        End If
        ' Focus goes back to the search box, so the next search uses the new first sort column.
        Me.txtSearch.Select()

    End Sub
End Class
