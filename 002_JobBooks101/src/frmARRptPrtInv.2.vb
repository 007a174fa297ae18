Imports System.Data.OleDb

''' <summary>
''' Print/Post Invoices (opened from the A/R invoice entry warning): lists the unposted or posted
''' A/R invoices, narrowed to an invoice number or date when given, and prints the ticked ones to
''' the chosen destination, marking them printed.
''' </summary>
Partial Public Class frmARRptPrtInv

    Private Sub frmARRptPrtInv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetDefaultOutputOption()
        cboReportsDest.SelectedIndex = frmMain.g_SelectedOutputOption
        UiComboBox1.SelectedIndex = 0
        CalendarCombo1.Text = String.Empty
        LoadInvoices()
    End Sub

    Private Sub Filter_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles UiComboBox1.SelectedIndexChanged, txtInvNo.LostFocus, CalendarCombo1.ValueChanged
        LoadInvoices()
    End Sub

    Private Sub LoadInvoices()
        Dim sSQL As String = "SELECT InvNo, InvCusNo, InvDate, DatInvTotal, DatPrinted FROM ArInvMaster WHERE DatPost=" & IIf(UiComboBox1.Text = "Posted", "True", "False")
        Dim da As New OleDbDataAdapter(sSQL, frmMain.g_CompanyConnection)
        If txtInvNo.Value <> 0 Then
            da.SelectCommand.CommandText &= " AND InvNo=?"
            da.SelectCommand.Parameters.AddWithValue("?", CStr(txtInvNo.Value))
        End If
        If CalendarCombo1.Text <> String.Empty Then
            da.SelectCommand.CommandText &= " AND InvDate=?"
            da.SelectCommand.Parameters.Add("?", OleDbType.Date).Value = CalendarCombo1.Value.Date
        End If
        da.SelectCommand.CommandText &= " ORDER BY InvNo"
        Dim dt As New DataTable
        da.Fill(dt)
        grdEX1.SetDataBinding(dt, "")
    End Sub

    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click, btnUnselectAll.Click
        SetGridExChecks(grdEX1, sender Is btnSelectAll)
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim grdRows() As Janus.Windows.GridEX.GridEXRow = grdEX1.GetCheckedRows()
        If grdRows.Length = 0 Then
            MsgBox("You need to select an invoice.", MsgBoxStyle.OkOnly, Me.Text)
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Dim sInvoices As String = String.Empty
        Using cn As New OleDbConnection(frmMain.g_CompanyConnection)
            cn.Open()
            For Each grdRow As Janus.Windows.GridEX.GridEXRow In grdRows
                sInvoices &= IIf(sInvoices = String.Empty, "", ",") & "'" & grdRow.Cells("InvNo").Value & "'"
                Dim cmd As New OleDbCommand("UPDATE ArInvMaster SET DatPrinted=? WHERE InvNo=?", cn)
                cmd.Parameters.AddWithValue("?", True)
                cmd.Parameters.AddWithValue("?", grdRow.Cells("InvNo").Value)
                cmd.ExecuteNonQuery()
            Next
        End Using
        frmMain.g_ReportSQL = "{ArInvMaster.InvNo} in [" & sInvoices & "]"
        frmMain.g_ReportName = "ARInvoice.rpt"
        frmMain.g_ReportPath = Application.StartupPath & "\Reports\"
        frmGNReportView.Text = "Print Invoice"
        frmMain.g_SelectedOutputOption = cboReportsDest.SelectedIndex
        ShowARReport("frmARRptPrtInv", False)
        LoadInvoices()
        Me.Cursor = Cursors.Default
    End Sub

End Class
