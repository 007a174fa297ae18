''' <summary>
''' Shows and manages the workstations registered against the license database, and registers the
''' current machine when the application starts. Form load first resolves the license database path
''' and license info, shows the licensed seat count, then fills the grid from tblWorkstations.
''' CheckIfLicensedWorkstation identifies this machine by MAC address or computer name, refreshes
''' the user on its existing row, or inserts a new row only while seats remain. Workstation IDs,
''' names and users are stored encrypted through TripleDES, so every lookup either encrypts the
''' current ID or decrypts stored values before comparing.
''' </summary>
Public Class frmGNWorkstations

    ''' <summary>
    ''' Setting DialogResult before closing lets a caller that opened the form with ShowDialog see
    ''' OK.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

    Private Sub frmWorkstations_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The path and license info must be loaded first, because both the seat count label and
        ' the grid query read values they set on frmMain.
        SetLicDBPath()
        LoadLicenseInfo()

        lblNumberWS.Text = frmMain.g_LicNumLicensedWorkstations
        Call LoadWorkstationInfo()

    End Sub

    Private Sub btnEnterLicense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnterLicense.Click

        ' InputBox returns an empty string when cancelled, and that value is still passed to
        ' SetLicenseKey.
        Dim lic As String = InputBox("Please enter a valid license key", "Enter License Key")

        SetLicenseKey(lic)

    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Dim deletedActiveWorkstation As Boolean = False

        If grdWorkstations.GetCheckedRows.Length = 0 Then

            MessageBox.Show("No records selected.", "Delete Workstation", MessageBoxButtons.OK)

        Else

            ' The count in the prompt comes from checked rows, so checking two rows asks about
            ' deleting 2 workstations.
            If MsgBox("You are about to delete " & grdWorkstations.GetCheckedRows.Length.ToString & " workstations.  Do you wish to continue?", MsgBoxStyle.YesNo, "Delete Workstation") = MsgBoxResult.Yes Then

                Dim rowObj As Janus.Windows.GridEX.GridEXRow
                Dim td As New TripleDES

                For Each rowObj In grdWorkstations.GetCheckedRows


                    ' The grid keeps WorkstationID in its stored, encrypted form, so the current
                    ' machine's ID is encrypted before comparing rather than decrypting the cell.
                    If rowObj.Cells("WorkstationID").Value.ToString = td.Encrypt(frmMain.g_LicWorkstationID) Then

                        ' Declining this second prompt skips only the current machine's row, and
                        ' the other checked rows are still deleted.
                        If MsgBox("You are about to delete the workstation you are currently using.  If you continue, the application will automatically close.  Do you wish to continue?", MsgBoxStyle.YesNo, "Delete Workstation") = MsgBoxResult.Yes Then
                            deletedActiveWorkstation = True
                            DeleteWorkstation(rowObj.Cells("WorkstationID").Value.ToString)

                        End If

                    Else

                        DeleteWorkstation(rowObj.Cells("WorkstationID").Value.ToString)

                    End If

                Next

                ' The exit is deferred until after the loop so every confirmed row is deleted
                ' first, and the grid is reloaded only when the application keeps running.
                If deletedActiveWorkstation = True Then

                    Application.Exit()
                    Exit Sub

                Else

                    Call LoadWorkstationInfo()

                End If

            End If

        End If

    End Sub
    Private Sub DeleteWorkstation(ByVal WorkstationID As String)

        Dim strSQL As String = ""
        Dim cmd As OleDb.OleDbCommand

        Dim objCon As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & frmMain.g_LicDBPath & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
        objCon.Open()

        ' OleDb binds "?" placeholders by position, so the parameter name is ignored and only the
        ' order of AddWithValue calls matters.
        strSQL = "DELETE FROM tblWorkstations WHERE WorkstationID = ?"

        cmd = New OleDb.OleDbCommand(strSQL, objCon)
        cmd.CommandType = CommandType.Text
        cmd.Parameters.AddWithValue("@WorkstationID", WorkstationID)
        cmd.ExecuteNonQuery()

        objCon.Close()

    End Sub

    Public Sub LoadWorkstationInfo()

        ' Clearing first makes each call a full refresh, so reloading after a delete does not
        ' duplicate rows.
        grdWorkstations.ClearItems()

        Dim cmd As OleDb.OleDbCommand
        Dim objCon As OleDb.OleDbConnection
        Dim reader As OleDb.OleDbDataReader

        Dim strSQL As String = ""

        objCon = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & frmMain.g_LicDBPath & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
        objCon.Open()

        strSQL = "SELECT * FROM tblWorkstations"

        cmd = New OleDb.OleDbCommand(strSQL, objCon)

        Dim td As New TripleDES

        reader = cmd.ExecuteReader

        While reader.Read

            Dim objGRW As Janus.Windows.GridEX.GridEXRow
            objGRW = grdWorkstations.AddItem
            objGRW.BeginEdit()
            ' The ID stays encrypted so delete and compare can use it as stored, while name and
            ' user are decrypted for display.
            objGRW.Cells("WorkstationID").Value = reader("WorkstationID").ToString
            objGRW.Cells("WorkstationName").Value = td.Decrypt(reader("WorkstationName").ToString)
            objGRW.Cells("User").Value = td.Decrypt(reader("Username").ToString)
            objGRW.EndEdit()

            ' Moving to each added row leaves the last row read as the grid's current row.
            grdWorkstations.MoveTo(objGRW)

        End While

        reader.Close()

    End Sub

    Public Sub CheckIfLicensedWorkstation()
        'This procedure checks if the current workstation has already been registered as a valid workstation.
        'If it has not been registered, it checks if the maximum number of workstations has been reached.
        'If it has not been reached, the current workstation will be registered as valid.

        Dim CountWS As Integer
        Dim cmd As OleDb.OleDbCommand
        Dim objCon As OleDb.OleDbConnection
        Dim reader As OleDb.OleDbDataReader
        Dim strSQL As String
        Dim strInsert As String
        Dim username As String
        Dim td As TripleDES
        Dim rnd As Random

        ' The ID must be set before the table is scanned, because both passes and the insert
        ' compare against it.
        frmMain.g_LicWorkstationID = GetUniqueID()
        Call SetLicDBPath()
        Call LoadLicenseInfo()

        Try

            strSQL = ""
            objCon = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & frmMain.g_LicDBPath & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            objCon.Open()

            strSQL = "SELECT * FROM tblWorkstations"

            cmd = New OleDb.OleDbCommand(strSQL, objCon)

            reader = cmd.ExecuteReader

            td = New TripleDES

            username = ""
            If frmMain.g_UserNameLoggedIn <> "" Then
                username = frmMain.g_UserNameLoggedIn.ToString
            Else
                rnd = New Random
                ' Random.Next excludes its upper bound, so a user who has not logged in gets a
                ' name from SESSION1000 to SESSION9998.
                username = "SESSION" & rnd.Next(1000, 9999).ToString
            End If

            Do While reader.Read

                ' Stored IDs are decrypted before comparing, so a match means this machine is
                ' already registered and only its user needs refreshing.
                If td.Decrypt(reader("WorkstationID").ToString) = frmMain.g_LicWorkstationID.ToString Then

                    Dim sqlupdate As String
                    Dim cmdupdate As OleDb.OleDbCommand

                    sqlupdate = "UPDATE tblWorkstations SET " & _
                                "Username = ? " & _
                                "WHERE WorkstationID = ?"

                    cmdupdate = New OleDb.OleDbCommand(sqlupdate, objCon)
                    cmdupdate.Parameters.AddWithValue("@Username", td.Encrypt(username))
                    ' The WHERE value is the encrypted ID, matching the stored form that the
                    ' decrypt on the row above compared against.
                    cmdupdate.Parameters.AddWithValue("@WorkstationID", td.Encrypt(frmMain.g_LicWorkstationID))
                    cmdupdate.ExecuteNonQuery()

                    reader.Close()
                    objCon.Close()
                    Exit Sub

                End If

            Loop

            reader.Close()

            strSQL = "SELECT * FROM tblWorkstations"

            cmd = New OleDb.OleDbCommand(strSQL, objCon)
            reader = cmd.ExecuteReader
            CountWS = 0

            ' The count stops as soon as it reaches the licensed number. With 3 licensed seats and
            ' 2 rows, it reaches 2 and the insert goes ahead; with 3 rows, it reaches 3 and the
            ' process terminates.
            Do While reader.Read

                CountWS = CountWS + 1

                If CountWS >= frmMain.g_LicNumLicensedWorkstations Then
                    MsgBox("Maximum number of workstations has been reached.  Contact Contoso Software, LLC to purchase additional licenses." & vbNewLine & "The application will now close.")
                    ' Environment.Exit ends the process at once, without the normal form shutdown
                    ' that Application.Exit performs.
                    Environment.Exit(0)
                    Exit Sub
                End If

            Loop

            reader.Close()

            strInsert = "INSERT INTO tblWorkstations (" & _
                                            "WorkstationID, WorkstationName, Username) " & _
                                            "VALUES (?, ?, ?)"

            cmd = New OleDb.OleDbCommand(strInsert, objCon)
            cmd.Parameters.AddWithValue("@WorkstationID", td.Encrypt(frmMain.g_LicWorkstationID.ToString))
            cmd.Parameters.AddWithValue("@WorkstationName", td.Encrypt(My.Computer.Name))
            cmd.Parameters.AddWithValue("@Username", td.Encrypt(username))
            cmd.ExecuteNonQuery()
            objCon.Close()

        Catch ex As Exception

            ' Any failure while opening, reading or writing is only shown, so this machine is left
            ' unregistered and startup carries on.
            MsgBox(ex.Message)

        End Try

    End Sub

    Private Function GetUniqueID() As String

        GetUniqueID = ""

        Dim uniqueID As String = GetMACAddress()

        ' Trim means a MAC address made only of spaces also falls back to the computer name.
        If Trim(uniqueID) = "" Then
            uniqueID = My.Computer.Name
        End If

        GetUniqueID = uniqueID

    End Function

End Class
