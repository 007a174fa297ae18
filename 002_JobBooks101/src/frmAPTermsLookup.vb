' Shows the AP terms table in a grid so the user can pick a term by typing a search or by
' clicking. On load it fills the APTRM table in frmMain's CometDataSet, binds the grid to it and
' focuses the search box. Typing searches whichever column the grid is sorted by. OK, double-click
' and Enter all set DialogResult to OK, pass the current row's TrmNo to SetDestinationField and
' close the form. A caller either sets DestinationField so the term is written into that control,
' or leaves it Nothing and reads SelectedTerm afterwards.
Imports Janus.Windows.GridEX

Public Class frmAPTermsLookup
    Public DestinationField As Control
    Public SelectedTerm As String

#Region "~~~~~~~~~~~~~~~~~~~~~~~  Form ~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~"

    Private Sub frmAPTermsLookup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Cursor = Cursors.WaitCursor

        'fill the table data
        If frmMain.CometDataSet.APTRM.Rows.Count = 0 Then
            ' The table lives in frmMain's dataset, so rows loaded on an earlier opening are
            ' reused and are not fetched again.
            daAPTRMAdapter.Fill(frmMain.CometDataSet.APTRM)
        End If

        'fill grid
        Me.grdEX1.SetDataBinding(frmMain.CometDataSet, "APTRM")

        'fill up the screen
        If Me.grdEX1.RowCount <> 0 Then
            Me.grdEX1.Row = 0
        End If

        'Set focus 
        Me.txtSearch.Select()

        Me.Cursor = Cursors.Default

    End Sub


#End Region

#Region "~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~ Buttons ~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~"

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Me.DialogResult = Windows.Forms.DialogResult.OK
        SetDestinationField()
        'close the form
        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub SetDestinationField()

        ' With an empty grid there is no current row, so neither DestinationField nor SelectedTerm
        ' is changed.
        If Me.grdEX1.RowCount = 0 Then
            Exit Sub
        End If

        If Not Me.DestinationField Is Nothing Then
            ' The chosen value is always the TrmNo cell, even when the grid is sorted and searched
            ' by TrmDesc.
            Me.DestinationField.Text = Me.grdEX1.CurrentRow.Cells("TrmNo").Value.ToString
        Else
            Me.SelectedTerm = Me.grdEX1.CurrentRow.Cells("TrmNo").Value.ToString
        End If

    End Sub

#End Region

#Region "~~~~~~~~~~~~~~~~~~~~~~~~ Grid ~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~"

    Private Sub grdEX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick

        Me.DialogResult = Windows.Forms.DialogResult.OK
        SetDestinationField()
        Me.Close()

    End Sub

#End Region

#Region "~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~"

    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        Dim sSortKey As String
        Dim found As Boolean
        Dim c1 As Janus.Windows.GridEX.GridEXSortKey

        sSortKey = ""

        'get the name of the column that was used to sort the grid
        For Each c1 In Me.grdEX1.RootTable.SortKeys
            ' Only the first sort key counts, so the search follows the primary sort column.
            sSortKey = c1.Column.Key
            Exit For
        Next

        ' Example: with the grid sorted by TrmDesc, typing "Ne" moves to the first row whose
        ' description begins with "Ne". Any other sort column leaves found False.
        Select Case sSortKey

            Case "TrmNo"
                found = Me.grdEX1.Find(Me.grdEX1.RootTable.Columns("TrmNo"), ConditionOperator.BeginsWith, Me.txtSearch.Text, -1, 1)
            Case "TrmDesc"
                found = Me.grdEX1.Find(Me.grdEX1.RootTable.Columns("TrmDesc"), ConditionOperator.BeginsWith, Me.txtSearch.Text, -1, 1)
            Case Else
        End Select

        ' With no match, or no searchable sort column, the selection falls back to the first row.
        If found = False Then
            Me.grdEX1.Row = 0
        End If
    End Sub

#End Region

#Region "~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~"

    Private Sub grdEX1_SortKeysChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.SortKeysChanged
        ' After a re-sort, the selection moves to the top and focus returns to the search box,
        ' ready for typing.
        If Me.grdEX1.RowCount <> 0 Then
            Me.grdEX1.Row = 0
        End If

        Me.txtSearch.Select()
    End Sub

#End Region

#Region "~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~"
    Private Sub txtSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown

        Select Case e.KeyCode
            ' Enter in the search box accepts the current row, the same as OK.
            Case Keys.Enter
                Me.DialogResult = Windows.Forms.DialogResult.OK
                SetDestinationField()
                Me.Close()
            Case Else
        End Select

    End Sub
#End Region


End Class
