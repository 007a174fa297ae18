''' <summary>
''' Lets the user pick a job from the JCDES table of the main form's shared data set, and reports
''' the choice by writing the DesJbNo value into DestinationField when one is set, or into
''' SelectedJob otherwise. Load fills the shared table only when it has no rows, then binds the grid
''' and selects the first row. The ShowDialog overload keeps only rows whose DesPrNo equals the
''' given value. Typing in the search box jumps to a matching row in the first sort column. OK,
''' Enter and double-click all set the result through SetDestinationField.
''' </summary>
Public Class frmJCJobLookup

    Public DestinationField As Control 'if opened from another form
    Public SelectedJob As String        'will contain the selected job if no destination field is set

    Private Sub frmJCJobLookup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor = Cursors.WaitCursor


        ' The shared table is filled once and reused on later opens of this form, so it is not
        ' reloaded here.
        If My.Forms.frmMain.CometDataSet.JCDES.Rows.Count = 0 Then
            daJCDESAdapter.Fill(My.Forms.frmMain.CometDataSet.JCDES)

        End If
        grdEX1.SetDataBinding(My.Forms.frmMain.CometDataSet, "JCDES")
        btnOK.Enabled = True

        ' The OK button is disabled on an empty list; Enter and double-click do not close it either.
        If grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        ElseIf grdEX1.RowCount = 0 Then
            btnOK.Enabled = False

        End If

        txtSearch.Select()
        Cursor = Cursors.Default
    End Sub

    Overloads Function ShowDialog(ByRef Project As String) As DialogResult

        ' Project is only read, never assigned, so the caller's variable comes back unchanged
        ' despite ByRef.
        Dim filterCondition As New Janus.Windows.GridEX.GridEXFilterCondition(grdEX1.RootTable.Columns("DesPrNo"), Janus.Windows.GridEX.ConditionOperator.Equal, Project)
        grdEX1.RootTable.FilterCondition = filterCondition
        Return MyBase.ShowDialog()

    End Function

    'btnOk stuff
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        DialogResult = DialogResult.OK
        SetDestinationField()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    'set the properties...
    Private Sub SetDestinationField()
        ' With no rows, neither target is set.
        If grdEX1.RowCount = 0 Then Exit Sub
        If Not DestinationField Is Nothing Then
            ' Reads the current row, which Load, the search and sort changes all move.
            DestinationField.Text = grdEX1.CurrentRow().Cells("DesJbNo").Value.ToString()
        Else
            SelectedJob = grdEX1.CurrentRow().Cells("DesJbNo").Value.ToString()
        End If
    End Sub

    'double and keydown event
    Private Sub grdEX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick
        If grdEX1.RowCount = 0 Then Exit Sub
        DialogResult = DialogResult.OK
        SetDestinationField()
        Me.Close()
    End Sub
    Private Sub txtSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                If grdEX1.RowCount = 0 Then Exit Sub
                DialogResult = DialogResult.OK
                SetDestinationField()
                Me.Close()
        End Select
    End Sub


    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged

        Dim currCol As String = ""
        ' Only the first sort key counts. With no sort key, currCol stays empty, no case matches
        ' and Found stays False.
        For Each sk As Janus.Windows.GridEX.GridEXSortKey In grdEX1.RootTable.SortKeys
            currCol = sk.Column.Key
            Exit For
        Next

        Dim Found As Boolean

        Select Case currCol
            Case "DesJbNo"
                Found = grdEX1.Find(grdEX1.RootTable.Columns("DesJbNo"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)

            Case "DesName"
                Found = grdEX1.Find(grdEX1.RootTable.Columns("DesName"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)

            Case "DesLoNo"
                Found = grdEX1.Find(grdEX1.RootTable.Columns("DesLoNo"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)

        End Select

        ' When nothing matches, selection goes back to the first row. This also happens when the
        ' sort is on a column other than these three. Example: sorted by DesName, typing "Sm"
        ' selects the first name beginning with "Sm", while text with no match returns to row 0.
        If Not Found AndAlso grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If

    End Sub
    'set focus if sortkey is changed
    Private Sub grdEX1_SortKeysChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.SortKeysChanged
        ' After a re-sort, the top row is selected and focus returns to the search box, so further
        ' typing searches the new sort column.
        If grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If
        txtSearch.Select()
    End Sub


End Class
