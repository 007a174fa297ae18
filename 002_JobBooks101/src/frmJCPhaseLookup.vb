' Presents a lookup dialog for one project and job. It lists rows of the shared JCJPH table,
' narrowed by a project-and-job filter, and returns the phase number of the chosen row. Callers
' use the ShowDialog overload, which sets the filter before the base dialog raises Load and binds
' the grid. The OK button, Enter in the search box and a grid double-click all commit the current
' row through SetDestinationField.
Imports Janus.Windows.GridEX

Public Class frmJCPhaseLookup
    ''' <summary>
    ''' When set, this control receives the chosen phase number in its Text. When left Nothing, the
    ''' result goes to SelectedPhase instead.
    ''' </summary>
    Public DestinationField As Control
    Public SelectedPhase As String
    Private Sub frmJCPhaseLookup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Cursor = Cursors.WaitCursor
        ' The table lives in the main form's shared data set, so it is filled from the adapter
        ' only while it is empty. Later opens reuse the rows already loaded.
        With frmMain.CometDataSet
            If .JCJPH.Rows.Count = 0 Then
                daJCJPHAdapter.Fill(.JCJPH)
            End If
        End With
        grdEX1.SetDataBinding(frmMain.CometDataSet, "JCJPH")
        ' Selecting the first row gives an immediate commit a current row to read.
        If Not grdEX1.RowCount = 0 Then
            grdEX1.Row = 0
        End If
        txtSearch.Select()
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Builds an And filter on both project and job number. For example, project 100 and job 5 show
    ''' only rows whose JPhPrNo is 100 and JPhJbNo is 5. It then shows the form modally and returns
    ''' its result.
    ''' </summary>
    Public Overloads Function ShowDialog(ByRef Project As String, ByRef Job As String) As DialogResult
        Dim PrColumn As GridEXColumn = grdEX1.RootTable.Columns("JPhPrNo")
        Dim JbColumn As GridEXColumn = grdEX1.RootTable.Columns("JPhJbNo")

        Dim FilterCondition0 As New GridEXFilterCondition(PrColumn, ConditionOperator.Equal, Project)
        Dim FilterCondition1 As New GridEXFilterCondition(JbColumn, ConditionOperator.Equal, Job)

        Dim FilterCondition2 As New GridEXFilterCondition
        FilterCondition2.AddCondition(FilterCondition0)
        FilterCondition2.AddCondition(LogicalOperator.And, FilterCondition1)

        grdEX1.RootTable.FilterCondition = FilterCondition2
        Return MyBase.ShowDialog()
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' DialogResult is set before Close so that the modal ShowDialog call returns OK.
        DialogResult = Windows.Forms.DialogResult.OK
        SetDestinationField()
        Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub SetDestinationField()
        ' A destination control takes priority, and SelectedPhase is written only when no control
        ' is set. With an empty grid, neither is touched.
        If DestinationField IsNot Nothing AndAlso grdEX1.RowCount > 0 Then
            DestinationField.Text = grdEX1.CurrentRow.Cells("JPhPhNo").Value.ToString
        Else
            If grdEX1.RowCount > 0 Then
                SelectedPhase = grdEX1.CurrentRow.Cells("JPhPhNo").Value.ToString
            End If
        End If

    End Sub

    Private Sub grdEX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick
        DialogResult = Windows.Forms.DialogResult.OK
        SetDestinationField()
        Close()
    End Sub

    Private Sub txtSearch_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                DialogResult = Windows.Forms.DialogResult.OK
                SetDestinationField()
                Close()
        End Select
    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        Dim Comparison As String = ""
        Dim Success As Boolean
        ' Only the first sort key matters, because its column decides which field the typed text
        ' is matched against.
        For Each SortKey As GridEXSortKey In grdEX1.RootTable.SortKeys
            Comparison = SortKey.Column.Key
            Exit For
        Next
        ' With no sort key, or a sort on any other column, no search runs and Success stays False.
        Select Case Comparison
            Case "JPhPhNo"
                Success = grdEX1.Find(grdEX1.RootTable.Columns("JPhPhNo"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "JPhDesc"
                Success = grdEX1.Find(grdEX1.RootTable.Columns("JPhDesc"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
        End Select
        ' When there is no match, the grid falls back to its first row. For example, if rows are
        ' sorted by JPhDesc and the user types a prefix that no description starts with, the
        ' selection returns to row 0.
        If Not Success AndAlso grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If
    End Sub

    Private Sub grdEX1_SortKeysChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdEX1.SortKeysChanged
        ' Re-sorting reorders the rows, so the selection returns to the top and focus goes back to
        ' the search box for a fresh search.
        If Not grdEX1.RowCount = 0 Then
            grdEX1.Row = 0
        End If
        txtSearch.Select()
    End Sub
End Class
