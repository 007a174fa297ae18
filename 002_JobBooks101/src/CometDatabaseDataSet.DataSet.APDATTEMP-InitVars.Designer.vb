Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property APDATTEMP() As APDATTEMPDataTable
        Get
            Return Me.tableAPDATTEMP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BRDeposits() As BRDepositsDataTable
        Get
            Return Me.tableBRDeposits
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property JCJTD() As JCJTDDataTable
        Get
            Return Me.tableJCJTD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GLVOIDCHKTEMP() As GLVOIDCHKTEMPDataTable
        Get
            Return Me.tableGLVOIDCHKTEMP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GLVOIDINVTEMP() As GLVOIDINVTEMPDataTable
        Get
            Return Me.tableGLVOIDINVTEMP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property JCDrwDetail() As JCDrwDetailDataTable
        Get
            Return Me.tableJCDrwDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property JCDrwTemplate() As JCDrwTemplateDataTable
        Get
            Return Me.tableJCDrwTemplate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qrySHACTRpt() As qrySHACTRptDataTable
        Get
            Return Me.tableqrySHACTRpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ArBillCod() As ArBillCodDataTable
        Get
            Return Me.tableArBillCod
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ArCus() As ArCusDataTable
        Get
            Return Me.tableArCus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ArInvMaster() As ArInvMasterDataTable
        Get
            Return Me.tableArInvMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ArTerm() As ArTermDataTable
        Get
            Return Me.tableArTerm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ARDAT() As ARDATDataTable
        Get
            Return Me.tableARDAT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AREntryTemp() As AREntryTempDataTable
        Get
            Return Me.tableAREntryTemp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AREntry() As AREntryDataTable
        Get
            Return Me.tableAREntry
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(False),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ARJCJTD() As ARJCJTDDataTable
        Get
            Return Me.tableARJCJTD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(True),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CometDatabaseDataSet = CType(MyBase.Clone,CometDatabaseDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
