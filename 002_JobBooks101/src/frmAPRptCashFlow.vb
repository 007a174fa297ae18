' Gathers the inputs for a cash flow forecast report, totals the cash figures it needs from the
' company database and hands off to the shared report routine. On load it sets today's date,
' zeroes the projection fields and restores the last output destination. When OK is pressed with a
' date entered, three queries on frmMain.g_CompanyConnection total recurring charges, manual
' checks up to the date and unpaid AP items due by that month. These totals and the month number
' are stored as text in the public Formula fields, the report name is set, and ShowAPReport is
' called.
Imports System.Data.OleDb


Public Class frmAPRptCashFlow
    ''' <summary>
    ''' Public and typed as String, so code outside the form can read them; the Double totals
    ''' assigned in btnOK_Click are turned into text by implicit conversion.
    ''' </summary>
    Public Formula1, Formula2, Formula3, Formula4, Formula5, Formula6 As String

#Region "Form Load"

    Private Sub frmAPRptCashFlow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtDate.Text = Date.Today
        txtProjPRCost.Text = 0.0
        txtAddRedCash.Text = 0.0
        SetDefaultOutputOption()
        ' Restores the destination that btnOK_Click saved the last time the report was run.
        cboReportsDest.SelectedIndex = frmMain.g_SelectedOutputOption
        Cursor = System.Windows.Forms.Cursors.Default
    End Sub

#End Region

#Region "Database Calcs"

    Private Function RecChargesAmount() As Double
        Dim TotalRecChargesAmount As Double = 0
        Dim SQLString As String
        Dim rsViewData As New DataTable
        Dim DatAdapt As OleDbDataAdapter
        Dim I As Integer

        ' Only recurring entries whose RecNum is still above RecPmnt are counted, and each one
        ' adds all three of its amount columns.
        SQLString = "Select * From APRec Where RecNum > RecPmnt"
        DatAdapt = New OleDbDataAdapter(SQLString, frmMain.g_CompanyConnection)
        DatAdapt.Fill(rsViewData)

        If rsViewData.Rows.Count > 0 Then
            For I = 1 To rsViewData.Rows.Count
                ' For example, a row with RecAmt1 100, RecAmt2 50 and RecAmt3 0 adds 150 to the
                ' total.
                TotalRecChargesAmount = TotalRecChargesAmount + CDbl(rsViewData.Rows(I - 1).Item("RecAmt1").ToString) + CDbl(rsViewData.Rows(I - 1).Item("RecAmt2").ToString) + CDbl(rsViewData.Rows(I - 1).Item("RecAmt3").ToString)
            Next I
        End If

        RecChargesAmount = TotalRecChargesAmount
    End Function

    Private Function ManualChecksAmount() As Double
        Dim TotalManualChecksAmount As Double = 0
        Dim SQLString As String
        Dim rsViewData As New DataTable
        Dim DatAdapt As OleDbDataAdapter
        Dim I As Integer

        SQLString = "Select * From JCJTD Where DatIDat <= ? and DatType= 1"
        DatAdapt = New OleDbDataAdapter(SQLString, frmMain.g_CompanyConnection)
        ' OleDb binds the ? placeholders by position, so this single parameter fills the date test
        ' in the query.
        DatAdapt.SelectCommand.Parameters.Add("DatIDat", OleDbType.Date).Value = txtDate.Value
        DatAdapt.Fill(rsViewData)

        If rsViewData.Rows.Count > 0 Then
            For I = 1 To rsViewData.Rows.Count
                ' Each check counts net of its discount, so an amount of 500 with a discount of 10
                ' adds 490.
                TotalManualChecksAmount += CDbl(rsViewData.Rows(I - 1).Item("DatAmnt").ToString) - CDbl(rsViewData.Rows(I - 1).Item("DatDisc").ToString)
            Next I
        End If

        ManualChecksAmount = TotalManualChecksAmount
    End Function

    Private Function OpenInvoiceAmount() As Double
        Dim MoString, YrString As String
        Dim TotalInvoiceAmount As Double
        Dim SQLString As String
        Dim rsViewData As DataTable
        Dim DatAdapt As OleDbDataAdapter
        Dim I As Integer

        MoString = String.Empty
        YrString = String.Empty

        MoString = txtDate.Value.Month
        YrString = txtDate.Value.Year

        TotalInvoiceAmount = 0
        rsViewData = New DataTable

        SQLString = "Select * From JCJTD Where (JCJTD.DatType=0 or JCJTD.DatType=2) and JCJTD.DatPaidFlag=False and JCJTD.DatSource='AP'"
        ' Month and year are tested separately. With an as-of month of 3 in year Y, an item due in
        ' month 11 of year Y-1 fails the first branch but passes the second. An item due in month
        ' 2 of year Y+1 fails both branches and is left out.
        SQLString = SQLString & " and ((Month(JCJTD.DatDDat)<=" & MoString & " and Year(JCJTD.DatDDat)<=" & YrString & ")"
        SQLString = SQLString & " or (Month(JCJTD.DatDDat)>" & MoString & " and Year(JCJTD.DatDDat)<" & YrString & "))"
        SQLString = SQLString & " Order by JCJTD.DatInNo"

        DatAdapt = New OleDbDataAdapter(SQLString, frmMain.g_CompanyConnection)
        DatAdapt.Fill(rsViewData)

        If rsViewData.Rows.Count > 0 Then
            For I = 1 To rsViewData.Rows.Count
                ' The SQL filter returns only types 0 and 2. The string value is compared with the
                ' integer cases through implicit conversion.
                Select Case rsViewData.Rows(I - 1).Item("DatType").ToString
                    Case 0 'Open item invoices or customer credits
                        TotalInvoiceAmount += CDbl(rsViewData.Rows(I - 1).Item("DatAmnt").ToString) - CDbl(rsViewData.Rows(I - 1).Item("DatDisc").ToString)
                    Case 2 'Job Costs
                        ' Job cost rows add their full amount, and no discount is taken off.
                        TotalInvoiceAmount = TotalInvoiceAmount + CDbl(rsViewData.Rows(I - 1).Item("DatAmnt").ToString)
                End Select
            Next I
        End If

        OpenInvoiceAmount = TotalInvoiceAmount
    End Function

    Private Function BankCashString() As String
        Dim SelectionString As String
        Dim TempString As String
        Dim MoNum As Byte
        Dim I As Integer

        TempString = String.Empty
        TempString = txtDate.Value.Month
        ' This builds report formula text that adds the beginning balance to each monthly balance
        ' field up to the date's month. Month 3 gives "{SHAct.ActBeg} + {SHAct.ActBaln1} +
        ' {SHAct.ActBaln2} + {SHAct.ActBaln3}".
        SelectionString = "{SHAct.ActBeg}"

        MoNum = TempString
        For I = 1 To MoNum
            SelectionString = SelectionString & " + {SHAct.ActBaln" & I & "}"
        Next I

        BankCashString = SelectionString
    End Function

    Private Function RepDateString() As String
        Dim MoString As String
        Dim TempString As String

        TempString = String.Empty
        ' Returns the month of the chosen date as text, for example "3".
        TempString = txtDate.Value.Month

        MoString = TempString

        RepDateString = MoString
    End Function

#End Region

#Region "Buttons"

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Cursor = System.Windows.Forms.Cursors.WaitCursor
        '  If the date field is empty, stop processing
        If txtDate.Text = String.Empty Then
            ErrorProvider1.SetError(txtDate, "Enter Date")
            txtDate.Focus()
            txtDate.Select()
            Cursor = System.Windows.Forms.Cursors.Default
            Exit Sub
        Else
            ErrorProvider1.Clear()
        End If

        ' Each query reads txtDate.Value, so the date check above must pass before any total is
        ' computed.
        Formula1 = RecChargesAmount()
        Formula2 = ManualChecksAmount()
        Formula3 = OpenInvoiceAmount()
        Formula6 = RepDateString()

        ' The global report name has to be set before ShowAPReport runs.
        frmMain.g_ReportName = "APCash.rpt"
        frmGNReportView.Text = "Cash Flow Forecast"
        '  Save the current output option for the next load.
        frmMain.g_SelectedOutputOption = Me.cboReportsDest.SelectedIndex

        Call ShowAPReport("frmAPRptCashFlow", False)
        Cursor = System.Windows.Forms.Cursors.Default
    End Sub

#End Region

End Class
