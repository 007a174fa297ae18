' Lists accounts payable vendors in a grid bound to the shared data set on the main form, with
' type-ahead search, add and edit through a detail dialog, guarded deletion and printing. On load
' the vendor and terms tables are filled, and the terms column gets a value list that shows term
' descriptions. Add, edit and double-click store the current vendor number in tmpVendor before
' opening the dialog, then move the grid back to a vendor number after it closes. Deletion runs
' three database checks on each checked row, removes only the rows that pass, and writes all
' removals back in one update.
Imports System.Data
Imports System.Data.OleDb
Imports Janus.Data
Imports Janus.Windows.GridEX

Public Class frmAPVendor

    Private SortColumn As String = String.Empty
    ''' <summary>
    ''' Set by btnDelete_Click for each checked row just before VerifyDelete runs, which reads them
    ''' as its query parameter and in its messages.
    ''' </summary>
    Private TempVenNo As String = String.Empty
    Private TempVenName As String = String.Empty

    ''' <summary>
    ''' Vendor number of the grid's current row when a dialog opens, used to put the grid back on
    ''' that vendor afterwards.
    ''' </summary>
    Public tmpVendor As String

    Private Sub frmAPVendor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.WindowState = FormWindowState.Maximized

        ' The shared APVEN table is filled before the grid is bound to it, so the grid has rows to
        ' show as soon as it binds.
        daAPVenAdapter.Fill(frmMain.CometDataSet.APVEN)
        grdEX1.SetDataBinding(frmMain.CometDataSet, "APVen")

        'Added to fill Terms table
        daAPTRMAdapter.Fill(frmMain.CometDataSet.APTRM)
        FillTermsValueList()

        ' Moving to row 0 is done only when rows exist.
        If grdEx1.RowCount <> 0 Then grdEx1.Row = 0

        txtSearch.Focus()
        txtSearch.SelectAll()
        Cursor = Cursors.Default
     
End Sub

    Private Sub frmAPVendor_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Keeps the grid 13 pixels below the search box and sizes it to the form, leaving margins
        ' of 135 pixels in height and 35 in width.
        grdEx1.Top = txtSearch.Bottom + 13
        grdEx1.Height = Me.Height - 135
        grdEx1.Width = Me.Width - 35
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    ''' <summary>
    ''' Only the first sort key counts. If the grid is unsorted or sorted on a column not listed
    ''' below, no case matches, tf stays False and the grid goes to row 0. For example, with the
    ''' grid sorted by VenName, typing "Ac" moves to the first vendor whose name begins with "Ac".
    ''' </summary>
    Private Sub txtSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        Dim tf As Boolean
        Dim SortKeyString As String = ""
        'Search the string as it is entered using the grid Find method.
        '   Search Results is based on the current sort column.
        For Each sKey As GridEXSortKey In grdEX1.RootTable.SortKeys
            SortKeyString = sKey.Column.Key
            Exit For
        Next
        Select Case SortKeyString
            Case "VenNo"
                tf = grdEx1.Find(grdEx1.RootTable.Columns("VenNo"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "VenName"
                tf = grdEx1.Find(grdEx1.RootTable.Columns("VenName"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "VenType"
                tf = grdEx1.Find(grdEx1.RootTable.Columns("VenType"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "VenTerm"
                tf = grdEx1.Find(grdEx1.RootTable.Columns("VenTerm"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "VenP1099"
                tf = grdEx1.Find(grdEx1.RootTable.Columns("VenP1099"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "VenExp"
                tf = grdEx1.Find(grdEx1.RootTable.Columns("VenExp"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "VenXD"
                tf = grdEx1.Find(grdEx1.RootTable.Columns("VenXD"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
        End Select

        ' A keystroke that matches nothing also sends the grid back to the first row.
        If Not tf Then
            grdEx1.Row = 0
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Me.Cursor = Cursors.WaitCursor
        Dim row As GridEXRow
        ' Works on the rows ticked in the grid's check column, not on the highlighted row.
        Dim rows() As GridEXRow = grdEx1.GetCheckedRows
        Dim prompt As String

        If rows.Length = 0 Then
            MessageBox.Show("No records selected.", "Delete Vendor", MessageBoxButtons.OK)
        Else
            prompt = String.Format("You are about to delete {0} Vendor record(s)." + vbCrLf + "Are you sure you want to continue?", rows.Length)
            If MessageBox.Show(prompt, "Delete Vendor", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                ' Rows that fail VerifyDelete are left in place. Rows that pass are only marked
                ' deleted in the data set until the adapter update below.
                For Each row In rows
                    TempVenNo = (row.Cells("VenNo").Value).ToString
                    TempVenName = (row.Cells("VenName").Value).ToString

                    If VerifyDelete() Then
                        CType(row.DataRow, DataRowView).Delete()
                    End If
                Next
                Try 'Update the data source
                    ' All marked deletions go to the database in one call. If it throws,
                    ' AcceptChanges is skipped and the deletions stay pending in the data set.
                    daAPVenAdapter.Update(frmMain.CometDataSet.APVEN)
                    frmMain.CometDataSet.APVEN.AcceptChanges()
                Catch ex As Exception
                    MsgBox("Database update failed with error: " + ex.Message, , "Delete Vendor")
                End Try
            End If
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Runs all three checks even after one fails, so one vendor can raise up to three messages. It
    ''' returns False when any query finds rows.
    ''' </summary>
    Private Function VerifyDelete()

        Dim tmpDelete As Boolean = True

        ' Check ap_rec file
        Dim wavApRec As String = "SELECT * FROM APREC " & _
                   "WHERE RecVend = ?" & _
                   ""
        ' OleDb binds parameters by position, so the "?" name does not matter; only the order of
        ' AddWithValue calls does.
        Dim adoApRec As New OleDbDataAdapter(wavApRec, frmMain.g_CompanyConnection)
        adoApRec.SelectCommand.Parameters.AddWithValue("?", TempVenNo)
        Dim datApRec As New DataTable
        adoApRec.Fill(datApRec)
        Dim apRecCount As Integer = datApRec.Rows.Count
        If apRecCount > 0 Then
            tmpDelete = False
            MsgBox("Recurring Charges exist for " + TempVenName + _
                ", so it can't be deleted at this time.", MsgBoxStyle.Exclamation, "Delete Vendor")
        End If
        adoApRec.Dispose()
        datApRec.Dispose()
        wavApRec = String.Empty
        ' -----------------------------------------------------

        ' Check ap_dat_temp file
        wavApRec = "SELECT * FROM APDatTemp WHERE DatVnNo = ?" & _
            " and DatPost = 0"
        Dim adoApDatTemp As New OleDbDataAdapter(wavApRec, frmMain.g_CompanyConnection)
        adoApDatTemp.SelectCommand.Parameters.AddWithValue("?", TempVenNo)
        Dim datApDatTemp As New DataTable
        adoApDatTemp.Fill(datApDatTemp)
        Dim apDatTempCount As Integer = datApDatTemp.Rows.Count
        If apDatTempCount > 0 Then
            tmpDelete = False
            MsgBox(TempVenName + " has unposted entries in Accounts Payable. This vendor cannot be deleted at this time.", MsgBoxStyle.Exclamation, "Delete Vendor")
        End If
        adoApDatTemp.Dispose()
        datApDatTemp.Dispose()
        wavApRec = String.Empty
        ' -----------------------------------------------------

        ' Check jcjtd file
        wavApRec = "SELECT * FROM JCJTD " & _
                     "WHERE DatVnNo = ?" & _
                     " and DatIDat >= #" & frmMain.g_CmpFYStart.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# "
        Dim adoJctd As New OleDbDataAdapter(wavApRec, frmMain.g_CompanyConnection)
        adoJctd.SelectCommand.Parameters.AddWithValue("?", TempVenNo)
        Dim datJctd As New DataTable
        adoJctd.Fill(datJctd)
        Dim jctdCount As Integer = datJctd.Rows.Count
        If jctdCount > 0 Then
            tmpDelete = False
            MsgBox(TempVenName + " has unposted entries in Accounts Payable. This vendor cannot be deleted at this time.", MsgBoxStyle.Exclamation, "Delete Vendor")
        End If
        adoJctd.Dispose()
        datJctd.Dispose()
        wavApRec = String.Empty
        ' -----------------------------------------------------
        VerifyDelete = tmpDelete
    End Function

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Me.Cursor = Cursors.WaitCursor
        ' On an empty grid tmpVendor is not updated and keeps whatever value it had before.
        If grdEx1.RowCount > 0 Then
            tmpVendor = (grdEx1.GetValue("VenNo")).ToString
        End If

        ' On OK the grid moves to the vendor number typed in the detail form. That text must be
        ' read before the form is disposed below.
        If frmAPVendorDetail.ShowDialog("Add", "AP") = Windows.Forms.DialogResult.OK Then
            grdEx1.Refresh()
            Dim tf = grdEx1.Find(grdEx1.RootTable.Columns("VenNo"), ConditionOperator.Equal, frmAPVendorDetail.txtVenNo.Text, -1, 1)
        Else
            Dim tf = grdEx1.Find(grdEx1.RootTable.Columns("VenNo"), ConditionOperator.Equal, tmpVendor, -1, 1)
        End If
        ' Disposing the default instance means the next ShowDialog call gets a new detail form, so
        ' no field values carry over.
        frmAPVendorDetail.Dispose()
        Cursor = Cursors.Default

    End Sub

    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Me.Cursor = Cursors.WaitCursor
        If grdEx1.RowCount = 0 Then
            MsgBox("There are no Vendors currently set up.", MsgBoxStyle.OkOnly, "Edit Vendor")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        tmpVendor = (grdEx1.GetValue("VenNo")).ToString

        ' Both outcomes return to the vendor that was current before editing.
        If frmAPVendorDetail.ShowDialog("Edit", "AP") = Windows.Forms.DialogResult.OK Then
            grdEx1.Refresh()
            Dim tf = grdEx1.Find(grdEx1.RootTable.Columns("VenNo"), ConditionOperator.Equal, tmpVendor, -1, 1)
        Else
            grdEx1.Refresh()
            Dim tf = grdEx1.Find(grdEx1.RootTable.Columns("VenNo"), ConditionOperator.Equal, tmpVendor, -1, 1)
        End If
        frmAPVendorDetail.Dispose()
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Works like the Edit button but skips the empty-grid message and the grid refresh. It also
    ''' hands focus back to the search box.
    ''' </summary>
    Private Sub grdEX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick

        Me.Cursor = Cursors.WaitCursor
        If grdEx1.RowCount = 0 Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        tmpVendor = (grdEx1.GetValue("VenNo")).ToString

        If frmAPVendorDetail.ShowDialog("Edit", "AP") = Windows.Forms.DialogResult.OK Then
            Dim tf = grdEx1.Find(grdEx1.RootTable.Columns("VenNo"), ConditionOperator.Equal, tmpVendor, -1, 1)
        Else
            Dim tf = grdEx1.Find(grdEx1.RootTable.Columns("VenNo"), ConditionOperator.Equal, tmpVendor, -1, 1)
        End If
        frmAPVendorDetail.Dispose()
        txtSearch.Focus()
        txtSearch.Select()
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Changes only the displayed cell text; the bound values keep the codes. Type codes other than
    ''' 0 to 3 are shown as they are.
    ''' </summary>
    Private Sub grdEX1_FormattingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles grdEX1.FormattingRow
        Dim vtype As String
        Dim v1099 As String

        ' Convert type code to description
        If e.Row.RowType = RowType.Record Then
            vtype = e.Row.Cells("VenType").Text

            If vtype = "0" Then
                e.Row.Cells("VenType").Text = "Subcontractor"
            ElseIf vtype = "1" Then
                e.Row.Cells("VenType").Text = "Supplier"
            ElseIf vtype = "2" Then
                e.Row.Cells("VenType").Text = "Overhead"
            ElseIf vtype = "3" Then
                e.Row.Cells("VenType").Text = "Other"
            End If

            v1099 = e.Row.Cells("VenP1099").Text

            ' The bound 1099 flag renders as "True" or "False", which is shown as Yes or No.
            If v1099 = "False" Then
                e.Row.Cells("VenP1099").Text = "No"
            ElseIf v1099 = "True" Then
                e.Row.Cells("VenP1099").Text = "Yes"
            End If
        End If
    End Sub

    Private Sub FillTermsValueList()

        ' Fill the Terms valuelist.
        Dim col As GridEXColumn = grdEX1.RootTable.Columns("VenTerm")
        ' The value list is switched on before it is filled, so VenTerm cells display TrmDesc for
        ' each matching TrmNo.
        col.HasValueList = True
        With col.ValueList
            .PopulateValueList(frmMain.CometDataSet.APTRM.DefaultView, "TrmNo", "TrmDesc")
        End With
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor

        If grdEx1.RowCount = 0 Then
            MsgBox("There are no Vendors currently set up.", MsgBoxStyle.OkOnly, "Print")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        ' The report name and viewer title are set before SetDefaultOutputOption and ShowAPReport
        ' are called.
        frmMain.g_ReportName = "APVenLst.rpt"
        frmGNReportView.Text = "Vendor Listing"

        Call SetDefaultOutputOption()

        Call ShowAPReport("frmAPVendor", False)
        Cursor = Cursors.Default

    End Sub

End Class
