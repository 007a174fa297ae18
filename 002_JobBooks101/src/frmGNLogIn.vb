''' <summary>
''' Log-in to the open company (user ID and password), checked by frmMain.LogIn.
''' </summary>
Public Class frmGNLogIn
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtUserID As New TextBox With {.Location = New Point(90, 12), .Width = 150}
    Friend WithEvents txtPassword As New TextBox With {.Location = New Point(90, 40), .Width = 150, .PasswordChar = "*"c}
    Friend WithEvents btnOK As New Button With {.Text = "OK", .Location = New Point(84, 72)}
    ''' <summary>
    ''' Cancel closes the dialog through its DialogResult alone; btnOK has none, so OK closes the
    ''' dialog only when the click handler sets it.
    ''' </summary>
    Friend WithEvents btnCancel As New Button With {.Text = "Cancel", .Location = New Point(165, 72), .DialogResult = DialogResult.Cancel}

    Public Sub New()
        Controls.AddRange(New Control() {New Label With {.Text = "User ID", .Location = New Point(12, 15), .AutoSize = True}, txtUserID,
                                         New Label With {.Text = "Password", .Location = New Point(12, 43), .AutoSize = True}, txtPassword, btnOK, btnCancel})
        Text = "Log In"
        ClientSize = New Size(252, 106)
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterScreen
        MaximizeBox = False
        MinimizeBox = False
        ' Enter runs the same credential check as clicking OK, and Esc acts as btnCancel.
        AcceptButton = btnOK
        CancelButton = btnCancel
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Setting DialogResult closes a dialog shown with ShowDialog; after a failed check it is
        ' left unset, so the form stays open for another try.
        If frmMain.LogIn(txtUserID.Text, txtPassword.Text) Then
            DialogResult = DialogResult.OK
        Else
            MsgBox("Invalid user ID or password.", MsgBoxStyle.Exclamation, "Log In")
        End If
    End Sub

End Class
