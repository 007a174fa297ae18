Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AREntryTempDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDatIdNo = New Global.System.Data.DataColumn("DatIdNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatIdNo)
            Me.columnDatCusNo = New Global.System.Data.DataColumn("DatCusNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatCusNo)
            Me.columnDatInNo = New Global.System.Data.DataColumn("DatInNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatInNo)
            Me.columnPrjNo = New Global.System.Data.DataColumn("PrjNo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrjNo)
            Me.columnJobNo = New Global.System.Data.DataColumn("JobNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobNo)
            Me.columnJobInfo = New Global.System.Data.DataColumn("JobInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobInfo)
            Me.columnWrkDate = New Global.System.Data.DataColumn("WrkDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrkDate)
            Me.columnWrkBy = New Global.System.Data.DataColumn("WrkBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrkBy)
            Me.columnPoOrder = New Global.System.Data.DataColumn("PoOrder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoOrder)
            Me.columnRefNo = New Global.System.Data.DataColumn("RefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefNo)
            Me.columnStateNO = New Global.System.Data.DataColumn("StateNO", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateNO)
            Me.columnCntyNo = New Global.System.Data.DataColumn("CntyNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCntyNo)
            Me.columnInvDate = New Global.System.Data.DataColumn("InvDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvDate)
            Me.columnDatBillCod = New Global.System.Data.DataColumn("DatBillCod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatBillCod)
            Me.columnDatDesc = New Global.System.Data.DataColumn("DatDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatDesc)
            Me.columnDatPrice = New Global.System.Data.DataColumn("DatPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatPrice)
            Me.columnDatQty = New Global.System.Data.DataColumn("DatQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnEntComment = New Global.System.Data.DataColumn("EntComment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntComment)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDatIdNo}, true))
            Me.columnDatIdNo.AutoIncrement = true
            Me.columnDatIdNo.AllowDBNull = false
            Me.columnDatIdNo.Unique = true
            Me.columnDatInNo.MaxLength = 15
            Me.columnJobInfo.MaxLength = 536870910
            Me.columnWrkBy.MaxLength = 15
            Me.columnPoOrder.MaxLength = 10
            Me.columnRefNo.MaxLength = 50
            Me.columnDatDesc.MaxLength = 536870910
            Me.columnDatOptrId.MaxLength = 5
            Me.columnEntComment.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAREntryTempRow() As AREntryTempRow
            Return CType(Me.NewRow,AREntryTempRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AREntryTempRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AREntryTempRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AREntryTempRowChangedEvent) Is Nothing) Then
                RaiseEvent AREntryTempRowChanged(Me, New AREntryTempRowChangeEvent(CType(e.Row,AREntryTempRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AREntryTempRowChangingEvent) Is Nothing) Then
                RaiseEvent AREntryTempRowChanging(Me, New AREntryTempRowChangeEvent(CType(e.Row,AREntryTempRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AREntryTempRowDeletedEvent) Is Nothing) Then
                RaiseEvent AREntryTempRowDeleted(Me, New AREntryTempRowChangeEvent(CType(e.Row,AREntryTempRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AREntryTempRowDeletingEvent) Is Nothing) Then
                RaiseEvent AREntryTempRowDeleting(Me, New AREntryTempRowChangeEvent(CType(e.Row,AREntryTempRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAREntryTempRow(ByVal row As AREntryTempRow)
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
            attribute2.FixedValue = "AREntryTempDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AREntryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnEntId As Global.System.Data.DataColumn
        
        Private columnEntInvDate As Global.System.Data.DataColumn
        
        Private columnEntCusNo As Global.System.Data.DataColumn
        
        Private columnEntProjNo As Global.System.Data.DataColumn
        
        Private columnEntJobNo As Global.System.Data.DataColumn
        
        Private columnEntInvNo As Global.System.Data.DataColumn
        
        Private columnEntRefNo As Global.System.Data.DataColumn
        
        Private columnEntPONo As Global.System.Data.DataColumn
        
        Private columnEntBillCatNo As Global.System.Data.DataColumn
        
        Private columnEntBillDesc As Global.System.Data.DataColumn
        
        Private columnEntAmt As Global.System.Data.DataColumn
        
        Private columnEntComment As Global.System.Data.DataColumn
        
        Private columnEntStateNo As Global.System.Data.DataColumn
        
        Private columnEntCountyNo As Global.System.Data.DataColumn
        
        Private columnEntTaxAmt As Global.System.Data.DataColumn
        
        Private columnEntPost As Global.System.Data.DataColumn
        
        Private columnEntOptrId As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AREntry"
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
        Public ReadOnly Property EntIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntInvDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntInvDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntCusNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntCusNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntProjNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntProjNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntJobNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntJobNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntInvNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntInvNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntRefNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntRefNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntPONoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntPONo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntBillCatNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntBillCatNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntBillDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntBillDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntCommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntComment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntStateNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntStateNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntCountyNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntCountyNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntTaxAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntTaxAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntPostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntPost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntOptrIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntOptrId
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AREntryRow
            Get
                Return CType(Me.Rows(index),AREntryRow)
            End Get
        End Property
        
        Public Event AREntryRowChanging As AREntryRowChangeEventHandler
        
        Public Event AREntryRowChanged As AREntryRowChangeEventHandler
        
        Public Event AREntryRowDeleting As AREntryRowChangeEventHandler
        
        Public Event AREntryRowDeleted As AREntryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAREntryRow(ByVal row As AREntryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAREntryRow( _
                    ByVal EntInvDate As Date,  _
                    ByVal EntCusNo As Integer,  _
                    ByVal EntProjNo As Byte,  _
                    ByVal EntJobNo As Integer,  _
                    ByVal EntInvNo As String,  _
                    ByVal EntRefNo As String,  _
                    ByVal EntPONo As String,  _
                    ByVal EntBillCatNo As Integer,  _
                    ByVal EntBillDesc As String,  _
                    ByVal EntAmt As Decimal,  _
                    ByVal EntComment As String,  _
                    ByVal EntStateNo As Short,  _
                    ByVal EntCountyNo As Short,  _
                    ByVal EntTaxAmt As Decimal,  _
                    ByVal EntPost As Boolean,  _
                    ByVal EntOptrId As String) As AREntryRow
            Dim rowAREntryRow As AREntryRow = CType(Me.NewRow,AREntryRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, EntInvDate, EntCusNo, EntProjNo, EntJobNo, EntInvNo, EntRefNo, EntPONo, EntBillCatNo, EntBillDesc, EntAmt, EntComment, EntStateNo, EntCountyNo, EntTaxAmt, EntPost, EntOptrId}
            rowAREntryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAREntryRow)
            Return rowAREntryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByEntId(ByVal EntId As Integer) As AREntryRow
            Return CType(Me.Rows.Find(New Object() {EntId}),AREntryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AREntryDataTable = CType(MyBase.Clone,AREntryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AREntryDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEntId = MyBase.Columns("EntId")
            Me.columnEntInvDate = MyBase.Columns("EntInvDate")
            Me.columnEntCusNo = MyBase.Columns("EntCusNo")
            Me.columnEntProjNo = MyBase.Columns("EntProjNo")
            Me.columnEntJobNo = MyBase.Columns("EntJobNo")
            Me.columnEntInvNo = MyBase.Columns("EntInvNo")
            Me.columnEntRefNo = MyBase.Columns("EntRefNo")
            Me.columnEntPONo = MyBase.Columns("EntPONo")
            Me.columnEntBillCatNo = MyBase.Columns("EntBillCatNo")
            Me.columnEntBillDesc = MyBase.Columns("EntBillDesc")
            Me.columnEntAmt = MyBase.Columns("EntAmt")
            Me.columnEntComment = MyBase.Columns("EntComment")
            Me.columnEntStateNo = MyBase.Columns("EntStateNo")
            Me.columnEntCountyNo = MyBase.Columns("EntCountyNo")
            Me.columnEntTaxAmt = MyBase.Columns("EntTaxAmt")
            Me.columnEntPost = MyBase.Columns("EntPost")
            Me.columnEntOptrId = MyBase.Columns("EntOptrId")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEntId = New Global.System.Data.DataColumn("EntId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntId)
            Me.columnEntInvDate = New Global.System.Data.DataColumn("EntInvDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntInvDate)
            Me.columnEntCusNo = New Global.System.Data.DataColumn("EntCusNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntCusNo)
            Me.columnEntProjNo = New Global.System.Data.DataColumn("EntProjNo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntProjNo)
            Me.columnEntJobNo = New Global.System.Data.DataColumn("EntJobNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntJobNo)
            Me.columnEntInvNo = New Global.System.Data.DataColumn("EntInvNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntInvNo)
            Me.columnEntRefNo = New Global.System.Data.DataColumn("EntRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntRefNo)
            Me.columnEntPONo = New Global.System.Data.DataColumn("EntPONo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntPONo)
            Me.columnEntBillCatNo = New Global.System.Data.DataColumn("EntBillCatNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntBillCatNo)
            Me.columnEntBillDesc = New Global.System.Data.DataColumn("EntBillDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntBillDesc)
            Me.columnEntAmt = New Global.System.Data.DataColumn("EntAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntAmt)
            Me.columnEntComment = New Global.System.Data.DataColumn("EntComment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntComment)
            Me.columnEntStateNo = New Global.System.Data.DataColumn("EntStateNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntStateNo)
            Me.columnEntCountyNo = New Global.System.Data.DataColumn("EntCountyNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntCountyNo)
            Me.columnEntTaxAmt = New Global.System.Data.DataColumn("EntTaxAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntTaxAmt)
            Me.columnEntPost = New Global.System.Data.DataColumn("EntPost", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntPost)
            Me.columnEntOptrId = New Global.System.Data.DataColumn("EntOptrId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntOptrId)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEntId}, true))
            Me.columnEntId.AutoIncrement = true
            Me.columnEntId.AllowDBNull = false
            Me.columnEntId.Unique = true
            Me.columnEntInvNo.MaxLength = 15
            Me.columnEntRefNo.MaxLength = 20
            Me.columnEntPONo.MaxLength = 10
            Me.columnEntBillDesc.MaxLength = 536870910
            Me.columnEntComment.MaxLength = 536870910
            Me.columnEntOptrId.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAREntryRow() As AREntryRow
            Return CType(Me.NewRow,AREntryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AREntryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AREntryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AREntryRowChangedEvent) Is Nothing) Then
                RaiseEvent AREntryRowChanged(Me, New AREntryRowChangeEvent(CType(e.Row,AREntryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AREntryRowChangingEvent) Is Nothing) Then
                RaiseEvent AREntryRowChanging(Me, New AREntryRowChangeEvent(CType(e.Row,AREntryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AREntryRowDeletedEvent) Is Nothing) Then
                RaiseEvent AREntryRowDeleted(Me, New AREntryRowChangeEvent(CType(e.Row,AREntryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AREntryRowDeletingEvent) Is Nothing) Then
                RaiseEvent AREntryRowDeleting(Me, New AREntryRowChangeEvent(CType(e.Row,AREntryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAREntryRow(ByVal row As AREntryRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
