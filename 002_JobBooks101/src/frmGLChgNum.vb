' Renames a general-ledger account number everywhere the application stores it. The user enters a
' current number and a new number in two text boxes that accept only digits and control keys, and
' each box is reformatted when it loses focus. OK checks that both are filled, asks for
' confirmation, and queries SHACT in the company database: the new number must be absent and the
' current one present. It then runs one UPDATE per account column across the company, payroll and
' main databases, each on its own connection, and adds the changed-row counts into a form-level
' total. The SHAct row itself is renamed last. The form shares frmMain's connection strings and
' dataset, and hands the lookup form a destination text box.
Imports System.Data.OleDb

Public Class frmGLChgNum
    ''' <summary>
    ''' Old account number, copied from txtCurGL only after confirmation. Every UPDATE matches
    ''' stored columns against this exact, already formatted text.
    ''' </summary>
    Dim CurrentGLAcct As String
    ''' <summary>
    ''' Replacement number, copied from txtNewGL at the same point and written into every column
    ''' that held the old number.
    ''' </summary>
    Dim NewGLAcct As String
    ''' <summary>
    ''' Sum of ExecuteNonQuery results for one OK click. It is reset at the start of each click, so
    ''' the label reports only the latest run.
    ''' </summary>
    Dim rowsAffected As Integer

    ''' <summary>
    ''' Runs as the form loads. It prepares the form, caches the chart of accounts and hides the
    ''' progress label before the user can press OK.
    ''' </summary>
    Private Sub frmGLChgNum_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        gfn_EnterTab(Me)
        ' Fills the SHACT table in frmMain's shared dataset. btnOK reads only this table's row
        ' Count to decide whether any work can happen. The two existence checks do not use this
        ' cache; they query the database directly.
        daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
        ' Stays hidden until OK gets past validation, the confirmation and the empty-chart test.
        lblProcess.Visible = False

        txtCurGL.Focus()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selecting the whole entry on focus means a retyped number replaces the old text instead of
    ''' being appended to it.
    ''' </summary>
    Private Sub txtCurGL_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCurGL.GotFocus
        txtCurGL.SelectAll()
    End Sub

    ''' <summary>
    ''' Same select-on-entry behaviour as txtCurGL, so both boxes behave alike when revisited.
    ''' </summary>
    Private Sub txtNewGL_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNewGL.GotFocus
        txtNewGL.SelectAll()
    End Sub

    ''' <summary>
    ''' Removes every double-quote character, then returns the last path segment without its
    ''' extension. Only the last path separator and the last dot count. btnOK passes a whole
    ''' connection string here, so a string ending in ...\C001.mdb yields C001, while any text after
    ''' the file name would change the result.
    ''' </summary>
    Public Function FileNameWithoutExtension(ByVal FullPath As String) As String
        Return System.IO.Path.GetFileNameWithoutExtension(FullPath.Replace(Chr(34), String.Empty))
    End Function

    ''' <summary>
    ''' F5 is handled only on the current-number box. The new-number box is reached through
    ''' picAcctLookup instead.
    ''' </summary>
    Private Sub txtCurGL_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCurGL.KeyDown
        If e.KeyCode = Keys.F5 Then
            ' The lookup is pointed at the box that raised the key, here txtCurGL itself.
            frmGLAcctLookup.DestinationField = sender
            ' ShowDialog is modal, so this handler resumes only after the lookup closes.
            frmGLAcctLookup.ShowDialog("All")
            ' Disposing the default instance makes VB create a fresh lookup form on its next
            ' reference, so no state carries over between uses.
            frmGLAcctLookup.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Filters keystrokes for the current number. Only digits and control characters such as
    ''' backspace or Ctrl+C reach the box. Everything else, including separators like - or ., is
    ''' swallowed, so typed text holds only digits until FormatAccountNumber runs on LostFocus.
    ''' </summary>
    Private Sub txtCurGL_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCurGL.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)
        Select Case True
            Case Char.IsDigit(e.KeyChar)
                ' Allow input of digits
            Case Char.IsControl(e.KeyChar)
                'Allow use of control keys such as backspace
            Case Else
                ' Setting Handled stops the character from being inserted into the text.
                e.Handled = True
        End Select
    End Sub

    ''' <summary>
    ''' Formats the current number when focus leaves the box.
    ''' </summary>
    Private Sub txtCurGL_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCurGL.LostFocus
        If txtCurGL.Text <> "" Then
            ' An empty box is left empty so that IsBlank in btnOK can still reject it. Otherwise
            ' the text is replaced by FormatAccountNumber's result, and that formatted string is
            ' what btnOK compares against the stored account columns.
            txtCurGL.Text = FormatAccountNumber(txtCurGL.Text.ToString)
        End If
    End Sub

    ''' <summary>
    ''' Same filter as txtCurGL_KeyPress. Keep the two alike so both numbers are built from the same
    ''' kind of input before formatting.
    ''' </summary>
    Private Sub txtNewGL_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNewGL.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)
        Select Case True
            Case Char.IsDigit(e.KeyChar)
                ' Allow input of digits
            Case Char.IsControl(e.KeyChar)
                'Allow use of control keys such as backspace
            Case Else
                e.Handled = True
        End Select
    End Sub

    ''' <summary>
    ''' Mirrors txtCurGL_LostFocus so both numbers reach btnOK in the same formatted shape. If only
    ''' one box were formatted, the equality tests in the SQL would compare strings of different
    ''' shapes.
    ''' </summary>
    Private Sub txtNewGL_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNewGL.LostFocus
        If txtNewGL.Text <> "" Then
            txtNewGL.Text = FormatAccountNumber(txtNewGL.Text.ToString)
        End If
    End Sub

    ''' <summary>
    ''' Validates the input, confirms, checks SHACT, then performs the rename. Every exit before the
    ''' Try resets the cursor itself. Inside the Try, the Finally restores the cursor even if a
    ''' statement throws. There is no Catch, so such an exception then leaves this handler.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Cursor = Cursors.WaitCursor
        ' Cleared here so that a second rename in the same form session does not add onto the
        ' first run's total.
        rowsAffected = 0
        ' The text is set now, but the label only appears once it is made visible further down.
        ' Each early exit blanks it again.
        lblProcess.Text = "Processing..."

        'Checks to see if the current G/L number was blank
        If IsBlank(txtCurGL.Text) Then
            ' The current number is checked first, then the new one. With both boxes empty, the
            ' message names the current number and the cursor goes to txtCurGL.
            MsgBox("Current G/L Account Number required.", MsgBoxStyle.Exclamation, "Current G/L Account")
            txtCurGL.Select()
            lblProcess.Text = ""
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        'Checks to see if the new G/L number was blank
        If IsBlank(txtNewGL.Text) Then
            MsgBox("New G/L Account Number required.", MsgBoxStyle.Exclamation, "New G/L Account")
            txtNewGL.Select()
            lblProcess.Text = ""
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' Only the Yes button continues. No, or closing the box, changes nothing. The numbers
        ' shown are the formatted texts that the queries will use.
        If MsgBox("Are you sure you want to change GL Account " & txtCurGL.Text & " to " & txtNewGL.Text & "?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then
            lblProcess.Text = ""
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' Copied only after confirmation. From here on every query reads these fields, and the
        ' text boxes are not read again during the updates.
        CurrentGLAcct = txtCurGL.Text
        NewGLAcct = txtNewGL.Text

        ' If the cached table has zero rows, all queries are skipped and the Else branch shows its
        ' message. The count reflects what was filled in Load, not a fresh query.
        If frmMain.CometDataSet.SHACT.Count > 0 Then
            'Shows the processing message while the G/L Account is changed
            lblProcess.Visible = True
            Me.Cursor = Cursors.WaitCursor

            ' Both hold results of COUNT queries. COUNT returns 0, not NULL, when nothing matches,
            ' so CInt never receives DBNull here.
            Dim ExistingRecords As Integer
            Dim DelRec As Integer

            'Checks to see if the newGL account already exists.
            ExistingRecords = 0
            ' Every query and update opens its own connection inside Using, so the connection is
            ' released even when the command throws.
            Using cn As New OleDbConnection(frmMain.g_CompanyConnection)
                ' The ? placeholder is bound by position. OleDb does not match the parameter's
                ' name against the SQL text.
                Dim cmd As New OleDbCommand("Select Count(ActAcct) as ExistingRecords From [SHACT] where [ActAcct]=?", cn)
                cmd.Parameters.AddWithValue("@ActAcct", NewGLAcct)
                cn.Open()
                ExistingRecords = CInt(cmd.ExecuteScalar)
            End Using
            ' Refusing a new number that already exists keeps ActAcct values distinct after the
            ' rename. The same number in both boxes also stops here: with 1000 in each, the query
            ' counts the existing 1000 row, gets at least 1, and shows the message before anything
            ' changes.
            If ExistingRecords > 0 Then
                MessageBox.Show("The GL Account " & NewGLAcct & " already exisits.", "Change GL Account Number", MessageBoxButtons.OK)
                lblProcess.Text = ""
                Me.Cursor = Cursors.Default
                txtNewGL.Focus()
                txtNewGL.SelectAll()
                Exit Sub
            End If

            'Checks to see if the currerntGL account already exists.
            DelRec = 0
            ' Same COUNT query, now run against the old number.
            Using cn As New OleDbConnection(frmMain.g_CompanyConnection)
                Dim cmd As New OleDbCommand("Select Count(ActAcct) as ExistingRecords From [SHACT] where [ActAcct]=?", cn)
                cmd.Parameters.AddWithValue("@ActAcct", CurrentGLAcct)
                cn.Open()
                DelRec = CInt(cmd.ExecuteScalar)
            End Using

            ' Nothing is updated unless SHACT holds the old number. A mistyped current account
            ' therefore never reaches the UPDATE statements below.
            If DelRec = 0 Then
                MessageBox.Show("The GL Account " & CurrentGLAcct & " does not exisit.", "Change GL Account Number", MessageBoxButtons.OK)
                lblProcess.Text = ""
                Me.Cursor = Cursors.Default
                txtCurGL.Focus()
                txtCurGL.SelectAll()
                Exit Sub
            End If

            ' Only the update phase is wrapped. The Finally restores the cursor whether every
            ' statement finishes or one throws partway.
            Try
            'Go update all of the tables & fields
            Using cn As New OleDbConnection(frmMain.g_CompanyConnection)
                ' First of the company-database updates. Every statement follows one pattern: SET
                ' a column to the new number WHERE that same column equals the old one. OleDb
                ' binds parameters by position, so the new value must be added before the old one,
                ' matching their order in the SQL. The @ names are only labels.
                Dim cmd As New OleDbCommand("Update(APCHK)SET  ChkGlNo = @NewGLAcct WHERE (ChkGlNo = @CurGlNo)", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@CurGlNo", CurrentGLAcct)
                ' ExecuteNonQuery returns how many rows this UPDATE changed, or 0 when none match.
                ' That count is added to the running total.
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                ' The Using block would close the connection anyway. This Close only ends it
                ' before Dispose runs.
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_CompanyConnection)
                ' Each statement commits on its own, with no transaction spanning them. If a later
                ' statement throws, the tables already changed keep the new number.
                Dim cmd As New OleDbCommand("Update(APDatTemp)SET  DatGlNo = @NewGLAcct WHERE (DatGlNo =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_CompanyConnection)
                ' APRec keeps account numbers in three columns, each updated by a separate
                ' statement. A row holding the old number in both RecAct1 and RecAct2 is rewritten
                ' twice and counted twice in rowsAffected.
                Dim cmd As New OleDbCommand("Update(APRec)SET  RecAct1 = @NewGLAcct WHERE (RecAct1 =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_CompanyConnection)
                Dim cmd As New OleDbCommand("Update(APRec)SET  RecAct2 = @NewGLAcct WHERE (RecAct2 =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_CompanyConnection)
                Dim cmd As New OleDbCommand("Update(APRec)SET  RecAct3 = @NewGLAcct WHERE (RecAct3 =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_CompanyConnection)
                Dim cmd As New OleDbCommand("Update(APRecPay)SET  recActNo = @NewGLAcct WHERE (recActNo =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_CompanyConnection)
                Dim cmd As New OleDbCommand("Update(APRegTemp)SET  RegGlNo = @NewGLAcct WHERE (RegGlNo =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_CompanyConnection)
                Dim cmd As New OleDbCommand("Update(APVen)SET  VenGlNo = @NewGLAcct WHERE (VenGlNo =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_CompanyConnection)
                ' ArBillCod has two account columns, BillCodPostAcc and BillCodOffsetAct, handled
                ' one after the other with the same parameter order.
                Dim cmd As New OleDbCommand("Update(ArBillCod)SET BillCodPostAcc = @NewGLAcct WHERE (BillCodPostAcc =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_CompanyConnection)
                Dim cmd As New OleDbCommand("Update(ArBillCod)SET BillCodOffsetAct = @NewGLAcct WHERE (BillCodOffsetAct =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_CompanyConnection)
                ' BRDeposits.BRAcct, matched and replaced the same way as the AP tables above.
                Dim cmd As New OleDbCommand("Update(BRDeposits)SET BRAcct = @NewGLAcct WHERE (BRAcct =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_CompanyConnection)
                Dim cmd As New OleDbCommand("Update(GLDatTemp)SET  DatAcct = @NewGLAcct WHERE (DatAcct =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_CompanyConnection)
                ' JCDatTemp debit and credit are separate statements. A row with the old number on
                ' both sides is changed in two passes and counts twice.
                Dim cmd As New OleDbCommand("Update(JCDatTemp)SET  DatDebit = @NewGLAcct WHERE (DatDebit =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_CompanyConnection)
                Dim cmd As New OleDbCommand("Update(JCDatTemp)SET  DatCredit = @NewGLAcct WHERE (DatCredit =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_CompanyConnection)
                Dim cmd As New OleDbCommand("Update(JCDes)SET  DesAccount = @NewGLAcct WHERE (DesAccount =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_CompanyConnection)
                ' JCJTD uses a column named DatGlNo, like APDatTemp. Each table still needs its
                ' own statement because the table name is part of the SQL text.
                Dim cmd As New OleDbCommand("Update(JCJTD)SET  DatGlNo = @NewGLAcct WHERE (DatGlNo =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_CompanyConnection)
                ' Last statement against the company connection before the payroll database.
                ' SHDAT.DatAcct is changed here, while SHAct itself waits until the very end.
                Dim cmd As New OleDbCommand("Update(SHDAT)SET  DatAcct = @NewGLAcct WHERE (DatAcct =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            ' From here on the statements run against frmMain.g_PayrollConnection, a different
            ' database. The same rule of new value first, old value second applies.
            Using cn As New OleDbConnection(frmMain.g_PayrollConnection)
                Dim cmd As New OleDbCommand("Update(Deductions)SET  DeductionGLCredit = @NewGLAcct WHERE (DeductionGLCredit =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_PayrollConnection)
                Dim cmd As New OleDbCommand("Update(Deductions)SET  DeductionGLDebit = @NewGLAcct WHERE (DeductionGLDebit =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_PayrollConnection)
                ' Employee.DefGLNum is changed on every employee row that holds the old number. No
                ' other condition narrows the update.
                Dim cmd As New OleDbCommand("Update(Employee)SET  DefGLNum = @NewGLAcct WHERE (DefGLNum =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_PayrollConnection)
                ' MainCo keeps many account columns, with one UPDATE per column. A single MainCo
                ' row whose columns share the old number adds one to rowsAffected for each column
                ' that matched.
                Dim cmd As New OleDbCommand("Update(MainCo)SET  FedL = @NewGLAcct WHERE (FedL =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_PayrollConnection)
                Dim cmd As New OleDbCommand("Update(MainCo)SET  FICAL = @NewGLAcct WHERE (FICAL =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_PayrollConnection)
                Dim cmd As New OleDbCommand("Update(MainCo)SET  FutaL = @NewGLAcct WHERE (FutaL =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_PayrollConnection)
                Dim cmd As New OleDbCommand("Update(MainCo)SET  SutaL = @NewGLAcct WHERE (SutaL =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_PayrollConnection)
                Dim cmd As New OleDbCommand("Update(MainCo)SET  StateL = @NewGLAcct WHERE (StateL =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_PayrollConnection)
                Dim cmd As New OleDbCommand("Update(MainCo)SET  Local1L = @NewGLAcct WHERE (Local1L =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_PayrollConnection)
                Dim cmd As New OleDbCommand("Update(MainCo)SET  Local2L = @NewGLAcct WHERE (Local2L =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_PayrollConnection)
                Dim cmd As New OleDbCommand("Update(MainCo)SET  StateDL = @NewGLAcct WHERE (StateDL =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_PayrollConnection)
                Dim cmd As New OleDbCommand("Update(MainCo)SET  FICAE = @NewGLAcct WHERE (FICAE =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_PayrollConnection)
                Dim cmd As New OleDbCommand("Update(MainCo)SET  FutaE = @NewGLAcct WHERE (FutaE =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_PayrollConnection)
                Dim cmd As New OleDbCommand("Update(MainCo)SET  SutaE = @NewGLAcct WHERE (SutaE =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_PayrollConnection)
                Dim cmd As New OleDbCommand("Update(MainCo)SET  StateDE = @NewGLAcct WHERE (StateDE =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_PayrollConnection)
                ' PRInput and PRLaborD both name their column GL. Each table gets its own
                ' statement.
                Dim cmd As New OleDbCommand("Update(PRInput)SET  GL = @NewGLAcct WHERE (GL =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_PayrollConnection)
                ' Last payroll statement. The main-database company settings follow.
                Dim cmd As New OleDbCommand("Update(PRLaborD)SET  GL = @NewGLAcct WHERE (GL =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using

            ' Derives the value matched against SHCMP.CmpNo from the company connection string.
            ' Quotes are removed, the folder and extension are dropped, and then leading c or C
            ' characters are trimmed. For a string ending in \C001.mdb this gives C001, then 001.
            Dim dbPath As String = FileNameWithoutExtension(frmMain.g_CompanyConnection)
            Dim charsToTrim() As Char = {"c"c, "C"c}
            ' TrimStart removes every leading c or C, not just one. CC12 becomes 12, and a name
            ' without a leading c is left as it is.
            dbPath = dbPath.TrimStart(charsToTrim)

            ' Statements against frmMain.g_MainConnection add a CmpNo condition. Only the SHCMP
            ' row for this company changes, and rows with other CmpNo values keep the old number.
            Using cn As New OleDbConnection(frmMain.g_MainConnection)
                ' Three parameters are bound by position: new number, then CmpNo, then old number,
                ' the order in which they appear in the SQL. Reordering the AddWithValue calls
                ' would bind the wrong values.
                Dim cmd As New OleDbCommand("Update(SHCMP)SET  CmpRetnAcc = @NewGLAcct WHERE (CmpNo = @CmpNo and CmpRetnAcc =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@CmpNo", dbPath)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_MainConnection)
                Dim cmd As New OleDbCommand("Update(SHCMP)SET  CmpAPAcc = @NewGLAcct WHERE (CmpNo = @CmpNo and CmpAPAcc =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@CmpNo", dbPath)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_MainConnection)
                Dim cmd As New OleDbCommand("Update(SHCMP)SET  CmpDiscAcc = @NewGLAcct WHERE (CmpNo = @CmpNo and CmpDiscAcc =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@CmpNo", dbPath)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_MainConnection)
                Dim cmd As New OleDbCommand("Update(SHCMP)SET  CmpCompAcc = @NewGLAcct WHERE (CmpNo = @CmpNo and CmpCompAcc =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@CmpNo", dbPath)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_MainConnection)
                ' All SHCMP statements share one shape. One company row holding the old number in
                ' several columns adds one to rowsAffected per matching column.
                Dim cmd As New OleDbCommand("Update(SHCMP)SET  CmpWIPAcc = @NewGLAcct WHERE (CmpNo = @CmpNo and CmpWIPAcc =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@CmpNo", dbPath)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_MainConnection)
                Dim cmd As New OleDbCommand("Update(SHCMP)SET  CmpConsAcc = @NewGLAcct WHERE (CmpNo = @CmpNo and CmpConsAcc =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@CmpNo", dbPath)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_MainConnection)
                Dim cmd As New OleDbCommand("Update(SHCMP)SET  CmpBillAcc = @NewGLAcct WHERE (CmpNo = @CmpNo and CmpBillAcc =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@CmpNo", dbPath)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_MainConnection)
                Dim cmd As New OleDbCommand("Update(SHCMP)SET  CmpRevAcc = @NewGLAcct WHERE (CmpNo = @CmpNo and CmpRevAcc =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@CmpNo", dbPath)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_MainConnection)
                Dim cmd As New OleDbCommand("Update(SHCMP)SET  CmpEarnAcc = @NewGLAcct WHERE (CmpNo = @CmpNo and CmpEarnAcc =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@CmpNo", dbPath)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_MainConnection)
                Dim cmd As New OleDbCommand("Update(SHCMP)SET  CmpLoanAcc = @NewGLAcct WHERE (CmpNo = @CmpNo and CmpLoanAcc =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@CmpNo", dbPath)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_MainConnection)
                Dim cmd As New OleDbCommand("Update(SHCMP)SET  CmpGLRetnAcc = @NewGLAcct WHERE (CmpNo = @CmpNo and CmpGLRetnAcc =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@CmpNo", dbPath)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_MainConnection)
                Dim cmd As New OleDbCommand("Update(SHCMP)SET  CmpProfitAcc = @NewGLAcct WHERE (CmpNo = @CmpNo and CmpProfitAcc =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@CmpNo", dbPath)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_MainConnection)
                Dim cmd As New OleDbCommand("Update(SHCMP)SET  CmpSerChAcc = @NewGLAcct WHERE (CmpNo = @CmpNo and CmpSerChAcc =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@CmpNo", dbPath)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_MainConnection)
                ' CmpBS and the neighbouring short-named columns are handled exactly like the
                ' longer-named account columns above.
                Dim cmd As New OleDbCommand("Update(SHCMP)SET  CmpBS = @NewGLAcct WHERE (CmpNo = @CmpNo and CmpBS =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@CmpNo", dbPath)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_MainConnection)
                Dim cmd As New OleDbCommand("Update(SHCMP)SET  CmpBSL = @NewGLAcct WHERE (CmpNo = @CmpNo and CmpBSL =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@CmpNo", dbPath)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_MainConnection)
                Dim cmd As New OleDbCommand("Update(SHCMP)SET  CmpCsh = @NewGLAcct WHERE (CmpNo = @CmpNo and CmpCsh =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@CmpNo", dbPath)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_MainConnection)
                Dim cmd As New OleDbCommand("Update(SHCMP)SET  CmpCshL = @NewGLAcct WHERE (CmpNo = @CmpNo and CmpCshL =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@CmpNo", dbPath)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_MainConnection)
                Dim cmd As New OleDbCommand("Update(SHCMP)SET  CmpPL = @NewGLAcct WHERE (CmpNo = @CmpNo and CmpPL =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@CmpNo", dbPath)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_MainConnection)
                Dim cmd As New OleDbCommand("Update(SHCMP)SET  CmpSlsL = @NewGLAcct WHERE (CmpNo = @CmpNo and CmpSlsL =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@CmpNo", dbPath)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_MainConnection)
                Dim cmd As New OleDbCommand("Update(SHCMP)SET  CmpCst = @NewGLAcct WHERE (CmpNo = @CmpNo and CmpCst =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@CmpNo", dbPath)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_MainConnection)
                Dim cmd As New OleDbCommand("Update(SHCMP)SET  CmpExp = @NewGLAcct WHERE (CmpNo = @CmpNo and CmpExp =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@CmpNo", dbPath)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_MainConnection)
                Dim cmd As New OleDbCommand("Update(SHCMP)SET  CmpPLL = @NewGLAcct WHERE (CmpNo = @CmpNo and CmpPLL =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@CmpNo", dbPath)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_MainConnection)
                Dim cmd As New OleDbCommand("Update(SHCMP)SET  CmpIntErndAcc = @NewGLAcct WHERE (CmpNo = @CmpNo and CmpIntErndAcc =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@CmpNo", dbPath)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_MainConnection)
                Dim cmd As New OleDbCommand("Update(SHCMP)SET  CmpChkAcc = @NewGLAcct WHERE (CmpNo = @CmpNo and CmpChkAcc =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@CmpNo", dbPath)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_MainConnection)
                Dim cmd As New OleDbCommand("Update(SHCMP)SET  CmpSalTaxGlAcct = @NewGLAcct WHERE (CmpNo = @CmpNo and CmpSalTaxGlAcct =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@CmpNo", dbPath)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_MainConnection)
                Dim cmd As New OleDbCommand("Update(SHCMP)SET  CmpRetainageGlAcct = @NewGLAcct WHERE (CmpNo = @CmpNo and CmpRetainageGlAcct =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@CmpNo", dbPath)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using
            Using cn As New OleDbConnection(frmMain.g_MainConnection)
                ' Last SHCMP column. After this the chart row in the company database is renamed.
                Dim cmd As New OleDbCommand("Update(SHCMP)SET  CmpGenLiabilityAcc = @NewGLAcct WHERE (CmpNo = @CmpNo and CmpGenLiabilityAcc =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@CmpNo", dbPath)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using

            Using cn As New OleDbConnection(frmMain.g_CompanyConnection)
                ' This is the chart row itself. It is renamed last, so if an earlier update fails
                ' the old number is still in SHAct and the change can be run again. After it runs,
                ' the new number exists in SHAct and the old one no longer does, which is what the
                ' two checks above guaranteed would be possible.
                Dim cmd As New OleDbCommand("Update(SHAct)SET  ActAcct = @NewGLAcct WHERE (ActAcct =@ChkGlNo )", cn)
                cn.Open()
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@NewGLAcct", NewGLAcct)
                cmd.Parameters.AddWithValue("@ChkGlNo", CurrentGLAcct)
                ' Adds the SHAct rows just renamed. The earlier check found at least one such row
                ' before the updates began.
                rowsAffected = rowsAffected + cmd.ExecuteNonQuery()
                cn.Close()
            End Using

            ' Example: three APRec rows with the old number in RecAct1, two MainCo columns on one
            ' row and one SHAct row give "6 records affected". The figure counts column matches,
            ' not distinct records.
            lblProcess.Text = String.Format("{0} records affected", rowsAffected.ToString)
            Finally
                ' Runs after success or after an exception. The label is not touched here, so
                ' after a failure it still reads Processing....
                Me.Cursor = Cursors.Default
            End Try

        Else
            ' Reached only when the cached SHACT table has no rows. lblProcess is not changed in
            ' this branch.
            MsgBox("There are no accounts listed in the Chart of Accounts.", MsgBoxStyle.OkOnly, "Change GL Number")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        ' Reached after the Try completes, where the Finally has already reset the cursor.
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Setting DialogResult closes a form shown with ShowDialog and returns Cancel to the
        ' caller. Nothing is undone, because a completed OK click has already committed its
        ' updates.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub picAcctLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picAcctLookup.Click
        ' Each lookup picture box carries, in its Tag, the name of the text box it fills.
        Dim button As PictureBox = CType(sender, PictureBox)
        ' Controls.Find searches nested containers as well (True). Indexing with (0) throws if no
        ' control has the name held in Tag.
        frmGLAcctLookup.DestinationField = Me.Controls.Find(button.Tag, True)(0)
        ' Same modal lookup as the F5 path. This handler resumes only after the lookup closes.
        Call frmGLAcctLookup.ShowDialog("All")
        ' Focus moves to txtNewGL after the lookup, whichever box the Tag named.
        txtNewGL.Focus()
        ' Disposing the default instance means the next lookup, from here or from F5, gets a newly
        ' created form.
        frmGLAcctLookup.Dispose()
    End Sub

End Class
