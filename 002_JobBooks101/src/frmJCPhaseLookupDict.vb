' Presents a phase dictionary lookup that lists rows of the shared JCSPH table, filtered to one
' dictionary ID. It writes the chosen row's phase number into a caller-supplied control. The
' ShowDialog overload sets the filter before the base dialog raises Load and binds the grid. The
' OK button, a grid double-click and Enter in the search box all commit through
' SetDestinationField. Typing in the search box jumps to the first row that matches on the current
' sort column. The form disposes itself when closed, so each use needs a new instance.
Imports Janus.Windows.GridEX

Public Class frmJCPhaseLookupDict
    Public DestinationField As Control
    Private Sub frmJCPhaseLookupDict_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Cursor = Cursors.WaitCursor
        With frmMain.CometDataSet
            ' Fills the shared table only while it is empty, so rows loaded earlier by any form
            ' are reused.
            If .JCSPH.Rows.Count = 0 Then
                daJCSPHAdapter.Fill(.JCSPH)
            End If
        End With
        grdEX1.SetDataBinding(frmMain.CometDataSet, "JCSPH")
        If Not grdEX1.RowCount = 0 Then
            grdEX1.Row = 0
        End If
        txtSearch.Select()
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Shows only rows whose SPhID equals PhDictionary, wrapped as a one-condition group, and then
    ''' shows the form modally.
    ''' </summary>
    Public Overloads Function ShowDialog(ByRef PhDictionary As String) As DialogResult
        Dim PhColumn As GridEXColumn = grdEX1.RootTable.Columns("SPhID")
        Dim FilterCondition0 As New GridEXFilterCondition(PhColumn, ConditionOperator.Equal, PhDictionary)
        Dim FilterCondition2 As New GridEXFilterCondition
        FilterCondition2.AddCondition(FilterCondition0)
        grdEX1.RootTable.FilterCondition = FilterCondition2
        Return MyBase.ShowDialog()
    End Function

    Private Sub frmJCPhaseLookupDict_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Because the form is disposed on close, a closed instance cannot be shown again.
        Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        DialogResult = Windows.Forms.DialogResult.OK
        SetDestinationField()
        Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub SetDestinationField()
        ' Without a destination control or a current row, nothing is written, and the caller gets
        ' only the DialogResult.
        If DestinationField IsNot Nothing AndAlso grdEX1.CurrentRow IsNot Nothing Then
            DestinationField.Text = grdEX1.CurrentRow.Cells("SPhPhNo").Value.ToString
        End If
    End Sub

    Private Sub grdEX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick
        DialogResult = Windows.Forms.DialogResult.OK
        SetDestinationField()
        Close()
    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        Dim Comparison As String = ""
        Dim Success As Boolean
        ' The first sort key picks the column to search. When there are no sort keys, Comparison
        ' stays empty and no search runs.
        For Each SortKey As GridEXSortKey In grdEX1.RootTable.SortKeys
            Comparison = SortKey.Column.Key
            Exit For
        Next
        Select Case Comparison
            Case "SPhPhNo"
                Success = grdEX1.Find(grdEX1.RootTable.Columns("SPhPhNo"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "SPhDesc"
                Success = grdEX1.Find(grdEX1.RootTable.Columns("SPhDesc"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
        End Select
        ' When there is no match, including when the sort column cannot be searched, the selection
        ' goes back to the first row.
        If Not Success AndAlso grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If
    End Sub

    Private Sub grdEX1_SortKeysChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdEX1.SortKeysChanged
        ' After a re-sort, the top row is selected and focus returns to the search box.
        If Not grdEX1.RowCount = 0 Then
            grdEX1.Row = 0
        End If
        txtSearch.Select()
    End Sub

    Private Sub txtSearch_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                DialogResult = Windows.Forms.DialogResult.OK
                SetDestinationField()
                Close()
        End Select

    End Sub
End Class
