Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ARDATDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event ARDATRowChanging As ARDATRowChangeEventHandler
        
        Public Event ARDATRowChanged As ARDATRowChangeEventHandler
        
        Public Event ARDATRowDeleting As ARDATRowChangeEventHandler
        
        Public Event ARDATRowDeleted As ARDATRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatPostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatPost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatOptrIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatOptrId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatMarkupTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatMarkupType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatPaid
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ARDATRow
            Get
                Return CType(Me.Rows(index),ARDATRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddARDATRow(ByVal row As ARDATRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddARDATRow( _
                    ByVal DatIdNo As Byte,  _
                    ByVal DatCusNo As Integer,  _
                    ByVal DatInNo As String,  _
                    ByVal DatBillCod As Integer,  _
                    ByVal DatDesc As String,  _
                    ByVal DatPrice As Decimal,  _
                    ByVal DatQty As Double,  _
                    ByVal DatTaxble As Boolean,  _
                    ByVal DatSalesTax As Decimal,  _
                    ByVal DatAmt As Decimal,  _
                    ByVal DatPost As Boolean,  _
                    ByVal DatOptrId As String,  _
                    ByVal DatMarkupType As String,  _
                    ByVal DatPaid As Boolean) As ARDATRow
            Dim rowARDATRow As ARDATRow = CType(Me.NewRow,ARDATRow)
            Dim columnValuesArray() As Object = New Object() {DatIdNo, DatCusNo, DatInNo, DatBillCod, DatDesc, DatPrice, DatQty, DatTaxble, DatSalesTax, DatAmt, DatPost, DatOptrId, DatMarkupType, DatPaid}
            rowARDATRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowARDATRow)
            Return rowARDATRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDatIdNoDatInNo(ByVal DatIdNo As Byte, ByVal DatInNo As String) As ARDATRow
            Return CType(Me.Rows.Find(New Object() {DatIdNo, DatInNo}),ARDATRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ARDATDataTable = CType(MyBase.Clone,ARDATDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ARDATDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDatIdNo = MyBase.Columns("DatIdNo")
            Me.columnDatCusNo = MyBase.Columns("DatCusNo")
            Me.columnDatInNo = MyBase.Columns("DatInNo")
            Me.columnDatBillCod = MyBase.Columns("DatBillCod")
            Me.columnDatDesc = MyBase.Columns("DatDesc")
            Me.columnDatPrice = MyBase.Columns("DatPrice")
            Me.columnDatQty = MyBase.Columns("DatQty")
            Me.columnDatTaxble = MyBase.Columns("DatTaxble")
            Me.columnDatSalesTax = MyBase.Columns("DatSalesTax")
            Me.columnDatAmt = MyBase.Columns("DatAmt")
            Me.columnDatPost = MyBase.Columns("DatPost")
            Me.columnDatOptrId = MyBase.Columns("DatOptrId")
            Me.columnDatMarkupType = MyBase.Columns("DatMarkupType")
            Me.columnDatPaid = MyBase.Columns("DatPaid")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDatIdNo = New Global.System.Data.DataColumn("DatIdNo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatIdNo)
            Me.columnDatCusNo = New Global.System.Data.DataColumn("DatCusNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatCusNo)
            Me.columnDatInNo = New Global.System.Data.DataColumn("DatInNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatInNo)
            Me.columnDatBillCod = New Global.System.Data.DataColumn("DatBillCod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatBillCod)
            Me.columnDatDesc = New Global.System.Data.DataColumn("DatDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatDesc)
            Me.columnDatPrice = New Global.System.Data.DataColumn("DatPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatPrice)
            Me.columnDatQty = New Global.System.Data.DataColumn("DatQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatQty)
            Me.columnDatTaxble = New Global.System.Data.DataColumn("DatTaxble", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatTaxble)
            Me.columnDatSalesTax = New Global.System.Data.DataColumn("DatSalesTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatSalesTax)
            Me.columnDatAmt = New Global.System.Data.DataColumn("DatAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatAmt)
            Me.columnDatPost = New Global.System.Data.DataColumn("DatPost", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatPost)
            Me.columnDatOptrId = New Global.System.Data.DataColumn("DatOptrId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatOptrId)
            Me.columnDatMarkupType = New Global.System.Data.DataColumn("DatMarkupType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatMarkupType)
            Me.columnDatPaid = New Global.System.Data.DataColumn("DatPaid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatPaid)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDatIdNo, Me.columnDatInNo}, true))
            Me.columnDatIdNo.AllowDBNull = false
            Me.columnDatInNo.AllowDBNull = false
            Me.columnDatInNo.MaxLength = 15
            Me.columnDatDesc.MaxLength = 536870910
            Me.columnDatOptrId.MaxLength = 20
            Me.columnDatMarkupType.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewARDATRow() As ARDATRow
            Return CType(Me.NewRow,ARDATRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ARDATRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ARDATRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ARDATRowChangedEvent) Is Nothing) Then
                RaiseEvent ARDATRowChanged(Me, New ARDATRowChangeEvent(CType(e.Row,ARDATRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ARDATRowChangingEvent) Is Nothing) Then
                RaiseEvent ARDATRowChanging(Me, New ARDATRowChangeEvent(CType(e.Row,ARDATRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ARDATRowDeletedEvent) Is Nothing) Then
                RaiseEvent ARDATRowDeleted(Me, New ARDATRowChangeEvent(CType(e.Row,ARDATRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ARDATRowDeletingEvent) Is Nothing) Then
                RaiseEvent ARDATRowDeleting(Me, New ARDATRowChangeEvent(CType(e.Row,ARDATRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveARDATRow(ByVal row As ARDATRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CometDatabaseDataSet = New CometDatabaseDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ARDATDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class AREntryTempDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDatIdNo As Global.System.Data.DataColumn
        
        Private columnDatCusNo As Global.System.Data.DataColumn
        
        Private columnDatInNo As Global.System.Data.DataColumn
        
        Private columnPrjNo As Global.System.Data.DataColumn
        
        Private columnJobNo As Global.System.Data.DataColumn
        
        Private columnJobInfo As Global.System.Data.DataColumn
        
        Private columnWrkDate As Global.System.Data.DataColumn
        
        Private columnWrkBy As Global.System.Data.DataColumn
        
        Private columnPoOrder As Global.System.Data.DataColumn
        
        Private columnRefNo As Global.System.Data.DataColumn
        
        Private columnStateNO As Global.System.Data.DataColumn
        
        Private columnCntyNo As Global.System.Data.DataColumn
        
        Private columnInvDate As Global.System.Data.DataColumn
        
        Private columnDatBillCod As Global.System.Data.DataColumn
        
        Private columnDatDesc As Global.System.Data.DataColumn
        
        Private columnDatPrice As Global.System.Data.DataColumn
        
        Private columnDatQty As Global.System.Data.DataColumn
        
        Private columnDatTaxble As Global.System.Data.DataColumn
        
        Private columnDatSalesTax As Global.System.Data.DataColumn
        
        Private columnDatAmt As Global.System.Data.DataColumn
        
        Private columnDatPost As Global.System.Data.DataColumn
        
        Private columnDatOptrId As Global.System.Data.DataColumn
        
        Private columnEntComment As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AREntryTemp"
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
        Public ReadOnly Property DatIdNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatIdNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatCusNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatCusNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatInNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatInNo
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
        Public ReadOnly Property RefNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StateNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CntyNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCntyNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatBillCodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatBillCod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatTaxbleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatTaxble
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatSalesTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatSalesTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatPostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatPost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatOptrIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatOptrId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntCommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntComment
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AREntryTempRow
            Get
                Return CType(Me.Rows(index),AREntryTempRow)
            End Get
        End Property
        
        Public Event AREntryTempRowChanging As AREntryTempRowChangeEventHandler
        
        Public Event AREntryTempRowChanged As AREntryTempRowChangeEventHandler
        
        Public Event AREntryTempRowDeleting As AREntryTempRowChangeEventHandler
        
        Public Event AREntryTempRowDeleted As AREntryTempRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAREntryTempRow(ByVal row As AREntryTempRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAREntryTempRow( _
                    ByVal DatCusNo As Integer,  _
                    ByVal DatInNo As String,  _
                    ByVal PrjNo As Byte,  _
                    ByVal JobNo As Integer,  _
                    ByVal JobInfo As String,  _
                    ByVal WrkDate As Date,  _
                    ByVal WrkBy As String,  _
                    ByVal PoOrder As String,  _
                    ByVal RefNo As String,  _
                    ByVal StateNO As Short,  _
                    ByVal CntyNo As Short,  _
                    ByVal InvDate As Date,  _
                    ByVal DatBillCod As Integer,  _
                    ByVal DatDesc As String,  _
                    ByVal DatPrice As Decimal,  _
                    ByVal DatQty As Integer,  _
                    ByVal DatTaxble As Boolean,  _
                    ByVal DatSalesTax As Decimal,  _
                    ByVal DatAmt As Decimal,  _
                    ByVal DatPost As Boolean,  _
                    ByVal DatOptrId As String,  _
                    ByVal EntComment As String) As AREntryTempRow
            Dim rowAREntryTempRow As AREntryTempRow = CType(Me.NewRow,AREntryTempRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, DatCusNo, DatInNo, PrjNo, JobNo, JobInfo, WrkDate, WrkBy, PoOrder, RefNo, StateNO, CntyNo, InvDate, DatBillCod, DatDesc, DatPrice, DatQty, DatTaxble, DatSalesTax, DatAmt, DatPost, DatOptrId, EntComment}
            rowAREntryTempRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAREntryTempRow)
            Return rowAREntryTempRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDatIdNo(ByVal DatIdNo As Integer) As AREntryTempRow
            Return CType(Me.Rows.Find(New Object() {DatIdNo}),AREntryTempRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AREntryTempDataTable = CType(MyBase.Clone,AREntryTempDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AREntryTempDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDatIdNo = MyBase.Columns("DatIdNo")
            Me.columnDatCusNo = MyBase.Columns("DatCusNo")
            Me.columnDatInNo = MyBase.Columns("DatInNo")
            Me.columnPrjNo = MyBase.Columns("PrjNo")
            Me.columnJobNo = MyBase.Columns("JobNo")
            Me.columnJobInfo = MyBase.Columns("JobInfo")
            Me.columnWrkDate = MyBase.Columns("WrkDate")
            Me.columnWrkBy = MyBase.Columns("WrkBy")
            Me.columnPoOrder = MyBase.Columns("PoOrder")
            Me.columnRefNo = MyBase.Columns("RefNo")
            Me.columnStateNO = MyBase.Columns("StateNO")
            Me.columnCntyNo = MyBase.Columns("CntyNo")
            Me.columnInvDate = MyBase.Columns("InvDate")
            Me.columnDatBillCod = MyBase.Columns("DatBillCod")
            Me.columnDatDesc = MyBase.Columns("DatDesc")
            Me.columnDatPrice = MyBase.Columns("DatPrice")
            Me.columnDatQty = MyBase.Columns("DatQty")
            Me.columnDatTaxble = MyBase.Columns("DatTaxble")
            Me.columnDatSalesTax = MyBase.Columns("DatSalesTax")
            Me.columnDatAmt = MyBase.Columns("DatAmt")
            Me.columnDatPost = MyBase.Columns("DatPost")
            Me.columnDatOptrId = MyBase.Columns("DatOptrId")
            Me.columnEntComment = MyBase.Columns("EntComment")
        End Sub
        
    End Class
    
End Class
