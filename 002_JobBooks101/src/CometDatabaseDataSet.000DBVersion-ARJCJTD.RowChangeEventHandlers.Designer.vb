Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub _000DBVersionRowChangeEventHandler(ByVal sender As Object, ByVal e As _000DBVersionRowChangeEvent)
    
    Public Delegate Sub APCHKRowChangeEventHandler(ByVal sender As Object, ByVal e As APCHKRowChangeEvent)
    
    Public Delegate Sub APFRQRowChangeEventHandler(ByVal sender As Object, ByVal e As APFRQRowChangeEvent)
    
    Public Delegate Sub APRECRowChangeEventHandler(ByVal sender As Object, ByVal e As APRECRowChangeEvent)
    
    Public Delegate Sub APRECPAYRowChangeEventHandler(ByVal sender As Object, ByVal e As APRECPAYRowChangeEvent)
    
    Public Delegate Sub APREGTEMPRowChangeEventHandler(ByVal sender As Object, ByVal e As APREGTEMPRowChangeEvent)
    
    Public Delegate Sub APTRMRowChangeEventHandler(ByVal sender As Object, ByVal e As APTRMRowChangeEvent)
    
    Public Delegate Sub APVENRowChangeEventHandler(ByVal sender As Object, ByVal e As APVENRowChangeEvent)
    
    Public Delegate Sub APWCLRowChangeEventHandler(ByVal sender As Object, ByVal e As APWCLRowChangeEvent)
    
    Public Delegate Sub ArCountytaxRowChangeEventHandler(ByVal sender As Object, ByVal e As ArCountytaxRowChangeEvent)
    
    Public Delegate Sub ArStateTaxRowChangeEventHandler(ByVal sender As Object, ByVal e As ArStateTaxRowChangeEvent)
    
    Public Delegate Sub CashReqTmpRowChangeEventHandler(ByVal sender As Object, ByVal e As CashReqTmpRowChangeEvent)
    
    Public Delegate Sub CODATRowChangeEventHandler(ByVal sender As Object, ByVal e As CODATRowChangeEvent)
    
    Public Delegate Sub GLDATRowChangeEventHandler(ByVal sender As Object, ByVal e As GLDATRowChangeEvent)
    
    Public Delegate Sub GLDATTEMPRowChangeEventHandler(ByVal sender As Object, ByVal e As GLDATTEMPRowChangeEvent)
    
    Public Delegate Sub GLSORRowChangeEventHandler(ByVal sender As Object, ByVal e As GLSORRowChangeEvent)
    
    Public Delegate Sub JCDESRowChangeEventHandler(ByVal sender As Object, ByVal e As JCDESRowChangeEvent)
    
    Public Delegate Sub JCPRJRowChangeEventHandler(ByVal sender As Object, ByVal e As JCPRJRowChangeEvent)
    
    Public Delegate Sub JCTempRowChangeEventHandler(ByVal sender As Object, ByVal e As JCTempRowChangeEvent)
    
    Public Delegate Sub ReportRowChangeEventHandler(ByVal sender As Object, ByVal e As ReportRowChangeEvent)
    
    Public Delegate Sub SHACTRowChangeEventHandler(ByVal sender As Object, ByVal e As SHACTRowChangeEvent)
    
    Public Delegate Sub SHDATRowChangeEventHandler(ByVal sender As Object, ByVal e As SHDATRowChangeEvent)
    
    Public Delegate Sub qrySHACTRowChangeEventHandler(ByVal sender As Object, ByVal e As qrySHACTRowChangeEvent)
    
    Public Delegate Sub qryTEMPListRecsRowChangeEventHandler(ByVal sender As Object, ByVal e As qryTEMPListRecsRowChangeEvent)
    
    Public Delegate Sub SHACCRowChangeEventHandler(ByVal sender As Object, ByVal e As SHACCRowChangeEvent)
    
    Public Delegate Sub SHUSRRowChangeEventHandler(ByVal sender As Object, ByVal e As SHUSRRowChangeEvent)
    
    Public Delegate Sub JCSPHRowChangeEventHandler(ByVal sender As Object, ByVal e As JCSPHRowChangeEvent)
    
    Public Delegate Sub GLDeptRowChangeEventHandler(ByVal sender As Object, ByVal e As GLDeptRowChangeEvent)
    
    Public Delegate Sub JCJPHRowChangeEventHandler(ByVal sender As Object, ByVal e As JCJPHRowChangeEvent)
    
    Public Delegate Sub JCDrwHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As JCDrwHeaderRowChangeEvent)
    
    Public Delegate Sub GLCRTEMPRowChangeEventHandler(ByVal sender As Object, ByVal e As GLCRTEMPRowChangeEvent)
    
    Public Delegate Sub JCDrLndrRowChangeEventHandler(ByVal sender As Object, ByVal e As JCDrLndrRowChangeEvent)
    
    Public Delegate Sub JCDATTEMPRowChangeEventHandler(ByVal sender As Object, ByVal e As JCDATTEMPRowChangeEvent)
    
    Public Delegate Sub JCCSTEMPRowChangeEventHandler(ByVal sender As Object, ByVal e As JCCSTEMPRowChangeEvent)
    
    Public Delegate Sub ApDatInvRowChangeEventHandler(ByVal sender As Object, ByVal e As ApDatInvRowChangeEvent)
    
    Public Delegate Sub APDATTEMPRowChangeEventHandler(ByVal sender As Object, ByVal e As APDATTEMPRowChangeEvent)
    
    Public Delegate Sub BRDepositsRowChangeEventHandler(ByVal sender As Object, ByVal e As BRDepositsRowChangeEvent)
    
    Public Delegate Sub JCJTDRowChangeEventHandler(ByVal sender As Object, ByVal e As JCJTDRowChangeEvent)
    
    Public Delegate Sub GLVOIDCHKTEMPRowChangeEventHandler(ByVal sender As Object, ByVal e As GLVOIDCHKTEMPRowChangeEvent)
    
    Public Delegate Sub GLVOIDINVTEMPRowChangeEventHandler(ByVal sender As Object, ByVal e As GLVOIDINVTEMPRowChangeEvent)
    
    Public Delegate Sub JCDrwDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As JCDrwDetailRowChangeEvent)
    
    Public Delegate Sub JCDrwTemplateRowChangeEventHandler(ByVal sender As Object, ByVal e As JCDrwTemplateRowChangeEvent)
    
    Public Delegate Sub qrySHACTRptRowChangeEventHandler(ByVal sender As Object, ByVal e As qrySHACTRptRowChangeEvent)
    
    Public Delegate Sub ArBillCodRowChangeEventHandler(ByVal sender As Object, ByVal e As ArBillCodRowChangeEvent)
    
    Public Delegate Sub ArCusRowChangeEventHandler(ByVal sender As Object, ByVal e As ArCusRowChangeEvent)
    
    Public Delegate Sub ArInvMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As ArInvMasterRowChangeEvent)
    
    Public Delegate Sub ArTermRowChangeEventHandler(ByVal sender As Object, ByVal e As ArTermRowChangeEvent)
    
    Public Delegate Sub ARDATRowChangeEventHandler(ByVal sender As Object, ByVal e As ARDATRowChangeEvent)
    
    Public Delegate Sub AREntryTempRowChangeEventHandler(ByVal sender As Object, ByVal e As AREntryTempRowChangeEvent)
    
    Public Delegate Sub AREntryRowChangeEventHandler(ByVal sender As Object, ByVal e As AREntryRowChangeEvent)
    
    Public Delegate Sub ARJCJTDRowChangeEventHandler(ByVal sender As Object, ByVal e As ARJCJTDRowChangeEvent)
    
End Class
