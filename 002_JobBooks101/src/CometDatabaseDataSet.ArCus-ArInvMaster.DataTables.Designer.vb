Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArCusDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCusNo = New Global.System.Data.DataColumn("CusNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusNo)
            Me.columnCusName = New Global.System.Data.DataColumn("CusName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusName)
            Me.columnCusAdd1 = New Global.System.Data.DataColumn("CusAdd1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusAdd1)
            Me.columnCusAdd2 = New Global.System.Data.DataColumn("CusAdd2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusAdd2)
            Me.columnCusAdd3 = New Global.System.Data.DataColumn("CusAdd3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusAdd3)
            Me.columnCusCity = New Global.System.Data.DataColumn("CusCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusCity)
            Me.columnCusState = New Global.System.Data.DataColumn("CusState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusState)
            Me.columnCusZip = New Global.System.Data.DataColumn("CusZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusZip)
            Me.columnCusPhNo1 = New Global.System.Data.DataColumn("CusPhNo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusPhNo1)
            Me.columnCusPhNo2 = New Global.System.Data.DataColumn("CusPhNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusPhNo2)
            Me.columnCusDate = New Global.System.Data.DataColumn("CusDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusDate)
            Me.columnCusLmt = New Global.System.Data.DataColumn("CusLmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusLmt)
            Me.columnCusType = New Global.System.Data.DataColumn("CusType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusType)
            Me.columnCusMgr = New Global.System.Data.DataColumn("CusMgr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusMgr)
            Me.columnCusProj = New Global.System.Data.DataColumn("CusProj", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusProj)
            Me.columnCusJob = New Global.System.Data.DataColumn("CusJob", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusJob)
            Me.columnCusFax = New Global.System.Data.DataColumn("CusFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusFax)
            Me.columnCusPagr = New Global.System.Data.DataColumn("CusPagr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusPagr)
            Me.columnCusMobl = New Global.System.Data.DataColumn("CusMobl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusMobl)
            Me.columnCusEMal = New Global.System.Data.DataColumn("CusEMal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusEMal)
            Me.columnCusWeb = New Global.System.Data.DataColumn("CusWeb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusWeb)
            Me.columnCusFinChrg = New Global.System.Data.DataColumn("CusFinChrg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusFinChrg)
            Me.columnCusRetainage = New Global.System.Data.DataColumn("CusRetainage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusRetainage)
            Me.columnCusYTDChrg = New Global.System.Data.DataColumn("CusYTDChrg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusYTDChrg)
            Me.columnCus30Days = New Global.System.Data.DataColumn("Cus30Days", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCus30Days)
            Me.columnCus60Days = New Global.System.Data.DataColumn("Cus60Days", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCus60Days)
            Me.columnCus90Days = New Global.System.Data.DataColumn("Cus90Days", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCus90Days)
            Me.columnCusChrges = New Global.System.Data.DataColumn("CusChrges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusChrges)
            Me.columnCusPayment = New Global.System.Data.DataColumn("CusPayment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusPayment)
            Me.columnCusChrgDate = New Global.System.Data.DataColumn("CusChrgDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusChrgDate)
            Me.columnCusPaydate = New Global.System.Data.DataColumn("CusPaydate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusPaydate)
            Me.columnCusTotal = New Global.System.Data.DataColumn("CusTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusTotal)
            Me.columnCusComment = New Global.System.Data.DataColumn("CusComment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusComment)
            Me.columnCusShipto = New Global.System.Data.DataColumn("CusShipto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusShipto)
            Me.columnCusShiptoAdd1 = New Global.System.Data.DataColumn("CusShiptoAdd1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusShiptoAdd1)
            Me.columnCusShiptoAdd2 = New Global.System.Data.DataColumn("CusShiptoAdd2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusShiptoAdd2)
            Me.columnCusShiptoCity = New Global.System.Data.DataColumn("CusShiptoCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusShiptoCity)
            Me.columnCusShiptoState = New Global.System.Data.DataColumn("CusShiptoState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusShiptoState)
            Me.columnCusShiptoZip = New Global.System.Data.DataColumn("CusShiptoZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusShiptoZip)
            Me.columnCusShiptoPhno1 = New Global.System.Data.DataColumn("CusShiptoPhno1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusShiptoPhno1)
            Me.columnCusContname = New Global.System.Data.DataColumn("CusContname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusContname)
            Me.columnCusStateTax = New Global.System.Data.DataColumn("CusStateTax", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusStateTax)
            Me.columnCusCnty = New Global.System.Data.DataColumn("CusCnty", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusCnty)
            Me.columnCusSlsE = New Global.System.Data.DataColumn("CusSlsE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusSlsE)
            Me.columnCusTerms = New Global.System.Data.DataColumn("CusTerms", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusTerms)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCusNo}, true))
            Me.columnCusNo.AllowDBNull = false
            Me.columnCusNo.Unique = true
            Me.columnCusName.MaxLength = 30
            Me.columnCusAdd1.MaxLength = 30
            Me.columnCusAdd2.MaxLength = 30
            Me.columnCusAdd3.MaxLength = 30
            Me.columnCusCity.MaxLength = 35
            Me.columnCusState.MaxLength = 4
            Me.columnCusZip.MaxLength = 10
            Me.columnCusPhNo1.MaxLength = 15
            Me.columnCusPhNo2.MaxLength = 15
            Me.columnCusMgr.MaxLength = 50
            Me.columnCusFax.MaxLength = 15
            Me.columnCusPagr.MaxLength = 15
            Me.columnCusMobl.MaxLength = 15
            Me.columnCusEMal.MaxLength = 50
            Me.columnCusWeb.MaxLength = 50
            Me.columnCusComment.MaxLength = 536870910
            Me.columnCusShipto.MaxLength = 30
            Me.columnCusShiptoAdd1.MaxLength = 30
            Me.columnCusShiptoAdd2.MaxLength = 30
            Me.columnCusShiptoCity.MaxLength = 35
            Me.columnCusShiptoState.MaxLength = 4
            Me.columnCusShiptoZip.MaxLength = 10
            Me.columnCusShiptoPhno1.MaxLength = 15
            Me.columnCusContname.MaxLength = 30
            Me.columnCusSlsE.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewArCusRow() As ArCusRow
            Return CType(Me.NewRow,ArCusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ArCusRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ArCusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ArCusRowChangedEvent) Is Nothing) Then
                RaiseEvent ArCusRowChanged(Me, New ArCusRowChangeEvent(CType(e.Row,ArCusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ArCusRowChangingEvent) Is Nothing) Then
                RaiseEvent ArCusRowChanging(Me, New ArCusRowChangeEvent(CType(e.Row,ArCusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ArCusRowDeletedEvent) Is Nothing) Then
                RaiseEvent ArCusRowDeleted(Me, New ArCusRowChangeEvent(CType(e.Row,ArCusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ArCusRowDeletingEvent) Is Nothing) Then
                RaiseEvent ArCusRowDeleting(Me, New ArCusRowChangeEvent(CType(e.Row,ArCusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveArCusRow(ByVal row As ArCusRow)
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
            attribute2.FixedValue = "ArCusDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ArInvMasterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnInvCusNo As Global.System.Data.DataColumn
        
        Private columnInvNo As Global.System.Data.DataColumn
        
        Private columnPrjNo As Global.System.Data.DataColumn
        
        Private columnJobNo As Global.System.Data.DataColumn
        
        Private columnJobInfo As Global.System.Data.DataColumn
        
        Private columnWrkDate As Global.System.Data.DataColumn
        
        Private columnWrkBy As Global.System.Data.DataColumn
        
        Private columnPoOrder As Global.System.Data.DataColumn
        
        Private columnStatetax As Global.System.Data.DataColumn
        
        Private columnCntyTax As Global.System.Data.DataColumn
        
        Private columnInvDate As Global.System.Data.DataColumn
        
        Private columnInvSaleTax As Global.System.Data.DataColumn
        
        Private columnDatPrinted As Global.System.Data.DataColumn
        
        Private columnDatPost As Global.System.Data.DataColumn
        
        Private columnDatInvTotal As Global.System.Data.DataColumn
        
        Private columnDatPaid As Global.System.Data.DataColumn
        
        Private columnDatInvBal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ArInvMaster"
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
        Public ReadOnly Property InvCusNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvCusNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrjNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrjNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JobNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JobInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobInfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WrkDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWrkDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WrkByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWrkBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PoOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatetaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatetax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CntyTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCntyTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvSaleTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvSaleTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatPrinted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatPostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatPost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatInvTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatInvTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatInvBalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatInvBal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ArInvMasterRow
            Get
                Return CType(Me.Rows(index),ArInvMasterRow)
            End Get
        End Property
        
        Public Event ArInvMasterRowChanging As ArInvMasterRowChangeEventHandler
        
        Public Event ArInvMasterRowChanged As ArInvMasterRowChangeEventHandler
        
        Public Event ArInvMasterRowDeleting As ArInvMasterRowChangeEventHandler
        
        Public Event ArInvMasterRowDeleted As ArInvMasterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddArInvMasterRow(ByVal row As ArInvMasterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddArInvMasterRow( _
                    ByVal InvCusNo As Integer,  _
                    ByVal InvNo As String,  _
                    ByVal PrjNo As Byte,  _
                    ByVal JobNo As Integer,  _
                    ByVal JobInfo As String,  _
                    ByVal WrkDate As Date,  _
                    ByVal WrkBy As String,  _
                    ByVal PoOrder As String,  _
                    ByVal Statetax As Short,  _
                    ByVal CntyTax As Short,  _
                    ByVal InvDate As Date,  _
                    ByVal InvSaleTax As Decimal,  _
                    ByVal DatPrinted As Boolean,  _
                    ByVal DatPost As Boolean,  _
                    ByVal DatInvTotal As Decimal,  _
                    ByVal DatPaid As Boolean,  _
                    ByVal DatInvBal As Decimal) As ArInvMasterRow
            Dim rowArInvMasterRow As ArInvMasterRow = CType(Me.NewRow,ArInvMasterRow)
            Dim columnValuesArray() As Object = New Object() {InvCusNo, InvNo, PrjNo, JobNo, JobInfo, WrkDate, WrkBy, PoOrder, Statetax, CntyTax, InvDate, InvSaleTax, DatPrinted, DatPost, DatInvTotal, DatPaid, DatInvBal}
            rowArInvMasterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArInvMasterRow)
            Return rowArInvMasterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByInvNo(ByVal InvNo As String) As ArInvMasterRow
            Return CType(Me.Rows.Find(New Object() {InvNo}),ArInvMasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ArInvMasterDataTable = CType(MyBase.Clone,ArInvMasterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArInvMasterDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnInvCusNo = MyBase.Columns("InvCusNo")
            Me.columnInvNo = MyBase.Columns("InvNo")
            Me.columnPrjNo = MyBase.Columns("PrjNo")
            Me.columnJobNo = MyBase.Columns("JobNo")
            Me.columnJobInfo = MyBase.Columns("JobInfo")
            Me.columnWrkDate = MyBase.Columns("WrkDate")
            Me.columnWrkBy = MyBase.Columns("WrkBy")
            Me.columnPoOrder = MyBase.Columns("PoOrder")
            Me.columnStatetax = MyBase.Columns("Statetax")
            Me.columnCntyTax = MyBase.Columns("CntyTax")
            Me.columnInvDate = MyBase.Columns("InvDate")
            Me.columnInvSaleTax = MyBase.Columns("InvSaleTax")
            Me.columnDatPrinted = MyBase.Columns("DatPrinted")
            Me.columnDatPost = MyBase.Columns("DatPost")
            Me.columnDatInvTotal = MyBase.Columns("DatInvTotal")
            Me.columnDatPaid = MyBase.Columns("DatPaid")
            Me.columnDatInvBal = MyBase.Columns("DatInvBal")
        End Sub
        
    End Class
    
End Class
