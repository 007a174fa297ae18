' A dialog that copies the selected company to a new company number and year. On load it fills the
' current company's number, name and year from frmMain's selected company. On OK, ValidateForm
' must pass before CopyCompany clones the company's SHCMP row and its SHADM user rows under the
' new combined number, saves both tables and copies the company's database files. It can then run
' a script that clears balances in the new copy. The companies list form is hidden while this
' dialog is active and shown again when it closes.
#Region " Imports "

Imports JobBooks101.modGlobal
Imports JobBooks101.modGNTableAdapters
Imports JobBooks101.modGNSQLFunctions
Imports System.Data.SqlClient
Imports System.IO

#End Region

Public Class frmGNCopyCompany

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        CopyCompany()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs on every activation, so the companies form stays hidden while this dialog has focus;
    ''' FormClosing is the only place that shows it again.
    ''' </summary>
    Private Sub frmGNCopyCompany_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        frmGNCompanies.Visible = False
    End Sub

    Private Sub frmGNCopyCompany_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmGNCompanies.Visible = True
        ' The instance is disposed on close, so each copy needs a fresh form.
        Me.Dispose()
    End Sub

    Private Sub frmGNCopyCompany_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fields are cleared first, so if the current company number is not found in SHCMP every
        ' field stays blank.
        ClearFormControls(Me)
        Dim objCompanies As MainDataSet.SHCMPRow = frmMain.MainDataSet.SHCMP.FindByCmpNo(frmMain.g_CurrentCompanyNumber)

        If (Not objCompanies Is Nothing) Then
            txtCompanyNo.Text = objCompanies.CmpDBName.ToString
            txtCompanyName.Text = objCompanies.CmpName.ToString
            ' CmpNo holds the company number followed by the year, so taking off the leading
            ' number leaves the year. CInt drops a leading zero first: CmpDBName "05" becomes "5"
            ' to match the start of CmpNo.
            txtCompanyYear.Text = Mid(objCompanies.CmpNo.ToString, Len(CInt(objCompanies.CmpDBName).ToString) + 1)

            ' The new year defaults to the existing one, so often only the new number and name
            ' need typing.
            txtCompanyYear_New.Text = txtCompanyYear.Text
        End If

        txtCompanyNo_New.Focus()
        txtCompanyNo_New.Select()
    End Sub

    Private Sub CopyCompany()
        Dim objNewCompany As MainDataSet.SHCMPRow
        Dim objExistingCompany As MainDataSet.SHCMPRow
        Dim objExistingUsers As MainDataSet.SHADMRow()
        Dim objNewUser As MainDataSet.SHADMRow
        Dim strBalancesMessage As String

        If ValidateForm() = False Then
            Exit Sub
        End If

        ' The source key is rebuilt from the displayed number and year: CmpDBName "05" with year
        ' "2023" gives "052023", which CInt turns into 52023, the same form as CmpNo.
        objExistingCompany = frmMain.MainDataSet.SHCMP.FindByCmpNo(CInt(txtCompanyNo.Text & txtCompanyYear.Text))

        objNewCompany = frmMain.MainDataSet.SHCMP.NewSHCMPRow

        With objNewCompany
            ' Copying each column by name clones every setting; only the key, database name and
            ' company name are overwritten afterwards.
            For Each col As DataColumn In frmMain.MainDataSet.SHCMP.Columns
                .Item(col.ColumnName) = objExistingCompany.Item(col.ColumnName)
            Next
            .CmpNo = CInt(txtCompanyNo_New.Text & txtCompanyYear_New.Text)
            .CmpDBName = txtCompanyNo_New.Text
            .CmpName = txtCompanyName_New.Text
        End With

        ' The row is marked Added, which is what makes daCompanies.Update insert it.
        frmMain.MainDataSet.SHCMP.AddSHCMPRow(objNewCompany)

        ' Since we added a new company, we need to also add the users associated to that new company in the SHADM table.
        objExistingUsers = frmMain.MainDataSet.SHADM.Select("UsrCmpNo=" & objExistingCompany.CmpNo.ToString)

        ' Each user of the old company is cloned with only UsrCmpNo changed; a company with no
        ' users adds no rows here.
        For Each user As MainDataSet.SHADMRow In objExistingUsers
            objNewUser = frmMain.MainDataSet.SHADM.NewSHADMRow

            With objNewUser
                For Each col As DataColumn In frmMain.MainDataSet.SHADM.Columns
                    .Item(col.ColumnName) = user.Item(col.ColumnName)
                Next
                .UsrCmpNo = CInt(txtCompanyNo_New.Text & txtCompanyYear_New.Text)
            End With

            frmMain.MainDataSet.SHADM.AddSHADMRow(objNewUser)
        Next

        daCompanies.Update(frmMain.MainDataSet.SHCMP)
        daAdminUsers.Update(frmMain.MainDataSet.SHADM)

        ' Once Update has written the Added rows, AcceptChanges marks them unchanged so a later
        ' Update does not insert them again.
        frmMain.MainDataSet.SHCMP.AcceptChanges()
        frmMain.MainDataSet.SHADM.AcceptChanges()

        ' File keys are number plus year, padded to six characters when five long: "5" and "2023"
        ' give "52023", which becomes "052023" and the file C052023.mdb.
        Dim strOldCompanyDB As String = txtCompanyNo.Text + txtCompanyYear.Text

        If Len(strOldCompanyDB) = 5 Then
            strOldCompanyDB = "0" + txtCompanyNo.Text + txtCompanyYear.Text
        End If

        Dim strNewCompanyDB As String = txtCompanyNo_New.Text & txtCompanyYear_New.Text

        If Len(strNewCompanyDB) = 5 Then
            strNewCompanyDB = "0" + txtCompanyNo_New.Text + txtCompanyYear_New.Text
        End If

        ' ValidateForm has already required the C source file to exist and the C target to be
        ' absent; the CP file is copied only when the old company has one.
        If File.Exists(frmMain.g_DatabasePath + "\C" + strOldCompanyDB + ".mdb") Then
            File.Copy(frmMain.g_DatabasePath + "\C" + strOldCompanyDB + ".mdb", frmMain.g_DatabasePath + "\C" + strNewCompanyDB + ".mdb")
        End If

        If File.Exists(frmMain.g_DatabasePath + "\CP" + strOldCompanyDB + ".mdb") Then
            File.Copy(frmMain.g_DatabasePath + "\CP" + strOldCompanyDB + ".mdb", frmMain.g_DatabasePath + "\CP" + strNewCompanyDB + ".mdb")
        End If

        strBalancesMessage = "Company copied successfully and balances were {0}."

        ' Balances are cleared only after the files are copied, because the script runs against
        ' the new company's database.
        If chkClearBalances.Checked Then
            ClearBalances()
            MsgBox(String.Format(strBalancesMessage, "cleared"), MsgBoxStyle.OkOnly, "Copy Company Confirmation")
        Else
            MsgBox(String.Format(strBalancesMessage, "not cleared"), MsgBoxStyle.OkOnly, "Copy Company Confirmation")
        End If

        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ClearBalances()
        ' Change company connection since we are not going to clear balances on the CURRENT company but on the the newly company.
        modGlobal.ChangeCompanyConnection(modGlobal.GetCompanyDB(txtCompanyNo_New.Text + txtCompanyYear_New.Text))
        Try
            ' The Finally block restores the connection even when the script throws.
            ExecuteSQLFile(Application.StartupPath & "\DBScripts\ClearBalances.sql", frmMain.g_CompanyConnection)
        Finally
            ' Point the connection back at the current company, which is the one copied from.
            modGlobal.ChangeCompanyConnection(modGlobal.GetCompanyDB(txtCompanyNo.Text + txtCompanyYear.Text))
        End Try
    End Sub

    Private Function ValidateForm() As Boolean
        ' Every field is checked instead of stopping at the first failure, so all error marks show
        ' at once.
        Dim blnIsValid As Boolean = True
        Dim strCopyFromCompanyDB As String
        Dim sCopyToCompanyDB As String

        If Not IsNumeric(txtCompanyNo_New.Text) Then
            blnIsValid = False
            ErrorProvider1.SetError(txtCompanyNo_New, "Company No. must be a valid numeric value.")
        End If

        If IsBlank(txtCompanyName_New.Text) Then
            blnIsValid = False
            ErrorProvider1.SetError(txtCompanyName_New, "Company Name is required.")
        End If

        If Not IsNumeric(txtCompanyYear_New.Text) Then
            blnIsValid = False
            ErrorProvider1.SetError(txtCompanyYear_New, "Company Year must be a valid numeric value.")
        End If

        ' The file checks run only once all inputs are valid, since the file names are built from
        ' the number and year text.
        If blnIsValid Then
            strCopyFromCompanyDB = txtCompanyNo.Text + txtCompanyYear.Text

            If Len(strCopyFromCompanyDB) = 5 Then
                strCopyFromCompanyDB = "0" + txtCompanyNo.Text + txtCompanyYear.Text
            End If

            sCopyToCompanyDB = txtCompanyNo_New.Text + txtCompanyYear_New.Text

            If Len(sCopyToCompanyDB) = 5 Then
                sCopyToCompanyDB = "0" + txtCompanyNo_New.Text + txtCompanyYear_New.Text
            End If

            If Not File.Exists(frmMain.g_DatabasePath + "\C" + strCopyFromCompanyDB + ".mdb") Then
                blnIsValid = False
                ErrorProvider1.SetError(txtCompanyNo, "Database to copy from does not exist.")
            End If

            ' Refusing an existing target keeps the copy from landing on another company's
            ' database.
            If File.Exists(frmMain.g_DatabasePath + "\C" + sCopyToCompanyDB + ".mdb") Then
                blnIsValid = False
                ErrorProvider1.SetError(txtCompanyNo_New, "Database to copy to already exists.")
            End If
        End If

        Return blnIsValid
    End Function

    Private Sub picCompLookup_Click(ByVal sender As System.Object, ByVal e As EventArgs)

    End Sub


End Class
