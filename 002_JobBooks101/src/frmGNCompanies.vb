''' <summary>
''' The company list (Open Company): opens, adds, edits, copies and backs up the companies of SHCMP.
''' It hides itself while a company form is open; those forms show it again when they close.
''' </summary>
Public Class frmGNCompanies
    Inherits System.Windows.Forms.Form

    Friend WithEvents grdCompanies As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
        .AutoGenerateColumns = False, .MultiSelect = False, .RowHeadersVisible = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect,
        .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}
    Friend WithEvents btnOpen As New Button With {.Text = "Open"}
    Friend WithEvents btnAdd As New Button With {.Text = "Add"}
    Friend WithEvents btnEdit As New Button With {.Text = "Edit"}
    Friend WithEvents btnCopy As New Button With {.Text = "Copy"}
    Friend WithEvents btnBackup As New Button With {.Text = "Backup/Restore", .Width = 100}

    Public Sub New()
        Dim pnl As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 34}
        pnl.Controls.AddRange(New Control() {btnOpen, btnAdd, btnEdit, btnCopy, btnBackup})
        grdCompanies.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = "CmpNo", .HeaderText = "Company No", .FillWeight = 30})
        grdCompanies.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = "CmpName", .HeaderText = "Company Name"})
        Controls.Add(grdCompanies)
        Controls.Add(pnl)
        Text = "Open Company"
        ClientSize = New Size(480, 300)
        StartPosition = FormStartPosition.CenterScreen
        AcceptButton = btnOpen
    End Sub

    Private Sub frmGNCompanies_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        daCompanies.Fill(frmMain.MainDataSet.SHCMP)
        daAdminUsers.Fill(frmMain.MainDataSet.SHADM)
        grdCompanies.DataSource = frmMain.MainDataSet.SHCMP
    End Sub

    Private Function SelectedCompany() As String
        If grdCompanies.CurrentRow Is Nothing Then Return ""
        Return grdCompanies.CurrentRow.Cells(0).Value.ToString
    End Function

    Private Sub btnOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpen.Click, grdCompanies.CellDoubleClick
        If SelectedCompany() = "" OrElse Not frmMain.OpenCompany(SelectedCompany()) Then Exit Sub
        Close()
        frmMain.ShowLogIn()
    End Sub

    ''' <summary>
    ''' Add and Edit use a new frmGNCompany each time (it disposes itself on closing); Edit and Copy
    ''' work on the selected company through g_CurrentCompanyNumber, and the company forms switch the
    ''' connection to the company they work on, so the company that was open is opened again after.
    ''' </summary>
    Private Sub btnCompany_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click, btnEdit.Click, btnCopy.Click, btnBackup.Click
        Dim strOpenCompany As String = frmMain.g_CmpNo
        If sender Is btnEdit Or sender Is btnCopy Then
            If SelectedCompany() = "" Then Exit Sub
            frmMain.g_CurrentCompanyNumber = SelectedCompany()
        End If
        Dim frm As Form
        Select Case True
            Case sender Is btnCopy
                frm = frmGNCopyCompany
            Case sender Is btnBackup
                frm = frmGNBackupRestore
            Case Else
                frm = New frmGNCompany With {.FormMode = CType(sender, Button).Text}
        End Select
        Visible = False
        frm.ShowDialog()
        Visible = True
        daCompanies.Fill(frmMain.MainDataSet.SHCMP)
        If strOpenCompany <> "" Then frmMain.OpenCompany(strOpenCompany)
    End Sub

End Class
