Public Class frmARUtilClearCatg

    Private Sub frmARUtilClearCatg_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' set cursor, display cursor
        Me.Cursor = Cursors.WaitCursor

        ' open cod tables
        If frmMain.CometDataSet.ArBillCod.Rows.Count = 0 Then
            ' Fill only when the shared table is empty, so rows already loaded elsewhere, and any
            ' pending edits, are kept.
            daARBILLCODEAdapter.Fill(frmMain.CometDataSet.ArBillCod)
        End If

        ' clear option buttons
        rdoMTD.Checked = False
        ' Neither option starts selected, so the user must choose explicitly; OK refuses to run
        ' until one is checked.
        rdoYTD.Checked = False

        ' default cursor
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub frmARUtilClearCatg_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        ' release object variables
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Zeroes the chosen running total of every billing category, then saves and confirms.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' set cursor, display cursor
        Me.Cursor = Cursors.WaitCursor

        ' verify option entered
        If Not rdoMTD.Checked And Not rdoYTD.Checked Then

            ' display error message
            Dim msgButton As Integer = MsgBox("Please select one of the options.", vbCritical, "Clear Category Balances")

            ' default cursor
            Me.Cursor = Cursors.Default

            ' exit
            Exit Sub

        End If

        ' clear amount(s)
        If rdoMTD.Checked Then
            ' clear mtd
            Dim rowArbillcod As CometDatabaseDataSet.ArBillCodRow
            ' Rows are zeroed in the shared table on frmMain before the save, so if the update
            ' fails the table's unsaved changes are rejected.
            For Each rowArbillcod In frmMain.CometDataSet.ArBillCod
                rowArbillcod.BillCodMtdAmt = 0
            Next
        End If
        ' Separate test rather than ElseIf; both buttons share one group, so only one of them can
        ' be checked.
        If rdoYTD.Checked Then
            ' clear ytd
            Dim rowArbillcod As CometDatabaseDataSet.ArBillCodRow
            For Each rowArbillcod In frmMain.CometDataSet.ArBillCod
                rowArbillcod.BillCodYtdAmt = 0
            Next
        End If

        ' update cod table
        Try
            ' update database
            daARBILLCODEAdapter.Update(frmMain.CometDataSet.ArBillCod)
            ' accept changes
            frmMain.CometDataSet.ArBillCod.AcceptChanges()

            ' default cursor
            Me.Cursor = Cursors.Default

            ' display message
            If rdoMTD.Checked Then
                ' clear mtd
                Dim msgButton As Integer = MsgBox("Month-to-Date amounts successfully cleared.", vbInformation, "Clear Category Balances")
            Else
                ' clear ytd
                Dim msgButton As Integer = MsgBox("Year-to-Date amounts successfully cleared.", vbInformation, "Clear Category Balances")
            End If

        Catch ex As Exception
            ' discard unsaved changes
            frmMain.CometDataSet.ArBillCod.RejectChanges()
            ' display error message
            Dim msgButton As Integer = MsgBox("Update to database failed with error: " & ex.Message, , "Clear Category Balances")
        End Try

        ' default cursor
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        ' close
        Me.Close()

    End Sub

End Class
