''' <summary>
''' Collects filter choices for a general-ledger journal list report and passes them to the shared
''' report viewer through fields on frmMain. On load it restores the last output destination and
''' defaults to a Detail report covering today. When OK is pressed, ValidateForm must pass before
''' anything else runs. SetupReportSQL then builds the filter text in frmMain.g_ReportSQL, the
''' report file and viewer caption are chosen from the report type, and ShowGLReport is called. The
''' source lookup dialog opens from the picture box or from F5 in the source field, and writes back
''' into the control it is given.
''' </summary>
Public Class frmGLRptJnlList


    Private Sub frmGLRptJnlList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Detect "Enter" keypress and convert to "Tab"
        gfn_EnterTab(Me)

        'set the default output option
        SetDefaultOutputOption()
        ' The index saved by btnOK_Click on an earlier run is restored here, so the destination
        ' choice carries over between openings.
        cboReportsDest.SelectedIndex = frmMain.g_SelectedOutputOption

        cboReportType.Text = "Detail"
        txtRptDateFrom.Text = Today()
        txtRptDateTo.Text = Today()

        cboReportsDest.Focus()

        Cursor = Cursors.Default
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Setting DialogResult closes a form shown with ShowDialog, which then raises FormClosed
        ' below.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmGLRptJnlList_FormClosed(ByVal sender As Object, _
                                           ByVal e As System.Windows.Forms.FormClosedEventArgs) _
                                           Handles Me.FormClosed

        'Dispose the form when it closes
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Builds the filter by appending each non-empty criterion, joining with " and " only when text
    ''' already exists. For example, with only a To date and Source AB, the result is
    ''' {SHDAT.DatDate} &lt;= DateTime (year, month, day, 0, 0, 0) and {SHDAT.DatSor} = 'AB'.
    ''' </summary>
    Private Sub SetupReportSQL()

        ' Cleared first so criteria from an earlier run never carry into this one.
        frmMain.g_ReportSQL = String.Empty

        Dim strMonth As String = String.Empty
        Dim strDay As String = String.Empty
        Dim strYear As String = String.Empty

        'Date
        If txtRptDateFrom.Text <> String.Empty Then

            strMonth = txtRptDateFrom.Value.Month
            strDay = txtRptDateFrom.Value.Day
            strYear = txtRptDateFrom.Value.Year

            frmMain.g_ReportSQL = "{SHDAT.DatDate} >= DateTime (" & strYear & ", " & strMonth & ", " & strDay & ", 0, 0, 0)"

        End If

        If txtRptDateTo.Text <> String.Empty Then

            strMonth = txtRptDateTo.Value.Month
            strDay = txtRptDateTo.Value.Day
            strYear = txtRptDateTo.Value.Year

            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {SHDAT.DatDate} <= DateTime (" & strYear & ", " & strMonth & ", " & strDay & ", 0, 0, 0)"
            Else
                frmMain.g_ReportSQL = "{SHDAT.DatDate} <= DateTime (" & strYear & ", " & strMonth & ", " & strDay & ", 0, 0, 0)"
            End If
        End If

        'Source
        If txtSource.Text <> String.Empty Then
            If frmMain.g_ReportSQL <> String.Empty Then
                ' Single quotes in the typed code are doubled so the text stays inside the quoted
                ' literal.
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {SHDAT.DatSor} =  '" & txtSource.Text.Replace("'", "''") & "'"
            Else
                frmMain.g_ReportSQL = "{SHDAT.DatSor} =  '" & txtSource.Text.Replace("'", "''") & "'"
            End If
        End If


        'Reference
        If txtReference.Text <> String.Empty Then
            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {SHDAT.DatRefr} =  '" & txtReference.Text.Replace("'", "''") & "'"
            Else
                frmMain.g_ReportSQL = "{SHDAT.DatRefr} =  '" & txtReference.Text.Replace("'", "''") & "'"
            End If
        End If

    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, _
                            ByVal e As System.EventArgs) Handles btnOK.Click

        Cursor = Cursors.WaitCursor

        ' Nothing is built or shown unless validation passes, and the cursor is reset at the end
        ' either way.
        If ValidateForm() = True Then

            Cursor = Cursors.WaitCursor


            SetupReportSQL()

            ' Any other text leaves g_ReportName and the viewer caption as they were before.
            Select Case cboReportType.Text
                Case "Detail"
                    frmMain.g_ReportName = "GLJnlListDetail.rpt"
                    frmGNReportView.Text = "Journal List - Detail"
                Case "Summary"
                    frmMain.g_ReportName = "GLJnlList.rpt"
                    frmGNReportView.Text = "Journal List - Summary"
            End Select

            'Save the selected output option
            frmMain.g_SelectedOutputOption = cboReportsDest.SelectedIndex

            ShowGLReport("frmGLRptJnlList", False)
        End If

        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Only the Source field is checked, and a blank source passes. A non-blank code must exist in
    ''' the in-memory GLSOR table. Otherwise an error icon is placed beside the lookup picture box,
    ''' and Exit Function returns the default False.
    ''' </summary>
    Private Function ValidateForm() As Boolean

        Dim blnValid As Boolean = True

        'Source
        If Not (IsBlank(txtSource.Text)) Then
            Dim drSorlk As CometDatabaseDataSet.GLSORRow = frmMain.CometDataSet.GLSOR.FindBySorCode(txtSource.Text)

            If drSorlk Is Nothing Then
                blnValid = False
                ErrorProvider1.SetError(picSrcLookup, "Source not valid.")
                txtSource.SelectAll()

                Cursor = Cursors.Default
                Exit Function
            End If
        End If

        Return blnValid

    End Function

    Private Sub picSrcLookup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picSrcLookup.Click

        Dim picb As PictureBox
        picb = CType(sender, PictureBox)

        ' The picture box's Tag holds the name of the target control. Find also searches nested
        ' containers and the first match is used, so the Tag must name an existing control.
        frmGLSrcLookup.DestinationField = Me.Controls.Find(picb.Tag, True)(0)

        frmGLSrcLookup.ShowDialog()
        frmGLSrcLookup.DestinationField.Select()

    End Sub

    Private Sub txtSource_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSource.KeyDown

        If e.KeyCode = Keys.F5 Then

            ' F5 opens the same lookup, targeting the text box directly rather than through a Tag.
            frmGLSrcLookup.DestinationField = CType(sender, Control)
            frmGLSrcLookup.ShowDialog()
        End If
    End Sub

    Private Sub chkYTD_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkYTD.CheckedChanged
        ' Checking fills the range from frmMain.g_CmpFYStart to today, while unchecking leaves the
        ' dates as they are.
        If chkYTD.Checked = True Then
            txtRptDateFrom.Text = frmMain.g_CmpFYStart
            txtRptDateTo.Text = Today()
        End If
    End Sub
End Class
