Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.JobBooks101.frmMain
        End Sub

    End Class

End Namespace
