Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JCDATTEMPDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDatSqNo = New Global.System.Data.DataColumn("DatSqNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDatSqNo)
            Me.columnDatSorc = New Global.System.Data.DataColumn("DatSorc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDatSorc)
            Me.columnDatUpdat = New Global.System.Data.DataColumn("DatUpdat", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDatUpdat)
            Me.columnDatDate = New Global.System.Data.DataColumn("DatDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDatDate)
            Me.columnDatPrNo = New Global.System.Data.DataColumn("DatPrNo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDatPrNo)
            Me.columnDatJbNo = New Global.System.Data.DataColumn("DatJbNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDatJbNo)
            Me.columnDatPhNo = New Global.System.Data.DataColumn("DatPhNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDatPhNo)
            Me.columnDatVnNo = New Global.System.Data.DataColumn("DatVnNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDatVnNo)
            Me.columnDatRefr = New Global.System.Data.DataColumn("DatRefr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDatRefr)
            Me.columnDatQnty = New Global.System.Data.DataColumn("DatQnty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDatQnty)
            Me.columnDatAmnt = New Global.System.Data.DataColumn("DatAmnt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDatAmnt)
            Me.columnDatComt = New Global.System.Data.DataColumn("DatComt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDatComt)
            Me.columnDatDebit = New Global.System.Data.DataColumn("DatDebit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDatDebit)
            Me.columnDatCredit = New Global.System.Data.DataColumn("DatCredit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDatCredit)
            Me.columnDatPost = New Global.System.Data.DataColumn("DatPost", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDatPost)
            Me.columnDatOptrID = New Global.System.Data.DataColumn("DatOptrID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDatOptrID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDatSqNo}, true))
            Me.columnDatSqNo.AutoIncrement = true
            Me.columnDatSqNo.AllowDBNull = false
            Me.columnDatSqNo.Unique = true
            Me.columnDatSorc.MaxLength = 2
            Me.columnDatRefr.MaxLength = 15
            Me.columnDatComt.MaxLength = 536870910
            Me.columnDatDebit.MaxLength = 13
            Me.columnDatCredit.MaxLength = 13
            Me.columnDatOptrID.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewJCDATTEMPRow() As JCDATTEMPRow
            Return CType(Me.NewRow,JCDATTEMPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JCDATTEMPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JCDATTEMPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.JCDATTEMPRowChangedEvent) Is Nothing) Then
                RaiseEvent JCDATTEMPRowChanged(Me, New JCDATTEMPRowChangeEvent(CType(e.Row,JCDATTEMPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.JCDATTEMPRowChangingEvent) Is Nothing) Then
                RaiseEvent JCDATTEMPRowChanging(Me, New JCDATTEMPRowChangeEvent(CType(e.Row,JCDATTEMPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.JCDATTEMPRowDeletedEvent) Is Nothing) Then
                RaiseEvent JCDATTEMPRowDeleted(Me, New JCDATTEMPRowChangeEvent(CType(e.Row,JCDATTEMPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.JCDATTEMPRowDeletingEvent) Is Nothing) Then
                RaiseEvent JCDATTEMPRowDeleting(Me, New JCDATTEMPRowChangeEvent(CType(e.Row,JCDATTEMPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveJCDATTEMPRow(ByVal row As JCDATTEMPRow)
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
            attribute2.FixedValue = "JCDATTEMPDataTable"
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
    Public Class JCCSTEMPDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDatPrNo As Global.System.Data.DataColumn
        
        Private columnDatJbNo As Global.System.Data.DataColumn
        
        Private columnDatSqNo As Global.System.Data.DataColumn
        
        Private columnDatSorc As Global.System.Data.DataColumn
        
        Private columnDatDate As Global.System.Data.DataColumn
        
        Private columnDatPhNo As Global.System.Data.DataColumn
        
        Private columnDatRefr As Global.System.Data.DataColumn
        
        Private columnDatAmnt As Global.System.Data.DataColumn
        
        Private columnDatComt As Global.System.Data.DataColumn
        
        Private columnDatDebit As Global.System.Data.DataColumn
        
        Private columnDatCredit As Global.System.Data.DataColumn
        
        Private columnDatPost As Global.System.Data.DataColumn
        
        Private columnDatOptrID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "JCCSTEMP"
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
        Public ReadOnly Property DatPrNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatPrNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatJbNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatJbNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatSqNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatSqNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatSorcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatSorc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatPhNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatPhNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatRefrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatRefr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatAmntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatAmnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatComtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatComt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatDebitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatDebit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatCreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatCredit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatPostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatPost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatOptrIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatOptrID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As JCCSTEMPRow
            Get
                Return CType(Me.Rows(index),JCCSTEMPRow)
            End Get
        End Property
        
        Public Event JCCSTEMPRowChanging As JCCSTEMPRowChangeEventHandler
        
        Public Event JCCSTEMPRowChanged As JCCSTEMPRowChangeEventHandler
        
        Public Event JCCSTEMPRowDeleting As JCCSTEMPRowChangeEventHandler
        
        Public Event JCCSTEMPRowDeleted As JCCSTEMPRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddJCCSTEMPRow(ByVal row As JCCSTEMPRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddJCCSTEMPRow(ByVal DatPrNo As Byte, ByVal DatJbNo As Integer, ByVal DatSorc As String, ByVal DatDate As Date, ByVal DatPhNo As Integer, ByVal DatRefr As String, ByVal DatAmnt As Decimal, ByVal DatComt As String, ByVal DatDebit As String, ByVal DatCredit As String, ByVal DatPost As Boolean, ByVal DatOptrID As String) As JCCSTEMPRow
            Dim rowJCCSTEMPRow As JCCSTEMPRow = CType(Me.NewRow,JCCSTEMPRow)
            Dim columnValuesArray() As Object = New Object() {DatPrNo, DatJbNo, Nothing, DatSorc, DatDate, DatPhNo, DatRefr, DatAmnt, DatComt, DatDebit, DatCredit, DatPost, DatOptrID}
            rowJCCSTEMPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJCCSTEMPRow)
            Return rowJCCSTEMPRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDatPrNoDatJbNoDatSqNo(ByVal DatPrNo As Byte, ByVal DatJbNo As Integer, ByVal DatSqNo As Integer) As JCCSTEMPRow
            Return CType(Me.Rows.Find(New Object() {DatPrNo, DatJbNo, DatSqNo}),JCCSTEMPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JCCSTEMPDataTable = CType(MyBase.Clone,JCCSTEMPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JCCSTEMPDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDatPrNo = MyBase.Columns("DatPrNo")
            Me.columnDatJbNo = MyBase.Columns("DatJbNo")
            Me.columnDatSqNo = MyBase.Columns("DatSqNo")
            Me.columnDatSorc = MyBase.Columns("DatSorc")
            Me.columnDatDate = MyBase.Columns("DatDate")
            Me.columnDatPhNo = MyBase.Columns("DatPhNo")
            Me.columnDatRefr = MyBase.Columns("DatRefr")
            Me.columnDatAmnt = MyBase.Columns("DatAmnt")
            Me.columnDatComt = MyBase.Columns("DatComt")
            Me.columnDatDebit = MyBase.Columns("DatDebit")
            Me.columnDatCredit = MyBase.Columns("DatCredit")
            Me.columnDatPost = MyBase.Columns("DatPost")
            Me.columnDatOptrID = MyBase.Columns("DatOptrID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDatPrNo = New Global.System.Data.DataColumn("DatPrNo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatPrNo)
            Me.columnDatJbNo = New Global.System.Data.DataColumn("DatJbNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatJbNo)
            Me.columnDatSqNo = New Global.System.Data.DataColumn("DatSqNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatSqNo)
            Me.columnDatSorc = New Global.System.Data.DataColumn("DatSorc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatSorc)
            Me.columnDatDate = New Global.System.Data.DataColumn("DatDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatDate)
            Me.columnDatPhNo = New Global.System.Data.DataColumn("DatPhNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatPhNo)
            Me.columnDatRefr = New Global.System.Data.DataColumn("DatRefr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatRefr)
            Me.columnDatAmnt = New Global.System.Data.DataColumn("DatAmnt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatAmnt)
            Me.columnDatComt = New Global.System.Data.DataColumn("DatComt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatComt)
            Me.columnDatDebit = New Global.System.Data.DataColumn("DatDebit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatDebit)
            Me.columnDatCredit = New Global.System.Data.DataColumn("DatCredit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatCredit)
            Me.columnDatPost = New Global.System.Data.DataColumn("DatPost", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatPost)
            Me.columnDatOptrID = New Global.System.Data.DataColumn("DatOptrID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatOptrID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDatPrNo, Me.columnDatJbNo, Me.columnDatSqNo}, true))
            Me.columnDatPrNo.AllowDBNull = false
            Me.columnDatJbNo.AllowDBNull = false
            Me.columnDatSqNo.AutoIncrement = true
            Me.columnDatSqNo.AllowDBNull = false
            Me.columnDatSorc.MaxLength = 2
            Me.columnDatRefr.MaxLength = 15
            Me.columnDatComt.MaxLength = 536870910
            Me.columnDatDebit.MaxLength = 13
            Me.columnDatCredit.MaxLength = 13
            Me.columnDatOptrID.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewJCCSTEMPRow() As JCCSTEMPRow
            Return CType(Me.NewRow,JCCSTEMPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JCCSTEMPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JCCSTEMPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.JCCSTEMPRowChangedEvent) Is Nothing) Then
                RaiseEvent JCCSTEMPRowChanged(Me, New JCCSTEMPRowChangeEvent(CType(e.Row,JCCSTEMPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.JCCSTEMPRowChangingEvent) Is Nothing) Then
                RaiseEvent JCCSTEMPRowChanging(Me, New JCCSTEMPRowChangeEvent(CType(e.Row,JCCSTEMPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.JCCSTEMPRowDeletedEvent) Is Nothing) Then
                RaiseEvent JCCSTEMPRowDeleted(Me, New JCCSTEMPRowChangeEvent(CType(e.Row,JCCSTEMPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.JCCSTEMPRowDeletingEvent) Is Nothing) Then
                RaiseEvent JCCSTEMPRowDeleting(Me, New JCCSTEMPRowChangeEvent(CType(e.Row,JCCSTEMPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveJCCSTEMPRow(ByVal row As JCCSTEMPRow)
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
            attribute2.FixedValue = "JCCSTEMPDataTable"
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
    
End Class
