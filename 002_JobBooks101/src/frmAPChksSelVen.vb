' Lets the user pick vendors to pay by check. On load it fills the shared APVEN table, binds the
' grid to it, filters the grid to vendors with unpaid, non-retention AP entries in JCJTD, and
' shows VenTerm through an APTRM lookup. Users tick VenSelect per row or with Select All and
' Unselect All. OK writes the flags through daAPVenAdapter and returns OK, while Cancel returns
' Cancel without calling the adapter.
Imports Janus.Windows.GridEX
Imports System.Data.OleDb
Public Class frmAPChksSelVen

    Private Sub frmAPChksSelVen_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
      Handles MyBase.Load

        WindowState = FormWindowState.Normal

        ' The fill must come before binding and GetVendors, since the grid rows and the VenNo
        ' filter both need APVEN data.
        daAPVenAdapter.Fill(frmMain.CometDataSet.APVEN)

        grdEX1.SetDataBinding(frmMain.CometDataSet, "APVEN")

        ' GetVendors reads the bound grid's columns, so it runs after binding; with no unpaid
        ' vendors it closes the form from within Load.
        GetVendors()

        FillTermsValueList()

        ' A current row is set only when rows remain after filtering.
        If grdEX1.RowCount = 0 Then
        Else
            grdEX1.Row = 0
        End If

        grdEX1.Focus()
        grdEX1.Select()
        Cursor = Cursors.Default

    End Sub
    Private Sub frmAPChksSelVen_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
       
            Dispose()
        
    End Sub

    Private Sub frmAPChksSelVen_Resize(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Resize
        grdEX1.Height = Size.Height - 97
        grdEX1.Width = Size.Width - 35
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub GetVendors()
        Dim strSQL As String
        Dim da As OleDbDataAdapter
        Dim dt As New DataTable
        Dim r As Integer
        Dim cvVenNo() As Integer
        strSQL = "SELECT DISTINCT DatVnNo FROM JCJTD " & _
                 "WHERE DatSource='AP' AND DatPaidFlag=False AND DatAPRetn=False " & _
                 "ORDER BY DatVnNo ASC"

        da = New OleDbDataAdapter(strSQL, frmMain.g_CompanyConnection)
        da.Fill(dt)
        If dt.Rows.Count > 0 Then

            ' ReDim with the row count makes Count+1 elements and the loop fills the first Count,
            ' so vendors 5 and 9 give {5, 9, 0}.
            ReDim cvVenNo(dt.Rows.Count)
            Array.Clear(cvVenNo, 0, dt.Rows.Count)

            For r = 0 To dt.Rows.Count - 1
                cvVenNo(r) = CInt(dt.Rows.Item(r).Item("DatVnNo").ToString())
            Next

            Dim cndFilter As Janus.Windows.GridEX.GridEXFilterCondition
            Dim cvColumn As Janus.Windows.GridEX.GridEXColumn = _
               grdEX1.RootTable.Columns("VenNo")

            ' IsAnyOf keeps only grid rows whose VenNo appears in the list.
            cndFilter = New Janus.Windows.GridEX.GridEXFilterCondition(cvColumn, _
                                                                       Janus.Windows.GridEX.ConditionOperator.IsAnyOf, _
                                                                       cvVenNo)
            grdEX1.RootTable.FilterCondition = cndFilter
        Else
            MsgBox("There aren't any vendors that have unpaid invoices.", _
                   MsgBoxStyle.Information, "Select Vendor(s)")
            Me.Close()
        End If
    End Sub

    Private Sub FillTermsValueList()
        Dim valuelistcolumn As Janus.Windows.GridEX.GridEXColumn = _
            grdEX1.RootTable.Columns("VenTerm")
        ' The value list shows TrmDesc for the TrmNo stored in VenTerm, from the APTRM table
        ' already in the shared dataset.
        valuelistcolumn.HasValueList = True
        Dim valuelist As Janus.Windows.GridEX.GridEXValueListItemCollection = valuelistcolumn.ValueList
        valuelist.PopulateValueList(frmMain.CometDataSet.APTRM.DefaultView, "TrmNo", "TrmDesc")
    End Sub

    Private Sub btnSelectAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSelectAll.Click
        Dim rowCount As Integer

        With grdEX1
            .SelectedItems.Clear()
            For rowCount = 0 To .RowCount - 1
                ' BeginEdit and EndEdit commit each cell to its bound APVEN row, so the later
                ' Update in btnOK_Click sees the change.
                .GetRow(rowCount).BeginEdit()
                .GetRow(rowCount).Cells("VenSelect").Value = True
                .GetRow(rowCount).EndEdit()
            Next
            .Refresh()
        End With

    End Sub
    Private Sub btnUnselectAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUnselectAll.Click
        Dim rowCount As Integer

        With grdEX1
            .SelectedItems.Clear()
            For rowCount = 0 To .RowCount - 1
                .GetRow(rowCount).BeginEdit()
                .GetRow(rowCount).Cells("VenSelect").Value = False
                .GetRow(rowCount).EndEdit()
            Next
            .Refresh()
        End With

    End Sub
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click

        Try
            ' AcceptChanges follows Update so the saved rows are marked unchanged. On an exception
            ' the message is shown, yet the dialog still returns OK.
            daAPVenAdapter.Update(frmMain.CometDataSet.APVEN)
            frmMain.CometDataSet.APVEN.AcceptChanges()

        Catch ex As Exception
            MsgBox("Update to APVEN failed with error: " & ex.Message, _
                   MsgBoxStyle.OkOnly, "Select Vendors")
        End Try

        DialogResult = DialogResult.OK
        Close()

    End Sub

End Class
