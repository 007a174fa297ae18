' Clears period balance columns on the APVen vendor table, one column group at a time, as picked
' by a radio button. On load it makes sure the shared APVEN table in frmMain's dataset is filled
' and preselects the MTD W/C option. OK sends control to one of five routines. Each asks for
' Yes/No confirmation and then runs an UPDATE through its own OleDb connection built from
' frmMain.g_CompanyConnection. The YTD purchases routine also rebuilds VenPurYTD from JCJTD
' totals. All writes go straight to the database, so APVEN rows already loaded in frmMain's
' dataset are left unchanged here.
Imports System.Data.OleDb
Public Class frmAPUtilClrVenBal

    Private Sub frmAPUtilClrVenBal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The table is filled only when it is empty, so rows that another form already loaded are
        ' reused rather than filled a second time.
        If frmMain.CometDataSet.APVEN.Rows.Count = 0 Then
            daAPVenAdapter.Fill(frmMain.CometDataSet.APVEN)
        End If
        ' A default choice means OK always has a branch to run.
        rdbtnMTDWC.Checked = True
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' The options are tested in order; if none were checked, OK would do nothing.
        If rdbtnMTDWC.Checked Then
            ClearMTDWC()
        ElseIf rdbtnYTDWC.Checked Then
            ClearYTDWC()
        ElseIf rdbtnMTDGL.Checked Then
            ClearMTDGL()
        ElseIf rdbtnYTDGL.Checked Then
            ClearYTDGL()
        ElseIf rdbtnYTDPur.Checked Then
            ClearYTDPur()
        End If

    End Sub

    Private Sub ClearMTDWC()

        Dim result As Integer = MsgBox("Do you want to clear MTD W/C balances for all Vendors?", MsgBoxStyle.YesNo, "Clear MTD W/C Balances")
        If result = MsgBoxResult.Yes Then
            ' With no Where clause every vendor row is zeroed, both MTD columns in one statement.
            Dim strSQL As String = "Update APVen Set VenWithMTD=0,VenLabMTD=0"

            Using Conn As New OleDbConnection(frmMain.g_CompanyConnection)
                ' If Open or ExecuteNonQuery throws, Using still disposes the connection, the
                ' exception propagates and the success message is skipped.
                Dim Command As New OleDbCommand(strSQL, Conn)
                Conn.Open()

                Command.CommandType = CommandType.Text
                Command.ExecuteNonQuery()

                Conn.Close()
            End Using
            MsgBox("Balances Cleared Successfully", MsgBoxStyle.Information, "Clear MTD W/C Balances")
        End If

    End Sub

    Private Sub ClearYTDWC()

        Dim result As Integer = MsgBox("Do you want to clear YTD W/C balances for all Vendors?", MsgBoxStyle.YesNo, "Clear YTD W/C Balances")
        If result = MsgBoxResult.Yes Then
            ' The pattern matches ClearMTDWC; only the two YTD columns differ.
            Dim strSQL As String = "Update APVen Set VenWithYTD=0,VenLabYTD=0"

            Using Conn As New OleDbConnection(frmMain.g_CompanyConnection)
                Dim Command As New OleDbCommand(strSQL, Conn)
                Conn.Open()

                Command.CommandType = CommandType.Text
                Command.ExecuteNonQuery()

                Conn.Close()
            End Using
            MsgBox("Balances Cleared Successfully", MsgBoxStyle.Information, "Clear YTD W/C Balances")
        End If

    End Sub

    Private Sub ClearMTDGL()

        Dim result As Integer = MsgBox("Do you want to clear MTD G/L balances for all Vendors?", MsgBoxStyle.YesNo, "Clear MTD G/L Balances")
        If result = MsgBoxResult.Yes Then
            ' The pattern matches ClearMTDWC, applied to the two G/L MTD columns.
            Dim strSQL As String = "Update APVen Set VenGLWithMTD=0,VenGLLabMTD=0"

            Using Conn As New OleDbConnection(frmMain.g_CompanyConnection)
                Dim Command As New OleDbCommand(strSQL, Conn)
                Conn.Open()

                Command.CommandType = CommandType.Text
                Command.ExecuteNonQuery()

                Conn.Close()
            End Using
            MsgBox("Balances Cleared Successfully", MsgBoxStyle.Information, "Clear MTD G/L Balances")
        End If

    End Sub

    Private Sub ClearYTDGL()

        Dim result As Integer = MsgBox("Do you want to clear YTD G/L balances for all Vendors?", MsgBoxStyle.YesNo, "Clear YTD G/L Balances")
        If result = MsgBoxResult.Yes Then
            ' The pattern matches ClearMTDWC, applied to the two G/L YTD columns.
            Dim strSQL As String = "Update APVen Set VenGLWithYTD=0,VenGLLabYTD=0"

            Using Conn As New OleDbConnection(frmMain.g_CompanyConnection)
                Dim Command As New OleDbCommand(strSQL, Conn)
                Conn.Open()

                Command.CommandType = CommandType.Text
                Command.ExecuteNonQuery()

                Conn.Close()
            End Using
            MsgBox("Balances Cleared Successfully", MsgBoxStyle.Information, "Clear YTD G/L Balances")
        End If

    End Sub

    Private Sub ClearYTDPur()

        Dim result As Integer = MsgBox("Do you want to clear YTD Purchases for all Vendors?", MsgBoxStyle.YesNo, "Clear YTD Purchases")
        If result = MsgBoxResult.Yes Then
            ' Every vendor is zeroed first, so a vendor with no JCJTD rows in the date range ends
            ' at 0 instead of keeping its old total.
            Dim strSQL As String = "Update APVen Set VenPurYTD=0"
            Using Conn As New OleDbConnection(frmMain.g_CompanyConnection)
                Dim Command As New OleDbCommand(strSQL, Conn)
                Conn.Open()

                Command.CommandType = CommandType.Text
                Command.ExecuteNonQuery()

                Conn.Close()
            End Using

            'Update the APVen (Purchases) with the values based on the Across Date Range Selected
            Dim strJTDSelect As String
            strJTDSelect = "Select JCJTD.DatVnNo,Sum(JCJTD.DatAmnt) AS VenPurYTD"
            strJTDSelect = strJTDSelect + " From JCJTD"
            ' OleDb binds "?" placeholders by position, so the first parameter added is the start
            ' date and the second is the end date; Between includes both ends.
            strJTDSelect = strJTDSelect + " Where (((JCJTD.DatIDat) Between ? and ?))"
            ' Rows whose vendor number is 0 or negative are left out of the totals.
            strJTDSelect = strJTDSelect + " And JCJTD.DatVnNo > 0"
            strJTDSelect = strJTDSelect + " Group by JCJTD.DatVnNo;"

            Dim jtdda As New OleDbDataAdapter(strJTDSelect, frmMain.g_CompanyConnection)
            ' CDate throws if the stored value is not a date, and by then the zeroing has already
            ' been committed.
            jtdda.SelectCommand.Parameters.Add("?", OleDbType.Date).Value = CDate(frmMain.g_CmpFYStart)
            jtdda.SelectCommand.Parameters.Add("?", OleDbType.Date).Value = CDate(frmMain.g_CmpPeriod13Cutoff)
            Dim jtddt As New DataTable
            jtdda.Fill(jtddt)

            If jtddt.Rows.Count > 0 Then
                Dim i As Integer
                ' The loop counts from 1, so each row is read at index i - 1; three rows give
                ' indexes 0, 1 and 2.
                For i = 1 To jtddt.Rows.Count
                    'Update Vendor Purchases Records
                    Dim strUpdate As String = "Update APVen Set VenPurYTD = ? Where ((APVen.VenNo)=?)"
                    Using Conn As New OleDbConnection(frmMain.g_CompanyConnection)
                        Dim Command As New OleDbCommand(strUpdate, Conn)
                        ' Example: vendor 12 with amounts 100 and 50 in range gets VenPurYTD =
                        ' 150. A DatVnNo with no matching APVen row updates nothing.
                        Command.Parameters.AddWithValue("?", jtddt.Rows(i - 1).Item("VenPurYTD"))
                        Command.Parameters.AddWithValue("?", jtddt.Rows(i - 1).Item("DatVnNo"))
                        Conn.Open()
                        Command.CommandType = CommandType.Text
                        Command.ExecuteNonQuery()
                        Conn.Close()
                    End Using
                Next i
            End If
            ' This message appears after the recompute too, even when no JCJTD rows were found.
            MsgBox("Balances Cleared Successfully", MsgBoxStyle.Information, "Clear YTD Purchases")
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel closes the form without changing anything.
        Me.Close()
    End Sub

End Class
