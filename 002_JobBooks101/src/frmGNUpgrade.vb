''' <summary>
''' A Windows Forms dialog that moves databases from a prior data folder into a new destination
''' folder and records that folder as DBPath in AppConfig. On load it proposes a source and a
''' destination folder and a list of years. Yes validates the paths and runs RunUpgrade, which
''' copies support files, then Main, then each company database through CopyToNewDatabase, and saves
''' the trimmed company list back. No copies only the bundled databases and points DBPath at them.
''' Databases whose copy fails are collected in arrDBUpgradeErrors and reported once the run ends.
''' </summary>
Public Class frmGNUpgrade

    ''' <summary>
    ''' Names of databases whose copy returned False in the latest RunUpgrade; it is cleared at the
    ''' start of each run and read by btnYes_Click to build the error message.
    ''' </summary>
    Public arrDBUpgradeErrors As New ArrayList

#Region "Form Events"

    Private Sub frmGNUpgrade_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        'Set the first load to false
        AppConfig.Settings.Item("firstTimeLoading").Value = False
        ' Commit writes the flag out before LoadAppConfig reloads the settings, so the reloaded
        ' values already include it.
        AppConfig.Commit()
        LoadAppConfig()
    End Sub

    Private Sub frmGNUpgrade_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The source is filled in only when the old main database sits at this fixed folder;
        ' otherwise the user must browse.
        If IO.File.Exists("c:\comet2k\main.mdb") Then txtSourcePath.Text = "C:\Comet2k"

        ' This is true for every value except "Vista/Win2008Server", so only that value uses a
        ' JobBooks101 folder under the Public documents path, created here if missing.
        If GetOSVersion <> "Vista/Win2008Server" Or GetOSVersion = "Unknown" Then
            txtDestinationPath.Text = Application.StartupPath
        Else
            If Not IO.Directory.Exists(Environment.GetEnvironmentVariable("Public") & "\Documents\JobBooks101") Then
                IO.Directory.CreateDirectory(Environment.GetEnvironmentVariable("Public") & "\Documents\JobBooks101")
            End If
            txtDestinationPath.Text = Environment.GetEnvironmentVariable("Public") & "\Documents\JobBooks101"

            Try

                'If the actual configuration file exists then don't overwrite it!
                If IO.File.Exists(Application.StartupPath & "\JobBooks101Config.xml") Then
                    ' File.Copy is called without overwrite, so it throws when the Public copy
                    ' already exists; the empty Catch then skips the reassignment below and
                    ' AppConfig stays as it was.
                    IO.File.Copy(Application.StartupPath & "\JobBooks101Config.xml", Environment.GetEnvironmentVariable("Public") & "\Documents\JobBooks101\JobBooks101Config.xml")
                    AppConfig = New Xmlconfig(Environment.GetEnvironmentVariable("Public") & "\Documents\JobBooks101\JobBooks101Config.xml", False)
                End If

            Catch

            End Try
        End If

        'Populate the year combobox
        cboYear.Items.Clear()
        ' With current year Y the list holds Y, Y-1 … Y-5, so index 2 selects Y-2.
        cboYear.Items.Add(Today.Year)
        For ctr = 1 To 5
            cboYear.Items.Add(Today.Year - ctr)
        Next
        cboYear.SelectedIndex = 2
        cboYear.Enabled = False

        ' Setting Checked raises CheckedChanged only when the value actually changes, and that
        ' handler re-enables cboYear.
        btnYear.Checked = True
        prgBar.Visible = False
        prgBar.Value = 0
        prgBar.Minimum = 0
        ' RunUpgrade moves the bar from 5 to 10, then up to at most 95 per company, then to 100.
        prgBar.Maximum = 100
        lblProgres.Visible = False
        Cursor = Cursors.Default

    End Sub

#End Region

#Region "Button and Check Events"

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNo.Click

        ' The Cancel result is set first so the caller sees it, even though the work below still
        ' runs.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel

        'Copy the database templates from the program files directory to the applications data directory
        If GetOSVersion = "Vista/Win2008Server" Or GetOSVersion = "Unknown" Then
            ' Unlike the load handler, the "Unknown" value also sends data to the Public documents
            ' folder here; other values keep it in the startup folder.
            Dim strFolder As String = Environment.GetEnvironmentVariable("Public") & "\Documents\JobBooks101"
            If Not IO.Directory.Exists(strFolder) Then IO.Directory.CreateDirectory(strFolder)

            ' Each bundled file is copied only when it exists in the startup folder and not yet at
            ' the destination, so existing data is never replaced.
            If IO.File.Exists(Application.StartupPath & "\main.mdb") And Not IO.File.Exists(strFolder & "\main.mdb") Then IO.File.Copy(Application.StartupPath & "\main.mdb", strFolder & "\main.mdb")

            If IO.File.Exists(Application.StartupPath & "\xlic10.mdb") And Not IO.File.Exists(strFolder & "\xlic10.mdb") Then IO.File.Copy(Application.StartupPath & "\xlic10.mdb", strFolder & "\xlic10.mdb")

            If IO.File.Exists(Application.StartupPath & "\DBTemplate_Company.mdb") And Not IO.File.Exists(strFolder & "\DBTemplate_Company.mdb") Then IO.File.Copy(Application.StartupPath & "\DBTemplate_Company.mdb", strFolder & "\DBTemplate_Company.mdb")

            If IO.File.Exists(Application.StartupPath & "\DBTemplate_Main.mdb") And Not IO.File.Exists(strFolder & "\DBTemplate_Main.mdb") Then IO.File.Copy(Application.StartupPath & "\DBTemplate_Main.mdb", strFolder & "\DBTemplate_Main.mdb")

            If IO.File.Exists(Application.StartupPath & "\DBTemplate_Payroll.mdb") And Not IO.File.Exists(strFolder & "\DBTemplate_Payroll.mdb") Then IO.File.Copy(Application.StartupPath & "\DBTemplate_Payroll.mdb", strFolder & "\DBTemplate_Payroll.mdb")

            ' DBPath is committed and reloaded so the rest of the program finds the databases in
            ' the folder just prepared.
            AppConfig.Settings.Item("DBPath").Value = strFolder
            AppConfig.Commit()
            LoadAppConfig()

        Else

            AppConfig.Settings.Item("DBPath").Value = Application.StartupPath
            AppConfig.Commit()
            LoadAppConfig()

        End If

        Me.Dispose()

    End Sub

    Private Sub btnYear_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnYear.CheckedChanged
        ' The year list is usable only while the year mode is selected.
        cboYear.Enabled = btnYear.Checked
    End Sub

    Private Sub btnBrowseSource_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseSource.Click

        Dim fldb As New FolderBrowserDialog
        If IO.File.Exists("c:\comet2k\main.mdb") Then fldb.SelectedPath = "c:\comet2k"
        If fldb.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtSourcePath.Text = fldb.SelectedPath
        End If

    End Sub

    Private Sub btnBrowseDestination_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseDestination.Click

        Dim fldb As New FolderBrowserDialog
        fldb.SelectedPath = Application.StartupPath
        If fldb.ShowDialog = Windows.Forms.DialogResult.OK Then

            ' InStr returns the match position, which is non-zero and so True when the Program
            ' Files path appears anywhere in the choice, ignoring case; the text box then keeps
            ' its old value.
            If GetOSVersion() = "Vista/Win2008Server" Then
                If InStr(fldb.SelectedPath, Environment.GetEnvironmentVariable("ProgramFiles"), CompareMethod.Text) Then
                    MsgBox("The Program Files directory cannot be used to store database files in Windows Vista or later versions.  Please select a different folder.", MsgBoxStyle.Critical, "Destination Error")
                    Exit Sub
                End If
            End If

            txtDestinationPath.Text = fldb.SelectedPath

        End If
    End Sub

    Private Sub btnYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYes.Click

        Cursor = Cursors.WaitCursor
        prgBar.Visible = True
        lblProgres.Visible = True
        ' DoEvents lets the progress bar and label paint before the checks and the long upgrade.
        Application.DoEvents()

        ' Only the presence of main.mdb in the source is checked; the destination is checked only
        ' for being non-empty.
        If Not IO.File.Exists(txtSourcePath.Text & "\main.mdb") Then
            ResetProgress()
            MsgBox("Please choose a valid path to previous databases before continuing.", MsgBoxStyle.Critical, "Validation Error")
            Exit Sub

            'Ensure the new destination is set!
        ElseIf txtDestinationPath.Text = String.Empty Then
            ResetProgress()
            MsgBox("Please choose a valid destination path before continuing.", MsgBoxStyle.Critical, "Validation Error")
            Exit Sub

        Else

            ' On success RunUpgrade closes the form with Yes; an exception is reported inside it,
            ' so only per-database failures reach the message below.
            RunUpgrade()

            'Display the Errors if there are any
            If arrDBUpgradeErrors.Count > 0 Then
                Dim str As String
                Dim strMsg As String = "Errors occured during the upgrade process for the following databases:" & vbNewLine & vbNewLine
                For Each str In arrDBUpgradeErrors
                    strMsg &= str & ","
                Next
                ' Drops the trailing comma, e.g. "Main.mdb,C012008.mdb," becomes
                ' "Main.mdb,C012008.mdb".
                strMsg = Mid(strMsg, 1, Len(strMsg) - 1)
                strMsg &= vbNewLine & vbNewLine & "Please contact Technical Support for assistance."
                Cursor = Cursors.Default
                MsgBox(strMsg)
            End If

        End If

    End Sub

#End Region

#Region "Methods"

    ''' <summary>
    ''' Hides progress without resetting its value, so a later run starts from wherever the bar
    ''' stopped.
    ''' </summary>
    Private Sub ResetProgress()
        Cursor = Cursors.Default
        prgBar.Visible = False
        lblProgres.Visible = False
    End Sub

    ''' <summary>
    ''' Runs every step inside one Try, so the first exception stops all later copies and leaves the
    ''' form open.
    ''' </summary>
    Private Sub RunUpgrade()

        Try

            'Delete the error log if it exists
            If IO.File.Exists(txtDestinationPath.Text & "\UpgradeErrors.log") Then IO.File.Delete(txtDestinationPath.Text & "\UpgradeErrors.log")
            arrDBUpgradeErrors.Clear()

            'Copy the xlic10.mdb from the old data directory if it exists there else get it from the startup program files directory
            If IO.File.Exists(txtSourcePath.Text & "\xlic10.mdb") And Not IO.File.Exists(txtDestinationPath.Text & "\xlic10.mdb") Then
                ' The source copy of xlic10 is preferred and the startup copy is the fallback;
                ' both are skipped when the destination already has one.
                IO.File.Copy(txtSourcePath.Text & "\xlic10.mdb", txtDestinationPath.Text & "\xlic10.mdb", True)
            ElseIf IO.File.Exists(Application.StartupPath & "\xlic10.mdb") And Not IO.File.Exists(txtDestinationPath.Text & "\xlic10.mdb") Then
                IO.File.Copy(Application.StartupPath & "\xlic10.mdb", txtDestinationPath.Text & "\xlic10.mdb", True)
            End If


            If IO.File.Exists(Application.StartupPath & "\DBTemplate_Company.mdb") And Not IO.File.Exists(txtDestinationPath.Text & "\DBTemplate_Company.mdb") Then IO.File.Copy(Application.StartupPath & "\DBTemplate_Company.mdb", txtDestinationPath.Text & "\DBTemplate_Company.mdb")

            If IO.File.Exists(Application.StartupPath & "\DBTemplate_Main.mdb") And Not IO.File.Exists(txtDestinationPath.Text & "\DBTemplate_Main.mdb") Then IO.File.Copy(Application.StartupPath & "\DBTemplate_Main.mdb", txtDestinationPath.Text & "\DBTemplate_Main.mdb")

            If IO.File.Exists(Application.StartupPath & "\DBTemplate_Payroll.mdb") And Not IO.File.Exists(txtDestinationPath.Text & "\DBTemplate_Payroll.mdb") Then IO.File.Copy(Application.StartupPath & "\DBTemplate_Payroll.mdb", txtDestinationPath.Text & "\DBTemplate_Payroll.mdb")

            prgBar.Value = 5

            'Copy the new main.mdb to the new destination
            If Not CopyToNewDatabase(txtSourcePath.Text & "\Main.mdb", txtDestinationPath.Text & "\Main.mdb", "Main", False) Then arrDBUpgradeErrors.Add("Main.mdb")

            ' The new DBPath is committed and reloaded before InitializeMainAdapters and the fill
            ' run; done the other way round, those steps would run before the settings held the
            ' new path.
            AppConfig.Settings.Item("DBPath").Value = txtDestinationPath.Text
            AppConfig.Commit()
            LoadAppConfig()
            InitializeMainAdapters()

            daCompanies.Fill(frmMain.MainDataSet.SHCMP)

            'Only update the company databases created in and after the cutoff year
            Dim cutoff As Integer = 0

            If btnAll.Checked Then

                ' cutoff counts the companies to process and is the divisor for progress.
                cutoff = frmMain.MainDataSet.SHCMP.Rows.Count

            Else

                For Each drCmp As MainDataSet.SHCMPRow In frmMain.MainDataSet.SHCMP.Rows
                    ' The six-digit padded number's last four characters are taken as the year,
                    ' e.g. 12008 pads to "012008" and yields "2008", then compared with the
                    ' combo's SelectedValue.
                    If drCmp.CmpNo.ToString.PadLeft(6, "0") .Substring(2, 4) >= cboYear.SelectedValue Then
                        cutoff += 1
                    End If
                Next
            End If

            prgBar.Value = 10

            ' Each row adds 85/cutoff, e.g. cutoff 4 gives 31.25, 52.5, 73.75, 95; rows outside
            ' the cutoff also add, so the value can pass 95 and is capped below.
            Dim intIncrement As Double = 10
            For Each drCmp As MainDataSet.SHCMPRow In frmMain.MainDataSet.SHCMP.Rows

                If btnAll.Checked Then
                    If IO.File.Exists(txtSourcePath.Text & "\C" & drCmp.CmpNo.ToString.PadLeft(6, "0") & ".mdb") Then
                        ' A failed copy marks the row deleted; a missing source file leaves the
                        ' row as it is.
                        If Not CopyToNewDatabase(txtSourcePath.Text & "\C" & drCmp.CmpNo.ToString.PadLeft(6, "0") & ".mdb", txtDestinationPath.Text & "\C" & drCmp.CmpNo.ToString.PadLeft(6, "0") & ".mdb", "Company", False) Then arrDBUpgradeErrors.Add("C" & drCmp.CmpNo.ToString.PadLeft(6, "0") & ".mdb") : drCmp.Delete()
                    End If
                Else
                    'Look to see if the company was created in the cutoff year or later, we'll assume that the ones before that one can be safely thrown away :-)
                    If drCmp.CmpNo.ToString.PadLeft(6, "0").Substring(2, 4) >= cboYear.SelectedValue Then

                        If IO.File.Exists(txtSourcePath.Text & "\C" & drCmp.CmpNo.ToString.PadLeft(6, "0") & ".mdb") Then
                            If Not CopyToNewDatabase(txtSourcePath.Text & "\C" & drCmp.CmpNo.ToString.PadLeft(6, "0") & ".mdb", txtDestinationPath.Text & "\C" & drCmp.CmpNo.ToString.PadLeft(6, "0") & ".mdb", "Company", False) Then
                                arrDBUpgradeErrors.Add("C" & drCmp.CmpNo.ToString.PadLeft(6, "0") & ".mdb")
                                drCmp.Delete()
                            End If
                        End If

                    Else
                        ' Older companies are marked deleted so the Update after the loop removes
                        ' them from Main.
                        drCmp.Delete()
                    End If
                End If

                If cutoff > 0 Then intIncrement = intIncrement + (85 / cutoff)
                If CInt(intIncrement) <= 95 Then
                    prgBar.Value = CInt(intIncrement)
                Else
                    prgBar.Value = 95
                End If

                ' DoEvents on each row keeps the bar repainting during long copies.
                Application.DoEvents()

            Next

            'Save changes to main.mdb
            daCompanies.Update(frmMain.MainDataSet.SHCMP)
            ' AcceptChanges clears the row states once Update has written them, so the deleted
            ' rows leave the dataset.
            frmMain.MainDataSet.SHCMP.AcceptChanges()

            prgBar.Value = 100

            ' Close raises FormClosing, which clears firstTimeLoading.
            Me.DialogResult = Windows.Forms.DialogResult.Yes
            Me.Close()

        Catch ex As Exception
            ' Rows already marked deleted are not saved on this path because the exception skips
            ' the Update.
            ResetProgress()
            MsgBox("Error occurred while upgrading prior databases." & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

#End Region

End Class
