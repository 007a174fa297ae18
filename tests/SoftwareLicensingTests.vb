Imports SLForm = Software_Licensing.frmMain

''' <summary>The trial key generator, started as its users start it: from an empty folder, then again.</summary>
<Collection("UI")>
Public Class SoftwareLicensingTests

    ''' <summary>
    ''' Both files sit in the startup folder and are shared by every test in the class.
    ''' </summary>
    Private ReadOnly sKeyFile As String = Path.Combine(StartupFolder, "comsec1.ccs")
    Private ReadOnly sCountDB As String = Path.Combine(StartupFolder, "xlic10.mdb")

    Public Sub New()
        ' Each test starts with no key file and a newly made count database, so one test's key or
        ' count never reaches the next.
        If File.Exists(sKeyFile) Then File.Delete(sKeyFile)
        MakeDatabase("xlic10", sCountDB)
        WatchDialogs()
    End Sub

    Private Function Start() As SLForm
        ' A new form instance per start, so a second Start runs the load again against what the
        ' first left on disk.
        Dim frm As New SLForm
        frm.Show()
        Pump()
        Return frm
    End Function

    <Fact>
    Public Sub FirstStartCreatesKeyFileAndShowsDefaults()
        Dim frm = Start()
        Assert.True(File.Exists(sKeyFile))
        Assert.Equal("1", frm.txtWorkstationCount.Text)
        ' The defaults are 30 executions and an expiry date 30 days from today.
        Assert.Equal(30D, CDec(frm.txtExecutions.Value))
        Assert.Equal(Today.AddDays(30), CDate(frm.datpkrExpDate.Value).Date)
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub GenerateKeyAppendsItAndCountsIt_ThenDecryptAndRestart()
        Dim frm = Start()
        frm.txtCompany.Text = "Acme Builders"
        frm.txtWorkstationCount.Text = "3"
        frm.btnGenerate.PerformClick()
        Dim sKey As String = frm.txtKey.Text
        Assert.NotEqual("", sKey)
        Assert.Equal(sKey, File.ReadAllLines(sKeyFile)(0))
        ' One successful generate raises Count in tblCount from 0 to 1.
        Assert.Equal(1L, CLng(Scalar(sCountDB, "SELECT [Count] FROM tblCount")))

        ' The fields are blanked and executions set to 1, so Decrypt must refill all of them from
        ' the key text alone.
        frm.txtCompany.Text = "" : frm.txtWorkstationCount.Text = "" : frm.txtExecutions.Value = 1
        RaiseClick(frm.btnDecrypt)
        Assert.Equal("Acme Builders", frm.txtCompany.Text)
        Assert.Equal("3", frm.txtWorkstationCount.Text)
        Assert.Equal(30D, CDec(frm.txtExecutions.Value))
        Assert.Equal(Today.AddDays(30), CDate(frm.datpkrExpDate.Value).Date)
        frm.Dispose()

        ' A second start with the key file present is expected to report the key as already
        ' generated, reload it, and lock the company field and Generate.
        Dim again = Start()
        Assert.Contains(Messages, Function(m) m.Contains("already been generated"))
        Assert.Equal(sKey, again.txtKey.Text)
        Assert.Equal("Acme Builders", again.txtCompany.Text)
        Assert.False(again.txtCompany.Enabled)
        Assert.False(again.btnGenerate.Enabled)
        again.Dispose()
    End Sub

    <Fact>
    Public Sub GenerateRefusesBlankCompanyAndNonNumericWorkstations()
        Dim frm = Start()
        frm.btnGenerate.PerformClick()
        frm.txtCompany.Text = "Acme"
        frm.txtWorkstationCount.Text = "two"
        frm.btnGenerate.PerformClick()
        Assert.Equal({"Company Name is a required field.", "Licensed Workstations must be a numeric value."}, Messages.ToArray)
        Assert.Equal("", frm.txtKey.Text)
        Assert.Equal(0L, CLng(Scalar(sCountDB, "SELECT [Count] FROM tblCount")))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub StartPastTheTrialCountSaysExpiredAndCloses()
        ' Count is set to 3 before the start; the form is expected to report the trial as expired
        ' and close.
        Query(sCountDB, "UPDATE tblCount SET [Count]=3")
        Dim frm = Start()
        Assert.Contains(Messages, Function(m) m.Contains("trial period") AndAlso m.Contains("expired"))
        ' Either closed and disposed, or hidden, is accepted.
        Assert.True(frm.IsDisposed OrElse Not frm.Visible)
    End Sub

    <Fact>
    Public Sub CopyRefusesBlankKeyAndCloseEnds()
        Dim frm = Start()
        frm.btnCopy.PerformClick()
        Assert.Equal({"Trial License Key field is blank.  Please generate a key before copying."}, Messages.ToArray)
        frm.btnClose.PerformClick()
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub CopyPutsTheWholeKeyOnTheClipboardAfterEachGenerateAndAfterAReopen()
        Dim frm = Start()
        For Each sCompany In {"Acme Builders", "Bay Homes"}
            frm.txtCompany.Text = sCompany
            frm.btnGenerate.PerformClick()
            ' Seeds the clipboard so that a Copy which copies nothing fails the comparison.
            Clipboard.SetText("nothing copied")
            frm.btnCopy.PerformClick()
            Assert.Equal(frm.txtKey.Text, Clipboard.GetText())
        Next
        frm.Dispose()
        Dim again = Start()
        Clipboard.SetText("nothing copied")
        again.btnCopy.PerformClick()
        Assert.Equal(again.txtKey.Text, Clipboard.GetText())
        again.Dispose()
    End Sub

End Class
