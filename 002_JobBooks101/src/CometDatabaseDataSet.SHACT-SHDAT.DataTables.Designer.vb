Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SHACTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnActAcct = MyBase.Columns("ActAcct")
            Me.columnActType = MyBase.Columns("ActType")
            Me.columnActGroup = MyBase.Columns("ActGroup")
            Me.columnActOpt = MyBase.Columns("ActOpt")
            Me.columnActDesc = MyBase.Columns("ActDesc")
            Me.columnActBugt1 = MyBase.Columns("ActBugt1")
            Me.columnActBugt2 = MyBase.Columns("ActBugt2")
            Me.columnActBugt3 = MyBase.Columns("ActBugt3")
            Me.columnActBugt4 = MyBase.Columns("ActBugt4")
            Me.columnActBugt5 = MyBase.Columns("ActBugt5")
            Me.columnActBugt6 = MyBase.Columns("ActBugt6")
            Me.columnActBugt7 = MyBase.Columns("ActBugt7")
            Me.columnActBugt8 = MyBase.Columns("ActBugt8")
            Me.columnActBugt9 = MyBase.Columns("ActBugt9")
            Me.columnActBugt10 = MyBase.Columns("ActBugt10")
            Me.columnActBugt11 = MyBase.Columns("ActBugt11")
            Me.columnActBugt12 = MyBase.Columns("ActBugt12")
            Me.columnActBugt13 = MyBase.Columns("ActBugt13")
            Me.columnActBeg = MyBase.Columns("ActBeg")
            Me.columnActBaln1 = MyBase.Columns("ActBaln1")
            Me.columnActBaln2 = MyBase.Columns("ActBaln2")
            Me.columnActBaln3 = MyBase.Columns("ActBaln3")
            Me.columnActBaln4 = MyBase.Columns("ActBaln4")
            Me.columnActBaln5 = MyBase.Columns("ActBaln5")
            Me.columnActBaln6 = MyBase.Columns("ActBaln6")
            Me.columnActBaln7 = MyBase.Columns("ActBaln7")
            Me.columnActBaln8 = MyBase.Columns("ActBaln8")
            Me.columnActBaln9 = MyBase.Columns("ActBaln9")
            Me.columnActBaln10 = MyBase.Columns("ActBaln10")
            Me.columnActBaln11 = MyBase.Columns("ActBaln11")
            Me.columnActBaln12 = MyBase.Columns("ActBaln12")
            Me.columnActBaln13 = MyBase.Columns("ActBaln13")
            Me.columnActPrior1 = MyBase.Columns("ActPrior1")
            Me.columnActPrior2 = MyBase.Columns("ActPrior2")
            Me.columnActPrior3 = MyBase.Columns("ActPrior3")
            Me.columnActPrior4 = MyBase.Columns("ActPrior4")
            Me.columnActPrior5 = MyBase.Columns("ActPrior5")
            Me.columnActPrior6 = MyBase.Columns("ActPrior6")
            Me.columnActPrior7 = MyBase.Columns("ActPrior7")
            Me.columnActPrior8 = MyBase.Columns("ActPrior8")
            Me.columnActPrior9 = MyBase.Columns("ActPrior9")
            Me.columnActPrior10 = MyBase.Columns("ActPrior10")
            Me.columnActPrior11 = MyBase.Columns("ActPrior11")
            Me.columnActPrior12 = MyBase.Columns("ActPrior12")
            Me.columnActPrior13 = MyBase.Columns("ActPrior13")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnActAcct = New Global.System.Data.DataColumn("ActAcct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActAcct)
            Me.columnActType = New Global.System.Data.DataColumn("ActType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActType)
            Me.columnActGroup = New Global.System.Data.DataColumn("ActGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActGroup)
            Me.columnActOpt = New Global.System.Data.DataColumn("ActOpt", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActOpt)
            Me.columnActDesc = New Global.System.Data.DataColumn("ActDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActDesc)
            Me.columnActBugt1 = New Global.System.Data.DataColumn("ActBugt1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBugt1)
            Me.columnActBugt2 = New Global.System.Data.DataColumn("ActBugt2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBugt2)
            Me.columnActBugt3 = New Global.System.Data.DataColumn("ActBugt3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBugt3)
            Me.columnActBugt4 = New Global.System.Data.DataColumn("ActBugt4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBugt4)
            Me.columnActBugt5 = New Global.System.Data.DataColumn("ActBugt5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBugt5)
            Me.columnActBugt6 = New Global.System.Data.DataColumn("ActBugt6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBugt6)
            Me.columnActBugt7 = New Global.System.Data.DataColumn("ActBugt7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBugt7)
            Me.columnActBugt8 = New Global.System.Data.DataColumn("ActBugt8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBugt8)
            Me.columnActBugt9 = New Global.System.Data.DataColumn("ActBugt9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBugt9)
            Me.columnActBugt10 = New Global.System.Data.DataColumn("ActBugt10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBugt10)
            Me.columnActBugt11 = New Global.System.Data.DataColumn("ActBugt11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBugt11)
            Me.columnActBugt12 = New Global.System.Data.DataColumn("ActBugt12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBugt12)
            Me.columnActBugt13 = New Global.System.Data.DataColumn("ActBugt13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBugt13)
            Me.columnActBeg = New Global.System.Data.DataColumn("ActBeg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBeg)
            Me.columnActBaln1 = New Global.System.Data.DataColumn("ActBaln1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBaln1)
            Me.columnActBaln2 = New Global.System.Data.DataColumn("ActBaln2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBaln2)
            Me.columnActBaln3 = New Global.System.Data.DataColumn("ActBaln3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBaln3)
            Me.columnActBaln4 = New Global.System.Data.DataColumn("ActBaln4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBaln4)
            Me.columnActBaln5 = New Global.System.Data.DataColumn("ActBaln5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBaln5)
            Me.columnActBaln6 = New Global.System.Data.DataColumn("ActBaln6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBaln6)
            Me.columnActBaln7 = New Global.System.Data.DataColumn("ActBaln7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBaln7)
            Me.columnActBaln8 = New Global.System.Data.DataColumn("ActBaln8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBaln8)
            Me.columnActBaln9 = New Global.System.Data.DataColumn("ActBaln9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBaln9)
            Me.columnActBaln10 = New Global.System.Data.DataColumn("ActBaln10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBaln10)
            Me.columnActBaln11 = New Global.System.Data.DataColumn("ActBaln11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBaln11)
            Me.columnActBaln12 = New Global.System.Data.DataColumn("ActBaln12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBaln12)
            Me.columnActBaln13 = New Global.System.Data.DataColumn("ActBaln13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBaln13)
            Me.columnActPrior1 = New Global.System.Data.DataColumn("ActPrior1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActPrior1)
            Me.columnActPrior2 = New Global.System.Data.DataColumn("ActPrior2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActPrior2)
            Me.columnActPrior3 = New Global.System.Data.DataColumn("ActPrior3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActPrior3)
            Me.columnActPrior4 = New Global.System.Data.DataColumn("ActPrior4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActPrior4)
            Me.columnActPrior5 = New Global.System.Data.DataColumn("ActPrior5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActPrior5)
            Me.columnActPrior6 = New Global.System.Data.DataColumn("ActPrior6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActPrior6)
            Me.columnActPrior7 = New Global.System.Data.DataColumn("ActPrior7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActPrior7)
            Me.columnActPrior8 = New Global.System.Data.DataColumn("ActPrior8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActPrior8)
            Me.columnActPrior9 = New Global.System.Data.DataColumn("ActPrior9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActPrior9)
            Me.columnActPrior10 = New Global.System.Data.DataColumn("ActPrior10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActPrior10)
            Me.columnActPrior11 = New Global.System.Data.DataColumn("ActPrior11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActPrior11)
            Me.columnActPrior12 = New Global.System.Data.DataColumn("ActPrior12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActPrior12)
            Me.columnActPrior13 = New Global.System.Data.DataColumn("ActPrior13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActPrior13)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnActAcct}, true))
            Me.columnActAcct.AllowDBNull = false
            Me.columnActAcct.Unique = true
            Me.columnActAcct.MaxLength = 13
            Me.columnActType.MaxLength = 1
            Me.columnActGroup.MaxLength = 1
            Me.columnActDesc.MaxLength = 35
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSHACTRow() As SHACTRow
            Return CType(Me.NewRow,SHACTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SHACTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SHACTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SHACTRowChangedEvent) Is Nothing) Then
                RaiseEvent SHACTRowChanged(Me, New SHACTRowChangeEvent(CType(e.Row,SHACTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SHACTRowChangingEvent) Is Nothing) Then
                RaiseEvent SHACTRowChanging(Me, New SHACTRowChangeEvent(CType(e.Row,SHACTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SHACTRowDeletedEvent) Is Nothing) Then
                RaiseEvent SHACTRowDeleted(Me, New SHACTRowChangeEvent(CType(e.Row,SHACTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SHACTRowDeletingEvent) Is Nothing) Then
                RaiseEvent SHACTRowDeleting(Me, New SHACTRowChangeEvent(CType(e.Row,SHACTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSHACTRow(ByVal row As SHACTRow)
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
            attribute2.FixedValue = "SHACTDataTable"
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
    Partial Public Class SHDATDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDatSor As Global.System.Data.DataColumn
        
        Private columnDatDate As Global.System.Data.DataColumn
        
        Private columnDatRefr As Global.System.Data.DataColumn
        
        Private columnDatAcct As Global.System.Data.DataColumn
        
        Private columnDatDbit As Global.System.Data.DataColumn
        
        Private columnDatCrdt As Global.System.Data.DataColumn
        
        Private columnDatComnt As Global.System.Data.DataColumn
        
        Private columnclr As Global.System.Data.DataColumn
        
        Private columnRecDate As Global.System.Data.DataColumn
        
        Private columnRecCounter As Global.System.Data.DataColumn
        
        Private columnPostedFrom As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SHDAT"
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
        Public ReadOnly Property DatSorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatSor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatRefrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatRefr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatAcctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatAcct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatDbitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatDbit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatCrdtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatCrdt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatComntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatComnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecCounterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecCounter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostedFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostedFrom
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SHDATRow
            Get
                Return CType(Me.Rows(index),SHDATRow)
            End Get
        End Property
        
        Public Event SHDATRowChanging As SHDATRowChangeEventHandler
        
        Public Event SHDATRowChanged As SHDATRowChangeEventHandler
        
        Public Event SHDATRowDeleting As SHDATRowChangeEventHandler
        
        Public Event SHDATRowDeleted As SHDATRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSHDATRow(ByVal row As SHDATRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSHDATRow(ByVal DatSor As String, ByVal DatDate As Date, ByVal DatRefr As String, ByVal DatAcct As String, ByVal DatDbit As Decimal, ByVal DatCrdt As Decimal, ByVal DatComnt As String, ByVal clr As Boolean, ByVal RecDate As Date, ByVal RecCounter As Integer, ByVal PostedFrom As String) As SHDATRow
            Dim rowSHDATRow As SHDATRow = CType(Me.NewRow,SHDATRow)
            Dim columnValuesArray() As Object = New Object() {DatSor, DatDate, DatRefr, DatAcct, DatDbit, DatCrdt, DatComnt, clr, RecDate, RecCounter, PostedFrom}
            rowSHDATRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSHDATRow)
            Return rowSHDATRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRecCounter(ByVal RecCounter As Integer) As SHDATRow
            Return CType(Me.Rows.Find(New Object() {RecCounter}),SHDATRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SHDATDataTable = CType(MyBase.Clone,SHDATDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SHDATDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDatSor = MyBase.Columns("DatSor")
            Me.columnDatDate = MyBase.Columns("DatDate")
            Me.columnDatRefr = MyBase.Columns("DatRefr")
            Me.columnDatAcct = MyBase.Columns("DatAcct")
            Me.columnDatDbit = MyBase.Columns("DatDbit")
            Me.columnDatCrdt = MyBase.Columns("DatCrdt")
            Me.columnDatComnt = MyBase.Columns("DatComnt")
            Me.columnclr = MyBase.Columns("clr")
            Me.columnRecDate = MyBase.Columns("RecDate")
            Me.columnRecCounter = MyBase.Columns("RecCounter")
            Me.columnPostedFrom = MyBase.Columns("PostedFrom")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDatSor = New Global.System.Data.DataColumn("DatSor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatSor)
            Me.columnDatDate = New Global.System.Data.DataColumn("DatDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatDate)
            Me.columnDatRefr = New Global.System.Data.DataColumn("DatRefr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatRefr)
            Me.columnDatAcct = New Global.System.Data.DataColumn("DatAcct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatAcct)
            Me.columnDatDbit = New Global.System.Data.DataColumn("DatDbit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatDbit)
            Me.columnDatCrdt = New Global.System.Data.DataColumn("DatCrdt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatCrdt)
            Me.columnDatComnt = New Global.System.Data.DataColumn("DatComnt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatComnt)
            Me.columnclr = New Global.System.Data.DataColumn("clr", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclr)
            Me.columnRecDate = New Global.System.Data.DataColumn("RecDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecDate)
            Me.columnRecCounter = New Global.System.Data.DataColumn("RecCounter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecCounter)
            Me.columnPostedFrom = New Global.System.Data.DataColumn("PostedFrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostedFrom)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("SHDATKey1", New Global.System.Data.DataColumn() {Me.columnRecCounter}, true))
            Me.columnDatSor.MaxLength = 2
            Me.columnDatRefr.MaxLength = 15
            Me.columnDatAcct.MaxLength = 13
            Me.columnDatComnt.MaxLength = 50
            Me.columnRecCounter.AllowDBNull = false
            Me.columnRecCounter.Unique = true
            Me.columnPostedFrom.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSHDATRow() As SHDATRow
            Return CType(Me.NewRow,SHDATRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SHDATRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SHDATRow)
        End Function
        
    End Class
    
End Class
