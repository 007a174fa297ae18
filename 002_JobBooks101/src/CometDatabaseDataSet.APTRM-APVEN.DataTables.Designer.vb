Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class APTRMDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            attribute2.FixedValue = "APTRMDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class APVENDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnVenSelect As Global.System.Data.DataColumn
        
        Private columnVenNo As Global.System.Data.DataColumn
        
        Private columnVenName As Global.System.Data.DataColumn
        
        Private columnVenAdd1 As Global.System.Data.DataColumn
        
        Private columnVenAdd2 As Global.System.Data.DataColumn
        
        Private columnVenAdd3 As Global.System.Data.DataColumn
        
        Private columnVenCity As Global.System.Data.DataColumn
        
        Private columnVenSt As Global.System.Data.DataColumn
        
        Private columnVenZip As Global.System.Data.DataColumn
        
        Private columnVenType As Global.System.Data.DataColumn
        
        Private columnVenCont1 As Global.System.Data.DataColumn
        
        Private columnVenPhNo1 As Global.System.Data.DataColumn
        
        Private columnVenCont2 As Global.System.Data.DataColumn
        
        Private columnVenPhNo2 As Global.System.Data.DataColumn
        
        Private columnVenSoc As Global.System.Data.DataColumn
        
        Private columnVenFax As Global.System.Data.DataColumn
        
        Private columnVenPagr As Global.System.Data.DataColumn
        
        Private columnVenMobl As Global.System.Data.DataColumn
        
        Private columnVenEMal As Global.System.Data.DataColumn
        
        Private columnVenWeb As Global.System.Data.DataColumn
        
        Private columnVenTerm As Global.System.Data.DataColumn
        
        Private columnVenGlNo As Global.System.Data.DataColumn
        
        Private columnVenLRat As Global.System.Data.DataColumn
        
        Private columnVenGlCo As Global.System.Data.DataColumn
        
        Private columnVenPNo As Global.System.Data.DataColumn
        
        Private columnVenWhold As Global.System.Data.DataColumn
        
        Private columnVenCompIns As Global.System.Data.DataColumn
        
        Private columnVenClass As Global.System.Data.DataColumn
        
        Private columnVenPoNo As Global.System.Data.DataColumn
        
        Private columnVenInsCo As Global.System.Data.DataColumn
        
        Private columnVenEfd As Global.System.Data.DataColumn
        
        Private columnVenExp As Global.System.Data.DataColumn
        
        Private columnVenFd As Global.System.Data.DataColumn
        
        Private columnVenXD As Global.System.Data.DataColumn
        
        Private columnVenP1099 As Global.System.Data.DataColumn
        
        Private _columnVenRet_ As Global.System.Data.DataColumn
        
        Private columnVenFNum As Global.System.Data.DataColumn
        
        Private columnVenFNam As Global.System.Data.DataColumn
        
        Private columnVenComt As Global.System.Data.DataColumn
        
        Private columnVenLabMTD As Global.System.Data.DataColumn
        
        Private columnVenWithMTD As Global.System.Data.DataColumn
        
        Private columnVenWithYTD As Global.System.Data.DataColumn
        
        Private columnVenLabYTD As Global.System.Data.DataColumn
        
        Private columnVenPurYTD As Global.System.Data.DataColumn
        
        Private columnVenShipVia As Global.System.Data.DataColumn
        
        Private columnVenShipIns As Global.System.Data.DataColumn
        
        Private columnVenTaxRate As Global.System.Data.DataColumn
        
        Private columnVenReqPrnPO As Global.System.Data.DataColumn
        
        Private columnVenReqLineWav As Global.System.Data.DataColumn
        
        Private columnVenIntComt As Global.System.Data.DataColumn
        
        Private columnVenPOComt As Global.System.Data.DataColumn
        
        Private columnVenNextel As Global.System.Data.DataColumn
        
        Private columnVenMemo2 As Global.System.Data.DataColumn
        
        Private columnVenGLWHold As Global.System.Data.DataColumn
        
        Private columnVenGLWithMTD As Global.System.Data.DataColumn
        
        Private columnVenGLWithYTD As Global.System.Data.DataColumn
        
        Private columnVenGLLabMTD As Global.System.Data.DataColumn
        
        Private columnVenGLLabYTD As Global.System.Data.DataColumn
        
        Private columnVenAPRetainage As Global.System.Data.DataColumn
        
        Private columnVenAPRetnPcnt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "APVEN"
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
        Public ReadOnly Property VenSelectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenSelect
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenAdd1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenAdd1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenAdd2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenAdd2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenAdd3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenAdd3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenStColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenSt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenCont1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenCont1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenPhNo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenPhNo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenCont2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenCont2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenPhNo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenPhNo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenSocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenSoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenPagrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenPagr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenMoblColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenMobl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenEMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenEMal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenWebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenWeb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenTermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenTerm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenGlNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenGlNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenLRatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenLRat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenGlCoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenGlCo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenPNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenPNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenWholdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenWhold
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenCompInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenCompIns
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenPoNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenPoNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenInsCoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenInsCo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenEfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenEfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenExpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenExp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenFdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenFd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenXDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenXD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenP1099Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenP1099
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _VenRet_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnVenRet_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenFNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenFNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenFNamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenFNam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenComtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenComt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenLabMTDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenLabMTD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenWithMTDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenWithMTD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenWithYTDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenWithYTD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenLabYTDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenLabYTD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenPurYTDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenPurYTD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenShipViaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenShipVia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenShipInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenShipIns
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenTaxRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenTaxRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenReqPrnPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenReqPrnPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenReqLineWavColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenReqLineWav
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenIntComtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenIntComt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenPOComtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenPOComt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenNextelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenNextel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenMemo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenMemo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenGLWHoldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenGLWHold
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenGLWithMTDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenGLWithMTD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenGLWithYTDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenGLWithYTD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenGLLabMTDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenGLLabMTD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenGLLabYTDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenGLLabYTD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenAPRetainageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenAPRetainage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenAPRetnPcntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenAPRetnPcnt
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As APVENRow
            Get
                Return CType(Me.Rows(index),APVENRow)
            End Get
        End Property
        
        Public Event APVENRowChanging As APVENRowChangeEventHandler
        
        Public Event APVENRowChanged As APVENRowChangeEventHandler
        
        Public Event APVENRowDeleting As APVENRowChangeEventHandler
        
        Public Event APVENRowDeleted As APVENRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAPVENRow(ByVal row As APVENRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAPVENRow( _
                    ByVal VenSelect As Boolean,  _
                    ByVal VenNo As Short,  _
                    ByVal VenName As String,  _
                    ByVal VenAdd1 As String,  _
                    ByVal VenAdd2 As String,  _
                    ByVal VenAdd3 As String,  _
                    ByVal VenCity As String,  _
                    ByVal VenSt As String,  _
                    ByVal VenZip As String,  _
                    ByVal VenType As String,  _
                    ByVal VenCont1 As String,  _
                    ByVal VenPhNo1 As String,  _
                    ByVal VenCont2 As String,  _
                    ByVal VenPhNo2 As String,  _
                    ByVal VenSoc As String,  _
                    ByVal VenFax As String,  _
                    ByVal VenPagr As String,  _
                    ByVal VenMobl As String,  _
                    ByVal VenEMal As String,  _
                    ByVal VenWeb As String,  _
                    ByVal VenTerm As Byte,  _
                    ByVal VenGlNo As String,  _
                    ByVal VenLRat As Double,  _
                    ByVal VenGlCo As String,  _
                    ByVal VenPNo As String,  _
                    ByVal VenWhold As Boolean,  _
                    ByVal VenCompIns As String,  _
                    ByVal VenClass As Byte,  _
                    ByVal VenPoNo As String,  _
                    ByVal VenInsCo As String,  _
                    ByVal VenEfd As Date,  _
                    ByVal VenExp As Date,  _
                    ByVal VenFd As Date,  _
                    ByVal VenXD As Date,  _
                    ByVal VenP1099 As Boolean,  _
                    ByVal _VenRet_ As Double,  _
                    ByVal VenFNum As String,  _
                    ByVal VenFNam As String,  _
                    ByVal VenComt As String,  _
                    ByVal VenLabMTD As Decimal,  _
                    ByVal VenWithMTD As Decimal,  _
                    ByVal VenWithYTD As Decimal,  _
                    ByVal VenLabYTD As Decimal,  _
                    ByVal VenPurYTD As Decimal,  _
                    ByVal VenShipVia As String,  _
                    ByVal VenShipIns As String,  _
                    ByVal VenTaxRate As Double,  _
                    ByVal VenReqPrnPO As Boolean,  _
                    ByVal VenReqLineWav As Boolean,  _
                    ByVal VenIntComt As String,  _
                    ByVal VenPOComt As String,  _
                    ByVal VenNextel As String,  _
                    ByVal VenMemo2 As String,  _
                    ByVal VenGLWHold As Boolean,  _
                    ByVal VenGLWithMTD As Decimal,  _
                    ByVal VenGLWithYTD As Decimal,  _
                    ByVal VenGLLabMTD As Decimal,  _
                    ByVal VenGLLabYTD As Decimal,  _
                    ByVal VenAPRetainage As Boolean,  _
                    ByVal VenAPRetnPcnt As Single) As APVENRow
            Dim rowAPVENRow As APVENRow = CType(Me.NewRow,APVENRow)
            Dim columnValuesArray() As Object = New Object() {VenSelect, VenNo, VenName, VenAdd1, VenAdd2, VenAdd3, VenCity, VenSt, VenZip, VenType, VenCont1, VenPhNo1, VenCont2, VenPhNo2, VenSoc, VenFax, VenPagr, VenMobl, VenEMal, VenWeb, VenTerm, VenGlNo, VenLRat, VenGlCo, VenPNo, VenWhold, VenCompIns, VenClass, VenPoNo, VenInsCo, VenEfd, VenExp, VenFd, VenXD, VenP1099, _VenRet_, VenFNum, VenFNam, VenComt, VenLabMTD, VenWithMTD, VenWithYTD, VenLabYTD, VenPurYTD, VenShipVia, VenShipIns, VenTaxRate, VenReqPrnPO, VenReqLineWav, VenIntComt, VenPOComt, VenNextel, VenMemo2, VenGLWHold, VenGLWithMTD, VenGLWithYTD, VenGLLabMTD, VenGLLabYTD, VenAPRetainage, VenAPRetnPcnt}
            rowAPVENRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAPVENRow)
            Return rowAPVENRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByVenNo(ByVal VenNo As Short) As APVENRow
            Return CType(Me.Rows.Find(New Object() {VenNo}),APVENRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As APVENDataTable = CType(MyBase.Clone,APVENDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New APVENDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnVenSelect = MyBase.Columns("VenSelect")
            Me.columnVenNo = MyBase.Columns("VenNo")
            Me.columnVenName = MyBase.Columns("VenName")
            Me.columnVenAdd1 = MyBase.Columns("VenAdd1")
            Me.columnVenAdd2 = MyBase.Columns("VenAdd2")
            Me.columnVenAdd3 = MyBase.Columns("VenAdd3")
            Me.columnVenCity = MyBase.Columns("VenCity")
            Me.columnVenSt = MyBase.Columns("VenSt")
            Me.columnVenZip = MyBase.Columns("VenZip")
            Me.columnVenType = MyBase.Columns("VenType")
            Me.columnVenCont1 = MyBase.Columns("VenCont1")
            Me.columnVenPhNo1 = MyBase.Columns("VenPhNo1")
            Me.columnVenCont2 = MyBase.Columns("VenCont2")
            Me.columnVenPhNo2 = MyBase.Columns("VenPhNo2")
            Me.columnVenSoc = MyBase.Columns("VenSoc")
            Me.columnVenFax = MyBase.Columns("VenFax")
            Me.columnVenPagr = MyBase.Columns("VenPagr")
            Me.columnVenMobl = MyBase.Columns("VenMobl")
            Me.columnVenEMal = MyBase.Columns("VenEMal")
            Me.columnVenWeb = MyBase.Columns("VenWeb")
            Me.columnVenTerm = MyBase.Columns("VenTerm")
            Me.columnVenGlNo = MyBase.Columns("VenGlNo")
            Me.columnVenLRat = MyBase.Columns("VenLRat")
            Me.columnVenGlCo = MyBase.Columns("VenGlCo")
            Me.columnVenPNo = MyBase.Columns("VenPNo")
            Me.columnVenWhold = MyBase.Columns("VenWhold")
            Me.columnVenCompIns = MyBase.Columns("VenCompIns")
            Me.columnVenClass = MyBase.Columns("VenClass")
            Me.columnVenPoNo = MyBase.Columns("VenPoNo")
            Me.columnVenInsCo = MyBase.Columns("VenInsCo")
            Me.columnVenEfd = MyBase.Columns("VenEfd")
            Me.columnVenExp = MyBase.Columns("VenExp")
            Me.columnVenFd = MyBase.Columns("VenFd")
            Me.columnVenXD = MyBase.Columns("VenXD")
            Me.columnVenP1099 = MyBase.Columns("VenP1099")
            Me._columnVenRet_ = MyBase.Columns("VenRet%")
            Me.columnVenFNum = MyBase.Columns("VenFNum")
            Me.columnVenFNam = MyBase.Columns("VenFNam")
            Me.columnVenComt = MyBase.Columns("VenComt")
            Me.columnVenLabMTD = MyBase.Columns("VenLabMTD")
            Me.columnVenWithMTD = MyBase.Columns("VenWithMTD")
            Me.columnVenWithYTD = MyBase.Columns("VenWithYTD")
            Me.columnVenLabYTD = MyBase.Columns("VenLabYTD")
            Me.columnVenPurYTD = MyBase.Columns("VenPurYTD")
            Me.columnVenShipVia = MyBase.Columns("VenShipVia")
            Me.columnVenShipIns = MyBase.Columns("VenShipIns")
            Me.columnVenTaxRate = MyBase.Columns("VenTaxRate")
            Me.columnVenReqPrnPO = MyBase.Columns("VenReqPrnPO")
            Me.columnVenReqLineWav = MyBase.Columns("VenReqLineWav")
            Me.columnVenIntComt = MyBase.Columns("VenIntComt")
            Me.columnVenPOComt = MyBase.Columns("VenPOComt")
            Me.columnVenNextel = MyBase.Columns("VenNextel")
            Me.columnVenMemo2 = MyBase.Columns("VenMemo2")
            Me.columnVenGLWHold = MyBase.Columns("VenGLWHold")
            Me.columnVenGLWithMTD = MyBase.Columns("VenGLWithMTD")
            Me.columnVenGLWithYTD = MyBase.Columns("VenGLWithYTD")
            Me.columnVenGLLabMTD = MyBase.Columns("VenGLLabMTD")
            Me.columnVenGLLabYTD = MyBase.Columns("VenGLLabYTD")
            Me.columnVenAPRetainage = MyBase.Columns("VenAPRetainage")
            Me.columnVenAPRetnPcnt = MyBase.Columns("VenAPRetnPcnt")
        End Sub
        
    End Class
    
End Class
