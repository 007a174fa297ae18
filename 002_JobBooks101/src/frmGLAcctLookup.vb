' Lets the user pick a general-ledger account from a Janus GridEX grid bound to the shared SHACT
' table on frmMain.CometDataSet. A caller sets DestinationField and bYearEndJournalMode as needed
' and then calls the ShowDialog overload. That overload assigns a row filter from a keyword, and
' the base ShowDialog then raises Load, which binds the grid and, in year-end mode, adds more
' exclusions. The user can type into txtSearch to jump to a row in the current sort column. OK, a
' double-click or Enter writes the chosen ActAcct through SetDestinationField before the form
' closes.
Imports Janus.Windows.GridEX

Public Class frmGLAcctLookup

    ''' <summary>
    ''' When this is set, the chosen account number is written to its Text and SelectedAccount is
    ''' left empty.
    ''' </summary>
    Public DestinationField As Control  'The control to set once we select an account.
    ''' <summary>
    ''' Holds the chosen ActAcct only when DestinationField is Nothing. Load clears it to "", so
    ''' after Cancel or an empty grid the caller reads "".
    ''' </summary>
    Public SelectedAccount As String
    ''' <summary>
    ''' Must be set before the form is shown, because only Load reads it.
    ''' </summary>
    Public bYearEndJournalMode As Boolean = False

#Region "Form Handlers"

    Private Sub frmGLAcctLookup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Resets the form's controls each time the form loads, so values from an earlier showing
        ' are not kept.
        Call ClearFormControls(Me)
        SelectedAccount = ""

        ' The SHACT table belongs to frmMain and is shared, so it is filled only the first time.
        ' Later lookups reuse the rows already loaded.
        If frmMain.CometDataSet.SHACT.Rows.Count = 0 Then
            daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
        End If

        grdEX1.DataSource = "SHACT"
        grdEX1.DataMember = "SHACT"

        ' Binds the grid to the shared dataset, so the grid's rows are the same SHACT rows other
        ' forms see.
        grdEX1.SetDataBinding(frmMain.CometDataSet, "SHACT")

        ' Year-end mode hides every account that is missing from
        ' frmGLJournalEntry.tmpCurrentYearDataset. The new exclusions are built on top of any
        ' filter already on the grid, such as one set by the ShowDialog overload before Load ran.
        If bYearEndJournalMode = True Then
            Dim afc As GridEXFilterCondition
            If grdEX1.RootTable.FilterCondition Is Nothing Then
                afc = New GridEXFilterCondition
            Else
                afc = grdEX1.RootTable.FilterCondition.FilterCondition.Clone
            End If
            ' Walks the rows the grid currently shows. Each ActAcct is looked up with
            ' FindByActAcct, and a Nothing result means the account is not in the current-year
            ' dataset.
            For Each row As GridEXRow In grdEX1.GetRows
                Dim tmpActRow As CometDatabaseDataSet.SHACTRow
                tmpActRow = frmGLJournalEntry.tmpCurrentYearDataset.SHACT.FindByActAcct(CStr(row.Cells("ActAcct").Value))

                If tmpActRow Is Nothing Then
                    ' Each missing account adds one "ActAcct NotEqual <text>" condition joined
                    ' with And. For example, if accounts 1000 and 2000 are missing, rows must
                    ' differ from both to stay visible.
                    afc.AddCondition(LogicalOperator.And, New GridEXFilterCondition(row.Cells("ActAcct").Column, ConditionOperator.NotEqual, row.Cells("ActAcct").Text))
                End If
            Next
            grdEX1.RootTable.FilterCondition = afc
        End If


        ' Selects the first row when there is one, so SetDestinationField has a current row even
        ' if the user accepts at once.
        If grdEX1.RowCount <> 0 Then grdEX1.Row = 0
        txtSearch.Text = String.Empty : txtSearch.Select()
    End Sub

    Private Sub frmGLAcctLookup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Removes the filter on close, so the filter from this showing does not carry over if the
        ' same form instance is shown again.
        grdEX1.RootTable.RemoveFilter()
    End Sub

#End Region

    ''' <summary>
    ''' Turns the keyword in AccountsToShow into a GridEX filter on ActType and/or ActGroup and then
    ''' shows the form modally. The argument is only read, never assigned. An unknown keyword falls
    ''' to Case Else, which gives the same ActType "0" filter as "Postable".
    ''' </summary>
    Public Overloads Function ShowDialog(ByRef AccountsToShow As String) As DialogResult
        ' Both constants hold the Equal operator, so every comparison below is an equality test on
        ' the column value.
        Const ActType As ConditionOperator = ConditionOperator.Equal
        Const ActGroup As ConditionOperator = ConditionOperator.Equal
        Select Case AccountsToShow
            Case "All"  'Just show all accounts.
                grdEX1.RootTable.RemoveFilter()
            Case "Postable"    'Just show postable
                ' "Postable" keeps only rows whose ActType equals "0".
                Dim c1 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActType"), ActType, "0")
                grdEX1.RootTable.FilterCondition = c1
            Case "Asset"
                'Show postable and subtotal accounts in the Asset account group.
                Dim c1 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActType"), ActType, "0")
                ' The single-group cases ("Asset", "Liability", "Equity", "Income", "Expense") all
                ' follow this shape: ActType "0" And ActGroup equal to the group name, wrapped in
                ' an empty combined condition.
                Dim c2 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActGroup"), ActGroup, "Asset")
                Dim cCombined As New GridEXFilterCondition
                cCombined.AddCondition(c1)
                cCombined.AddCondition(LogicalOperator.And, c2)
                grdEX1.RootTable.FilterCondition = cCombined
            Case "All Asset"
                Dim c2 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActGroup"), ActGroup, "Asset")
                grdEX1.RootTable.FilterCondition = c2
            ' The Or pair is built first as c2 Or c3 and then attached to c4 with And. This gives
            ' ActType "0" And (ActGroup Liability Or ActGroup Income).
            Case "Liab_and_Inc"
                Dim c1 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActType"), ActType, "0")
                Dim c2 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActGroup"), ActGroup, "Liability")
                Dim c3 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActGroup"), ActGroup, "Income")
                Dim c4 As New GridEXFilterCondition

                c4.AddCondition(c1)
                c2.AddCondition(LogicalOperator.Or, c3)
                c4.AddCondition(LogicalOperator.And, c2)
                grdEX1.RootTable.FilterCondition = c4

            ' c1 is added to c4 and only then given its Or branches for Liability and Equity.
            ' There is no ActType test in this case, unlike most of the other combined cases.
            Case "Asset_Liab_and_Equity"
                Dim c1 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActGroup"), ActGroup, "Asset")
                Dim c2 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActGroup"), ActGroup, "Liability")
                Dim c3 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActGroup"), ActGroup, "Equity")

                Dim c4 As New GridEXFilterCondition
                c4.AddCondition(c1)
                c1.AddCondition(LogicalOperator.Or, c2)
                c1.AddCondition(LogicalOperator.Or, c3)
                grdEX1.RootTable.FilterCondition = c4

            Case "Asset_and_Income"
                'Show postable and subtotal accounts in the Asset and Income account groups.
                Dim c1 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActType"), ActType, "0")
                Dim c2 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActGroup"), ActGroup, "Asset")
                Dim c3 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActGroup"), ActGroup, "Income")

                Dim c4 As New GridEXFilterCondition 'Combined
                c4.AddCondition(c1)
                c2.AddCondition(LogicalOperator.Or, c3)
                c4.AddCondition(LogicalOperator.And, c2)
                grdEX1.RootTable.FilterCondition = c4

            ' This case and "Inc_and_Exp_and_Equity" have the same shape as
            ' "Asset_Liab_and_Equity": the first group test is added to the wrapper, then extended
            ' with Or branches, and no ActType test is applied.
            Case "Income_and_Expense"
                'Show postable and subtotal accounts in the Income and Expense account groups.
                Dim c2 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActGroup"), ActGroup, "Income")
                Dim c3 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActGroup"), ActGroup, "Expense")

                Dim c4 As New GridEXFilterCondition 'Combined
                c4.AddCondition(c2)
                c2.AddCondition(LogicalOperator.Or, c3)
                grdEX1.RootTable.FilterCondition = c4

            Case "Inc_and_Exp_and_Equity"
                'Show postable and subtotal accounts in the Income and Expense account groups and Equity.
                Dim c2 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActGroup"), ActGroup, "Income")
                Dim c3 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActGroup"), ActGroup, "Expense")
                Dim c4 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActGroup"), ActGroup, "Equity")

                Dim c6 As New GridEXFilterCondition 'Combined
                c6.AddCondition(c2)
                c2.AddCondition(LogicalOperator.Or, c3)
                c2.AddCondition(LogicalOperator.Or, c4)
                grdEX1.RootTable.FilterCondition = c6

            Case "Liability"
                'Show postable and subtotal accounts in the Liability account group.
                Dim c1 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActType"), ActType, "0")
                Dim c2 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActGroup"), ActGroup, "Liability")
                Dim cCombined As New GridEXFilterCondition
                cCombined.AddCondition(c1)
                cCombined.AddCondition(LogicalOperator.And, c2)
                grdEX1.RootTable.FilterCondition = cCombined
            Case "Equity"
                'Show postable and subtotal accounts in the Equity group.
                Dim c1 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActType"), ActType, "0")
                Dim c2 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActGroup"), ActGroup, "Equity")
                Dim cCombined As New GridEXFilterCondition
                cCombined.AddCondition(c1)
                cCombined.AddCondition(LogicalOperator.And, c2)
                grdEX1.RootTable.FilterCondition = cCombined
            Case "Income"
                Dim c1 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActType"), ActType, "0")
                Dim c2 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActGroup"), ActGroup, "Income")
                Dim cCombined As New GridEXFilterCondition
                cCombined.AddCondition(c1)
                cCombined.AddCondition(LogicalOperator.And, c2)
                grdEX1.RootTable.FilterCondition = cCombined
            Case "Expense"
                'Show postable and subtotal accounts in the Expense group.
                Dim c1 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActType"), ActType, "0")
                Dim c2 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActGroup"), ActGroup, "Expense")
                Dim cCombined As New GridEXFilterCondition
                cCombined.AddCondition(c1)
                cCombined.AddCondition(LogicalOperator.And, c2)
                grdEX1.RootTable.FilterCondition = cCombined
            Case "All Income"
                Dim c1 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActGroup"), ActGroup, "Income")
                grdEX1.RootTable.FilterCondition = c1
            Case "All Expense"
                Dim c1 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActGroup"), ActGroup, "Expense")
                grdEX1.RootTable.FilterCondition = c1

            ' The "Sch_" cases pair an ActGroup test with ActType equal to "3" instead of "0".
            Case "Sch_Asset"
                Dim c1 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActType"), ActType, "3")
                Dim c2 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActGroup"), ActGroup, "Asset")
                Dim cCombined As New GridEXFilterCondition
                cCombined.AddCondition(c1)
                cCombined.AddCondition(LogicalOperator.And, c2)
                grdEX1.RootTable.FilterCondition = cCombined
            Case "Sch_Expense"
                Dim c1 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActType"), ActType, "3")
                Dim c2 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActGroup"), ActGroup, "Expense")
                Dim cCombined As New GridEXFilterCondition
                cCombined.AddCondition(c1)
                cCombined.AddCondition(LogicalOperator.And, c2)
                grdEX1.RootTable.FilterCondition = cCombined
            Case "Sch_Income"
                Dim c1 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActType"), ActType, "3")
                Dim c2 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActGroup"), ActGroup, "Income")
                Dim cCombined As New GridEXFilterCondition
                cCombined.AddCondition(c1)
                cCombined.AddCondition(LogicalOperator.And, c2)
                grdEX1.RootTable.FilterCondition = cCombined
            Case "Sch_Liability"
                Dim c1 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActType"), ActType, "3")
                Dim c2 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActGroup"), ActGroup, "Liability")
                Dim cCombined As New GridEXFilterCondition
                cCombined.AddCondition(c1)
                cCombined.AddCondition(LogicalOperator.And, c2)
                grdEX1.RootTable.FilterCondition = cCombined

            Case Else
                Dim c1 As New GridEXFilterCondition(grdEX1.RootTable.Columns("ActType"), ActType, "0")
                grdEX1.RootTable.FilterCondition = c1
        End Select

        ' Load and the dialog's message loop run inside this call. The return value is the
        ' DialogResult set by the OK, Cancel, double-click or Enter handlers.
        Return MyBase.ShowDialog()
    End Function

    ''' <summary>
    ''' Does nothing when the grid has no current row, for example when the filter leaves no rows.
    ''' In that case SelectedAccount stays at the "" set in Load.
    ''' </summary>
    Private Sub SetDestinationField()
        'This will be called anytime a selection is made.

        If grdEX1.CurrentRow Is Nothing Then Exit Sub

        If DestinationField Is Nothing Then
            SelectedAccount = grdEX1.CurrentRow.Cells("ActAcct").Value.ToString
        Else
            DestinationField.Text = grdEX1.CurrentRow.Cells("ActAcct").Value.ToString
        End If

    End Sub

#Region "Control Handlers"

    ''' <summary>
    ''' OK, a double-click on the grid and Enter in the search box all run the same sequence: store
    ''' the selection, then close with DialogResult OK.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Call SetDestinationField()

        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel does not call SetDestinationField, so neither DestinationField nor
        ' SelectedAccount is changed.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub grdEX1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick
        Call SetDestinationField()

        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only the displayed text of data rows is changed. ActGroup codes "0" to "4" appear as group
    ''' names, and any other code is shown as it is.
    ''' </summary>
    Private Sub grdEX1_FormattingRow(ByVal sender As System.Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles grdEX1.FormattingRow
        'Convert ActGroup codes to the names of the groups.
        If e.Row.RowType = RowType.Record Then
            Select Case e.Row.Cells("ActGroup").Text
                Case "0"
                    e.Row.Cells("ActGroup").Text = "Asset"
                Case "1"
                    e.Row.Cells("ActGroup").Text = "Liability"
                Case "2"
                    e.Row.Cells("ActGroup").Text = "Equity"
                Case "3"
                    e.Row.Cells("ActGroup").Text = "Income"
                Case "4"
                    e.Row.Cells("ActGroup").Text = "Expense"
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Enter accepts whichever row is current, which is usually the row the incremental search
    ''' moved to.
    ''' </summary>
    Private Sub txtSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Call SetDestinationField()
                Me.DialogResult = DialogResult.OK
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Incremental search works on the column of the first sort key only. For example, with the
    ''' grid sorted by ActDesc, typing "Cash" runs a Like search on ActDesc.
    ''' </summary>
    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        Dim bFoundOne As Boolean

        Dim SortCol As String = ""

        ' Exit For keeps only the first sort key. With no sort keys, SortCol stays "".
        For Each sortkey As GridEXSortKey In grdEX1.RootTable.SortKeys
            SortCol = sortkey.Column.Key
            Exit For
        Next

        ' A sort column other than ActAcct, ActDesc or ActGroup, or no sort at all, matches no
        ' case. bFoundOne then stays False, and the code below moves to the first row.
        Select Case SortCol
            Case "ActAcct"
                bFoundOne = grdEX1.Find(grdEX1.RootTable.Columns("ActAcct"), ConditionOperator.Like, txtSearch.Text, -1, 1)
            Case "ActDesc"
                bFoundOne = grdEX1.Find(grdEX1.RootTable.Columns("ActDesc"), ConditionOperator.Like, txtSearch.Text, -1, 1)
            Case "ActGroup"
                bFoundOne = grdEX1.Find(grdEX1.RootTable.Columns("ActGroup"), ConditionOperator.Like, txtSearch.Text, -1, 1)
        End Select
        ' When nothing matches, the selection falls back to the first row, so a row stays current
        ' as long as the grid has rows.
        If bFoundOne = False AndAlso grdEX1.RowCount <> 0 Then grdEX1.Row = 0
    End Sub

    ''' <summary>
    ''' After the user re-sorts, the selection moves to the top and focus returns to the search box.
    ''' Further typing then searches the new sort column.
    ''' </summary>
    Private Sub grdEX1_SortKeysChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.SortKeysChanged
        If grdEX1.RowCount <> 0 Then grdEX1.Row = 0
        txtSearch.Select()
    End Sub

#End Region

End Class
