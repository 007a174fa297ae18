Imports JobBooks101
Imports Main = JobBooks101.frmMain

''' <summary>
''' Starts JobBooks101 behind its licence check on a fresh data folder: the config, the main database
''' and the company list as the start leaves them, then a company made once by frmGNCompany (Add) and
''' copied for each test, opened and logged in to as its administrator.
''' </summary>
Public Module JobBooksStart

    Public Const CompanyNo As String = "01"
    Public ReadOnly CompanyYear As String = Today.Year.ToString
    Private SeedFolder As String

    ''' <summary>The program's default form instances (My.Forms), as its code reaches them.</summary>
    Friend ReadOnly Property Forms As JobBooks101.My.MyProject.MyForms
        Get
            Return JobBooks101.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>The running main form (My.Forms.frmMain), as the program reaches it.</summary>
    Public ReadOnly Property MainForm As Main
        Get
            Return JobBooks101.My.MyProject.Forms.frmMain
        End Get
    End Property

    Public ReadOnly Property DataFolder As String
        Get
            Return MainForm.g_DatabasePath
        End Get
    End Property

    Public ReadOnly Property CompanyDB As String
        Get
            Return Path.Combine(DataFolder, "C" & CompanyNo & CompanyYear & ".mdb")
        End Get
    End Property

    Public ReadOnly Property MainDB As String
        Get
            Return Path.Combine(DataFolder, "main.mdb")
        End Get
    End Property

    ''' <summary>A data folder as frmGNUpgrade leaves it (main database and templates), and the config pointing at it.</summary>
    Public Function NewDataFolder() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "jbtests", Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(dir)
        MakeDatabase("Main", Path.Combine(dir, "main.mdb"))
        MakeDatabase("Company", Path.Combine(dir, "DBTemplate_Company.mdb"))
        MakeDatabase("Payroll", Path.Combine(dir, "DBTemplate_Payroll.mdb"))
        WriteConfig(dir)
        Return dir
    End Function

    Public Sub WriteConfig(ByVal dir As String)
        Environment.SetEnvironmentVariable("Public", dir)
        File.WriteAllText(Path.Combine(StartupFolder, "JobBooks101Config.xml"),
            "<?xml version=""1.0"" encoding=""utf-8""?><JobBooks101Config DBPath=""" & dir & """ DBProvider=""Microsoft.Jet.OLEDB.4.0"" firstTimeLoading=""False"" />")
    End Sub

    ''' <summary>Closes what earlier tests left open and runs the start up to the licence check.</summary>
    Public Sub StartToLicenseCheck()
        WatchDialogs()
        If Not MainForm.Visible Then
            ' The window shows without running its own start: the tests run the start's steps.
            GetType(Form).GetEvent("Shown").RemoveEventHandler(MainForm, [Delegate].CreateDelegate(GetType(EventHandler), MainForm, "frmMain_Shown"))
            MainForm.Show()
        End If
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If f IsNot MainForm Then f.Dispose()
        Next
        MainForm.CometDataSet.Clear()
        MainForm.MainDataSet.Clear()
        modGNXMLConfigLoad.LoadAppConfig()
        Assert.True(CheckDBVersion(MainForm.g_MainConnection, "Main"))
        InitializeMainAdapters()
    End Sub

    ''' <summary>
    ''' The start from behind the licence check on a fresh copy of a company that the program made:
    ''' StartAfterLicense shows the company list, whose Open opens the company and logs in.
    ''' </summary>
    Public Function StartWithCompany() As Main
        If SeedFolder Is Nothing Then
            Dim dir As String = NewDataFolder()
            StartToLicenseCheck()
            AddCompanyThroughList(CompanyNo, "Test Builders Inc")
            Forms.frmGNCompanies.Close()
            SeedFolder = dir
        End If
        Dim fresh As String = Path.Combine(Path.GetTempPath(), "jbtests", Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(fresh)
        For Each f In Directory.GetFiles(SeedFolder, "*.mdb")
            File.Copy(f, Path.Combine(fresh, Path.GetFileName(f)))
        Next
        WriteConfig(fresh)
        StartToLicenseCheck()
        MainForm.StartAfterLicense()
        Pump()
        Dim grd As DataGridView = Forms.frmGNCompanies.grdCompanies
        grd.CurrentCell = grd.Rows(0).Cells(0)
        Forms.frmGNCompanies.btnOpen.PerformClick()
        Pump()
        Assert.Equal(CompanyNo & CompanyYear, MainForm.g_CurrentCompanyNumber.PadLeft(6, "0"c))
        Assert.Equal("ADMN3", MainForm.g_UserIDLoggedIn)
        ' On screen as the user has it (MDI forms load only in a shown main window); its Shown start ran above.
        If Not MainForm.Visible Then
            GetType(Form).GetField("shown_raised", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(MainForm, True)
            MainForm.Show()
            Pump()
        End If
        Messages.Clear()
        Return MainForm
    End Function

    ''' <summary>Add on the company list: frmGNCompany in Add mode, with the default chart and cost phases.</summary>
    Public Sub AddCompanyThroughList(ByVal sNo As String, ByVal sName As String, Optional ByVal bPasswords As Boolean = False)
        If Not Forms.frmGNCompanies.Visible Then MainForm.StartAfterLicense() : Pump()
        OnForm(Of frmGNCompany)(Sub(f)
                                    f.txtCompanyNo.Text = sNo
                                    f.txtCompanyYear.Text = CompanyYear
                                    f.txtCompanyName.Text = sName
                                    f.chkPasswords.Checked = bPasswords
                                    f.btnOK.PerformClick()
                                End Sub)
        Answer(MsgBoxResult.Yes, MsgBoxResult.Yes)
        Forms.frmGNCompanies.btnAdd.PerformClick()
        Pump()
    End Sub

    ''' <summary>Opens a navigator entry as a double-click on its tree node does.</summary>
    Public Sub DoubleClickNode(ByVal tvw As TreeView, ByVal sText As String)
        Dim node As TreeNode = FindNode(tvw.Nodes, sText)
        Assert.NotNull(node)
        tvw.SelectedNode = node
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(tvw, {EventArgs.Empty})
        Pump()
    End Sub

    Private Function FindNode(ByVal nodes As TreeNodeCollection, ByVal sText As String) As TreeNode
        For Each n As TreeNode In nodes
            If n.Text.Trim = sText Then Return n
            Dim c As TreeNode = FindNode(n.Nodes, sText)
            If c IsNot Nothing Then Return c
        Next
        Return Nothing
    End Function

End Module

''' <summary>The UI tests share the programs' forms, so they run one at a time; at the end their forms are disposed.</summary>
<CollectionDefinition("UI")>
Public Class UICollection
    Implements ICollectionFixture(Of UIForms)
End Class

Public Class UIForms
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Open forms, then the default instances, then the main form; forms the tests let go of are
        ' finalized while their owner still stands (Mono's finalizers fail on a disposed owner).
        Dim main As Form = JobBooks101.My.MyProject.Forms.frmMain
        Dim forms As New List(Of Form)(Application.OpenForms.Cast(Of Form))
        forms.AddRange(main.OwnedForms)
        For Each fi In JobBooks101.My.MyProject.Forms.GetType.GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
            If GetType(Form).IsAssignableFrom(fi.FieldType) AndAlso fi.GetValue(JobBooks101.My.MyProject.Forms) IsNot Nothing Then forms.Add(CType(fi.GetValue(JobBooks101.My.MyProject.Forms), Form))
        Next
        For Each f In forms
            If Not f.IsDisposed AndAlso f IsNot main Then f.Dispose()
        Next
        GC.Collect()
        GC.WaitForPendingFinalizers()
        main.Dispose()
    End Sub
End Class
