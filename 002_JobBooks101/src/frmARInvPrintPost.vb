''' <summary>
''' Dialog form whose two handlers set DialogResult to OK or Cancel and then close it, letting the
''' caller see which choice ended it.
''' </summary>
Public Class frmARInvPrintPost

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
