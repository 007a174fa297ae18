' Displays a Crystal report in the on-form viewer, sends it to the printer, or exports it as a
' PDF, Word, Excel or HTML file and opens that file with its associated program. Its settings come
' from shared values on frmMain: the report folder and name, the company connection string, the
' database path, the record selection formula and the chosen output option. Load only resolves the
' file name and hides the viewer behind the loading label. Shown does the real work: it loads the
' report, points every table at the company database, runs module-specific formula or parameter
' setup, then acts on the output option. Closing clears the shared selection formula and closes
' the report.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class frmGNReportView
    Public WithEvents oRpt As CrystalDecisions.CrystalReports.Engine.ReportDocument
    ''' <summary>
    ''' When True, each activation hides the form again; when False, each activation makes it
    ''' visible.
    ''' </summary>
    Public bIsHiddenOnStartup As Boolean
    ''' <summary>
    ''' Report file name with extension, relative to frmMain.g_ReportPath; the export outputs in
    ''' Shown rewrite its ".rpt" ending into a numbered export name.
    ''' </summary>
    Public MyFNameExt As String

    Private Sub frmGNReportView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' A caller can set the name before the form loads; otherwise the name frmMain holds for
        ' the current report is used.
        If MyFNameExt = String.Empty Then
            MyFNameExt = frmMain.g_ReportName
        End If

        '----store the report at the back
        Me.CrystalReportViewer1.SendToBack()

    End Sub

    Private Sub frmGNReportView_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Centres the label horizontally, e.g. a form 800 wide with a label 200 wide puts the
        ' label's left edge at 300.
        lblLoading.Left = (Me.Width / 2) - (lblLoading.Width / 2)
    End Sub

    Private Sub frmGNReportView_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        If bIsHiddenOnStartup = True Then
            Me.Visible = False
        Else
            Me.Visible = True
        End If

    End Sub

    Private Sub frmGNReportView_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Cursor = Cursors.Default

        ' After disposal this instance cannot be shown again, so each report view needs a new
        ' form.
        Me.Dispose()
    End Sub

    Private Sub frmGNReportView_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Shown applies this shared formula whenever it is non-empty, so clearing it keeps the
        ' next report from inheriting this report's filter.
        frmMain.g_ReportSQL = String.Empty
        oRpt.Close()
    End Sub

    ''' <summary>
    ''' Sets one report parameter by name by adding a new discrete value holding the text to the
    ''' parameter's current values and reapplying the list, so two calls for the same name leave two
    ''' values. It does nothing when there are no parameter definitions at all.
    ''' </summary>
    Sub SetParameter(ByVal paramDef As ParameterFieldDefinitions, ByVal paramName As String, ByVal paramValue As String)
        If paramDef.Count > 0 Then
            Dim param As ParameterFieldDefinition = paramDef(paramName)
            Dim paramVals As ParameterValues = param.CurrentValues
            Dim newParamVal As New ParameterDiscreteValue

            newParamVal.Value = paramValue
            paramVals.Add(newParamVal)
            param.ApplyCurrentValues(paramVals)
        End If
    End Sub

    Private Sub frmGNReportView_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim rdm As Int32 = 0

        '---set up random number
        Randomize()
        ' Rnd returns at least 0 and less than 1, so rdm falls between 1 and 100000. It tags
        ' export file names so repeated exports of one report usually get different temporary
        ' files, e.g. "Aged.rpt" with 4271 becomes "Aged_4271.pdf".
        rdm = Int((100000 * Rnd()) + 1)

        oRpt = New CrystalDecisions.CrystalReports.Engine.ReportDocument
        oRpt.Load(frmMain.g_ReportPath & MyFNameExt)

        '----set up report engine connection info so it can connect to database
        Dim objConnInfo As New CrystalDecisions.Shared.ConnectionInfo
        Dim objTableLogonInfo As CrystalDecisions.Shared.TableLogOnInfo
        Dim objTable As CrystalDecisions.CrystalReports.Engine.Table
        Dim p As Process

        '---set in CrystalDecisions.Shared.ConnectionInfo and connect to database
        Dim myConnString As String = frmMain.g_CompanyConnection
        ' Only the second ";"-separated segment is read as the data source, so the connection
        ' string must list Data Source second.
        Dim myArrConnString As String() = Split(myConnString, ";")
        Dim myServerName As String = Replace(myArrConnString(1), "Data Source=", "")
        ' A value that is a bare file name, or that uses |DataDirectory|, is rebuilt as
        ' g_DatabasePath plus the value's last 12 characters, since Mid starting at Len minus 11
        ' keeps exactly 12. The value therefore needs at least 12 characters.
        If myServerName.Contains("\") = False Or myServerName.Contains("|DataDirectory|") Then
            myServerName = frmMain.g_DatabasePath & "\" & Mid(myServerName, Len(myServerName) - 11)
        End If
        With objConnInfo
            ' Quotes are stripped, and the same file path serves as both the server name and the
            ' database name.
            .ServerName = Replace(myServerName, """", "")
            .DatabaseName = Replace(myServerName, """", "")
            .UserID = "Admin"
            .Password = ""

        End With

        '---Give Properties in CrystalDecisions.Shared.TableLogOnInfo 
        objTableLogonInfo = New CrystalDecisions.Shared.TableLogOnInfo
        objTableLogonInfo.ConnectionInfo = objConnInfo

        '---Assign the CrystalDecisions.Shared.TableLogOnInfo object that you Have filled with appropriate
        '---information for connecting to the database
        For Each objTable In oRpt.Database.Tables
            objTable.ApplyLogOnInfo(objTableLogonInfo)
        Next

        ' The text of the selected ribbon tab picks the setup routine; any other tab skips formula
        ' and parameter setup.
        Select Case frmMain.ribbonControl.SelectedTab.Text
            Case "Payables"

                ' Within Payables, the bank reconciliation flag is checked first; reports opened
                ' from the popup menu use the Job Cost parameter setup.
                If frmBRBankRecRpt.bBankRecReport Then
                    Call BRSetupReportFormulaFields(Me)
                Else
                    If frmMain.g_FromPopupMenu = False Then
                        Call APSetupReportFormulaFields(Me)
                    Else
                        Call JCSetupReportParameterFields()
                    End If

                End If

            Case "Job Cost"
                ' The comparison report, recognised by the form caption, also needs Job Cost
                ' formula fields; parameter setup runs for every Job Cost report.
                If Me.Text = "Job Phase - Job Cost Comparison" Then
                    Call JCSetupReportFormulaFields(Me)
                End If
                Call JCSetupReportParameterFields()
            Case "G/L"
                Call GLSetupReportFormulaFields(Me)
            Case "Receivables"
                Call ARSetupReportFormulaFields(Me)
        End Select
        '---Set report properties for the view
        p = New System.Diagnostics.Process
        ' The maximized window style applies to whichever program later opens an exported file.
        p.StartInfo.WindowStyle = ProcessWindowStyle.Maximized

        CrystalReportViewer1.ShowRefreshButton = False
        CrystalReportViewer1.DisplayGroupTree = False
        CrystalReportViewer1.ShowGroupTreeButton = False
        Me.CrystalReportViewer1.BringToFront()

        ' This runs after the table logon and module setup; an empty value leaves the report's own
        ' selection formula in place.
        If frmMain.g_ReportSQL <> String.Empty Then
            oRpt.RecordSelectionFormula = frmMain.g_ReportSQL
        End If

        ' Option 0 shows the report in the viewer, option 1 prints it through the viewer, and
        ' options 2 to 5 export it to the temporary folder and open the file.
        Select Case frmMain.g_SelectedOutputOption
            Case 0 '---screen
                CrystalReportViewer1.EnableDrillDown = True
                CrystalReportViewer1.ReportSource = oRpt
            Case 1 '---printer
                CrystalReportViewer1.ReportSource = oRpt
                CrystalReportViewer1.PrintReport()

            Case 2 '---pdf
                MyFNameExt = Replace(MyFNameExt, ".rpt", "_" & rdm & ".pdf")
                Me.CrystalReportViewer1.SendToBack()
                ' The form is hidden so only the external program shows; in every path of this
                ' case the form then closes.
                Me.Visible = False
                '----Show report
                oRpt.ExportToDisk(CrystalDecisions.[Shared].ExportFormatType.PortableDocFormat, My.Computer.FileSystem.SpecialDirectories.Temp & "\" & MyFNameExt)

                '----show PDF file in Adobe Acrobat
                Try
                    p.StartInfo.FileName = My.Computer.FileSystem.SpecialDirectories.Temp & "\" & MyFNameExt


                    ' Start opens the file with the program associated with its extension, and
                    ' Close only frees this Process object, leaving that program running.
                    p.Start()
                    p.Close()
                Catch
                    MsgBox("Error opening Adobe Acrobat. Make sure the proper software is installed" & vbLf & vbCr & "and working properly.", 48)
                    Me.Close()
                    Exit Sub
                End Try

                Me.Close()
            Case 3 '---word
                ' The Word export follows the same steps as the PDF case, using a .doc name.
                MyFNameExt = Replace(MyFNameExt, ".rpt", "_" & rdm & ".doc")
                Me.CrystalReportViewer1.SendToBack()
                Me.Visible = False
                '----Show report
                oRpt.ExportToDisk(CrystalDecisions.[Shared].ExportFormatType.WordForWindows, My.Computer.FileSystem.SpecialDirectories.Temp & "\" & MyFNameExt)

                '----show Word document
                p.StartInfo.FileName = My.Computer.FileSystem.SpecialDirectories.Temp & "\" & MyFNameExt
                Try
                    p.Start()
                    p.Close()
                Catch
                    MsgBox("Error opening Microsoft Word. Make sure the proper software is installed" & vbLf & vbCr & "and working properly.", 48)
                    Me.Close()
                    Exit Sub
                End Try

                Me.Close()
            Case 4 '---excel
                ' The Excel export follows the same steps, using a .xls name.
                MyFNameExt = Replace(MyFNameExt, ".rpt", "_" & rdm & ".xls")
                Me.CrystalReportViewer1.SendToBack()
                Me.Visible = False
                '----Show report
                oRpt.ExportToDisk(CrystalDecisions.[Shared].ExportFormatType.Excel, My.Computer.FileSystem.SpecialDirectories.Temp & "\" & MyFNameExt)

                '----Show Excel document
                p.StartInfo.FileName = My.Computer.FileSystem.SpecialDirectories.Temp & "\" & MyFNameExt
                Try
                    p.Start()
                    p.Close()
                Catch
                    MsgBox("Error opening Microsoft Excel. Make sure the proper software is installed" & vbLf & vbCr & "and working properly.", 48)
                    Me.Close()
                    Exit Sub
                End Try

                Me.Close()
            Case 5 '---html
                ' The HTML export follows the same steps, using a .htm name opened by the
                ' associated browser.
                MyFNameExt = Replace(MyFNameExt, ".rpt", "_" & rdm & ".htm")
                Me.CrystalReportViewer1.SendToBack()
                Me.Visible = False
                '----Show report
                oRpt.ExportToDisk(CrystalDecisions.[Shared].ExportFormatType.HTML40, My.Computer.FileSystem.SpecialDirectories.Temp & "\" & MyFNameExt)

                '----Show Browser
                p.StartInfo.FileName = My.Computer.FileSystem.SpecialDirectories.Temp & "\" & MyFNameExt
                Try
                    p.Start()
                    p.Close()
                Catch
                    MsgBox("Error opening associated browser. Make sure the proper software is installed" & vbLf & vbCr & "and working properly.", 48)
                    Me.Close()
                    Exit Sub
                End Try

                Me.Close()
        End Select
    End Sub
End Class
