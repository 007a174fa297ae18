Imports System.Data.OleDb

Module modARReports

    ''' <summary>
    ''' Fills the formula fields of the A/R report about to be shown. The aging and history reports
    ''' get the date range their form holds; an empty date box leaves that bound out.
    ''' </summary>
    Public Sub ARSetupReportFormulaFields(ByVal frmToSetup As frmGNReportView)

        With frmToSetup.oRpt.DataDefinition.FormulaFields

            .Item("CmpName").Text = "'" & Replace(frmMain.g_CmpName, "'", "''") & "'"
            .Item("Title").Text = "'" & frmToSetup.Text & "'"

            Dim datStart, datEnd As Janus.Windows.CalendarCombo.CalendarCombo
            If frmToSetup.Text.StartsWith("A/R Aging") Then
                datStart = frmARRptAging.datpkrStartDate
                datEnd = frmARRptAging.datpkrEndDate
            ElseIf frmToSetup.Text Like "Customer Activity*" Or frmToSetup.Text Like "Invoice Register*" Or _
                   frmToSetup.Text Like "Billing History*" Or frmToSetup.Text Like "Payment History*" Or frmToSetup.Text = "Sales Tax by County" Then
                datStart = frmARRptHistory.datpkrStartDate
                datEnd = frmARRptHistory.datpkrEndDate
            Else
                Exit Sub
            End If
            If datStart.Text <> String.Empty Then .Item("StartDate").Text = CrDate(datStart.Value)
            If datEnd.Text <> String.Empty Then .Item("EndDate").Text = CrDate(datEnd.Value)
        End With
    End Sub

    ''' <summary>
    ''' Rebuilds TBLARINVBALN, the work table of posted invoice balances (amount, paid, balance per
    ''' customer and invoice) that the aging and history reports join to ARJCJTD.
    ''' </summary>
    Public Sub CreateTBLARINVBALNTable()
        Using cn As New OleDbConnection(frmMain.g_CompanyConnection)
            cn.Open()
            Dim cmd As New OleDbCommand("DROP TABLE TBLARINVBALN", cn)
            Try
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                ' The table does not exist yet on the first run.
            End Try
            cmd.CommandText = "CREATE TABLE TBLARINVBALN (CusNo INTEGER, InvNo TEXT(15), InvDate DATETIME, " & _
                "InvAmt CURRENCY, PmtAmt CURRENCY, InvBal CURRENCY)"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO TBLARINVBALN (CusNo, InvNo, InvDate, InvAmt, PmtAmt, InvBal) " & _
                "SELECT InvCusNo, InvNo, InvDate, DatInvTotal, DatInvTotal - DatInvBal, DatInvBal FROM ArInvMaster WHERE DatPost = True"
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub ShowARReport(ByVal CalledFrom As String, Optional ByVal bNewForm As Boolean = False)
        ShowGLReport(CalledFrom, bNewForm)
    End Sub

End Module
