''' <summary>
''' A print preview whose Print button first asks for the printer (PrintDialog) and then prints the
''' document there. When called from check printing, the copies default to the company's number of
''' A/P check copies.
''' </summary>
Public Class PrintPreviewDialogWithPrinterPrompt
    Inherits PrintPreviewDialog

    Public bFormFunctionCalledFrom As String = ""
    Private WithEvents tbPrint As ToolBar
    Private btnPrompt As New ToolBarButton("Print...")

    Public Sub New()
        ' The preview's own print button is hidden and a prompting one put in its place. The
        ' framework builds the tool bar either as a ToolStrip or as a ToolBar.
        For Each ctl As Control In Controls
            If TypeOf ctl Is ToolStrip Then
                Dim ts As ToolStrip = CType(ctl, ToolStrip)
                ts.Items(0).Visible = False
                ts.Items.Insert(0, New ToolStripButton("Print...", ts.Items(0).Image, AddressOf PrintWithPrompt))
            ElseIf TypeOf ctl Is ToolBar Then
                tbPrint = CType(ctl, ToolBar)
                tbPrint.Buttons(0).Visible = False
                tbPrint.Buttons.Add(btnPrompt)
            End If
        Next
    End Sub

    Private Sub tbPrint_ButtonClick(ByVal sender As Object, ByVal e As ToolBarButtonClickEventArgs) Handles tbPrint.ButtonClick
        If e.Button Is btnPrompt Then PrintWithPrompt(sender, e)
    End Sub

    Private Sub PrintWithPrompt(ByVal sender As Object, ByVal e As EventArgs)
        Dim dlgPrinter As New PrintDialog
        dlgPrinter.UseEXDialog = True
        dlgPrinter.Document = Me.Document
        If bFormFunctionCalledFrom = "frmAPChks_PrintChecks" AndAlso Val(GetDBValue(frmMain.g_CmpDataRow, "CmpCopiesOfAPChk")) > 0 Then
            Me.Document.PrinterSettings.Copies = CShort(Val(GetDBValue(frmMain.g_CmpDataRow, "CmpCopiesOfAPChk")))
        End If
        If dlgPrinter.ShowDialog() = DialogResult.OK Then
            Me.Document.Print()
            Me.Close()
        End If
    End Sub

End Class
