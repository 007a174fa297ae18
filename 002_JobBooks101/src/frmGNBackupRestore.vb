Imports Janus.Windows.GridEX
Imports System.IO
Imports Ionic.Utils.Zip
Imports System.Data.OleDb

Public Class frmGNBackupRestore

    ''' <summary>
    ''' These fields are evaluated when the form is constructed, so a later change to frmMain's
    ''' paths isn't picked up by this instance.
    ''' </summary>
    Dim Connection As New OleDbConnection(frmMain.g_CompanyConnection)
    Dim DatabasePath As String = Connection.DataSource
    Dim sDBPath As String = frmMain.g_DatabasePath & "\"
    Dim strMain As String = sDBPath & "main.mdb"
    Dim iErrorCount As Integer = 0

    Private Sub frmGNBackup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid is bound to the shared SHCMP table, so it lists the companies in main. Check
        ' marks are kept in the grid, not in the data.
        grdBackup.SetDataBinding(frmMain.MainDataSet, "SHCMP")
        If grdBackup.RowCount <> 0 Then grdBackup.Row = 0
        grdBackup.Focus()
        grdBackup.Select()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        frmGNCompanies.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' The captions set here are matched literally in btnOption_Click and ValidateForm, so renaming
    ''' them breaks both.
    ''' </summary>
    Private Sub UiTab1_SelectedTabChanged(ByVal sender As System.Object, ByVal e As Janus.Windows.UI.Tab.TabEventArgs) Handles UiTab1.SelectedTabChanged
        Select Case UiTab1.SelectedTab.Text
            Case "Backup"
                btnOption.Text = "Backup"
                btnOption.TextAlign = ContentAlignment.MiddleCenter

            Case "Restore"
                btnOption.Text = "Restore"
                btnOption.TextAlign = ContentAlignment.MiddleRight

        End Select
    End Sub


    ''' <summary>
    ''' Builds MainBackup.mdb next to main.mdb and cuts it down to the checked companies; main.mdb
    ''' itself is only read by the copy. Errors are shown and then thrown again, so the caller does
    ''' not build the archive.
    ''' </summary>
    Private Sub GetMainCopy()
        Try
            'Create a custom MainBackup DB using only the companies that are selected for Backup
            Dim gr() As GridEXRow = grdBackup.GetCheckedRows()
            ' Overwrite is on so a MainBackup.mdb left over from an earlier run is replaced.
            File.Copy(strMain, sDBPath & "MainBackup.mdb", True)
            'Create a comma delimited list of the Selected Companies
            Dim cmpList As String = ""

            ' CType to Integer means the list holds only numbers, e.g. rows 12021 and 102021 give
            ' ",12021,102021", then "12021,102021" after the leading comma is stripped. With no
            ' checked rows the Substring below throws, so callers check for at least one row
            ' first.
            For Each grow As GridEXRow In gr
                cmpList &= "," & CType(grow.Cells("CmpNo").Value, Integer).ToString
            Next

            'Strip the leading comma off of the list
            cmpList = cmpList.Substring(1, cmpList.Length - 1)

            'Open a copy of the Main.MDB and keep only the Selected Company numbers in SHADM and SHCMP
            Dim sMainBackupDB As String = Replace(frmMain.g_MainConnection, "main.mdb", "MainBackup.mdb", 1, -1, CompareMethod.Text)
            'Open the file and delete all non-selected companies
            Using CoCon As OleDbConnection = New OleDbConnection(sMainBackupDB)
            ' The connection string comes from the main one by a case-insensitive swap of every
            ' "main.mdb", so it only points at the copy if the main connection string names
            ' main.mdb.
            CoCon.Open()

            Dim CoCom As OleDbCommand = New OleDbCommand()
            Dim strSQL As String = ""

            With CoCom
                ' Only user rows of the selected companies stay, and the next statement keeps only
                ' their company rows.
                strSQL = "DELETE * FROM SHADM WHERE UsrCmpNo Not In (" & cmpList & ")"
                .CommandText = strSQL
                .Connection = CoCon
                .CommandType = CommandType.Text
            End With

            CoCom.ExecuteNonQuery()

            With CoCom
                strSQL = "DELETE * FROM SHCMP WHERE CmpNo Not In (" & cmpList & ")"
                .CommandText = strSQL
                .Connection = CoCon
                .CommandType = CommandType.Text
            End With

            CoCom.ExecuteNonQuery()

            CoCon.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Exception Error")
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Dispatch relies on the button caption, which UiTab1_SelectedTabChanged sets to exactly
    ''' "Backup" or "Restore".
    ''' </summary>
    Private Sub btnOption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOption.Click
        Me.Cursor = Cursors.WaitCursor
        Select Case btnOption.Text
            Case "Backup"

                ' Validate the data entered.
                If ValidateForm() Then
                    ' Get the Backup directory.
                    If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        'if there already is a file with the entered name in the directory then delete it.
                        'this is important because we don't want to allow multiple backups made in the
                        'same zip file unless they have the time and knowledge to modify the file names that
                        'get stored in the zip file...
                        Dim sOutFile As String = FolderBrowserDialog1.SelectedPath & "\" & txtBackupFile.Text & ".zip"
                        If File.Exists(sOutFile) Then
                            File.Delete(sOutFile)
                        End If
                        Dim gr() As GridEXRow = grdBackup.GetCheckedRows()
                        If gr.Length = 0 Then
                            MessageBox.Show("No companies selected.", "Backup", MessageBoxButtons.OK)
                        Else
                            Dim sIntro As String = String.Format("You are about to back up {0} company database(s)." & vbNewLine & _
                                            "Are you sure you want to continue?", gr.Length)
                            Dim r As DialogResult = MessageBox.Show(sIntro, "Backup", MessageBoxButtons.YesNo)
                            If r = Windows.Forms.DialogResult.Yes Then
                                Try
                                    'Backup ONLY the parts of Main that relate to the selected companies...
                                    GetMainCopy()

                                    ' Delete the temp copy only after Save. DotNetZip reads an
                                    ' added file's contents when Save runs, not when AddFile is
                                    ' called.
                                    Using zip As ZipFile = New ZipFile(sOutFile, Console.Out)

                                        For Each grow As GridEXRow In gr
                                            ' The file name is built from grid cell text, e.g.
                                            ' CmpDBName "AB" and CmpYear "2021" give
                                            ' "CAB2021.mdb". CmpYear is filled in by
                                            ' grdBackup_FormattingRow, so that derivation decides
                                            ' which file is zipped.
                                            Dim sFileName As String = sDBPath & "C" & grow.Cells("CmpDBName").Text.ToString & grow.Cells("CmpYear").Text.ToString & ".mdb"
                                            'If this company file does not exist then warn the user...
                                            If File.Exists(sFileName) Then
                                                ' An empty directory puts every entry at the archive
                                                ' root. A restore extracts these flat names straight
                                                ' into the Restore folder and looks them up there.
                                                zip.AddFile(sFileName, "")
                                            Else
                                                MsgBox("Company file: " & sFileName & " not found.", MsgBoxStyle.Critical, "Backup")
                                                ' A missing file doesn't stop the run. The archive
                                                ' is still saved with the files that exist, and the
                                                ' count turns the final message into "unsuccessful".
                                                iErrorCount = iErrorCount + 1
                                            End If
                                        Next

                                        'If Main exists then add the backup copy of main to the archive...
                                        If File.Exists(strMain) Then
                                            zip.AddFile(sDBPath & "MainBackup.mdb", "")
                                        End If
                                        zip.Save()

                                        'Delete temp copy of Main.MDB
                                        File.Delete(sDBPath & "MainBackup.mdb")

                                    End Using

                                    If iErrorCount = 0 Then
                                        MsgBox("Backup completed successfully.", MsgBoxStyle.Information, "Backup")
                                    Else
                                        MsgBox("Backup unsuccessful.", MsgBoxStyle.Information, "Backup")
                                    End If

                                    ' The form closes only when the archive was written without an
                                    ' exception. On failure it stays open for another try.
                                    Me.Close()

                                Catch ex As Exception
                                    MsgBox("Backup failed with error: " & ex.Message, MsgBoxStyle.Exclamation, "Backup Failed")
                                End Try
                            End If
                        End If
                    End If
                End If

            Case "Restore"

                If ValidateForm() Then

                    ' Get the checked company rows.
                    Dim gr() As GridEXRow = grdRestore.GetCheckedRows()

                    'Loop through the companies listed in the restore backup file...
                    For Each grow As GridEXRow In gr
                        ' The restore file name is C plus CmpNo padded to six digits, e.g. CmpNo
                        ' 12021 gives "C012021.mdb".
                        Dim sFileName As String = "C" & grow.Cells("CmpNo").Value.ToString.PadLeft(6, "0"c) & ".mdb"

                        'File exists...
                        If File.Exists(sDBPath & sFileName) Then
                            'File exists but user does not want to overwrite it...
                            If MsgBox("Company Database '" & sFileName & "' already exists.  Do you want to overwrite?", MsgBoxStyle.YesNo, "Overwrite Company") = MsgBoxResult.No Then
                                ' Declining here skips both the file copy and the master record
                                ' merge for this row.
                                Continue For
                            End If
                        End If

                        'Copy the CMP and ADM record or update the CMP and ADM record in main (careful with existing log ins for secondary users)
                        Try
                            'Copy file from the Restore folder to company Data Path
                            File.Copy(sDBPath & "Restore\" & sFileName, sDBPath & sFileName, True)

                            Dim sMainBackupDB As String = Replace(frmMain.g_MainConnection, "main.mdb", "Restore\MainBackup.mdb", 1, -1, CompareMethod.Text)
                            'Open the file 
                            Using MainCon As New OleDbConnection(sMainBackupDB)
                            MainCon.Open()

                            'Create a command object to access the file we just opened
                            Dim MainBackupcom As New OleDbCommand
                            Dim sSQL As String = "SELECT * FROM SHCMP WHERE CmpNo = ?"
                            With MainBackupcom
                                .CommandText = sSQL
                                .CommandType = CommandType.Text
                                .Connection = MainCon
                                ' The checked company's number, kept for the SHADM query below too.
                                .Parameters.AddWithValue("CmpNo", CInt(grow.Cells("CmpNo").Value))
                            End With

                            'Create a Datareader
                            Dim dr As OleDbDataReader

                            'Call the ExecuteReader method of the Command object.
                            dr = MainBackupcom.ExecuteReader

                            Dim SHCMProw As MainDataSet.SHCMPRow
                            Dim newSHCMProw As MainDataSet.SHCMPRow
                            Dim column As System.Data.DataColumn

                            Dim SHADMrow As MainDataSet.SHADMRow
                            Dim newSHADMrow As MainDataSet.SHADMRow
                            Dim admColumn As System.Data.DataColumn

                            'Loop through all of the records selected from the backup Main.MDB
                            While dr.Read

                                'Find the row matching the current CmpNo
                                SHCMProw = frmMain.MainDataSet.SHCMP.FindByCmpNo(CInt(dr("CmpNo")))
                                'If record not found in SHCMP then Add it in...
                                If SHCMProw Is Nothing Then
                                    ' Every column of the in-memory SHCMP table is read from the
                                    ' backup row by name. If a column is missing in the backup,
                                    ' the exception ends the whole restore at LeaveNow.
                                    newSHCMProw = frmMain.MainDataSet.SHCMP.NewSHCMPRow()
                                    For Each column In frmMain.MainDataSet.SHCMP.Columns
                                        newSHCMProw(column.ColumnName) = dr(column.ColumnName)
                                    Next
                                    frmMain.MainDataSet.SHCMP.AddSHCMPRow(newSHCMProw)
                                Else
                                    'Otherwise update the values in the main table to be the same as the backup table
                                    For Each column In frmMain.MainDataSet.SHCMP.Columns
                                        ' A row with the same CmpNo is overwritten field by field
                                        ' with the backup's values.
                                        SHCMProw.Item(column.ColumnName) = dr(column.ColumnName)
                                    Next
                                End If

                            End While

                            dr.Close()

                            sSQL = "SELECT * FROM SHADM WHERE UsrCmpNo = ?"
                            With MainBackupcom
                                .CommandText = sSQL
                                .CommandType = CommandType.Text
                                .Connection = MainCon
                            End With

                            'Call the ExecuteReader method of the Command object.
                            dr = MainBackupcom.ExecuteReader

                            'Loop through all of the records selected from the backup Main.MDB
                            While dr.Read

                                'Find the row matching the current UsrCmpNo and UsrAccCode
                                SHADMrow = frmMain.MainDataSet.SHADM.FindByUsrCmpNoUsrAccCode(CInt(dr("UsrCmpNo")), CStr(dr("UsrAccCode")))
                                'If record not found in SHADM then Add it in...
                                If SHADMrow Is Nothing Then
                                    ' Users are matched on the pair UsrCmpNo and UsrAccCode. A
                                    ' matching user already in main gets the backup's values,
                                    ' including any login fields.
                                    newSHADMrow = frmMain.MainDataSet.SHADM.NewSHADMRow()
                                    For Each admColumn In frmMain.MainDataSet.SHADM.Columns
                                        newSHADMrow(admColumn.ColumnName) = dr(admColumn.ColumnName)
                                    Next
                                    frmMain.MainDataSet.SHADM.AddSHADMRow(newSHADMrow)
                                Else
                                    'Otherwise update the values in the main table to be the same as the backup table
                                    For Each admColumn In frmMain.MainDataSet.SHADM.Columns
                                        SHADMrow.Item(admColumn.ColumnName) = dr(admColumn.ColumnName)
                                    Next
                                End If

                            End While

                            dr.Close()

                            ' Each table is written through its adapter before AcceptChanges. Once
                            ' AcceptChanges clears the row states, Update would find nothing to
                            ' write.
                            MainCon.Close()
                            End Using

                            'Write the changes from the selected records to MAIN SHCMP table back to the database.
                            daCompanies.Update(frmMain.MainDataSet.SHCMP)
                            'accept changes...
                            frmMain.MainDataSet.SHCMP.AcceptChanges()

                            'Write the changes from the selected records to MAIN SHADM table back to the database.
                            daAdminUsers.Update(frmMain.MainDataSet.SHADM)
                            'accept changes...
                            frmMain.MainDataSet.SHADM.AcceptChanges()

                        Catch ex As Exception
                            MsgBox(ex.Message, MsgBoxStyle.Critical, "Exception Error")
                            ' Companies handled before the failure stay restored. Jumping past the
                            ' loop skips the success message and keeps the form open, while the
                            ' cursor is still reset.
                            GoTo LeaveNow
                        End Try

                    Next

                    ' This message is shown even when every overwrite was declined.
                    MsgBox("Restore completed successfully.", MsgBoxStyle.Information, "Restore Complete")

                    Me.Close()    'Close this form

                End If

        End Select

LeaveNow:

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' For Backup both checks run, so both errors can show at once. For Restore a missing file
    ''' returns at once, so no message box about the grid follows.
    ''' </summary>
    Private Function ValidateForm()
        Dim bValid As Boolean = True

        ' Clear the error provider.
        ErrorProvider1.Clear()
        Dim gr() As GridEXRow
        Select Case btnOption.Text
            Case "Backup"
                If txtBackupFile.Text = String.Empty Then
                    'set error message...
                    ErrorProvider1.SetError(lblZip, "Backup File Name is required.")
                    'set bValid to False
                    bValid = False
                End If

                ' Validate that at least one company is selected.
                gr = grdBackup.GetCheckedRows()
                If gr.Length = 0 Then
                    ErrorProvider1.SetError(grdBackup, "No companies selected for backup.")
                    bValid = False
                End If
            Case "Restore"
                'If restoring then ensure user has selected a file to restore from
                If txtFileName.Text = String.Empty Then
                    ErrorProvider1.SetError(txtFileName, "Restore File is required.")
                    bValid = False
                    Return bValid
                End If
                If grdRestore.GetCheckedRows.Length = 0 Then
                    MsgBox("No companies have been selected to restore.", MsgBoxStyle.Critical, "Restore Error")
                    bValid = False
                End If

        End Select

        Return bValid
    End Function

    Private Sub btnLocate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocate.Click

        OpenFileDialog1.Title = "Restore Company Data"
        OpenFileDialog1.Filter = "Backup Files (*.zip)|*.zip"

        OpenFileDialog1.InitialDirectory = Application.StartupPath
        OpenFileDialog1.FileName = String.Empty
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtFileName.Text = OpenFileDialog1.FileName
            'Unpack the zipfile into the Restore folder 
            Dim sMainBackupDB As String
            Dim dirToExtractTo As String
            Dim inFile As String = txtFileName.Text
            ' sDBPath already ends in a separator, so this path has a doubled one. IsInsideFolder
            ' normalizes it through GetFullPath.
            dirToExtractTo = sDBPath & "\Restore"

            Try
            Using zip As ZipFile = ZipFile.Read(inFile)
                For Each ze As ZipEntry In zip
                    ' Entries whose names resolve outside the Restore folder, for example one
                    ' starting with "..\", are skipped rather than extracted.
                    If Not IsInsideFolder(dirToExtractTo, ze.FileName) Then
                        Continue For
                    End If
                    ' Overwrite is on so files from an earlier restore are replaced by this
                    ' archive's copies.
                    ze.Extract(dirToExtractTo, True)
                Next
            End Using
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Exception Error")
                Exit Sub
            End Try

            ' The list is cleared only after extraction succeeded. An exception while reading the
            ' zip leaves the previous list in place.
            grdRestore.ClearItems()
            'Open the MainBackup.MDB file in the Restore folder
            sMainBackupDB = Replace(frmMain.g_MainConnection, "main.mdb", "Restore\MainBackup.mdb", 1, -1, CompareMethod.Text)
            If File.Exists(dirToExtractTo & "\MainBackup.mdb") Then
                Dim dr As OleDbDataReader
                Dim com As OleDbCommand
                Dim Con As OleDbConnection = Nothing
                Dim SQL As String
                Dim newRow As Janus.Windows.GridEX.GridEXRow
                Try
                    Con = New OleDbConnection(sMainBackupDB)
                    Con.Open()

                    com = New OleDbCommand
                    'Read the SHCMP data from the MainBackup.MDB file and add records to grid
                    SQL = "SELECT * FROM SHCMP"
                    With com
                        .CommandText = SQL
                        .CommandType = CommandType.Text
                        .Connection = Con
                    End With

                    'Call the ExecuteReader method of the Command object.
                    dr = com.ExecuteReader

                    Do While dr.Read
                        newRow = grdRestore.AddItem
                        With newRow
                            .BeginEdit()
                            .Cells("CmpDBName").Value = dr("CmpDBName").ToString
                            .Cells("CmpName").Value = dr("CmpName").ToString
                            'Slice CmpYear out of CmpNo for display purposes...
                            .Cells("CmpYear").Value = dr("CmpNo").ToString.PadLeft(6, "0"c).Substring(2, 4)
                            .Cells("CmpNo").Value = dr("CmpNo").ToString
                            .EndEdit()
                        End With
                    Loop

                    ' Disposing the connection also ends the reader opened on it.
                    Con.Dispose()
                Catch ex As Exception
                    If Con IsNot Nothing Then Con.Dispose()
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Exception Error")
                End Try

                ' Select the first item in the list.
                If grdRestore.RowCount > 0 Then
                    grdRestore.Row = 0
                    grdRestore.Focus()
                Else
                    MsgBox("No records in MainBackup.mdb available to restore.", MsgBoxStyle.Exclamation, "Restore")
                    Exit Sub
                End If

            Else
                MsgBox("MainBackup.mdb file not found in Restore folder.", MsgBoxStyle.Exclamation, "Restore")
                Exit Sub
            End If

        End If

    End Sub

    ''' <summary>
    ''' The trailing separator stops a sibling such as "Restore2" from passing the prefix test for
    ''' "Restore". The comparison ignores case because Windows paths do.
    ''' </summary>
    Private Function IsInsideFolder(ByVal baseDir As String, ByVal entryName As String) As Boolean
        Dim basePath As String = Path.GetFullPath(baseDir).TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar) & Path.DirectorySeparatorChar
        ' Example: base "C:\Data\Restore\" and entry "..\x.mdb" resolve to "C:\Data\x.mdb", which
        ' fails the test.
        Dim targetPath As String = Path.GetFullPath(Path.Combine(basePath, entryName))
        Return targetPath.StartsWith(basePath, StringComparison.OrdinalIgnoreCase)
    End Function

    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click
        Dim i As Integer

        Select Case UiTab1.SelectedTab.Text
            Case "Backup"
                ' Select the rows.
                If grdBackup.RowCount > 0 Then
                    ' Highlighted rows are cleared separately because checking a row doesn't
                    ' change the highlight selection.
                    grdBackup.SelectedItems.Clear()
                    For i = 0 To grdBackup.RowCount - 1
                        grdBackup.GetRow(i).BeginEdit()
                        grdBackup.GetRow(i).IsChecked = True
                        grdBackup.GetRow(i).EndEdit()
                    Next

                    ' Refresh.
                    grdBackup.Refresh()
                Else
                    MsgBox("No rows to select.", MsgBoxStyle.Information, "Select All")
                End If

            Case "Restore"
                'Select the rows
                If grdRestore.RowCount > 0 Then
                    grdRestore.SelectedItems.Clear()
                    For i = 0 To grdRestore.RowCount - 1
                        grdRestore.GetRow(i).BeginEdit()
                        grdRestore.GetRow(i).IsChecked = True
                        grdRestore.GetRow(i).EndEdit()
                    Next

                    ' Refresh.
                    grdRestore.Refresh()
                Else
                    MsgBox("No rows to select.", MsgBoxStyle.Information, "Select All")
                End If
        End Select

    End Sub

    Private Sub btnUnselectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnselectAll.Click
        Dim i As Integer

        Select Case UiTab1.SelectedTab.Text
            Case "Backup"
                ' Unselect the rows.
                If grdBackup.RowCount > 0 Then
                    grdBackup.SelectedItems.Clear()
                    For i = 0 To grdBackup.RowCount - 1
                        grdBackup.GetRow(i).BeginEdit()
                        grdBackup.GetRow(i).IsChecked = False
                        grdBackup.GetRow(i).EndEdit()
                    Next

                    ' Refresh.
                    grdBackup.Refresh()
                Else
                    MsgBox("No rows to unselect.", MsgBoxStyle.Information, "Unselect All")
                End If
            Case "Restore"
                'Unselect the rows
                If grdRestore.RowCount > 0 Then
                    grdRestore.SelectedItems.Clear()
                    For i = 0 To grdRestore.RowCount - 1
                        grdRestore.GetRow(i).BeginEdit()
                        grdRestore.GetRow(i).IsChecked = False
                        grdRestore.GetRow(i).EndEdit()
                    Next

                    ' Refresh.
                    grdRestore.Refresh()
                Else
                    MsgBox("No rows to unselect.", MsgBoxStyle.Information, "Unselect All")
                End If
        End Select

    End Sub

    Private Sub grdBackup_FormattingRow(ByVal sender As Object, ByVal e As RowLoadEventArgs) Handles grdBackup.FormattingRow
        e.Row.BeginEdit()
        ' CmpYear is cut from the CmpNo text: length 5 takes characters 1 to 4 ("12021" gives
        ' "2021"), length 6 takes characters 2 to 5 ("102021" gives "2021"). Any other length
        ' leaves CmpYear as loaded.
        If Len(e.Row.Cells("CmpNo").Text) = 5 Then
            e.Row.Cells("CmpYear").Value = e.Row.Cells("CmpNo").Text.Substring(1, 4)
        ElseIf Len(e.Row.Cells("CmpNo").Text) = 6 Then
            e.Row.Cells("CmpYear").Value = e.Row.Cells("CmpNo").Text.Substring(2, 4)
        End If
    End Sub


End Class
