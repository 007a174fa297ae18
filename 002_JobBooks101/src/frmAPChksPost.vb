''' <summary>
''' Validation dialog for checks printed on frmAPChks, to be run before they are posted. Load copies
''' frmAPChks.PrintedChecks into the grid and checks every row. OK walks the rows in grid order,
''' keeping a running check number that starts at frmAPChks.txtChkNo. For each row it rejects a
''' check number shared with another vendor. It also looks up that row's number, and any skipped
''' numbers before it, in the APCHKREG register for the account in frmAPChks.txtChkAct. The form
''' closes with DialogResult OK only if no conflict is found.
''' </summary>
Public Class frmAPChksPost

    Private Sub frmAPChksPost_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each ArrayList in PrintedChecks supplies the cell values of one grid row.
        grdEX1.ClearItems()

        For Each sngChk As ArrayList In frmAPChks.PrintedChecks
            grdEX1.AddItem(sngChk.ToArray)
        Next

        Dim grdExRow As Janus.Windows.GridEX.GridEXRow

        ' Rows start checked, so every printed check is selected by default.
        For Each grdExRow In grdEX1.GetRows
            grdExRow.BeginEdit()
            grdExRow.IsChecked = True
            grdExRow.EndEdit()
        Next
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim grdExRow As Janus.Windows.GridEX.GridEXRow
        ' Running expected number. It advances one past each row, so a gap before a row's CheckNo
        ' marks overflow numbers that were consumed.
        Dim CheckNo As Integer = frmAPChks.txtChkNo.Value
        Dim sngRow As CometDatabaseDataSet.APCHKREGRow()

        'Increment check number if grid is sorted to post by vendor order or boot order
        For Each grdExRow In grdEX1.GetRows

            ' Each row is compared with every row. Rows with the same VendorNo may share a
            ' CheckNo, but a match across different vendors cancels and closes at once, with no
            ' option to continue.
            For Each grdActiveRow As Janus.Windows.GridEX.GridEXRow In grdEX1.GetRows
                If Not grdExRow.Cells("VendorNo").Value = grdActiveRow.Cells("VendorNo").Value Then
                    If grdExRow.Cells("CheckNo").Value = grdActiveRow.Cells("CheckNo").Value Then
                        MsgBox("Error:  Duplicate check number used.  Please correct before continuing.", MsgBoxStyle.Critical, "Validation Error")
                        Me.DialogResult = Windows.Forms.DialogResult.Cancel
                        Me.Close()
                        Exit Sub
                    End If
                End If
            Next

            'Add-on code for validating entry of multiple checks number for
            'overflow situation

            Do While CheckNo < grdExRow.Cells("CheckNo").Value
                ' Skipped numbers are looked up one by one in the register. For example, with a
                ' running number of 100 and a row CheckNo of 102, the numbers 100 and 101 are
                ' checked here, 102 is checked below, and the running number ends at 103.
                sngRow = frmMain.CometDataSet.APCHKREG.Select("regCHKAccNo = " & frmAPChks.txtChkAct.Value.ToString & " AND regCheckNo = " & CheckNo.ToString)
                If sngRow.Length > 0 Then
                    If MsgBox("Error: Check Number '" & CheckNo.ToString & "' for overflow check has already been used.  " & _
                              "Posting routine will be cancelled. Do you wish to continue validating for further errors?", _
                              MsgBoxStyle.YesNo, "Validation Question") = MsgBoxResult.No Then
                        Me.DialogResult = Windows.Forms.DialogResult.Cancel
                        Me.Close()
                        Exit Sub
                    Else
                        ' Choosing Yes keeps validating, but the result stays Cancel, so the final
                        ' step cannot turn it into OK.
                        Me.DialogResult = Windows.Forms.DialogResult.Cancel
                    End If
                End If
                CheckNo += 1
            Loop

            'End code added for multiple overflow check validation

            sngRow = frmMain.CometDataSet.APCHKREG.Select("regCHKAccNo = " & frmAPChks.txtChkAct.Value.ToString & " AND regCheckNo = " & grdExRow.Cells("CheckNo").Value.ToString)
            ' The row's own number must not already exist in the register for this account.
            If sngRow.Length > 0 Then
                If MsgBox("Error: Check Number '" & grdExRow.Cells("CheckNo").Value.ToString & "' has already been used.  " & _
                          "Posting routine will be cancelled. Do you wish to continue validating for further errors?", _
                          MsgBoxStyle.YesNo, "Validation Question") = MsgBoxResult.No Then
                    Me.DialogResult = Windows.Forms.DialogResult.Cancel
                    Me.Close()
                    Exit Sub
                Else
                    Me.DialogResult = Windows.Forms.DialogResult.Cancel
                End If
            End If

            CheckNo += 1
        Next
        ' OK is set only when no conflict set Cancel during the loop.
        If Not Me.DialogResult = Windows.Forms.DialogResult.Cancel Then Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click
        Dim grdExRow As Janus.Windows.GridEX.GridEXRow
        ' Only the checked flag changes. The OK validation walks every row whatever this state is.
        For Each grdExRow In grdEX1.GetRows
            grdExRow.BeginEdit()
            grdExRow.IsChecked = True
            grdExRow.EndEdit()
        Next
    End Sub

    Private Sub btnUnselectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnselectAll.Click
        Dim grdExRow As Janus.Windows.GridEX.GridEXRow
        For Each grdExRow In grdEX1.GetRows
            grdExRow.BeginEdit()
            grdExRow.IsChecked = False
            grdExRow.EndEdit()
        Next
    End Sub

End Class
