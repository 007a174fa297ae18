' Lets the user choose which invoice rows in frmMain's shared JCJTD table to pay by ticking their
' DatSelect flag in a grid bound to that table. The caller sets the public flags before showing
' the form. Load picks which invoices to fill, shows vendor names, can narrow the grid to chosen
' vendors, and sorts by vendor. Every selection change recomputes the net cash total. OK enforces
' recurring-charge completeness, writes JCJTD back through the adapter and returns
' DialogResult.OK; Cancel returns without saving.
Imports Janus.Windows.GridEX
Imports System.Data.OleDb

Public Class frmAPChksSelInv

    ''' <summary>
    ''' Read in Load, GetVendorInvoices and btnOK_Click. If bRetainageSelected and
    ''' bRecurringSelected are both True, retainage wins in Load, but btnOK_Click still runs the
    ''' recurring account check.
    ''' </summary>
    Public bVendorsSelected As Boolean
    Public bRetainageSelected As Boolean
    Public bRecurringSelected As Boolean

    Private Sub frmAPChksSelInv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    ' Cleared so no earlier filter condition stays on the root table; GetVendorInvoices sets a new
    ' one only when vendors are chosen and found.
    grdEX1.RootTable.FilterCondition = Nothing
    Me.WindowState = FormWindowState.Maximized

    'get the invoices with appropriate filters
    If bRetainageSelected = True Then
        ' Only one of the three queries runs. The order of the tests puts retainage before
        ' recurring, with open invoices as the default.
        modGNTableAdapters.daJCJTDAdapter.FillRetainageInvoices(frmMain.CometDataSet.JCJTD)
    ElseIf bRecurringSelected = True Then
        modGNTableAdapters.daJCJTDAdapter.FillRecurringCharges(frmMain.CometDataSet.JCJTD)
    Else
        modGNTableAdapters.daJCJTDAdapter.FillOpenInvoices(frmMain.CometDataSet.JCJTD)
    End If

    Me.grdEX1.SetDataBinding(frmMain.CometDataSet, "JCJTD")

    'fill tables - vendor type
    If frmMain.CometDataSet.APVEN.Rows.Count = 0 Then
      modGNTableAdapters.daAPVenAdapter.Fill(frmMain.CometDataSet.APVEN)
    End If

    'fill value lists
    FillVendorNameValueList()

    GetVendorInvoices()

    grdEX1.RootTable.SortKeys.Clear()
    ' With a value list on this column, comparing by text sorts on the vendor names shown rather
    ' than on the stored numbers.
    grdEX1.RootTable.Columns("DatVnNo2").CompareTarget = ColumnCompareTarget.Text
    grdEX1.RootTable.SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(grdEX1.RootTable.Columns("DatVnNo2"), Janus.Windows.GridEX.SortOrder.Ascending))
    grdEX1.Refresh()
    ' Skipped on an empty grid, where row 0 does not exist.
    If Not grdEX1.RowCount = 0 Then grdEX1.Row = 0
    grdEX1.Focus()
    grdEX1.Select()

    UpdateCashReq()
        Me.Cursor = Cursors.Default
  End Sub

  ''' <summary>
  ''' Sums the selected rows into the net total. A normal row adds amount minus discount, general
  ''' liability and retainage; a retainage row adds only its retainage. Example: 1000 - 20 - 10 -
  ''' 100 gives 870.
  ''' </summary>
  Private Sub UpdateCashReq()
    Dim nNet As Double = 0
    Dim selInvoiceRow As CometDatabaseDataSet.JCJTDRow

    ' Reads the dataset, not the grid, so selected rows hidden by the grid filter still count
    ' toward the total.
    For Each selInvoiceRow In frmMain.CometDataSet.JCJTD.Select("DatSelect = True")
      If Not selInvoiceRow.DatAPRetn Then
        nNet = nNet + (selInvoiceRow.DatAmnt - modAPChks.CalculateDiscount(selInvoiceRow) - selInvoiceRow.DatGenLiability - selInvoiceRow.DatAPRetainage)
      Else
        nNet = nNet + selInvoiceRow.DatAPRetainage
      End If
    Next

    ' The Double is converted to text implicitly, with no currency formatting.
    txtNetTotal.Text = nNet

  End Sub

  Private Sub frmAPChksSelInv_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
    ' Keeps the grid tracking the form size, with fixed margins.
    grdEX1.Height = Me.Height - 100
    grdEX1.Width = Me.Width - 35
  End Sub

  Private Sub FillVendorNameValueList()
    Dim Col As Janus.Windows.GridEX.GridEXColumn

    Col = grdEX1.RootTable.Columns("DatVnNo2")
    Col.HasValueList = True
    Dim ValueListItems As Janus.Windows.GridEX.GridEXValueListItemCollection = Col.ValueList
    ' DatVnNo2 stores VenNo; the grid shows the matching VenName from APVEN's default view.
    ValueListItems.PopulateValueList(frmMain.CometDataSet.APVEN.DefaultView, "VenNo", "VenName")

  End Sub

  ''' <summary>
  ''' Runs only when vendors were chosen. It unticks invoices for vendors outside the choice and
  ''' filters the grid to them. If no vendor is flagged, nothing changes and every loaded invoice
  ''' stays visible.
  ''' </summary>
  Private Sub GetVendorInvoices()
        Dim strVendorFind As String
        Dim vendorTable As DataTable
        Dim vendorDA As OleDbDataAdapter
        Dim venNo() As Integer
        Dim vendorNo As Integer
        Dim selInvoiceRow As CometDatabaseDataSet.JCJTDRow

        Dim compCol As GridEXColumn
        Dim sourceCol As GridEXColumn
        Dim paidCol As GridEXColumn

        Dim nestedInGenAPfilter As GridEXFilterCondition
        Dim genAPfilter As GridEXFilterCondition
        Dim notPaidFilter As GridEXFilterCondition
        Dim allConditions As GridEXFilterCondition

        If Me.bVendorsSelected = True Then

            'get the selected vendors
            strVendorFind = "SELECT VenNo FROM APVEN WHERE VenSelect=True"
            ' The vendor choice comes from the database through the company connection, not from
            ' the APVEN table in the dataset.
            vendorDA = New OleDbDataAdapter(strVendorFind, frmMain.g_CompanyConnection)
            vendorTable = New DataTable
            vendorDA.Fill(vendorTable)

            If vendorTable.Rows.Count > 0 Then

                'get the unique selected vendor numbers
                ReDim venNo(vendorTable.Rows.Count)
                Array.Clear(venNo, 0, vendorTable.Rows.Count)
                For vendorNo = 0 To vendorTable.Rows.Count - 1
                    venNo(vendorNo) = vendorTable.Rows(vendorNo)("VenNo").ToString
                Next

                'filter out vendors not in the selected vendor list
                For Each selInvoiceRow In frmMain.CometDataSet.JCJTD.Select("DatSelect = True")
                    ' An already-ticked invoice whose vendor is not in the list is unticked, so it
                    ' leaves both the cash total and the saved selection.
                    If vendorTable.Select("VenNo = " & selInvoiceRow.DatVnNo.ToString).Length = 0 Then
                        selInvoiceRow.DatSelect = False
                    End If
                Next

                'filter out invoice records that do not meet the 'general AP booked and unpaid' criteria
                compCol = grdEX1.RootTable.Columns("DatVnNo")
                sourceCol = grdEX1.RootTable.Columns("DatSource")
                paidCol = grdEX1.RootTable.Columns("DatPaidFlag")
                ' The grid shows a row only when all three conditions hold: the vendor number is
                ' in venNo, the source is "AP" and the paid flag is False.
                nestedInGenAPfilter = New GridEXFilterCondition(compCol, ConditionOperator.In, venNo)
                genAPfilter = New GridEXFilterCondition(sourceCol, ConditionOperator.Equal, "AP")
                notPaidFilter = New GridEXFilterCondition(paidCol, ConditionOperator.Equal, False)
                allConditions = New GridEXFilterCondition()
                allConditions.AddCondition(nestedInGenAPfilter)
                allConditions.AddCondition(LogicalOperator.And, genAPfilter)
                allConditions.AddCondition(LogicalOperator.And, notPaidFilter)
                grdEX1.RootTable.FilterCondition = allConditions

            End If

        End If

    End Sub

    ''' <summary>
    ''' Closes without calling the adapter, so selection changes are not written to the database.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
    Me.DialogResult = System.Windows.Forms.DialogResult.Cancel

        Me.Close()
  End Sub

  ''' <summary>
  ''' Loops over grid rows, so only rows passing the current filter are ticked. BeginEdit and
  ''' EndEdit push each value into the bound row before UpdateCashReq reads the dataset.
  ''' </summary>
  Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click
    Dim nCtr As Integer

    grdEX1.SelectedItems.Clear()
    For nCtr = 0 To grdEX1.RowCount - 1
      grdEX1.GetRow(nCtr).BeginEdit()
      grdEX1.GetRow(nCtr).Cells("DatSelect").Value = True
      grdEX1.GetRow(nCtr).EndEdit()
    Next

    grdEX1.Refresh()
    UpdateCashReq()

  End Sub

  ''' <summary>
  ''' Mirrors select all and likewise touches only the rows the grid shows.
  ''' </summary>
  Private Sub btnUnselectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnselectAll.Click
    Dim nCtr As Integer

    grdEX1.SelectedItems.Clear()
    For nCtr = 0 To grdEX1.RowCount - 1
      grdEX1.GetRow(nCtr).BeginEdit()
      grdEX1.GetRow(nCtr).Cells("DatSelect").Value = False
      grdEX1.GetRow(nCtr).EndEdit()
    Next

    grdEX1.Refresh()
    UpdateCashReq()

  End Sub

  ''' <summary>
  ''' In recurring mode, every selected recurring charge must have all its accounts selected. Only
  ''' then are the selections saved and the dialog closed with OK.
  ''' </summary>
  Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

    Dim recChargeRow As CometDatabaseDataSet.APRECRow
        Dim strIdNo As String
        Dim accountOneSelected As Boolean
        Dim accountTwoSelected As Boolean
        Dim accountThreeSelected As Boolean
        Dim checkedAccount As GridEXRow
        Me.Cursor = Cursors.WaitCursor

    If bRecurringSelected = True Then

      If frmMain.CometDataSet.APREC.Count = 0 Then
        modGNTableAdapters.daAPRECAdapter.Fill(frmMain.CometDataSet.APREC)
      End If

          ' Each ticked grid row is looked up in APREC by its DatIdNo. Rows with no matching
          ' charge pass unchecked.
          For Each selectedAcct As GridEXRow In grdEX1.GetRows
              If selectedAcct.Cells("DatSelect").Value = True Then
                  strIdNo = selectedAcct.DataRow("DatIdNo")
                  recChargeRow = frmMain.CometDataSet.APREC.FindByRecNo(strIdNo)

                  If recChargeRow Is Nothing = False Then
                      accountOneSelected = False
                      accountTwoSelected = False
                      accountThreeSelected = False

                    ' An empty account slot counts as satisfied. A filled one needs some ticked
                    ' grid row with the same DatIdNo and a DatGlNo equal to that account.
                    If Not recChargeRow.RecAct1 = String.Empty Then

                          For Each checkedAccount In grdEX1.GetRows
                              If checkedAccount.DataRow("DatIdNo") = strIdNo And _
                                checkedAccount.DataRow("DatGlNo") = recChargeRow.RecAct1 And _
                                checkedAccount.Cells("DatSelect").Value = True Then

                                  accountOneSelected = True
                              End If
                          Next

                    Else

                          accountOneSelected = True

                    End If

                    If Not recChargeRow.RecAct2 = String.Empty Then

                          For Each checkedAccount In grdEX1.GetRows
                              If checkedAccount.DataRow("DatIdNo") = strIdNo And _
                                checkedAccount.DataRow("DatGlNo") = recChargeRow.RecAct2 And _
                                checkedAccount.Cells("DatSelect").Value = True Then

                                  accountTwoSelected = True
                              End If
                          Next

                    Else

                          accountTwoSelected = True

                    End If

                    If Not recChargeRow.RecAct3 = String.Empty Then

                          For Each checkedAccount In grdEX1.GetRows
                              If checkedAccount.DataRow("DatIdNo") = strIdNo And _
                                checkedAccount.DataRow("DatGlNo") = recChargeRow.RecAct3 And _
                                checkedAccount.Cells("DatSelect").Value = True Then

                                  accountThreeSelected = True
                              End If
                          Next

                    Else

                          accountThreeSelected = True

                    End If

                    ' Example: RecAct1 is 5000, RecAct2 is 6000 and RecAct3 is empty, and only the
                    ' 5000 row is ticked. accountTwoSelected stays False, so the message shows and
                    ' nothing is saved.
                    If accountOneSelected = False Or _
                    accountTwoSelected = False Or _
                    accountThreeSelected = False Then

                        MsgBox("All accounts associated with a recurring charge must be selected before continuing.", MsgBoxStyle.Critical, _
                        "Recurring Charge Error")
                        Me.Cursor = Cursors.Default
                            Exit Sub

                  End If

                End If

            End If
          Next

    End If

    Try
      ' Selections are written to the database before the dialog closes. A failed save is
      ' reported and the dialog stays open.
      modGNTableAdapters.daJCJTDAdapter.Update(frmMain.CometDataSet.JCJTD)
      ' After a successful Update, rows are marked unchanged, so a later Update does not send the
      ' same edits again.
      frmMain.CometDataSet.JCJTD.AcceptChanges()
    Catch ex As Exception
      MsgBox("Invoice Table failed to update with error '" & ex.Message & "'", MsgBoxStyle.Critical, "Update Error")
      Me.Cursor = Cursors.Default
      Exit Sub
    End Try

    Me.DialogResult = System.Windows.Forms.DialogResult.OK

    Me.Close()

  End Sub

  Private Sub grdEX1_CellValueChanged(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles grdEX1.CellValueChanged

    If e.Column.Key = "DatSelect" Then
      ' Commits the edited cell into the JCJTD row. Without this, UpdateCashReq's Select would
      ' still see the old DatSelect value.
      grdEX1.UpdateData()
      UpdateCashReq()
    End If

  End Sub

End Class
