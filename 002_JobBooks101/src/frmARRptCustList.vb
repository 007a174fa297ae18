''' <summary>
''' Lets the user choose a customer report type, sort order and output destination, then turns that
''' choice into a report file name and viewer caption and hands off to modARReports.ShowARReport.
''' The report name and destination are passed through shared fields on frmMain rather than as
''' arguments, so those fields must be set before ShowARReport is called.
''' </summary>
Public Class frmARRptCustList

    Private Sub frmARRptCustList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Index 0 preselects the first entry of each list as the default.
        cboReportType.SelectedIndex = 0
        cboOrderBy.SelectedIndex = 0

        '----------------------------------
        ' Set the Output Option
        '----------------------------------

        ' Set the Output Option
        Call modGNUtil.SetDefaultOutputOption()

        ' Set the Output destination
        cboReportsDest.SelectedIndex = frmMain.g_SelectedOutputOption

        ' Restores the normal cursor once the default output destination has been applied.
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' The wait cursor covers the report lookup and launch and is reset after ShowARReport
        ' returns.
        Me.Cursor = Cursors.WaitCursor

        Select Case cboReportType.Text
            Case "Customer List"
                ' For example, "Phone Listing" sorted by "Customer Name" gives ARPhoneByName.rpt
                ' with the caption "Customer Phone Listing". If no case matches, g_ReportName
                ' keeps its earlier value.
                Select Case cboOrderBy.SelectedValue
                    Case "Customer Number"
                        frmMain.g_ReportName = "ARCustList.rpt"
                        frmGNReportView.Text = "Customer List"
                    Case "Customer Name"
                        frmMain.g_ReportName = "ARCustListByName.rpt"
                        frmGNReportView.Text = "Customer List"
                End Select

            Case "Address Listing"
                Select Case cboOrderBy.SelectedValue
                    Case "Customer Number"
                        frmMain.g_ReportName = "ARCustListAddr.rpt"
                        frmGNReportView.Text = "Customer Address Listing"
                    Case "Customer Name"
                        frmMain.g_ReportName = "ARCustListAddrByName.rpt"
                        frmGNReportView.Text = "Customer Address Listing"
                End Select

            Case "Phone Listing"
                Select Case cboOrderBy.SelectedValue
                    Case "Customer Number"
                        frmMain.g_ReportName = "ARPhone.rpt"
                        frmGNReportView.Text = "Customer Phone Listing"
                    Case "Customer Name"
                        frmMain.g_ReportName = "ARPhoneByName.rpt"
                        frmGNReportView.Text = "Customer Phone Listing"
                End Select

        End Select

        ' Get the selected output destination
        frmMain.g_SelectedOutputOption = cboReportsDest.SelectedIndex

        'Call the function to evaluate record Selction Formula and Launch the Preview to user.
        Call modARReports.ShowARReport("frmARRptCustList", False)

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' Sets the Cancel result before closing so a caller that opened this form as a dialog can
        ' see it.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

End Class
