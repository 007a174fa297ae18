Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class AREntryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "AREntryDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class ARJCJTDDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnDatIdNo As Global.System.Data.DataColumn

        Private columnCusNo As Global.System.Data.DataColumn

        Private columnInvNo As Global.System.Data.DataColumn

        Private columnDatSource As Global.System.Data.DataColumn

        Private columnARSource As Global.System.Data.DataColumn

        Private columnInvDate As Global.System.Data.DataColumn

        Private columnPrjNo As Global.System.Data.DataColumn

        Private columnJobNo As Global.System.Data.DataColumn

        Private columnStateNo As Global.System.Data.DataColumn

        Private columnCntyNo As Global.System.Data.DataColumn

        Private columnWrkDate As Global.System.Data.DataColumn

        Private columnWrkBy As Global.System.Data.DataColumn

        Private columnPoOrder As Global.System.Data.DataColumn

        Private columnDatBillCod As Global.System.Data.DataColumn

        Private columnDatDesc As Global.System.Data.DataColumn

        Private columnDatPrice As Global.System.Data.DataColumn

        Private columnDatQty As Global.System.Data.DataColumn

        Private columnDatTaxble As Global.System.Data.DataColumn

        Private columnDatAmt As Global.System.Data.DataColumn

        Private columnDatSalesTax As Global.System.Data.DataColumn

        Private columnDatPaid As Global.System.Data.DataColumn

        Private columnDatRecNum As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "ARJCJTD"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatIdNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatIdNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CusNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property InvNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatSource
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ARSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARSource
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property InvDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PrjNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrjNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property JobNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property StateNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CntyNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCntyNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property WrkDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWrkDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property WrkByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWrkBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PoOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoOrder
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatBillCodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatBillCod
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatDesc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatPrice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatQty
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatTaxbleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatTaxble
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatAmt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatSalesTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatSalesTax
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatPaid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatRecNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatRecNum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ARJCJTDRow
            Get
                Return CType(Me.Rows(index), ARJCJTDRow)
            End Get
        End Property

        Public Event ARJCJTDRowChanging As ARJCJTDRowChangeEventHandler

        Public Event ARJCJTDRowChanged As ARJCJTDRowChangeEventHandler

        Public Event ARJCJTDRowDeleting As ARJCJTDRowChangeEventHandler

        Public Event ARJCJTDRowDeleted As ARJCJTDRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddARJCJTDRow(ByVal row As ARJCJTDRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddARJCJTDRow(ByVal DatIdNo As Integer, ByVal CusNo As Integer, ByVal InvNo As String, ByVal DatSource As String, ByVal ARSource As String, ByVal InvDate As Date, ByVal PrjNo As Byte, ByVal JobNo As Integer, ByVal StateNo As Short, ByVal CntyNo As Short, ByVal WrkDate As Date, ByVal WrkBy As String, ByVal PoOrder As String, ByVal DatBillCod As Integer, ByVal DatDesc As String, ByVal DatPrice As Decimal, ByVal DatQty As Short, ByVal DatTaxble As Boolean, ByVal DatAmt As Decimal, ByVal DatSalesTax As Decimal, ByVal DatPaid As Boolean) As ARJCJTDRow
            Dim rowARJCJTDRow As ARJCJTDRow = CType(Me.NewRow, ARJCJTDRow)
            Dim columnValuesArray() As Object = New Object() {DatIdNo, CusNo, InvNo, DatSource, ARSource, InvDate, PrjNo, JobNo, StateNo, CntyNo, WrkDate, WrkBy, PoOrder, DatBillCod, DatDesc, DatPrice, DatQty, DatTaxble, DatAmt, DatSalesTax, DatPaid, Nothing}
            rowARJCJTDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowARJCJTDRow)
            Return rowARJCJTDRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByDatRecNum(ByVal DatRecNum As Integer) As ARJCJTDRow
            Return CType(Me.Rows.Find(New Object() {DatRecNum}), ARJCJTDRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ARJCJTDDataTable = CType(MyBase.Clone, ARJCJTDDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ARJCJTDDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnDatIdNo = MyBase.Columns("DatIdNo")
            Me.columnCusNo = MyBase.Columns("CusNo")
            Me.columnInvNo = MyBase.Columns("InvNo")
            Me.columnDatSource = MyBase.Columns("DatSource")
            Me.columnARSource = MyBase.Columns("ARSource")
            Me.columnInvDate = MyBase.Columns("InvDate")
            Me.columnPrjNo = MyBase.Columns("PrjNo")
            Me.columnJobNo = MyBase.Columns("JobNo")
            Me.columnStateNo = MyBase.Columns("StateNo")
            Me.columnCntyNo = MyBase.Columns("CntyNo")
            Me.columnWrkDate = MyBase.Columns("WrkDate")
            Me.columnWrkBy = MyBase.Columns("WrkBy")
            Me.columnPoOrder = MyBase.Columns("PoOrder")
            Me.columnDatBillCod = MyBase.Columns("DatBillCod")
            Me.columnDatDesc = MyBase.Columns("DatDesc")
            Me.columnDatPrice = MyBase.Columns("DatPrice")
            Me.columnDatQty = MyBase.Columns("DatQty")
            Me.columnDatTaxble = MyBase.Columns("DatTaxble")
            Me.columnDatAmt = MyBase.Columns("DatAmt")
            Me.columnDatSalesTax = MyBase.Columns("DatSalesTax")
            Me.columnDatPaid = MyBase.Columns("DatPaid")
            Me.columnDatRecNum = MyBase.Columns("DatRecNum")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnDatIdNo = New Global.System.Data.DataColumn("DatIdNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatIdNo)
            Me.columnCusNo = New Global.System.Data.DataColumn("CusNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusNo)
            Me.columnInvNo = New Global.System.Data.DataColumn("InvNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvNo)
            Me.columnDatSource = New Global.System.Data.DataColumn("DatSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatSource)
            Me.columnARSource = New Global.System.Data.DataColumn("ARSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARSource)
            Me.columnInvDate = New Global.System.Data.DataColumn("InvDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvDate)
            Me.columnPrjNo = New Global.System.Data.DataColumn("PrjNo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrjNo)
            Me.columnJobNo = New Global.System.Data.DataColumn("JobNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobNo)
            Me.columnStateNo = New Global.System.Data.DataColumn("StateNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateNo)
            Me.columnCntyNo = New Global.System.Data.DataColumn("CntyNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCntyNo)
            Me.columnWrkDate = New Global.System.Data.DataColumn("WrkDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrkDate)
            Me.columnWrkBy = New Global.System.Data.DataColumn("WrkBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrkBy)
            Me.columnPoOrder = New Global.System.Data.DataColumn("PoOrder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoOrder)
            Me.columnDatBillCod = New Global.System.Data.DataColumn("DatBillCod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatBillCod)
            Me.columnDatDesc = New Global.System.Data.DataColumn("DatDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatDesc)
            Me.columnDatPrice = New Global.System.Data.DataColumn("DatPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatPrice)
            Me.columnDatQty = New Global.System.Data.DataColumn("DatQty", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatQty)
            Me.columnDatTaxble = New Global.System.Data.DataColumn("DatTaxble", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatTaxble)
            Me.columnDatAmt = New Global.System.Data.DataColumn("DatAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatAmt)
            Me.columnDatSalesTax = New Global.System.Data.DataColumn("DatSalesTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatSalesTax)
            Me.columnDatPaid = New Global.System.Data.DataColumn("DatPaid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatPaid)
            Me.columnDatRecNum = New Global.System.Data.DataColumn("DatRecNum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatRecNum)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDatRecNum}, True))
            Me.columnInvNo.MaxLength = 15
            Me.columnDatSource.MaxLength = 2
            Me.columnARSource.MaxLength = 1
            Me.columnWrkBy.MaxLength = 15
            Me.columnPoOrder.MaxLength = 10
            Me.columnDatDesc.MaxLength = 536870910
            Me.columnDatRecNum.AutoIncrement = True
            Me.columnDatRecNum.AllowDBNull = False
            Me.columnDatRecNum.Unique = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewARJCJTDRow() As ARJCJTDRow
            Return CType(Me.NewRow, ARJCJTDRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ARJCJTDRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ARJCJTDRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ARJCJTDRowChanged(Me, New ARJCJTDRowChangeEvent(CType(e.Row, ARJCJTDRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ARJCJTDRowChanging(Me, New ARJCJTDRowChangeEvent(CType(e.Row, ARJCJTDRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ARJCJTDRowDeleted(Me, New ARJCJTDRowChangeEvent(CType(e.Row, ARJCJTDRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ARJCJTDRowDeleting(Me, New ARJCJTDRowChangeEvent(CType(e.Row, ARJCJTDRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveARJCJTDRow(ByVal row As ARJCJTDRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "ARJCJTDDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class _000DBVersionRow
        Inherits Global.System.Data.DataRow

        Private table000DBVersion As _000DBVersionDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table000DBVersion = CType(Me.Table, _000DBVersionDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VersionNo() As String
            Get
                Return CType(Me(Me.table000DBVersion.VersionNoColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.table000DBVersion.VersionNoColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class AP1099VenRow
        Inherits Global.System.Data.DataRow

        Private tableAP1099Ven As AP1099VenDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAP1099Ven = CType(Me.Table, AP1099VenDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VenNo() As Short
            Get
                Try
                    Return CType(Me(Me.tableAP1099Ven.VenNoColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenNo' in table 'AP1099Ven' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableAP1099Ven.VenNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VenYTD() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAP1099Ven.VenYTDColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenYTD' in table 'AP1099Ven' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAP1099Ven.VenYTDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsVenNoNull() As Boolean
            Return Me.IsNull(Me.tableAP1099Ven.VenNoColumn)
        End Function

    End Class

End Class
