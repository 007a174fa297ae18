' A form that sets stored account amounts in the SHACT table to zero, either across all thirteen
' periods or for one chosen period. The user picks current balances, prior-year amounts or
' budgets, then picks a period in cboPeriod. Load fills the shared SHACT table in
' frmMain.CometDataSet, and the OK handler checks that copy before doing anything. The handler
' then builds one UPDATE statement, runs it against the company connection, and refills the table
' so other screens see the zeros.
Imports System.Data.OleDb


Public Class frmGLClearAcctAmts

    Private Sub frmGLClearAcctAmts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The table is filled here so the record count checked in btnOK_Click reflects the current
        ' database. Selecting index 0 defaults the form to the option that clears every period.
        modGNTableAdapters.daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
        Me.cboPeriod.SelectedIndex = 0
        Me.cboPeriod.Focus()
        Me.cboPeriod.Select()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Dim sCMAcctAmts As String = ""

        ' The count comes from the in-memory table filled on Load and after each clear, not from a
        ' fresh database query.
        If frmMain.CometDataSet.SHACT.Count > 0 Then

            ' After any branch runs, the SHACT table is refilled inside this Yes block. That
            ' refill happens even when no option button is checked and no UPDATE was sent.
            If MsgBox("Clearing your Account Amounts will cause these values on your Financial Statements to be zero. This procedure cannot be undone. Do you want to continue?", MsgBoxStyle.YesNo, "Clear Account Amounts") = MsgBoxResult.Yes Then

                'if user wants to completely clear the account amounts for the last 12 months or a single month
                If btnCurrBals.Checked Then
                    ' Index 0 clears ActBeg plus ActBaln1 to ActBaln13, and index 1 clears only
                    ' ActBeg. Any higher index maps to a single period column by subtracting one.
                    Select Case cboPeriod.SelectedIndex
                        Case 0
                            ' The statement has no WHERE clause, so it zeroes these columns on
                            ' every row of SHACT.
                            sCMAcctAmts = "Update SHACT Set ActBeg=0,ActBaln1=0,ActBaln2=0,ActBaln3=0,ActBaln4=0,ActBaln5=0,ActBaln6=0,ActBaln7=0,ActBaln8=0,ActBaln9=0,ActBaln10=0,ActBaln11=0,ActBaln12=0,ActBaln13=0"
                        Case 1
                            sCMAcctAmts = "Update SHACT Set ActBeg = 0"
                        Case Else
                            ' For example, SelectedIndex 5 produces "Update SHACT Set ActBaln4 =
                            ' 0".
                            sCMAcctAmts = "Update SHACT Set ActBaln" & cboPeriod.SelectedIndex - 1 & " = 0"
                    End Select

                    ' Each branch opens its own connection from frmMain.g_CompanyConnection. The
                    ' Using block disposes it even if ExecuteNonQuery throws, in which case the
                    ' success message is skipped.
                    Using oleCmd As New OleDbConnection(frmMain.g_CompanyConnection)
                        Dim myCMAcctAmts As New OleDbCommand(sCMAcctAmts, oleCmd)

                        oleCmd.Open()
                        myCMAcctAmts.CommandType = CommandType.Text
                        myCMAcctAmts.ExecuteNonQuery()
                        oleCmd.Close()
                        oleCmd.Dispose()
                    End Using
                    MsgBox("Balances Cleared Successfully", MsgBoxStyle.Information, "Clear Account Amounts")

                    'if user wants to completely clear the prior year amounts for the last 12 months or a single month
                ElseIf btnPriorYr.Checked Then
                    ' This uses the same index mapping as the balance branch, but with the
                    ' ActPrior columns, so index 3 clears ActPrior2.
                    Select Case cboPeriod.SelectedIndex
                        Case 0
                            sCMAcctAmts = "Update SHACT Set ActPrior1=0,ActPrior2=0,ActPrior3=0,ActPrior4=0,ActPrior5=0,ActPrior6=0,ActPrior7=0,ActPrior8=0,ActPrior9=0,ActPrior10=0,ActPrior11=0,ActPrior12=0,ActPrior13=0"
                        Case 1
                            ' There is no prior-year counterpart to ActBeg. Exit Sub leaves before
                            ' any statement runs or the table is refilled.
                            MsgBox("Prior year amounts have no beginning balance to clear.", MsgBoxStyle.OkOnly, "Clear Account Amounts")
                            Me.Cursor = Cursors.Default
                            Exit Sub
                        Case Else
                            sCMAcctAmts = "Update SHACT Set ActPrior" & cboPeriod.SelectedIndex - 1 & " = 0"
                    End Select

                    Using oleCmd As New OleDbConnection(frmMain.g_CompanyConnection)
                        Dim myCMAcctAmts As New OleDbCommand(sCMAcctAmts, oleCmd)

                        oleCmd.Open()
                        myCMAcctAmts.CommandType = CommandType.Text
                        myCMAcctAmts.ExecuteNonQuery()
                        oleCmd.Close()
                        oleCmd.Dispose()
                    End Using
                    MsgBox("Balances Cleared Successfully", MsgBoxStyle.Information, "Clear Account Amounts")

                    'if user wants to completely clear the budget amounts for the last 12 months or a single month
                ElseIf btnBudgets.Checked Then
                    ' This uses the same mapping again with the ActBugt columns. Index 0 clears
                    ' ActBugt1 through ActBugt13.
                    Select Case cboPeriod.SelectedIndex
                        Case 0
                            sCMAcctAmts = "Update SHACT Set ActBugt1=0,ActBugt2=0,ActBugt3=0,ActBugt4=0,ActBugt5=0,ActBugt6=0,ActBugt7=0,ActBugt8=0,ActBugt9=0,ActBugt10=0,ActBugt11=0,ActBugt12=0,ActBugt13=0"
                        Case 1
                            ' As with prior-year amounts, choosing the beginning-balance entry for
                            ' budgets stops here without touching the database.
                            MsgBox("Budget amounts have no beginning balance to clear.", MsgBoxStyle.OkOnly, "Clear Account Amounts")
                            Me.Cursor = Cursors.Default
                            Exit Sub
                        Case Else
                            sCMAcctAmts = "Update SHACT Set ActBugt" & cboPeriod.SelectedIndex - 1 & " = 0"
                    End Select

                    Using oleCmd As New OleDbConnection(frmMain.g_CompanyConnection)
                        Dim myCMAcctAmts As New OleDbCommand(sCMAcctAmts, oleCmd)

                        oleCmd.Open()
                        myCMAcctAmts.CommandType = CommandType.Text
                        myCMAcctAmts.ExecuteNonQuery()
                        oleCmd.Close()
                        oleCmd.Dispose()
                    End Using
                    MsgBox("Balances Cleared Successfully", MsgBoxStyle.Information, "Clear Account Amounts")
                End If

                'reload information just cleared with the new updated account amounts
                modGNTableAdapters.daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
            End If  'end if user confirms

        Else
            ' An empty chart of accounts ends the handler before the confirmation prompt, so
            ' nothing is updated.
            MsgBox("There are currently no records in the Chart of Accounts.", MsgBoxStyle.OkOnly, "Copy Department")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closing the form this way sends no UPDATE, leaving all amounts unchanged.
        Me.Close()
    End Sub
End Class
