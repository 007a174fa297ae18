' Renumbers a cheque in the accounts-payable cheque register shown in the grid, then carries the
' new number into the related job-cost and SHDat rows. Selecting a grid row records its current
' cheque number, checking account and vendor in the form's fields. Editing the number cell then
' checks the database for a clash in that account before UpdateCheckNo rewrites the number. The
' grid is bound to the register table shared through frmMain's dataset. The edit handler depends
' on the fields that the selection handler set for the same row.
Imports System.Data.OleDb
Imports Janus.Windows.GridEX

Public Class frmAPUtilChgChkNum
    Dim sq As String
    ''' <summary>
    ''' OldChkNo is the number the current row held when it was selected or last saved; NewChkNo is
    ''' the value just typed into the cell.
    ''' </summary>
    Dim OldChkNo, NewChkNo As Long
    Dim ChkAct As Integer
    Dim VenNo As Long

    Private Sub frmAPUtilChgChkNum_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The database is read only when the shared table is empty, so rows another form already
        ' loaded are reused as they are.
        If frmMain.CometDataSet.APCHKREG.Rows.Count = 0 Then
            daAPCHKREGAdapter.Fill(frmMain.CometDataSet.APCHKREG)
        End If
        grdEX1.SetDataBinding(frmMain.CometDataSet, "APCHKREG")
        If grdEX1.RowCount Then grdEX1.Row = 0
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        'Seek String
        'This procedure search in Grid column as you type at the specific cell chilled.
        Dim mFound As Boolean
        Dim mColKey As String = ""
        ' Only the first sort key counts, because the loop exits after one pass. If the grid is
        ' unsorted, mColKey stays empty, no case matches and mFound stays False.
        For Each sk As Janus.Windows.GridEX.GridEXSortKey In grdEX1.RootTable.SortKeys
            mColKey = sk.Column.Key
            Exit For
        Next
        ' The search runs on whichever column the grid is sorted by. Sorted by regVenNo, typing 12
        ' moves to the first row whose vendor number begins with 12.
        Select Case mColKey
            Case "regChkAct"
                mFound = grdEX1.Find(grdEX1.RootTable.Columns("regChkAct"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "regCheckNo"
                mFound = grdEX1.Find(grdEX1.RootTable.Columns("regCheckNo"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "regDate"
                mFound = grdEX1.Find(grdEX1.RootTable.Columns("regDate"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "regVenNo"
                mFound = grdEX1.Find(grdEX1.RootTable.Columns("regVenNo"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "regGross"
                mFound = grdEX1.Find(grdEX1.RootTable.Columns("regGross"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "regDiscount"
                mFound = grdEX1.Find(grdEX1.RootTable.Columns("regDiscount"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
            Case "regVoid"
                mFound = grdEX1.Find(grdEX1.RootTable.Columns("regVoid"), Janus.Windows.GridEX.ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
        End Select
        ' When nothing matches, including the unsorted case, the grid returns to its first row.
        If mFound = False AndAlso grdEX1.RowCount <> 0 Then
            grdEX1.Row = 0
        End If

    End Sub

    Private Sub grdEX1_CellUpdated(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles grdEX1.CellUpdated
        Dim sq As String
        Dim mDt As DataTable
        Dim daChkReg As OleDbDataAdapter
        If Not grdEX1.CurrentRow Is Nothing Then
            'Compare old and new check number
            NewChkNo = grdEX1.CurrentRow.Cells("regCheckNo").Value
            ' An unchanged number leaves both the database and the grid untouched.
            If OldChkNo <> NewChkNo Then
                ' Any row with the new number in the same checking account counts as a clash,
                ' whatever its vendor.
                sq = "Select * From APCHKREG Where regChkAccNo=" & ChkAct & _
                     " and regCheckNo=" & NewChkNo & " Order by regChkAccNo,regCheckNo"
                daChkReg = New OleDbDataAdapter(sq, frmMain.g_CompanyConnection)
                mDt = New DataTable
                daChkReg.Fill(mDt)
                'If Checknumber exist warn
                If mDt.Rows.Count >= 1 Then
                    MsgBox("Can't assign duplicate check numbers in the same checking account.", vbExclamation, "Change Check Number")
                    'Return the cell's original value
                    grdEX1.CurrentRow.Cells("regCheckNo").Value = OldChkNo
                    mDt.Dispose()
                    Exit Sub
                Else
                    mDt.Dispose()
                    UpdateCheckNo()
                    ' The database holds the new number now, so the shared row is no pending change
                    ' for a later save of the register.
                    CType(grdEX1.CurrentRow.DataRow, DataRowView).Row.AcceptChanges()
                    ' Later edits on this row are compared against the number the database now
                    ' holds.
                    OldChkNo = NewChkNo
                End If
                Exit Sub
            End If
            Exit Sub
        End If
    End Sub

    Private Sub grdEX1_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.CurrentCellChanged
        grdEX1.SelectCurrentCellText()
    End Sub

    Private Sub grdEX1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.SelectionChanged
        'Track old check number  and new check number
        If Not grdEX1.CurrentRow Is Nothing Then
            ' NewChkNo is cleared so no value from the previous row carries over to this one.
            NewChkNo = 0
            OldChkNo = grdEX1.CurrentRow.Cells("regCheckNo").Value
            ChkAct = grdEX1.CurrentRow.Cells("regChkAccNo").Value
            VenNo = grdEX1.CurrentRow.Cells("regVenNo").Value
        End If
    End Sub

    ''' <summary>
    ''' The three updates run in turn on one connection, opened and closed around each one, and are
    ''' not wrapped in a transaction. If a later update fails, the earlier ones stay applied.
    ''' </summary>
    Private Sub UpdateCheckNo()
        'Change Check Number
        Dim sq As String

        Using cn As New OleDbConnection(frmMain.g_CompanyConnection)
            Dim cmd, cmd2, cmd3 As OleDbCommand

            ' The register row is found by account, old number and vendor. For example, account 1,
            ' cheque 1001, vendor 25 becomes cheque 1002.
            sq = "Update APChkReg Set regCheckNo=" & NewChkNo & _
                 " Where regChkAccNo=" & ChkAct & _
                 " And regCheckNo=" & OldChkNo & _
                 " And regVenNo=" & VenNo & ""
            cmd = New OleDbCommand(sq, cn)
            cn.Open()
            cmd.CommandType = CommandType.Text
            cmd.ExecuteNonQuery()
            cn.Close()

            ' Only job-cost lines posted from AP for the same account, old number and vendor are
            ' renumbered.
            sq = "Update JCJTD Set DatChNo=" & NewChkNo & _
                 " Where DatSource= 'AP' And DatCAct=" & ChkAct & _
                 " And DatChNo=" & OldChkNo & _
                 " and DatVnNo=" & VenNo & ""
            cmd2 = New OleDbCommand(sq, cn)
            cn.Open()
            cmd2.CommandType = CommandType.Text
            cmd2.ExecuteNonQuery()
            cn.Close()

            ' SHDat keeps the reference as text, so 1234 is written as '1234'. It holds no vendor
            ' number; a cheque's lines carry the vendor's name as their comment, so that is matched.
            sq = "Update SHDat Set DatRefr= '" & NewChkNo & "' Where DatSor= 'AP' And DatRefr='" & OldChkNo & "'" & _
                 " And DatComnt=(Select VenName From APVEN Where VenNo=?)"
            cmd3 = New OleDbCommand(sq, cn)
            ' OleDb fills the ? placeholder by position, so this one parameter supplies the vendor
            ' number for the subquery.
            cmd3.Parameters.AddWithValue("?", VenNo)
            cn.Open()
            cmd3.CommandType = CommandType.Text
            cmd3.ExecuteNonQuery()
            cn.Close()
            cn.Dispose()
        End Using
    End Sub
End Class
