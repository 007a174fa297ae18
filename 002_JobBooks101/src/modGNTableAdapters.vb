' Holds the typed TableAdapters used across the application as module-wide fields and binds them
' to their databases. InitializeMainAdapters points the three main adapters at
' frmMain.g_MainConnection. InitializeCompanyAdapters points each company adapter at
' frmMain.g_CompanyConnection, so each connection string must be set before its method is called.
' Until then the fields are Nothing, and any Fill or Update through them throws a
' NullReferenceException. Each adapter gets its own OleDbConnection built from the shared string,
' nothing is opened here, and the adapters keep the string that was in force until their method
' runs again.
Option Explicit On

Module modGNTableAdapters

    'Main Tableadapters
    Public daCompanies As MainDataSetTableAdapters.SHCMPTableAdapter
    ''' <summary>
    ''' daAccounts uses the MainDataSet SHACT adapter type, which is a different type from the
    ''' CometDatabaseDataSet SHACT adapter held in daSHACTAdapter. The two share a table name but
    ''' read different databases: the main one and the company one.
    ''' </summary>
    Public daAccounts As MainDataSetTableAdapters.SHACTTableAdapter
    ''' <summary>
    ''' daAdminUsers, like the other two main adapters, is Nothing until InitializeMainAdapters
    ''' runs. InitializeCompanyAdapters never touches these three fields.
    ''' </summary>
    Public daAdminUsers As MainDataSetTableAdapters.SHADMTableAdapter

    ' Company Tableadapters - Each company database should have it's own tableadapters 
    ' initialized inside the InitializeCompanyAdapters() subroutine.

    Public daDBVersionAdapter As CometDatabaseDataSetTableAdapters._000DBVersionTableAdapter
    ''' <summary>
    ''' Module fields are implicitly Shared, so any code that calls Fill on one of these adapters
    ''' uses the company connection string that was current when InitializeCompanyAdapters last ran.
    ''' </summary>
    Public daAPCHKAdapter As CometDatabaseDataSetTableAdapters.APCHKTableAdapter
    Public daSHACTAdapter As CometDatabaseDataSetTableAdapters.SHACTTableAdapter
    Public daJCSPHAdapter As CometDatabaseDataSetTableAdapters.JCSPHTableAdapter
    Public daSHDATAdapter As CometDatabaseDataSetTableAdapters.SHDATTableAdapter
    Public daGLSORAdapter As CometDatabaseDataSetTableAdapters.GLSORTableAdapter
    Public daSHUSRAdapter As CometDatabaseDataSetTableAdapters.SHUSRTableAdapter
    Public daSHACCAdapter As CometDatabaseDataSetTableAdapters.SHACCTableAdapter
    Public daJCPRJAdapter As CometDatabaseDataSetTableAdapters.JCPRJTableAdapter
    Public daJCDESAdapter As CometDatabaseDataSetTableAdapters.JCDESTableAdapter
    Public daArCountyTaxAdapter As CometDatabaseDataSetTableAdapters.ArCountytaxTableAdapter
    Public daArStateTaxAdapter As CometDatabaseDataSetTableAdapters.ArStateTaxTableAdapter
    Public daGLDeptAdapter As CometDatabaseDataSetTableAdapters.GLDeptTableAdapter
    Public daGLDATTEMPAdapter As CometDatabaseDataSetTableAdapters.GLDATTEMPTableAdapter
    Public daGLCRTEMPAdapter As CometDatabaseDataSetTableAdapters.GLCRTEMPTableAdapter
    Public daJCJPHAdapter As CometDatabaseDataSetTableAdapters.JCJPHTableAdapter
    Public daCODATAdapter As CometDatabaseDataSetTableAdapters.CODATTableAdapter
    Public daJCDrLndrAdapter As CometDatabaseDataSetTableAdapters.JCDrLndrTableAdapter
    Public daJCDrwHeaderAdapter As CometDatabaseDataSetTableAdapters.JCDrwHeaderTableAdapter
    Public daJCDrwDetailAdapter As CometDatabaseDataSetTableAdapters.JCDrwDetailTableAdapter
    Public daJCDrwTemplateAdapter As CometDatabaseDataSetTableAdapters.JCDrwTemplateTableAdapter
    Public daAPVenAdapter As CometDatabaseDataSetTableAdapters.APVENTableAdapter
    Public daBRDepositsAdapter As CometDatabaseDataSetTableAdapters.BRDepositsTableAdapter
    Public daAPTRMAdapter As CometDatabaseDataSetTableAdapters.APTRMTableAdapter
    Public daAPWCLAdapter As CometDatabaseDataSetTableAdapters.APWCLTableAdapter
    Public daAPRECAdapter As CometDatabaseDataSetTableAdapters.APRECTableAdapter
    Public daAPRECPAYAdapter As CometDatabaseDataSetTableAdapters.APRECPAYTableAdapter
    Public daJCCSTEMPAdapter As CometDatabaseDataSetTableAdapters.JCCSTEMPTableAdapter
    Public daJCDATTEMPAdapter As CometDatabaseDataSetTableAdapters.JCDATTEMPTableAdapter
    Public daJCJTDAdapter As CometDatabaseDataSetTableAdapters.JCJTDTableAdapter
    Public daQrySHACTRptAdapter As CometDatabaseDataSetTableAdapters.qrySHACTRptTableAdapter
    Public daAPDATTEMPAdapter As CometDatabaseDataSetTableAdapters.APDATTEMPTableAdapter
    Public daAPDATInvAdapter As CometDatabaseDataSetTableAdapters.ApDatInvTableAdapter
    Public daAPCHKREGAdapter As CometDatabaseDataSetTableAdapters.APCHKREGTableAdapter
    Public daCASHREQTMPAdapter As CometDatabaseDataSetTableAdapters.CashReqTmpTableAdapter
    Public daAP1099VENAdapter As CometDatabaseDataSetTableAdapters.AP1099VenTableAdapter
    Public daARBILLCODEAdapter As CometDatabaseDataSetTableAdapters.ArBillCodTableAdapter
    Public daARTermAdapter As CometDatabaseDataSetTableAdapters.ArTermTableAdapter
    Public daARCusAdapter As CometDatabaseDataSetTableAdapters.ArCusTableAdapter
    Public daARDatAdapter As CometDatabaseDataSetTableAdapters.ARDATTableAdapter
    Public daARInvMasterAdapter As CometDatabaseDataSetTableAdapters.ArInvMasterTableAdapter
    Public daARJCJTDAdapter As CometDatabaseDataSetTableAdapters.ARJCJTDTableAdapter
    ''' <summary>
    ''' Each field declared in this list needs a matching pair of lines in
    ''' InitializeCompanyAdapters. A field left out there stays Nothing.
    ''' </summary>
    Public daAREntryAdapter As CometDatabaseDataSetTableAdapters.AREntryTableAdapter

    ''' <summary>
    ''' frmMain.g_MainConnection is read once per adapter at this point, so a later change to it
    ''' does not reach these adapters until this method runs again.
    ''' </summary>
    Public Sub InitializeMainAdapters()
        daCompanies = New MainDataSetTableAdapters.SHCMPTableAdapter
        ' The connection is only constructed, not opened. A generated TableAdapter opens a closed
        ' connection for each Fill or Update and closes it again afterwards.
        daCompanies.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_MainConnection)

        daAccounts = New MainDataSetTableAdapters.SHACTTableAdapter
        ' daAccounts gets its own connection object instead of sharing daCompanies' one. A
        ' transaction started on one connection does not cover commands sent through the other
        ' adapter.
        daAccounts.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_MainConnection)

        ' A malformed connection string makes the OleDbConnection constructor throw, which leaves
        ' the fields after that point unassigned.
        daAdminUsers = New MainDataSetTableAdapters.SHADMTableAdapter
        daAdminUsers.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_MainConnection)
    End Sub
    ''' <summary>
    ''' Binds every company adapter to frmMain.g_CompanyConnection, the same string that
    ''' SetLicDBPath inspects. Running it again replaces each field with a fresh adapter and
    ''' connection. DataTables already filled by the old adapters keep their rows.
    ''' </summary>
    Public Sub InitializeCompanyAdapters()

        ' No adapter here depends on another, so the order only matters on failure. An exception
        ' part-way through leaves the later fields holding their previous adapters, or Nothing on
        ' a first call.
        daDBVersionAdapter = New CometDatabaseDataSetTableAdapters._000DBVersionTableAdapter
        daDBVersionAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daAPCHKAdapter = New CometDatabaseDataSetTableAdapters.APCHKTableAdapter
        daAPCHKAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daSHACTAdapter = New CometDatabaseDataSetTableAdapters.SHACTTableAdapter
        daSHACTAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daJCSPHAdapter = New CometDatabaseDataSetTableAdapters.JCSPHTableAdapter
        daJCSPHAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daSHDATAdapter = New CometDatabaseDataSetTableAdapters.SHDATTableAdapter
        daSHDATAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daGLSORAdapter = New CometDatabaseDataSetTableAdapters.GLSORTableAdapter
        daGLSORAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daSHUSRAdapter = New CometDatabaseDataSetTableAdapters.SHUSRTableAdapter
        daSHUSRAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daSHACCAdapter = New CometDatabaseDataSetTableAdapters.SHACCTableAdapter
        daSHACCAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daJCPRJAdapter = New CometDatabaseDataSetTableAdapters.JCPRJTableAdapter
        daJCPRJAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daJCDESAdapter = New CometDatabaseDataSetTableAdapters.JCDESTableAdapter
        daJCDESAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)


        ' Each company adapter is created first, and then its Connection property is replaced with
        ' a new connection to the company database. The adapter must exist before that property
        ' can be set.
        daArCountyTaxAdapter = New CometDatabaseDataSetTableAdapters.ArCountytaxTableAdapter
        daArCountyTaxAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daArStateTaxAdapter = New CometDatabaseDataSetTableAdapters.ArStateTaxTableAdapter
        daArStateTaxAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daGLDeptAdapter = New CometDatabaseDataSetTableAdapters.GLDeptTableAdapter
        daGLDeptAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daGLDATTEMPAdapter = New CometDatabaseDataSetTableAdapters.GLDATTEMPTableAdapter
        daGLDATTEMPAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daGLCRTEMPAdapter = New CometDatabaseDataSetTableAdapters.GLCRTEMPTableAdapter
        daGLCRTEMPAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daJCJPHAdapter = New CometDatabaseDataSetTableAdapters.JCJPHTableAdapter
        daJCJPHAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daCODATAdapter = New CometDatabaseDataSetTableAdapters.CODATTableAdapter
        daCODATAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daJCDrLndrAdapter = New CometDatabaseDataSetTableAdapters.JCDrLndrTableAdapter
        daJCDrLndrAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daJCDrwHeaderAdapter = New CometDatabaseDataSetTableAdapters.JCDrwHeaderTableAdapter
        daJCDrwHeaderAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daJCDrwDetailAdapter = New CometDatabaseDataSetTableAdapters.JCDrwDetailTableAdapter
        daJCDrwDetailAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daJCDrwTemplateAdapter = New CometDatabaseDataSetTableAdapters.JCDrwTemplateTableAdapter
        daJCDrwTemplateAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daAPVenAdapter = New CometDatabaseDataSetTableAdapters.APVENTableAdapter
        ' OleDb.OleDbConnection names the same System.Data.OleDb.OleDbConnection class used in the
        ' other lines. The shorter form resolves through the System.Data namespace.
        daAPVenAdapter.Connection = New OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daBRDepositsAdapter = New CometDatabaseDataSetTableAdapters.BRDepositsTableAdapter
        daBRDepositsAdapter.Connection = New OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daAPTRMAdapter = New CometDatabaseDataSetTableAdapters.APTRMTableAdapter
        daAPTRMAdapter.Connection = New OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daAPWCLAdapter = New CometDatabaseDataSetTableAdapters.APWCLTableAdapter
        daAPWCLAdapter.Connection = New OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daAPRECAdapter = New CometDatabaseDataSetTableAdapters.APRECTableAdapter
        daAPRECAdapter.Connection = New OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daAPRECPAYAdapter = New CometDatabaseDataSetTableAdapters.APRECPAYTableAdapter
        daAPRECPAYAdapter.Connection = New OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        ' Adapters for tables in the same company database still get separate connections. Two
        ' Fills in a row therefore each open and close their own connection.
        daJCCSTEMPAdapter = New CometDatabaseDataSetTableAdapters.JCCSTEMPTableAdapter
        daJCCSTEMPAdapter.Connection = New OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daJCDATTEMPAdapter = New CometDatabaseDataSetTableAdapters.JCDATTEMPTableAdapter
        daJCDATTEMPAdapter.Connection = New OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daJCJTDAdapter = New CometDatabaseDataSetTableAdapters.JCJTDTableAdapter
        daJCJTDAdapter.Connection = New OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daQrySHACTRptAdapter = New CometDatabaseDataSetTableAdapters.qrySHACTRptTableAdapter
        ' daQrySHACTRptAdapter comes from the same company dataset as the table adapters, so it
        ' reads the company database and not the main one.
        daQrySHACTRptAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daAPDATTEMPAdapter = New CometDatabaseDataSetTableAdapters.APDATTEMPTableAdapter
        daAPDATTEMPAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daAPDATInvAdapter = New CometDatabaseDataSetTableAdapters.ApDatInvTableAdapter
        daAPDATInvAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daAPCHKREGAdapter = New CometDatabaseDataSetTableAdapters.APCHKREGTableAdapter
        daAPCHKREGAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daCASHREQTMPAdapter = New CometDatabaseDataSetTableAdapters.CashReqTmpTableAdapter
        daCASHREQTMPAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daAP1099VENAdapter = New CometDatabaseDataSetTableAdapters.AP1099VenTableAdapter
        daAP1099VENAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daARBILLCODEAdapter = New CometDatabaseDataSetTableAdapters.ArBillCodTableAdapter
        daARBILLCODEAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daARTermAdapter = New CometDatabaseDataSetTableAdapters.ArTermTableAdapter
        daARTermAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daARCusAdapter = New CometDatabaseDataSetTableAdapters.ArCusTableAdapter
        daARCusAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daARDatAdapter = New CometDatabaseDataSetTableAdapters.ARDATTableAdapter
        daARDatAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daARInvMasterAdapter = New CometDatabaseDataSetTableAdapters.ArInvMasterTableAdapter
        daARInvMasterAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daARJCJTDAdapter = New CometDatabaseDataSetTableAdapters.ARJCJTDTableAdapter
        daARJCJTDAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

        daAREntryAdapter = New CometDatabaseDataSetTableAdapters.AREntryTableAdapter
        ' After this line every company field refers to an adapter on the current company
        ' connection. No connection has been opened yet, so an unreachable database is only
        ' reported on the first Fill or Update.
        daAREntryAdapter.Connection = New System.Data.OleDb.OleDbConnection(frmMain.g_CompanyConnection)

    End Sub

End Module
