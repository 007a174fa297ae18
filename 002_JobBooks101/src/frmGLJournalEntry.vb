''' <summary>
''' Lets a user key general-ledger journal entries for one source code into a grid bound to the
''' shared GLDATTEMP table, check and save them there, and later post the unposted rows into account
''' balances (SHACT) and the SHDAT and BRDeposits tables. The source must be set first:
''' txtSource_LostFocus (or LoadYearEndJournal) calls LoadGrid, which refills GLDATTEMP and filters
''' the grid to that source and, except for user "ADMN3", to the user's own rows. Saving always goes
''' AcceptEntries, then AcceptRoutine; posting in btnPost_Click reads the stored rows, not the grid.
''' All data lives in frmMain.CometDataSet and the adapters in modGNTableAdapters, whose connection
''' ChangeCompanyConnection switches. In year-end mode that connection points at the previous year's
''' company file, and it is restored on close.
''' </summary>
Public Class frmGLJournalEntry
    ''' <summary>
    ''' Holds 01/01/0001, the same as Date.MinValue, as a marker for "no date remembered yet".
    ''' grdEX1_CurrentCellChanging fills a new row's date from it, CellUpdated stores each entered
    ''' date, and AcceptRoutine resets it to the marker for the next source.
    ''' </summary>
    Private tmpDate As Date = "01/01/0001"
    ''' <summary>
    ''' The new grid row whose Selector box was ticked as it was added, captured in
    ''' grdEX1_AddingRecord. btnDelete_Click adds one to its count for this row, deletes it as the
    ''' current row, and then clears it.
    ''' </summary>
    Private AddedRowSelected As Janus.Windows.GridEX.GridEXRow = Nothing
    ''' <summary>
    ''' The company number with its four characters from index 2 lowered by one. It is set only in
    ''' LoadYearEndJournal and used to build the previous year's "C...mdb" file name whenever the
    ''' connection is switched back to that year.
    ''' </summary>
    Private strLastYearsDatabase As String
    ''' <summary>
    ''' Set by the caller before the form loads. It selects the previous-year date ranges, forces
    ''' the "YJ" source and the posting date, and turns on the second posting pass into the current
    ''' year's file.
    ''' </summary>
    Public bYearEndJournalMode As Boolean = False
    ''' <summary>
    ''' A separate copy of the current year's SHACT, filled before the connection moves to last
    ''' year's file. UpdatingCell uses it to require that an account is postable in both years.
    ''' </summary>
    Public tmpCurrentYearDataset As CometDatabaseDataSet

    Private Sub frmGLJournalEntry_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Offers to save only when there is more than one grid row and the first row has an
        ' account and a nonzero debit or credit. The inner test uses And, so every part of it is
        ' evaluated.
        If grdEX1.RowCount > 1 AndAlso (grdEX1.GetRow(0).Cells("DatAcct").Text <> String.Empty And (grdEX1.GetRow(0).Cells("DatDbit").Value <> 0 Or grdEX1.GetRow(0).Cells("DatCrdt").Value <> 0)) Then
            If Not grdEX1.GetRow(0).Cells("DatAcct") Is Nothing Then
                If MsgBox("Do you want to accept current entries?", MsgBoxStyle.YesNo, "Accept Entries Confirmation") = MsgBoxResult.Yes Then
                    ' A failed check, a refused imbalance or a failed save cancels the close, so
                    ' the keyed rows are not lost.
                    If Not AcceptEntries() Then
                        e.Cancel = True
                    End If
                Else
                    ' On "No", every row that already has a DatSqNo is deleted, and the deletion
                    ' is written to the database only when at least one row was removed.
                    Dim tmRowDeleted As Boolean = False
                    For Each tmpRow As Janus.Windows.GridEX.GridEXRow In grdEX1.GetRows
                        If tmpRow.Cells("DatSqNo").Text <> String.Empty Then
                            tmRowDeleted = True
                            tmpRow.Delete()
                        End If
                    Next
                    If tmRowDeleted Then
                        modGNTableAdapters.daGLDATTEMPAdapter.Update(frmMain.CometDataSet.GLDATTEMP)
                        frmMain.CometDataSet.GLDATTEMP.AcceptChanges()
                    End If
                End If
            End If
        End If
        ' Year-end mode left the adapters on last year's file. The connection is switched back,
        ' the adapters are rebuilt for it, and the four shared tables are refilled from the
        ' current year, in that order, so that other forms do not read last year's data.
        If bYearEndJournalMode Then
            modGlobal.ChangeCompanyConnection("C" & frmMain.g_CmpNo & ".mdb")
            modGNTableAdapters.InitializeCompanyAdapters()
            modGNTableAdapters.daGLDATTEMPAdapter.Fill(frmMain.CometDataSet.GLDATTEMP)
            modGNTableAdapters.daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
            modGNTableAdapters.daSHDATAdapter.Fill(frmMain.CometDataSet.SHDAT)
            modGNTableAdapters.daBRDepositsAdapter.Fill(frmMain.CometDataSet.BRDeposits)
        End If
    End Sub

    Private Sub frmGLJournalEntry_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        Me.WindowState = FormWindowState.Maximized
        gfn_EnterTab(Me)
        ' The grid and its buttons stay unavailable until a source is chosen; LoadGrid shows and
        ' enables them.
        grdEX1.Visible = False
        btnAccept.Enabled = False
        btnDelete.Enabled = False
        txtSource.Text = String.Empty
        txtTotalSource.Text = String.Empty
        txtTotalCompany.Text = String.Empty
        txtTotalSource.Text = "0.00"
        txtTotalCompany.Text = "0.00"
        picSrcLookup.Visible = True
        txtSource.Select()           ' put focus in the txtSource box

        ' Year-end mode needs both g_UserIsAdmin and an OK on the warning. Otherwise the form
        ' closes.
        If bYearEndJournalMode Then
            If frmMain.g_UserIsAdmin Then
                Dim tmpMsg As String = "WARNING" & vbNewLine
                tmpMsg &= "Entries made with this feature impact current company year, as well as previous company year." & vbNewLine
                tmpMsg &= "Year beginning and ending balances may also be affected respectively."

                If MsgBox(tmpMsg, MsgBoxStyle.OkCancel, "WARNING") = MsgBoxResult.Ok Then
                    LoadYearEndJournal()
                Else
                    ' Close is queued with BeginInvoke, so it runs after Load returns instead of
                    ' disposing the form in the middle of Load.
                    Me.BeginInvoke(New MethodInvoker(AddressOf Close))
                End If
            Else
                MsgBox("Access Denied. You must be an administrator to access this function.", MsgBoxStyle.Critical, "Access Denied")
                Me.BeginInvoke(New MethodInvoker(AddressOf Close))
            End If
        End If

        ' SHACT is needed for account validation and the description box. It is filled only when
        ' empty, so rows that are already loaded are reused as they are.
        If frmMain.CometDataSet.SHACT.Rows.Count = 0 Then
            modGNTableAdapters.daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
        End If

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub LoadYearEndJournal()
        Me.Text = "Year End Journal Entry"
        ' The current year's accounts are read here, before the connection moves to last year's
        ' file below; after the switch the same adapter reads last year.
        tmpCurrentYearDataset = New CometDatabaseDataSet
        modGNTableAdapters.daSHACTAdapter.Fill(tmpCurrentYearDataset.SHACT)
        ' Replaces the four characters at index 2 with that number minus one. For example,
        ' "012024" gives Substring "2024", 2024 − 1 = 2023, and so "012023". The company number
        ' needs at least six characters, and Replace changes every occurrence of those four
        ' characters.
        strLastYearsDatabase = Replace(frmMain.g_CmpNo, frmMain.g_CmpNo.Substring(2, 4), CInt(frmMain.g_CmpNo.Substring(2, 4) - 1).ToString)
        ' The file looked for is g_DatabasePath & "\C" & strLastYearsDatabase & ".mdb". If it is
        ' missing, the form closes before any connection change.
        If Not System.IO.File.Exists(frmMain.g_DatabasePath & "\C" & strLastYearsDatabase & ".mdb") Then
            MsgBox("DataBase 'C" & strLastYearsDatabase & ".mdb' does not exist.", MsgBoxStyle.Critical, "Database Missing")
            Me.BeginInvoke(New MethodInvoker(AddressOf Close))
            Exit Sub
        End If
        modGlobal.ChangeCompanyConnection("C" & strLastYearsDatabase & ".mdb")
        modGNTableAdapters.InitializeCompanyAdapters()
        modGNTableAdapters.daGLDATTEMPAdapter.Fill(frmMain.CometDataSet.GLDATTEMP)
        ' Year-end entries always use source "YJ". txtSource_LostFocus skips source validation in
        ' this mode, and btnPost_Click selects on DatSor 'YJ'.
        txtSource.Text = "YJ"
        LoadGrid()
        grdEX1.Row = 0
        grdEX1.Col = 1
        grdEX1.SelectCurrentCellText()
        btnAccept.Enabled = True
        btnDelete.Enabled = True
    End Sub

    Private Sub frmGLJournalEntry_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' adjust size of grid and textboxes when form is resized
        grdEX1.Top = txtSource.Bottom + 13
        grdEX1.Height = txtTotalCompany.Top - 70
        grdEX1.Width = Me.Width - 32
    End Sub

    Private Sub frmGLJournalEntry_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Deletions only mark rows as deleted in GLDATTEMP. They reach the database here only when a
    ''' single grid row remains; otherwise they wait for the next GLDATTEMP Update, such as the one
    ''' in AcceptRoutine.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Me.Cursor = Cursors.WaitCursor

        Dim iSelected As Integer = 0
        Dim iSelectedRows() As Janus.Windows.GridEX.GridEXRow = grdEX1.GetCheckedRows
        ' Checked rows plus the pending added row. For example, two checked rows and a ticked new
        ' row give "3" in the confirmation.
        iSelected = iSelectedRows.Length
        If Not AddedRowSelected Is Nothing Then
            iSelected += 1
        End If

        If iSelected = 0 Then
            MessageBox.Show("No records selected.", "Delete Entries", MessageBoxButtons.OK)
        Else
            Dim tmReply As String = String.Format("You are about to delete {0} journal entry records(s).{1}Are you sure you want to continue?", iSelected, vbCrLf)
            If MessageBox.Show(tmReply, "Delete Entries", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                For Each tmpRow As Janus.Windows.GridEX.GridEXRow In iSelectedRows
                    CType(tmpRow.DataRow, System.Data.DataRowView).Delete()
                Next
                If Not AddedRowSelected Is Nothing Then
                    grdEX1.CurrentRow.Delete()
                End If
                ' When only one row is left, the deletions are written, accepted and refilled at
                ' once.
                If grdEX1.RowCount = 1 Then
                    modGNTableAdapters.daGLDATTEMPAdapter.Update(frmMain.CometDataSet.GLDATTEMP)
                    frmMain.CometDataSet.GLDATTEMP.AcceptChanges()
                    modGNTableAdapters.daGLDATTEMPAdapter.Fill(frmMain.CometDataSet.GLDATTEMP)
                End If
            End If
        End If
        ' This is cleared whatever the user answered, so a stale row is not counted by the next
        ' delete.
        If Not AddedRowSelected Is Nothing Then
            AddedRowSelected = Nothing
        End If
        ' adjust total fields at bottom
        AdjustTotals()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub txtSource_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSource.KeyDown
        ' F5 opens the source lookup, which writes its choice into txtSource through
        ' DestinationField. On OK the box is locked; loading the grid is left to
        ' txtSource_LostFocus.
        Select Case e.KeyCode
            Case Keys.F5
                frmGLSrcLookup.DestinationField = txtSource
                If frmGLSrcLookup.ShowDialog = Windows.Forms.DialogResult.OK Then
                    txtSource.Enabled = False
                    picSrcLookup.Visible = False
                    grdEX1.Enabled = True
                End If
        End Select
    End Sub

    Private Sub txtSource_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSource.KeyPress
        Select Case e.KeyChar
            Case "{"c
                SendKeys.Send("{TAB}") ' move focus to grid
        End Select
    End Sub

    Private Sub txtSource_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSource.LostFocus
        ' check to see that the source entered is valid
        If Not bYearEndJournalMode Then
            If txtSource.Text = "" Then Exit Sub

            ' GLSOR is filled only when empty. FindBySorCode finds a row by its key and returns
            ' Nothing when there is no match.
            If frmMain.CometDataSet.GLSOR.Rows.Count = 0 Then
                modGNTableAdapters.daGLSORAdapter.Fill(frmMain.CometDataSet.GLSOR)
            End If
            Dim GLSOR As CometDatabaseDataSet.GLSORRow = frmMain.CometDataSet.GLSOR.FindBySorCode(txtSource.Text)
            If GLSOR Is Nothing Then
                MsgBox("Invalid Source specified.", MsgBoxStyle.Exclamation, "Invalid Source")
                ' An invalid code is cleared and focus goes back to the box, so the grid is not
                ' loaded.
                txtSource.Text = ""
                txtSource.Select()
                Exit Sub
            End If
        End If
        ' make it UpperCase
        txtSource.Text = StrConv(txtSource.Text, VbStrConv.Uppercase, 0)
        ' Once loaded, the source box stays disabled until AcceptRoutine or btnPrint_Click enables
        ' it again.
        txtSource.Enabled = False
        LoadGrid()
    End Sub

    Private Sub LoadGrid()
        ' GLDATTEMP is refilled on every load, so the grid shows what is stored. Rows of other
        ' sources and users stay in the table and are only hidden by the filter.
        modGNTableAdapters.daGLDATTEMPAdapter.Fill(frmMain.CometDataSet.GLDATTEMP)
        grdEX1.BoundMode = Janus.Windows.GridEX.BoundMode.Bound
        grdEX1.DataSource = frmMain.CometDataSet.GLDATTEMP
        grdEX1.DataMember = frmMain.CometDataSet.GLDATTEMP.TableName
        grdEX1.Enabled = True
        grdEX1.Visible = True

        Dim condMainCondition As New Janus.Windows.GridEX.GridEXFilterCondition
        Dim colSourceColumn As Janus.Windows.GridEX.GridEXColumn
        Dim condCondition As Janus.Windows.GridEX.GridEXFilterCondition

        colSourceColumn = grdEX1.RootTable.Columns("DatSor")
        condCondition = New Janus.Windows.GridEX.GridEXFilterCondition(colSourceColumn, Janus.Windows.GridEX.ConditionOperator.Equal, txtSource.Text)
        condMainCondition.AddCondition(condCondition)

        ' The comparison ignores case in the current culture, so "admn3" also sees every user's
        ' rows.
        If Not frmMain.g_UserIDLoggedIn.Equals("ADMN3", StringComparison.CurrentCultureIgnoreCase) Then
            Dim colUserIDColumn As Janus.Windows.GridEX.GridEXColumn
            Dim condCondition2 As Janus.Windows.GridEX.GridEXFilterCondition
            colUserIDColumn = grdEX1.RootTable.Columns("DatOptrID")
            condCondition2 = New Janus.Windows.GridEX.GridEXFilterCondition(colUserIDColumn, Janus.Windows.GridEX.ConditionOperator.Equal, frmMain.g_UserIDLoggedIn)
            condMainCondition.AddCondition(condCondition2)
        End If

        ' A new condition object is built and replaces any earlier filter each time.
        grdEX1.RootTable.FilterCondition = condMainCondition

        ' The buttons are enabled and the totals shown only when there is a source; in year-end
        ' mode that is "YJ".
        If txtSource.Text <> "" Then
            btnAccept.Enabled = True
            btnDelete.Enabled = True
            grdEX1.Visible = True
            grdEX1.Top = txtSource.Bottom + 13
            grdEX1.Height = txtTotalCompany.Top - 70
            grdEX1.Width = Me.Width - 32
            grdEX1.Select()
            picSrcLookup.Visible = False
            grdEX1.Row = 0
            grdEX1.Col = 1                       ' put focus on debit/credit column
            grdEX1.SelectCurrentCellText()
            ' adjust contents of totals fields
            AdjustTotals()
        End If
    End Sub

    Private Sub grdEX1_AddingRecord(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles grdEX1.AddingRecord
        ' This runs as a new grid row is committed.
        If grdEX1.CurrentRow Is Nothing Then Exit Sub
        ' A ticked Selector on the row being added is kept in AddedRowSelected for
        ' btnDelete_Click.
        If grdEX1.GetValue("Selector") = True Then
            AddedRowSelected = grdEX1.CurrentRow
        End If
        ' Empty debit and credit cells become 0, so the totals, the row checks and the comparisons
        ' in AcceptRoutine see numbers.
        If IsDBNull(grdEX1.GetValue("DatDbit")) Then
            grdEX1.SetValue("DatDbit", 0)
        End If
        If IsDBNull(grdEX1.GetValue("DatCrdt")) Then
            grdEX1.SetValue("DatCrdt", 0)
        End If
        ' The new row gets the current source, so it matches the grid's DatSor filter.
        grdEX1.SetValue("DatSor", txtSource.Text)
        txtDesc.Visible = False
    End Sub

    Private Sub picSrcLookup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picSrcLookup.Click
        ' This does the same as F5 in txtSource.
        frmGLSrcLookup.DestinationField = txtSource
        If frmGLSrcLookup.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtSource.Enabled = False
            picSrcLookup.Visible = False
            grdEX1.Enabled = True
        End If
    End Sub

    Private Sub grdEX1_CellUpdated(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles grdEX1.CellUpdated
        If Not e.Column Is Nothing Then
            Dim SHACT As CometDatabaseDataSet.SHACTRow
            Dim DesciptionTopLeft As Point
            ' get actual cell position and dimensions
            Select Case e.Column.Key
                ' The last committed date becomes the default for the next new row, through
                ' grdEX1_CurrentCellChanging.
                Case "DatDate"
                    If IsDate(grdEX1.CurrentRow.Cells("DatDate").Value) Then
                        tmpDate = CType(grdEX1.CurrentRow.Cells("DatDate").Value, Date)
                    End If
                ' For a known account, txtDesc shows its ActDesc just below the cell, starting at
                ' its horizontal middle. For example, cell bounds X 100, Width 80, Y 40, Height 20
                ' put the box at Left 140 and Top 60 + grdEX1.Top. If the bounds are empty, the
                ' point stays at (0,0).
                Case "DatAcct"
                    SHACT = frmMain.CometDataSet.SHACT.FindByActAcct(CType(grdEX1.CurrentRow.Cells("DatAcct").Value, String))
                    If SHACT IsNot Nothing Then
                        txtDesc.Text = SHACT.ActDesc
                        Dim rect As Rectangle = grdEX1.GetCellBounds(grdEX1.Row, grdEX1.Col)
                        If Not rect.IsEmpty Then ' find top left for Description box
                            DesciptionTopLeft = New Point(rect.X + (rect.Width / 2), rect.Y + rect.Height)
                        End If
                        txtDesc.Visible = False
                        ' set up Description box (next to Account Number box)
                        txtDesc.Left = DesciptionTopLeft.X
                        txtDesc.Top = DesciptionTopLeft.Y + grdEX1.Top
                        txtDesc.Visible = True
                        txtDesc.BringToFront()
                    End If
                ' Any change to a debit or credit recomputes the two totals.
                Case "DatDbit"
                    AdjustTotals()
                Case "DatCrdt"
                    AdjustTotals()
            End Select
        End If
    End Sub

    Private Sub grdEX1_ColumnButtonClick(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles grdEX1.ColumnButtonClick
        ' The button in the account column opens the same lookup as F5.
        Select Case e.Column.Key
            Case "DatAcct"
                ShowAccounts()
        End Select
    End Sub

    Private Sub grdEX1_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.CurrentCellChanged
        ' The whole cell text is selected on every cell move, so typing replaces the value.
        grdEX1.SelectCurrentCellText()
    End Sub

    Private Sub grdEX1_CurrentCellChanging(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.CurrentCellChangingEventArgs) Handles grdEX1.CurrentCellChanging
        ' Fills an empty or invalid date on the current row. While tmpDate is still the 01/01/0001
        ' marker (DateDiff 0), it uses today, or last year's fiscal year end in year-end mode, and
        ' remembers that date. After that, each later row copies tmpDate. For example, if the
        ' first row gets today's date and the user changes it, the next new row gets the changed
        ' date.
        If Not e.Column Is Nothing Then
            Dim strKey As String = e.Column.Key
            If strKey = "DatDate" Then
                If grdEX1.CurrentRow Is Nothing Then Exit Sub
                If Not IsDate(grdEX1.CurrentRow.Cells("DatDate").Value) Then
                    If DateDiff(DateInterval.Day, tmpDate, #1/1/0001#) = 0 Then
                        If bYearEndJournalMode Then
                            grdEX1.SetValue("DatDate", frmMain.g_CmpFYEnd.AddYears(-1))
                        Else
                            grdEX1.SetValue("DatDate", Today.Date)
                        End If
                        tmpDate = CType(grdEX1.CurrentRow.Cells("DatDate").Value, Date)
                    Else
                        grdEX1.SetValue("DatDate", tmpDate)
                    End If
                Else
                    ' A valid date is remembered only when the row already has a source, so it is
                    ' not the untouched new row.
                    If Not IsDBNull(grdEX1.GetValue("DatSor")) Then
                        tmpDate = CType(grdEX1.CurrentRow.Cells("DatDate").Value, Date)
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub grdEX1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdEX1.KeyDown
        Select Case e.KeyCode
            Case Keys.F5
                ' Editing is switched off before the lookup opens. ShowAccounts then writes the
                ' chosen account with SetValue.
                If grdEX1.CurrentColumn.Key = "DatAcct" Then
                    grdEX1.EditMode = Janus.Windows.GridEX.EditMode.EditOff
                    ShowAccounts()
                End If
        End Select
    End Sub

    Private Sub ShowAccounts()
        ' With no DestinationField, the choice comes back through SelectedAccount. The lookup is
        ' disposed after each use, so the year-end flag, which is only ever set to True here, is
        ' not carried into the next lookup.
        frmGLAcctLookup.DestinationField = Nothing
        If bYearEndJournalMode Then frmGLAcctLookup.bYearEndJournalMode = True
        If frmGLAcctLookup.ShowDialog("Postable") = Windows.Forms.DialogResult.OK Then
            grdEX1.SetValue("DatAcct", frmGLAcctLookup.SelectedAccount)
            ' After a choice, the grid moves to the column to the right of the account.
            grdEX1.Col += 1
        End If
        frmGLAcctLookup.Dispose()
    End Sub

    Private Sub grdEX1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles grdEX1.KeyPress
        ' Pressing "+" in the grid runs the same checks and save as Accept; its result is not used
        ' here.
        If e.KeyChar = "+" Then
            AcceptEntries()
        End If
    End Sub

    Private Sub grdEX1_ParseEditValue(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ParseEditValueEventArgs) Handles grdEX1.ParseEditValue
        Select Case e.Column.Key
            Case "DatDate"
                ' support date entry in this style (09151997) without separators
                If Len(e.Value) = 8 And IsNumeric(e.Value) Then
                    e.Value = Mid(e.Value, 1, 2) & "/" & Mid(e.Value, 3, 2) & "/" & Mid(e.Value, 5, 4)
                End If
        End Select
    End Sub

    Private Sub grdEX1_UpdatingCell(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.UpdatingCellEventArgs) Handles grdEX1.UpdatingCell
        Select Case e.Column.Key
            Case "DatAcct"
                Dim SHACT As CometDatabaseDataSet.SHACTRow
                Dim tmAcct As String
                ' The account is reformatted first, and all the lookups use the formatted value.
                ' An empty value passes without any check.
                e.Value = FormatAccountNumber(e.Value.ToString)
                Dim tmpName As String
                If bYearEndJournalMode Then
                    tmpName = " for the previous year"
                Else
                    tmpName = ""
                End If
                tmAcct = e.Value.ToString
                If tmAcct <> "" Then
                    SHACT = frmMain.CometDataSet.SHACT.FindByActAcct(tmAcct)
                    ' The account must exist in SHACT and have ActType 0. Otherwise the value is
                    ' blanked and e.Cancel rejects the edit.
                    If SHACT Is Nothing Then
                        MsgBox("This is not a valid account" & tmpName & ".  Please re-enter the account number or use the account lookup option.", MsgBoxStyle.Exclamation, "Account Validation Error")
                        e.Value = ""
                        e.Cancel = True
                    ElseIf SHACT.ActType <> 0 Then
                        MsgBox("This is not a postable account" & tmpName & ".  Please enter a valid postable account.", MsgBoxStyle.Exclamation, "Account Validation Error")
                        e.Value = ""
                        e.Cancel = True
                    End If
                    ' Year-end entries change balances in both years' files, so the account must
                    ' also exist, with ActType 0, in the current year's copy of SHACT. The check
                    ' uses tmAcct, which was read before any blanking above.
                    If bYearEndJournalMode Then
                        SHACT = tmpCurrentYearDataset.SHACT.FindByActAcct(tmAcct)
                        If SHACT Is Nothing Then
                            MsgBox("This is not a valid account for the current year.  Please re-enter the account number or use the account lookup option.", MsgBoxStyle.Exclamation, "Account Validation Error")
                            e.Value = ""
                            e.Cancel = True
                        ElseIf SHACT.ActType <> 0 Then
                            MsgBox("This is not a postable account for the current year.  Please enter a valid postable account.", MsgBoxStyle.Exclamation, "Account Validation Error")
                            e.Value = ""
                            e.Cancel = True
                        End If
                    End If
                End If
        End Select
    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        ' If AcceptEntries fails, nothing more happens. Outside year-end mode, AcceptRoutine has
        ' already unbound and reset the grid.
        If Not AcceptEntries() Then Exit Sub
        If bYearEndJournalMode Then
            ' In year-end mode the grid stays bound. It is refilled and the filter is rebuilt from
            ' the source and user conditions.
            modGNTableAdapters.daGLDATTEMPAdapter.Fill(frmMain.CometDataSet.GLDATTEMP)
            grdEX1.RootTable.RemoveFilter()

            Dim condMainCondition As New Janus.Windows.GridEX.GridEXFilterCondition
            Dim colSourceColumn As Janus.Windows.GridEX.GridEXColumn
            Dim condCondition As Janus.Windows.GridEX.GridEXFilterCondition

            colSourceColumn = grdEX1.RootTable.Columns("DatSor")
            condCondition = New Janus.Windows.GridEX.GridEXFilterCondition(colSourceColumn, Janus.Windows.GridEX.ConditionOperator.Equal, txtSource.Text)
            condMainCondition.AddCondition(condCondition)

            If Not frmMain.g_UserIDLoggedIn.Equals("ADMN3", StringComparison.CurrentCultureIgnoreCase) Then
                Dim colUserIDColumn As Janus.Windows.GridEX.GridEXColumn
                Dim condCondition2 As Janus.Windows.GridEX.GridEXFilterCondition
                colUserIDColumn = grdEX1.RootTable.Columns("DatOptrID")
                condCondition2 = New Janus.Windows.GridEX.GridEXFilterCondition(colUserIDColumn, Janus.Windows.GridEX.ConditionOperator.Equal, frmMain.g_UserIDLoggedIn)
                condMainCondition.AddCondition(condCondition2)
            End If

            ' The filter is removed first, so this loop reads all refilled rows and adds an Or
            ' condition on the DatSqNo of each row that has one.
            For Each tmpRow As Janus.Windows.GridEX.GridEXRow In grdEX1.GetRows
                If tmpRow.Cells("DatSqNo").Value.ToString <> String.Empty Then
                    condMainCondition.AddCondition(Janus.Windows.GridEX.LogicalOperator.Or, New Janus.Windows.GridEX.GridEXFilterCondition(tmpRow.Cells("DatSqNo").Column, Janus.Windows.GridEX.ConditionOperator.Equal, tmpRow.Cells("DatSqNo").Value))
                End If
            Next
            grdEX1.RootTable.FilterCondition = condMainCondition
        End If
    End Sub

    ''' <summary>
    ''' Checks every grid row, then saves through AcceptRoutine. Returns False at the first failing
    ''' row, with focus on the offending cell, when an imbalance is not accepted, or when the save
    ''' fails. Returns True once AcceptRoutine has saved the rows.
    ''' </summary>
    Private Function AcceptEntries() As Boolean
        ' Year-end mode checks the dates against last year's range, as its posting does.
        Dim tmpYears As Integer = 0
        If bYearEndJournalMode Then tmpYears = -1
        txtDesc.Visible = False
        ' Moving to the last row makes the grid leave the row being edited before the rows are
        ' read.
        If grdEX1.Row <> grdEX1.RowCount - 1 Then
            grdEX1.Row = grdEX1.RowCount - 1
        End If
        ' The checks run in this order, and the first failure stops the loop. It shows the 1-based
        ' row number (Position 2 is "Row 3") and puts focus on the offending cell.
        For Each tmpRow As Janus.Windows.GridEX.GridEXRow In grdEX1.GetRows
            ' make sure that all grid fields contain all necessary values
            If Not IsDate(tmpRow.Cells("DatDate").Value) Then
                MsgBox("Row " & (tmpRow.Position + 1).ToString & " does not meet validation.  Each row must have a date.", MsgBoxStyle.Exclamation, "Validation")
                grdEX1.Row = tmpRow.Position
                grdEX1.Col = grdEX1.CurrentRow.Cells("DatDate").Column.Index
                Return False
            ElseIf tmpRow.Cells("DatDate").Value < frmMain.g_CmpFYStart.AddYears(tmpYears) Or tmpRow.Cells("DatDate").Value > frmMain.g_CmpPeriod13Cutoff.AddYears(tmpYears) Then
                MsgBox("Row " & (tmpRow.Position + 1).ToString & " does not meet validation.  Each row must have a date within the Fiscal Year or Period 13.", MsgBoxStyle.Exclamation, "Validation")
                grdEX1.Row = tmpRow.Position
                grdEX1.Col = grdEX1.CurrentRow.Cells("DatDate").Column.Index
                Return False
            ElseIf tmpRow.Cells("DatAcct").Value.ToString = String.Empty Then
                MsgBox("Row " & (tmpRow.Position + 1).ToString & " does not meet validation.  Each row must have a valid account.", MsgBoxStyle.Exclamation, "Validation")
                grdEX1.Row = tmpRow.Position
                grdEX1.Col = grdEX1.CurrentRow.Cells("DatAcct").Column.Index
                Return False
            ElseIf tmpRow.Cells("DatDbit").Value.ToString = String.Empty Then
                MsgBox("Row " & (tmpRow.Position + 1).ToString & " must contain a valid debit amount", MsgBoxStyle.Exclamation, "Validation")
                grdEX1.Row = tmpRow.Position
                grdEX1.Col = grdEX1.CurrentRow.Cells("DatDbit").Column.Index
                Return False
            ElseIf tmpRow.Cells("DatCrdt").Value.ToString = String.Empty Then
                MsgBox("Row " & (tmpRow.Position + 1).ToString & " must contain a valid credit amount", MsgBoxStyle.Exclamation, "Validation")
                grdEX1.Row = tmpRow.Position
                grdEX1.Col = grdEX1.CurrentRow.Cells("DatCrdt").Column.Index
                Return False
            ElseIf tmpRow.Cells("DatDbit").Value = 0 And tmpRow.Cells("DatCrdt").Value = 0 Then
                MsgBox("Row " & (tmpRow.Position + 1).ToString & " must contain a credit or debit greater than 0", MsgBoxStyle.Exclamation, "Validation")
                grdEX1.Row = tmpRow.Position
                grdEX1.Col = grdEX1.CurrentRow.Cells("DatDbit").Column.Index
                Return False
            End If
        Next
        'find the Crdt/Dbit balance
        Dim tmpBalance As Double = GetBalance()

        ' Only "ADMN3" may save an unbalanced set, after confirming; everyone else is blocked. For
        ' example, a debit of 100 and a credit of 60 give a balance of −40, and the message shows
        ' −40 in currency format.
        If tmpBalance <> 0 Then
            If frmMain.g_UserIDLoggedIn.Equals("ADMN3", StringComparison.CurrentCultureIgnoreCase) Then
                If MsgBox(String.Format("Credit and Debit entries out of balance by {0}.  Do you want to accept this transaction?", FormatCurrency(tmpBalance)), MsgBoxStyle.YesNo, "Out of Balance Confirmation") = MsgBoxResult.Yes Then
                    AcceptRoutine()
                Else
                    grdEX1.Row = 0
                    grdEX1.Col = 1
                    grdEX1.SelectCurrentCellText()
                    Return False
                End If
            Else
                MsgBox(String.Format("Credit and Debit entries out of balance by {0}.", FormatCurrency(tmpBalance)), MsgBoxStyle.Exclamation, "Out of Balance")
                Return False
            End If
        Else
            AcceptRoutine()
        End If
        ' A failed save leaves its rows pending in GLDATTEMP.
        Return frmMain.CometDataSet.GLDATTEMP.GetChanges() Is Nothing
    End Function

    ''' <summary>
    ''' Saves the grid rows to GLDATTEMP, stamping the source, DatDist 0 and DatPost False. Outside
    ''' year-end mode it then unbinds the grid and resets the form for a new source. In year-end
    ''' mode the grid stays bound for further entries. A failed save leaves the rows unsaved in the
    ''' grid and the form as it is, to accept them again.
    ''' </summary>
    Private Sub AcceptRoutine()
        Dim tmpRowView As System.Data.DataRowView
        Dim GLDATTEMP As CometDatabaseDataSet.GLDATTEMPRow
        Dim iGridCounter As Integer = 0

        For Each tmpRow As Janus.Windows.GridEX.GridEXRow In grdEX1.GetRows
            ' A row with both a nonzero debit and a nonzero credit is split in two. A new row
            ' takes the debit with credit 0, and the grid row keeps the credit with its debit set
            ' to 0. For example, debit 50 and credit 20 become one row of 50/0 and one of 0/20.
            If tmpRow.Cells("DatCrdt").Value <> 0 And tmpRow.Cells("DatDbit").Value <> 0 Then
                GLDATTEMP = frmMain.CometDataSet.GLDATTEMP.NewGLDATTEMPRow
                With GLDATTEMP
                    .DatAcct = tmpRow.Cells("DatAcct").Value
                    If Not IsDBNull(tmpRow.Cells("DatComnt").Value) Then
                        .DatComnt = tmpRow.Cells("DatComnt").Value
                    End If
                    If bYearEndJournalMode Then
                        ' In year-end mode every saved row is dated last year's fiscal year end,
                        ' whatever date was typed.
                        .DatDate = frmMain.g_CmpFYEnd.AddYears(-1)
                    Else
                        .DatDate = tmpRow.Cells("DatDate").Value
                    End If
                    If Not IsDBNull(tmpRow.Cells("DatDbit").Value) Then
                        .DatDbit = tmpRow.Cells("DatDbit").Value
                    End If
                    .DatCrdt = 0
                    .DatDist = 0
                    .DatOptrID = frmMain.g_UserIDLoggedIn
                    .DatPost = False
                    If Not IsDBNull(tmpRow.Cells("DatRefr").Value) Then
                        .DatRefr = tmpRow.Cells("DatRefr").Value
                    End If
                    .DatSor = txtSource.Text
                End With
                frmMain.CometDataSet.GLDATTEMP.AddGLDATTEMPRow(GLDATTEMP)        ' add GLDATTEMPRow for debit entry

                ' adjust existing Gridrow
                tmpRowView = CType(tmpRow.DataRow, System.Data.DataRowView)
                ' BeginEdit and EndEdit apply the changed columns to the row as one edit.
                tmpRowView.BeginEdit()
                With tmpRowView
                    .Item("DatDbit") = 0
                    .Item("DatDist") = 0
                    .Item("DatOptrID") = frmMain.g_UserIDLoggedIn
                    .Item("DatPost") = False
                    .Item("DatSor") = txtSource.Text
                End With
                tmpRowView.EndEdit()
            Else
                tmpRowView = CType(tmpRow.DataRow, System.Data.DataRowView)
                tmpRowView.BeginEdit()
                With tmpRowView
                    .Item("DatDist") = 0
                    ' DatOptrID is filled only when it is null or empty, so rows saved by another
                    ' operator keep their ID. The null case is tested before the string
                    ' comparison.
                    If IsDBNull(.Item("DatOptrID")) Then
                        .Item("DatOptrID") = frmMain.g_UserIDLoggedIn
                    ElseIf .Item("DatOptrID") = String.Empty Then
                        .Item("DatOptrID") = frmMain.g_UserIDLoggedIn
                    End If
                    .Item("DatPost") = False
                    .Item("DatSor") = txtSource.Text
                    If bYearEndJournalMode Then
                        .Item("DatDate") = frmMain.g_CmpFYEnd.AddYears(-1)
                    End If
                End With
                tmpRowView.EndEdit()
            End If
        Next

        ' A save failure is reported, and the refill and reset below are skipped so the keyed
        ' entries stay in the grid.
        Try
            modGNTableAdapters.daGLDATTEMPAdapter.Update(frmMain.CometDataSet.GLDATTEMP)
            frmMain.CometDataSet.GLDATTEMP.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Transaction Exception")
            Exit Sub
        End Try
        ' After a successful save, the table is refilled so it matches the database.
        modGNTableAdapters.daGLDATTEMPAdapter.Fill(frmMain.CometDataSet.GLDATTEMP)
        ' Outside year-end mode the grid is unbound and cleared, and the source controls are
        ' reopened. Resetting tmpDate makes the next source's first row default to a fresh date.
        If Not bYearEndJournalMode Then
            grdEX1.DataBindings.Clear()
            grdEX1.BoundMode = Janus.Windows.GridEX.BoundMode.Unbound
            grdEX1.ClearItems()
            grdEX1.Enabled = False
            tmpDate = "01/01/0001"
            txtSource.Enabled = True
            picSrcLookup.Enabled = True
            picSrcLookup.Visible = True
            btnAccept.Enabled = False
            btnDelete.Enabled = False
            txtSource.Text = ""
            txtSource.Select()
        End If
    End Sub

    ''' <summary>
    ''' Adds up credit minus debit over the grid rows, counting empty cells as 0, so 0 means
    ''' balanced. For example, rows 100/0 and 0/100 give 0, and 100/0 with 0/60 gives −40.
    ''' </summary>
    Private Function GetBalance() As Double
        Dim dblDBIT As Double
        Dim dblCRDT As Double
        Dim dblBalance As Double
        For Each tmpRow As Janus.Windows.GridEX.GridEXRow In grdEX1.GetRows
            If IsDBNull(tmpRow.Cells("DatCrdt").Value) Then
                dblCRDT = 0
            Else : dblCRDT = tmpRow.Cells("DatCrdt").Value
            End If
            If IsDBNull(tmpRow.Cells("DatDbit").Value) Then
                dblDBIT = 0
            Else : dblDBIT = tmpRow.Cells("DatDbit").Value
            End If
            dblBalance += dblCRDT - dblDBIT
        Next
        Return dblBalance
    End Function

    Private Sub SetupReportSQL()
        ' The value goes to frmMain.g_ReportSQL. "ADMN3" gets an empty value; anyone else gets an
        ' equality test on DatOptrID, with single quotes doubled inside the text. For example,
        ' AB'C becomes {GLDATTEMP.DatOptrID}='AB''C'.
        If frmMain.g_UserIDLoggedIn.Equals("ADMN3", StringComparison.CurrentCultureIgnoreCase) Then
            frmMain.g_ReportSQL = String.Empty
        Else
            frmMain.g_ReportSQL = "{GLDATTEMP.DatOptrID}='" & Replace(frmMain.g_UserIDLoggedIn, "'", "''") & "'"
        End If
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim tmSource As String = txtSource.Text
        ' Uses the same test as closing. Rows that qualify must pass AcceptEntries, or the report
        ' is not shown.
        If grdEX1.RowCount > 1 AndAlso (grdEX1.GetRow(0).Cells("DatAcct").Text <> String.Empty And (grdEX1.GetRow(0).Cells("DatDbit").Value <> 0 Or grdEX1.GetRow(0).Cells("DatCrdt").Value <> 0)) Then
            If Not AcceptEntries() Then Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor

        SetupReportSQL()

        ' ShowGLReport reads the report name and path from these frmMain globals.
        frmMain.g_ReportName = "GLJEJournal.rpt"
        frmMain.g_ReportPath = Application.StartupPath & "\Reports\"
        frmGNReportView.Text = "Journal Entry Report"
        SetDefaultOutputOption()
        ShowGLReport("frmGLJournalEntry", False)
        ' AcceptRoutine cleared the source, so it is put back and Tab is sent. This triggers
        ' txtSource_LostFocus, which reloads the grid for the same source.
        If Not bYearEndJournalMode Then
            txtSource.Enabled = True
            txtSource.Text = tmSource
            txtSource.Select()
            SendKeys.Send("{TAB}")
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPost.Click
        ' "No" skips saving but still goes on to post the stored rows. A failed save stops here.
        If grdEX1.RowCount > 1 Then
            If MsgBox("Do you want to accept current entries?", MsgBoxStyle.YesNo, "Accept Entries Confirmation") = MsgBoxResult.Yes Then
                If Not AcceptEntries() Then
                    Exit Sub
                End If
            End If
        End If
        ' In year-end mode the connection is last year's file, so these refills bring in last
        ' year's tables before posting.
        If bYearEndJournalMode Then
            modGNTableAdapters.daGLDATTEMPAdapter.Fill(frmMain.CometDataSet.GLDATTEMP)
            modGNTableAdapters.daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
            modGNTableAdapters.daSHDATAdapter.Fill(frmMain.CometDataSet.SHDAT)
            modGNTableAdapters.daBRDepositsAdapter.Fill(frmMain.CometDataSet.BRDeposits)
        End If
        ' When g_CmpAPJnl is set, the journal report is shown before posting, restricted in the
        ' same way as in btnPrint_Click.
        If frmMain.g_CmpAPJnl = True Then
            Me.Cursor = Cursors.WaitCursor
            SetupReportSQL()

            frmMain.g_ReportName = "GLJEJournal.rpt"
            frmMain.g_ReportPath = Application.StartupPath & "\Reports\"
            frmGNReportView.Text = "Journal Entry Report"
            ShowGLReport("frmGLJournalEntry", False)

            Me.Cursor = Cursors.Default
        End If

        If MsgBox("Do you want to post unposted entries?", MsgBoxStyle.YesNo, "Post Entries Confirmation") = MsgBoxResult.Yes Then
            Dim iPostCount As Integer = 0
            Dim iCount As Integer = 0
            Dim alHeldSources As New ArrayList
            Dim alPosted As New ArrayList
            Dim SHACT As CometDatabaseDataSet.SHACTRow
            Dim SHDAT As CometDatabaseDataSet.SHDATRow
            Dim BRDeposits As CometDatabaseDataSet.BRDepositsRow
            Dim tmpMsg As String
            Dim ActBalnNo, ActPriorNo As String
            Dim ActDblValue, ActCrdtValue As Double
            Dim SHactCmpny, SHactBS As CometDatabaseDataSet.SHACTRow

            If frmMain.CometDataSet.GLDATTEMP.Rows.Count = 0 Then       ' if 0 rows filled, then fill dataset with daGLDATTEMPAdapter
                modGNTableAdapters.daGLDATTEMPAdapter.Fill(frmMain.CometDataSet.GLDATTEMP)
            End If

            ' only post unposted entries for logged user unless logged user is ADMN3
            Dim ledgers() As CometDatabaseDataSet.GLDATTEMPRow
            ' Only unposted rows are selected. Year-end mode adds DatSor 'YJ', and users other
            ' than "ADMN3" are limited to their own DatOptrID, with quotes doubled for the Select
            ' expression.
            If bYearEndJournalMode Then
                If frmMain.g_UserIDLoggedIn.Equals("ADMN3", StringComparison.CurrentCultureIgnoreCase) Then
                    ledgers = frmMain.CometDataSet.GLDATTEMP.Select("DatPost=False AND DatSor='YJ'")
                Else
                    ledgers = frmMain.CometDataSet.GLDATTEMP.Select("DatPost=False AND DatSor='YJ' AND DatOptrID='" & Replace(frmMain.g_UserIDLoggedIn, "'", "''") & "'")
                End If
            Else
                If frmMain.g_UserIDLoggedIn.Equals("ADMN3", StringComparison.CurrentCultureIgnoreCase) Then
                    ledgers = frmMain.CometDataSet.GLDATTEMP.Select("DatPost=False")
                Else
                    ledgers = frmMain.CometDataSet.GLDATTEMP.Select("DatPost=False AND DatOptrID='" & Replace(frmMain.g_UserIDLoggedIn, "'", "''") & "'")
                End If
            End If

            ' get highest rec counter from BRDeposits; if no records exist, rec counter is assigned 0
            Dim tmpMaxCounter As Integer = 0
            ' An empty result from GetMaxRecCounter starts the count at 0. Each posted row then
            ' takes the next number, shared by its SHDAT and BRDeposits rows. For example, a
            ' maximum of 41 gives 42 and then 43.
            If modGNTableAdapters.daBRDepositsAdapter.GetMaxRecCounter.ToString <> String.Empty Then
                tmpMaxCounter = CInt(modGNTableAdapters.daBRDepositsAdapter.GetMaxRecCounter)
            Else
                tmpMaxCounter = 0
            End If
            tmpMaxCounter += 1
            For Each GLDATTEMP As CometDatabaseDataSet.GLDATTEMPRow In ledgers
                SHACT = frmMain.CometDataSet.SHACT.FindByActAcct(GLDATTEMP.DatAcct)
                If SHACT IsNot Nothing Then
                    ActDblValue = 0
                    ActCrdtValue = 0
                    ActBalnNo = ""
                    If Not GLDATTEMP.IsDatCrdtNull Then
                        ' ActGroup 0 and 4 add debits and subtract credits; groups 1, 2 and 3 do
                        ' the reverse; any other group leaves 0. For example, a group-2 credit of
                        ' 100 gives +100, and a group-3 debit of 30 gives −30.
                        Select Case SHACT.ActGroup
                            Case 0, 4
                                ActDblValue -= GLDATTEMP.DatCrdt
                            Case 1, 2, 3
                                ActDblValue += GLDATTEMP.DatCrdt
                        End Select
                    End If

                    If Not GLDATTEMP.IsDatDbitNull Then
                        Select Case SHACT.ActGroup
                            Case 0, 4
                                ActDblValue += GLDATTEMP.DatDbit
                            Case 1, 2, 3
                                ActDblValue -= GLDATTEMP.DatDbit
                        End Select
                    End If

                    ' The row's date picks the SHACT period column. "NoMatch" holds the row: it is
                    ' counted, its source is noted, and it is neither posted nor deleted.
                    ActBalnNo = GetActBalnNo(GLDATTEMP.DatDate)
                    If ActBalnNo <> "NoMatch" Then
                        ' The amount is added to that column of the account row in the dataset; it
                        ' is saved in the Update below.
                        SHACT.Item(ActBalnNo) = SHACT.Item(ActBalnNo) + ActDblValue

                        If Not GLDATTEMP.IsDatCrdtNull Then
                            UpdateYTDProfit(GLDATTEMP.DatAcct, GLDATTEMP.DatCrdt, False, GLDATTEMP.DatDate)
                        End If
                        If Not GLDATTEMP.IsDatDbitNull Then
                            UpdateYTDProfit(GLDATTEMP.DatAcct, GLDATTEMP.DatDbit, True, GLDATTEMP.DatDate)
                        End If
                    Else
                        iCount += 1
                        If Not alHeldSources.Contains(GLDATTEMP.DatSor) Then
                            alHeldSources.Add(GLDATTEMP.DatSor)
                        End If
                        Continue For
                    End If
                Else
                    ' When the account is not found, a message is shown, but the row is still
                    ' written to SHDAT and BRDeposits with no balance change.
                    MsgBox("Error: Account '" & GLDATTEMP.DatAcct & "' Not Found.", MsgBoxStyle.Critical, "Validation Error")
                End If

                ' The posted copy keeps the row's source, date, reference, account, amounts and
                ' comment, plus the counter and PostedFrom "JournalEntry".
                SHDAT = frmMain.CometDataSet.SHDAT.NewSHDATRow
                With SHDAT
                    .DatSor = GLDATTEMP.DatSor
                    .DatDate = GLDATTEMP.DatDate
                    If Not GLDATTEMP.IsDatRefrNull Then
                        .DatRefr = GLDATTEMP.DatRefr
                    End If
                    .DatAcct = GLDATTEMP.DatAcct
                    If Not GLDATTEMP.IsDatDbitNull Then
                        .DatDbit = GLDATTEMP.DatDbit
                    End If
                    If Not GLDATTEMP.IsDatCrdtNull Then
                        .DatCrdt = GLDATTEMP.DatCrdt
                    End If
                    If Not GLDATTEMP.IsDatComntNull Then
                        .DatComnt = GLDATTEMP.DatComnt
                    End If
                    .RecCounter = tmpMaxCounter
                    .PostedFrom = "JournalEntry"
                End With
                frmMain.CometDataSet.SHDAT.AddSHDATRow(SHDAT)       ' add the new SHDATRow here

                ' BRDeposits gets the same values in its BR-prefixed columns, with the same
                ' counter.
                BRDeposits = frmMain.CometDataSet.BRDeposits.NewBRDepositsRow       ' also load up a BRDeposits row
                With BRDeposits
                    .BRSor = GLDATTEMP.DatSor
                    .BRDate = GLDATTEMP.DatDate
                    If Not GLDATTEMP.IsDatRefrNull Then
                        .BRRefr = GLDATTEMP.DatRefr
                    End If
                    .BRAcct = GLDATTEMP.DatAcct
                    If Not GLDATTEMP.IsDatDbitNull Then
                        .BRDbit = GLDATTEMP.DatDbit
                    End If
                    If Not GLDATTEMP.IsDatCrdtNull Then
                        .BRCrdt = GLDATTEMP.DatCrdt
                    End If
                    If Not GLDATTEMP.IsDatComntNull Then
                        .BRComnt = GLDATTEMP.DatComnt
                    End If
                    .BRRecCounter = tmpMaxCounter
                    .PostedFrom = "JournalEntry"
                End With
                frmMain.CometDataSet.BRDeposits.AddBRDepositsRow(BRDeposits)
                tmpMaxCounter += 1
                iPostCount += 1
                ' Only the rows recorded here are deleted from GLDATTEMP after the save.
                alPosted.Add(GLDATTEMP)
            Next

            Try
                ' AcceptChanges runs only after all three Update calls have returned.
                modGNTableAdapters.daSHACTAdapter.Update(frmMain.CometDataSet.SHACT)
                modGNTableAdapters.daSHDATAdapter.Update(frmMain.CometDataSet.SHDAT)
                modGNTableAdapters.daBRDepositsAdapter.Update(frmMain.CometDataSet.BRDeposits)
                frmMain.CometDataSet.SHACT.AcceptChanges()
                frmMain.CometDataSet.SHDAT.AcceptChanges()
                frmMain.CometDataSet.BRDeposits.AcceptChanges()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Transaction Exception")
                ' Nothing is deleted from GLDATTEMP, and the unsaved rows are dropped, so the
                ' entries can be posted again.
                frmMain.CometDataSet.SHACT.RejectChanges()
                frmMain.CometDataSet.SHDAT.RejectChanges()
                frmMain.CometDataSet.BRDeposits.RejectChanges()
                Exit Sub
            End Try
            ' The second pass moves to the current year's file, refills its SHACT and looks up the
            ' account named by g_CmpGLRetnAcc. Each selected row then changes beginning balances
            ' there.
            If bYearEndJournalMode Then
                ChangeCompanyConnection("C" & frmMain.g_CmpNo & ".mdb")
                modGNTableAdapters.InitializeCompanyAdapters()
                modGNTableAdapters.daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
                SHactCmpny = frmMain.CometDataSet.SHACT.FindByActAcct(frmMain.g_CmpGLRetnAcc)

                For Each GLDATTEMP As CometDatabaseDataSet.GLDATTEMPRow In ledgers
                    SHactBS = frmMain.CometDataSet.SHACT.FindByActAcct(GLDATTEMP.DatAcct)
                    If SHactBS IsNot Nothing Then
                        ' The ActPrior column is chosen from the date's month, using last year's
                        ' range.
                        ActPriorNo = GetActPriorNo(GLDATTEMP.DatDate)
                        ' Only one side is applied per row: the debit when it is nonzero,
                        ' otherwise the credit. Group 0 adds debits to ActBeg and the ActPrior
                        ' column; groups 1 and 2 subtract them; credits work the other way.
                        Select Case SHactBS.ActGroup
                            Case 0      'Asset
                                If GLDATTEMP.DatDbit <> 0 Then
                                    SHactBS.ActBeg += GLDATTEMP.DatDbit
                                    SHactBS.Item(ActPriorNo) += GLDATTEMP.DatDbit
                                ElseIf GLDATTEMP.DatCrdt <> 0 Then
                                    SHactBS.ActBeg -= GLDATTEMP.DatCrdt
                                    SHactBS.Item(ActPriorNo) -= GLDATTEMP.DatCrdt
                                End If

                            Case 1, 2    'Liability, Equity
                                If GLDATTEMP.DatDbit <> 0 Then
                                    SHactBS.ActBeg -= GLDATTEMP.DatDbit
                                    SHactBS.Item(ActPriorNo) -= GLDATTEMP.DatDbit
                                ElseIf GLDATTEMP.DatCrdt <> 0 Then
                                    SHactBS.ActBeg += GLDATTEMP.DatCrdt
                                    SHactBS.Item(ActPriorNo) += GLDATTEMP.DatCrdt
                                End If

                            Case 3, 4    'Income, Expense
                                ' Group 3 and 4 accounts count only between g_CmpPL and g_CmpPLL.
                                ' These are text comparisons with dashes removed, so "1-200" is
                                ' compared as "1200" in text order. Their ActBeg change goes to
                                ' the g_CmpGLRetnAcc account, while their own ActPrior column
                                ' changes. For example, a debit of 100 takes 100 from both.
                                If GLDATTEMP.DatAcct.Replace("-", "") >= frmMain.g_CmpPL.Replace("-", "") And GLDATTEMP.DatAcct.Replace("-", "") <= frmMain.g_CmpPLL.Replace("-", "") Then
                                    If GLDATTEMP.DatDbit <> 0 Then
                                        If SHactCmpny IsNot Nothing Then SHactCmpny.ActBeg -= GLDATTEMP.DatDbit
                                        SHactBS.Item(ActPriorNo) -= GLDATTEMP.DatDbit
                                    ElseIf GLDATTEMP.DatCrdt <> 0 Then
                                        If SHactCmpny IsNot Nothing Then SHactCmpny.ActBeg += GLDATTEMP.DatCrdt
                                        SHactBS.Item(ActPriorNo) += GLDATTEMP.DatCrdt
                                    End If
                                End If
                        End Select
                    End If
                Next
                ' A failure writing the current year's balances is only reported; the pass is not
                ' undone.
                Try
                    modGNTableAdapters.daSHACTAdapter.Update(frmMain.CometDataSet.SHACT)
                    frmMain.CometDataSet.SHACT.AcceptChanges()
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Transaction Exception")
                End Try
                ' The adapters return to last year's file before GLDATTEMP is written below.
                ChangeCompanyConnection("C" & strLastYearsDatabase & ".mdb")
                modGNTableAdapters.InitializeCompanyAdapters()
            End If

            ' The posted rows are deleted from GLDATTEMP once the posted tables have been
            ' written. Held rows stay for a later post.
            For Each GLDATTEMP As CometDatabaseDataSet.GLDATTEMPRow In alPosted
                GLDATTEMP.Delete()
            Next
            Try
                ' This writes the deletion of the posted rows.
                modGNTableAdapters.daGLDATTEMPAdapter.Update(frmMain.CometDataSet.GLDATTEMP)
                frmMain.CometDataSet.GLDATTEMP.AcceptChanges()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Transaction Exception")
            End Try
            btnAccept.Enabled = False
            btnDelete.Enabled = False
            tmpMsg = String.Format("{0} record(s) posted successfully.", iPostCount.ToString)
            ' The held count is reported after the posted count.
            If iCount > 0 Then
                alHeldSources.Sort()
                tmpMsg &= vbNewLine
                tmpMsg &= vbNewLine
                tmpMsg &= String.Format("{0} record(s) held because Date is out of Fiscal Year.", iCount.ToString)
            End If
            MsgBox(tmpMsg, MsgBoxStyle.Information, "Post Results")
        End If
        ' In year-end mode the form is reset for more "YJ" entries on last year's file, whether or
        ' not posting ran. SHACT and GLDATTEMP are refilled from that file.
        If bYearEndJournalMode Then
            btnAccept.Enabled = True
            btnDelete.Enabled = True
            txtSource.Text = "YJ"
            txtSource.Enabled = False
            modGlobal.ChangeCompanyConnection("C" & strLastYearsDatabase & ".mdb")
            modGNTableAdapters.InitializeCompanyAdapters()
            modGNTableAdapters.daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
            modGNTableAdapters.daGLDATTEMPAdapter.Fill(frmMain.CometDataSet.GLDATTEMP)
        End If
    End Sub

    ''' <summary>
    ''' Returns "ActBaln" plus the calendar month (1–12) for dates inside the fiscal year, both ends
    ''' included. It returns "ActBaln13" for dates after the year end up to g_CmpPeriod13Cutoff, and
    ''' "NoMatch" otherwise. For example, a date in July inside the range gives "ActBaln7". Year-end
    ''' mode shifts every bound back one year.
    ''' </summary>
    Private Function GetActBalnNo(ByVal DatDate As Date) As String
        If Not bYearEndJournalMode Then
            If DatDate >= frmMain.g_CmpFYStart And DatDate <= frmMain.g_CmpFYEnd Then
                Return "ActBaln" & Month(DatDate).ToString
            ElseIf DatDate > frmMain.g_CmpFYEnd And DatDate <= frmMain.g_CmpPeriod13Cutoff Then
                Return "ActBaln13"
            Else
                Return "NoMatch"
            End If
        Else
            If DatDate >= frmMain.g_CmpFYStart.AddYears(-1) And DatDate <= frmMain.g_CmpFYEnd.AddYears(-1) Then
                Return "ActBaln" & Month(DatDate).ToString
            ElseIf DatDate > frmMain.g_CmpFYEnd.AddYears(-1) And DatDate <= frmMain.g_CmpPeriod13Cutoff.AddYears(-1) Then
                Return "ActBaln13"
            Else
                Return "NoMatch"
            End If
        End If
    End Function

    ''' <summary>
    ''' Uses the same ranges as GetActBalnNo but returns "ActPrior" column names; it is used only in
    ''' the year-end posting pass.
    ''' </summary>
    Private Function GetActPriorNo(ByVal DatDate As Date) As String
        If Not bYearEndJournalMode Then
            If DatDate >= frmMain.g_CmpFYStart And DatDate <= frmMain.g_CmpFYEnd Then
                Return "ActPrior" & Month(DatDate).ToString
            ElseIf DatDate > frmMain.g_CmpFYEnd And DatDate <= frmMain.g_CmpPeriod13Cutoff Then
                Return "ActPrior13"
            Else
                Return "NoMatch"
            End If
        Else
            If DatDate >= frmMain.g_CmpFYStart.AddYears(-1) And DatDate <= frmMain.g_CmpFYEnd.AddYears(-1) Then
                Return "ActPrior" & Month(DatDate).ToString
            ElseIf DatDate > frmMain.g_CmpFYEnd.AddYears(-1) And DatDate <= frmMain.g_CmpPeriod13Cutoff.AddYears(-1) Then
                Return "ActPrior13"
            Else
                Return "NoMatch"
            End If
        End If
    End Function

    ''' <summary>
    ''' The source total is the posted SHDAT rows of the current source plus every grid row. The
    ''' company total is all posted SHDAT rows plus every grid row. For example, source SHDAT rows
    ''' netting 500, other sources 200, and grid rows 100/0 and 0/40 give 560 and 760.
    ''' </summary>
    Private Sub AdjustTotals()      ' adjust total debit/credit fields at bottom
        Dim tmpTotalSource As Double
        Dim tmpTotalCompany As Double
        ' SHDAT is filled only when empty; Select with no filter returns all of its rows.
        If frmMain.CometDataSet.SHDAT.Rows.Count = 0 Then
            modGNTableAdapters.daSHDATAdapter.Fill(frmMain.CometDataSet.SHDAT)
        End If
        For Each SHDAT As CometDatabaseDataSet.SHDATRow In frmMain.CometDataSet.SHDAT.Select
            Dim dblAmount As Double = 0
            If Not SHDAT.IsDatDbitNull Then
                dblAmount += SHDAT.DatDbit
            End If
            If Not SHDAT.IsDatCrdtNull Then
                dblAmount -= SHDAT.DatCrdt
            End If
            If SHDAT.DatSor = txtSource.Text Then tmpTotalSource += dblAmount
            tmpTotalCompany += dblAmount
        Next
        For Each tmpRow As Janus.Windows.GridEX.GridEXRow In grdEX1.GetRows
            Dim dblAmount As Double = 0
            If Not IsDBNull(tmpRow.Cells("DatDbit").Value) Then
                dblAmount += tmpRow.Cells("DatDbit").Value
            End If
            If Not IsDBNull(tmpRow.Cells("DatCrdt").Value) Then
                dblAmount -= tmpRow.Cells("DatCrdt").Value
            End If
            tmpTotalSource += dblAmount
            tmpTotalCompany += dblAmount
        Next

        Dim tmpRowCurrent As Janus.Windows.GridEX.GridEXRow
        tmpRowCurrent = grdEX1.CurrentRow
        If Not tmpRowCurrent Is Nothing Then
            ' A current row whose DatSor is still blank is counted once more. AddingRecord stamps
            ' DatSor when a new row is committed.
            If tmpRowCurrent.Cells("DatSor").Text = String.Empty Then
                Dim dblAmount As Double = 0
                If Not IsDBNull(tmpRowCurrent.Cells("DatDbit").Value) Then
                    dblAmount += tmpRowCurrent.Cells("DatDbit").Value
                End If
                If Not IsDBNull(tmpRowCurrent.Cells("DatCrdt").Value) Then
                    dblAmount -= tmpRowCurrent.Cells("DatCrdt").Value
                End If
                tmpTotalSource += dblAmount
                tmpTotalCompany += dblAmount
            End If
        End If

        ' The Double values are converted to text as they are, so 560 shows as "560", not the
        ' "0.00" format set in Load.
        txtTotalCompany.Text = tmpTotalCompany
        txtTotalSource.Text = tmpTotalSource
    End Sub

End Class
