Partial Public Class frmGLChartOfAcctsDetail
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents UiTab1 As Janus.Windows.UI.Tab.UITab
    Friend WithEvents UiTabPage1 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents lblAccount As System.Windows.Forms.Label
    Friend WithEvents lblBal13 As System.Windows.Forms.Label
    Friend WithEvents lblBalAccount As System.Windows.Forms.Label
    Friend WithEvents lblBalBalance As System.Windows.Forms.Label
    Friend WithEvents lblBalBeginning As System.Windows.Forms.Label
    Friend WithEvents lblDesc As System.Windows.Forms.Label
    Friend WithEvents lblGroup As System.Windows.Forms.Label
    Friend WithEvents lblOption As System.Windows.Forms.Label
    Friend WithEvents lblPrior13 As System.Windows.Forms.Label
    Friend WithEvents lblType As System.Windows.Forms.Label

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's Dispose run even when disposing the component
        ' container throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the account: a new SHACT row in Add mode, the loaded one in Edit mode. Balances,
    ''' prior year and budget come from the three amount pages (period 13 last).
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim dr As CometDatabaseDataSet.SHACTRow
        ' The wait cursor is set back to Default on each of the three ways out of this handler:
        ' failed validation, a failed save and success.
        Me.Cursor = Cursors.WaitCursor
        If Not ValidateForm() Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        ' Any mode other than "Add" edits the row already in SHACT with this account key. A new
        ' row stays detached from the table until AddSHACTRow runs inside the Try, so a failed
        ' validation leaves the table untouched.
        If FormMode = "Add" Then
            dr = frmMain.CometDataSet.SHACT.NewSHACTRow
            ' The key is written only for a new row; in edit mode the existing ActAcct is kept.
            dr.ActAcct = txtAccount.Text
        Else
            dr = frmMain.CometDataSet.SHACT.FindByActAcct(txtAccount.Text)
        End If
        dr.ActDesc = txtDesc.Text
        dr.ActType = cboType.SelectedValue
        dr.ActGroup = cboGroup.SelectedValue
        dr.ActOpt = cboOption.SelectedValue
        dr.ActBeg = txtBalBeginning.Value
        ' Entry i - 1 gives the control suffix for period i. For example, i = 1 reads txtBalJan
        ' into ActBaln1, and i = 13 reads txtBalPer13 into ActBaln13.
        Dim sMonths() As String = {"Jan", "Feb", "Mar", "Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec", "Per13"}
        For i As Integer = 1 To 13
            ' Find searches nested containers such as the tab pages. Index (0) requires each named
            ' NumericEditBox to exist.
            dr("ActBaln" & i) = CType(Controls.Find("txtBal" & sMonths(i - 1), True)(0), Janus.Windows.GridEX.EditControls.NumericEditBox).Value
            dr("ActPrior" & i) = CType(Controls.Find("txtPrior" & sMonths(i - 1), True)(0), Janus.Windows.GridEX.EditControls.NumericEditBox).Value
            dr("ActBugt" & i) = CType(Controls.Find("txtBud" & sMonths(i - 1), True)(0), Janus.Windows.GridEX.EditControls.NumericEditBox).Value
        Next
        Try
            If FormMode = "Add" Then frmMain.CometDataSet.SHACT.AddSHACTRow(dr)
            ' Update sends every pending change in the whole SHACT table. AcceptChanges then marks
            ' the rows unchanged so they are not sent again.
            daSHACTAdapter.Update(frmMain.CometDataSet.SHACT)
            frmMain.CometDataSet.SHACT.AcceptChanges()
        Catch ex As Exception
            ' The form stays open with its entries intact, so the user can correct them and press
            ' OK again.
            MsgBox("Saving G/L Account failed with error: " & ex.Message, MsgBoxStyle.OkOnly, Me.Text)
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try
        Me.Cursor = Cursors.Default
        ' Setting DialogResult to OK tells the caller of ShowDialog that the account was saved.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Function ValidateForm() As Boolean
        ' The result starts True and is only ever set False. All checks run, so every invalid
        ' field is marked at once.
        ValidateForm = True
        ErrorProvider1.Clear()
        If FormMode = "Add" Then
            ' Thirteen characters is the length of the 000-000-00000 form that LostFocus produces:
            ' 3 + 1 + 3 + 1 + 5.
            If Len(txtAccount.Text) <> 13 Then
                ValidateForm = False
                ErrorProvider1.SetError(txtAccount, "Account is required.")
            ElseIf Not frmMain.CometDataSet.SHACT.FindByActAcct(txtAccount.Text) Is Nothing Then
                ValidateForm = False
                ErrorProvider1.SetError(txtAccount, "Account already exists.")
            End If
        End If
        ' The description is required in both modes, unlike the account checks above.
        If IsBlank(txtDesc.Text) Then
            ValidateForm = False
            ErrorProvider1.SetError(txtDesc, "Description is required.")
        End If
    End Function

    Private Sub txtAccount_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAccount.GotFocus, txtAccount.DoubleClick
        ' Selecting all on focus or double-click lets new typing replace the whole account.
        txtAccount.SelectAll()
    End Sub

    Private Sub txtAccount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAccount.KeyPress
        ' Only digits and control keys such as Backspace get through.
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Puts the account in 000-000-00000 form and, when adding, flags one that already exists.
    ''' </summary>
    Private Sub txtAccount_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAccount.LostFocus
        ' Only a non-empty account in Add mode is formatted and checked. When the account is
        ' unique, the error is cleared, removing any earlier "already exists" mark.
        If txtAccount.Text <> String.Empty And FormMode = "Add" Then
            txtAccount.Text = FormatAccountNumber(txtAccount.Text)
            If Not frmMain.CometDataSet.SHACT.FindByActAcct(txtAccount.Text) Is Nothing Then
                ErrorProvider1.SetError(txtAccount, "Account already exists.")
            Else
                ErrorProvider1.SetError(txtAccount, String.Empty)
            End If
        End If
    End Sub

End Class
