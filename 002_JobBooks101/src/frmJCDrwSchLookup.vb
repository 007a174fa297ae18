''' <summary>
''' A lookup dialog that lists draw schedule header rows from frmMain's shared CometDataSet in a
''' Janus grid and hands the chosen row back to frmJCDrwSchPrint. On load it fills the header,
''' project, job and lender tables only when they are empty, binds the grid, and attaches value
''' lists so the code columns show names. Typing in the search box jumps to the first row whose
''' leading sort column begins with the text. OK, a double-click or Enter in the search box set
''' DialogResult to OK and write the current row's project and job into frmJCDrwSchPrint's tmpSel
''' fields before closing, while Cancel writes nothing.
''' </summary>
Public Class frmJCDrwSchLookup

#Region " Form Load "
    Private Sub frmJCDrwSchLookup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Cursor = Cursors.WaitCursor


        'Open the table if required.
        If frmMain.CometDataSet.JCDrwHeader.Rows.Count = 0 Then
            ' Filling only when the table is empty reuses rows already loaded into the shared
            ' dataset, so reopening the dialog does not load the table again.
            daJCDrwHeaderAdapter.Fill(frmMain.CometDataSet.JCDrwHeader)
        End If

        grdEX1.SetDataBinding(frmMain.CometDataSet, "JCDrwHeader")

        btnOK.Enabled = True

        If frmMain.CometDataSet.JCPRJ.Rows.Count = 0 Then
            daJCPRJAdapter.Fill(frmMain.CometDataSet.JCPRJ)
        End If

        ' Each value list is built after its source table is filled, because PopulateValueList
        ' reads whatever rows the DefaultView holds at that moment.
        FillProjectsValueList()

        If frmMain.CometDataSet.JCDES.Rows.Count = 0 Then
            daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
        End If

        FillJobsValueList()

        If frmMain.CometDataSet.JCDrLndr.Rows.Count = 0 Then
            daJCDrLndrAdapter.Fill(frmMain.CometDataSet.JCDrLndr)
        End If

        FillLendersValueList()

        'Set Position to First item in Grid.
        If grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        ElseIf grdEX1.RowCount = 0 Then
            ' With no rows there is nothing to return, so OK is disabled; the double-click and
            ' Enter handlers make their own RowCount checks instead.
            btnOK.Enabled = False
        End If

        'Put the cursor in the Search TextBox.
        txtSearch.Select()

        Me.Cursor = Cursors.Default


    End Sub
#End Region

#Region "Fill ValueList"
    Private Sub FillProjectsValueList()
        Dim projcol As Janus.Windows.GridEX.GridEXColumn = Me.grdEX1.RootTable.Columns("HdrProjNo")
        projcol.HasValueList = True
        ' The column keeps the stored PrjNo as its cell value but displays PrjName, which is why
        ' SetDestinationField reads Value for codes and Text for the caption.
        projcol.ValueList.PopulateValueList(frmMain.CometDataSet.JCPRJ.DefaultView, "PrjNo", "PrjName")
    End Sub
    Private Sub FillJobsValueList()
        Dim projcol As Janus.Windows.GridEX.GridEXColumn = Me.grdEX1.RootTable.Columns("HdrJobNo")
        projcol.HasValueList = True
        projcol.ValueList.PopulateValueList(frmMain.CometDataSet.JCDES.DefaultView, "DesJbNo", "DesName")
    End Sub
    Private Sub FillLendersValueList()
        Dim projcol As Janus.Windows.GridEX.GridEXColumn = Me.grdEX1.RootTable.Columns("HdrLender")
        projcol.HasValueList = True
        projcol.ValueList.PopulateValueList(frmMain.CometDataSet.JCDrLndr.DefaultView, "LenderID", "LenderName")
    End Sub
#End Region

#Region " Buttons "
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = DialogResult.OK
        SetDestinationField()
        Me.Close()

    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

#Region "Selected Record Values"
    Private Sub SetDestinationField()
        If grdEX1.RowCount = 0 Then Exit Sub
        ' Value yields the stored codes, while Text yields the value-list names, so tmpSelJobText
        ' becomes the project name, " / ", then the job name.
        frmJCDrwSchPrint.tmpSelProjValue = grdEX1.CurrentRow.Cells("HdrProjNo").Value
        frmJCDrwSchPrint.tmpSelJobValue = grdEX1.CurrentRow.Cells("HdrJobNo").Value
        frmJCDrwSchPrint.tmpSelJobText = grdEX1.CurrentRow.Cells("HdrProjNo").Text.ToString + " / " + grdEX1.CurrentRow.Cells("HdrJobNo").Text.ToString
    End Sub
#End Region

#Region "Grid Events"
    Private Sub grdEX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick
        If grdEX1.RowCount = 0 Then Exit Sub
        Me.DialogResult = Windows.Forms.DialogResult.OK
        SetDestinationField()
        Me.Close()
    End Sub
#End Region

#Region "TextBox Search Events"
    Private Sub txtSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                If grdEX1.RowCount = 0 Then Exit Sub
                Me.DialogResult = Windows.Forms.DialogResult.OK
                SetDestinationField()
                Me.Close()
        End Select
    End Sub
    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        Dim SearchOK As Boolean
        Dim SortByVal As String = ""
        Dim sortKey As Janus.Windows.GridEX.GridEXSortKey
        ' Only the first sort key counts, since the loop exits after one item; with no sort key
        ' SortByVal stays empty, no case matches, SearchOK stays False and the grid returns to row
        ' 0.
        For Each sortKey In grdEX1.RootTable.SortKeys
            SortByVal = sortKey.Column.Key
            Exit For
        Next
        Select Case SortByVal
            Case "HdrProjNo"
                SearchOK = grdEX1.Find(grdEX1.RootTable.Columns("HdrProjNo"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "HdrJobNo"
                SearchOK = grdEX1.Find(grdEX1.RootTable.Columns("HdrJobNo"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "HdrDrawNo"
                SearchOK = grdEX1.Find(grdEX1.RootTable.Columns("HdrDrawNo"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "HdrLender"
                SearchOK = grdEX1.Find(grdEX1.RootTable.Columns("HdrLender"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "HdrLoanNo"
                SearchOK = grdEX1.Find(grdEX1.RootTable.Columns("HdrLoanNo"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
        End Select

        ' When nothing matches, the selection moves back to the first row instead of staying on an
        ' earlier match.
        If Not SearchOK AndAlso grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0       'Not found Set Back to the first record.
        End If
    End Sub
#End Region

    Private Sub grdEX1_SortKeysChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.SortKeysChanged
        'Set Position to First item in Grid.
        If grdEX1.RowCount <> 0 Then
            ' After a re-sort the position returns to the top and focus goes back to the search
            ' box, so the next typed text searches the newly sorted column.
            grdEX1.Row = 0
        End If

        'Put the cursor in the Search TextBox.
        txtSearch.Select()
    End Sub
End Class
