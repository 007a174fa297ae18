''' <summary>
''' Collects the options for the vendor reports and, when OK is clicked, turns them into shared
''' state on frmMain before opening the report. SetupReportSQL runs first: it builds the
''' record-selection formula in frmMain.g_ReportSQL and fills the public Formula1–Formula5 and
''' crSortOrder fields. The click handler then picks the report file and viewer title from the
''' report type, saves the chosen destination, and calls ShowAPReport with this form's name. The
''' report-type change handler enables the name-only option for the label reports and disables it
''' for the list-style reports.
''' </summary>
Public Class frmAPRptVenLst
    ''' <summary>
    ''' Report formula values that SetupReportSQL clears and refills on every OK click. An empty
    ''' string means no value is given for that run.
    ''' </summary>
    Public Formula1 As String
    Public Formula2 As String
    Public Formula3 As String
    Public Formula4 As String
    Public Formula5 As String
    ''' <summary>
    ''' Crystal field reference used for sorting. It is set to VenName when the sort choice is
    ''' "Vendor Name" and to VenNo for any other choice.
    ''' </summary>
    Public crSortOrder As String

    Private Sub frmAPRptVenLst_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cboOrderBy.SelectedIndex = 0
        chkbx1099.Checked = False
        chkbxYTDPurch.Checked = False
        cboVendorType.SelectedIndex = 0
        ' The name-only option starts unchecked and disabled. Choosing a label report type turns
        ' it on.
        chkbxOnlyName.Checked = False
        lblOnlyName.Enabled = False
        chkbxOnlyName.Enabled = False

        ' Restore last report destination
        Call modGNUtil.SetDefaultOutputOption()
        ' Takes the saved destination from frmMain.g_SelectedOutputOption. The OK handler writes
        ' this value back, so the next time the form opens it shows the destination used last
        ' time.
        cboReportsDest.SelectedIndex = frmMain.g_SelectedOutputOption

        ' Select the Report Type
        cboRptType.SelectedIndex = 0
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Cursor = Cursors.WaitCursor

        ' Must run before ShowAPReport, because the globals and fields it fills are what the
        ' report run uses.
        SetupReportSQL()

        ' A report type that matches none of these cases leaves g_ReportName and the viewer title
        ' as they were from the previous run.
        Select Case cboRptType.Text
            Case Is = "Vendor List"
                frmMain.g_ReportName = "APVenlst.rpt"
                frmGNReportView.Text = "Vendor List Report"
            Case Is = "Vendor Activity"
                frmMain.g_ReportName = "APVenActivity.rpt"
                frmGNReportView.Text = "Vendor Activity Report"
            Case Is = "Telephone Book"
                frmMain.g_ReportName = "APPhone.rpt"
                frmGNReportView.Text = "Telephone Book Report"
            Case Is = "Vendor Profile"
                frmMain.g_ReportName = "APVMastLst.rpt"
                frmGNReportView.Text = "Vendor Profile Report"
            Case Is = "Card List"
                frmMain.g_ReportName = "APRolo.rpt"
                frmGNReportView.Text = "Card List Report"
            Case Is = "Label 5160"
                frmMain.g_ReportName = "APv5160.rpt"
                frmGNReportView.Text = "Label Type 5160"
            Case Is = "Label 5162"
                frmMain.g_ReportName = "APVen5162.rpt"
                frmGNReportView.Text = "Label Type 5162"
            Case Is = "Label 5366"
                frmMain.g_ReportName = "APV5366.rpt"
                frmGNReportView.Text = "Label Type 5366"
            Case Is = "Label 5385"
                frmMain.g_ReportName = "APVen5385.rpt"
                frmGNReportView.Text = "Label Type 5385"
        End Select

        ' Saved before the report is shown, so the Load handler can restore this destination next
        ' time.
        frmMain.g_SelectedOutputOption = cboReportsDest.SelectedIndex
        ShowAPReport("frmAPRptVenLst", False)

        Me.Cursor = Cursors.Default
    End Sub
    Private Sub SetupReportSQL()
        ' This subroutine sets up the global string g_ReportSQL with the selection SQL
        Formula1 = ""
        Formula2 = ""
        Formula3 = ""
        Formula4 = ""
        Formula5 = ""
        crSortOrder = ""
        ' Everything is reset first, so no filter or formula from an earlier click carries into
        ' this run.
        frmMain.g_ReportSQL = String.Empty

        ' Each filter is added only when its option is set. The first one starts the formula and
        ' later ones are joined with " and ". If no option is set, g_ReportSQL stays empty.
        If chkbx1099.Checked Then
            frmMain.g_ReportSQL = "{APVen.VenP1099} = True"
        End If
        If cboVendorType.Text <> "All" Then
            If frmMain.g_ReportSQL = "" Then
                ' The stored vendor type code is the list position minus one, which assumes "All"
                ' sits at index 0. For example, the third entry (index 2) gives {APVen.VenType} =
                ' '1'.
                frmMain.g_ReportSQL = "{APVen.VenType} = '" & cboVendorType.SelectedIndex - 1 & "'"
            Else
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {APVen.VenType} = '" & cboVendorType.SelectedIndex - 1 & "'"
            End If
        End If
        If chkbxYTDPurch.Checked Then
            If frmMain.g_ReportSQL = "" Then
                frmMain.g_ReportSQL = "{APVEN.VenPurYTD} > 0"
            Else
                ' With 1099 checked, the second type entry selected and YTD checked, the result is
                ' "{APVen.VenP1099} = True and {APVen.VenType} = '0' and {APVEN.VenPurYTD} > 0".
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {APVEN.VenPurYTD} > 0"
            End If
        End If

        ' Fill Formula 1 -  5 only if necessary
        Select Case cboRptType.Text
            ' Each list-style report gets the same caption in Formula1 for the selected vendor
            ' type. The text is wrapped in single quotes so it reads as a string literal in a
            ' Crystal formula.
            Case Is = "Vendor List"
                Select Case cboVendorType.Text
                    Case Is = "All"
                        Formula1 = "'All Vendor Types'"
                    Case = "Subcontractor"
                        Formula1 = "'Subcontractor'"
                    Case = "Supplier"
                        Formula1 = "'Suppliers'"
                    Case = "Overhead"
                        Formula1 = "'Overhead Vendors'"
                    Case = "Other"
                        Formula1 = "'Other Vendor Types'"
                End Select
            Case Is = "Vendor Activity"
                Select Case cboVendorType.Text
                    Case Is = "All"
                        Formula1 = "'All Vendor Types'"
                    Case = "Subcontractor"
                        Formula1 = "'Subcontractor'"
                    Case = "Supplier"
                        Formula1 = "'Suppliers'"
                    Case = "Overhead"
                        Formula1 = "'Overhead Vendors'"
                    Case = "Other"
                        Formula1 = "'Other Vendor Types'"
                End Select
            Case Is = "Telephone Book"
                Select Case cboVendorType.Text
                    Case Is = "All"
                        Formula1 = "'All Vendor Types'"
                    Case = "Subcontractor"
                        Formula1 = "'Subcontractor'"
                    Case = "Supplier"
                        Formula1 = "'Suppliers'"
                    Case = "Overhead"
                        Formula1 = "'Overhead Vendors'"
                    Case = "Other"
                        Formula1 = "'Other Vendor Types'"
                End Select
            Case Is = "Vendor Profile"
                Select Case cboVendorType.Text
                    Case Is = "All"
                        Formula1 = "'All Vendor Types'"
                    Case = "Subcontractor"
                        Formula1 = "'Subcontractor'"
                    Case = "Supplier"
                        Formula1 = "'Suppliers'"
                    Case = "Overhead"
                        Formula1 = "'Overhead Vendors'"
                    Case = "Other"
                        Formula1 = "'Other Vendor Types'"
                End Select
            Case Is = "Card List"
                Select Case cboVendorType.Text
                    Case Is = "All"
                        Formula1 = "'All Vendor Types'"
                    Case = "Subcontractor"
                        Formula1 = "'Subcontractor'"
                    Case = "Supplier"
                        Formula1 = "'Suppliers'"
                    Case = "Overhead"
                        Formula1 = "'Overhead Vendors'"
                    Case = "Other"
                        Formula1 = "'Other Vendor Types'"
                End Select
            Case Is = "Label 5160"
                If chkbxOnlyName.Checked = True Then
                    Formula1 = ""
                    Formula2 = ""
                    Formula3 = ""
                    Formula4 = ""
                    Formula5 = ""
                End If
            Case Is = "Label 5162"
                If chkbxOnlyName.Checked = True Then
                    Formula1 = ""
                    Formula2 = ""
                    Formula3 = ""
                    Formula4 = ""
                    Formula5 = ""
                End If
            Case Is = "Label 5366"
                If chkbxOnlyName.Checked Then
                    ' For this label type only, checking name-only sets Formula1 to the literal
                    ' True instead of leaving it empty.
                    Formula1 = "True"
                End If
            Case Is = "Label 5385"
                If chkbxOnlyName.Checked Then
                    Formula1 = ""
                    Formula2 = ""
                    Formula3 = ""
                    Formula4 = ""
                    Formula5 = ""
                End If
        End Select

        'Set sort order (sort field)
        Select Case cboOrderBy.Text
            ' Any sort choice other than "Vendor Name", including an empty one, falls back to
            ' vendor number.
            Case Is = "Vendor Name"
                crSortOrder = "{APVen.VenName}"
            Case Else
                crSortOrder = "{APVen.VenNo}"
        End Select
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The form is closed with a Cancel result, and no report globals are changed.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub cboRptType_SelectedItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboRptType.SelectedItemChanged
        Select Case cboRptType.Text
            ' "Vendor List" and "Card List" match neither case. Choosing them leaves the name-only
            ' controls enabled or disabled exactly as the previous selection left them.
            Case Is = "Vendor Activity", "Telephone Book", "Vendor Profile"
                lblOnlyName.Enabled = False
                chkbxOnlyName.Enabled = False
            Case Is = "Label 5160", "Label 5162", "Label 5366", "Label 5385"
                lblOnlyName.Enabled = True
                chkbxOnlyName.Enabled = True
        End Select
    End Sub
End Class
