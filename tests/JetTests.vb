Imports JobBooks101

''' <summary>
''' The Jet replacement, reached as the program reaches it: its own OleDb classes on the company's
''' connection string, and its typed adapters. Each statement is in the program's Jet SQL; the rows
''' are read back from the SQLite file.
''' </summary>
<Collection("UI")>
Public Class JetTests

    ''' <summary>A type of the program's OleDb layer (it shadows the framework's inside the program).</summary>
    Private Shared Function OleDb(ByVal sName As String, ByVal ParamArray args() As Object) As Object
        Return Activator.CreateInstance(GetType(frmMain).Assembly.GetType("System.Data.OleDb." & sName, True), args)
    End Function

    ''' <summary>Runs one statement through the program's OleDbCommand, "?" bound to values in order.</summary>
    Private Shared Function Jet(ByVal sSQL As String, ByVal ParamArray values() As Object) As Integer
        Dim cn As Object = OleDb("OleDbConnection", MainForm.g_CompanyConnection)
        cn.Open()
        Try
            Dim cmd As Object = OleDb("OleDbCommand", sSQL, cn)
            For Each v In values
                cmd.Parameters.AddWithValue("@p", v)
            Next
            Return cmd.ExecuteNonQuery()
        Finally
            cn.Close()
        End Try
    End Function

    Private Shared Function JetRows(ByVal sSQL As String) As DataTable
        Dim dt As New DataTable
        OleDb("OleDbDataAdapter", sSQL, MainForm.g_CompanyConnection).Fill(dt)
        Return dt
    End Function

    Private Shared Function Rows(ByVal sSQL As String) As String()
        Return Query(CompanyDB, sSQL).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray
    End Function

    <Fact>
    Public Sub DateLiteralsTrueFalseDeleteStarAndUpdateJoinGiveJetsRows()
        Dim m = StartWithCompany()
        ' Date literal (as year-end writes it, in the machine's date format) and date minus days.
        For Each d In {m.g_CmpFYEnd.AddDays(-1), m.g_CmpFYEnd, m.g_CmpFYEnd.AddDays(1)}
            Query(CompanyDB, String.Format("INSERT INTO SHDAT (RecCounter, DatSor, DatDate, DatAcct) VALUES ((SELECT IFNULL(MAX(RecCounter),0)+1 FROM SHDAT), 'AR', '{0:yyyy-MM-dd} 00:00:00', '{0:MMdd}')", d))
        Next
        Assert.Equal(2, Jet("DELETE * FROM SHDAT WHERE DatDate <=#" & m.g_CmpFYEnd.ToString & "#"))
        Assert.Equal({m.g_CmpFYEnd.AddDays(1).ToString("MMdd")}, Rows("SELECT DatAcct FROM SHDAT"))
        Query(CompanyDB, "INSERT INTO BRDeposits (BRRecCounter, BRSor, BRDate, BRAcct) VALUES ((SELECT IFNULL(MAX(BRRecCounter),0)+1 FROM BRDeposits), 'AR', '" & Today.AddDays(-561).ToString("yyyy-MM-dd") & " 00:00:00', 'old')")
        Query(CompanyDB, "INSERT INTO BRDeposits (BRRecCounter, BRSor, BRDate, BRAcct) VALUES ((SELECT IFNULL(MAX(BRRecCounter),0)+1 FROM BRDeposits), 'AR', '" & Today.AddDays(-559).ToString("yyyy-MM-dd") & " 00:00:00', 'new')")
        Assert.Equal(1, Jet("DELETE * from BRDeposits Where BRDate <= #" & Date.Today.ToShortDateString & "# -560"))
        Assert.Equal({"new"}, Rows("SELECT BRAcct FROM BRDeposits"))

        ' Yes/No: True is -1 in the file; "= True" and "= False" filter, "SET x = True" stores -1.
        Query(CompanyDB, "INSERT INTO APCHK (ChkActNo, ChkDesc, ChkGlNo, ChkDefault) VALUES (2, 'Payroll', '000-100-00000', 0)")
        Assert.Equal({"Checking"}, JetRows("SELECT ChkActNo,ChkDesc,ChkNxt FROM APCHK WHERE ChkDefault=True").Rows.Cast(Of DataRow).Select(Function(r) CStr(r("ChkDesc"))).ToArray)
        Assert.Equal(1, JetRows("SELECT ChkDesc FROM APCHK WHERE ChkDefault = False").Rows.Count)
        Assert.Equal(1, Jet("UPDATE APCHK SET ChkDefault = True WHERE ChkActNo = ?", 2))
        Assert.Equal({"-1", "-1"}, Rows("SELECT ChkDefault * 1 FROM APCHK ORDER BY ChkActNo"))
        Assert.Equal(2, JetRows("SELECT ChkDesc FROM APCHK WHERE ChkDefault <> False").Rows.Count)

        ' DELETE * with a Yes/No filter.
        Query(CompanyDB, "INSERT INTO APDATTEMP (DatInNo, DatVnNo, DatPost) VALUES ('I1', 1, 0)")
        Query(CompanyDB, "INSERT INTO APDATTEMP (DatInNo, DatVnNo, DatPost) VALUES ('I2', 1, -1)")
        Assert.Equal(1, Jet("DELETE * FROM APDatTemp WHERE DatPost=False"))
        Assert.Equal({"I2"}, Rows("SELECT DatInNo FROM APDATTEMP"))

        ' UPDATE ... INNER JOIN ... SET t.x = s.y WHERE: only the joined rows of the filter change.
        Query(CompanyDB, "CREATE TABLE qrySHACTRpt (ActAcct TEXT, ActDesc TEXT, UserFilter TEXT)")
        Query(CompanyDB, "INSERT INTO qrySHACTRpt VALUES ('000-100-00000', '', 'ADMN3'), ('000-205-00000', '', 'OTHER'), ('999-999-99999', '', 'ADMN3')")
        Assert.Equal(1, Jet("UPDATE qrySHACTRpt INNER JOIN SHACT ON qrySHACTRpt.ActAcct = SHACT.ActAcct SET qrySHACTRpt.ActDesc = [SHACT].[ActDesc] WHERE (((qrySHACTRpt.UserFilter)='ADMN3'));"))
        Assert.Equal({"Cash in Bank", "", ""}, Rows("SELECT ActDesc FROM qrySHACTRpt ORDER BY ActAcct"))
    End Sub

    <Fact>
    Public Sub ATypedAdapterAddsEditsAndDeletesAVendorInTheFile()
        Dim m = StartWithCompany()
        Dim ven = m.CometDataSet.APVEN
        modGNTableAdapters.daAPVenAdapter.Fill(ven)
        Dim r = ven.NewAPVENRow
        r.VenNo = 42
        r.VenName = "Ace Lumber"
        r.VenSelect = True
        ven.AddAPVENRow(r)
        modGNTableAdapters.daAPVenAdapter.Update(ven)
        ven.AcceptChanges()
        Assert.Equal({"Ace Lumber"}, Rows("SELECT VenName FROM APVEN WHERE VenNo=42 AND VenSelect=-1"))
        ' As the vendor form does, the rows are read back from the file before the next change.
        modGNTableAdapters.daAPVenAdapter.Fill(ven)
        ven.FindByVenNo(42).VenName = "Ace Lumber & Supply"
        ven.FindByVenNo(42).VenSelect = False
        modGNTableAdapters.daAPVenAdapter.Update(ven)
        ven.AcceptChanges()
        Assert.Equal({"Ace Lumber & Supply"}, Rows("SELECT VenName FROM APVEN WHERE VenNo=42 AND VenSelect=0"))
        modGNTableAdapters.daAPVenAdapter.Fill(ven)
        Assert.Equal("Ace Lumber & Supply", ven.FindByVenNo(42).VenName)
        Assert.False(ven.FindByVenNo(42).VenSelect)
        ven.FindByVenNo(42).Delete()
        modGNTableAdapters.daAPVenAdapter.Update(ven)
        ven.AcceptChanges()
        Assert.Empty(Rows("SELECT VenName FROM APVEN WHERE VenNo=42"))
    End Sub

End Class
