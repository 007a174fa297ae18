' Checks whether a Jet .mdb database is older than RequiredDBVersion and, if the user agrees,
' upgrades it. CheckDBVersion reads the version with GetDBVersion and hands the file to
' CopyToNewDatabase. That method copies the file to a _copy.mdb and has RunUpgradeScript apply
' each newer SQL script in DBScripts to the copy. It then lays a blank template over the original,
' pulls each table's rows back from the copy, and stamps the new version. The module-level
' CurrentDBVersion is overwritten on every version read, so calls must run one after another.
' CopyTableDef, CopyStruct and CopyData are DAO helpers for copying a table's structure or rows,
' and no method shown here calls them.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data.OleDb
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Windows.Forms

Module modGNDatabaseVersioning

    ''' <summary>
    ''' Each database must be at this version or above. CopyToNewDatabase writes it into
    ''' 000DBVersion after a successful copy.
    ''' </summary>
    Public RequiredDBVersion As New Version("7.5")
    ''' <summary>
    ''' Holds the version from the most recent GetDBVersion call, set by CheckDBVersion and again by
    ''' RunUpgradeScript.
    ''' </summary>
    Private CurrentDBVersion As Version

    ''' <summary>
    ''' Returns True if the database already meets RequiredDBVersion or its own upgrade succeeds.
    ''' Returns False if the user declines or CopyToNewDatabase fails. The results of company
    ''' database upgrades do not affect the return value.
    ''' </summary>
    Public Function CheckDBVersion(ByVal DatabaseConnectionString As String, ByVal DatabaseType As String) As Boolean
        Dim i As Integer
        Dim strDBPath As String
        Dim strMessage As String
        Dim bBackupDB As Boolean

        Dim drSelectedCompany As MainDataSet.SHCMPRow

        Dim strCompanyDBPath As String

        ' RunUpgradeScript rereads this module-level value from each database it upgrades, so
        ' company databases upgraded from this method are judged by their own version.
        CurrentDBVersion = GetDBVersion(DatabaseConnectionString)

        ' Example: a database at 7.4 compares as -1 against 7.5 and leads to the prompt, while one
        ' at 7.5 or 8.0 goes straight to Return True.
        If CurrentDBVersion.CompareTo(RequiredDBVersion) < 0 Then
            If MsgBox("The database you are attempting to connect to is currently on version " & CurrentDBVersion.ToString & ". " & _
                      "This copy of JobBooks101 requires the database to " & _
                      "be version " & RequiredDBVersion.ToString & " or above. " & _
                      "NOTE: You must have administrative privileges to the " & _
                      "database to upgrade." & ControlChars.NewLine & _
                      "Do you want to upgrade the database and all associated company databases now?", MsgBoxStyle.YesNo, "JobBooks101 Upgrade") = MsgBoxResult.Yes Then

                ' The path is everything after "Source=" to the end of the string, so Data Source
                ' must be the last key: "Provider=...;Data Source=C:\db\Main.mdb" gives
                ' "C:\db\Main.mdb". The +7 skips the seven characters of "Source=".
                i = InStr(DatabaseConnectionString, "Source=", vbTextCompare)
                strDBPath = Mid(DatabaseConnectionString, i + 7, Len(DatabaseConnectionString))

                bBackupDB = False
                If MsgBox("Would you like to backup the database(s) before upgrading?", MsgBoxStyle.YesNo, "Backup Database") = MsgBoxResult.Yes Then
                    bBackupDB = True
                End If

                ' The same path is passed as old and new, so the file is upgraded in place, with
                ' its _copy.mdb sibling as the working copy.
                If CopyToNewDatabase(strDBPath, strDBPath, DatabaseType, bBackupDB) = True Then
                    If DatabaseType = "Main" Then
                        strMessage = "Main database has upgraded successfully.  Do you want to upgrade all associated company databases at this time? " & _
                                     "If you choose not to upgrade at this time, you will be prompted to upgrade before logging " & _
                                     "into the company database."

                        If MsgBox(strMessage, MsgBoxStyle.YesNo, "Upgrade Company Databases") = MsgBoxResult.Yes Then
                            ' The adapters are set up before daCompanies fills the SHCMP table in
                            ' frmMain's MainDataSet, which supplies the company numbers below.
                            InitializeMainAdapters()
                            InitializeCompanyAdapters()

                            daCompanies.Fill(frmMain.MainDataSet.SHCMP)
                            For Each drSelectedCompany In frmMain.MainDataSet.SHCMP.Rows
                                ' Company files sit beside the main database and are named "C"
                                ' plus CmpNo padded to six digits: company 42 under C:\db gives
                                ' C:\db\C000042.mdb. A missing file is skipped, and the True or
                                ' False from each company copy is not checked.
                                strCompanyDBPath = Path.GetDirectoryName(strDBPath) & "\C" & drSelectedCompany.CmpNo.ToString.PadLeft(6, "0"c) & ".mdb"
                                If File.Exists(strCompanyDBPath) Then
                                    CopyToNewDatabase(strCompanyDBPath, strCompanyDBPath, "Company", bBackupDB)
                                End If
                            Next
                        End If


                    End If
                Else
                    Return False
                End If
            Else
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Opens its own connection and looks in the schema for columns of table 000DBVersion. If there
    ''' are none, it returns 1.0. Otherwise it reads VersionNo from every row, and the last row read
    ''' wins.
    ''' </summary>
    Private Function GetDBVersion(ByVal DatabaseConnectionString As String) As Version
        Dim oleSchemaCommand As OleDbCommand

        Dim oleConnection As New OleDbConnection(DatabaseConnectionString)
        oleConnection.Close()
        oleConnection.Open()

        Dim oleSchemaTable As DataTable = oleConnection.GetOleDbSchemaTable(OleDbSchemaGuid.Columns, _
                      New Object() {Nothing, Nothing, "000DBVersion"})
        Dim dbVersion As Version = New Version("1.0")

        ' Rows.Count converts to Boolean here, so any nonzero count means the version table
        ' exists.
        If oleSchemaTable.Rows.Count Then
            Dim dbVersionCommand = New OleDbCommand("Select VersionNo From 000DBVersion", oleConnection)
            Dim reader As OleDbDataReader = dbVersionCommand.ExecuteReader()

            While reader.Read
                ' Every character other than a digit or a dot is stripped before parsing, so a
                ' stored "v7.5 " becomes 7.5.
                dbVersion = New Version( _
                    Regex.Replace(CType(reader("VersionNo"), String), "[^0-9\.]", ""))
            End While

            reader.Close()
        End If

        oleConnection.Close()
        Return dbVersion
    End Function

    ''' <summary>
    ''' Returns False if the upgrade script reports an error or any table fails to copy. On a script
    ''' error the file at NewDBPath is not yet replaced, because the template copy comes after that
    ''' check.
    ''' </summary>
    Public Function CopyToNewDatabase(ByVal OldDBPath As String, ByVal NewDBPath As String, DatabaseType As String, Optional bBackup As Boolean = False) As Boolean
        Dim DBEng As New DAO.DBEngine
        Dim dbDB, dbDBO As DAO.Database

        Dim Tdef As DAO.TableDef
        Dim bCopyError As Boolean = False

        ' The target is deleted only when it differs from the source. On an in-place upgrade the
        ' original stays until the template overwrites it.
        If File.Exists(NewDBPath) = True And OldDBPath <> NewDBPath Then
            File.Delete(NewDBPath)
        End If

        ' The working copy's name comes from replacing ".mdb" in the path, so C:\db\Main.mdb
        ' becomes C:\db\Main_copy.mdb. An existing copy is overwritten, and the copy is left on
        ' disk afterwards.
        File.Copy(OldDBPath, NewDBPath.Replace(".mdb", "_copy.mdb"), True)

        ' The scripts run against the copy, not the original. Any backup RunUpgradeScript takes is
        ' therefore named after the _copy file.
        If RunUpgradeScript(NewDBPath.Replace(".mdb", "_copy.mdb"), DatabaseType, bBackup) = False Then
            Return False
        End If

        ' For any DatabaseType other than Main or Company, no template is laid down, and the rows
        ' are copied back into whatever file is at NewDBPath.
        If DatabaseType = "Main" Then
            File.Copy(Application.StartupPath & "\DBTemplate_Main.mdb", NewDBPath, True)
        ElseIf DatabaseType = "Company" Then
            File.Copy(Application.StartupPath & "\DBTemplate_Company.mdb", NewDBPath, True)
        End If

        ' The upgraded copy is opened read-only as the source, and the new file is opened writable
        ' as the target.
        dbDB = DBEng.OpenDatabase(NewDBPath.Replace(".mdb", "_copy.mdb"), , True)
        dbDBO = DBEng.OpenDatabase(NewDBPath, , False)

        ' A table that exists only in the template is never visited and keeps the template's rows.
        For Each Tdef In dbDB.TableDefs
            'Ignore all system tables
            If InStr(Tdef.Name, "MSys", vbTextCompare) <= 0 Then
                ' A table missing from the template, or whose insert fails, is noted, and the
                ' method returns False without stamping the version. If the DELETE succeeded,
                ' that table is left empty.
                Try
                    dbDBO.Execute("DELETE * FROM " & Tdef.Name)
                    ' The bracketed path before the table name lets Jet read the source table
                    ' straight from the copy file inside the same statement.
                    dbDBO.Execute("INSERT INTO " & Tdef.Name & " SELECT * FROM [" & NewDBPath.Replace(".mdb", "_copy.mdb") & "].[" & Tdef.Name & "]")
                Catch ex As Exception
                    bCopyError = True
                End Try
            End If
        Next Tdef

        If bCopyError = True Then
            dbDBO.Close()
            dbDB.Close()
            Return False
        End If

        ' The version is stamped only after every table has copied.
        dbDBO.Execute("UPDATE 000DBVersion SET VersionNo = '" & RequiredDBVersion.ToString & "'")
        dbDBO.Close()
        dbDB.Close()
        dbDB = Nothing
        dbDBO = Nothing
        DBEng = Nothing

        Return True
    End Function

    ''' <summary>
    ''' Reads the version of the database at DatabasePath and can back the file up. It then collects
    ''' every script newer than that version and runs their statements in version order on one
    ''' connection. Failures go to UpgradeErrors.log beside the database, and the method returns
    ''' False if any were logged.
    ''' </summary>
    Public Function RunUpgradeScript(ByVal DatabasePath As String, DatabaseType As String, ByVal bBackupDB As Boolean) As Boolean
        Dim BaseDir As String = "", strDBName As String = ""
        Dim strBackupDB As String = "", strErr As String
        Dim stBackupScriptStreamWriter As StreamWriter
        Dim arrScripts As ArrayList
        Dim scriptVersion As Version
        Dim strCommand As String
        Dim aryCommand() As String, i As Integer

        Dim oleCommand As OleDbCommand
        Dim oleConnection As OleDbConnection
        Dim bFoundScripts As Boolean
        Dim ofsStream As FileStream
        Dim strConnectionString As String
        Dim bScriptError As Boolean

        ''Get BaseDir and databasename from path
        If InStr(DatabasePath, "|DataDirectory|", vbTextCompare) > 0 Then
            BaseDir = System.Windows.Forms.Application.StartupPath()
            strDBName = Replace(DatabasePath, "|DataDirectory|\", "", 1, , vbTextCompare).Replace(".mdb", "")
        Else
            BaseDir = Path.GetDirectoryName(DatabasePath)
            strDBName = Path.GetFileNameWithoutExtension(DatabasePath)
        End If

        strConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DatabasePath
        CurrentDBVersion = GetDBVersion(strConnectionString)

        ' A Main database below 6.3.1 ends the whole process at once. Any other type below 6.3.1
        ' only returns False. Because GetDBVersion gives 1.0 when no version table exists, such a
        ' database also stops here.
        If CurrentDBVersion < New Version(6, 3, 1) And DatabaseType.Equals("Main", System.StringComparison.CurrentCultureIgnoreCase) Then
            MsgBox("This version of JobBooks101 requires the database to be at least version 6.3.1.  Please upgrade to the latest version of Comet2007 before running this upgrade again.")
            System.Diagnostics.Process.GetCurrentProcess.Kill()
        ElseIf CurrentDBVersion < New Version(6, 3, 1) Then
            MsgBox("This version of JobBooks101 requires the database to be at least version 6.3.1.  Database '" & DatabasePath & "' does not meet this requirement.  Please upgrade to the latest version of Comet2007 before running this database.")
            Return False
        End If


        ''Take database back up first
        If bBackupDB = True Then
            Try
                ' Backups go in a subfolder named after the version being replaced, such as
                ' C:\db\JobBooks101_DBBackups\7.4.
                strBackupDB = BaseDir & "\JobBooks101_DBBackups\" & CurrentDBVersion.ToString
                If Directory.Exists(strBackupDB) = False Then
                    Directory.CreateDirectory(strBackupDB)
                End If

                ' Month and day are padded to two digits: month 1, day 5 gives "0105"
                ' followed by the four-digit year.
                strBackupDB = strBackupDB & "\" & strDBName & "_" & Today.Month.ToString("00") & Today.Day.ToString("00") & Today.Year.ToString & ".mdb"

                ' If the file is not found, nothing is copied and no message is shown. An
                ' exception shows its message, and Exit Function then returns False.
                If File.Exists(BaseDir & "\" & strDBName & ".mdb") = True Then
                    File.Copy(BaseDir & "\" & strDBName & ".mdb", strBackupDB, True)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Function
            End Try
        End If

        arrScripts = New ArrayList()

        ''Collect scripts that need to be run
        Try

            bFoundScripts = False

            If CurrentDBVersion.ToString = "1.0" Then
                bFoundScripts = True
            End If

            ' Script names look like MainDBUpgrade_7.5.sql. The version is the text between the
            ' first "_" and ".sql", so CompanyDBUpgrade_7.4.2.sql gives 7.4.2. A name that does
            ' not parse lands in the Catch, which asks the application to exit and returns False.
            For Each strFilePath As String In Directory.GetFiles(Application.StartupPath() & "\DBScripts", DatabaseType & "DBUpgrade*.sql")
                strFilePath = Path.GetFileName(strFilePath)
                scriptVersion = New Version(Mid(strFilePath, InStr(strFilePath, "_", vbTextCompare) + 1, InStr(strFilePath, ".sql", vbTextCompare) - InStr(strFilePath, "_", vbTextCompare) - 1))
                arrScripts.Add(scriptVersion)
            Next
        Catch ex As Exception
            MsgBox("An error occured retrieving the list of available upgrade files." & ControlChars.NewLine & ex.Message, MsgBoxStyle.Critical, "JobSuper Upgrade Error")
            Application.Exit()
            Return False
        End Try

        ' Version objects sort numerically, so 7.10 comes after 7.9. The loop walks a ToArray
        ' snapshot so that entries can be removed from the list while iterating. With the database
        ' at 7.4, the scripts 7.3 and 7.4 drop out while 7.4.1 and 7.5 stay.
        arrScripts.Sort()
        For Each scriptVersion In arrScripts.ToArray()
            'Remove all versions prior to the current version
            If scriptVersion.CompareTo(CurrentDBVersion) <= 0 Then
                arrScripts.Remove(scriptVersion)
            End If
        Next

        ''Create new connection to database
        oleConnection = New OleDbConnection
        With oleConnection
            ' The connection path is rebuilt from BaseDir and the name, so for a _copy.mdb path it
            ' opens the copy.
            .ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & BaseDir & "\" & strDBName & ".mdb"
        End With
        oleConnection.Open()

        ''Check for/create scriptfile
        If File.Exists(BaseDir & "\UpgradeErrors.log") = False Then
            ofsStream = File.Create(BaseDir & "\UpgradeErrors.log")
            ofsStream.Close()
        End If

        ''Create backup script file
        stBackupScriptStreamWriter = File.AppendText(BaseDir & "\UpgradeErrors.log")
        stBackupScriptStreamWriter.AutoFlush = True

        ''Run scripts
        bScriptError = False
        For Each scriptVersion In arrScripts
            Dim scriptContents As String, sScriptPath As String, sScripts() As String

            ' The path is rebuilt from Version.ToString, so a script file must be named in that
            ' same form. A file named _07.5.sql parses as 7.5 but is then looked for as _7.5.sql,
            ' which fails to read and is logged.
            sScriptPath = Application.StartupPath() & "\DBScripts\" & DatabaseType & "DBUpgrade_" + scriptVersion.ToString + ".sql"
            strErr = ""
            scriptContents = GetFileContents(sScriptPath, strErr)
            ' After a read failure, scriptContents is "", so that script runs no statements and
            ' the loop moves to the next version.
            If strErr <> "" Then
                stBackupScriptStreamWriter.WriteLine(Now.ToShortDateString() & vbTab & strDBName & ": " & sScriptPath & vbCrLf &
                                                        strErr & vbCrLf & vbCrLf)
                bScriptError = True
            End If
            ' Statements are split on every ";", including any inside a quoted literal.
            sScripts = Split(scriptContents, ";")

            For Each strCommand In sScripts

                ' Line breaks become spaces so each statement is sent as a single line. Blank
                ' pieces, such as the one after a final ";", are skipped.
                ' A comment runs from "--" to the end of its line; it is removed before the line breaks go,
                ' so it does not hide the statement after it.
                strCommand = Regex.Replace(strCommand, "--[^\r\n]*", "")
                strCommand = Replace(strCommand, vbCr, " ")
                strCommand = Replace(strCommand, vbLf, " ")

                If Len(Trim(strCommand)) > 0 Then
                    oleCommand = New OleDbCommand(strCommand, oleConnection)
                    Try
                        oleCommand.ExecuteNonQuery()
                    Catch oleEx As OleDbException
                        ' OleDb errors with any of these three codes, and any error from a
                        ' statement containing "DROP VIEW" (case-sensitive), are ignored. They are
                        ' not logged and do not make the method return False.
                        If oleEx.ErrorCode <> -2147217887 And oleEx.ErrorCode <> -2147217900 And oleEx.ErrorCode <> -2147467259 And Not strCommand.Contains("DROP VIEW") Then
                            stBackupScriptStreamWriter.WriteLine(Now.ToShortDateString() & vbTab & strDBName & ": " & strCommand & vbCrLf &
                                                                    oleEx.ErrorCode.ToString & ": " & oleEx.Message & vbCrLf & vbCrLf)
                            bScriptError = True
                        End If
                    Catch ex As Exception
                        ' Any non-OleDb exception is always logged and counts as a failure.
                        stBackupScriptStreamWriter.WriteLine(Now.ToShortDateString() & vbTab & strDBName & ": " & strCommand & vbCrLf &
                                                                    ex.Message & vbCrLf & vbCrLf)
                        bScriptError = True
                    End Try
                End If
            Next

        Next

        stBackupScriptStreamWriter.Close()
        oleConnection.Close()

        If bScriptError = True Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Returns the whole file as text. On failure it returns "" and puts the exception message in
    ''' ErrInfo. ErrInfo is left untouched on success, so a caller testing it must clear it first,
    ''' as RunUpgradeScript does.
    ''' </summary>
    Public Function GetFileContents(ByVal FullPath As String, Optional ByRef ErrInfo As String = "") As String
        Dim strContents As String
        Dim objReader As StreamReader

        Try
            objReader = New StreamReader(FullPath)
            strContents = objReader.ReadToEnd()
            objReader.Close()

            Return strContents
        Catch ex As Exception
            ErrInfo = ex.Message
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Returns 0 without creating anything for attached tables, and -1 once the table, its property
    ''' settings and its non-foreign indexes have been created in TargetDB under TargetName.
    ''' </summary>
    Function CopyTableDef(ByVal SourceTableDef As DAO.TableDef, ByVal TargetDB As DAO.Database, ByVal TargetName As String) As Integer
        Const dbAutoIncrField = 8192
        Dim NewTableDef As DAO.TableDef
        Dim NewField As DAO.Field
        Dim i As Integer
        Dim NewIndex As DAO.Index
        Dim ci As Integer
        Dim NewProp As DAO.Property
        Dim cp As Integer
        Dim SourceField As DAO.Field
        Dim SourceIndex As DAO.Index
        Dim SourceProp As DAO.Property

        ' Trap references to paste-link tables (e.g. MS Access or Excel).
        '(checks TableDef Connect property)
        ' src. id.: microsoft knowledge base (kb q175124)
        If (SourceTableDef.Attributes And DAO.TableDefAttributeEnum.dbAttachedODBC) _
        Or (SourceTableDef.Attributes And DAO.TableDefAttributeEnum.dbAttachedTable) Then
            CopyTableDef = 0 : Exit Function
        End If

        ' Fields whose attributes include the dbAutoIncrField bit are not created on the new
        ' table.
        NewTableDef = TargetDB.CreateTableDef(TargetName)

        ' Transfer fields.
        For i = 0 To SourceTableDef.Fields.Count - 1
            SourceField = SourceTableDef.Fields.Item(i)
            ' Trap DAO AutoIncrField bug if using the CreateField method.
            If (SourceField.Attributes And dbAutoIncrField) = 0 Then
                NewField = NewTableDef.CreateField(SourceField.Name, SourceField.Type, SourceField.Size)
                NewTableDef.Fields.Append(NewField)
            End If
        Next i

        ' The table is appended before any properties are copied, so NewTableDef.Properties
        ' already holds its built-in entries. Each property loop starts at that count and copies
        ' only the source properties at positions beyond it.
        TargetDB.TableDefs.Append(NewTableDef)

        ' Transfer TableDef property settings.
        ' Note: Some properties are often added automatically,
        ' e.g. Access-MSysUnderlyingType and MsysOrderColumn,
        ' also DSN and ConnectionString.
        ' Trap object-defined properties that can cause ODBC errors if ignored (RecordCount).

        For cp = NewTableDef.Properties.Count To SourceTableDef.Properties.Count - 1
            SourceProp = SourceTableDef.Properties.Item(cp)
            NewProp = NewTableDef.CreateProperty(SourceProp.Name, SourceProp.Type)
            NewProp.Value = SourceProp.Value
            NewTableDef.Properties.Append(NewProp)
        Next cp

        ' Transfer Field property settings.
        ' Note: Some properties are often added automatically,
        ' e.g. Required, AllowZeroLength.
        ' Trap object-defined properties.
        ' Trap HyperLink field unspecific bug in Access DAO.

        For i = 0 To NewTableDef.Fields.Count - 1
            SourceField = SourceTableDef.Fields(i)
            NewField = NewTableDef.Fields(i)
            For cp = NewField.Properties.Count To SourceField.Properties.Count - 1
                SourceProp = SourceField.Properties.Item(cp)
                NewProp = NewField.CreateProperty(SourceProp.Name, SourceProp.Type)
                NewProp.Value = SourceProp.Value
                NewField.Properties.Append(NewProp)
            Next cp
        Next i

        ' Transfer Index definitions.
        ' Note: both properties Index.Fields and Index.Properties need to be set
        ' before appending index object to indexes collection.
        ' Trap object-defined properties to avoid errors with subsequent code modifications.

        For ci = 0 To SourceTableDef.Indexes.Count - 1
            SourceIndex = SourceTableDef.Indexes.Item(ci)
            ' Foreign indexes are skipped. Each copied index gets its flags, its fields with their
            ' attributes, and its extra properties before it is appended.
            If SourceIndex.Foreign = False Then
                NewIndex = NewTableDef.CreateIndex(SourceIndex.Name)
                NewIndex.Primary = SourceIndex.Primary
                NewIndex.Unique = SourceIndex.Unique
                NewIndex.Required = SourceIndex.Required
                NewIndex.IgnoreNulls = SourceIndex.IgnoreNulls
                For Each SourceField In SourceIndex.Fields
                    NewField = NewIndex.CreateField(SourceField.Name)
                    NewField.Attributes = SourceField.Attributes
                    NewIndex.Fields.Append(NewField)
                Next
                For cp = NewIndex.Properties.Count To SourceIndex.Properties.Count - 1
                    SourceProp = SourceIndex.Properties.Item(cp)
                    NewProp = NewIndex.CreateProperty(SourceProp.Name, _
                              SourceProp.Type)
                    NewProp.Value = SourceProp.Value
                    NewIndex.Properties.Append(NewProp)
                Next cp
                NewTableDef.Indexes.Append(NewIndex)
            End If
        Next ci

        SourceIndex = Nothing
        SourceField = Nothing
        SourceProp = Nothing
        NewTableDef = Nothing
        NewIndex = Nothing
        NewField = Nothing
        NewProp = Nothing

        ' Assigning the function name sets the return value. An exception before this point leaves
        ' the function without returning -1.
        CopyTableDef = -1

    End Function

    ''' <summary>
    ''' Replaces any table in to_db whose name matches to_nm in any letter case with a copy of
    ''' from_nm's fields, and copies the indexes too when create_ind is nonzero. Returns -1 on
    ''' success. On any exception it shows the message and returns 0, the Integer default.
    ''' </summary>
    Function CopyStruct(ByVal from_db As DAO.Database,
                        ByVal to_db As DAO.Database, ByVal from_nm As String,
                        ByVal to_nm As String, ByVal create_ind As Integer) As Integer
        Dim fld_name As String
        Dim fld_type As Short
        Dim fld_size As Integer
        Dim fld_attr As Integer
        Dim idx_name As String
        Dim idx_fields As String
        Dim idx_uniq As Integer
        Dim idx_prim As Integer
        Dim td As DAO.TableDef
        Dim fld As DAO.Field
        'loop counter
        Dim i As Integer
        Dim idx As DAO.Index

        Try
            td = New DAO.TableDef
            'check if name exists & delete it
            For i = 0 To to_db.TableDefs.Count - 1
                ' The existing-table check uses to_nm before any owner prefix is stripped. Exit
                ' For stops the loop once a table is deleted and the collection shrinks.
                If (UCase(to_db.TableDefs(i).Name) = UCase(to_nm)) Then to_db.TableDefs.Delete(to_db.TableDefs(i).Name) : Exit For
            Next
            'if name | owner. then strip
            If InStr(to_nm, ".") Then to_nm = Mid(to_nm, InStr(to_nm, ".") + 1,
                 Len(to_nm))
            ' Only the part after the first dot is kept as the name: "dbo.Orders" becomes
            ' "Orders".
            td.Name = to_nm
            'get field definitions of from_nm in from_db
            For i = 0 To from_db.TableDefs(from_nm).Fields.Count - 1
                fld = New DAO.Field
                fld.Name = from_db.TableDefs(from_nm).Fields(i).Name
                fld.Type = from_db.TableDefs(from_nm).Fields(i).Type
                fld.Size = from_db.TableDefs(from_nm).Fields(i).Size
                fld.Attributes = from_db.TableDefs(from_nm).Fields(i).Attributes
                'append field to table def
                td.Fields.Append(fld)
            Next
            'do we create index on target?
            If create_ind Then
                'yes
                For i = 0 To from_db.TableDefs(from_nm).Indexes.Count - 1
                    idx = New DAO.Index
                    idx.Name = from_db.TableDefs(from_nm).Indexes(i).Name
                    ' Index fields are copied as the source index's Fields value, and the Required
                    ' and IgnoreNulls settings are not carried over.
                    idx.Fields = from_db.TableDefs(from_nm).Indexes(i).Fields
                    idx.Unique = from_db.TableDefs(from_nm).Indexes(i).Unique
                    idx.Primary = from_db.TableDefs(from_nm).Indexes(i).Primary
                    'add index
                    td.Indexes.Append(idx)
                Next
            End If
            'Add table definition to target db
            to_db.TableDefs.Append(td)
            CopyStruct = -1
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' Copies every row of from_nm into to_nm through late-bound dynasets, matching fields by
    ''' position, so the target's columns must follow the source's order. Returns -1 when all rows
    ''' are copied. On an exception it shows the message and returns 0, and any rows already added
    ''' stay in the target.
    ''' </summary>
    Function CopyData(ByVal from_db As DAO.Database,
                      ByVal to_db As DAO.Database,
                      ByVal from_nm As String, ByVal to_nm As String) As Integer
        Dim from_ds As Object
        Dim to_ds As Object
        Dim i As Integer
        Try
            from_ds = from_db.CreateDynaset(from_nm)
            to_ds = to_db.CreateDynaset(to_nm)
            While from_ds.EOF = False
                to_ds.AddNew()
                For i = 0 To from_ds.Fields.Count - 1
                    to_ds(i) = from_ds(i)
                Next
                ' Each row is saved with Update before the source moves on, so a failure mid-way
                ' leaves the earlier rows committed.
                to_ds.Update()
                from_ds.MoveNext()
            End While
            CopyData = -1
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Function

End Module
