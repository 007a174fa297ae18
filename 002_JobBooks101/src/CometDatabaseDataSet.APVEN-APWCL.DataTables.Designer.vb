Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class APVENDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnVenSelect = New Global.System.Data.DataColumn("VenSelect", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenSelect)
            Me.columnVenNo = New Global.System.Data.DataColumn("VenNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenNo)
            Me.columnVenName = New Global.System.Data.DataColumn("VenName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenName)
            Me.columnVenAdd1 = New Global.System.Data.DataColumn("VenAdd1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenAdd1)
            Me.columnVenAdd2 = New Global.System.Data.DataColumn("VenAdd2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenAdd2)
            Me.columnVenAdd3 = New Global.System.Data.DataColumn("VenAdd3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenAdd3)
            Me.columnVenCity = New Global.System.Data.DataColumn("VenCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenCity)
            Me.columnVenSt = New Global.System.Data.DataColumn("VenSt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenSt)
            Me.columnVenZip = New Global.System.Data.DataColumn("VenZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenZip)
            Me.columnVenType = New Global.System.Data.DataColumn("VenType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenType)
            Me.columnVenCont1 = New Global.System.Data.DataColumn("VenCont1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenCont1)
            Me.columnVenPhNo1 = New Global.System.Data.DataColumn("VenPhNo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenPhNo1)
            Me.columnVenCont2 = New Global.System.Data.DataColumn("VenCont2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenCont2)
            Me.columnVenPhNo2 = New Global.System.Data.DataColumn("VenPhNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenPhNo2)
            Me.columnVenSoc = New Global.System.Data.DataColumn("VenSoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenSoc)
            Me.columnVenFax = New Global.System.Data.DataColumn("VenFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenFax)
            Me.columnVenPagr = New Global.System.Data.DataColumn("VenPagr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenPagr)
            Me.columnVenMobl = New Global.System.Data.DataColumn("VenMobl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenMobl)
            Me.columnVenEMal = New Global.System.Data.DataColumn("VenEMal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenEMal)
            Me.columnVenWeb = New Global.System.Data.DataColumn("VenWeb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenWeb)
            Me.columnVenTerm = New Global.System.Data.DataColumn("VenTerm", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenTerm)
            Me.columnVenGlNo = New Global.System.Data.DataColumn("VenGlNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenGlNo)
            Me.columnVenLRat = New Global.System.Data.DataColumn("VenLRat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenLRat)
            Me.columnVenGlCo = New Global.System.Data.DataColumn("VenGlCo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenGlCo)
            Me.columnVenPNo = New Global.System.Data.DataColumn("VenPNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenPNo)
            Me.columnVenWhold = New Global.System.Data.DataColumn("VenWhold", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenWhold)
            Me.columnVenCompIns = New Global.System.Data.DataColumn("VenCompIns", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenCompIns)
            Me.columnVenClass = New Global.System.Data.DataColumn("VenClass", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenClass)
            Me.columnVenPoNo = New Global.System.Data.DataColumn("VenPoNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenPoNo)
            Me.columnVenInsCo = New Global.System.Data.DataColumn("VenInsCo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenInsCo)
            Me.columnVenEfd = New Global.System.Data.DataColumn("VenEfd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenEfd)
            Me.columnVenExp = New Global.System.Data.DataColumn("VenExp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenExp)
            Me.columnVenFd = New Global.System.Data.DataColumn("VenFd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenFd)
            Me.columnVenXD = New Global.System.Data.DataColumn("VenXD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenXD)
            Me.columnVenP1099 = New Global.System.Data.DataColumn("VenP1099", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenP1099)
            Me._columnVenRet_ = New Global.System.Data.DataColumn("VenRet%", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnVenRet_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnVenRet_")
            Me._columnVenRet_.ExtendedProperties.Add("Generator_UserColumnName", "VenRet%")
            MyBase.Columns.Add(Me._columnVenRet_)
            Me.columnVenFNum = New Global.System.Data.DataColumn("VenFNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenFNum)
            Me.columnVenFNam = New Global.System.Data.DataColumn("VenFNam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenFNam)
            Me.columnVenComt = New Global.System.Data.DataColumn("VenComt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenComt)
            Me.columnVenLabMTD = New Global.System.Data.DataColumn("VenLabMTD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenLabMTD)
            Me.columnVenWithMTD = New Global.System.Data.DataColumn("VenWithMTD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenWithMTD)
            Me.columnVenWithYTD = New Global.System.Data.DataColumn("VenWithYTD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenWithYTD)
            Me.columnVenLabYTD = New Global.System.Data.DataColumn("VenLabYTD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenLabYTD)
            Me.columnVenPurYTD = New Global.System.Data.DataColumn("VenPurYTD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenPurYTD)
            Me.columnVenShipVia = New Global.System.Data.DataColumn("VenShipVia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenShipVia)
            Me.columnVenShipIns = New Global.System.Data.DataColumn("VenShipIns", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenShipIns)
            Me.columnVenTaxRate = New Global.System.Data.DataColumn("VenTaxRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenTaxRate)
            Me.columnVenReqPrnPO = New Global.System.Data.DataColumn("VenReqPrnPO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenReqPrnPO)
            Me.columnVenReqLineWav = New Global.System.Data.DataColumn("VenReqLineWav", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenReqLineWav)
            Me.columnVenIntComt = New Global.System.Data.DataColumn("VenIntComt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenIntComt)
            Me.columnVenPOComt = New Global.System.Data.DataColumn("VenPOComt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenPOComt)
            Me.columnVenNextel = New Global.System.Data.DataColumn("VenNextel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenNextel)
            Me.columnVenMemo2 = New Global.System.Data.DataColumn("VenMemo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenMemo2)
            Me.columnVenGLWHold = New Global.System.Data.DataColumn("VenGLWHold", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenGLWHold)
            Me.columnVenGLWithMTD = New Global.System.Data.DataColumn("VenGLWithMTD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenGLWithMTD)
            Me.columnVenGLWithYTD = New Global.System.Data.DataColumn("VenGLWithYTD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenGLWithYTD)
            Me.columnVenGLLabMTD = New Global.System.Data.DataColumn("VenGLLabMTD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenGLLabMTD)
            Me.columnVenGLLabYTD = New Global.System.Data.DataColumn("VenGLLabYTD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenGLLabYTD)
            Me.columnVenAPRetainage = New Global.System.Data.DataColumn("VenAPRetainage", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenAPRetainage)
            Me.columnVenAPRetnPcnt = New Global.System.Data.DataColumn("VenAPRetnPcnt", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenAPRetnPcnt)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVenNo}, true))
            Me.columnVenNo.AllowDBNull = false
            Me.columnVenNo.Unique = true
            Me.columnVenName.MaxLength = 50
            Me.columnVenAdd1.MaxLength = 40
            Me.columnVenAdd2.MaxLength = 40
            Me.columnVenAdd3.MaxLength = 40
            Me.columnVenCity.MaxLength = 40
            Me.columnVenSt.MaxLength = 4
            Me.columnVenZip.MaxLength = 10
            Me.columnVenType.MaxLength = 1
            Me.columnVenCont1.MaxLength = 30
            Me.columnVenPhNo1.MaxLength = 15
            Me.columnVenCont2.MaxLength = 30
            Me.columnVenPhNo2.MaxLength = 15
            Me.columnVenSoc.MaxLength = 12
            Me.columnVenFax.MaxLength = 15
            Me.columnVenPagr.MaxLength = 15
            Me.columnVenMobl.MaxLength = 15
            Me.columnVenEMal.MaxLength = 50
            Me.columnVenWeb.MaxLength = 50
            Me.columnVenGlNo.MaxLength = 13
            Me.columnVenGlCo.MaxLength = 25
            Me.columnVenPNo.MaxLength = 30
            Me.columnVenCompIns.MaxLength = 50
            Me.columnVenPoNo.MaxLength = 30
            Me.columnVenInsCo.MaxLength = 25
            Me.columnVenFNum.MaxLength = 50
            Me.columnVenFNam.MaxLength = 30
            Me.columnVenComt.MaxLength = 536870910
            Me.columnVenShipVia.MaxLength = 25
            Me.columnVenShipIns.MaxLength = 50
            Me.columnVenIntComt.MaxLength = 536870910
            Me.columnVenPOComt.MaxLength = 536870910
            Me.columnVenNextel.MaxLength = 30
            Me.columnVenMemo2.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAPVENRow() As APVENRow
            Return CType(Me.NewRow,APVENRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New APVENRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(APVENRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.APVENRowChangedEvent) Is Nothing) Then
                RaiseEvent APVENRowChanged(Me, New APVENRowChangeEvent(CType(e.Row,APVENRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.APVENRowChangingEvent) Is Nothing) Then
                RaiseEvent APVENRowChanging(Me, New APVENRowChangeEvent(CType(e.Row,APVENRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.APVENRowDeletedEvent) Is Nothing) Then
                RaiseEvent APVENRowDeleted(Me, New APVENRowChangeEvent(CType(e.Row,APVENRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.APVENRowDeletingEvent) Is Nothing) Then
                RaiseEvent APVENRowDeleting(Me, New APVENRowChangeEvent(CType(e.Row,APVENRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAPVENRow(ByVal row As APVENRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CometDatabaseDataSet = New CometDatabaseDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "APVENDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class APWCLDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnWclClas As Global.System.Data.DataColumn
        
        Private columnWclDesc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "APWCL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WclClasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWclClas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WclDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWclDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As APWCLRow
            Get
                Return CType(Me.Rows(index),APWCLRow)
            End Get
        End Property
        
        Public Event APWCLRowChanging As APWCLRowChangeEventHandler
        
        Public Event APWCLRowChanged As APWCLRowChangeEventHandler
        
        Public Event APWCLRowDeleting As APWCLRowChangeEventHandler
        
        Public Event APWCLRowDeleted As APWCLRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAPWCLRow(ByVal row As APWCLRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAPWCLRow(ByVal WclClas As Byte, ByVal WclDesc As String) As APWCLRow
            Dim rowAPWCLRow As APWCLRow = CType(Me.NewRow,APWCLRow)
            Dim columnValuesArray() As Object = New Object() {WclClas, WclDesc}
            rowAPWCLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAPWCLRow)
            Return rowAPWCLRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByWclClas(ByVal WclClas As Byte) As APWCLRow
            Return CType(Me.Rows.Find(New Object() {WclClas}),APWCLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As APWCLDataTable = CType(MyBase.Clone,APWCLDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New APWCLDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnWclClas = MyBase.Columns("WclClas")
            Me.columnWclDesc = MyBase.Columns("WclDesc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnWclClas = New Global.System.Data.DataColumn("WclClas", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWclClas)
            Me.columnWclDesc = New Global.System.Data.DataColumn("WclDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWclDesc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnWclClas}, true))
            Me.columnWclClas.AllowDBNull = false
            Me.columnWclClas.Unique = true
            Me.columnWclDesc.MaxLength = 25
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAPWCLRow() As APWCLRow
            Return CType(Me.NewRow,APWCLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New APWCLRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(APWCLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.APWCLRowChangedEvent) Is Nothing) Then
                RaiseEvent APWCLRowChanged(Me, New APWCLRowChangeEvent(CType(e.Row,APWCLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.APWCLRowChangingEvent) Is Nothing) Then
                RaiseEvent APWCLRowChanging(Me, New APWCLRowChangeEvent(CType(e.Row,APWCLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.APWCLRowDeletedEvent) Is Nothing) Then
                RaiseEvent APWCLRowDeleted(Me, New APWCLRowChangeEvent(CType(e.Row,APWCLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.APWCLRowDeletingEvent) Is Nothing) Then
                RaiseEvent APWCLRowDeleting(Me, New APWCLRowChangeEvent(CType(e.Row,APWCLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAPWCLRow(ByVal row As APWCLRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
