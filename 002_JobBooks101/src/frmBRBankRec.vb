Imports System.Data.OleDb

''' <summary>
''' Bank reconciliation of one checking account up to a cut-off date. The grids list what has not
''' cleared the bank yet: checks (APCHKREG), other withdrawals and deposits (BRDeposits, not from
''' A/P). Ticked rows make up the recap totals; Clear Items marks them cleared on the cut-off date,
''' and Print opens the reconciliation report (frmBRBankRecRpt), which reads this form.
''' </summary>
Public Class frmBRBankRec

    Private Sub frmBRBankRec_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        gfn_EnterTab(Me)
        daAPCHKAdapter.Fill(frmMain.CometDataSet.APCHK)
        cboAccount.SetDataBinding(frmMain.CometDataSet, "APCHK")
        cboAccount.DisplayMember = "ChkDesc"
        cboAccount.ValueMember = "ChkGlNo"
        datpkrCutOff.Value = Today
        ' Starts on the default checking account.
        For Each chkRow As CometDatabaseDataSet.APCHKRow In frmMain.CometDataSet.APCHK.Rows
            If chkRow.ChkDefault Then cboAccount.Value = chkRow.ChkGlNo
        Next
        LoadItems()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub frmBRBankRec_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub cboAccount_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAccount.ValueChanged, datpkrCutOff.ValueChanged
        LoadItems()
    End Sub

    ''' <summary>
    ''' Fills the three grids with the account's uncleared items dated up to the cut-off.
    ''' </summary>
    Private Sub LoadItems()
        If cboAccount.Value Is Nothing OrElse datpkrCutOff.Text = String.Empty Then Exit Sub
        Dim ChkActNo As Object = cboAccount.DropDownList.GetValue("ChkActNo")
        grdEXChecks.SetDataBinding(GetItems("SELECT regCheckNo, regDate, regVenNo, regGross - regDiscount AS Amount FROM APCHKREG" & _
            " WHERE regChkAccNo=? AND clr=False AND regVoid=False AND IsNull(RecDate) AND regDate<=? ORDER BY regCheckNo", ChkActNo), "")
        grdEXOtherTrans.SetDataBinding(GetItems("SELECT BRRecCounter, BRDate, BRRefr, BRComnt, BRCrdt FROM BRDeposits" & _
            " WHERE BRAcct=? AND BRSor<>'AP' AND BRCrdt<>0 AND BRClr=False AND IsNull(BRRecDate) AND BRDate<=? ORDER BY BRDate", cboAccount.Value), "")
        grdEXDeposits.SetDataBinding(GetItems("SELECT BRRecCounter, BRDate, BRRefr, BRComnt, BRDbit FROM BRDeposits" & _
            " WHERE BRAcct=? AND BRSor<>'AP' AND BRDbit<>0 AND BRClr=False AND IsNull(BRRecDate) AND BRDate<=? ORDER BY BRDate", cboAccount.Value), "")
        UpdateRecap()
    End Sub

    Private Function GetItems(ByVal sSQL As String, ByVal Account As Object) As DataTable
        Dim da As New OleDbDataAdapter(sSQL, frmMain.g_CompanyConnection)
        da.SelectCommand.Parameters.AddWithValue("?", Account)
        da.SelectCommand.Parameters.Add("?", OleDbType.Date).Value = datpkrCutOff.Value
        GetItems = New DataTable
        da.Fill(GetItems)
    End Function

    Private Sub grdEX_RowCheckStateChanged(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowCheckStateChangeEventArgs) Handles grdEXChecks.RowCheckStateChanged, grdEXOtherTrans.RowCheckStateChanged, grdEXDeposits.RowCheckStateChanged
        UpdateRecap()
    End Sub

    ''' <summary>Recap: ticked checks plus other withdrawals, and ticked deposits.</summary>
    Private Sub UpdateRecap()
        Dim dChecks, dDeposits As Double
        For Each grdRow As Janus.Windows.GridEX.GridEXRow In grdEXChecks.GetCheckedRows()
            dChecks += grdRow.Cells("Amount").Value
        Next
        For Each grdRow As Janus.Windows.GridEX.GridEXRow In grdEXOtherTrans.GetCheckedRows()
            dChecks += grdRow.Cells("BRCrdt").Value
        Next
        For Each grdRow As Janus.Windows.GridEX.GridEXRow In grdEXDeposits.GetCheckedRows()
            dDeposits += grdRow.Cells("BRDbit").Value
        Next
        txtRecapChks.Value = dChecks
        txtRecapDep.Value = dDeposits
    End Sub

    ''' <summary>
    ''' Marks the ticked checks, withdrawals and deposits cleared with the cut-off as reconciliation
    ''' date, the bank rows together with their G/L transaction.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        If MsgBox("Mark the selected items as cleared?", MsgBoxStyle.YesNo, "Bank Reconciliation") <> MsgBoxResult.Yes Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        Using cn As New OleDbConnection(frmMain.g_CompanyConnection)
            cn.Open()
            For Each grdRow As Janus.Windows.GridEX.GridEXRow In grdEXChecks.GetCheckedRows()
                ClearItem(cn, "UPDATE APCHKREG SET clr=?, RecDate=? WHERE regChkAccNo=? AND regCheckNo=?", cboAccount.DropDownList.GetValue("ChkActNo"), grdRow.Cells("regCheckNo").Value)
            Next
            For Each grdRow As Janus.Windows.GridEX.GridEXRow In grdEXOtherTrans.GetCheckedRows().Concat(grdEXDeposits.GetCheckedRows())
                ClearItem(cn, "UPDATE BRDeposits SET BRClr=?, BRRecDate=? WHERE BRRecCounter=?", grdRow.Cells("BRRecCounter").Value)
                ClearItem(cn, "UPDATE SHDAT SET clr=?, RecDate=? WHERE RecCounter=?", grdRow.Cells("BRRecCounter").Value)
            Next
        End Using
        LoadItems()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ClearItem(ByVal cn As OleDbConnection, ByVal sSQL As String, ByVal ParamArray Keys() As Object)
        Dim cmd As New OleDbCommand(sSQL, cn)
        cmd.Parameters.AddWithValue("?", True)
        cmd.Parameters.Add("?", OleDbType.Date).Value = datpkrCutOff.Value
        For Each oKey As Object In Keys
            cmd.Parameters.AddWithValue("?", oKey)
        Next
        cmd.ExecuteNonQuery()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If cboAccount.Value Is Nothing Then Exit Sub
        frmBRBankRecRpt.ShowDialog()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
