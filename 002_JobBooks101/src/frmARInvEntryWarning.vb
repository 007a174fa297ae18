''' <summary>
''' Warning dialog with two exits: Add just closes it, while Post asks for confirmation and, on Yes,
''' opens the invoice print/post form before closing.
''' </summary>
Public Class frmARInvEntryWarning

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPost.Click
        Me.Cursor = Cursors.WaitCursor
        'PERFORM process to print reports and/or post A/R Invoices
        If MsgBox("Do you want to print and/or post invoices?", MsgBoxStyle.YesNo, "Print/Post Entries Confirmation") = MsgBoxResult.Yes Then
            ' ShowDialog blocks until that form closes, so this dialog and its wait cursor stay
            ' until then.
            frmARInvPrintPost.ShowDialog()
        End If
        Me.Cursor = Cursors.Default
        Me.Close()
        Me.Dispose()
    End Sub
End Class
