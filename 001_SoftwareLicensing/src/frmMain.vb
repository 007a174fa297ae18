Imports System.IO
Imports System.Data.OleDb

''' <summary>
''' Issues one trial key per install and keeps a running total in tblCount; a key file with a first
''' line means a key was already issued here.
''' </summary>
Public Class frmMain

    Dim sLine As String = ""
    Dim arrText As New ArrayList
    Dim iCount As Integer = 0

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim strSQL = "SELECT * FROM tblCount"
        Dim sAdp As New OleDb.OleDbDataAdapter(strSQL, My.Settings.xlic10ConnectionString & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
        Dim dTble As New DataTable

        sAdp.Fill(dTble)
        ' Expects tblCount to hold at least one row with a numeric Count. Keys can be generated
        ' while the stored count is 0, 1 or 2, so at most three in total.
        iCount = dTble.Rows(0)("Count").ToString
        sAdp.Dispose()

        'Check the trial count:

        'if > 2 then message and exit
        If iCount > 2 Then
            MsgBox("The trial period for JobBooks101 has expired. Contact" & vbCrLf & _
                   "Fabrikam Group to obtain a new license.", MsgBoxStyle.OkOnly, "Trial Expired")
            Me.Close()
            Exit Sub
        End If

        'If comsec1.ccs trial license exists then get trial license data
        If File.Exists(Application.StartupPath & "\comsec1.ccs") = True Then

            ' After this call sLine is always Nothing, so the test below depends only on the first
            ' line.
            GetTrialLicenseKey()

            'If comsec1.ccs is empty then...
            If arrText(0) = String.Empty And sLine Is Nothing Then
                'This is the scenario when there are two or less counts in the database.
                'and a trial license key has not been generated yet.
                'Default values below will be made available to the user
                txtKey.Text = String.Empty
                txtWorkstationCount.Text = 1
                txtExecutions.Value = 30
                datpkrExpDate.Value = DateAdd(DateInterval.Day, 30, Today)

            Else
                'If comsec1.ccs contains a key already,
                'display the License key on the forms and disable
                'the fields except for the key and decrypt button
                MsgBox("The Trial License Key for this application has already been generated.", _
                       MsgBoxStyle.Exclamation, "Softare Trial License")
                ' Only the first line is used; later generations append lines that are never shown
                ' here.
                txtKey.Text = arrText(0)

                'Decrypt the trial license key
                Dim sDecrypt As String = ""
                Dim strDecrypt As New TripleDES
                sDecrypt = strDecrypt.Decrypt(txtKey.Text.ToString)
                Dim aKey As Object = Split(sDecrypt, "^")

                txtCompany.Text = aKey(0)
                txtWorkstationCount.Text = aKey(1)

                txtCompany.Enabled = False
                txtWorkstationCount.Enabled = False
                btnGenerate.Enabled = False
                txtKey.Select()
                txtKey.SelectAll()
            End If

        Else
            'Create file
            Dim fs As FileStream = File.Create(Application.StartupPath & "\comsec1.ccs")
            ' Creates an empty file, so the next launch takes the read path and sees an empty
            ' first line.
            fs.Close()

            'Set default values in the form.
            txtWorkstationCount.Text = 1
            txtExecutions.Value = 30
            datpkrExpDate.Value = DateAdd(DateInterval.Day, 30, Today)

        End If
    End Sub

    Private Sub GetTrialLicenseKey()
        'Get License key: Trial
        Dim file As System.IO.StreamReader 'Read license text file

        file = New System.IO.StreamReader(Application.StartupPath & "\comsec1.ccs")

        Do
            sLine = file.ReadLine
            ' VB treats Nothing as equal to String.Empty, so the final Nothing read is also added.
            ' An empty file therefore still yields arrText(0), and the caller can index it.
            If Not sLine Is Nothing Or sLine = String.Empty Then
                arrText.Add(sLine)
            End If
        Loop Until sLine Is Nothing
        file.Close()

    End Sub

    Private Sub btnGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerate.Click

        If Trim(txtCompany.Text.ToString) = "" Then
            MsgBox("Company Name is a required field.", MsgBoxStyle.OkOnly, "Software Trial Licensing")
            Exit Sub
        ElseIf IsNumeric(txtWorkstationCount.Text.ToString) = False Then
            MsgBox("Licensed Workstations must be a numeric value.", MsgBoxStyle.OkOnly, "Software Trial Licensing")
            Exit Sub
        End If

        Dim fs As System.IO.StreamWriter
        Dim strKeyEncrypted As String

        Dim sINString As String = ""
        ' Fields are joined as company^workstations^executions^date. A ^ in the company name
        ' shifts every later field when the key is split.
        Dim strEncrypt As New TripleDES

        'Write New Licensing Text String:

        sINString = txtCompany.Text.ToString & "^" & _
                    txtWorkstationCount.Text.ToString & "^" & _
                    txtExecutions.Value & "^" & _
                    datpkrExpDate.Value

        'Encrypt data
        strKeyEncrypted = strEncrypt.Encrypt(sINString)

        'Write the data to the comsec1.ccs file in the application directory
        fs = System.IO.File.AppendText(Application.StartupPath & "\comsec1.ccs")
        ' The key file is written before the count, so a failed database update leaves a saved key
        ' that was not counted.
        fs.WriteLine(strKeyEncrypted)
        fs.Close()

        'Write Count to the database
        iCount = iCount + 1
        ' Writes the value read at load plus one, not a fresh read of the database.
        SendCountToDatabase()

        'Display Encrypted Licensing to the user
        txtKey.Text = strKeyEncrypted
        txtKey.Select()
        txtKey.SelectAll()

    End Sub

    'Code to increment count ===================================================================

    Private Sub SendCountToDatabase()
        Dim cmdUpdate As OleDbCommand
        Dim connectADONet As OleDbConnection
        Dim strSQL As String = ""

        connectADONet = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & _
                                              "Data Source=" & Application.StartupPath & "\xlic10.mdb;" & _
                                              "Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")

        connectADONet.Open()

        'Update tblCount with the current value in database + 1
        strSQL = "UPDATE tblCount SET [Count]=" & iCount

        ' No WHERE clause, so every row of tblCount gets this value.
        cmdUpdate = New OleDbCommand(strSQL, connectADONet)
        cmdUpdate.CommandType = CommandType.Text
        cmdUpdate.ExecuteNonQuery()

        connectADONet.Close()

    End Sub

    Private Sub btnDecrypt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecrypt.Click

        'Decrypting the data
        Dim sDecrypt As String = ""
        Dim strDecrypt As New TripleDES
        sDecrypt = strDecrypt.Decrypt(txtKey.Text.ToString)
        ' Needs all four fields. The date was written as text in the current culture and is
        ' converted back the same way.
        Dim aKey As Object = Split(sDecrypt, "^")

        txtCompany.Text = aKey(0)
        txtWorkstationCount.Text = aKey(1)
        txtExecutions.Value = aKey(2)
        datpkrExpDate.Value = aKey(3)

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Dispose()

    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click

        If txtKey.Text = String.Empty Then

            MsgBox("Trial License Key field is blank.  Please generate a key before copying.", MsgBoxStyle.OkOnly, "Copy License Key")
            Exit Sub
        End If

        txtKey.Copy()

    End Sub

    Private Sub btnContactUs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContactUs.Click

        Dim psi As New ProcessStartInfo
        With psi
            .FileName = "http://www.fabrikam.example/contact.html"
        End With
        Process.Start(psi)

    End Sub

End Class
