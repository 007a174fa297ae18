' Job-cost entry screen: the operator picks a source code, types entries into a grid bound to the
' shared JCDATTEMP holding table, saves them there, and later posts them into ledger and job-cost
' tables. A valid source in txtSource, typed or chosen in the lookup dialog, binds and filters the
' grid. Grid cell events then check each column against lookup tables in frmMain.CometDataSet and
' remember values to pre-fill the next row. AcceptEntries checks every row and the debit/credit
' balance, and AcceptRoutine splits two-account rows, writes JCDATTEMP and returns the screen to
' source entry. btnPost_Click reloads JCDATTEMP and, for each unposted record, updates account
' balances, adds SHDAT, BRDeposits and JCJTD rows, and deletes the record. The form-level tmp
' fields carry state between these handlers, so accept, print and post each reuse or clear them.
Imports System.Windows.Forms
Imports System.Data
Imports System.Management
Imports Janus.Windows.GridEX
Imports Janus.Windows.UI.CommandBars
Imports System.Drawing.Printing
Imports Janus.Windows.CalendarCombo

''' <summary>
''' Every handler reads and writes frmMain.CometDataSet, so rows filled or changed here belong to
''' frmMain and outlive this form, which disposes itself once closed.
''' </summary>
Public Class frmJCDataEntry
    ''' <summary>
    ''' Last date entered in the grid. The year-1 value means no date is remembered yet, and
    ''' grdEX1_CurrentCellChanging tests for it to choose between today's date and this one when it
    ''' fills an empty date cell.
    ''' </summary>
    Dim tmpDate As Date = "01/01/0001"
    ''' <summary>
    ''' Project, job, vendor, reference and comment copied from the row being added in
    ''' grdEX1_AddingRecord. grdEX1_KeyDown pastes them into a blank cell on Enter or Tab so
    ''' repeated entries need not be retyped. An empty string means there is nothing to offer.
    ''' </summary>
    Dim tmpProj As String = ""
    Dim tmpJob As String = ""
    Dim tmpVend As String = ""
    Dim tmpRef As String = ""
    Dim tmpComnt As String = ""
    ''' <summary>
    ''' Set in grdEX1_AddingRecord when the row being added has its Selector checked.
    ''' btnDelete_Click counts and deletes it alongside the rows from GetCheckedRows and then clears
    ''' it.
    ''' </summary>
    Dim AddedRowSelected As Janus.Windows.GridEX.GridEXRow = Nothing
    Dim tmpPhaseType As Short
    ''' <summary>
    ''' Next DatIdNo for JCJTD rows. btnPost_Click sets it to 0 and adds 1 per record, so a post of
    ''' three records numbers them 0, 1 and 2.
    ''' </summary>
    Dim JCJTDDatId As Short
    ''' <summary>
    ''' Loads the lookup tables used by cell validation and the description pop-up. The grid stays
    ''' hidden and the Accept and Delete buttons stay disabled until txtSource_LostFocus accepts a
    ''' source.
    ''' </summary>
    Private Sub frmJCDataEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Inits
        Cursor = Cursors.WaitCursor
        Me.WindowState = FormWindowState.Maximized
        'Key Enter = Tab
        Call gfn_EnterTab(Me)
        ' These four tables are filled on every open. GLSOR, APVEN and JCDATTEMP are filled later,
        ' and the handlers also refill the tables here whenever one is found empty.
        daJCPRJAdapter.Fill(frmMain.CometDataSet.JCPRJ)
        daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
        daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
        daJCJPHAdapter.Fill(frmMain.CometDataSet.JCJPH)
        'DefaultVals
        grdEX1.Visible = False
        btnAccept.Enabled = False
        btnDelete.Enabled = False
        txtSource.Text = String.Empty
        txtTotalDebit.Text = String.Empty
        txtTotalCredit.Text = String.Empty
        ' Start values only; GetBalance overwrites both totals with unformatted numbers.
        txtTotalDebit.Text = "0.00"
        txtTotalCredit.Text = "0.00"
        picSrcLookup.Visible = True
        txtSource.Select()
        Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Keeps the grid 13 pixels under the source box, sized against the totals row and 32 pixels
    ''' narrower than the form. For example, txtSource.Bottom of 40 puts the grid Top at 53.
    ''' txtSource_LostFocus applies the same three settings when it first shows the grid.
    ''' </summary>
    Private Sub frmJCDataEntry_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        grdEX1.Top = txtSource.Bottom + 13
        grdEX1.Height = txtTotalDebit.Top - 50
        grdEX1.Width = Me.Width - 32
    End Sub
    ''' <summary>
    ''' Asks to accept when there is more than one grid row and the first row has an amount. If
    ''' the user says yes and acceptance fails, the close is
    ''' cancelled. If the user says no, every row with a DatSqNo is deleted and the deletions are
    ''' saved. The navigator is shown again even when the close is cancelled.
    ''' </summary>
    Private Sub frmJCDataEntry_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim recordMarkedForDeletion As Boolean = False
        Dim row As Janus.Windows.GridEX.GridEXRow
        ' More than one grid row with an amount in row 0 counts as unsaved work. AndAlso makes
        ' sure row 0 is read only after RowCount shows that it exists.
        If grdEX1.RowCount > 1 AndAlso Not IsDBNull(grdEX1.GetRow(0).Cells("DatAmnt").Value) Then
            If MsgBox("Do you want to accept current entries?", MsgBoxStyle.YesNo, "Accept Entries Confirmation") = MsgBoxResult.Yes Then
                If Not AcceptEntries() Then
                    e.Cancel = True
                End If
            Else
                'delete the rest of unsaved entries
                For Each row In grdEX1.GetRows()
                    ' Only rows with text in DatSqNo are deleted. The flag limits the adapter
                    ' write to closes where something was actually deleted.
                    If row.Cells("DatSqNo").Text <> String.Empty Then
                        recordMarkedForDeletion = True
                        row.Delete()
                    End If
                Next
                If recordMarkedForDeletion Then
                    daJCDATTEMPAdapter.Update(frmMain.CometDataSet.JCDATTEMP)
                    frmMain.CometDataSet.JCDATTEMP.AcceptChanges()
                End If
            End If
        End If
        frmMain.uipNavigator.Visible = True
    End Sub
    Private Sub frmJCDataEntry_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
   
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Cursor = Cursors.WaitCursor
        Dim rows() As Janus.Windows.GridEX.GridEXRow
        Dim sMessage As String
        Dim numOfSelectedRecords As Integer = 0
        ' The prompt counts checked rows plus the flagged new row: two checked rows and a selected
        ' new row give 3.
        rows = grdEX1.GetCheckedRows()
        numOfSelectedRecords = rows.Length
        If AddedRowSelected IsNot Nothing Then
            numOfSelectedRecords += 1
        End If
        If numOfSelectedRecords = 0 Then
            MessageBox.Show("No records selected.", "Delete Entries", MessageBoxButtons.OK)
        Else
            sMessage = String.Format("You are about to delete {0} JC data entry records(s)." & vbCrLf & _
                                    "Are you sure you want to continue?", numOfSelectedRecords)
            If Windows.Forms.MessageBox.Show(sMessage, "Delete Entries", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                For Each row As Janus.Windows.GridEX.GridEXRow In rows
                    ' Deleting the bound DataRowView marks the JCDATTEMP row as Deleted and
                    ' removes it from the grid. The database row stays until the adapter's Update
                    ' runs.
                    CType(row.DataRow, DataRowView).Delete()
                Next
                If AddedRowSelected IsNot Nothing Then
                    AddedRowSelected.Delete()
                End If
                ' Only when the grid is down to one row are the deletions written, accepted and
                ' the table reloaded. Otherwise they stay pending in JCDATTEMP until the next
                ' adapter Update on that table.
                If grdEX1.RowCount = 1 Then
                    daJCDATTEMPAdapter.Update(frmMain.CometDataSet.JCDATTEMP)
                    frmMain.CometDataSet.JCDATTEMP.AcceptChanges()
                    daJCDATTEMPAdapter.Fill(frmMain.CometDataSet.JCDATTEMP)
                End If
            End If
        End If
        ' Cleared whether or not the user confirmed, so a cancelled delete also forgets the
        ' selected new row.
        If AddedRowSelected IsNot Nothing Then
            AddedRowSelected = Nothing
        End If
        ' Totals are recalculated after every Delete click, even when nothing was removed.
        GetBalance()
        Cursor = Cursors.Default
    End Sub

   
    Private Sub txtSource_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSource.KeyDown
        Select Case e.KeyCode
            Case Keys.F5
                With frmGLSrcLookup
                    .DestinationField = txtSource
                    If .ShowDialog() = DialogResult.OK Then
                        ' The lookup writes its choice into txtSource through DestinationField.
                        ' For 'AP', focus goes into txtSource and then out to the picture, so
                        ' txtSource_LostFocus runs and rejects the code.
                        If UCase(txtSource.Text) = "AP" Then
                            txtSource.Focus()
                            picSrcLookup.Focus()
                        End If
                        ' A non-empty choice locks the source box and enables the grid. An empty
                        ' one reopens source entry with focus back in the box.
                        If txtSource.Text <> "" Then    'User selected a source
                            txtSource.Enabled = False
                            picSrcLookup.Visible = False
                            grdEX1.Enabled = True
                        Else    'User press ESC in Source Lookup
                            txtSource.Enabled = True
                            picSrcLookup.Visible = True
                            grdEX1.Enabled = False
                            txtSource.Text = ""
                            txtSource.Focus()
                        End If
                    End If
                End With
                Exit Select
        End Select
    End Sub
    
    ''' <summary>
    ''' Lets '{' typed in the source box act as Tab.
    ''' </summary>
    Private Sub txtSource_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSource.KeyPress
        Select Case e.KeyChar
            Case "{"c  '  replace curly brace with the TAB key char
                ' SendKeys queues a Tab keystroke, which moves focus on and so runs
                ' txtSource_LostFocus.
                SendKeys.Send("{TAB}")
                Exit Select
        End Select
    End Sub
    ''' <summary>
    ''' Validates the source and, when it is valid, binds and filters the grid. It runs on every
    ''' focus loss, including the ones forced by the lookup handlers and by btnPrint_Click. Empty
    ''' text leaves everything as it is.
    ''' </summary>
    Private Sub txtSource_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSource.LostFocus
        If txtSource.Text = "" Then Exit Sub

        ' 'AP' in any letter case is refused, and focus is pulled back so the user stays in the
        ' box.
        If UCase(txtSource.Text) = "AP" Then
            MsgBox("Source 'AP' cannot be used when posting from Job Cost.", _
            MsgBoxStyle.Exclamation, "Job Cost Data Entry")
            txtSource.Text = ""
            txtSource.Focus()
            Exit Sub
        End If

        ' GLSOR is filled only the first time it is found empty.
        If frmMain.CometDataSet.GLSOR.Rows.Count = 0 Then
            daGLSORAdapter.Fill(frmMain.CometDataSet.GLSOR)
        End If
        ' The lookup uses the text as typed; the text is upper-cased only after the code is found.
        Dim srcRow As CometDatabaseDataSet.GLSORRow = frmMain.CometDataSet.GLSOR.FindBySorCode(txtSource.Text)
        If srcRow Is Nothing Then
            MsgBox("Invalid Source.", _
                    MsgBoxStyle.Exclamation, "Invalid Source")
            txtSource.Text = ""
            txtSource.Select()
            Exit Sub
        End If
        ' The grid filter below and every DatSorc stamp later use this upper-case text.
        txtSource.Text = StrConv(txtSource.Text, VbStrConv.Uppercase)
        'Disable Source textbox, enable grid
        txtSource.Enabled = False
        ' JCDATTEMP is refilled from the database each time a source is accepted, so saved entries
        ' show together with new typing.
        daJCDATTEMPAdapter.Fill(frmMain.CometDataSet.JCDATTEMP)
        ' Binding is set again on every accepted source because AcceptRoutine unbinds the grid
        ' after a save.
        grdEX1.BoundMode = BoundMode.Bound
        grdEX1.DataSource = frmMain.CometDataSet.JCDATTEMP
        grdEX1.DataMember = frmMain.CometDataSet.JCDATTEMP.TableName
        grdEX1.Enabled = True
        'Filter Grid
        Dim colSource As GridEXColumn
        Dim filterItem As GridEXFilterCondition
        Dim fc As New GridEXFilterCondition
        colSource = grdEX1.RootTable.Columns("DatSorc")
        ' The first condition keeps only rows whose DatSorc equals the chosen source.
        filterItem = New GridEXFilterCondition(colSource, ConditionOperator.Equal, txtSource.Text)
        fc.AddCondition(filterItem)
        ' Every operator except the one hard-coded ID also sees only the rows whose DatOptrID is
        ' their own.
        If Not frmMain.g_UserIDLoggedIn.Equals("ADMN3", StringComparison.CurrentCultureIgnoreCase) Then
            colSource = grdEX1.RootTable.Columns("DatOptrID")
            filterItem = New GridEXFilterCondition(colSource, ConditionOperator.Equal, frmMain.g_UserIDLoggedIn)
            fc.AddCondition(filterItem)
        End If
        grdEX1.RootTable.FilterCondition = fc

        ' After the checks above, txtSource is not empty here. The block shows and places the grid
        ' and puts the cursor on row 0, column 1 with its text selected.
        If txtSource.Text <> "" Then
            btnAccept.Enabled = True
            btnDelete.Enabled = True
            grdEX1.Visible = True
            grdEX1.Top = txtSource.Bottom + 13
            grdEX1.Height = txtTotalDebit.Top - 50
            grdEX1.Width = Me.Width - 32
            grdEX1.Select()
            picSrcLookup.Visible = False
            grdEX1.Row = 0
            grdEX1.Col = 1
            grdEX1.SelectCurrentCellText()
        End If
        ' Totals are computed only when the grid has rows.
        If grdEX1.RowCount > 0 Then
            GetBalance()
        End If
    End Sub
    ''' <summary>
    ''' Runs as the grid commits a new row. It stamps DatSorc with the current source and copies the
    ''' row's project, job, vendor, reference and comment into the tmp fields, using an empty string
    ''' for DBNull, for grdEX1_KeyDown to paste into the next row.
    ''' </summary>
    Private Sub grdEX1_AddingRecord(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles grdEX1.AddingRecord
        If grdEX1.CurrentRow Is Nothing Then Exit Sub
        ' GetValue reads the current row; a checked Selector on the row being added is kept for
        ' btnDelete_Click.
        If grdEX1.GetValue("Selector") = True Then
            AddedRowSelected = grdEX1.CurrentRow
        End If
        grdEX1.SetValue("DatSorc", txtSource.Text)
        ' Hides the closed-job label left over from the previous row; txtDesc is hidden the same
        ' way at the end.
        txtClosedJob.Visible = False
        'set tmp Vars for subsequent data entries
        If Not IsDBNull(grdEX1.CurrentRow.Cells("DatPrNo").Value) Then
            tmpProj = grdEX1.CurrentRow.Cells("DatPrNo").Value
        Else
            tmpProj = ""
        End If
        If Not IsDBNull(grdEX1.CurrentRow.Cells("DatJbNo").Value) Then
            tmpJob = grdEX1.CurrentRow.Cells("DatJbNo").Value
        Else
            tmpJob = ""
        End If
        If Not IsDBNull(grdEX1.CurrentRow.Cells("DatVnNo").Value) Then
            tmpVend = grdEX1.CurrentRow.Cells("DatVnNo").Value
        Else
            tmpVend = ""
        End If
        If Not IsDBNull(grdEX1.CurrentRow.Cells("DatRefr").Value) Then
            tmpRef = grdEX1.CurrentRow.Cells("DatRefr").Value
        Else
            tmpRef = ""
        End If
        If Not IsDBNull(grdEX1.CurrentRow.Cells("DatComt").Value) Then
            tmpComnt = grdEX1.CurrentRow.Cells("DatComt").Value
        Else
            tmpComnt = ""
        End If
        txtDesc.Visible = False

    End Sub

    ''' <summary>
    ''' Same handling as the F5 branch of txtSource_KeyDown, reached by clicking the lookup picture.
    ''' </summary>
    Private Sub picSrcLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picSrcLookup.Click
        With frmGLSrcLookup
            .DestinationField = txtSource
            If .ShowDialog() = DialogResult.OK Then
                If UCase(txtSource.Text) = "AP" Then
                    txtSource.Focus()
                    picSrcLookup.Focus()
                End If
                If txtSource.Text <> "" Then    'User selected a source
                    txtSource.Enabled = False
                    picSrcLookup.Visible = False
                    grdEX1.Enabled = True
                Else    'User press ESC in Source Lookup
                    txtSource.Enabled = True
                    picSrcLookup.Visible = True
                    grdEX1.Enabled = False
                    txtSource.Text = ""
                    txtSource.Focus()
                End If
            End If
        End With
    End Sub
    ''' <summary>
    ''' After a cell value is committed, shows the name of the looked-up project, job, phase or
    ''' account in txtDesc just under the edited cell, and keeps the totals and the remembered date
    ''' current. Blank project, job and phase cells are set to DBNull with empty text.
    ''' </summary>
    Private Sub grdEX1_CellUpdated(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles grdEX1.CellUpdated
        Dim JCPRJRow As CometDatabaseDataSet.JCPRJRow
        Dim JCDESRow As CometDatabaseDataSet.JCDESRow
        Dim JCJPHRow As CometDatabaseDataSet.JCJPHRow
        Dim DebitActRow As CometDatabaseDataSet.SHACTRow
        Dim CreditActRow As CometDatabaseDataSet.SHACTRow

        If Not e.Column Is Nothing Then
            Select Case e.Column.Key
                Case "DatPrNo"
                    ' Or evaluates both sides. A DBNull value and empty text both count as blank.
                    If (grdEX1.CurrentRow.Cells("DatPrNo").Value Is DBNull.Value) Or _
                    (grdEX1.CurrentRow.Cells("DatPrNo").Text = "") Then
                        grdEX1.CurrentRow.Cells("DatPrNo").Value = DBNull.Value
                        grdEX1.CurrentRow.Cells("DatPrNo").Text = ""
                    Else
                        ' FindByPrjNo receives the cell's raw value. With no match, txtDesc keeps
                        ' its previous text and position.
                        JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(grdEX1.CurrentRow.Cells("DatPrNo").Value)
                        If Not JCPRJRow Is Nothing Then
                            Dim currCellCoordinate As Point
                            Dim cellRec As Rectangle
                            txtDesc.Text = JCPRJRow.PrjName
                            ' GetCellBounds gives the cell rectangle inside the grid. txtDesc goes
                            ' to the cell's horizontal middle and bottom edge, shifted down by the
                            ' grid's Top. A cell at X 200, width 80, Y 40, height 20 in a grid at
                            ' Top 60 puts txtDesc at Left 240, Top 120. An empty rectangle leaves
                            ' the point at 0,0.
                            cellRec = grdEX1.GetCellBounds(grdEX1.Row, grdEX1.Col) 'row,col = 0 based
                            If Not cellRec.IsEmpty Then
                                currCellCoordinate = New Point(cellRec.X + cellRec.Width / 2, _
                                cellRec.Y + cellRec.Height)
                            End If
                            ' Hidden while it moves, then shown and brought in front of the grid.
                            txtDesc.Visible = False
                            txtDesc.Left = currCellCoordinate.X
                            txtDesc.Top = currCellCoordinate.Y + grdEX1.Top
                            txtDesc.Visible = True
                            txtDesc.BringToFront()
                        End If
                    End If
                    
                Case "DatJbNo"
                    If (grdEX1.CurrentRow.Cells("DatJbNo").Value Is DBNull.Value) Or _
                    (grdEX1.CurrentRow.Cells("DatJbNo").Text = "") Then
                        grdEX1.CurrentRow.Cells("DatJbNo").Value = DBNull.Value
                        grdEX1.CurrentRow.Cells("DatJbNo").Text = ""
                    Else
                        ' A job with no project is refused and cleared, and Exit Sub skips the
                        ' description lookup.
                        If (grdEX1.CurrentRow.Cells("DatPrNo").Value Is DBNull.Value) Or _
                        (grdEX1.CurrentRow.Cells("DatPrNo").Text = "") Then
                            MsgBox("Project is required in order to enter a Job.", _
                            MsgBoxStyle.Exclamation, "Job")
                            grdEX1.CurrentRow.Cells("DatJbNo").Value = DBNull.Value
                            grdEX1.CurrentRow.Cells("DatJbNo").Text = ""
                            Exit Sub
                        End If
                        ' Jobs are keyed by project and job together.
                        JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(grdEX1.CurrentRow.Cells("DatPrNo").Value, _
                                                            grdEX1.CurrentRow.Cells("DatJbNo").Value)
                        If Not JCDESRow Is Nothing Then
                            Dim currCellCoordinate As Point
                            Dim cellRec As Rectangle
                            txtDesc.Text = JCDESRow.DesName
                            cellRec = grdEX1.GetCellBounds(grdEX1.Row, grdEX1.Col) 'row,col = 0 based
                            If Not cellRec.IsEmpty Then
                                currCellCoordinate = New Point(cellRec.X + cellRec.Width / 2, _
                                cellRec.Y + cellRec.Height)
                            End If
                            txtDesc.Visible = False
                            txtDesc.Left = currCellCoordinate.X
                            txtDesc.Top = currCellCoordinate.Y + grdEX1.Top
                            txtDesc.Visible = True
                            txtDesc.BringToFront()
                        End If
                    End If       
                Case "DatPhNo"
                    If (grdEX1.CurrentRow.Cells("DatPhNo").Value Is DBNull.Value) Or _
                    (grdEX1.CurrentRow.Cells("DatPhNo").Text = "") Then
                        grdEX1.CurrentRow.Cells("DatPhNo").Value = DBNull.Value
                        grdEX1.CurrentRow.Cells("DatPhNo").Text = ""
                    Else
                        ' Phases are keyed by project, job and phase together.
                        JCJPHRow = frmMain.CometDataSet.JCJPH.FindByJPhPrNoJPhJbNoJPhPhNo(grdEX1.CurrentRow.Cells("DatPrNo").Value, _
                                                                 grdEX1.CurrentRow.Cells("DatJbNo").Value, _
                                                                 grdEX1.CurrentRow.Cells("DatPhNo").Value)
                        If Not JCJPHRow Is Nothing Then
                            Dim currCellCoordinate As Point
                            Dim cellRec As Rectangle
                            txtDesc.Text = JCJPHRow.JPhDesc
                            cellRec = grdEX1.GetCellBounds(grdEX1.Row, grdEX1.Col) 'row,col = 0 based
                            If Not cellRec.IsEmpty Then
                                currCellCoordinate = New Point(cellRec.X + cellRec.Width / 2, _
                                cellRec.Y + cellRec.Height)
                            End If
                            txtDesc.Visible = False
                            txtDesc.Left = currCellCoordinate.X
                            txtDesc.Top = currCellCoordinate.Y + grdEX1.Top
                            txtDesc.Visible = True
                            txtDesc.BringToFront()
                        End If
                    End If
                ' Only a valid date is remembered, and it becomes the default for the next empty
                ' date cell.
                Case "DatDate"
                    If IsDate((grdEX1.CurrentRow.Cells("DatDate").Value)) Then
                        tmpDate = CType(grdEX1.CurrentRow.Cells("DatDate").Value, Date)
                    End If
                ' Amount and account edits change the totals. For the account columns, GetBalance
                ' runs before the account description is placed.
                Case "DatAmnt"
                   GetBalance()
                Case "DatDebit"
                    GetBalance()
                    ' An unknown account shows no description; rejecting it is left to
                    ' grdEX1_UpdatingCell.
                    DebitActRow = frmMain.CometDataSet.SHACT.FindByActAcct(grdEX1.CurrentRow.Cells("DatDebit").Value)
                    If Not DebitActRow Is Nothing Then
                        Dim currCellCoordinate As Point
                        Dim cellRec As Rectangle
                        txtDesc.Text = DebitActRow.ActDesc
                        cellRec = grdEX1.GetCellBounds(grdEX1.Row, grdEX1.Col) 'row,col = 0 based
                        If Not cellRec.IsEmpty Then
                            currCellCoordinate = New Point(cellRec.X + cellRec.Width / 2, _
                            cellRec.Y + cellRec.Height)
                        End If
                        txtDesc.Visible = False
                        txtDesc.Left = currCellCoordinate.X
                        txtDesc.Top = currCellCoordinate.Y + grdEX1.Top
                        txtDesc.Visible = True
                        txtDesc.BringToFront()
                    End If
                Case "DatCredit"
                    GetBalance()
                    CreditActRow = frmMain.CometDataSet.SHACT.FindByActAcct(grdEX1.CurrentRow.Cells("DatCredit").Value)
                    If Not CreditActRow Is Nothing Then
                        Dim currCellCoordinate As Point
                        Dim cellRec As Rectangle
                        txtDesc.Text = CreditActRow.ActDesc
                        cellRec = grdEX1.GetCellBounds(grdEX1.Row, grdEX1.Col) 'row,col = 0 based
                        If Not cellRec.IsEmpty Then
                            currCellCoordinate = New Point(cellRec.X + cellRec.Width / 2, _
                            cellRec.Y + cellRec.Height)
                        End If
                        txtDesc.Visible = False
                        txtDesc.Left = currCellCoordinate.X
                        txtDesc.Top = currCellCoordinate.Y + grdEX1.Top
                        txtDesc.Visible = True
                        txtDesc.BringToFront()
                    End If
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Column buttons open the same lookups as F5 in grdEX1_KeyDown and then move on one field:
    ''' project to job, job to phase, phase to vendor, vendor to reference, debit to credit, credit
    ''' to comment.
    ''' </summary>
    Private Sub grdEX1_ColumnButtonClick(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles grdEX1.ColumnButtonClick
        If e.Column.Key = "DatPrNo" Then
            ShowProjects()
            grdEX1.CurrentColumn = grdEX1.RootTable.Columns("DatJbNo")
        ElseIf e.Column.Key = "DatJbNo" Then
            ShowJobs()
            grdEX1.CurrentColumn = grdEX1.RootTable.Columns("DatPhNo")
        ElseIf e.Column.Key = "DatPhNo" Then
            ShowPhases()
            grdEX1.CurrentColumn = grdEX1.RootTable.Columns("DatVnNo")
        ElseIf e.Column.Key = "DatVnNo" Then
            ShowVendors()
            grdEX1.CurrentColumn = grdEX1.RootTable.Columns("DatRefr")
        ElseIf e.Column.Key = "DatDebit" Then
            ShowDebitAccounts()
            grdEX1.CurrentColumn = grdEX1.RootTable.Columns("DatCredit")
        ElseIf e.Column.Key = "DatCredit" Then
            ShowCreditAccounts()
            grdEX1.CurrentColumn = grdEX1.RootTable.Columns("DatComt")
        End If
    End Sub
    ''' <summary>
    ''' Every move to a new cell selects its text, so typing replaces it.
    ''' </summary>
    Private Sub grdEX1_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.CurrentCellChanged
        grdEX1.SelectCurrentCellText()
    End Sub
    ''' <summary>
    ''' When the cell change involves DatDate, an invalid or empty date in the current row is
    ''' filled. It gets today's date when nothing is remembered, otherwise the last remembered date.
    ''' A valid date already there becomes the remembered one when the row's DatSorc is set.
    ''' </summary>
    Private Sub grdEX1_CurrentCellChanging(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.CurrentCellChangingEventArgs) Handles grdEX1.CurrentCellChanging
        If Not e.Column Is Nothing Then
            Select Case e.Column.Key
                Case "DatDate" 'Default or reset date if user goes thru the rows to fix dates w/o having to tab to date field
                    If Not grdEX1.CurrentRow Is Nothing Then
                        If Not IsDate((grdEX1.CurrentRow.Cells("DatDate").Value)) Then
                            ' A DateDiff of 0 days against the year-1 date means no date has been
                            ' remembered yet. Today's date is then both written and remembered.
                            If (DateDiff(DateInterval.Day, tmpDate, #1/1/0001#) = 0L) Then
                                grdEX1.SetValue("DatDate", Today.Date)
                                tmpDate = CType(grdEX1.CurrentRow.Cells("DatDate").Value, Date)
                            Else
                                grdEX1.SetValue("DatDate", tmpDate)
                            End If
                        Else
                            If Not IsDBNull(grdEX1.GetValue("DatSorc")) Then
                                tmpDate = CType(grdEX1.CurrentRow.Cells("DatDate").Value, Date)
                            End If
                        End If
                    End If
                ' The amount and account cases are empty, so leaving those cells fills nothing.
                Case "DatAmnt"
                Case "DatDebit"
                Case "DatCredit"
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handles grid keys: F5 opens the lookup for the current column, and Enter or Tab pastes
    ''' remembered values into blank cells.
    ''' </summary>
    Private Sub grdEX1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdEX1.KeyDown
        Dim JCDESRow As CometDatabaseDataSet.JCDESRow

        Select Case e.KeyCode
            Case Keys.F5
                ' Each F5 lookup is followed by the same move to the next field as in
                ' grdEX1_ColumnButtonClick.
                If grdEX1.CurrentColumn.Key = "DatPrNo" Then
                    ShowProjects()
                    grdEX1.CurrentColumn = grdEX1.RootTable.Columns("DatJbNo")
                ElseIf grdEX1.CurrentColumn.Key = "DatJbNo" Then
                    ShowJobs()
                    grdEX1.CurrentColumn = grdEX1.RootTable.Columns("DatPhNo")
                ElseIf grdEX1.CurrentColumn.Key = "DatPhNo" Then
                    ShowPhases()
                    grdEX1.CurrentColumn = grdEX1.RootTable.Columns("DatVnNo")
                ElseIf grdEX1.CurrentColumn.Key = "DatVnNo" Then
                    ShowVendors()
                    grdEX1.CurrentColumn = grdEX1.RootTable.Columns("DatRefr")
                ElseIf grdEX1.CurrentColumn.Key = "DatDebit" Then
                    ShowDebitAccounts()
                    grdEX1.CurrentColumn = grdEX1.RootTable.Columns("DatCredit")
                ElseIf grdEX1.CurrentColumn.Key = "DatCredit" Then
                    ShowCreditAccounts()
                    grdEX1.CurrentColumn = grdEX1.RootTable.Columns("DatComt")
                End If
            ' Each case pastes only into a DBNull cell and only when a remembered value exists.
            ' The key is not marked handled, so the grid still processes Enter or Tab afterwards.
            Case Keys.Enter, Keys.Tab   'Re-fill the blank cell upon tab/enter
                Select Case grdEX1.CurrentColumn.Key
                    Case "DatPrNo"
                        If IsDBNull(grdEX1.CurrentRow.Cells("DatPrNo").Value) Then
                            If Not (tmpProj = "") Then
                                grdEX1.CurrentRow.Cells("DatPrNo").Value = tmpProj
                                Exit Sub
                            End If
                        End If
                    Case "DatJbNo"
                        If IsDBNull(grdEX1.CurrentRow.Cells("DatJbNo").Value) Then
                            ' A remembered job is pasted only when the row already has a project.
                            ' It is then checked against tmpProj, not against the row's own
                            ' project. On a match, the job's account fills DatDebit, and status 1
                            ' shows txtClosedJob.
                            If (Not IsDBNull(grdEX1.CurrentRow.Cells("DatPrNo").Value)) Then
                                If Not (tmpJob = "") Then
                                    grdEX1.CurrentRow.Cells("DatJbNo").Value = tmpJob
                                    If frmMain.CometDataSet.JCDES.Rows.Count = 0 Then
                                        daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
                                    End If
                                    If Not ((tmpJob = "") Or (tmpProj = "")) Then
                                        JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(tmpProj, tmpJob)
                                        ' With no match, the pasted job stays in the cell and only
                                        ' the message is shown.
                                        If JCDESRow Is Nothing Then
                                            MsgBox("This is not a valid job number.  Please re-enter the job number or use the lookup option.", _
                                            MsgBoxStyle.Exclamation, "Job Validation Error")
                                            Exit Sub
                                        End If
                                        If Not JCDESRow.DesAccount = String.Empty Then
                                            grdEX1.CurrentRow.Cells("DatDebit").Value = JCDESRow.DesAccount.ToString
                                        End If
                                        If JCDESRow.DesStat = 1 Then
                                            txtClosedJob.Visible = True
                                        Else
                                            txtClosedJob.Visible = False
                                        End If
                                    End If
                                    Exit Sub
                                End If
                            End If
                        End If
                    Case "DatVnNo"
                        If IsDBNull(grdEX1.CurrentRow.Cells("DatVnNo").Value) Then
                            If Not (tmpVend = "") Then
                                grdEX1.CurrentRow.Cells("DatVnNo").Value = tmpVend
                                Exit Sub
                            End If
                        End If
                    Case "DatRefr"
                        If IsDBNull(grdEX1.CurrentRow.Cells("DatRefr").Value) Then
                            If Not (tmpRef = "") Then
                                grdEX1.CurrentRow.Cells("DatRefr").Value = tmpRef
                                Exit Sub
                            End If
                        End If
                    Case "DatComt"
                        If IsDBNull(grdEX1.CurrentRow.Cells("DatComt").Value) Then
                            If Not (tmpComnt = "") Then
                                grdEX1.CurrentRow.Cells("DatComt").Value = tmpComnt
                                Exit Sub
                            End If
                        End If
                End Select
        End Select
    End Sub
    ''' <summary>
    ''' Opens the project lookup modally and, on OK, writes SelectedProject into the current row's
    ''' DatPrNo. DestinationField is Nothing because the value goes into the grid, not a text box.
    ''' The dialog is disposed after each use, whether or not the user chose.
    ''' </summary>
    Private Sub ShowProjects()
        With frmJCProjectLookup
            .DestinationField = Nothing
            If .ShowDialog() = DialogResult.OK Then
                grdEX1.SetValue("DatPrNo", .SelectedProject)
            End If
            .Dispose()
        End With
    End Sub

    ''' <summary>
    ''' The job lookup receives the row's project text as its argument, and its SelectedJob goes to
    ''' DatJbNo on OK.
    ''' </summary>
    Private Sub ShowJobs()
        With frmJCJobLookup
            .DestinationField = Nothing
            If .ShowDialog(grdEX1.CurrentRow.Cells("DatPrNo").Text) = DialogResult.OK Then
                grdEX1.SetValue("DatJbNo", frmJCJobLookup.SelectedJob)
            End If
            frmJCJobLookup.Dispose()
        End With
    End Sub

    ''' <summary>
    ''' The phase lookup receives the project and job text. An empty SelectedPhase leaves DatPhNo
    ''' unchanged even on OK.
    ''' </summary>
    Private Sub ShowPhases()
        With frmJCPhaseLookup
            .DestinationField = Nothing
            If .ShowDialog(grdEX1.CurrentRow.Cells("DatPrNo").Text, grdEX1.CurrentRow.Cells("DatJbNo").Text) = DialogResult.OK Then
                If Not .SelectedPhase = String.Empty Then
                    grdEX1.SetValue("DatPhNo", frmJCPhaseLookup.SelectedPhase)
                End If
            End If
            .Dispose()
        End With
    End Sub

    ''' <summary>
    ''' On OK, the chosen vendor goes into DatVnNo.
    ''' </summary>
    Private Sub ShowVendors()
        With frmAPVendorLookup
            .DestinationField = Nothing
            If .ShowDialog() = DialogResult.OK Then
                grdEX1.SetValue("DatVnNo", frmAPVendorLookup.SelectedVendor)
            End If
            .Dispose()
        End With
    End Sub

    ''' <summary>
    ''' The debit and credit lookups share frmGLAcctLookup, called with an empty string argument.
    ''' They differ only in the column that receives SelectedAccount.
    ''' </summary>
    Private Sub ShowDebitAccounts()
        With frmGLAcctLookup
            .DestinationField = Nothing
            If .ShowDialog("") = DialogResult.OK Then
                grdEX1.SetValue("DatDebit", frmGLAcctLookup.SelectedAccount)
            End If
            .Dispose()
        End With
    End Sub
    Private Sub ShowCreditAccounts()
        With frmGLAcctLookup
            .DestinationField = Nothing
            If .ShowDialog("") = DialogResult.OK Then
                grdEX1.SetValue("DatCredit", frmGLAcctLookup.SelectedAccount)
            End If
            .Dispose()
        End With
    End Sub
    ''' <summary>
    ''' A '+' typed in the grid runs AcceptEntries; the Boolean result is not used here.
    ''' </summary>
    Private Sub grdEX1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles grdEX1.KeyPress
        If e.KeyChar = "+" Then
            AcceptEntries()
        End If
    End Sub
    ''' <summary>
    ''' An 8-character numeric date typed without separators is cut 2/2/4 and rejoined with slashes
    ''' before the grid parses it, so 12345678 becomes 12/34/5678. Any other input passes through
    ''' unchanged.
    ''' </summary>
    Private Sub grdEX1_ParseEditValue(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ParseEditValueEventArgs) Handles grdEX1.ParseEditValue
        Select Case e.Column.Key
            Case "DatDate"
                If Len(e.Value) = 8 And IsNumeric(e.Value) Then
                    e.Value = Mid(e.Value, 1, 2) & "/" & _
                    Mid(e.Value, 3, 2) & "/" & _
                    Mid(e.Value, 5, 4)
                End If

        End Select
    End Sub
    ''' <summary>
    ''' Checks a cell's new value before the grid commits it, and setting e.Cancel rejects the edit.
    ''' Each lookup table is filled the first time it is found empty. Reference, amount and comment
    ''' are not looked up anywhere.
    ''' </summary>
    Private Sub grdEX1_UpdatingCell(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.UpdatingCellEventArgs) Handles grdEX1.UpdatingCell
        Dim JCPRJRow As CometDatabaseDataSet.JCPRJRow
        Dim row As Janus.Windows.GridEX.GridEXRow
        Dim JCDESRow As CometDatabaseDataSet.JCDESRow
        Dim val As String
        Dim projVal As String = ""
        Dim jobVal As String = ""
        Dim phVal As String
        Dim JCJPHRow As CometDatabaseDataSet.JCJPHRow
        Dim JCJPHParent As Janus.Windows.GridEX.GridEXRow
        Dim vendVal As String
        Dim APVENRow As CometDatabaseDataSet.APVENRow
        Dim debit As String
        Dim credit As String
        Dim DebitActRow As CometDatabaseDataSet.SHACTRow
        Dim CreditActRow As CometDatabaseDataSet.SHACTRow


        Select Case e.Column.Key
            Case "DatPrNo"
                If frmMain.CometDataSet.JCPRJ.Rows.Count = 0 Then _
                    daJCPRJAdapter.Fill(frmMain.CometDataSet.JCPRJ)
                ' ToString of DBNull is empty, so a cleared cell takes the Else branch.
                val = e.Value.ToString
                If Not val = "" Then
                    JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(val)

                    If JCPRJRow Is Nothing Then
                        MsgBox("This is not a valid project number.  Please re-enter the project number or use the lookup option.", _
                        MsgBoxStyle.Exclamation, "Project Validation Error")
                        e.Cancel = True
                    End If
                Else
                    ' Clearing the project also clears job and phase in the row and forgets the
                    ' remembered project and job, because jobs and phases are looked up under
                    ' their project.
                    tmpProj = ""
                    tmpJob = ""
                    grdEX1.CurrentRow.Cells("DatPrNo").Value = System.DBNull.Value
                    grdEX1.CurrentRow.Cells("DatJbNo").Value = System.DBNull.Value
                    grdEX1.CurrentRow.Cells("DatPhNo").Value = System.DBNull.Value
                End If
            Case "DatJbNo"
                row = grdEX1.CurrentRow
                If Not IsDBNull(row.Cells("DatPrNo").Value) Then
                    projVal = row.Cells("DatPrNo").Value
                Else
                    projVal = ""
                End If
                If frmMain.CometDataSet.JCDES.Rows.Count = 0 Then _
                    daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
                val = e.Value.ToString
                ' Checks run only when both job and project are present. A job typed with no
                ' project passes here and is refused in grdEX1_CellUpdated instead.
                If Not (val = "" Or projVal = "") Then
                    JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(projVal, val)
                    If JCDESRow Is Nothing Then
                        MsgBox("This is not a valid job number.  Please re-enter the job number or use the lookup option.", _
                        MsgBoxStyle.Exclamation, "Job Validation Error")
                        e.Cancel = True
                    Else
                        ' The job's DesAccount becomes the row's debit account only when SHACT
                        ' knows it. Otherwise the user is told to enter the debit by hand, and the
                        ' job itself is still accepted.
                        If Not JCDESRow.DesAccount = String.Empty Then
                            If frmMain.CometDataSet.SHACT.Rows.Count = 0 Then daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
                            If frmMain.CometDataSet.SHACT.FindByActAcct(JCDESRow.DesAccount) Is Nothing Then
                                MsgBox("Account '" & JCDESRow.DesAccount.ToString & "' is not a valid account.  Please fill " & _
                                "debit account in manually.", _
                                MsgBoxStyle.Critical, "Account Validation Error")
                            Else
                                row.Cells("DatDebit").Value = JCDESRow.DesAccount.ToString
                            End If
                        End If
                        ' Status 1 shows txtClosedJob, but the job is still accepted.
                        If JCDESRow.DesStat = 1 Then
                            txtClosedJob.Visible = True
                        Else
                            txtClosedJob.Visible = False
                        End If
                    End If
                End If
            Case "DatPhNo"
                JCJPHParent = grdEX1.CurrentRow
                If Not IsDBNull(JCJPHParent.Cells("DatPrNo").Value) Then
                    projVal = JCJPHParent.Cells("DatPrNo").Value
                Else
                    projVal = ""
                End If
                If Not IsDBNull(JCJPHParent.Cells("DatJbNo").Value) Then
                    jobVal = JCJPHParent.Cells("DatJbNo").Value
                Else
                    jobVal = ""
                End If
                If frmMain.CometDataSet.JCJPH.Rows.Count = 0 Then _
                    daJCJPHAdapter.Fill(frmMain.CometDataSet.JCJPH)
                phVal = e.Value.ToString
                ' A phase is checked only when job and phase are both present; projVal may still
                ' be empty.
                If Not (jobVal = "" Or phVal = "") Then
                    JCJPHRow = frmMain.CometDataSet.JCJPH.FindByJPhPrNoJPhJbNoJPhPhNo(projVal, jobVal, phVal)
                    If JCJPHRow Is Nothing Then
                        MsgBox("This is not a valid phase number.  Please re-enter the phase number or use the lookup option.", _
                        MsgBoxStyle.Exclamation, "Phase Validation Error")
                        e.Cancel = True

                    End If
                End If
            Case "DatVnNo"
                If frmMain.CometDataSet.APVEN.Rows.Count = 0 Then _
                    daAPVenAdapter.Fill(frmMain.CometDataSet.APVEN)
                vendVal = e.Value.ToString
                ' A blank vendor is accepted without a lookup.
                If Not vendVal = "" Then
                    APVENRow = frmMain.CometDataSet.APVEN.FindByVenNo(vendVal)

                    If APVENRow Is Nothing Then
                        MsgBox("This is not a valid vendor number.  Please re-enter the vendor number or use the lookup option.", _
                        MsgBoxStyle.Exclamation, "Vendor Validation Error")
                        e.Cancel = True

                    End If
                End If
            ' Reference has no checks.
            Case "DatRefr"
            Case "DatAmnt"
                ' With no phase entered, committing an amount clears project, job, phase and the
                ' debit account in the row. It also forgets the remembered project and job so they
                ' are not pasted into the next row.
                If grdEX1.CurrentRow.Cells("DatPhNo").Text = String.Empty Then
                    'user did not enter a phase, hence did not enter an acct
                    grdEX1.CurrentRow.Cells("DatPrno").Value = System.DBNull.Value
                    grdEX1.CurrentRow.Cells("DatPrno").Text = ""
                    grdEX1.CurrentRow.Cells("DatJbNo").Value = System.DBNull.Value
                    grdEX1.CurrentRow.Cells("DatJbNo").Text = ""
                    grdEX1.CurrentRow.Cells("DatPhNo").Value = System.DBNull.Value
                    grdEX1.CurrentRow.Cells("DatPhNo").Text = ""
                    grdEX1.CurrentRow.Cells("DatDebit").Text = ""
                    grdEX1.CurrentRow.Cells("DatDebit").Value = ""

                    tmpProj = ""
                    tmpJob = ""
                End If
            Case "DatDebit"
                ' The typed account is normalized by FormatAccountNumber, and the normalized text
                ' replaces the edit value before the lookup.
                e.Value = FormatAccountNumber(e.Value.ToString)
                If frmMain.CometDataSet.SHACT.Rows.Count = 0 Then _
                    daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
                debit = e.Value.ToString
                If Not debit = "" Then
                    DebitActRow = frmMain.CometDataSet.SHACT.FindByActAcct(debit)
                    grdEX1.CurrentRow.Cells("DatDebit").Value = debit
                    If DebitActRow Is Nothing Then
                        MsgBox("This is not a valid account.  Please re-enter the account number or use the account " & _
                        "lookup option.", _
                        MsgBoxStyle.Exclamation, "Account Validation Error")
                        e.Cancel = True
                    ElseIf DebitActRow.ActType <> 0.0# Then
                        MsgBox("This is not a postable account.  Please enter a valid postable account.", _
                        MsgBoxStyle.Exclamation, "Account Validation Error")
                        e.Cancel = True
                    End If
                Else
                    ' A blank debit sets the cell value to 0 with empty text.
                    grdEX1.CurrentRow.Cells("DatDebit").Value = 0
                    grdEX1.CurrentRow.Cells("DatDebit").Text = ""
                End If
            ' Same rules as DatDebit, applied to the credit column.
            Case "DatCredit"
                e.Value = FormatAccountNumber(e.Value.ToString)
                If frmMain.CometDataSet.SHACT.Rows.Count = 0 Then _
                    daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
                credit = e.Value.ToString
                If Not credit = "" Then
                    CreditActRow = frmMain.CometDataSet.SHACT.FindByActAcct(credit)
                    grdEX1.CurrentRow.Cells("DatCredit").Value = credit
                    If CreditActRow Is Nothing Then
                        MsgBox("This is not a valid account.  Please re-enter the account number or use the account " & _
                        "lookup option.", _
                        MsgBoxStyle.Exclamation, "Account Validation Error")
                        e.Cancel = True
                    ElseIf CreditActRow.ActType <> 0.0# Then
                        MsgBox("This is not a postable account.  Please enter a valid postable account.", _
                        MsgBoxStyle.Exclamation, "Account Validation Error")
                        e.Cancel = True
                    End If
                Else
                    grdEX1.CurrentRow.Cells("DatCredit").Value = 0
                    grdEX1.CurrentRow.Cells("DatCredit").Text = ""
                End If
            Case "DatComt"
        End Select
    End Sub
    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        AcceptEntries()
    End Sub
    ''' <summary>
    ''' Checks every grid row, then checks that debits equal credits, and saves through
    ''' AcceptRoutine. It returns False at the first failing row, with the grid moved to the
    ''' offending cell, when an out-of-balance batch is not posted, or when the save left changes
    ''' pending. Otherwise it returns True, including when the grid has no rows.
    ''' </summary>
    Private Function AcceptEntries() As Boolean
        Dim Bal As Double
        Dim row As Janus.Windows.GridEX.GridEXRow
        txtDesc.Visible = False
        If Not grdEX1.Row = (grdEX1.RowCount - 1) Then
            grdEX1.Row = grdEX1.RowCount - 1
        End If
        For Each row In grdEX1.GetRows()

            ' Row numbers in messages are 1-based, so Position 0 is reported as Row 1.
            If Not IsDate(row.Cells("DatDate").Value) Then
                MsgBox("Row " & (row.Position + 1).ToString & " does not meet validation.  Each row must have a date.", _
                    MsgBoxStyle.Exclamation, "Validation")
                grdEX1.Row = row.Position
                grdEX1.Col = grdEX1.CurrentRow.Cells("DatDate").Column.Index
                Return False
            Else
                ' Dates must lie from the fiscal-year start through the period-13 cutoff, both
                ' ends included. The same bounds pick the balance column in GetActBalnNo at
                ' posting.
                If (row.Cells("DatDate").Value < frmMain.g_CmpFYStart) Or _
                    (row.Cells("DatDate").Value > frmMain.g_CmpPeriod13Cutoff) Then
                    MsgBox("Row " & (row.Position + 1).ToString & " does not meet validation.  Each row must have a date within the " & _
                            "Fiscal Year or Period 13.", _
                        MsgBoxStyle.Exclamation, "Validation")
                    grdEX1.Row = row.Position
                    grdEX1.Col = grdEX1.CurrentRow.Cells("DatDate").Column.Index
                    Return False
                End If
            End If

            ' ToString of DBNull is empty, so a missing amount fails this first test before the
            ' comparison with 0 is tried.
            If row.Cells("DatAmnt").Value.ToString = String.Empty Then
                MsgBox("Row " & (row.Position + 1).ToString & " does not meet validation.  Each row must have an amount.", _
                    MsgBoxStyle.Exclamation, "Validation")
                grdEX1.Row = row.Position
                grdEX1.Col = grdEX1.CurrentRow.Cells("DatAmnt").Column.Index
                Return False
            ElseIf row.Cells("DatAmnt").Value = 0 Then
                MsgBox("Row " & (row.Position + 1).ToString & " must contain an amount greater than 0", _
                    MsgBoxStyle.Exclamation, "Validation")
                grdEX1.Row = row.Position
                grdEX1.Col = grdEX1.CurrentRow.Cells("DatAmnt").Column.Index
                Return False
            End If

            ' SHACT is checked for rows on every pass and filled only when empty.
            If frmMain.CometDataSet.SHACT.Rows.Count = 0 Then daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)

            ' Accounts are optional on a row, but one that is present must exist in SHACT. Its
            ' type was already checked in grdEX1_UpdatingCell.
            If Not row.Cells("DatDebit").Value.ToString = String.Empty Then
                If frmMain.CometDataSet.SHACT.FindByActAcct(row.Cells("DatDebit").Value) Is Nothing Then
                    MsgBox("Row " & (row.Position + 1).ToString & " contains an invalid debit account.", _
                    MsgBoxStyle.Exclamation, "Validation")
                    grdEX1.Row = row.Position
                    grdEX1.Col = grdEX1.CurrentRow.Cells("DatDebit").Column.Index
                    Return False
                End If
            End If

            If Not row.Cells("DatCredit").Value.ToString = String.Empty Then
                If frmMain.CometDataSet.SHACT.FindByActAcct(row.Cells("DatCredit").Value) Is Nothing Then
                    MsgBox("Row " & (row.Position + 1).ToString & " contains an invalid credit account.", _
                    MsgBoxStyle.Exclamation, "Validation")
                    grdEX1.Row = row.Position
                    grdEX1.Col = grdEX1.CurrentRow.Cells("DatCredit").Column.Index
                    Return False
                End If
            End If
        Next

        ' GetBalance returns total debits minus total credits. Debits of 300 and credits of 250
        ' give 50, which blocks a normal accept.
        Bal = GetBalance()
        If Bal <> 0 Then
            ' Only the hard-coded operator ID may post an out-of-balance batch, and only after
            ' confirming; every other operator is refused.
            If frmMain.g_UserIDLoggedIn.Equals("ADMN3", StringComparison.CurrentCultureIgnoreCase) Then
                If MsgBox(String.Format("Credit and Debit entries out of balance by {0}.  Do you want to post" & _
                          " this transaction?", _
                        FormatCurrency(Bal)), MsgBoxStyle.YesNo, "Out of Balance Confirmation") = MsgBoxResult.Yes Then
                    AcceptRoutine()
                    ' AcceptRoutine shows its own error and returns normally when its write fails,
                    ' so changes still pending in JCDATTEMP are how a failure is seen here.
                    If frmMain.CometDataSet.JCDATTEMP.GetChanges() IsNot Nothing Then Return False
                Else
                    ' Answering No returns the cursor to row 0, column 1 with its text selected.
                    grdEX1.Row = 0
                    grdEX1.Col = 1
                    grdEX1.SelectCurrentCellText()
                    Return False ' user selects No
                End If
            Else
                MsgBox(String.Format("Credit and Debit entries out of balance by {0}.", _
                          FormatCurrency(Bal)), MsgBoxStyle.Exclamation, "Out of Balance")

                Return False ' cannot accept entries, amount & debit & credit do not balance out
            End If
        Else
            AcceptRoutine()
            If frmMain.CometDataSet.JCDATTEMP.GetChanges() IsNot Nothing Then Return False
            ' After a balanced save, the totals and all remembered values are cleared so the next
            ' batch starts without defaults. The out-of-balance path does not clear them.
            txtTotalAmount.Text = ""
            txtTotalDebit.Text = ""
            txtTotalCredit.Text = ""


            tmpDate = "01/01/0001"
            tmpProj = ""
            tmpJob = ""
            tmpVend = ""
            tmpRef = ""
            tmpComnt = ""
        End If
        Return True
    End Function
  ''' <summary>
  ''' Stamps every grid row with the source, operator and unposted flag, and splits rows that carry
  ''' both a debit and a credit account into two JCDATTEMP rows. It then writes the table and, on
  ''' success, unbinds and clears the grid and returns the screen to source entry.
  ''' </summary>
  Private Sub AcceptRoutine()
        Dim cmpRow As CometDatabaseDataSet.JCDATTEMPRow
        Dim dv As System.Data.DataRowView
        Dim row As Janus.Windows.GridEX.GridEXRow

        For Each row In grdEX1.GetRows

            'New data, add
            If Not (row.Cells("DatDebit").Value.ToString() = Nothing) And Not (row.Cells("DatCredit").Value.ToString() = Nothing) Then
                cmpRow = frmMain.CometDataSet.JCDATTEMP.NewJCDATTEMPRow

                With cmpRow
                    .DatSorc = txtSource.Text
                    .DatUpdat = False
                    .DatDate = CType(row.Cells("DatDate").Value, Date)

                    ' The conversions set the ranges: project to Byte (0 to 255), job and phase to
                    ' Integer, vendor to Short. A value outside its range throws here, before the
                    ' table is written.
                    If Not IsDBNull(row.Cells("DatPrNo").Value) Then .DatPrNo = CType(row.Cells("DatPrNo").Value, Byte)
                    If Not IsDBNull(row.Cells("DatJbNo").Value) Then .DatJbNo = CType(row.Cells("DatJbNo").Value, Integer)
                    If Not IsDBNull(row.Cells("DatPhNo").Value) Then .DatPhNo = CType(row.Cells("DatPhNo").Value, Integer)
                    If Not IsDBNull(row.Cells("DatVnNo").Value) Then .DatVnNo = CType(row.Cells("DatVnNo").Value, Short)
                    If Not IsDBNull(row.Cells("DatRefr").Value) Then .DatRefr = CType(row.Cells("DatRefr").Value, String)
                    If Not IsDBNull(row.Cells("DatQnty").Value) Then .DatQnty = CType(row.Cells("DatQnty").Value, Double)
                    If Not IsDBNull(row.Cells("DatAmnt").Value) Then .DatAmnt = CType(row.Cells("DatAmnt").Value, Decimal)
                    If Not IsDBNull(row.Cells("DatComt").Value) Then .DatComt = CType(row.Cells("DatComt").Value, String)
                    If Not IsDBNull(row.Cells("DatDebit").Value) Then .DatDebit = CType(row.Cells("DatDebit").Value, String)
                    .DatPost = False
                    ' The new row records the logged-in operator, so the operator filter in
                    ' txtSource_LostFocus shows it to them.
                    .DatOptrID = frmMain.g_UserIDLoggedIn
                End With

                frmMain.CometDataSet.JCDATTEMP.AddJCDATTEMPRow(cmpRow)
                ' The original row is edited through its DataRowView, and BeginEdit/EndEdit apply
                ' the four changes as one edit.
                dv = row.DataRow

                dv.BeginEdit()

                With dv
                    .Item("DatSorc") = txtSource.Text
                    .Item("DatDebit") = ""
                    .Item("DatOptrID") = frmMain.g_UserIDLoggedIn
                    .Item("DatPost") = False
                End With

                dv.EndEdit()
            Else
                dv = row.DataRow

                dv.BeginEdit()

                With dv
                    ' Rows with at most one account keep their values. Only the update flag, the
                    ' operator (filled in when missing or empty), the post flag and the source are
                    ' set, so a row entered by another operator keeps that operator's ID.
                    .Item("DatUpDat") = 0

                    If (IsDBNull(.Item("DatOptrID"))) Then
                        .Item("DatOptrID") = frmMain.g_UserIDLoggedIn
                    ElseIf .Item("DatOptrID") = String.Empty Then
                        .Item("DatOptrID") = frmMain.g_UserIDLoggedIn
                    End If
                    .Item("DatPost") = False
                    .Item("DatSorc") = txtSource.Text
                End With

                dv.EndEdit()
            End If

        Next

        'Update Table
        Try
            ' This one Update writes the split rows, the edited rows and any deletes still pending
            ' from the Delete button. If it throws, the message is shown and the grid is left
            ' as it is.
            daJCDATTEMPAdapter.Update(frmMain.CometDataSet.JCDATTEMP)
            frmMain.CometDataSet.JCDATTEMP.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Transaction Exception")
            Exit Sub
        End Try

        'Reset grid
        grdEX1.DataBindings.Clear()
        grdEX1.BoundMode = BoundMode.Unbound
        grdEX1.ClearItems()
        grdEX1.Enabled = False
        ' The remembered date goes back to the year-1 value so the next batch defaults to today.
        tmpDate = "01/01/0001"


        txtSource.Enabled = True
        picSrcLookup.Enabled = True
        picSrcLookup.Visible = True
        btnAccept.Enabled = False
        btnDelete.Enabled = False
        txtSource.Text = ""
        txtSource.Select()

    End Sub
    ''' <summary>
    ''' Totals the amounts of rows with a debit account and of rows with a credit account, writes
    ''' them and an overall amount to the three total boxes, and returns debit total minus credit
    ''' total. Rows without an amount are skipped. A row with both accounts counts on both sides, so
    ''' it leaves the balance unchanged. Rows of 100 debit, 60 credit and 40 credit return 0.
    ''' </summary>
    Private Function GetBalance() As Double
        Dim BalAmt As Double
        Dim CreditAmt As Double
        Dim DebitAmt As Double
        Dim Amt As Double

        Dim row As Janus.Windows.GridEX.GridEXRow
        Dim Dr As Double
        Dim Cr As Double
        Dim Dr1 As Double
        Dim Cr1 As Double

        For Each row In grdEX1.GetRows
            ' Rows with no amount add nothing to any total.
            If IsDBNull(row.Cells("DatAmnt").Value) Or (row.Cells("DatAmnt").Value.ToString = "") Then
                Continue For
            End If

            ' And binds tighter than Or, so this reads as: debit DBNull, or debit blank with
            ' credit DBNull. Amt only feeds txtTotalAmount and is not part of the returned
            ' balance.
            If IsDBNull(row.Cells("DatDebit").Value) Or (row.Cells("DatDebit").Value.ToString = "") And _
            (IsDBNull(row.Cells("DatCredit").Value)) Then
                Amt += row.Cells("DatAmnt").Value
            End If

            ' An account counts when it is neither DBNull nor empty text, and the row's full
            ' amount then goes to that side.
            If IsDBNull(row.Cells("DatCredit").Value) Or (row.Cells("DatCredit").Value.ToString = "") Then
                Cr = 0
            Else
                Cr = row.Cells("DatAmnt").Value
            End If
            If IsDBNull(row.Cells("DatDebit").Value) Or (row.Cells("DatDebit").Value.ToString = "") Then
                Dr = 0
            Else
                Dr = row.Cells("DatAmnt").Value
            End If
            DebitAmt += Dr
            CreditAmt += Cr
            Amt += Cr + Dr
        Next

        ' GetRows leaves out the new row being typed, so only that row is added here.
        If ((grdEX1.RowCount > 0) And (grdEX1.CurrentRow.Position <> 0)) Then
            row = grdEX1.CurrentRow
            With row
                If row IsNot Nothing Then
                    If .RowType = RowType.NewRecord AndAlso Not (.Cells("DatSqNo").Text = String.Empty) Then
                        If Not (IsDBNull(.Cells("DatAmnt").Value)) Then
                            If IsDBNull(.Cells("DatDebit").Value) And IsDBNull(.Cells("DatCredit").Value) Then
                                Amt += .Cells("DatAmnt").Value
                            End If

                            If IsDBNull(.Cells("DatCredit").Value) Or (.Cells("DatCredit").Value.ToString = "") Then
                                Cr1 = 0
                            Else
                                Cr1 = .Cells("DatAmnt").Value
                            End If
                            If IsDBNull(.Cells("DatDebit").Value) Or (.Cells("DatDebit").Value.ToString = "") Then
                                Dr1 = 0
                            Else
                                Dr1 = .Cells("DatAmnt").Value
                            End If

                            DebitAmt += Dr1
                            CreditAmt += Cr1
                            Amt += Cr1 + Dr1

                        End If
                    End If
                End If
            End With
        ElseIf ((grdEX1.RowCount = 2) And (grdEX1.CurrentRow.Position = 0)) Then
            row = grdEX1.CurrentRow
            With row
                If row IsNot Nothing Then
                    If .RowType = RowType.NewRecord AndAlso Not (.Cells("DatSqNo").Text = String.Empty) Then
                        If Not (IsDBNull(.Cells("DatAmnt").Value)) Then
                            If IsDBNull(.Cells("DatDebit").Value) And IsDBNull(.Cells("DatCredit").Value) Then
                                Amt += .Cells("DatAmnt").Value
                            End If

                            If IsDBNull(.Cells("DatCredit").Value) Or (.Cells("DatCredit").Value.ToString = "") Then
                                Cr1 = 0
                            Else
                                Cr1 = .Cells("DatAmnt").Value
                            End If
                            If IsDBNull(.Cells("DatDebit").Value) Or (.Cells("DatDebit").Value.ToString = "") Then
                                Dr1 = 0
                            Else
                                Dr1 = .Cells("DatAmnt").Value
                            End If

                            DebitAmt += Dr1
                            CreditAmt += Cr1
                            Amt += Cr1 + Dr1

                        End If
                    End If
                End If
            End With
        End If
        ' Totals are written by implicit Double-to-String conversion without formatting, so 1234.5
        ' shows as 1234.5, not 1,234.50.
        txtTotalDebit.Text = DebitAmt
        txtTotalCredit.Text = CreditAmt
        txtTotalAmount.Text = Amt
        ' A positive result means more debit than credit.
        BalAmt = DebitAmt - CreditAmt
        Return BalAmt
    End Function
    ''' <summary>
    ''' Builds the report selection string kept on frmMain. It is empty for the hard-coded operator
    ''' ID, so all operators' entries print; otherwise it limits DatOptrID to the current user.
    ''' Single quotes in the ID are doubled, so AB'C is written as 'AB''C'.
    ''' </summary>
    Private Sub SetupReportSQL()
        If frmMain.g_UserIDLoggedIn.Equals("ADMN3", StringComparison.CurrentCultureIgnoreCase) Then
            frmMain.g_ReportSQL = String.Empty
        Else
            frmMain.g_ReportSQL = "{JCDATTEMP.DatOptrID}='" + frmMain.g_UserIDLoggedIn.Replace("'", "''") + "'"
        End If
    End Sub
    ''' <summary>
    ''' Saves the current batch first when row 0 holds an amount and an account, shows the entry
    ''' report, and then restores the source code that a successful accept cleared.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim srcStr As String
        srcStr = txtSource.Text
        ' AndAlso reads row 0 only when there is more than one row. The accept result is not
        ' checked, so the report is shown even when validation stopped the save.
        If grdEX1.RowCount > 1 AndAlso (Not (grdEX1.GetRow(0).Cells("DatAmnt").Text = String.Empty) And _
                (Not (grdEX1.GetRow(0).Cells("DatDebit").Text = String.Empty) Or Not (grdEX1.GetRow(0).Cells("DatCredit").Text = String.Empty))) Then
            AcceptEntries()
        End If

        Cursor = Cursors.WaitCursor
        SetupReportSQL()
        frmMain.g_ReportName = "JCJobJnl2.rpt"
        frmMain.g_ReportPath = Application.StartupPath & "\Reports\"
        frmGNReportView.Text = "Job Cost Entry Report"
        SetDefaultOutputOption()
        ShowJCReport("frmJCDataEntry")
        ' Re-enabling txtSource with its old text, selecting it, and then selecting btnPrint takes
        ' focus out of txtSource. That runs txtSource_LostFocus, which checks the source again and
        ' rebinds the grid.
        txtSource.Enabled = True
        txtSource.Text = srcStr
        txtSource.Select()
        btnPrint.Select()
        Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Posts the unposted JCDATTEMP entries (the operator's own, or all of them for the hard-coded
    ''' ID) into account balances and new SHDAT, BRDeposits and JCJTD rows. It passes job-phase
    ''' costs to UpdateJCJPHCosts and UpdateJCDESCosts, deletes the entries, and writes all seven
    ''' tables.
    ''' </summary>
    Private Sub btnPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPost.Click
        Dim cnt As Integer
        Dim displayStr As String
        Dim jcdatRow As CometDatabaseDataSet.JCDATTEMPRow
        Dim intRecCounter As Integer
        Dim strAcct As String
        Dim blnDebit As Boolean

        Dim acctRow As CometDatabaseDataSet.SHACTRow
        Dim actBaln As String
        Dim dblAmnt As Double

        Dim shdatRow As CometDatabaseDataSet.SHDATRow
        Dim debRow As CometDatabaseDataSet.BRDepositsRow
        Dim dblJCJPHAmount As Double
        Dim dblJCDESAmount As Double
        Dim strJCJPHGroupNo As String
        Dim strJCJPHPhaseNo As String
        Dim strJCJPHjobno As String
        Dim strJCDESProjno As String
        Dim strJCDESJobno As String
        Dim strJCDESPhaseno As String

        Dim jctdRow As CometDatabaseDataSet.JCJTDRow

        ' JCJTD numbering restarts at 0 for each post.
        JCJTDDatId = 0
        ' Any grid rows must be accepted first. Answering No, or an accept that fails, stops here
        ' without posting.
        If grdEX1.RowCount > 1 Then
            If MsgBox("Do you want to accept current entries?", MsgBoxStyle.YesNo, "Accept Entries Confirmation") = MsgBoxResult.Yes Then
                If Not AcceptEntries() Then
                    Exit Sub
                End If
            Else
                Exit Sub
            End If
        End If
        ' Reloads JCDATTEMP so the post works from the saved table rather than from the grid.
        daJCDATTEMPAdapter.Fill(frmMain.CometDataSet.JCDATTEMP)
        ' When g_CmpAPJnl is set, the entry report is shown before the post question.
        If frmMain.g_CmpAPJnl Then
            Cursor = Cursors.WaitCursor
            SetupReportSQL()
            frmMain.g_ReportName = "JCJobJnl2.rpt"
            frmMain.g_ReportPath = Application.StartupPath & "\Reports\"
            frmGNReportView.Text = "Job Cost Entry Report"
            ShowJCReport("frmJCDataEntry")
            Cursor = Cursors.Default
        End If


        If MsgBox("Do you want to post unposted entries?", MsgBoxStyle.YesNo, "Post Entries Confirmation") = MsgBoxResult.Yes Then
            Dim idx As Integer
            Dim cnt1 As Integer
            Dim records() As CometDatabaseDataSet.JCDATTEMPRow
            Dim ErrorsAL As ArrayList
            cnt = 0
            cnt1 = 0
            ErrorsAL = New ArrayList

            If frmMain.g_UserIDLoggedIn.Equals("ADMN3", StringComparison.CurrentCultureIgnoreCase) Then
                ' Select uses a filter string: DatPost=False for the hard-coded ID, and for every
                ' other operator also DatOptrID equal to the user, with single quotes doubled.
                records = CType(frmMain.CometDataSet.JCDATTEMP.Select("DatPost=False"), CometDatabaseDataSet.JCDATTEMPRow())
            Else
                records = CType(frmMain.CometDataSet.JCDATTEMP.Select("DatPost=False AND DatOptrID='" & frmMain.g_UserIDLoggedIn.Replace("'", "''") & "'"),
                        CometDatabaseDataSet.JCDATTEMPRow())
            End If

            ' RecCounter continues from the highest one in BRDeposits: a maximum of 41 gives 42
            ' for the first record and 43 for the next. An empty result starts at 1. Held records
            ' skip the increment, so they use no number.
            If daBRDepositsAdapter.GetMaxRecCounter().ToString <> String.Empty Then
                intRecCounter = CInt(daBRDepositsAdapter.GetMaxRecCounter())
            Else
                intRecCounter = 0
            End If
            intRecCounter += 1

            For idx = 0 To records.Length - 1
                jcdatRow = records(idx)

                strAcct = ""

                If frmMain.CometDataSet.SHACT.Rows.Count = 0 Then daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
                acctRow = Nothing
                blnDebit = False
                ' The debit account is used when it is non-null and non-blank; otherwise the
                ' credit account is used. blnDebit records which side was chosen.
                If Not jcdatRow.IsDatDebitNull Then
                    If jcdatRow.DatDebit.ToString() <> "" Then
                        acctRow = frmMain.CometDataSet.SHACT.FindByActAcct(jcdatRow.DatDebit)
                        strAcct = jcdatRow.DatDebit
                        blnDebit = True
                    ElseIf Not jcdatRow.IsDatCreditNull Then
                            If jcdatRow.DatCredit.ToString() <> "" Then
                                acctRow = frmMain.CometDataSet.SHACT.FindByActAcct(jcdatRow.DatCredit)
                                strAcct = jcdatRow.DatCredit
                                blnDebit = False
                            End If

                    End If
                Else
                    If Not jcdatRow.IsDatCreditNull Then
                        If jcdatRow.DatCredit.ToString() <> "" Then
                            acctRow = frmMain.CometDataSet.SHACT.FindByActAcct(jcdatRow.DatCredit)

                            strAcct = jcdatRow.DatCredit
                            blnDebit = False
                        End If
                    End If
                End If
                ' The balance change depends on the account group and the side. Groups 0 and 4
                ' gain on a debit and lose on a credit, groups 1 to 3 the reverse, and any other
                ' group gets 0. A 100 credit to a group 2 account adds 100; a 100 debit to it
                ' subtracts 100.
                If acctRow IsNot Nothing Then
                    'Update SHACT Table
                    dblAmnt = 0
                    actBaln = ""
                    If Not jcdatRow.IsDatAmntNull Then

                        If blnDebit = True Then
                            Select Case acctRow.ActGroup '+ = Dr
                                Case 0, 4
                                    dblAmnt += (Convert.ToDouble(jcdatRow.DatAmnt))
                                Case 1, 2, 3
                                    dblAmnt -= (Convert.ToDouble(jcdatRow.DatAmnt))
                            End Select
                        Else
                            Select Case acctRow.ActGroup
                                Case 0, 4 '-- = Cr
                                    dblAmnt -= (Convert.ToDouble(jcdatRow.DatAmnt))
                                Case 1, 2, 3
                                    dblAmnt += (Convert.ToDouble(jcdatRow.DatAmnt))
                            End Select
                        End If
                    End If
                    ' GetActBalnNo picks the balance column from the entry date, and
                    ' acctRow(actBaln) then adds to that column by name.
                    actBaln = GetActBalnNo(jcdatRow.DatDate)

                    If Not actBaln = "NoMatch" Then
                        acctRow(actBaln) += dblAmnt

                        ' UpdateYTDProfit is called for each non-null account column, True for
                        ' debit and False for credit, not only for the side chosen above.
                        If Not jcdatRow.IsDatCreditNull Then
                            UpdateYTDProfit(jcdatRow.DatCredit, Convert.ToDouble(jcdatRow.DatAmnt) _
                            , False, jcdatRow.DatDate)
                        End If
                        If Not jcdatRow.IsDatDebitNull Then
                            UpdateYTDProfit(jcdatRow.DatDebit, Convert.ToDouble(jcdatRow.DatAmnt) _
                            , True, jcdatRow.DatDate)
                        End If

                    Else
                        ' Dates outside the fiscal year and period 13 are held. They are counted,
                        ' their source is noted, and the record is skipped before any rows are
                        ' added, so it stays in JCDATTEMP for a later post. The balance change
                        ' computed above is not applied.
                        cnt1 += 1
                        If Not ErrorsAL.Contains(jcdatRow.DatSorc) Then
                            ErrorsAL.Add(jcdatRow.DatSorc)
                        End If
                        Continue For
                    End If
                    'Add row to SHDAT
                    shdatRow = frmMain.CometDataSet.SHDAT.NewSHDATRow

                    ' SHDAT gets one line per record, with the amount in debit or credit depending
                    ' on which account column is filled. If both were filled, the credit
                    ' assignments run last and win.
                    With shdatRow
                        .DatSor = jcdatRow.DatSorc
                        .DatDate = jcdatRow.DatDate

                        If Not jcdatRow.IsDatRefrNull Then .DatRefr = jcdatRow.DatRefr
                        If Not jcdatRow.IsDatDebitNull Then
                            If jcdatRow.DatDebit.ToString() <> "" Then
                                .DatAcct = jcdatRow.DatDebit
                                .DatDbit = jcdatRow.DatAmnt
                                .DatCrdt = 0.0@
                            End If
                        End If
                        If Not jcdatRow.IsDatCreditNull Then
                            If jcdatRow.DatCredit.ToString() <> "" Then
                                .DatAcct = jcdatRow.DatCredit
                                .DatDbit = 0.0@
                                .DatCrdt = jcdatRow.DatAmnt
                            End If
                        End If
                        If Not jcdatRow.IsDatComtNull Then .DatComnt = jcdatRow.DatComt
                        ' RecCounter ties this SHDAT line to the BRDeposits line below, which gets
                        ' the same number.
                        .RecCounter = intRecCounter
                        .PostedFrom = "JCDataEntry"
                    End With

                    frmMain.CometDataSet.SHDAT.AddSHDATRow(shdatRow)
                    'Add row to BRDeposits
                    debRow = frmMain.CometDataSet.BRDeposits.NewBRDepositsRow
                    ' The BRDeposits row mirrors the SHDAT line field for field.
                    With debRow
                        .BRSor = jcdatRow.DatSorc
                        .BRDate = jcdatRow.DatDate
                        If Not jcdatRow.IsDatRefrNull Then .BRRefr = jcdatRow.DatRefr
                        If Not jcdatRow.IsDatDebitNull Then
                            If jcdatRow.DatDebit.ToString() <> "" Then
                                .BRAcct = jcdatRow.DatDebit
                                .BRDbit = jcdatRow.DatAmnt
                                .BRCrdt = 0.0@
                            End If
                        End If
                        If Not jcdatRow.IsDatCreditNull Then
                            If jcdatRow.DatCredit.ToString() <> "" Then
                                .BRAcct = jcdatRow.DatCredit
                                .BRDbit = 0.0@
                                .BRCrdt = jcdatRow.DatAmnt
                            End If
                        End If

                        If Not jcdatRow.IsDatComtNull Then .BRComnt = jcdatRow.DatComt
                        .BRRecCounter = intRecCounter
                        .PostedFrom = "JCDataEntry"

                    End With
                    frmMain.CometDataSet.BRDeposits.AddBRDepositsRow(debRow)

                Else
                    ' When no account is found, nothing goes to SHACT, SHDAT or BRDeposits, and a
                    ' message appears only when both account columns are null. The JCJTD row
                    ' below, the cost updates and the deletion still happen.
                    If jcdatRow.IsDatDebitNull And jcdatRow.IsDatCreditNull Then
                        MsgBox("Error: Account '" & strAcct & "' Not Found.", MsgBoxStyle.Critical, "Validation Error")
                    End If
                End If

                ' Every record that is not held gets a JCJTD row. Missing project, job, phase,
                ' vendor and quantity are stored as 0.
                jctdRow = frmMain.CometDataSet.JCJTD.NewJCJTDRow

                With jctdRow
                    .DatSource = jcdatRow.DatSorc
                    .DatIdNo = JCJTDDatId
                    .DatIDat = jcdatRow.DatDate
                    If Not jcdatRow.IsDatPrNoNull Then
                        .DatPrNo = jcdatRow.DatPrNo
                    Else
                        .DatPrNo = 0
                    End If
                    If Not jcdatRow.IsDatJbNoNull Then
                        .DatJbNo = jcdatRow.DatJbNo
                    Else
                        .DatJbNo = 0
                    End If
                    If Not jcdatRow.IsDatPhNoNull Then
                        .DatPhNo = jcdatRow.DatPhNo
                    Else
                        .DatPhNo = 0
                    End If
                    If Not jcdatRow.IsDatVnNoNull Then
                        .DatVnNo = jcdatRow.DatVnNo
                    Else
                        .DatVnNo = 0
                    End If
                    If Not jcdatRow.IsDatRefrNull Then .DatInNo = jcdatRow.DatRefr
                    If Not jcdatRow.IsDatQntyNull Then
                        .DatQnty = CType(jcdatRow.DatQnty, Single)
                    Else
                        .DatQnty = 0
                    End If
                    ' A non-null credit column makes the amount negative, so a 50 credit is stored
                    ' as -50 in DatAmnt and DatPaid. The test looks only at null, not at blank
                    ' text.
                    If Not jcdatRow.IsDatAmntNull Then
                        If Not jcdatRow.IsDatCreditNull Then
                            .DatAmnt = jcdatRow.DatAmnt * (-1)
                            .DatPaid = jcdatRow.DatAmnt * (-1)
                        Else
                            .DatAmnt = jcdatRow.DatAmnt
                            .DatPaid = jcdatRow.DatAmnt
                        End If
                    End If
                    ' Debit-only records use the debit account, and credit-only records the credit
                    ' account. With both columns non-null, the credit is used only when the debit
                    ' is blank; otherwise DatGlNo is empty.
                    If (Not jcdatRow.IsDatDebitNull And jcdatRow.IsDatCreditNull) Then
                        .DatGlNo = jcdatRow.DatDebit
                    ElseIf (jcdatRow.IsDatDebitNull And Not jcdatRow.IsDatCreditNull) Then
                        .DatGlNo = jcdatRow.DatCredit
                    Else
                        If jcdatRow.DatDebit.ToString = "" And Not jcdatRow.DatCredit.ToString = "" Then
                            .DatGlNo = jcdatRow.DatCredit
                        Else
                            .DatGlNo = ""
                        End If
                    End If

                    If Not jcdatRow.IsDatComtNull Then .DatDesc = jcdatRow.DatComt
                    .DatPaidFlag = True
                    .DatIAmt = 0
                    .DatDis = 0
                    .DatDisc = 0
                    .DatNet = 0.0@
                    .DatChNo = 0
                    .DatCAct = 0
                    .DatPaidDisc = 0
                    .DatARBillCat = 0
                    .DatARCustNo = 0
                    .DatGenLiability = 0.0@
                    .DatAPRetainage = 0.0@

                    ' JCJTDDatId is a Short, so 32,767 is the highest id it can hold; one more
                    ' increment throws OverflowException.
                    JCJTDDatId += CType(1, Short)

                End With
                frmMain.CometDataSet.JCJTD.AddJCJTDRow(jctdRow)

                ' Job-phase and job cost updates need project, job and phase all present, and use
                ' the same sign as JCJTD: negative when a credit column is non-null.
                If (Not jcdatRow.IsDatPhNoNull And Not jcdatRow.IsDatPrNoNull And Not jcdatRow.IsDatJbNoNull) Then
                    strJCJPHGroupNo = jcdatRow.DatPrNo
                    strJCJPHjobno = jcdatRow.DatJbNo
                    strJCJPHPhaseNo = jcdatRow.DatPhNo
                    If Not jcdatRow.IsDatCreditNull Then
                        dblJCJPHAmount = jcdatRow.DatAmnt * (-1)
                    Else
                        dblJCJPHAmount = jcdatRow.DatAmnt
                    End If
                    UpdateJCJPHCosts(strJCJPHGroupNo, strJCJPHjobno, strJCJPHPhaseNo, dblJCJPHAmount)
                End If

                If (Not jcdatRow.IsDatPhNoNull And Not jcdatRow.IsDatPrNoNull And Not jcdatRow.IsDatJbNoNull) Then
                    strJCDESProjno = jcdatRow.DatPrNo
                    strJCDESJobno = jcdatRow.DatJbNo
                    strJCDESPhaseno = jcdatRow.DatPhNo
                    If Not jcdatRow.IsDatCreditNull Then
                        dblJCDESAmount = jcdatRow.DatAmnt * (-1)
                    Else
                        dblJCDESAmount = jcdatRow.DatAmnt
                    End If

                    UpdateJCDESCosts(strJCDESProjno, strJCDESJobno, strJCDESPhaseno, dblJCDESAmount)
                End If

                ' Delete only marks the record; the JCDATTEMP Update below removes it from the
                ' database.
                intRecCounter += 1
                jcdatRow.Delete()
                ' cnt counts every record that was not held, including those whose account was not
                ' found.
                cnt += 1
            Next    'For next DataRow

            'Update table
            Try
                ' Each adapter writes on its own. If one throws, the tables written before it stay
                ' saved, the later ones are not written, and AcceptChanges is skipped for every
                ' table. The entries leave JCDATTEMP last, so they stay when a write fails.
                daSHACTAdapter.Update(frmMain.CometDataSet.SHACT)
                daSHDATAdapter.Update(frmMain.CometDataSet.SHDAT)
                daBRDepositsAdapter.Update(frmMain.CometDataSet.BRDeposits)
                daJCJTDAdapter.Update(frmMain.CometDataSet.JCJTD)
                daJCJPHAdapter.Update(frmMain.CometDataSet.JCJPH)
                daJCDESAdapter.Update(frmMain.CometDataSet.JCDES)
                daJCDATTEMPAdapter.Update(frmMain.CometDataSet.JCDATTEMP)

                frmMain.CometDataSet.JCDATTEMP.AcceptChanges()
                frmMain.CometDataSet.SHACT.AcceptChanges()
                frmMain.CometDataSet.SHDAT.AcceptChanges()
                frmMain.CometDataSet.BRDeposits.AcceptChanges()
                frmMain.CometDataSet.JCJTD.AcceptChanges()
                frmMain.CometDataSet.JCJPH.AcceptChanges()
                frmMain.CometDataSet.JCDES.AcceptChanges()

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Transaction Exception")
                Exit Sub
            End Try

            ' After a successful write the buttons are disabled and the totals cleared; the grid
            ' is left as it is.
            btnAccept.Enabled = False
            btnDelete.Enabled = False
            txtTotalAmount.Text = ""
            txtTotalDebit.Text = ""
            txtTotalCredit.Text = ""

            ' With 5 records posted and 2 held, the message reads '5 record(s) posted
            ' successfully.', then a blank line, then the held count.
            displayStr = String.Format("{0} record(s) posted successfully.", cnt.ToString)
            If cnt1 > 0 Then
                ErrorsAL.Sort()

                displayStr &= vbNewLine
                displayStr = displayStr & vbNewLine & String.Format("{0} record(s) held because " & _
                             "Date is out of Fiscal Year.", cnt1.ToString)

            End If
            MsgBox(displayStr, MsgBoxStyle.Information, "Post Results")
        End If
    End Sub

    ''' <summary>
    ''' Maps an entry date to the SHACT balance column to update. Inside the fiscal year it is
    ''' ActBaln plus the calendar month number (1 to 12), so any March date gives ActBaln3 whatever
    ''' month the year starts in. After the year end, up to the period-13 cutoff, it is ActBaln13.
    ''' Any other date, including one before the year start, returns NoMatch, which btnPost_Click
    ''' treats as held.
    ''' </summary>
    Private Function GetActBalnNo(ByVal DatDate As Date) As String
        If (DatDate >= frmMain.g_CmpFYStart) And _
       (DatDate <= frmMain.g_CmpFYEnd) Then
            Return String.Concat("ActBaln", DateAndTime.Month(DatDate).ToString)
        ElseIf (DatDate > frmMain.g_CmpFYEnd) And _
        (DatDate <= frmMain.g_CmpPeriod13Cutoff) Then
            Return "ActBaln13"
        Else
            'end of fiscal year
            Return "NoMatch"
        End If
    End Function
End Class
