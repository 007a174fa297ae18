Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArBillCodDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnBillCodNo = New Global.System.Data.DataColumn("BillCodNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillCodNo)
            Me.columnBillCodDesc = New Global.System.Data.DataColumn("BillCodDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillCodDesc)
            Me.columnBillCodPrice = New Global.System.Data.DataColumn("BillCodPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillCodPrice)
            Me.columnBillCodClass = New Global.System.Data.DataColumn("BillCodClass", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillCodClass)
            Me.columnBillCodMtdAmt = New Global.System.Data.DataColumn("BillCodMtdAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillCodMtdAmt)
            Me.columnBillCodYtdAmt = New Global.System.Data.DataColumn("BillCodYtdAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillCodYtdAmt)
            Me.columnBillCodPostAcc = New Global.System.Data.DataColumn("BillCodPostAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillCodPostAcc)
            Me.columnBillCodOffsetAct = New Global.System.Data.DataColumn("BillCodOffsetAct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillCodOffsetAct)
            Me.columnBillCodTaxble = New Global.System.Data.DataColumn("BillCodTaxble", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillCodTaxble)
            Me.columnBillCodCostPlus = New Global.System.Data.DataColumn("BillCodCostPlus", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillCodCostPlus)
            Me.columnBillCodRevByJob = New Global.System.Data.DataColumn("BillCodRevByJob", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillCodRevByJob)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBillCodNo}, true))
            Me.columnBillCodNo.AllowDBNull = false
            Me.columnBillCodNo.Unique = true
            Me.columnBillCodDesc.MaxLength = 40
            Me.columnBillCodPostAcc.MaxLength = 13
            Me.columnBillCodOffsetAct.MaxLength = 13
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewArBillCodRow() As ArBillCodRow
            Return CType(Me.NewRow,ArBillCodRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ArBillCodRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ArBillCodRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ArBillCodRowChangedEvent) Is Nothing) Then
                RaiseEvent ArBillCodRowChanged(Me, New ArBillCodRowChangeEvent(CType(e.Row,ArBillCodRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ArBillCodRowChangingEvent) Is Nothing) Then
                RaiseEvent ArBillCodRowChanging(Me, New ArBillCodRowChangeEvent(CType(e.Row,ArBillCodRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ArBillCodRowDeletedEvent) Is Nothing) Then
                RaiseEvent ArBillCodRowDeleted(Me, New ArBillCodRowChangeEvent(CType(e.Row,ArBillCodRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ArBillCodRowDeletingEvent) Is Nothing) Then
                RaiseEvent ArBillCodRowDeleting(Me, New ArBillCodRowChangeEvent(CType(e.Row,ArBillCodRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveArBillCodRow(ByVal row As ArBillCodRow)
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
            attribute2.FixedValue = "ArBillCodDataTable"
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
    Partial Public Class ArCusDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCusNo As Global.System.Data.DataColumn
        
        Private columnCusName As Global.System.Data.DataColumn
        
        Private columnCusAdd1 As Global.System.Data.DataColumn
        
        Private columnCusAdd2 As Global.System.Data.DataColumn
        
        Private columnCusAdd3 As Global.System.Data.DataColumn
        
        Private columnCusCity As Global.System.Data.DataColumn
        
        Private columnCusState As Global.System.Data.DataColumn
        
        Private columnCusZip As Global.System.Data.DataColumn
        
        Private columnCusPhNo1 As Global.System.Data.DataColumn
        
        Private columnCusPhNo2 As Global.System.Data.DataColumn
        
        Private columnCusDate As Global.System.Data.DataColumn
        
        Private columnCusLmt As Global.System.Data.DataColumn
        
        Private columnCusType As Global.System.Data.DataColumn
        
        Private columnCusMgr As Global.System.Data.DataColumn
        
        Private columnCusProj As Global.System.Data.DataColumn
        
        Private columnCusJob As Global.System.Data.DataColumn
        
        Private columnCusFax As Global.System.Data.DataColumn
        
        Private columnCusPagr As Global.System.Data.DataColumn
        
        Private columnCusMobl As Global.System.Data.DataColumn
        
        Private columnCusEMal As Global.System.Data.DataColumn
        
        Private columnCusWeb As Global.System.Data.DataColumn
        
        Private columnCusFinChrg As Global.System.Data.DataColumn
        
        Private columnCusRetainage As Global.System.Data.DataColumn
        
        Private columnCusYTDChrg As Global.System.Data.DataColumn
        
        Private columnCus30Days As Global.System.Data.DataColumn
        
        Private columnCus60Days As Global.System.Data.DataColumn
        
        Private columnCus90Days As Global.System.Data.DataColumn
        
        Private columnCusChrges As Global.System.Data.DataColumn
        
        Private columnCusPayment As Global.System.Data.DataColumn
        
        Private columnCusChrgDate As Global.System.Data.DataColumn
        
        Private columnCusPaydate As Global.System.Data.DataColumn
        
        Private columnCusTotal As Global.System.Data.DataColumn
        
        Private columnCusComment As Global.System.Data.DataColumn
        
        Private columnCusShipto As Global.System.Data.DataColumn
        
        Private columnCusShiptoAdd1 As Global.System.Data.DataColumn
        
        Private columnCusShiptoAdd2 As Global.System.Data.DataColumn
        
        Private columnCusShiptoCity As Global.System.Data.DataColumn
        
        Private columnCusShiptoState As Global.System.Data.DataColumn
        
        Private columnCusShiptoZip As Global.System.Data.DataColumn
        
        Private columnCusShiptoPhno1 As Global.System.Data.DataColumn
        
        Private columnCusContname As Global.System.Data.DataColumn
        
        Private columnCusStateTax As Global.System.Data.DataColumn
        
        Private columnCusCnty As Global.System.Data.DataColumn
        
        Private columnCusSlsE As Global.System.Data.DataColumn
        
        Private columnCusTerms As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ArCus"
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
        Public ReadOnly Property CusNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusAdd1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusAdd1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusAdd2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusAdd2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusAdd3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusAdd3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusPhNo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusPhNo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusPhNo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusPhNo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusLmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusLmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusMgrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusMgr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusProjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusProj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusJobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusJob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusPagrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusPagr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusMoblColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusMobl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusEMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusEMal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusWebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusWeb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusFinChrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusFinChrg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusRetainageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusRetainage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusYTDChrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusYTDChrg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cus30DaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCus30Days
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cus60DaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCus60Days
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cus90DaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCus90Days
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusChrgesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusChrges
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusPaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusPayment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusChrgDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusChrgDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusPaydateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusPaydate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusCommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusComment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusShiptoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusShipto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusShiptoAdd1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusShiptoAdd1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusShiptoAdd2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusShiptoAdd2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusShiptoCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusShiptoCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusShiptoStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusShiptoState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusShiptoZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusShiptoZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusShiptoPhno1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusShiptoPhno1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusContnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusContname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusStateTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusStateTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusCntyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusCnty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusSlsEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusSlsE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CusTermsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusTerms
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ArCusRow
            Get
                Return CType(Me.Rows(index),ArCusRow)
            End Get
        End Property
        
        Public Event ArCusRowChanging As ArCusRowChangeEventHandler
        
        Public Event ArCusRowChanged As ArCusRowChangeEventHandler
        
        Public Event ArCusRowDeleting As ArCusRowChangeEventHandler
        
        Public Event ArCusRowDeleted As ArCusRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddArCusRow(ByVal row As ArCusRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddArCusRow( _
                    ByVal CusNo As Integer,  _
                    ByVal CusName As String,  _
                    ByVal CusAdd1 As String,  _
                    ByVal CusAdd2 As String,  _
                    ByVal CusAdd3 As String,  _
                    ByVal CusCity As String,  _
                    ByVal CusState As String,  _
                    ByVal CusZip As String,  _
                    ByVal CusPhNo1 As String,  _
                    ByVal CusPhNo2 As String,  _
                    ByVal CusDate As Date,  _
                    ByVal CusLmt As Decimal,  _
                    ByVal CusType As Short,  _
                    ByVal CusMgr As String,  _
                    ByVal CusProj As Byte,  _
                    ByVal CusJob As Integer,  _
                    ByVal CusFax As String,  _
                    ByVal CusPagr As String,  _
                    ByVal CusMobl As String,  _
                    ByVal CusEMal As String,  _
                    ByVal CusWeb As String,  _
                    ByVal CusFinChrg As Decimal,  _
                    ByVal CusRetainage As Decimal,  _
                    ByVal CusYTDChrg As Decimal,  _
                    ByVal Cus30Days As Decimal,  _
                    ByVal Cus60Days As Decimal,  _
                    ByVal Cus90Days As Decimal,  _
                    ByVal CusChrges As Decimal,  _
                    ByVal CusPayment As Decimal,  _
                    ByVal CusChrgDate As Date,  _
                    ByVal CusPaydate As Date,  _
                    ByVal CusTotal As Decimal,  _
                    ByVal CusComment As String,  _
                    ByVal CusShipto As String,  _
                    ByVal CusShiptoAdd1 As String,  _
                    ByVal CusShiptoAdd2 As String,  _
                    ByVal CusShiptoCity As String,  _
                    ByVal CusShiptoState As String,  _
                    ByVal CusShiptoZip As String,  _
                    ByVal CusShiptoPhno1 As String,  _
                    ByVal CusContname As String,  _
                    ByVal CusStateTax As Short,  _
                    ByVal CusCnty As Short,  _
                    ByVal CusSlsE As String,  _
                    ByVal CusTerms As Byte) As ArCusRow
            Dim rowArCusRow As ArCusRow = CType(Me.NewRow,ArCusRow)
            Dim columnValuesArray() As Object = New Object() {CusNo, CusName, CusAdd1, CusAdd2, CusAdd3, CusCity, CusState, CusZip, CusPhNo1, CusPhNo2, CusDate, CusLmt, CusType, CusMgr, CusProj, CusJob, CusFax, CusPagr, CusMobl, CusEMal, CusWeb, CusFinChrg, CusRetainage, CusYTDChrg, Cus30Days, Cus60Days, Cus90Days, CusChrges, CusPayment, CusChrgDate, CusPaydate, CusTotal, CusComment, CusShipto, CusShiptoAdd1, CusShiptoAdd2, CusShiptoCity, CusShiptoState, CusShiptoZip, CusShiptoPhno1, CusContname, CusStateTax, CusCnty, CusSlsE, CusTerms}
            rowArCusRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArCusRow)
            Return rowArCusRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCusNo(ByVal CusNo As Integer) As ArCusRow
            Return CType(Me.Rows.Find(New Object() {CusNo}),ArCusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ArCusDataTable = CType(MyBase.Clone,ArCusDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArCusDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCusNo = MyBase.Columns("CusNo")
            Me.columnCusName = MyBase.Columns("CusName")
            Me.columnCusAdd1 = MyBase.Columns("CusAdd1")
            Me.columnCusAdd2 = MyBase.Columns("CusAdd2")
            Me.columnCusAdd3 = MyBase.Columns("CusAdd3")
            Me.columnCusCity = MyBase.Columns("CusCity")
            Me.columnCusState = MyBase.Columns("CusState")
            Me.columnCusZip = MyBase.Columns("CusZip")
            Me.columnCusPhNo1 = MyBase.Columns("CusPhNo1")
            Me.columnCusPhNo2 = MyBase.Columns("CusPhNo2")
            Me.columnCusDate = MyBase.Columns("CusDate")
            Me.columnCusLmt = MyBase.Columns("CusLmt")
            Me.columnCusType = MyBase.Columns("CusType")
            Me.columnCusMgr = MyBase.Columns("CusMgr")
            Me.columnCusProj = MyBase.Columns("CusProj")
            Me.columnCusJob = MyBase.Columns("CusJob")
            Me.columnCusFax = MyBase.Columns("CusFax")
            Me.columnCusPagr = MyBase.Columns("CusPagr")
            Me.columnCusMobl = MyBase.Columns("CusMobl")
            Me.columnCusEMal = MyBase.Columns("CusEMal")
            Me.columnCusWeb = MyBase.Columns("CusWeb")
            Me.columnCusFinChrg = MyBase.Columns("CusFinChrg")
            Me.columnCusRetainage = MyBase.Columns("CusRetainage")
            Me.columnCusYTDChrg = MyBase.Columns("CusYTDChrg")
            Me.columnCus30Days = MyBase.Columns("Cus30Days")
            Me.columnCus60Days = MyBase.Columns("Cus60Days")
            Me.columnCus90Days = MyBase.Columns("Cus90Days")
            Me.columnCusChrges = MyBase.Columns("CusChrges")
            Me.columnCusPayment = MyBase.Columns("CusPayment")
            Me.columnCusChrgDate = MyBase.Columns("CusChrgDate")
            Me.columnCusPaydate = MyBase.Columns("CusPaydate")
            Me.columnCusTotal = MyBase.Columns("CusTotal")
            Me.columnCusComment = MyBase.Columns("CusComment")
            Me.columnCusShipto = MyBase.Columns("CusShipto")
            Me.columnCusShiptoAdd1 = MyBase.Columns("CusShiptoAdd1")
            Me.columnCusShiptoAdd2 = MyBase.Columns("CusShiptoAdd2")
            Me.columnCusShiptoCity = MyBase.Columns("CusShiptoCity")
            Me.columnCusShiptoState = MyBase.Columns("CusShiptoState")
            Me.columnCusShiptoZip = MyBase.Columns("CusShiptoZip")
            Me.columnCusShiptoPhno1 = MyBase.Columns("CusShiptoPhno1")
            Me.columnCusContname = MyBase.Columns("CusContname")
            Me.columnCusStateTax = MyBase.Columns("CusStateTax")
            Me.columnCusCnty = MyBase.Columns("CusCnty")
            Me.columnCusSlsE = MyBase.Columns("CusSlsE")
            Me.columnCusTerms = MyBase.Columns("CusTerms")
        End Sub
        
    End Class
    
End Class
