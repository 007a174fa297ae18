Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.table000DBVersion = CType(MyBase.Tables("000DBVersion"),_000DBVersionDataTable)
        If (initTable = true) Then
            If (Not (Me.table000DBVersion) Is Nothing) Then
                Me.table000DBVersion.InitVars
            End If
        End If
        Me.tableAP1099Ven = CType(MyBase.Tables("AP1099Ven"),AP1099VenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAP1099Ven) Is Nothing) Then
                Me.tableAP1099Ven.InitVars
            End If
        End If
        Me.tableAPCHK = CType(MyBase.Tables("APCHK"),APCHKDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAPCHK) Is Nothing) Then
                Me.tableAPCHK.InitVars
            End If
        End If
        Me.tableAPCHKREG = CType(MyBase.Tables("APCHKREG"),APCHKREGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAPCHKREG) Is Nothing) Then
                Me.tableAPCHKREG.InitVars
            End If
        End If
        Me.tableAPFRQ = CType(MyBase.Tables("APFRQ"),APFRQDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAPFRQ) Is Nothing) Then
                Me.tableAPFRQ.InitVars
            End If
        End If
        Me.tableAPREC = CType(MyBase.Tables("APREC"),APRECDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAPREC) Is Nothing) Then
                Me.tableAPREC.InitVars
            End If
        End If
        Me.tableAPRECPAY = CType(MyBase.Tables("APRECPAY"),APRECPAYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAPRECPAY) Is Nothing) Then
                Me.tableAPRECPAY.InitVars
            End If
        End If
        Me.tableAPREGTEMP = CType(MyBase.Tables("APREGTEMP"),APREGTEMPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAPREGTEMP) Is Nothing) Then
                Me.tableAPREGTEMP.InitVars
            End If
        End If
        Me.tableAPTRM = CType(MyBase.Tables("APTRM"),APTRMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAPTRM) Is Nothing) Then
                Me.tableAPTRM.InitVars
            End If
        End If
        Me.tableAPVEN = CType(MyBase.Tables("APVEN"),APVENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAPVEN) Is Nothing) Then
                Me.tableAPVEN.InitVars
            End If
        End If
        Me.tableAPWCL = CType(MyBase.Tables("APWCL"),APWCLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAPWCL) Is Nothing) Then
                Me.tableAPWCL.InitVars
            End If
        End If
        Me.tableArCountytax = CType(MyBase.Tables("ArCountytax"),ArCountytaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArCountytax) Is Nothing) Then
                Me.tableArCountytax.InitVars
            End If
        End If
        Me.tableArStateTax = CType(MyBase.Tables("ArStateTax"),ArStateTaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArStateTax) Is Nothing) Then
                Me.tableArStateTax.InitVars
            End If
        End If
        Me.tableCashReqTmp = CType(MyBase.Tables("CashReqTmp"),CashReqTmpDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCashReqTmp) Is Nothing) Then
                Me.tableCashReqTmp.InitVars
            End If
        End If
        Me.tableCODAT = CType(MyBase.Tables("CODAT"),CODATDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCODAT) Is Nothing) Then
                Me.tableCODAT.InitVars
            End If
        End If
        Me.tableGLDAT = CType(MyBase.Tables("GLDAT"),GLDATDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGLDAT) Is Nothing) Then
                Me.tableGLDAT.InitVars
            End If
        End If
        Me.tableGLDATTEMP = CType(MyBase.Tables("GLDATTEMP"),GLDATTEMPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGLDATTEMP) Is Nothing) Then
                Me.tableGLDATTEMP.InitVars
            End If
        End If
        Me.tableGLSOR = CType(MyBase.Tables("GLSOR"),GLSORDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGLSOR) Is Nothing) Then
                Me.tableGLSOR.InitVars
            End If
        End If
        Me.tableJCDES = CType(MyBase.Tables("JCDES"),JCDESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJCDES) Is Nothing) Then
                Me.tableJCDES.InitVars
            End If
        End If
        Me.tableJCPRJ = CType(MyBase.Tables("JCPRJ"),JCPRJDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJCPRJ) Is Nothing) Then
                Me.tableJCPRJ.InitVars
            End If
        End If
        Me.tableJCTemp = CType(MyBase.Tables("JCTemp"),JCTempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJCTemp) Is Nothing) Then
                Me.tableJCTemp.InitVars
            End If
        End If
        Me.tableReport = CType(MyBase.Tables("Report"),ReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReport) Is Nothing) Then
                Me.tableReport.InitVars
            End If
        End If
        Me.tableSHACT = CType(MyBase.Tables("SHACT"),SHACTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSHACT) Is Nothing) Then
                Me.tableSHACT.InitVars
            End If
        End If
        Me.tableSHDAT = CType(MyBase.Tables("SHDAT"),SHDATDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSHDAT) Is Nothing) Then
                Me.tableSHDAT.InitVars
            End If
        End If
        Me.tableqrySHACT = CType(MyBase.Tables("qrySHACT"),qrySHACTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqrySHACT) Is Nothing) Then
                Me.tableqrySHACT.InitVars
            End If
        End If
        Me.tableqryTEMPListRecs = CType(MyBase.Tables("qryTEMPListRecs"),qryTEMPListRecsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryTEMPListRecs) Is Nothing) Then
                Me.tableqryTEMPListRecs.InitVars
            End If
        End If
        Me.tableSHACC = CType(MyBase.Tables("SHACC"),SHACCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSHACC) Is Nothing) Then
                Me.tableSHACC.InitVars
            End If
        End If
        Me.tableSHUSR = CType(MyBase.Tables("SHUSR"),SHUSRDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSHUSR) Is Nothing) Then
                Me.tableSHUSR.InitVars
            End If
        End If
        Me.tableJCSPH = CType(MyBase.Tables("JCSPH"),JCSPHDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJCSPH) Is Nothing) Then
                Me.tableJCSPH.InitVars
            End If
        End If
        Me.tableGLDept = CType(MyBase.Tables("GLDept"),GLDeptDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGLDept) Is Nothing) Then
                Me.tableGLDept.InitVars
            End If
        End If
        Me.tableJCJPH = CType(MyBase.Tables("JCJPH"),JCJPHDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJCJPH) Is Nothing) Then
                Me.tableJCJPH.InitVars
            End If
        End If
        Me.tableJCDrwHeader = CType(MyBase.Tables("JCDrwHeader"),JCDrwHeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJCDrwHeader) Is Nothing) Then
                Me.tableJCDrwHeader.InitVars
            End If
        End If
        Me.tableGLCRTEMP = CType(MyBase.Tables("GLCRTEMP"),GLCRTEMPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGLCRTEMP) Is Nothing) Then
                Me.tableGLCRTEMP.InitVars
            End If
        End If
        Me.tableJCDrLndr = CType(MyBase.Tables("JCDrLndr"),JCDrLndrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJCDrLndr) Is Nothing) Then
                Me.tableJCDrLndr.InitVars
            End If
        End If
        Me.tableJCDATTEMP = CType(MyBase.Tables("JCDATTEMP"),JCDATTEMPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJCDATTEMP) Is Nothing) Then
                Me.tableJCDATTEMP.InitVars
            End If
        End If
        Me.tableJCCSTEMP = CType(MyBase.Tables("JCCSTEMP"),JCCSTEMPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJCCSTEMP) Is Nothing) Then
                Me.tableJCCSTEMP.InitVars
            End If
        End If
        Me.tableApDatInv = CType(MyBase.Tables("ApDatInv"),ApDatInvDataTable)
        If (initTable = true) Then
            If (Not (Me.tableApDatInv) Is Nothing) Then
                Me.tableApDatInv.InitVars
            End If
        End If
        Me.tableAPDATTEMP = CType(MyBase.Tables("APDATTEMP"),APDATTEMPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAPDATTEMP) Is Nothing) Then
                Me.tableAPDATTEMP.InitVars
            End If
        End If
        Me.tableBRDeposits = CType(MyBase.Tables("BRDeposits"),BRDepositsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBRDeposits) Is Nothing) Then
                Me.tableBRDeposits.InitVars
            End If
        End If
        Me.tableJCJTD = CType(MyBase.Tables("JCJTD"),JCJTDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJCJTD) Is Nothing) Then
                Me.tableJCJTD.InitVars
            End If
        End If
        Me.tableGLVOIDCHKTEMP = CType(MyBase.Tables("GLVOIDCHKTEMP"),GLVOIDCHKTEMPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGLVOIDCHKTEMP) Is Nothing) Then
                Me.tableGLVOIDCHKTEMP.InitVars
            End If
        End If
        Me.tableGLVOIDINVTEMP = CType(MyBase.Tables("GLVOIDINVTEMP"),GLVOIDINVTEMPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGLVOIDINVTEMP) Is Nothing) Then
                Me.tableGLVOIDINVTEMP.InitVars
            End If
        End If
        Me.tableJCDrwDetail = CType(MyBase.Tables("JCDrwDetail"),JCDrwDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJCDrwDetail) Is Nothing) Then
                Me.tableJCDrwDetail.InitVars
            End If
        End If
        Me.tableJCDrwTemplate = CType(MyBase.Tables("JCDrwTemplate"),JCDrwTemplateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJCDrwTemplate) Is Nothing) Then
                Me.tableJCDrwTemplate.InitVars
            End If
        End If
        Me.tableqrySHACTRpt = CType(MyBase.Tables("qrySHACTRpt"),qrySHACTRptDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqrySHACTRpt) Is Nothing) Then
                Me.tableqrySHACTRpt.InitVars
            End If
        End If
        Me.tableArBillCod = CType(MyBase.Tables("ArBillCod"),ArBillCodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArBillCod) Is Nothing) Then
                Me.tableArBillCod.InitVars
            End If
        End If
        Me.tableArCus = CType(MyBase.Tables("ArCus"),ArCusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArCus) Is Nothing) Then
                Me.tableArCus.InitVars
            End If
        End If
        Me.tableArInvMaster = CType(MyBase.Tables("ArInvMaster"),ArInvMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArInvMaster) Is Nothing) Then
                Me.tableArInvMaster.InitVars
            End If
        End If
        Me.tableArTerm = CType(MyBase.Tables("ArTerm"),ArTermDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArTerm) Is Nothing) Then
                Me.tableArTerm.InitVars
            End If
        End If
        Me.tableARDAT = CType(MyBase.Tables("ARDAT"),ARDATDataTable)
        If (initTable = true) Then
            If (Not (Me.tableARDAT) Is Nothing) Then
                Me.tableARDAT.InitVars
            End If
        End If
        Me.tableAREntryTemp = CType(MyBase.Tables("AREntryTemp"),AREntryTempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAREntryTemp) Is Nothing) Then
                Me.tableAREntryTemp.InitVars
            End If
        End If
        Me.tableAREntry = CType(MyBase.Tables("AREntry"),AREntryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAREntry) Is Nothing) Then
                Me.tableAREntry.InitVars
            End If
        End If
        Me.tableARJCJTD = CType(MyBase.Tables("ARJCJTD"),ARJCJTDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableARJCJTD) Is Nothing) Then
                Me.tableARJCJTD.InitVars
            End If
        End If
        Me.relationAPVEN_JCJTD = Me.Relations("APVEN_JCJTD")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CometDatabaseDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CometDatabaseDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.table000DBVersion = New _000DBVersionDataTable()
        MyBase.Tables.Add(Me.table000DBVersion)
        Me.tableAP1099Ven = New AP1099VenDataTable()
        MyBase.Tables.Add(Me.tableAP1099Ven)
        Me.tableAPCHK = New APCHKDataTable()
        MyBase.Tables.Add(Me.tableAPCHK)
        Me.tableAPCHKREG = New APCHKREGDataTable()
        MyBase.Tables.Add(Me.tableAPCHKREG)
        Me.tableAPFRQ = New APFRQDataTable()
        MyBase.Tables.Add(Me.tableAPFRQ)
        Me.tableAPREC = New APRECDataTable()
        MyBase.Tables.Add(Me.tableAPREC)
        Me.tableAPRECPAY = New APRECPAYDataTable()
        MyBase.Tables.Add(Me.tableAPRECPAY)
        Me.tableAPREGTEMP = New APREGTEMPDataTable()
        MyBase.Tables.Add(Me.tableAPREGTEMP)
        Me.tableAPTRM = New APTRMDataTable()
        MyBase.Tables.Add(Me.tableAPTRM)
        Me.tableAPVEN = New APVENDataTable()
        MyBase.Tables.Add(Me.tableAPVEN)
        Me.tableAPWCL = New APWCLDataTable()
        MyBase.Tables.Add(Me.tableAPWCL)
        Me.tableArCountytax = New ArCountytaxDataTable()
        MyBase.Tables.Add(Me.tableArCountytax)
        Me.tableArStateTax = New ArStateTaxDataTable()
        MyBase.Tables.Add(Me.tableArStateTax)
        Me.tableCashReqTmp = New CashReqTmpDataTable()
        MyBase.Tables.Add(Me.tableCashReqTmp)
        Me.tableCODAT = New CODATDataTable()
        MyBase.Tables.Add(Me.tableCODAT)
        Me.tableGLDAT = New GLDATDataTable()
        MyBase.Tables.Add(Me.tableGLDAT)
        Me.tableGLDATTEMP = New GLDATTEMPDataTable()
        MyBase.Tables.Add(Me.tableGLDATTEMP)
        Me.tableGLSOR = New GLSORDataTable()
        MyBase.Tables.Add(Me.tableGLSOR)
        Me.tableJCDES = New JCDESDataTable()
        MyBase.Tables.Add(Me.tableJCDES)
        Me.tableJCPRJ = New JCPRJDataTable()
        MyBase.Tables.Add(Me.tableJCPRJ)
        Me.tableJCTemp = New JCTempDataTable()
        MyBase.Tables.Add(Me.tableJCTemp)
        Me.tableReport = New ReportDataTable()
        MyBase.Tables.Add(Me.tableReport)
        Me.tableSHACT = New SHACTDataTable()
        MyBase.Tables.Add(Me.tableSHACT)
        Me.tableSHDAT = New SHDATDataTable()
        MyBase.Tables.Add(Me.tableSHDAT)
        Me.tableqrySHACT = New qrySHACTDataTable()
        MyBase.Tables.Add(Me.tableqrySHACT)
        Me.tableqryTEMPListRecs = New qryTEMPListRecsDataTable()
        MyBase.Tables.Add(Me.tableqryTEMPListRecs)
        Me.tableSHACC = New SHACCDataTable()
        MyBase.Tables.Add(Me.tableSHACC)
        Me.tableSHUSR = New SHUSRDataTable()
        MyBase.Tables.Add(Me.tableSHUSR)
        Me.tableJCSPH = New JCSPHDataTable()
        MyBase.Tables.Add(Me.tableJCSPH)
        Me.tableGLDept = New GLDeptDataTable()
        MyBase.Tables.Add(Me.tableGLDept)
        Me.tableJCJPH = New JCJPHDataTable()
        MyBase.Tables.Add(Me.tableJCJPH)
        Me.tableJCDrwHeader = New JCDrwHeaderDataTable()
        MyBase.Tables.Add(Me.tableJCDrwHeader)
        Me.tableGLCRTEMP = New GLCRTEMPDataTable()
        MyBase.Tables.Add(Me.tableGLCRTEMP)
        Me.tableJCDrLndr = New JCDrLndrDataTable()
        MyBase.Tables.Add(Me.tableJCDrLndr)
        Me.tableJCDATTEMP = New JCDATTEMPDataTable()
        MyBase.Tables.Add(Me.tableJCDATTEMP)
        Me.tableJCCSTEMP = New JCCSTEMPDataTable()
        MyBase.Tables.Add(Me.tableJCCSTEMP)
        Me.tableApDatInv = New ApDatInvDataTable()
        MyBase.Tables.Add(Me.tableApDatInv)
        Me.tableAPDATTEMP = New APDATTEMPDataTable()
        MyBase.Tables.Add(Me.tableAPDATTEMP)
        Me.tableBRDeposits = New BRDepositsDataTable()
        MyBase.Tables.Add(Me.tableBRDeposits)
        Me.tableJCJTD = New JCJTDDataTable()
        MyBase.Tables.Add(Me.tableJCJTD)
        Me.tableGLVOIDCHKTEMP = New GLVOIDCHKTEMPDataTable()
        MyBase.Tables.Add(Me.tableGLVOIDCHKTEMP)
        Me.tableGLVOIDINVTEMP = New GLVOIDINVTEMPDataTable()
        MyBase.Tables.Add(Me.tableGLVOIDINVTEMP)
        Me.tableJCDrwDetail = New JCDrwDetailDataTable()
        MyBase.Tables.Add(Me.tableJCDrwDetail)
        Me.tableJCDrwTemplate = New JCDrwTemplateDataTable()
        MyBase.Tables.Add(Me.tableJCDrwTemplate)
        Me.tableqrySHACTRpt = New qrySHACTRptDataTable()
        MyBase.Tables.Add(Me.tableqrySHACTRpt)
        Me.tableArBillCod = New ArBillCodDataTable()
        MyBase.Tables.Add(Me.tableArBillCod)
        Me.tableArCus = New ArCusDataTable()
        MyBase.Tables.Add(Me.tableArCus)
        Me.tableArInvMaster = New ArInvMasterDataTable()
        MyBase.Tables.Add(Me.tableArInvMaster)
        Me.tableArTerm = New ArTermDataTable()
        MyBase.Tables.Add(Me.tableArTerm)
        Me.tableARDAT = New ARDATDataTable()
        MyBase.Tables.Add(Me.tableARDAT)
        Me.tableAREntryTemp = New AREntryTempDataTable()
        MyBase.Tables.Add(Me.tableAREntryTemp)
        Me.tableAREntry = New AREntryDataTable()
        MyBase.Tables.Add(Me.tableAREntry)
        Me.tableARJCJTD = New ARJCJTDDataTable()
        MyBase.Tables.Add(Me.tableARJCJTD)
        Me.relationAPVEN_JCJTD = New Global.System.Data.DataRelation("APVEN_JCJTD", New Global.System.Data.DataColumn() {Me.tableAPVEN.VenNoColumn}, New Global.System.Data.DataColumn() {Me.tableJCJTD.DatVnNoColumn}, false)
        Me.Relations.Add(Me.relationAPVEN_JCJTD)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize_000DBVersion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAP1099Ven() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAPCHK() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAPCHKREG() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAPFRQ() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAPREC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAPRECPAY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAPREGTEMP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAPTRM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAPVEN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAPWCL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeArCountytax() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeArStateTax() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCashReqTmp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCODAT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGLDAT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGLDATTEMP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGLSOR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJCDES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJCPRJ() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJCTemp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeReport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSHACT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSHDAT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqrySHACT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqryTEMPListRecs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSHACC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSHUSR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJCSPH() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGLDept() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJCJPH() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJCDrwHeader() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGLCRTEMP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJCDrLndr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJCDATTEMP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJCCSTEMP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeApDatInv() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAPDATTEMP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBRDeposits() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJCJTD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGLVOIDCHKTEMP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGLVOIDINVTEMP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJCDrwDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJCDrwTemplate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqrySHACTRpt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeArBillCod() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeArCus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeArInvMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeArTerm() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeARDAT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAREntryTemp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAREntry() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeARJCJTD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As CometDatabaseDataSet = New CometDatabaseDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _000DBVersionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnVersionNo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "000DBVersion"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event _000DBVersionRowChanging As _000DBVersionRowChangeEventHandler
        
        Public Event _000DBVersionRowChanged As _000DBVersionRowChangeEventHandler
        
        Public Event _000DBVersionRowDeleting As _000DBVersionRowChangeEventHandler
        
        Public Event _000DBVersionRowDeleted As _000DBVersionRowChangeEventHandler
        
    End Class
    
End Class
