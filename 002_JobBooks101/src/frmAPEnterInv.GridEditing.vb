' Controls how the invoice grid is edited and closes the form: for "Manual Check" invoices the
' Gen. Liab. and Retainage cells cannot be edited, and typing + in the grid accepts the entries.
Imports System.Data.OleDb
Partial Public Class frmAPEnterInv
    Inherits System.Windows.Forms.Form

    Private Sub GrdEX1_EditingCell(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.EditingCellEventArgs) Handles grdEX1.EditingCell

        'If invoice is manual then cannot change GL
        If (cboInvType.Text = "Manual Check" And (grdEX1.CurrentColumn.Caption = "Gen. Liab.")) Then e.Cancel = True
        ' Retainage is locked by the same rule, and the check matches the caption text, so
        ' renaming either caption lifts its lock.
        If (cboInvType.Text = "Manual Check" And (grdEX1.CurrentColumn.Caption = "Retainage")) Then e.Cancel = True

    End Sub

    Private Sub grdEX1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles grdEX1.KeyPress
        If e.KeyChar = "+" Then
            AcceptEntries()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
