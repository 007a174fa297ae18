' Collects options for the General Ledger and Trial Balance reports, turns them into a report
' selection formula and hands off to ShowGLReport. ShowDialog must be called first with the report
' name: it sets the window title and shows or hides the account, source, reference and activity
' controls, and btnOK later reads that title back to choose the .rpt file. btnOK then calls
' SetupReportSQL, which rebuilds frmMain.g_ReportSQL from the form's fields before ShowGLReport
' runs. State is shared through frmMain globals: report name, selection formula, output option and
' fiscal year start. The account and source boxes can also be filled from lookup forms, via F5 or
' the picture buttons, which write back into the field passed as DestinationField.
Imports System.Linq

Public Class frmGLRptGenLedger

    Private Sub frmGLRptGenLedger_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        gfn_EnterTab(Me)

        'Set the default output option
        SetDefaultOutputOption()
        ' Reapplies the destination that btnOK saved in frmMain.g_SelectedOutputOption, read here
        ' as the list position.
        cboReportsDest.SelectedIndex = frmMain.g_SelectedOutputOption

        'Set the default date
        txtRptDateFrom.Text = Today
        txtRptDateTo.Text = Today

        ' Activity only starts cleared on every load, so General Ledger by default also includes
        ' accounts that have only a beginning balance.
        chkActivityOnly.Checked = False

        cboReportsDest.Focus()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub frmGLRptGenLedger_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Disposing on close discards this run's control state, so nothing typed here carries into
        ' the next opening.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Shadows the base ShowDialog. The title set here is what btnOK matches on, so ReportName must
    ''' be exactly "General Ledger" or "Trial Balance"; any other value leaves title and visibility
    ''' untouched, and btnOK then sets no report name, leaving frmMain.g_ReportName as it was.
    ''' </summary>
    Overloads Function ShowDialog(ByRef ReportName As String) As DialogResult
        Select Case ReportName
            Case "General Ledger"
                Me.Text = "General Ledger"

                lblGLAcctFrom.Visible = True
                txtGLAcctFrom.Visible = True
                lblGLAcctTo.Visible = True
                txtGLAcctTo.Visible = True
                picGLAcctLookup.Visible = True

                lblReference.Visible = True
                txtReference.Visible = True
                lblSource.Visible = True
                txtSource.Visible = True
                picSrcLookup.Visible = True

                lblActivityOnly.Visible = True
                chkActivityOnly.Visible = True

            Case "Trial Balance"
                Me.Text = "Trial Balance"

                ' Trial Balance hides the account range, reference, source and activity controls,
                ' since SetupReportSQL only reads them for GenLgr.rpt.
                lblGLAcctFrom.Visible = False
                txtGLAcctFrom.Visible = False
                lblGLAcctTo.Visible = False
                txtGLAcctTo.Visible = False
                picGLAcctLookup.Visible = False

                lblReference.Visible = False
                txtReference.Visible = False
                lblSource.Visible = False
                txtSource.Visible = False
                picSrcLookup.Visible = False

                lblActivityOnly.Visible = False
                chkActivityOnly.Visible = False

        End Select

        Return MyBase.ShowDialog()
    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Setting DialogResult on a modal form closes it, so ShowDialog returns Cancel to the
        ' caller.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub cboYTD_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkYTD.CheckedChanged

        ' Only checking the box changes the dates: From becomes the fiscal year start held in
        ' frmMain and To becomes today; unchecking leaves both as they are.
        If chkYTD.Checked = True Then
            txtRptDateFrom.Text = frmMain.g_CmpFYStart
            txtRptDateTo.Text = Today
        End If
    End Sub

    Private Sub txtReference_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtReference.DoubleClick
        txtReference.SelectAll()
    End Sub

    Private Sub txtReference_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtReference.GotFocus
        ' Selecting all on focus lets typed input replace the old reference instead of being added
        ' to it.
        txtReference.SelectAll()
    End Sub

    Private Sub txtSource_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSource.DoubleClick
        txtSource.SelectAll()
    End Sub

    Private Sub txtSource_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSource.GotFocus
        txtSource.SelectAll()
    End Sub

    Private Sub picGLAcctLookup_Click(sender As Object, e As EventArgs) Handles picGLAcctLookup.Click
        ' The picture button always fills the From account; the To account can only be looked up
        ' with F5 in its own box.
        frmGLAcctLookup.DestinationField = txtGLAcctFrom
        frmGLAcctLookup.ShowDialog("Postable")

        ' Focus returns to the From box and the lookup form is disposed once its dialog closes.
        txtGLAcctFrom.Select()
        frmGLAcctLookup.Dispose()
    End Sub

    Private Sub txtGLAcctFrom_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGLAcctFrom.GotFocus
        txtGLAcctFrom.SelectAll()
    End Sub

    Private Sub txtGLAcctFromLookup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtGLAcctFrom.KeyDown

        ' F5 opens the account lookup aimed at whichever box raised the event.
        If e.KeyCode = Keys.F5 Then
            'Pass the textbox back to the lookup form to use when the account is selected
            frmGLAcctLookup.DestinationField = sender

            frmGLAcctLookup.ShowDialog("Postable")
            frmGLAcctLookup.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds frmMain.g_ReportSQL from empty as a selection formula, joining conditions with "
    ''' and ". Each block checks whether the formula is empty to choose between appending and
    ''' starting it, and the branches on g_ReportName mean btnOK must set the report name before
    ''' calling this.
    ''' </summary>
    Private Sub SetupReportSQL()
        'SHACT.ActType = '0' - Only show 0 amounts for Bal Sheet accounts
        'SHACT.ActBeg <> 0 - Only show if beginning balance not = 0
        'SHDAT.DatDbit <> 0 - Only show if the debit amount is not 0
        'SHDAT.DatCrdt <> 0 - Only show if the credit amount is not 0
        'Must have either Beginning Balance, Debit, or Credit to show on report

        frmMain.g_ReportSQL = String.Empty

        ' The formula was just cleared, so this test is always false and the formula always starts
        ' with the ActType = '0' condition, for both reports.
        If frmMain.g_ReportSQL <> String.Empty Then
            frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {SHACT.ActType} = '0'"
        Else
            frmMain.g_ReportSQL = "{SHACT.ActType} = '0'"
        End If

        ' Trial Balance only: a row needs a nonzero beginning balance, debit or credit, as the
        ' notes above require.
        If frmMain.g_ReportName = "GLTrialBal.rpt" Then
            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and ({SHACT.ActBeg} <> 0 or {SHDAT.DatDbit} <> 0 OR {SHDAT.DatCrdt} <> 0)"
            Else
                frmMain.g_ReportSQL = "({SHACT.ActBeg} <> 0 or {SHDAT.DatDbit} <> 0 OR {SHDAT.DatCrdt} <> 0)"
            End If
        End If

        Dim DtFromMm As String = String.Empty
        Dim DtFromDd As String = String.Empty
        Dim DtFromYy As String = String.Empty

        Dim DtToMm As String = String.Empty
        Dim DtToDd As String = String.Empty
        Dim DtToYy As String = String.Empty

        Dim DtFrom As Date
        Dim DtTo As Date

        'Share the same code for both GLTrans and Gen Ledger
        'Note: need the Datdate of G/L Company for the NULL condition.
        'The NULL date values refer to the beginning balance record generated
        'When you add a new endrec year to the Account Header file (SHACT)
        If txtRptDateFrom.Text <> String.Empty Then
            'SHDAT.DatDate >= DateTime (2008, 1, 1, 0, 0, 0)
            DtFrom = txtRptDateFrom.Value
            ' Date parts go in unpadded as DateTime(year, month, day, 0, 0, 0); month 3, day 5 is
            ' written as "3, 5".
            DtFromMm = CStr(DtFrom.Month)
            DtFromDd = CStr(DtFrom.Day)
            DtFromYy = CStr(DtFrom.Year)

            ' This clause opens two parentheses that only the To clause below closes, giving
            ' ((IsNull(DatDate) Or DatDate >= From and DatDate <= To)), so the two clauses must be
            ' emitted together. The IsNull alternative admits the undated beginning-balance rows
            ' described above.
            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and ((IsNull({SHDAT.DatDate}) Or {SHDAT.DatDate} >= DateTime (" & DtFromYy & ", " & DtFromMm & ", " & DtFromDd & ", 0, 0, 0)"
            Else
                frmMain.g_ReportSQL = "((IsNull({SHDAT.DatDate}) Or {SHDAT.DatDate} >= DateTime (" & DtFromYy & ", " & DtFromMm & ", " & DtFromDd & ", 0, 0, 0)"
            End If
        End If

        If txtRptDateTo.Text <> String.Empty Then
            'SHDAT.DatDate <= DateTime (2008, 3, 31, 0, 0, 0)
            DtTo = txtRptDateTo.Value
            ' The To bound also uses midnight, so it compares against the start of the To day.
            DtToMm = CStr(DtTo.Month)
            DtToDd = CStr(DtTo.Day)
            DtToYy = CStr(DtTo.Year)

            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {SHDAT.DatDate} <= DateTime (" & DtToYy & ", " & DtToMm & ", " & DtToDd & ", 0, 0, 0)))"
            Else
                frmMain.g_ReportSQL = "{SHDAT.DatDate} <= DateTime (" & DtToYy & ", " & DtToMm & ", " & DtToDd & ", 0, 0, 0)))"
            End If
        End If

        ' GenLgr.rpt only: account range, source, reference and activity filters, each applied
        ' only when its field has a value.
        If frmMain.g_ReportName = "GenLgr.rpt" Then
            'DatAcct >= '1010-110-010-0000'
            If txtGLAcctFrom.Text <> String.Empty Then
                If frmMain.g_ReportSQL <> String.Empty Then
                    ' Account bounds compare as text, so both bounds and the stored accounts need
                    ' the same layout, which FormatAccountNumber applies on LostFocus, for the
                    ' range to order correctly.
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {SHDAT.DatAcct} >=  '" & txtGLAcctFrom.Text & "'"
                Else
                    frmMain.g_ReportSQL = "{SHDAT.DatAcct} >=  '" & txtGLAcctFrom.Text & "'"
                End If
            End If

            If txtGLAcctTo.Text <> String.Empty Then
                If frmMain.g_ReportSQL <> String.Empty Then
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {SHDAT.DatAcct} <=  '" & txtGLAcctTo.Text & "'"
                Else
                    frmMain.g_ReportSQL = "{SHDAT.DatAcct} <=  '" & txtGLAcctTo.Text & "'"
                End If
            End If

            If txtSource.Text <> String.Empty Then
                If frmMain.g_ReportSQL <> String.Empty Then
                    ' Single quotes are doubled so the value stays one string literal; AB'C is
                    ' written as 'AB''C'. btnOK has already uppercased the source before this
                    ' runs.
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {SHDAT.DatSor} =  '" & Replace(txtSource.Text, "'", "''") & "'"
                Else
                    frmMain.g_ReportSQL = "{SHDAT.DatSor} =  '" & Replace(txtSource.Text, "'", "''") & "'"
                End If
            End If

            If txtReference.Text <> String.Empty Then
                If frmMain.g_ReportSQL <> String.Empty Then
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {SHDAT.DatRefr} =  '" & Replace(txtReference.Text, "'", "''") & "'"
                Else
                    frmMain.g_ReportSQL = "{SHDAT.DatRefr} =  '" & Replace(txtReference.Text, "'", "''") & "'"
                End If
            End If

            'If the activity only selected, show accounts with activity
            If chkActivityOnly.Checked = True Then
                If frmMain.g_ReportSQL <> String.Empty Then
                    ' Activity only keeps rows with a nonzero debit or credit.
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and ({SHDAT.DatDbit} <> 0 OR {SHDAT.DatCrdt} <> 0)"
                Else
                    frmMain.g_ReportSQL = "({SHDAT.DatDbit} <> 0 OR {SHDAT.DatCrdt} <> 0)"
                End If
            Else
                'Else, show all accounts
                If frmMain.g_ReportSQL <> String.Empty Then
                    ' Without activity only, a nonzero beginning balance also qualifies, the same
                    ' test Trial Balance uses.
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and ({SHACT.ActBeg} <> 0 or {SHDAT.DatDbit} <> 0 OR {SHDAT.DatCrdt} <> 0)"
                Else
                    frmMain.g_ReportSQL = "({SHACT.ActBeg} <> 0 or {SHDAT.DatDbit} <> 0 OR {SHDAT.DatCrdt} <> 0)"
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Chooses the report file and viewer caption from this form's title, builds the formula, saves
    ''' the output option and calls ShowGLReport, with a wait cursor shown meanwhile.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Cursor = Cursors.WaitCursor

        'Make sure the Source field is in Upper Case
        If txtSource.Text <> String.Empty Then
            ' Uppercased before SetupReportSQL so the source filter is written in upper case.
            txtSource.Text = UCase(txtSource.Text)
        End If

        ' Me.Text was set by ShowDialog; a title matching neither case leaves frmMain.g_ReportName
        ' unchanged.
        Select Case Me.Text
            Case "General Ledger"
                frmMain.g_ReportName = "GenLgr.rpt"

                If chkActivityOnly.Checked = True Then
                    frmGNReportView.Text = "General Ledger" & " - " & "Activity Only"
                Else
                    frmGNReportView.Text = "General Ledger"
                End If
            Case "Trial Balance"
                frmMain.g_ReportName = "GLTrialBal.rpt"
                frmGNReportView.Text = "Trial Balance"
        End Select

        ' Must follow the report name assignment above, since SetupReportSQL branches on
        ' g_ReportName.
        SetupReportSQL()

        ' Saved as an integer; Load reads it back when the form next opens.
        frmMain.g_SelectedOutputOption = CInt(cboReportsDest.SelectedValue)

        ShowGLReport("frmGLRptGenLedger", False)

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub txtGLAcctFrom_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtGLAcctFrom.KeyPress
        Dim keyAscii As Integer = Asc(e.KeyChar)

        ' Only digits and control keys such as Backspace get through; setting Handled discards any
        ' other character, so separators cannot be typed and the layout comes from LostFocus.
        Select Case True
            Case Char.IsDigit(e.KeyChar)
            Case Char.IsControl(e.KeyChar)
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub txtGLAcctFrom_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGLAcctFrom.LostFocus
        ' Any non-empty value shorter than 13 characters, or made only of digits, is reformatted,
        ' so the range bounds reach the formula in FormatAccountNumber's format.
        If txtGLAcctFrom.Text <> "" And (Len(txtGLAcctFrom.Text) < 13 Or txtGLAcctFrom.Text.All(AddressOf Char.IsDigit)) Then
            ' A 10-digit entry is reformatted because it is shorter than 13; a 16-digit entry
            ' because it is all digits.
            txtGLAcctFrom.Text = FormatAccountNumber(txtGLAcctFrom.Text.ToString)
        End If
    End Sub

    Private Sub txtGLAcctTo_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGLAcctTo.GotFocus
        txtGLAcctTo.SelectAll()
    End Sub

    Private Sub txtGLAcctTo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtGLAcctTo.KeyDown

        If e.KeyCode = Keys.F5 Then
            ' F5 opens the account lookup aimed at the To box.
            frmGLAcctLookup.DestinationField = sender
            frmGLAcctLookup.ShowDialog("Postable")
            frmGLAcctLookup.Dispose()
        End If
    End Sub

    Private Sub txtGLAcctTo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtGLAcctTo.KeyPress
        Dim keyAscii As Integer = Asc(e.KeyChar)

        ' Same digit-only filter as the From box.
        Select Case True
            Case Char.IsDigit(e.KeyChar)
            Case Char.IsControl(e.KeyChar)
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub txtGLAcctTo_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGLAcctTo.LostFocus
        ' Same rule as the From box: short or all-digit entries go through FormatAccountNumber,
        ' while a value of 13 or more characters containing any non-digit is kept as typed.
        If txtGLAcctTo.Text <> "" And (Len(txtGLAcctTo.Text) < 13 Or txtGLAcctTo.Text.All(AddressOf Char.IsDigit)) Then
            txtGLAcctTo.Text = FormatAccountNumber(txtGLAcctTo.Text.ToString)
        End If
    End Sub

    Private Sub picSrcLookup_Click(sender As Object, e As EventArgs) Handles picSrcLookup.Click
        ' The PictureBox's Tag must name a control on this form; Controls.Find also searches
        ' nested containers and the first match becomes the destination. If nothing matches,
        ' indexing the empty result throws IndexOutOfRangeException.
        Dim pb As PictureBox = DirectCast(sender, PictureBox)
        frmGLSrcLookup.DestinationField = Me.Controls.Find(CStr(pb.Tag), True)(0)
        frmGLSrcLookup.ShowDialog()
        ' After the lookup closes, focus moves to the destination field.
        frmGLSrcLookup.DestinationField.Select()
    End Sub

    Private Sub txtSource_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSource.KeyDown
        ' F5 opens the source lookup aimed at this box; unlike the picture button, focus is not
        ' moved afterwards.
        If e.KeyCode = Keys.F5 Then
            frmGLSrcLookup.DestinationField = sender
            frmGLSrcLookup.ShowDialog()
        End If
    End Sub
End Class
