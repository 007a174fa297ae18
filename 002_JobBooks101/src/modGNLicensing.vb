' Reads, checks and stores an encrypted license string made of four caret-separated fields:
' company name, workstation count, run count and expiration date. SetLicDBPath must run first,
' because every database call here uses frmMain.g_LicDBPath. SetLicenseKey checks a decrypted key,
' writes the still-encrypted value to tblLicense, and reloads it into the frmMain globals through
' LoadLicenseInfo. SubtractLicRun rebuilds the string from those globals with one fewer run and
' writes it back.
Option Explicit On 
Option Strict Off
Imports System.Data.OleDb

Module modGNLicensing

    Public Sub SetLicDBPath()
        Dim strDBPath As String = frmMain.g_CompanyConnection

        'If the company database is in the same directory as the license database
        If InStr(strDBPath, "|DataDirectory|", CompareMethod.Binary) > 0 Then
            frmMain.g_LicDBPath = Application.StartupPath & "\xlic10.mdb"
        Else
            frmMain.g_LicDBPath = frmMain.g_DatabasePath & "\xlic10.mdb"
        End If
    End Sub

    Public Sub LoadLicenseInfo()

        Try

            Dim strSQL As String = ""
            Dim oConn As OleDbConnection
            oConn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & frmMain.g_LicDBPath & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            oConn.Open()

            strSQL = "SELECT License FROM tblLicense"
            Dim cmd As New OleDbCommand(strSQL, oConn)
            Dim odr As OleDbDataReader = cmd.ExecuteReader()
            Dim oTripleDES As New TripleDES

            ' Every row is read and each one overwrites the globals, so the last row wins. If a
            ' field is missing or fails CInt or CDate, the message is shown. The globals assigned
            ' before the failing field keep their new values.
            While odr.Read
                Dim strLicenseInfo As String = oTripleDES.Decrypt(odr("License").ToString)
                Dim sLicInfo() As String = Split(strLicenseInfo, "^")

                Try
                    frmMain.g_LicCompanyName = sLicInfo(0)
                    frmMain.g_LicNumLicensedWorkstations = CInt(sLicInfo(1))
                    frmMain.g_LicNumberRuns = CInt(sLicInfo(2))
                    frmMain.g_LicExpirationDate = CDate(sLicInfo(3))

                Catch Ex As Exception
                    MsgBox("No license information on file.")
                End Try
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    Public Function SetLicenseKey(ByVal strLicenseValue As String) As Boolean

        Dim strDecryptedValue As String
        Dim Decrpyter As New TripleDES
        Dim sDecryptedValue() As String

        strDecryptedValue = Decrpyter.Decrypt(strLicenseValue)

        'Check license to see if it's a valid key
        If InStr(strDecryptedValue, "^", CompareMethod.Text) <= 0 Or InStr(strDecryptedValue, "^", CompareMethod.Text) >= Len(strDecryptedValue) Then
            MsgBox("You have entered an invalid key.  Please check the key again or call for assistance", MsgBoxStyle.OkOnly, "Enter License Key")
            Return False
        Else
            sDecryptedValue = Split(strDecryptedValue, "^")
            ' Because And is used, a non-numeric second field is rejected only when there are
            ' exactly four fields.
            If IsNumeric(sDecryptedValue(1)) = False And sDecryptedValue.Length = 4 Then
                MsgBox("You have entered an invalid key.  Please check the key again or call for assistance", MsgBoxStyle.OkOnly, "Enter License Key")
                Return False
            End If
        End If

        'Send license key to main database
        SendKeyToDatabase(strLicenseValue)

        'Load up the license information
        LoadLicenseInfo()

        Return True

    End Function

    Private Sub SendKeyToDatabase(ByVal strToDecrypt As String)

        Dim strSQL As String = ""
        Dim oConn As OleDbConnection
        Dim cmd As OleDbCommand

        oConn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & frmMain.g_LicDBPath & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
        oConn.Open()
        strSQL = "UPDATE tblLicense SET License = ?"
        cmd = New OleDbCommand(strSQL, oConn)
        cmd.CommandType = CommandType.Text
        ' OleDb binds ? markers by position, so the parameter name is not matched. With no WHERE
        ' clause, every row of tblLicense gets the value.
        cmd.Parameters.AddWithValue("@License", strToDecrypt)
        cmd.ExecuteNonQuery()
        oConn.Close()

    End Sub

    Public Sub SubtractLicRun()

        Dim oTripleDES As New TripleDES
        ' Only the stored string changes here. g_LicNumberRuns in memory keeps its old value until
        ' LoadLicenseInfo runs again.
        SendKeyToDatabase(oTripleDES.Encrypt(frmMain.g_LicCompanyName & "^" & frmMain.g_LicNumLicensedWorkstations.ToString & "^" & (frmMain.g_LicNumberRuns - 1).ToString & "^" & frmMain.g_LicExpirationDate.ToString))

    End Sub
End Module
