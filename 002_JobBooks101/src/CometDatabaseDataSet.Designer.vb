'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CometDatabaseDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Private table000DBVersion As _000DBVersionDataTable
    
    Private tableAP1099Ven As AP1099VenDataTable
    
    Private tableAPCHK As APCHKDataTable
    
    Private tableAPCHKREG As APCHKREGDataTable
    
    Private tableAPFRQ As APFRQDataTable
    
    Private tableAPREC As APRECDataTable
    
    Private tableAPRECPAY As APRECPAYDataTable
    
    Private tableAPREGTEMP As APREGTEMPDataTable
    
    Private tableAPTRM As APTRMDataTable
    
    Private tableAPVEN As APVENDataTable
    
    Private tableAPWCL As APWCLDataTable
    
    Private tableArCountytax As ArCountytaxDataTable
    
    Private tableArStateTax As ArStateTaxDataTable
    
    Private tableCashReqTmp As CashReqTmpDataTable
    
    Private tableCODAT As CODATDataTable
    
    Private tableGLDAT As GLDATDataTable
    
    Private tableGLDATTEMP As GLDATTEMPDataTable
    
    Private tableGLSOR As GLSORDataTable
    
    Private tableJCDES As JCDESDataTable
    
    Private tableJCPRJ As JCPRJDataTable
    
    Private tableJCTemp As JCTempDataTable
    
    Private tableReport As ReportDataTable
    
    Private tableSHACT As SHACTDataTable
    
    Private tableSHDAT As SHDATDataTable
    
    Private tableqrySHACT As qrySHACTDataTable
    
    Private tableqryTEMPListRecs As qryTEMPListRecsDataTable
    
    Private tableSHACC As SHACCDataTable
    
    Private tableSHUSR As SHUSRDataTable
    
    Private tableJCSPH As JCSPHDataTable
    
    Private tableGLDept As GLDeptDataTable
    
    Private tableJCJPH As JCJPHDataTable
    
    Private tableJCDrwHeader As JCDrwHeaderDataTable
    
    Private tableGLCRTEMP As GLCRTEMPDataTable
    
    Private tableJCDrLndr As JCDrLndrDataTable
    
    Private tableJCDATTEMP As JCDATTEMPDataTable
    
    Private tableJCCSTEMP As JCCSTEMPDataTable
    
    Private tableApDatInv As ApDatInvDataTable
    
    Private tableAPDATTEMP As APDATTEMPDataTable
    
    Private tableBRDeposits As BRDepositsDataTable
    
    Private tableJCJTD As JCJTDDataTable
    
    Private tableGLVOIDCHKTEMP As GLVOIDCHKTEMPDataTable
    
    Private tableGLVOIDINVTEMP As GLVOIDINVTEMPDataTable
    
    Private tableJCDrwDetail As JCDrwDetailDataTable
    
    Private tableJCDrwTemplate As JCDrwTemplateDataTable
    
    Private tableqrySHACTRpt As qrySHACTRptDataTable
    
    Private tableArBillCod As ArBillCodDataTable
    
    Private tableArCus As ArCusDataTable
    
    Private tableArInvMaster As ArInvMasterDataTable
    
    Private tableArTerm As ArTermDataTable
    
    Private tableARDAT As ARDATDataTable
    
    Private tableAREntryTemp As AREntryTempDataTable
    
    Private tableAREntry As AREntryDataTable
    
    Private tableARJCJTD As ARJCJTDDataTable
    
    Private relationAPVEN_JCJTD As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            Dim dsSchemaReader As Global.System.Xml.XmlTextReader = New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema))
            dsSchemaReader.XmlResolver = Nothing
            ds.ReadXmlSchema(dsSchemaReader)
            If (Not (ds.Tables("000DBVersion")) Is Nothing) Then
                MyBase.Tables.Add(New _000DBVersionDataTable(ds.Tables("000DBVersion")))
            End If
            If (Not (ds.Tables("AP1099Ven")) Is Nothing) Then
                MyBase.Tables.Add(New AP1099VenDataTable(ds.Tables("AP1099Ven")))
            End If
            If (Not (ds.Tables("APCHK")) Is Nothing) Then
                MyBase.Tables.Add(New APCHKDataTable(ds.Tables("APCHK")))
            End If
            If (Not (ds.Tables("APCHKREG")) Is Nothing) Then
                MyBase.Tables.Add(New APCHKREGDataTable(ds.Tables("APCHKREG")))
            End If
            If (Not (ds.Tables("APFRQ")) Is Nothing) Then
                MyBase.Tables.Add(New APFRQDataTable(ds.Tables("APFRQ")))
            End If
            If (Not (ds.Tables("APREC")) Is Nothing) Then
                MyBase.Tables.Add(New APRECDataTable(ds.Tables("APREC")))
            End If
            If (Not (ds.Tables("APRECPAY")) Is Nothing) Then
                MyBase.Tables.Add(New APRECPAYDataTable(ds.Tables("APRECPAY")))
            End If
            If (Not (ds.Tables("APREGTEMP")) Is Nothing) Then
                MyBase.Tables.Add(New APREGTEMPDataTable(ds.Tables("APREGTEMP")))
            End If
            If (Not (ds.Tables("APTRM")) Is Nothing) Then
                MyBase.Tables.Add(New APTRMDataTable(ds.Tables("APTRM")))
            End If
            If (Not (ds.Tables("APVEN")) Is Nothing) Then
                MyBase.Tables.Add(New APVENDataTable(ds.Tables("APVEN")))
            End If
            If (Not (ds.Tables("APWCL")) Is Nothing) Then
                MyBase.Tables.Add(New APWCLDataTable(ds.Tables("APWCL")))
            End If
            If (Not (ds.Tables("ArCountytax")) Is Nothing) Then
                MyBase.Tables.Add(New ArCountytaxDataTable(ds.Tables("ArCountytax")))
            End If
            If (Not (ds.Tables("ArStateTax")) Is Nothing) Then
                MyBase.Tables.Add(New ArStateTaxDataTable(ds.Tables("ArStateTax")))
            End If
            If (Not (ds.Tables("CashReqTmp")) Is Nothing) Then
                MyBase.Tables.Add(New CashReqTmpDataTable(ds.Tables("CashReqTmp")))
            End If
            If (Not (ds.Tables("CODAT")) Is Nothing) Then
                MyBase.Tables.Add(New CODATDataTable(ds.Tables("CODAT")))
            End If
            If (Not (ds.Tables("GLDAT")) Is Nothing) Then
                MyBase.Tables.Add(New GLDATDataTable(ds.Tables("GLDAT")))
            End If
            If (Not (ds.Tables("GLDATTEMP")) Is Nothing) Then
                MyBase.Tables.Add(New GLDATTEMPDataTable(ds.Tables("GLDATTEMP")))
            End If
            If (Not (ds.Tables("GLSOR")) Is Nothing) Then
                MyBase.Tables.Add(New GLSORDataTable(ds.Tables("GLSOR")))
            End If
            If (Not (ds.Tables("JCDES")) Is Nothing) Then
                MyBase.Tables.Add(New JCDESDataTable(ds.Tables("JCDES")))
            End If
            If (Not (ds.Tables("JCPRJ")) Is Nothing) Then
                MyBase.Tables.Add(New JCPRJDataTable(ds.Tables("JCPRJ")))
            End If
            If (Not (ds.Tables("JCTemp")) Is Nothing) Then
                MyBase.Tables.Add(New JCTempDataTable(ds.Tables("JCTemp")))
            End If
            If (Not (ds.Tables("Report")) Is Nothing) Then
                MyBase.Tables.Add(New ReportDataTable(ds.Tables("Report")))
            End If
            If (Not (ds.Tables("SHACT")) Is Nothing) Then
                MyBase.Tables.Add(New SHACTDataTable(ds.Tables("SHACT")))
            End If
            If (Not (ds.Tables("SHDAT")) Is Nothing) Then
                MyBase.Tables.Add(New SHDATDataTable(ds.Tables("SHDAT")))
            End If
            If (Not (ds.Tables("qrySHACT")) Is Nothing) Then
                MyBase.Tables.Add(New qrySHACTDataTable(ds.Tables("qrySHACT")))
            End If
            If (Not (ds.Tables("qryTEMPListRecs")) Is Nothing) Then
                MyBase.Tables.Add(New qryTEMPListRecsDataTable(ds.Tables("qryTEMPListRecs")))
            End If
            If (Not (ds.Tables("SHACC")) Is Nothing) Then
                MyBase.Tables.Add(New SHACCDataTable(ds.Tables("SHACC")))
            End If
            If (Not (ds.Tables("SHUSR")) Is Nothing) Then
                MyBase.Tables.Add(New SHUSRDataTable(ds.Tables("SHUSR")))
            End If
            If (Not (ds.Tables("JCSPH")) Is Nothing) Then
                MyBase.Tables.Add(New JCSPHDataTable(ds.Tables("JCSPH")))
            End If
            If (Not (ds.Tables("GLDept")) Is Nothing) Then
                MyBase.Tables.Add(New GLDeptDataTable(ds.Tables("GLDept")))
            End If
            If (Not (ds.Tables("JCJPH")) Is Nothing) Then
                MyBase.Tables.Add(New JCJPHDataTable(ds.Tables("JCJPH")))
            End If
            If (Not (ds.Tables("JCDrwHeader")) Is Nothing) Then
                MyBase.Tables.Add(New JCDrwHeaderDataTable(ds.Tables("JCDrwHeader")))
            End If
            If (Not (ds.Tables("GLCRTEMP")) Is Nothing) Then
                MyBase.Tables.Add(New GLCRTEMPDataTable(ds.Tables("GLCRTEMP")))
            End If
            If (Not (ds.Tables("JCDrLndr")) Is Nothing) Then
                MyBase.Tables.Add(New JCDrLndrDataTable(ds.Tables("JCDrLndr")))
            End If
            If (Not (ds.Tables("JCDATTEMP")) Is Nothing) Then
                MyBase.Tables.Add(New JCDATTEMPDataTable(ds.Tables("JCDATTEMP")))
            End If
            If (Not (ds.Tables("JCCSTEMP")) Is Nothing) Then
                MyBase.Tables.Add(New JCCSTEMPDataTable(ds.Tables("JCCSTEMP")))
            End If
            If (Not (ds.Tables("ApDatInv")) Is Nothing) Then
                MyBase.Tables.Add(New ApDatInvDataTable(ds.Tables("ApDatInv")))
            End If
            If (Not (ds.Tables("APDATTEMP")) Is Nothing) Then
                MyBase.Tables.Add(New APDATTEMPDataTable(ds.Tables("APDATTEMP")))
            End If
            If (Not (ds.Tables("BRDeposits")) Is Nothing) Then
                MyBase.Tables.Add(New BRDepositsDataTable(ds.Tables("BRDeposits")))
            End If
            If (Not (ds.Tables("JCJTD")) Is Nothing) Then
                MyBase.Tables.Add(New JCJTDDataTable(ds.Tables("JCJTD")))
            End If
            If (Not (ds.Tables("GLVOIDCHKTEMP")) Is Nothing) Then
                MyBase.Tables.Add(New GLVOIDCHKTEMPDataTable(ds.Tables("GLVOIDCHKTEMP")))
            End If
            If (Not (ds.Tables("GLVOIDINVTEMP")) Is Nothing) Then
                MyBase.Tables.Add(New GLVOIDINVTEMPDataTable(ds.Tables("GLVOIDINVTEMP")))
            End If
            If (Not (ds.Tables("JCDrwDetail")) Is Nothing) Then
                MyBase.Tables.Add(New JCDrwDetailDataTable(ds.Tables("JCDrwDetail")))
            End If
            If (Not (ds.Tables("JCDrwTemplate")) Is Nothing) Then
                MyBase.Tables.Add(New JCDrwTemplateDataTable(ds.Tables("JCDrwTemplate")))
            End If
            If (Not (ds.Tables("qrySHACTRpt")) Is Nothing) Then
                MyBase.Tables.Add(New qrySHACTRptDataTable(ds.Tables("qrySHACTRpt")))
            End If
            If (Not (ds.Tables("ArBillCod")) Is Nothing) Then
                MyBase.Tables.Add(New ArBillCodDataTable(ds.Tables("ArBillCod")))
            End If
            If (Not (ds.Tables("ArCus")) Is Nothing) Then
                MyBase.Tables.Add(New ArCusDataTable(ds.Tables("ArCus")))
            End If
            If (Not (ds.Tables("ArInvMaster")) Is Nothing) Then
                MyBase.Tables.Add(New ArInvMasterDataTable(ds.Tables("ArInvMaster")))
            End If
            If (Not (ds.Tables("ArTerm")) Is Nothing) Then
                MyBase.Tables.Add(New ArTermDataTable(ds.Tables("ArTerm")))
            End If
            If (Not (ds.Tables("ARDAT")) Is Nothing) Then
                MyBase.Tables.Add(New ARDATDataTable(ds.Tables("ARDAT")))
            End If
            If (Not (ds.Tables("AREntryTemp")) Is Nothing) Then
                MyBase.Tables.Add(New AREntryTempDataTable(ds.Tables("AREntryTemp")))
            End If
            If (Not (ds.Tables("AREntry")) Is Nothing) Then
                MyBase.Tables.Add(New AREntryDataTable(ds.Tables("AREntry")))
            End If
            If (Not (ds.Tables("ARJCJTD")) Is Nothing) Then
                MyBase.Tables.Add(New ARJCJTDDataTable(ds.Tables("ARJCJTD")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Dim schemaReader As Global.System.Xml.XmlTextReader = New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema))
            schemaReader.XmlResolver = Nothing
            Me.ReadXmlSchema(schemaReader)
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _000DBVersion() As _000DBVersionDataTable
        Get
            Return Me.table000DBVersion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AP1099Ven() As AP1099VenDataTable
        Get
            Return Me.tableAP1099Ven
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property APCHK() As APCHKDataTable
        Get
            Return Me.tableAPCHK
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property APCHKREG() As APCHKREGDataTable
        Get
            Return Me.tableAPCHKREG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property APFRQ() As APFRQDataTable
        Get
            Return Me.tableAPFRQ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property APREC() As APRECDataTable
        Get
            Return Me.tableAPREC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property APRECPAY() As APRECPAYDataTable
        Get
            Return Me.tableAPRECPAY
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property APREGTEMP() As APREGTEMPDataTable
        Get
            Return Me.tableAPREGTEMP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property APTRM() As APTRMDataTable
        Get
            Return Me.tableAPTRM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property APVEN() As APVENDataTable
        Get
            Return Me.tableAPVEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property APWCL() As APWCLDataTable
        Get
            Return Me.tableAPWCL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ArCountytax() As ArCountytaxDataTable
        Get
            Return Me.tableArCountytax
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ArStateTax() As ArStateTaxDataTable
        Get
            Return Me.tableArStateTax
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CashReqTmp() As CashReqTmpDataTable
        Get
            Return Me.tableCashReqTmp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CODAT() As CODATDataTable
        Get
            Return Me.tableCODAT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GLDAT() As GLDATDataTable
        Get
            Return Me.tableGLDAT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GLDATTEMP() As GLDATTEMPDataTable
        Get
            Return Me.tableGLDATTEMP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GLSOR() As GLSORDataTable
        Get
            Return Me.tableGLSOR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property JCDES() As JCDESDataTable
        Get
            Return Me.tableJCDES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property JCPRJ() As JCPRJDataTable
        Get
            Return Me.tableJCPRJ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property JCTemp() As JCTempDataTable
        Get
            Return Me.tableJCTemp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Report() As ReportDataTable
        Get
            Return Me.tableReport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SHACT() As SHACTDataTable
        Get
            Return Me.tableSHACT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SHDAT() As SHDATDataTable
        Get
            Return Me.tableSHDAT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qrySHACT() As qrySHACTDataTable
        Get
            Return Me.tableqrySHACT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryTEMPListRecs() As qryTEMPListRecsDataTable
        Get
            Return Me.tableqryTEMPListRecs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SHACC() As SHACCDataTable
        Get
            Return Me.tableSHACC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SHUSR() As SHUSRDataTable
        Get
            Return Me.tableSHUSR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property JCSPH() As JCSPHDataTable
        Get
            Return Me.tableJCSPH
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GLDept() As GLDeptDataTable
        Get
            Return Me.tableGLDept
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property JCJPH() As JCJPHDataTable
        Get
            Return Me.tableJCJPH
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property JCDrwHeader() As JCDrwHeaderDataTable
        Get
            Return Me.tableJCDrwHeader
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GLCRTEMP() As GLCRTEMPDataTable
        Get
            Return Me.tableGLCRTEMP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property JCDrLndr() As JCDrLndrDataTable
        Get
            Return Me.tableJCDrLndr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property JCDATTEMP() As JCDATTEMPDataTable
        Get
            Return Me.tableJCDATTEMP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property JCCSTEMP() As JCCSTEMPDataTable
        Get
            Return Me.tableJCCSTEMP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ApDatInv() As ApDatInvDataTable
        Get
            Return Me.tableApDatInv
        End Get
    End Property
    
End Class
