' Collects filters for an accounts-payable open item aging report, turns them into a Crystal
' Reports record selection formula and passes control to the shared report routine. As focus
' leaves them, the vendor range boxes are checked against the APVEN table in the main form's
' shared dataset. F5 or the lookup picture opens the vendor lookup dialog for whichever box is
' active, and VenLookup tracks that box. On OK, ValidateForm must pass before SetupReportSQL
' writes frmMain.g_ReportSQL. The chosen style then sets frmMain.g_ReportName and the viewer
' title, and all of these globals are filled before ShowAPReport is called.
Imports CrystalDecisions.CrystalReports.Engine

Public Class frmAPRptAging

    ''' <summary>
    ''' Tells the lookup picture which vendor box to fill. It holds "TxtVenTo" once the To box gains
    ''' focus and is otherwise empty, which means the From box. It is reset after each picture
    ''' lookup, and by both LostFocus handlers when the entry is blank, zero or a known vendor.
    ''' </summary>
    Private VenLookup As String

    ''' <summary>
    ''' Resets every filter on each load. The report date defaults to today and the increment to 7
    ''' days. The output destination is applied after SetDefaultOutputOption, so the index saved in
    ''' frmMain.g_SelectedOutputOption by the last OK decides the final selection.
    ''' </summary>
    Private Sub frmAPRptAging_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Selects the fourth entry of the report style list as the default style.
        cboSumDetail.SelectedIndex = 3
        txtVenFrom.Text = ""
        txtVenTo.Text = ""
        txtMonthFrom.Text = ""
        txtMonthTo.Text = ""
        txtRptDateFrom.Text = Date.Today
        txtIncremDays.Text = 7

        SetDefaultOutputOption()

        cboReportsDest.SelectedIndex = frmMain.g_SelectedOutputOption


    End Sub

    ''' <summary>
    ''' F5 opens the modal vendor lookup with this box as its destination, then moves the cursor on
    ''' to the To box so entry continues down the form.
    ''' </summary>
    Private Sub txtVenFrom_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtVenFrom.KeyDown
        If e.KeyCode = Keys.F5 Then
            frmAPVendorLookup.DestinationField = sender
            frmAPVendorLookup.ShowDialog()
            ' Brings this form back on top once the modal lookup has closed.
            Me.BringToFront()
            txtVenTo.Focus()
            txtVenTo.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Blank or "0" means no lower vendor bound and clears any error marker. Otherwise the vendor
    ''' number must exist in APVEN. On a miss the handler marks the box and exits early, which
    ''' leaves VenLookup unchanged.
    ''' </summary>
    Private Sub txtVenFrom_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVenFrom.LostFocus
        Dim aRow As CometDatabaseDataSet.APVENRow

        If (txtVenFrom.Text <> "" And txtVenFrom.Text <> "0") Then
            ' APVEN is filled only while the shared table is empty, so later focus changes reuse
            ' the rows already loaded instead of querying again.
            If (frmMain.CometDataSet.APVEN.Rows.Count = 0) Then
                daAPVenAdapter.Fill(frmMain.CometDataSet.APVEN)
            End If
            ' FindByVenNo looks the number up by the table's key and returns Nothing when no row
            ' matches.
            aRow = frmMain.CometDataSet.APVEN.FindByVenNo(txtVenFrom.Text)

            If aRow Is Nothing Then
                ErrorProvider1.SetError(txtVenFrom, "Invalid vendor number")
                Exit Sub
            Else
                ErrorProvider1.Clear()
            End If
        Else
            ErrorProvider1.Clear()
        End If
        ' Reached only for a blank, zero or known vendor.
        VenLookup = ""
    End Sub

    ''' <summary>
    ''' Records that the To box was entered last, so a click on the lookup picture fills this box.
    ''' </summary>
    Private Sub txtVenTo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVenTo.GotFocus
        VenLookup = "TxtVenTo"

    End Sub

    ''' <summary>
    ''' Same as the From box's F5 handling, except the cursor then moves on to the From month.
    ''' </summary>
    Private Sub txtVenTo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtVenTo.KeyDown
        If e.KeyCode = Keys.F5 Then
            frmAPVendorLookup.DestinationField = sender
            frmAPVendorLookup.ShowDialog()
            Me.BringToFront()
            txtMonthFrom.Focus()
            txtMonthFrom.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Performs the same check for the upper vendor bound, but attaches the error marker to the
    ''' lookup picture instead of to the box.
    ''' </summary>
    Private Sub txtVenTo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVenTo.LostFocus
        Dim aRow As CometDatabaseDataSet.APVENRow

        If (txtVenTo.Text <> "" And txtVenTo.Text <> "0") Then
            If (frmMain.CometDataSet.APVEN.Rows.Count = 0) Then
                daAPVenAdapter.Fill(frmMain.CometDataSet.APVEN)
            End If
            aRow = frmMain.CometDataSet.APVEN.FindByVenNo(txtVenTo.Text)

            If aRow Is Nothing Then
                ErrorProvider1.SetError(picVenLookup, "Invalid vendor number")
                Exit Sub
            Else
                ErrorProvider1.Clear()
            End If
        Else
            ErrorProvider1.Clear()
        End If
        VenLookup = ""
    End Sub

    ''' <summary>
    ''' Sends the lookup result to the To box only when VenLookup holds exactly "TxtVenTo". Any
    ''' other value, including empty, sends it to the From box. Focus then moves on as in the F5
    ''' handlers, and the flag is cleared.
    ''' </summary>
    Private Sub picVenLookup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picVenLookup.Click
        If VenLookup = "TxtVenTo" Then
            frmAPVendorLookup.DestinationField = txtVenTo
            frmAPVendorLookup.ShowDialog()
            Me.BringToFront()
            txtMonthFrom.Focus()
            txtMonthFrom.SelectAll()
        Else
            frmAPVendorLookup.DestinationField = txtVenFrom
            frmAPVendorLookup.ShowDialog()
            Me.BringToFront()
            txtVenTo.Focus()
            txtVenTo.SelectAll()
        End If
        VenLookup = ""
    End Sub

    ''' <summary>
    ''' The wait cursor covers validation and formula building. The formula is built before the
    ''' report file is chosen. Each Case label must match the style list's item text exactly,
    ''' because it pairs one .rpt file with a viewer caption.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Me.Cursor = Cursors.WaitCursor

        If ValidateForm() Then
            SetupReportSQL()

            Select Case cboSumDetail.Text
                Case "Detail"
                    frmMain.g_ReportName = "APOpnItem.rpt"
                    frmGNReportView.Text = "Open Item Aging - Detail"

                Case "Summary"
                    frmMain.g_ReportName = "APOpnItmSum.rpt"
                    frmGNReportView.Text = "Open Item Aging - Summary"
                Case "Summary by Name"
                    frmMain.g_ReportName = "APOpnitmsumAlph.rpt"
                    frmGNReportView.Text = "Open Item Aging - Summary by Name"

                Case "Detail by Name"
                    frmMain.g_ReportName = "APOpnitemAlph.rpt"
                    frmGNReportView.Text = "Open Item Aging - Detail by Name"

                Case "Summary by Job"
                    frmMain.g_ReportName = "APOpenSumJob.rpt"
                    frmGNReportView.Text = "Open Item Aging - Summary by Job"

                Case "Detail by Job"
                    frmMain.g_ReportName = "APOpenDetJob.rpt"
                    frmGNReportView.Text = "Open Item Aging - Detail by Job"

                Case "Detail - Historical"
                    frmMain.g_ReportName = "APOpnItemHist.rpt"
                    frmGNReportView.Text = "Open Item Aging - Detail - Historical"

                Case "Summary - Historical"
                    frmMain.g_ReportName = "APOpnItmSumHist.rpt"
                    frmGNReportView.Text = "Open Item Aging - Summary - Historical"

                Case "Retainage"
                    frmMain.g_ReportName = "APOpnItemRet.rpt"
                    frmGNReportView.Text = "Open Item Aging - Retainage"
            End Select

            ' Saves the destination so the next load of this form restores it.
            frmMain.g_SelectedOutputOption = Me.cboReportsDest.SelectedIndex

            ShowAPReport("frmAPRptAging", False)
        End If
        ' Restores the cursor whether or not validation passed.
        Me.Cursor = Cursors.Default
    End Sub

   
    ''' <summary>
    ''' Builds the Crystal selection formula by joining terms with " and ", starting from empty on
    ''' each call because g_ReportSQL is shared. Example: vendors 100 to 250, months blank, style
    ''' Summary gives "{Apven.Venno} &gt;= 100 and {APVen.VenNo} &lt;= 250 and {JCJTD.DatSource} =
    ''' 'AP' and {JCJTD.DatPaidFlag}= False and {JCJTD.DatAPRetn}=False".
    ''' </summary>
    Private Sub SetupReportSQL()
        frmMain.g_ReportSQL = String.Empty
        Dim aDay As String = String.Empty
        Dim aMonth As String = String.Empty
        Dim aYear As String = String.Empty
        Dim aDate As Date
        '------------------Criteria------------------------
        If txtVenFrom.Value <> 0 Then
            ' A zero value means no lower bound. The box's text is inserted as a bare number, not
            ' as a quoted string.
            frmMain.g_ReportSQL = "{Apven.Venno} >= " & txtVenFrom.Text
        End If

        If txtVenTo.Value <> 0 Then
            If frmMain.g_ReportSQL = "" Then
                frmMain.g_ReportSQL = "{APVen.VenNo} <= " & txtVenTo.Text
            Else
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {APVen.VenNo} <= " & txtVenTo.Text
            End If
        End If

        If txtMonthFrom.Value <> 0 Then
            If frmMain.g_ReportSQL = "" Then
                ' Month() uses only the month of DatIDat. A range of 3 to 5 therefore matches
                ' March through May of any year.
                frmMain.g_ReportSQL = "Month({JCJTD.Datidat})" & " >= " & txtMonthFrom.Text
            Else
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and Month({JCJTD.Datidat}) >= " & txtMonthFrom.Text
            End If
        End If

        If txtMonthTo.Value <> 0 Then

            If frmMain.g_ReportSQL = "" Then
                frmMain.g_ReportSQL = "Month({JCJTD.Datidat})" & " <= " & txtMonthTo.Text
            Else
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and Month({JCJTD.Datidat}) <= " & txtMonthTo.Text
            End If
        End If

        ' From here on, every formula carries the AP source term and the unpaid flag term.
        If frmMain.g_ReportSQL = "" Then
            frmMain.g_ReportSQL = "{JCJTD.DatSource} = 'AP'"
        Else
            frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCJTD.DatSource} = 'AP'"
        End If

        If frmMain.g_ReportSQL = "" Then
            frmMain.g_ReportSQL = "{JCJTD.DatPaidFlag}= " & "False"
        Else
            frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCJTD.DatPaidFlag}= " & "False"
        End If

        ' Summary, Summary by Name, Detail by Name and Summary by Job drop rows with DatAPRetn
        ' true. Retainage keeps only those rows. Detail and Detail by Job add nothing more. The
        ' two historical styles discard everything built so far and start again.
        Select Case cboSumDetail.Text
            Case "Detail"

            Case "Summary"
                If frmMain.g_ReportSQL <> String.Empty Then
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCJTD.DatAPRetn}=False"
                Else
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & "{JCJTD.DatAPRetn}=False"

                End If

            Case "Summary by Name"
                If frmMain.g_ReportSQL <> String.Empty Then
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCJTD.DatAPRetn}=False"
                Else
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & "{JCJTD.DatAPRetn}=False"

                End If
            Case "Detail by Name"
                If frmMain.g_ReportSQL <> String.Empty Then
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCJTD.DatAPRetn}=False"
                Else
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & "{JCJTD.DatAPRetn}=False"

                End If

            Case "Summary by Job"

                If frmMain.g_ReportSQL <> String.Empty Then
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCJTD.DatAPRetn}=False"
                Else
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & "{JCJTD.DatAPRetn}=False"

                End If

            Case "Detail by Job"

            Case "Detail - Historical"
                ' The historical rebuild keeps the vendor range but drops the month filters and
                ' the unpaid flag. Instead, a row qualifies as of the report date: its DatIDat is
                ' on or before that date, and its DatCDat is either null or later than that date.
                frmMain.g_ReportSQL = String.Empty
                ' The literal is non-empty, so the vendor terms that follow always take their "
                ' and " form.
                frmMain.g_ReportSQL = " {JCJTD.DatSource}='AP'"
                If txtVenFrom.Value <> 0 Then
                    If frmMain.g_ReportSQL = "" Then
                        frmMain.g_ReportSQL = "{Apven.VenNo} >= " & txtVenFrom.Value
                    Else
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {Apven.VenNo} >= " & txtVenFrom.Value
                    End If
                End If

                If txtVenTo.Value <> 0 Then
                    If frmMain.g_ReportSQL = "" Then
                        frmMain.g_ReportSQL = "{APVen.VenNo} <= " & txtVenTo.Value
                    Else
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {APVen.VenNo} <= " & txtVenTo.Value
                    End If
                End If

                If txtRptDateFrom.Text <> String.Empty Then
                    ' Splits the report date into year, month and day to build a Crystal DateTime
                    ' literal at midnight. Both date comparisons therefore use the start of that
                    ' day.
                    aDate = txtRptDateFrom.Value
                    aMonth = aDate.Month
                    aDay = aDate.Day
                    aYear = aDate.Year

                    If frmMain.g_ReportSQL <> String.Empty Then
                        'Populate future Cleared Open items but use their original invoice date 
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCJTD.DatIDat} <= " & "DateTime (" & aYear & ", " & aMonth & ", " & aDay & ", " & "0, 0, 0)"

                        ' The cleared-date terms are grouped in their own parentheses, so the OR
                        ' applies only to them and not to the terms before or after.
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and ((IsNull({JCJTD.DatCDat})) or ({JCJTD.DatCDat} > " & "DateTime (" & aYear & ", " & aMonth & ", " & aDay & ", " & "0, 0, 0)))"

                        ' Also requires an invoice number and leaves out rows whose DatType equals
                        ' 1.
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and Not(IsNull({JCJTD.DatInNo})) and {JCJTD.DatType}<>1"
                    Else
                        'Populate future Cleared Open items but use their original invoice date 
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " {JCJTD.DatIDat} <= " & "DateTime (" & aYear & ", " & aMonth & ", " & aDay & ", " & "0, 0, 0)"

                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " ((IsNull({JCJTD.DatCDat}))) or ({JCJTD.DatCDat} > " & "DateTime (" & aYear & ", " & aMonth & ", " & aDay & ", " & "0, 0, 0)"

                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and Not(IsNull({JCJTD.DatInNo})) and {JCJTD.DatType}<>1)"
                    End If
                End If
            
            ' Built the same way as Detail - Historical, but the closing terms also drop rows with
            ' DatAPRetn true.
            Case "Summary - Historical"
                frmMain.g_ReportSQL = String.Empty
                frmMain.g_ReportSQL = " {JCJTD.DatSource}='AP'"

                If txtVenFrom.Value <> 0 Then
                    If frmMain.g_ReportSQL = "" Then
                        frmMain.g_ReportSQL = "{Apven.VenNo} >= " & txtVenFrom.Value
                    Else
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {Apven.VenNo} >= " & txtVenFrom.Value
                    End If
                End If

                If txtVenTo.Value <> 0 Then
                    If frmMain.g_ReportSQL = "" Then
                        frmMain.g_ReportSQL = "{APVen.VenNo} <= " & txtVenTo.Value
                    Else
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {APVen.VenNo} <= " & txtVenTo.Value
                    End If
                End If
                ' Same as-of-date test against a midnight DateTime literal built from the report
                ' date.
                If txtRptDateFrom.Text <> String.Empty Then
                    aDate = txtRptDateFrom.Value
                    aMonth = aDate.Month
                    aDay = aDate.Day
                    aYear = aDate.Year
                    If frmMain.g_ReportSQL <> String.Empty Then
                        'Populate future Cleared Open items but use their original invoice date 
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCJTD.DatIDat} <= " & "DateTime (" & aYear & ", " & aMonth & ", " & aDay & ", " & "0, 0, 0)"

                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and ((IsNull({JCJTD.DatCDat})) or ({JCJTD.DatCDat} > " & "DateTime (" & aYear & ", " & aMonth & ", " & aDay & ", " & "0, 0, 0)))"

                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and Not(IsNull({JCJTD.DatInNo})) and {JCJTD.DatAPRetn}=False and {JCJTD.DatType}<>1"
                    Else
                        'Populate future Cleared Open items but use their original invoice date 
                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " {JCJTD.DatIDat} <= " & "DateTime (" & aYear & ", " & aMonth & ", " & aDay & ", " & "0, 0, 0)"

                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " ((IsNull({JCJTD.DatCDat}))) or ({JCJTD.DatCDat} > " & "DateTime (" & aYear & ", " & aMonth & ", " & aDay & ", " & "0, 0, 0)"

                        frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and Not(IsNull({JCJTD.DatInNo})) and {JCJTD.DatAPRetn}=False and {JCJTD.DatType}<>1)"

                    End If
                End If
            ' Keeps only rows with DatAPRetn true, the reverse of the summary styles.
            Case "Retainage"
                If frmMain.g_ReportSQL <> String.Empty Then
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {JCJTD.DatAPRetn}= True"
                Else
                    frmMain.g_ReportSQL = frmMain.g_ReportSQL & "{JCJTD.DatAPRetn}= True"

                End If
        End Select
    End Sub

    ''' <summary>
    ''' Runs its checks in order and stops at the first failure: each month must be at most 12, a
    ''' nonzero To month must not be below the From month, the report date must be present, and the
    ''' increment must be present and at most 30. A failure marks the field, focuses it, resets the
    ''' cursor and returns False.
    ''' </summary>
    Private Function ValidateForm() As Boolean
        Dim aOK As Boolean = True

        ' Val reads the leading number, so a blank box gives 0 and passes, meaning no month
        ' filter, while "13" fails.
        If Val(txtMonthFrom.Text) > 12 Then
            ErrorProvider1.SetError(txtMonthFrom, "Invalid Date")
            txtMonthFrom.Focus()
            txtMonthFrom.SelectAll()
            aOK = False
            Me.Cursor = Cursors.Default
            Return aOK
        Else
            ' Clear removes every marker on the form, including vendor errors set by the LostFocus
            ' handlers.
            ErrorProvider1.Clear()
        End If

        If Val(txtMonthTo.Text) > 12 Then
            ErrorProvider1.SetError(txtMonthTo, "Invalid Date")
            txtMonthTo.Focus()
            txtMonthTo.SelectAll()
            aOK = False
            Me.Cursor = Cursors.Default
            Return aOK
        Else
            ErrorProvider1.Clear()

            ' A To month of 0 means open-ended and skips this check. Equal months pass. From 6
            ' with To 4 fails, and From 6 with To 0 passes.
            If txtMonthTo.Value <> 0 AndAlso txtMonthTo.Value < txtMonthFrom.Value Then
                ErrorProvider1.SetError(txtMonthTo, "To Date must be greater than From date")
                txtMonthTo.Focus()
                txtMonthTo.SelectAll()
                aOK = False
                Me.Cursor = Cursors.Default
                Return aOK
            Else
                ErrorProvider1.Clear()


                '----------Date--------------
                If txtRptDateFrom.Text = "" Then
                    ErrorProvider1.SetError(txtRptDateFrom, "Enter Starting Date.")
                    txtRptDateFrom.Focus()
                    txtRptDateFrom.Select()
                    aOK = False
                    Me.Cursor = Cursors.Default
                    Return aOK
                End If

                '----------Increment days-------------
                If txtIncremDays.Text = "" Then
                    ErrorProvider1.SetError(txtIncremDays, "Enter Increment Date.")
                    txtIncremDays.Focus()
                    txtIncremDays.SelectAll()
                    aOK = False
                    Me.Cursor = Cursors.Default
                    Return aOK
                Else
                    ' An increment of exactly 30 is accepted.
                    If txtIncremDays.Value > 30 Then
                        ErrorProvider1.SetError(txtIncremDays, "Increment date can't be more than 30 days.")
                        txtIncremDays.Focus()
                        txtIncremDays.SelectAll()
                        aOK = False
                        Me.Cursor = Cursors.Default
                        Return aOK
                    End If
                End If
                '----------------------------------------------------------
            End If
        End If
        Me.Cursor = Cursors.Default
        Return aOK
    End Function

    ''' <summary>
    ''' Closes without touching any of the frmMain report globals.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
