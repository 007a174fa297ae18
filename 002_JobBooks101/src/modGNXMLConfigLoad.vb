''' <summary>
''' Loads the application's XML settings into the shared AppConfig and derives the main database
''' globals from them. On Vista/Win2008Server or an unknown OS, a config file in the Public
''' Documents folder is used when it exists; otherwise the file in the startup folder is used.
''' LoadAppConfig must run before code reads g_MainConnection or the other path globals.
''' </summary>
Module modGNXMLConfigLoad
    Public AppConfig As Xmlconfig

    Public Sub LoadAppConfig()
        If (GetOSVersion() = "Vista/Win2008Server") Or (GetOSVersion() = "Unknown") Then
            If System.IO.File.Exists(System.Environment.GetEnvironmentVariable("Public") & "\Documents\JobBooks101\JobBooks101Config.xml") Then
                AppConfig = New Xmlconfig(System.Environment.GetEnvironmentVariable("Public") & "\Documents\JobBooks101\JobBooks101Config.xml", False)
            Else
                AppConfig = New Xmlconfig(System.Windows.Forms.Application.StartupPath + "\JobBooks101Config.xml", False)
            End If
        Else
            AppConfig = New Xmlconfig(System.Windows.Forms.Application.StartupPath + "\JobBooks101Config.xml", False)
        End If

        frmMain.g_DatabasePath = AppConfig.Settings.Item("DBPath").Value
        frmMain.g_MainDBPath = AppConfig.Settings.Item("DBPath").Value + "\Main.mdb"
        frmMain.g_DBProvider = AppConfig.Settings.Item("DBProvider").Value
        ' With DBPath C:\Data and provider P, this gives "Provider=P;Data
        ' Source=C:\Data\Main.mdb".
        frmMain.g_MainConnection = "Provider=" & frmMain.g_DBProvider & ";Data Source=" & frmMain.g_MainDBPath
    End Sub
End Module
