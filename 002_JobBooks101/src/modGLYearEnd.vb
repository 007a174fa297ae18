' Closes a company's fiscal year by cloning its Access database into the next company number and
' rolling the ledger forward in the copy. The routine first refuses to run while unposted journal,
' cash receipt, A/P or J/C temp records exist. It then copies the database files, adds a company
' row with fiscal dates moved one year ahead, and runs DELETE and UPDATE statements against the
' new file through its own connection. Finally it points the shared company connection and
' adapters at the new file, opens the GL recalculation form in unattended mode, and switches back
' to the original company. Progress goes to frmGLYearEndCompany's bar, with Application.DoEvents
' letting the screen repaint between steps.
Imports System.Data.OleDb
Imports System.IO
Imports System.Globalization

Module modGLYearEnd

    Public Sub gfn_GLYearEnd()

        Dim cl_SourceColumn As DataColumn
        Dim cl_Month As Object
        Dim frm As Form
        Dim cmd_GnCmd As OleDbCommand
        Dim con_GnConn As OleDbConnection

        Dim rs_FrmYear As OleDbDataReader
        Dim g_DstAcct As Double

        Dim cmp_Source, cmp_Destination As MainDataSet.SHCMPRow

        Dim o_NewCompany As String, obj_Value As Object
        Dim ex As Exception

        If MsgBox("Please ensure that there are no other users are in the software." & vbCrLf & "Continue with year end process?", MsgBoxStyle.YesNo, "Year End") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' Every open child form is closed before the temp tables are refilled and the company
        ' connection is switched later in the routine.
        For Each frm In frmMain.MdiChildren
            frm.Close()
        Next

        ' The four temp tables are loaded only to test for pending work; the checks below stop the
        ' process before any file is copied.
        daGLDATTEMPAdapter.Fill(frmMain.CometDataSet.GLDATTEMP)
        daGLCRTEMPAdapter.Fill(frmMain.CometDataSet.GLCRTEMP)
        daAPDATTEMPAdapter.Fill(frmMain.CometDataSet.APDATTEMP)
        daJCDATTEMPAdapter.Fill(frmMain.CometDataSet.JCDATTEMP)


        ' Journal temp rows may remain if they are already posted (DatPost true), but any row at
        ' all in the other three temp tables blocks the year end.
        If frmMain.CometDataSet.GLDATTEMP.Select("DatPost=False").Length > 0 Then
            MsgBox("All Journal Entry or Year-End Journal Entry records have not been posted.  Please post these records before continuing.", MsgBoxStyle.Critical, "Validation Error")
            Exit Sub
        End If

        If frmMain.CometDataSet.GLCRTEMP.Rows.Count > 0 Then
            MsgBox("All Cash Receipt records have not been posted.  Please post these records before continuing.", MsgBoxStyle.Critical, "Validation Error")
            Exit Sub
        End If

        If frmMain.CometDataSet.APDATTEMP.Rows.Count > 0 Then
            MsgBox("All A/P records have not been posted.  Please post these records before continuing.", MsgBoxStyle.Critical, "Validation Error")
            Exit Sub
        End If

        If frmMain.CometDataSet.JCDATTEMP.Rows.Count > 0 Then
            MsgBox("All J/C records have not been posted.  Please post these records before continuing.", MsgBoxStyle.Critical, "Validation Error")
            Exit Sub
        End If

        '--Increment the Old Company Number by 1 to get the new company
        '--and save the information in o_NewCompany for use later
        o_NewCompany = Mid(frmMain.g_CmpNo, 1, 2).ToString & _
                        (CDbl(Mid(frmMain.g_CmpNo, 3, 4)) + 1).ToString.PadLeft(Len(Mid(frmMain.g_CmpNo, 3, 4)), "0"c)
        ' With g_CmpNo "010023", the code keeps "01", takes Mid(3,4) "0023" as 23, adds 1 and pads
        ' to "0024", giving "010024". Padding never truncates, so "9999" becomes "10000" and the
        ' number grows by a digit.
        If File.Exists(frmMain.g_DatabasePath & "\" & "C" & o_NewCompany & ".mdb") = True Then
            If MsgBox("Database 'C" & o_NewCompany & ".mdb' already exists.  Do you want to continue and overwrite the existing database?", MsgBoxStyle.YesNo, "Year-End Company") = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        '--Copy the existing company database to a new company database
        If File.Exists(frmMain.g_DatabasePath & "\" & "C" & frmMain.g_CmpNo & ".mdb") Then
            ' Passing True overwrites an existing target file, which the user has just agreed to.
            File.Copy(frmMain.g_DatabasePath & "\" & "C" & frmMain.g_CmpNo & ".mdb", frmMain.g_DatabasePath & "\" & "C" & o_NewCompany & ".mdb", True)
        Else
            MsgBox("Database '" & frmMain.g_DatabasePath & "\" & "C" & frmMain.g_CmpNo & ".mdb' does not exist.  Cannot complete operation.", MsgBoxStyle.Critical, "Copy Database Error")
            Exit Sub
        End If

        ' The CP database is optional; when it is absent, the process continues with only the main
        ' file.
        If File.Exists(frmMain.g_DatabasePath & "\" & "CP" & frmMain.g_CmpNo & ".mdb") Then
            File.Copy(frmMain.g_DatabasePath & "\" & "CP" & frmMain.g_CmpNo & ".mdb", frmMain.g_DatabasePath & "\" & "CP" & o_NewCompany & ".mdb", True)
        End If


        frmGLYearEndCompany.YECProgress.Value = 0
        frmGLYearEndCompany.YECProgress.Maximum = 100
        frmGLYearEndCompany.Show()

        ' Copies every non-unique column that is not null from the current company's row into a
        ' new row. Unique columns are skipped, and CmpNo is then set explicitly.
        cmp_Source = frmMain.MainDataSet.SHCMP.FindByCmpNo(CInt(frmMain.g_CmpNo))
        cmp_Destination = frmMain.MainDataSet.SHCMP.NewSHCMPRow

        For Each cl_SourceColumn In frmMain.MainDataSet.SHCMP.Columns
            If Not cl_SourceColumn.Unique Then
                If Not IsDBNull(cmp_Source.Item(cl_SourceColumn)) Then
                    cmp_Destination.Item(cl_SourceColumn) = cmp_Source.Item(cl_SourceColumn)
                End If
            End If
        Next

        ' Fiscal start, fiscal end and the period-13 cutoff each move forward one year, so a 12/31
        ' year end becomes 12/31 of the next year; null dates stay null.
        cmp_Destination.CmpNo = CInt(o_NewCompany)
        If Not cmp_Destination.IscmpFYStartNull Then
            cmp_Destination.cmpFYStart = cmp_Destination.cmpFYStart.AddYears(1)
        End If
        If Not cmp_Destination.IscmpFYEndNull Then
            cmp_Destination.cmpFYEnd = cmp_Destination.cmpFYEnd.AddYears(1)
        End If
        If Not cmp_Destination.IscmpPeriod13CutoffNull Then
            cmp_Destination.cmpPeriod13Cutoff = cmp_Destination.cmpPeriod13Cutoff.AddYears(1)
        End If

        Try
            ' If this save fails, the routine stops even though the database files were already
            ' copied above.
            frmMain.MainDataSet.SHCMP.AddSHCMPRow(cmp_Destination)
            daCompanies.Update(frmMain.MainDataSet.SHCMP)
            frmMain.MainDataSet.SHCMP.AcceptChanges()
        Catch ex
            MsgBox("New Company Record failed to update database.", MsgBoxStyle.Critical, "Database Update Failed")
            Exit Sub
        End Try

        frmGLYearEndCompany.YECProgress.Value = 10

        Application.DoEvents()

        '--Delete all General Ledger records from the closing year
        con_GnConn = New OleDbConnection(Replace(frmMain.g_CompanyConnection, frmMain.g_CmpNo.ToString & ".mdb", o_NewCompany & ".mdb"))

        cmd_GnCmd = New OleDbCommand("", con_GnConn)

        Try
        con_GnConn.Open()

        ' Removes ledger detail dated on or before the closing year end. The date is formatted
        ' with the invariant culture so Access's #...# literal reads it as month/day/year.
        cmd_GnCmd.CommandText = "DELETE * FROM SHDAT WHERE DatDate <=#" & frmMain.g_CmpFYEnd.ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture) & "#"
        cmd_GnCmd.ExecuteNonQuery()

        frmGLYearEndCompany.YECProgress.Value = 20

        Application.DoEvents()


        ' Removes cleared deposits (BRClr = -1, which Access stores as True) that already have a
        ' reconciliation date.
        cmd_GnCmd.CommandText = "DELETE * FROM BRDeposits WHERE BRClr = -1 and (not isnull(BRRecDate))"
        cmd_GnCmd.ExecuteNonQuery()

        frmGLYearEndCompany.YECProgress.Value = 30

        Application.DoEvents()

        ' Access evaluates "#date# -560" as 560 days before today, so older deposits are removed
        ' whether or not they cleared.
        cmd_GnCmd.CommandText = "DELETE * from BRDeposits Where BRDate <= #" & Date.Today.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) & "# -560"
        cmd_GnCmd.ExecuteNonQuery()

        '--Remove the deposits that originated from A/P
        frmGLYearEndCompany.YECProgress.Value = 40

        Application.DoEvents()

        cmd_GnCmd.CommandText = "DELETE * FROM BRDeposits Where BRSor = 'AP'"
        cmd_GnCmd.ExecuteNonQuery()

        frmGLYearEndCompany.YECProgress.Value = 50

        Application.DoEvents()

        ' Builds "Select ActBeg+ActBaln1+...+ActBaln12 As Profit ..."; the trailing "+" is trimmed
        ' off. If several rows match, the last one read wins, and no rows or a null sum leaves 0.
        obj_Value = "Select ActBeg+"
        For cl_Month = 1 To 12
            obj_Value = obj_Value & "ActBaln" & cl_Month.ToString() & "+"
        Next
        obj_Value = Left(CStr(obj_Value), Len(obj_Value) - 1)
        obj_Value = obj_Value & " As Profit from SHACT Where ActAcct = ?"

        cmd_GnCmd.CommandText = obj_Value
        cmd_GnCmd.Parameters.Clear()
        cmd_GnCmd.Parameters.AddWithValue("@ActAcct", frmMain.g_CmpProfitAcc)

        rs_FrmYear = cmd_GnCmd.ExecuteReader()

        g_DstAcct = 0

        While rs_FrmYear.Read()
            If Not rs_FrmYear.IsDBNull(0) Then
                g_DstAcct = rs_FrmYear.Item("Profit")
            Else
                g_DstAcct = 0
            End If
        End While

        rs_FrmYear.Close()

        frmGLYearEndCompany.YECProgress.Value = 55

        Application.DoEvents()

        ' Copies all 13 period balances into the prior-year columns for every account except the
        ' retained earnings account.
        obj_Value = "Update SHACT Set "
        For cl_Month = 1 To 13
            obj_Value = obj_Value & " ActPrior" & cl_Month.ToString() & " = ActBaln" & cl_Month.ToString() & ","
        Next
        obj_Value = Left(CStr(obj_Value), Len(obj_Value) - 1)

        obj_Value = obj_Value & " Where ActAcct <> ?"

        cmd_GnCmd.CommandText = obj_Value
        cmd_GnCmd.Parameters.Clear()
        cmd_GnCmd.Parameters.AddWithValue("@ActAcct", frmMain.g_CmpGLRetnAcc)

        cmd_GnCmd.ExecuteNonQuery()

        frmGLYearEndCompany.YECProgress.Value = 60

        Application.DoEvents()


        ' Balance sheet accounts in the g_CmpBS to g_CmpBSL range add periods 1 to 12 into their
        ' beginning balance. Two characters are trimmed here because each term ends in " +".
        obj_Value = "Update SHACT Set ActBeg = ActBeg +"
        For cl_Month = 1 To 12
            obj_Value = obj_Value & " ActBaln" & cl_Month.ToString() & " +"
        Next
        obj_Value = Left(CStr(obj_Value), Len(obj_Value) - 2)
        obj_Value = obj_Value & " Where ActAcct >= ? And ActAcct <= ?"

        cmd_GnCmd.CommandText = obj_Value
        cmd_GnCmd.Parameters.Clear()
        cmd_GnCmd.Parameters.AddWithValue("@ActAcctFrom", frmMain.g_CmpBS)
        cmd_GnCmd.Parameters.AddWithValue("@ActAcctTo", frmMain.g_CmpBSL)

        cmd_GnCmd.ExecuteNonQuery()

        frmGLYearEndCompany.YECProgress.Value = 65

        Application.DoEvents()

        ' Profit and loss accounts and the profit account start the new year at zero; their
        ' activity reaches equity only through the profit total.
        obj_Value = "Update SHACT Set ActBeg = 0 Where (ActAcct >= ? And ActAcct <= ?) OR ActAcct = ?"

        cmd_GnCmd.CommandText = obj_Value
        cmd_GnCmd.Parameters.Clear()
        cmd_GnCmd.Parameters.AddWithValue("@ActAcctFrom", frmMain.g_CmpPL)
        cmd_GnCmd.Parameters.AddWithValue("@ActAcctTo", frmMain.g_CmpPLL)
        cmd_GnCmd.Parameters.AddWithValue("@ActAcct", frmMain.g_CmpProfitAcc)

        cmd_GnCmd.ExecuteNonQuery()

        frmGLYearEndCompany.YECProgress.Value = 70

        Application.DoEvents()


        ' The profit total read earlier is added to retained earnings as literal text. Formatting
        ' it with the invariant culture makes 1500.25 appear as "1500.25" in any locale.
        obj_Value = "Update SHACT Set ActBeg = ActBeg + " & g_DstAcct.ToString(CultureInfo.InvariantCulture)
        obj_Value = obj_Value & " Where ActAcct = ?"


        cmd_GnCmd.CommandText = obj_Value
        cmd_GnCmd.Parameters.Clear()
        cmd_GnCmd.Parameters.AddWithValue("@ActAcct", frmMain.g_CmpGLRetnAcc)

        cmd_GnCmd.ExecuteNonQuery()

        frmGLYearEndCompany.YECProgress.Value = 75

        Application.DoEvents()


        ' Clears every account's 13 period balances with no WHERE clause. This must run after the
        ' roll-ups above, which read these columns.
        obj_Value = "Update SHACT set "
        For cl_Month = 1 To 13
            obj_Value = obj_Value & " ActBaln" & cl_Month.ToString() & " = 0,"
        Next
        obj_Value = Left(CStr(obj_Value), Len(obj_Value) - 1)

        cmd_GnCmd.CommandText = obj_Value
        cmd_GnCmd.Parameters.Clear()

        cmd_GnCmd.ExecuteNonQuery()

        frmGLYearEndCompany.YECProgress.Value = 80

        Application.DoEvents()

        ' The parameters were already cleared for the previous statement, so this update of all 13
        ' budget columns runs with none.
        obj_Value = "Update SHACT set "
        For cl_Month = 1 To 13
            obj_Value = obj_Value & " ActBugt" & cl_Month.ToString() & " = 0,"
        Next
        obj_Value = Left(CStr(obj_Value), Len(obj_Value) - 1)

        cmd_GnCmd.CommandText = obj_Value

        cmd_GnCmd.ExecuteNonQuery()

        frmGLYearEndCompany.YECProgress.Value = 85

        Application.DoEvents()

        Finally
            ' The reader and connection are closed even if a statement throws. The exception is
            ' not caught here, so the recalculation and connection switching below are then
            ' skipped.
            If rs_FrmYear IsNot Nothing AndAlso Not rs_FrmYear.IsClosed Then rs_FrmYear.Close()
            con_GnConn.Close()
        End Try

        ' The shared connection and adapters are pointed at the new file so the recalculation
        ' works on the copy, then restored to the original company afterward.
        ChangeCompanyConnection("C" & o_NewCompany & ".mdb")

        InitializeCompanyAdapters()

        frmGLRecalc.UnattendedMode = True

        frmGLRecalc.Show()

        Application.DoEvents()

        frmGLRecalc.UnattendedMode = False

        ChangeCompanyConnection("C" & frmMain.g_CmpNo & ".mdb")

        InitializeCompanyAdapters()

        '--Set year-end processing completed
        frmGLYearEndCompany.YECProgress.Value = 100

        Application.DoEvents()

        frmGLYearEndCompany.Close()

        ' The recalculation has already shown its own error when it could not save the balances.
        If Not frmGLRecalc.bSaveFailed Then
            MsgBox("Year-End Company process completed successfully.", MsgBoxStyle.Information, "Year-End Company")
        End If
    End Sub


End Module
