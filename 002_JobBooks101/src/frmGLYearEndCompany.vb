''' <summary>
''' A form whose only handler, for a label click, does nothing.
''' </summary>
Public Class frmGLYearEndCompany

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
