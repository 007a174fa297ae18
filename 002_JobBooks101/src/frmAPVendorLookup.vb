''' <summary>
''' Lets the user pick a vendor from the APVEN table in frmMain's shared dataset and hands back its
''' VenNo. Typing in the search box moves to the first row whose value in the grid's first sort
''' column begins with the text. OK, a grid double-click or Enter in the search box marks the dialog
''' OK, copies the current row's VenNo through SetDestinationField and closes, so DestinationField
''' must be set before a selection is made.
''' </summary>
Public Class frmAPVendorLookup

    ''' <summary>
    ''' When set, its Text receives the chosen VenNo; when Nothing, SelectedVendor gets it instead.
    ''' </summary>
    Public DestinationField As Control
    Public SelectedVendor As String


    Private Sub frmAPVendorLookup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load


        ClearFormControls(Me)

        ' Filling only an empty table reuses rows already in the shared table instead of adding
        ' them again.
        If frmMain.CometDataSet.APVEN.Rows.Count = 0 Then
            daAPVenAdapter.Fill(frmMain.CometDataSet.APVEN)
        End If

        grdEX1.SetDataBinding(frmMain.CometDataSet, "APVEN")

        btnOK.Enabled = True

        If grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        ElseIf grdEX1.RowCount = 0 Then
            btnOK.Enabled = False
        End If

        'clean up
        txtSearch.Text = String.Empty
        txtSearch.Select()

    End Sub

    Private Sub SetDestinationField()
        If DestinationField IsNot Nothing Then
            DestinationField.Text = grdEX1.CurrentRow.Cells("VenNo").Value.ToString
        Else
            SelectedVendor = grdEX1.CurrentRow.Cells("VenNo").Value.ToString
        End If

    End Sub


    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If grdEX1.RowCount = 0 Then
            MsgBox("There are no Vendors. Please add Vendors to continue.", MsgBoxStyle.OkOnly, "Vendor Lookup")
            ' The form still closes below, but without the result marked OK.
            btnOK.Enabled = False
        Else
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            SetDestinationField()
        End If
        Me.Close()
    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub grdEX1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick
        If grdEX1.RowCount = 0 Then Exit Sub
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        SetDestinationField()
        Me.Close()
    End Sub

    Private Sub txtSearch_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter
                If grdEX1.RowCount = 0 Then Exit Sub
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                SetDestinationField()
                Me.Close()
        End Select
    End Sub


    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        Dim Key As String = ""
        Dim col As Janus.Windows.GridEX.GridEXSortKey

        ' Only the first sort key counts; with no sort keys, Key stays empty, neither Find runs
        ' and result stays False.
        For Each col In grdEX1.RootTable.SortKeys
            Key = col.Column.Key
            Exit For
        Next col

        Dim result As Boolean

        Select Case Key
            Case "VenNo"
                result = grdEX1.Find(grdEX1.RootTable.Columns("VenNo"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "VenName"
                result = grdEX1.Find(grdEX1.RootTable.Columns("VenName"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
        End Select

        ' A failed search, or a sort on a column other than VenNo or VenName, returns to the first
        ' row.
        If result = False AndAlso grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Resetting to the first row and refocusing the search box lets the next search use the new
    ''' sort column.
    ''' </summary>
    Private Sub grdEX1_SortKeysChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.SortKeysChanged
        If grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If

        txtSearch.Select()
    End Sub
End Class
