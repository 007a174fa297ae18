' Sets up and launches one of five accounts-payable vendor reports, picking the report from the
' form's caption (Me.Text). That caption must be set before the form loads and must exactly match
' one of the Case strings. Load resets the inputs and enables only the ones that report uses. OK
' then turns the inputs into a Crystal Reports record-selection formula in frmMain.g_ReportSQL and
' a sort field in crSortOrder, picks the .rpt file and the viewer title, and calls ShowAPReport.
' The output destination is shared with other report forms through frmMain.g_SelectedOutputOption.
Imports CrystalDecisions.CrystalReports.Engine


Public Class frmAPRptWCGL
    Public Formula1 As String
    Public Formula2 As String
    Public Formula3 As String
    ''' <summary>
    ''' Holds a Crystal field reference in braces, such as {APVen.VenName}. SetupReportSQL resets it
    ''' to empty on each run, and it stays empty if the order-by text matches no branch there.
    ''' </summary>
    Public crSortOrder As String

    Private Sub frmAPRptWCGL_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Initialize screen values
        cboOrderBy.SelectedIndex = 0
        cboVendorType.SelectedIndex = 0
        chkbx1099.Checked = False
        chkbxOnlyWC.Checked = False
        txtRptWCFrom.Text = ""
        txtRptWCTo.Text = ""

        chkbxOnlyGL.Checked = False
        txtRptGLFrom.Text = ""
        txtRptGLTo.Text = ""


        txtPaymentFrom.Text = ""
        txtPaymentTo.Text = ""

        ' Restores the destination chosen last time, which btnOK_Click writes back to the same
        ' global before showing a report.
        Call SetDefaultOutputOption()
        cboReportsDest.SelectedIndex = frmMain.g_SelectedOutputOption


        ' If the caption matches no Case, the defaults above stay and every input keeps its
        ' designer enabled state.
        Select Case Me.Text
            Case "Worker's Compensation Insurance"
                chkbxOnlyWC.Enabled = False
                txtRptWCFrom.Enabled = True
                txtRptWCTo.Enabled = True
                chkbxOnlyGL.Enabled = False
                txtRptGLFrom.Enabled = False
                txtRptGLTo.Enabled = False
                txtPaymentFrom.Enabled = False
                txtPaymentTo.Enabled = False
                ' Clearing the items drops the selection, so SelectedIndex must be set again after
                ' the items are re-added.
                cboOrderBy.Items.Clear()
                cboOrderBy.Items.Add("Vendor Name")
                cboOrderBy.Items.Add("Vendor No")
                cboOrderBy.SelectedIndex = 0
                cboVendorType.SelectedIndex = 0

            Case "Worker's Compensation Ins. Status"
                chkbxOnlyWC.Enabled = True
                txtRptWCFrom.Enabled = True
                txtRptWCTo.Enabled = True
                chkbxOnlyGL.Enabled = False
                txtRptGLFrom.Enabled = False
                txtRptGLTo.Enabled = False
                txtPaymentFrom.Enabled = False
                txtPaymentTo.Enabled = False
                cboOrderBy.Items.Clear()
                cboOrderBy.Items.Add("Vendor Name")
                cboOrderBy.Items.Add("Vendor No")
                cboOrderBy.Items.Add("Exp. Date")
                ' Index 2 is "Exp. Date", so status reports sort by expiry date by default.
                cboOrderBy.SelectedIndex = 2
                ' Index 1 becomes the filter {APVen.VenType} = '0' in SetupReportSQL, because the
                ' stored type is the index minus one.
                cboVendorType.SelectedIndex = 1

            Case "General Liability Insurance"
                chkbxOnlyWC.Enabled = False
                txtRptWCFrom.Enabled = False
                txtRptWCTo.Enabled = False
                chkbxOnlyGL.Enabled = False
                txtRptGLFrom.Enabled = True
                txtRptGLTo.Enabled = True
                txtPaymentFrom.Enabled = False
                txtPaymentTo.Enabled = False
                cboOrderBy.Items.Clear()
                cboOrderBy.Items.Add("Vendor Name")
                cboOrderBy.Items.Add("Vendor No")
                cboOrderBy.SelectedIndex = 0
                cboVendorType.SelectedIndex = 0

            Case "General Liability Insurance Status"
                chkbxOnlyWC.Enabled = False
                txtRptWCFrom.Enabled = False
                txtRptWCTo.Enabled = False
                chkbxOnlyGL.Enabled = True
                txtRptGLFrom.Enabled = True
                txtRptGLTo.Enabled = True
                txtPaymentFrom.Enabled = False
                txtPaymentTo.Enabled = False
                cboOrderBy.Items.Clear()
                cboOrderBy.Items.Add("Vendor Name")
                cboOrderBy.Items.Add("Vendor No")
                cboOrderBy.Items.Add("Exp. Date")
                cboOrderBy.SelectedIndex = 2
                cboVendorType.SelectedIndex = 1

            Case "Subcontractor Payment Summary"
                chkbxOnlyWC.Enabled = True
                txtRptWCFrom.Enabled = False
                txtRptWCTo.Enabled = False
                chkbxOnlyGL.Enabled = True
                txtRptGLFrom.Enabled = False
                txtRptGLTo.Enabled = False
                txtPaymentFrom.Enabled = True
                txtPaymentTo.Enabled = True
                cboOrderBy.Items.Clear()
                cboOrderBy.Items.Add("Vendor Name")
                cboOrderBy.SelectedIndex = 0
                cboVendorType.SelectedIndex = 1
                ' Locking the combo means this report always filters on vendor type '0'.
                cboVendorType.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' The formula must be built first, because ShowAPReport runs with whatever the frmMain globals
    ''' hold when it is called.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Cursor = Cursors.WaitCursor
        'Setup SQL string for record selection
        SetupReportSQL()

        ' An unmatched caption leaves g_ReportName at its earlier value.
        Select Case Me.Text
            Case "Worker's Compensation Insurance"
                frmMain.g_ReportName = "APWrkComp.rpt"
                frmGNReportView.Text = "Worker's Compensation Insurance"
            Case "Worker's Compensation Ins. Status"
                frmMain.g_ReportName = "APWrkInsStatus.rpt"
                frmGNReportView.Text = "Worker's Compensation Ins. Status"
            Case "General Liability Insurance"
                frmMain.g_ReportName = "APGenLiabIns.rpt"
                frmGNReportView.Text = "General Liability Insurance"
            Case "General Liability Insurance Status"
                frmMain.g_ReportName = "APGenLiabStatus.rpt"
                frmGNReportView.Text = "General Liability Insurance Status"
            Case "Subcontractor Payment Summary"
                frmMain.g_ReportName = "APVenPmtSum.rpt"
                frmGNReportView.Text = "Subcontractor Payment Summary"
        End Select

        'store selected report output options
        frmMain.g_SelectedOutputOption = cboReportsDest.SelectedIndex
        Call ShowAPReport("frmAPRptWCGL", False)

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Each clause is appended with " and " when the formula already has text, and starts the
    ''' formula otherwise. Only inputs with non-empty text add a date bound, so a blank From or To
    ''' leaves that side of the range open.
    ''' </summary>
    Private Sub SetupReportSQL()
        crSortOrder = ""
        frmMain.g_ReportSQL = String.Empty

        Dim filterMonth As String = String.Empty
        Dim filterDay As String = String.Empty
        Dim filterYear As String = String.Empty

        ' Vendor types map to stored values by position: SelectedIndex 2 gives VenType '1'. The
        ' value is compared as a quoted string.
        If cboVendorType.Text <> "All" Then
            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {APVen.VenType} = '" & cboVendorType.SelectedIndex - 1 & "'"
            Else
                frmMain.g_ReportSQL = "{APVen.VenType} = '" & cboVendorType.SelectedIndex - 1 & "'"
            End If
        End If

        If chkbx1099.Checked = True Then
            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {APVen.VenP1099} = True"
            Else
                frmMain.g_ReportSQL = "{APVen.VenP1099} = True"
            End If
        Else
            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and ({APVen.VenP1099} = False OR {APVen.VenP1099} = True)"
            Else
                frmMain.g_ReportSQL = "({APVen.VenP1099} = False OR {APVen.VenP1099} = True)"
            End If
        End If

        ' Reached only for captions where the checkbox is enabled; Load leaves it unchecked
        ' otherwise.
        If chkbxOnlyWC.Checked = True Then
            frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {APVen.VenWhold}= True"
        End If

        ' The picked date is split into parts and rebuilt as a Crystal DateTime literal. For
        ' example, 15 March 2024 becomes DateTime (2024, 3, 15, 0, 0, 0).
        If txtRptWCFrom.Text <> String.Empty Then
            filterMonth = CStr(txtRptWCFrom.Value.Month)
            filterDay = CStr(txtRptWCFrom.Value.Day)
            filterYear = CStr(txtRptWCFrom.Value.Year)
            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {APVen.VenExp} >= DateTime (" & filterYear & ", " & filterMonth & ", " & filterDay & ", 0, 0, 0)"
            Else
                frmMain.g_ReportSQL = "{APVen.VenExp} >= DateTime (" & filterYear & ", " & filterMonth & ", " & filterDay & ", 0, 0, 0)"
            End If
        End If

        ' The upper bound is midnight at the start of the To date. If VenExp carries a time of
        ' day, later times on that date fall outside the range.
        If txtRptWCTo.Text <> String.Empty Then
            filterMonth = CStr(txtRptWCTo.Value.Month)
            filterDay = CStr(txtRptWCTo.Value.Day)
            filterYear = CStr(txtRptWCTo.Value.Year)
            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {APVen.VenExp} <= DateTime (" & filterYear & ", " & filterMonth & ", " & filterDay & ", 0, 0, 0)"
            Else
                frmMain.g_ReportSQL = "{APVen.VenExp} <= DateTime (" & filterYear & ", " & filterMonth & ", " & filterDay & ", 0, 0, 0)"
            End If
        End If

        ' The field here is spelled VenGLWHold, while the per-report clause below uses VenGLWhold.
        If chkbxOnlyGL.Checked = True Then
            frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {APVen.VenGLWHold}= True"
        End If

        ' General liability expiry is stored in VenXD, separate from the workers' compensation
        ' date VenExp.
        If txtRptGLFrom.Text <> String.Empty Then
            filterMonth = CStr(txtRptGLFrom.Value.Month)
            filterDay = CStr(txtRptGLFrom.Value.Day)
            filterYear = CStr(txtRptGLFrom.Value.Year)
            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {APVen.VenXD} >= DateTime (" & filterYear & ", " & filterMonth & ", " & filterDay & ", 0, 0, 0)"
            Else
                frmMain.g_ReportSQL = "{APVen.VenXD} >= DateTime (" & filterYear & ", " & filterMonth & ", " & filterDay & ", 0, 0, 0)"
            End If
        End If

        If txtRptGLTo.Text <> String.Empty Then
            filterMonth = CStr(txtRptGLTo.Value.Month)
            filterDay = CStr(txtRptGLTo.Value.Day)
            filterYear = CStr(txtRptGLTo.Value.Year)
            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {APVen.VenXD} <= DateTime (" & filterYear & ", " & filterMonth & ", " & filterDay & ", 0, 0, 0)"
            Else
                frmMain.g_ReportSQL = "{APVen.VenXD} <= DateTime (" & filterYear & ", " & filterMonth & ", " & filterDay & ", 0, 0, 0)"
            End If
        End If

        ' Payment dates come from the check register table rather than the vendor table, and only
        ' the payment summary enables these inputs.
        If txtPaymentFrom.Text <> String.Empty Then
            filterMonth = CStr(txtPaymentFrom.Value.Month)
            filterDay = CStr(txtPaymentFrom.Value.Day)
            filterYear = CStr(txtPaymentFrom.Value.Year)
            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {APChkReg.RegDate} >= DateTime (" & filterYear & ", " & filterMonth & ", " & filterDay & ", 0, 0, 0)"
            Else
                frmMain.g_ReportSQL = "{APChkReg.RegDate} >= DateTime (" & filterYear & ", " & filterMonth & ", " & filterDay & ", 0, 0, 0)"
            End If
        End If

        If txtPaymentTo.Text <> String.Empty Then
            filterMonth = CStr(txtPaymentTo.Value.Month)
            filterDay = CStr(txtPaymentTo.Value.Day)
            filterYear = CStr(txtPaymentTo.Value.Year)
            If frmMain.g_ReportSQL <> String.Empty Then
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {APChkReg.RegDate} <= DateTime (" & filterYear & ", " & filterMonth & ", " & filterDay & ", 0, 0, 0)"
            Else
                frmMain.g_ReportSQL = "{APChkReg.RegDate} <= DateTime (" & filterYear & ", " & filterMonth & ", " & filterDay & ", 0, 0, 0)"
            End If
        End If

        ' The sort field is chosen by the displayed text, so the item strings here must match
        ' those added in Load.
        If cboOrderBy.Text = "Vendor Name" Then
            crSortOrder = "{APVen.VenName}"
        ElseIf cboOrderBy.Text = "Vendor No" Then
            crSortOrder = "{APVen.VenNo}"
        ElseIf cboOrderBy.Text = "Exp. Date" Then
            If Me.Text = "Worker's Compensation Ins. Status" Then
                crSortOrder = "{APVen.VenExp}"
            ElseIf Me.Text = "General Liability Insurance Status" Then
                crSortOrder = "{APVen.VenXD}"
            End If
        End If

        'for all filters, appen to frmMain.g_ReportSQL
        Select Case Me.Text
            ' The plain WC and GL reports are always limited to vendors with the matching flag
            ' set, since their "only" checkboxes are disabled. The payment summary drops register
            ' entries where RegVoid is True.
            Case "Worker's Compensation Insurance"
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {APVen.VenWhold}=True"
            Case "General Liability Insurance"
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {APVen.VenGLWhold}=True"
            Case "Subcontractor Payment Summary"
                frmMain.g_ReportSQL = frmMain.g_ReportSQL & " and {APChkReg.RegVoid}<> True"
        End Select

    End Sub

    ''' <summary>
    ''' Closes without building a formula or changing any frmMain global.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
