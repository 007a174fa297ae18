' Deletes every cheque register row dated in a year the user enters. The delete runs only after
' the user confirms. btnOK checks the input and asks for confirmation before ClearChkHistory runs
' the delete.
Imports System.Data.OleDb

Public Class frmAPUtilClrChkHist

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Any four characters pass this check.
        If txtYear.Text <> "" And _
           Len(Trim(txtYear.Value)) = 4 Then
            If MsgBox("Do you want to delete check records for the year " & txtYear.Text & "?", MsgBoxStyle.YesNo, "Clear Check History") = MsgBoxResult.Yes Then
                ClearChkHistory()
            End If
        Else
            MsgBox("Enter a 4 digit year.", MsgBoxStyle.Information, "Clear Check History")
        End If
    End Sub

    Private Sub ClearChkHistory()
        Dim sq As String = "Delete * From APChkReg Where Year(regDate)=?"
        Using cn As New OleDbConnection(frmMain.g_CompanyConnection)
            Dim cmd As New OleDbCommand(sq, cn)
            ' The year is passed as an integer to compare with Year(regDate).
            cmd.Parameters.AddWithValue("?", CInt(txtYear.Value))
            cn.Open()
            cmd.CommandType = CommandType.Text
            cmd.ExecuteNonQuery()
            cn.Close()
        End Using

        ' This message appears even when no rows matched the year.
        MsgBox("Check records cleared successfully.", MsgBoxStyle.Information, "Clear Check History")
    End Sub
End Class
