Public Class frmARCategoryLookup

    Public DestinationField As Control
    Public SelectedCategory As String
    Public SelectedCatgDesc As String

    Private Sub frmARCategoryLookup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Me.Cursor = Cursors.WaitCursor  'Set to hourglass until form has loaded.

        Call ClearFormControls(Me)  'Clear out all controls

        ' Cleared on every load so that a cancelled lookup returns empty values.
        SelectedCategory = String.Empty
        SelectedCatgDesc = String.Empty

        'I don't think I want the fill of this table to take place each time the Lookup form loads as this may
        'take place while in the larger Edit form and the need to reload this table should not be happening at 
        'that time.
        If frmMain.CometDataSet.ArBillCod.Rows.Count = 0 Then
            daARBILLCODEAdapter.Fill(frmMain.CometDataSet.ArBillCod)
        End If


        'Populate the JGrid
        grdEX1.DataSource = "ArBillCod"
        grdEX1.DataMember = "ArBillCod"
        grdEX1.SetDataBinding(frmMain.CometDataSet, "ArBillCod")

        'If grid contains records, then set to first record.
        If grdEX1.RowCount <> 0 Then grdEX1.Row = 0

        'Clear out search textbox and set focus.
        txtSearch.Text = String.Empty
        txtSearch.Select()

        Me.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Only "Invoices" and "Payments" set a filter: Invoices shows categories whose BillCodClass is
    ''' "99", Payments shows all others, and any other value leaves the grid's current filter as it
    ''' is. Call this overload rather than the base ShowDialog to get the filter.
    ''' </summary>
    Public Overloads Function ShowDialog(ByRef CategoryType As String) As DialogResult

        'Why do I need two different filter variables here????
        'Need both of them to get it to work or only the first one gets executed.
        Dim FilterExpression As Janus.Windows.GridEX.GridEXFilterCondition
        Dim FilterExpression2 As Janus.Windows.GridEX.GridEXFilterCondition

        Select Case CategoryType

            Case "Invoices"
                FilterExpression = New Janus.Windows.GridEX.GridEXFilterCondition( _
                                                   Me.grdEX1.RootTable.Columns("BillCodClass"), _
                                                   Janus.Windows.GridEX.ConditionOperator.Equal, _
                                                   "99")
                grdEX1.RootTable.FilterCondition = FilterExpression

            Case "Payments"
                FilterExpression2 = New Janus.Windows.GridEX.GridEXFilterCondition( _
                                                   Me.grdEX1.RootTable.Columns("BillCodClass"), _
                                                   Janus.Windows.GridEX.ConditionOperator.NotEqual, _
                                                   "99")
                grdEX1.RootTable.FilterCondition = FilterExpression2

        End Select

        Return MyBase.ShowDialog()

    End Function

    ''' <summary>
    ''' With DestinationField set, the code goes into that control's Text and SelectedCategory stays
    ''' empty; without it the code goes to SelectedCategory. The description is always returned in
    ''' SelectedCatgDesc.
    ''' </summary>
    Private Sub SetDestinationField()

        If grdEX1.CurrentRow Is Nothing Then Exit Sub

        'Set destination field
        If Not DestinationField Is Nothing Then
            DestinationField.Text = grdEX1.CurrentRow.Cells("BillCodNo").Value.ToString
            SelectedCatgDesc = grdEX1.CurrentRow.Cells("BillCodDesc").Value.ToString
        Else
            SelectedCategory = grdEX1.CurrentRow.Cells("BillCodNo").Value.ToString
            SelectedCatgDesc = grdEX1.CurrentRow.Cells("BillCodDesc").Value.ToString
        End If

    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Me.DialogResult = Windows.Forms.DialogResult.OK

        'Set destination field
        SetDestinationField()

        'Return code
        Me.Close()

    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.DialogResult = Windows.Forms.DialogResult.Cancel

        Me.Close()

    End Sub
    Private Sub grdEX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick

        Me.DialogResult = Windows.Forms.DialogResult.OK

        'Set destination field
        SetDestinationField()

        Me.Close()

    End Sub
    Private Sub txtSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown

        Select Case e.KeyCode
            ' Enter in the search box accepts the current row, the same as OK.
            Case Keys.Enter

                Me.DialogResult = Windows.Forms.DialogResult.OK

                'Set destination field
                SetDestinationField()

                Me.Close()
        End Select

    End Sub
    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged

        Dim sortColumn As String = ""

        'Determine which column the grid is sorted on.
        Dim key As Janus.Windows.GridEX.GridEXSortKey
        ' Only the first sort key decides the search column. With no sort key sortColumn stays
        ' empty, no Find runs, and the grid goes back to row 0.
        For Each key In grdEX1.RootTable.SortKeys
            sortColumn = key.Column.Key
            Exit For
        Next

        'Do the search based on sort column
        Dim FindResult As Boolean
        ' Each search is a prefix match on the sorted column, so typing "4" finds the first code
        ' starting with 4. A sort on any column not listed here also falls back to row 0.
        Select Case sortColumn
            Case "BillCodNo"
                FindResult = grdEX1.Find(grdEX1.RootTable.Columns("BillCodNo"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, Me.txtSearch.Text, -1, 1)
            Case "BillCodDesc"
                FindResult = grdEX1.Find(grdEX1.RootTable.Columns("BillCodDesc"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, Me.txtSearch.Text, -1, 1)
            Case "BillCodPostAcc"
                FindResult = grdEX1.Find(grdEX1.RootTable.Columns("BillCodPostAcc"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, Me.txtSearch.Text, -1, 1)
            Case "BillCodOffsetAcc"
                FindResult = grdEX1.Find(grdEX1.RootTable.Columns("BillCodOffsetAcc"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, Me.txtSearch.Text, -1, 1)
        End Select

        'Setting the current position of the grid to the 1st row.
        If FindResult = False AndAlso grdEX1.RowCount <> 0 Then grdEX1.Row = 0

    End Sub
    ''' <summary>
    ''' A new sort changes the column the search box looks in, so focus goes back to the search box.
    ''' </summary>
    Private Sub grdEX1_SortKeysChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.SortKeysChanged
        'we put the cursor based on new sort
        If grdEX1.RowCount <> 0 Then grdEX1.Row = 0
        'we set the focus to the search textbox
        txtSearch.Select()
    End Sub

End Class
