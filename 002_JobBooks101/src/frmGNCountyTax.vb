#Region " Comments "

' County Table -- Form 

#End Region

#Region " Imports "

Imports Janus.Windows.GridEX

#End Region

''' <summary>
''' Maintains the county tax table in a grid bound to the shared data set on frmMain, where the user
''' can search, add, edit, delete and print county records. Load fills the county and state tables,
''' binds the grid, and makes the state number column a lookup that shows state names. It then sorts
''' the grid by state and county name. Add and edit open frmGNCountyTaxDetail as a dialog with a
''' mode string. After OK, the grid moves to the row whose state and county numbers equal
''' TempStateNo and TempCountyNo. Deleting acts on checked rows and commits through the county
''' adapter, rolling back if the commit fails.
''' </summary>
Public Class frmGNCountyTax

#Region " Variables "

  Private SortColumn As String = String.Empty
  ''' <summary>
  ''' Also read after the detail dialog returns OK, to move the grid back to the saved row.
  ''' </summary>
  Public TempStateNo As String      'Filled when double-clicking in the grid
  Public TempCountyNo As String     'Filled when double-clicking in the grid

#End Region

#Region " Methods... Form Events "

  Private Sub frmGNCountyTax_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    Me.WindowState = FormWindowState.Maximized

    daArCountyTaxAdapter.Fill(frmMain.CometDataSet.ArCountytax)
    ' The state table must be filled before FillStatesValueList runs, because the lookup is built
    ' from ArStateTax.DefaultView and would otherwise be empty.
    daArStateTaxAdapter.Fill(frmMain.CometDataSet.ArStateTax)

    grdEX1.DataSource = frmMain.CometDataSet
    grdEX1.DataMember = frmMain.CometDataSet.ArCountytax.TableName

    FillStatesValueList()

    ' The first sort key also decides which column txtSearch searches, so after load a search
    ' matches on StateNo.
    With grdEX1.RootTable.SortKeys
      .Clear()
      .Add(New GridEXSortKey(grdEX1.RootTable.Columns("StateNo")))
      .Add(New GridEXSortKey(grdEX1.RootTable.Columns("CntyName")))
    End With

    ' Setting Row on an empty grid is avoided, so a blank county table still opens without error.
    If grdEX1.RowCount <> 0 Then
      grdEX1.Row = 0
    End If

    'Select the grid
    grdEX1.Focus()
    grdEX1.Select()

    txtSearch.Text = ""
    txtSearch.Select()

    Me.Cursor = Cursors.Default

  End Sub

  Private Sub frmGNCountyTax_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

    'REASON: Correct the location of objects on the form.

    grdEX1.Top = txtSearch.Bottom + 13
    ' Stretches the grid with the form, leaving fixed margins for the controls around it.
    grdEX1.Height = Me.Height - 135
    grdEX1.Width = Me.Width - 35
  End Sub

#End Region

#Region " Methods... Grid Events "

  Private Sub FillStatesValueList()

    With grdEX1.RootTable.Columns("StateNo")
      .HasValueList = True
      With .ValueList
        ' Maps each StateNo value to its StateName, so cells still hold the state number but show
        ' the state's name.
        .PopulateValueList(frmMain.CometDataSet.ArStateTax.DefaultView, "StateNo", "StateName")
      End With
    End With

  End Sub

#End Region

#Region " Methods... Search "

  Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged

    Dim rtn As Boolean
    Dim SearchColumn As String = ""

    ' Only the first sort key is used. If its column is not one of the three cases below, rtn
    ' stays False and the grid jumps to the first row.
    For Each SortKey As Janus.Windows.GridEX.GridEXSortKey In grdEX1.RootTable.SortKeys
      SearchColumn = SortKey.Column.Key
      Exit For
    Next

    Select Case SearchColumn
      Case "StateNo"
        ' BeginsWith makes the search incremental: with the grid sorted by CntyName, typing "Ke"
        ' moves to the first county name starting with those letters.
        rtn = grdEX1.Find(grdEX1.RootTable.Columns("StateNo"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
      Case "CntyNo"
        rtn = grdEX1.Find(grdEX1.RootTable.Columns("CntyNo"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
      Case "CntyName"
        rtn = grdEX1.Find(grdEX1.RootTable.Columns("CntyName"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
    End Select

    ' When nothing matches, the grid returns to the first row instead of staying on the last
    ' match.
    If rtn = False AndAlso grdEX1.RowCount <> 0 Then
      grdEX1.Row = 0
    End If

  End Sub

#End Region

#Region " Methods... Buttons "

  Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

    Dim rowCount As Integer
    Dim msg As String

    Me.Cursor = Cursors.WaitCursor

    Dim rows As GridEXRow()

    ' Works on rows whose check boxes are ticked, not on the current row.
    rows = grdEX1.GetCheckedRows

    rowCount = rows.Length

    If rowCount = 0 Then

      MessageBox.Show("No records selected.", "Delete County", MessageBoxButtons.OK)

    Else

      msg = String.Format("You are about to delete {0} county records(s)." + vbCrLf + _
                          "Are you sure you want to continue?", rowCount)

      If MessageBox.Show(msg, "Delete County", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

        ' Deleting through the DataRowView only marks the row as deleted in the table; the
        ' database is untouched until the adapter update.
        For Each gridExRow As GridEXRow In rows
          ' Remove this record from the DB
          DirectCast(gridExRow.DataRow, DataRowView).Delete()
        Next

        Try
          ' Commit all changes to the database.
          daArCountyTaxAdapter.Update(frmMain.CometDataSet.ArCountytax)
        Catch ex As Exception
          ' Restores the deleted rows so the grid matches the database again. This also discards
          ' any other pending changes in ArCountytax.
          frmMain.CometDataSet.ArCountytax.RejectChanges()
          MsgBox("Database update failed with error: " & ex.Message, , "Delete County")
        End Try

      End If

    End If

    Me.Cursor = Cursors.Default

  End Sub

  Private Sub grdEX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick

    Me.Cursor = Cursors.WaitCursor

    ' Guards the GetValue calls below, which need a current row.
    If grdEX1.RowCount = 0 Then
      Me.Cursor = Cursors.Default
      Exit Sub
    End If

    TempStateNo = grdEX1.GetValue("StateNo").ToString
    TempCountyNo = grdEX1.GetValue("CntyNo").ToString

    If frmGNCountyTaxDetail.ShowDialog("Edit") = DialogResult.OK Then
      '
      ' Find the current record in the grid...
      '
      Dim c1Find As GridEXFilterCondition
      Dim c2Find As GridEXFilterCondition
      Dim fc As GridEXFilterCondition

      ' Both numbers are matched because a county number can appear under more than one state;
      ' matching CntyNo alone could land on the wrong state's county.
      c1Find = New GridEXFilterCondition(grdEX1.RootTable.Columns("StateNo"), ConditionOperator.Equal, TempStateNo)
      c2Find = New GridEXFilterCondition(grdEX1.RootTable.Columns("CntyNo"), ConditionOperator.Equal, TempCountyNo)
      fc = New GridEXFilterCondition

      fc.AddCondition(c1Find)
      fc.AddCondition(LogicalOperator.And, c2Find)

      grdEX1.Find(fc, -1, 1)
    End If

    ' Runs whether or not the dialog returned OK, so the detail form's state does not carry into
    ' the next add or edit.
    frmGNCountyTaxDetail.Dispose()

    Me.Cursor = Cursors.Default

  End Sub

  Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

    Me.Cursor = Cursors.WaitCursor

    If frmGNCountyTaxDetail.ShowDialog("Add") = DialogResult.OK Then
      '
      ' Find the current record in the grid...
      '
      grdEX1.Refresh()

      Dim c1Find As GridEXFilterCondition
      Dim c2Find As GridEXFilterCondition
      Dim fc As GridEXFilterCondition

      ' TempStateNo and TempCountyNo are not assigned in this method, so the search uses whatever
      ' values they hold once the detail dialog returns.
      c1Find = New GridEXFilterCondition(grdEX1.RootTable.Columns("StateNo"), ConditionOperator.Equal, TempStateNo)
      c2Find = New GridEXFilterCondition(grdEX1.RootTable.Columns("CntyNo"), ConditionOperator.Equal, TempCountyNo)
      fc = New GridEXFilterCondition

      fc.AddCondition(c1Find)
      fc.AddCondition(LogicalOperator.And, c2Find)

      grdEX1.Find(fc, -1, 1)
    End If

    frmGNCountyTaxDetail.Dispose()

    Me.Cursor = Cursors.Default

  End Sub

  Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click

    Me.Cursor = Cursors.WaitCursor

    ' Stops before reading a current row that does not exist.
    If grdEX1.RowCount = 0 Then
      MsgBox("There are no County records currently set up.", , "Edit County")
      Me.Cursor = Cursors.Default
      Exit Sub
    End If

    TempStateNo = grdEX1.GetValue("StateNo").ToString
    TempCountyNo = grdEX1.GetValue("CntyNo").ToString

    If frmGNCountyTaxDetail.ShowDialog("Edit") = DialogResult.OK Then
      '
      ' Find the current record in the grid...
      '
      Dim c1Find As GridEXFilterCondition
      Dim c2Find As GridEXFilterCondition
      Dim fc As GridEXFilterCondition

      c1Find = New GridEXFilterCondition(grdEX1.RootTable.Columns("StateNo"), ConditionOperator.Equal, TempStateNo)
      c2Find = New GridEXFilterCondition(grdEX1.RootTable.Columns("CntyNo"), ConditionOperator.Equal, TempCountyNo)
      fc = New GridEXFilterCondition

      fc.AddCondition(c1Find)
      fc.AddCondition(LogicalOperator.And, c2Find)

      grdEX1.Find(fc, -1, 1)
    End If

    frmGNCountyTaxDetail.Dispose()

    Me.Cursor = Cursors.Default

  End Sub

  Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
    ' Callers that open this form as a dialog receive Cancel.
    Me.DialogResult = Windows.Forms.DialogResult.Cancel
    Me.Close()
  End Sub

  Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

    Me.Cursor = Cursors.WaitCursor

    If grdEX1.RowCount = 0 Then
      MsgBox("There are no County records currently set up.", , "Print")
      Me.Cursor = Cursors.Default
      Exit Sub
    End If

    ' The report name and folder are passed through frmMain's shared fields, which ShowJCReport is
    ' handed after they are set; the folder is Reports under the application's startup directory.
    frmMain.g_ReportName = "ARCountyTax.rpt"
    frmMain.g_ReportPath = Application.StartupPath & "\Reports\"

    frmGNReportView.Text = "County List"

    SetDefaultOutputOption()
    ShowJCReport("frmGNCountyTax")

    Me.Cursor = Cursors.Default

  End Sub

#End Region

End Class
