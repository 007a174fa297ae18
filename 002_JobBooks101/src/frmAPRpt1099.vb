' Collects the settings for a 1099 vendor run (tax year, federal ID, dollar threshold and an
' optional vendor number range) and rebuilds the AP1099Ven table from check register totals before
' producing output. On OK, ValidateForm gates the run, ResetAP1099 empties and refills AP1099Ven,
' and the report type choice sends control either to ShowAPReport through shared frmMain settings
' or to a PrintDocument preview with page and begin-print handlers attached. Both range fields
' share one vendor lookup dialog, and VenLookup records which field had focus when the lookup
' picture is clicked. GetCmpInfo loads company address text and a line-feed value from SHCMP into
' public fields.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Math
Imports System.Windows
Imports System.Drawing.Printing
Imports Janus.Windows.GridEX
Imports Janus.Windows.UI.Dialogs
Imports Janus.Windows.UI.TabbedMDI

Public Class frmAPRpt1099

    Public Formula1 As String
    Public Formula2 As String
    Public Formula3 As String
    Public Formula4 As String
    Public Formula5 As String
    Public Formula6 As String
    Public Formula7 As String
    ''' <summary>
    ''' Receives SHCMP.cmpW2LF from GetCmpInfo and is set to 0 when that column is null.
    ''' </summary>
    Public LF1099 As Integer
    ''' <summary>
    ''' Holds "TxtVenTo" only while txtVenTo has focus; losing focus from either range field clears
    ''' it, and so does every lookup-picture click.
    ''' </summary>
    Dim VenLookup As String

    ''' <summary>
    ''' Defaults to the year before the current one (year Y gives Y-1) with a 600.00 threshold, and
    ''' leaves both vendor bounds blank, which means no range limit.
    ''' </summary>
    Private Sub frmAPRpt1099_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        cboRptType.SelectedIndex = 0
        txtFedId.Text = GetCmpFedID()
        txtYear.Text = CStr(Year(Today) - 1)
        txtRptDollLimit.Text = "600.00"
        txtVenFrom.Text = ""
        txtVenTo.Text = ""
        SetDefaultOutputOption()
        cboReportsDest.SelectedIndex = frmMain.g_SelectedOutputOption
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub txtVenFrom_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtVenFrom.KeyDown
        If e.KeyCode = Keys.F5 Then
            ' The lookup dialog is given the field that raised F5 and shown modally; focus then
            ' moves to txtVenTo so the upper bound can be entered next.
            frmAPVendorLookup.DestinationField = sender
            frmAPVendorLookup.ShowDialog()

            Me.BringToFront()
            txtVenTo.Focus()
            txtVenTo.SelectAll()
        End If
    End Sub

    Private Sub txtVenFrom_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVenFrom.LostFocus
        VenLookup = ""
    End Sub

    Private Sub txtVenTo_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVenTo.GotFocus
        VenLookup = "TxtVenTo"
    End Sub

    Private Sub txtVenTo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtVenTo.KeyDown
        If e.KeyCode = Keys.F5 Then
            ' Same modal lookup for the upper bound, after which focus moves on to OK because the
            ' range is complete.
            frmAPVendorLookup.DestinationField = sender
            frmAPVendorLookup.ShowDialog()

            Me.BringToFront()
            btnOK.Focus()
        End If
    End Sub

    Private Sub txtVenTo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVenTo.LostFocus
        VenLookup = ""
    End Sub

    ''' <summary>
    ''' Any VenLookup value other than "TxtVenTo", including empty, sends the lookup to txtVenFrom.
    ''' </summary>
    Private Sub picVenLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picVenLookup.Click
        If VenLookup = "TxtVenTo" Then
            frmAPVendorLookup.DestinationField = txtVenTo
            frmAPVendorLookup.ShowDialog()

            Me.BringToFront()
            btnOK.Focus()
        Else
            frmAPVendorLookup.DestinationField = txtVenFrom
            frmAPVendorLookup.ShowDialog()

            Me.BringToFront()
            txtVenTo.Focus()
            txtVenTo.SelectAll()
        End If
        VenLookup = ""
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Cursor = Cursors.WaitCursor
        If ValidateForm() Then
            '*** Reset AP1099 table ***'
            Call ResetAP1099()
            '*** End Reset 1099 ***'
            '*** Run report ***'
            If cboRptType.Text = "1099 Preview" Then
                frmMain.g_ReportName = "AP1099Preview.rpt"
                frmGNReportView.Text = "1099 Preview"
                ' Stored in frmMain before ShowAPReport is called, so the shared setting matches
                ' this form's destination choice.
                frmMain.g_SelectedOutputOption = cboReportsDest.SelectedIndex
                ShowAPReport("frmAPRpt1099", False)
                '*** End Preview Report ***'
            Else
                MsgBox("Be sure to load your 1099 Forms before printing.  For print alignment  " & Chr(13) & Chr(10) & _
                         "adjustments, refer to the Edit Company/Form Printing Tab and check" & Chr(13) & Chr(10) & _
                         "the 1099/W2 Line Feed Adjustment option.", MsgBoxStyle.Information, "Reminder")
                Dim PrintDoc As New PrintDocument
                ' PaperSize uses hundredths of an inch, so 850 x 1100 is 8.5 x 11 inches; with
                ' zero margins, page positions are measured from the paper edge.
                PrintDoc.DefaultPageSettings.PaperSize = New PaperSize("Letter", 850, 1100)
                PrintDoc.DefaultPageSettings.Landscape = False
                '*** Check for Margins ***'
                With PrintDoc.DefaultPageSettings.Margins
                    .Top = 0
                    .Bottom = 0
                    .Left = 0
                    .Right = 0
                End With

                ' These handlers are attached only to this new document, and both the document and
                ' the dialog are disposed once the modal preview closes.
                AddHandler PrintDoc.PrintPage, AddressOf frm1099_PrintPage
                AddHandler PrintDoc.BeginPrint, AddressOf frm1099_BeforePrint
                Dim PrintPreviewDialog As New PrintPreviewDialogWithPrinterPrompt
                PrintPreviewDialog.Document = PrintDoc
                PrintPreviewDialog.WindowState = FormWindowState.Maximized
                ' A zoom of 1 shows the preview at 100 percent.
                PrintPreviewDialog.PrintPreviewControl.Zoom = 1
                PrintPreviewDialog.ShowDialog()
                PrintPreviewDialog.Dispose()
                PrintDoc.Dispose()
            End If
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Has no As clause, so the Boolean comes back as Object; it stops at the first failing check,
    ''' leaving that error and focus in place, and each passing check calls ErrorProvider1.Clear,
    ''' which clears every error on the provider.
    ''' </summary>
    Private Function ValidateForm()
        Dim blnIsValid As Boolean = True

        ' Rejects values from 0 to 999, such as 24, so only four-digit years pass.
        If txtYear.Value < 1000 Then
            ErrorProvider1.SetError(txtYear, "Enter a valid 4-digit year.")
            txtYear.Focus()
            txtYear.SelectAll()
            blnIsValid = False
            Return blnIsValid
        Else
            ErrorProvider1.Clear()
        End If

        ' The underscore pattern is treated the same as an empty ID.
        If Me.txtFedId.Text = String.Empty Or Me.txtFedId.Text = "__-____________" Then
            ErrorProvider1.SetError(txtFedId, "Federal ID is required.  Edit the company setup to enter the Federal ID.")
            txtFedId.Focus()
            blnIsValid = False
            Return blnIsValid
        Else
            ErrorProvider1.Clear()
        End If

        'Vendor Numbers'
        If (txtVenFrom.Text = "") Or (txtVenFrom.Text = "0") Then 'Vendor not entered
            ErrorProvider1.Clear()
        Else
            ' APVEN is filled only when it has no rows, so rows already cached in
            ' frmMain.CometDataSet are reused.
            If frmMain.CometDataSet.APVEN.Rows.Count = 0 Then
                daAPVenAdapter.Fill(frmMain.CometDataSet.APVEN)
            End If
            Dim foundrow As CometDatabaseDataSet.APVENRow = _
            frmMain.CometDataSet.APVEN.FindByVenNo(CType(txtVenFrom.Text, Short))
            If foundrow Is Nothing Then
                ErrorProvider1.SetError(txtVenFrom, "Invalid vendor number")
                blnIsValid = False
                Return blnIsValid
            Else
                ErrorProvider1.Clear()
            End If
        End If
        'End Vendor Number'
        If (txtVenTo.Text = "") Or (txtVenTo.Text = "0") Then 'Vendor not entered
            ErrorProvider1.Clear()
        Else
            If frmMain.CometDataSet.APVEN.Rows.Count = 0 Then
                daAPVenAdapter.Fill(frmMain.CometDataSet.APVEN)
            End If
            Dim foundrow As CometDatabaseDataSet.APVENRow = _
            frmMain.CometDataSet.APVEN.FindByVenNo(CType(txtVenTo.Text, Short))
            If foundrow Is Nothing Then
                ' The error icon is placed on picVenLookup, not on txtVenTo.
                ErrorProvider1.SetError(picVenLookup, "Invalid vendor number")
                blnIsValid = False
                Return blnIsValid
            Else
                ErrorProvider1.Clear()
            End If
        End If
        Return blnIsValid
    End Function

    Private Sub ResetAP1099()
        'Reset AP1099
        Dim strDelCmd As String = "Delete * From AP1099Ven"
        Using cn As New OleDb.OleDbConnection(frmMain.g_CompanyConnection)
            Dim cmd As New OleDbCommand(strDelCmd, cn)
            cn.Open()
            cmd.CommandType = CommandType.Text
            cmd.ExecuteScalar()
            cn.Close()
        End Using
        Dim cmdParams As New List(Of Object)
        Dim strSQLCmd As String = "Insert Into AP1099Ven Select VenNo,Sum(RegGross) as VenYTD From APChkReg INNER JOIN APVen "
        strSQLCmd &= "On APChkReg.RegVenNo = APVen.VenNo "
        strSQLCmd &= "Where APVen.VenP1099=True and "
        If Not txtYear.Text = "" Then
            ' OleDb binds "?" markers by position, so each parameter is added in the same order as
            ' its marker.
            strSQLCmd &= "Year(regDate)= ? And "
            cmdParams.Add(CInt(txtYear.Text))
        End If
        If Not txtVenFrom.Text = "0" And Not txtVenFrom.Text = "" Then
            strSQLCmd &= "VenNo >= ? And "
            ' Unlike the Short check in ValidateForm, CInt is used here; "0" or blank adds no
            ' bound.
            cmdParams.Add(CInt(txtVenFrom.Text))
        End If
        If Not txtVenTo.Text = "0" And Not txtVenTo.Text = "" Then
            strSQLCmd &= "VenNo <= ? And "
            cmdParams.Add(CInt(txtVenTo.Text))
        End If
        strSQLCmd = strSQLCmd.Substring(0, strSQLCmd.Length - 4)
        strSQLCmd &= "Group by APVen.VenNo "
        strSQLCmd &= "Having Sum(RegGross) >= ?"
        ' Added last to match the HAVING marker; with year Y, from 5, to blank and limit 600 the
        ' values are [Y, 5, 600], and a vendor whose summed RegGross is 599.99 gets no row.
        cmdParams.Add(CDbl(txtRptDollLimit.Value))
        Using cn As New OleDb.OleDbConnection(frmMain.g_CompanyConnection)
            Dim cmd As New OleDbCommand(strSQLCmd, cn)
            For Each cmdParam As Object In cmdParams
                cmd.Parameters.AddWithValue("?", cmdParam)
            Next
            cn.Open()
            cmd.CommandType = CommandType.Text
            cmd.ExecuteScalar()
            cn.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Reads through the main connection, not the company connection; ExecuteScalar runs once for
    ''' the null test and again for the value.
    ''' </summary>
    Private Function GetCmpFedID() As String
        Dim cn As New OleDbConnection(frmMain.g_MainConnection)
        Dim cmd As New OleDbCommand
        cmd.Connection = cn
        Dim strScalar As String
        cn.Open()
        ' When no SHCMP row matches, ExecuteScalar returns Nothing, which is not DBNull, so
        ' Nothing is returned instead of an empty string.
        cmd.CommandText = "SELECT (CmpFedId) FROM SHCMP WHERE CmpNo=" & frmMain.g_CmpNo & ""
        If IsDBNull(cmd.ExecuteScalar) Then
            strScalar = ""
        Else
            strScalar = cmd.ExecuteScalar
        End If
        cn.Close()
        cn.Dispose()
        Return strScalar
    End Function

    Private Sub GetCmpInfo()
        ' Each column is fetched with its own query on one open connection, and each query runs
        ' twice: once for the null test and once for the value.
        Dim cn As New OleDbConnection(frmMain.g_MainConnection)
        Dim cmd As New OleDbCommand
        cmd.Connection = cn

        cn.Open()

        '2) Company Address line 
        cmd.CommandText = "SELECT (CmpAdd1) FROM SHCMP WHERE CmpNo=" & frmMain.g_CmpNo & ""

        If IsDBNull(cmd.ExecuteScalar) Then
            Formula1 = ""
        Else
            Formula1 = cmd.ExecuteScalar
        End If

        '3) Company Address line 2
        cmd.CommandText = "SELECT (CmpAdd2) FROM SHCMP WHERE CmpNo=" & frmMain.g_CmpNo & ""

        If IsDBNull(cmd.ExecuteScalar) Then
            Formula2 = ""
        Else
            Formula2 = cmd.ExecuteScalar
        End If

        '4) Company City
        cmd.CommandText = "SELECT (CmpCity) FROM SHCMP WHERE CmpNo=" & frmMain.g_CmpNo & ""

        If IsDBNull(cmd.ExecuteScalar) Then
            Formula3 = ""
        Else
            Formula3 = cmd.ExecuteScalar
        End If

        '5) Company State
        cmd.CommandText = "SELECT (CmpSt) FROM SHCMP WHERE CmpNo=" & frmMain.g_CmpNo & ""

        If IsDBNull(cmd.ExecuteScalar) Then
            Formula4 = ""
        Else
            Formula4 = cmd.ExecuteScalar
        End If
        '6) Company Zip
        cmd.CommandText = "SELECT (CmpZip) FROM SHCMP WHERE CmpNo=" & frmMain.g_CmpNo & ""

        If IsDBNull(cmd.ExecuteScalar) Then
            Formula5 = ""
        Else
            Formula5 = cmd.ExecuteScalar
        End If
        '7) Company Phone 
        cmd.CommandText = "SELECT (CmpPhon) FROM SHCMP WHERE CmpNo=" & frmMain.g_CmpNo & ""

        If IsDBNull(cmd.ExecuteScalar) Then
            Formula6 = ""
        Else
            Formula6 = cmd.ExecuteScalar
        End If

        cmd.CommandText = "SELECT (cmpW2LF) FROM SHCMP WHERE CmpNo=" & frmMain.g_CmpNo & ""

        If IsDBNull(cmd.ExecuteScalar) Then
            LF1099 = 0
        Else
            ' The scalar is converted implicitly to Integer on assignment.
            LF1099 = cmd.ExecuteScalar
        End If

        ' City "Springfield", state "IL" and zip "62701" give "Springfield, IL 62701"; when all
        ' three are empty the result is ", ".
        Formula7 = Formula3 & ", " & Formula4 & " " & Formula5
        cn.Close()
        cn.Dispose()

    End Sub

End Class
