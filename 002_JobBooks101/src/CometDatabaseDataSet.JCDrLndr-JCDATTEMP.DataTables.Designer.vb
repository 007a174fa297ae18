Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JCDrLndrDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property LenderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLenderID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LenderNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLenderName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Addr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Addr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Addr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZip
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As JCDrLndrRow
            Get
                Return CType(Me.Rows(index),JCDrLndrRow)
            End Get
        End Property
        
        Public Event JCDrLndrRowChanging As JCDrLndrRowChangeEventHandler
        
        Public Event JCDrLndrRowChanged As JCDrLndrRowChangeEventHandler
        
        Public Event JCDrLndrRowDeleting As JCDrLndrRowChangeEventHandler
        
        Public Event JCDrLndrRowDeleted As JCDrLndrRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddJCDrLndrRow(ByVal row As JCDrLndrRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddJCDrLndrRow(ByVal LenderName As String, ByVal ContactName As String, ByVal ContactPhone As String, ByVal ContactFax As String, ByVal Addr1 As String, ByVal Addr2 As String, ByVal Addr3 As String, ByVal City As String, ByVal ST As String, ByVal Zip As String) As JCDrLndrRow
            Dim rowJCDrLndrRow As JCDrLndrRow = CType(Me.NewRow,JCDrLndrRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, LenderName, ContactName, ContactPhone, ContactFax, Addr1, Addr2, Addr3, City, ST, Zip}
            rowJCDrLndrRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJCDrLndrRow)
            Return rowJCDrLndrRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLenderID(ByVal LenderID As Integer) As JCDrLndrRow
            Return CType(Me.Rows.Find(New Object() {LenderID}),JCDrLndrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JCDrLndrDataTable = CType(MyBase.Clone,JCDrLndrDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JCDrLndrDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLenderID = MyBase.Columns("LenderID")
            Me.columnLenderName = MyBase.Columns("LenderName")
            Me.columnContactName = MyBase.Columns("ContactName")
            Me.columnContactPhone = MyBase.Columns("ContactPhone")
            Me.columnContactFax = MyBase.Columns("ContactFax")
            Me.columnAddr1 = MyBase.Columns("Addr1")
            Me.columnAddr2 = MyBase.Columns("Addr2")
            Me.columnAddr3 = MyBase.Columns("Addr3")
            Me.columnCity = MyBase.Columns("City")
            Me.columnST = MyBase.Columns("ST")
            Me.columnZip = MyBase.Columns("Zip")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLenderID = New Global.System.Data.DataColumn("LenderID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLenderID)
            Me.columnLenderName = New Global.System.Data.DataColumn("LenderName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLenderName)
            Me.columnContactName = New Global.System.Data.DataColumn("ContactName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactName)
            Me.columnContactPhone = New Global.System.Data.DataColumn("ContactPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPhone)
            Me.columnContactFax = New Global.System.Data.DataColumn("ContactFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactFax)
            Me.columnAddr1 = New Global.System.Data.DataColumn("Addr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddr1)
            Me.columnAddr2 = New Global.System.Data.DataColumn("Addr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddr2)
            Me.columnAddr3 = New Global.System.Data.DataColumn("Addr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddr3)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnST = New Global.System.Data.DataColumn("ST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST)
            Me.columnZip = New Global.System.Data.DataColumn("Zip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZip)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLenderID}, true))
            Me.columnLenderID.AutoIncrement = true
            Me.columnLenderID.AllowDBNull = false
            Me.columnLenderID.Unique = true
            Me.columnLenderName.MaxLength = 50
            Me.columnContactName.MaxLength = 50
            Me.columnContactPhone.MaxLength = 15
            Me.columnContactFax.MaxLength = 15
            Me.columnAddr1.MaxLength = 50
            Me.columnAddr2.MaxLength = 50
            Me.columnAddr3.MaxLength = 50
            Me.columnCity.MaxLength = 35
            Me.columnST.MaxLength = 2
            Me.columnZip.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewJCDrLndrRow() As JCDrLndrRow
            Return CType(Me.NewRow,JCDrLndrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JCDrLndrRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JCDrLndrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent JCDrLndrRowChanged(Me, New JCDrLndrRowChangeEvent(CType(e.Row,JCDrLndrRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent JCDrLndrRowChanging(Me, New JCDrLndrRowChangeEvent(CType(e.Row,JCDrLndrRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent JCDrLndrRowDeleted(Me, New JCDrLndrRowChangeEvent(CType(e.Row,JCDrLndrRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent JCDrLndrRowDeleting(Me, New JCDrLndrRowChangeEvent(CType(e.Row,JCDrLndrRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveJCDrLndrRow(ByVal row As JCDrLndrRow)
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
            attribute2.FixedValue = "JCDrLndrDataTable"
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
    Partial Public Class JCDATTEMPDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDatSqNo As Global.System.Data.DataColumn
        
        Private columnDatSorc As Global.System.Data.DataColumn
        
        Private columnDatUpdat As Global.System.Data.DataColumn
        
        Private columnDatDate As Global.System.Data.DataColumn
        
        Private columnDatPrNo As Global.System.Data.DataColumn
        
        Private columnDatJbNo As Global.System.Data.DataColumn
        
        Private columnDatPhNo As Global.System.Data.DataColumn
        
        Private columnDatVnNo As Global.System.Data.DataColumn
        
        Private columnDatRefr As Global.System.Data.DataColumn
        
        Private columnDatQnty As Global.System.Data.DataColumn
        
        Private columnDatAmnt As Global.System.Data.DataColumn
        
        Private columnDatComt As Global.System.Data.DataColumn
        
        Private columnDatDebit As Global.System.Data.DataColumn
        
        Private columnDatCredit As Global.System.Data.DataColumn
        
        Private columnDatPost As Global.System.Data.DataColumn
        
        Private columnDatOptrID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "JCDATTEMP"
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
        Public ReadOnly Property DatUpdatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatUpdat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatDate
            End Get
        End Property
        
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
        Public ReadOnly Property DatPhNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatPhNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatVnNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatVnNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatRefrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatRefr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatQntyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatQnty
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As JCDATTEMPRow
            Get
                Return CType(Me.Rows(index),JCDATTEMPRow)
            End Get
        End Property
        
        Public Event JCDATTEMPRowChanging As JCDATTEMPRowChangeEventHandler
        
        Public Event JCDATTEMPRowChanged As JCDATTEMPRowChangeEventHandler
        
        Public Event JCDATTEMPRowDeleting As JCDATTEMPRowChangeEventHandler
        
        Public Event JCDATTEMPRowDeleted As JCDATTEMPRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddJCDATTEMPRow(ByVal row As JCDATTEMPRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddJCDATTEMPRow(ByVal DatSorc As String, ByVal DatUpdat As Boolean, ByVal DatDate As Date, ByVal DatPrNo As Byte, ByVal DatJbNo As Integer, ByVal DatPhNo As Integer, ByVal DatVnNo As Short, ByVal DatRefr As String, ByVal DatQnty As Double, ByVal DatAmnt As Decimal, ByVal DatComt As String, ByVal DatDebit As String, ByVal DatCredit As String, ByVal DatPost As Boolean, ByVal DatOptrID As String) As JCDATTEMPRow
            Dim rowJCDATTEMPRow As JCDATTEMPRow = CType(Me.NewRow,JCDATTEMPRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, DatSorc, DatUpdat, DatDate, DatPrNo, DatJbNo, DatPhNo, DatVnNo, DatRefr, DatQnty, DatAmnt, DatComt, DatDebit, DatCredit, DatPost, DatOptrID}
            rowJCDATTEMPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJCDATTEMPRow)
            Return rowJCDATTEMPRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDatSqNo(ByVal DatSqNo As Integer) As JCDATTEMPRow
            Return CType(Me.Rows.Find(New Object() {DatSqNo}),JCDATTEMPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JCDATTEMPDataTable = CType(MyBase.Clone,JCDATTEMPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JCDATTEMPDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDatSqNo = MyBase.Columns("DatSqNo")
            Me.columnDatSorc = MyBase.Columns("DatSorc")
            Me.columnDatUpdat = MyBase.Columns("DatUpdat")
            Me.columnDatDate = MyBase.Columns("DatDate")
            Me.columnDatPrNo = MyBase.Columns("DatPrNo")
            Me.columnDatJbNo = MyBase.Columns("DatJbNo")
            Me.columnDatPhNo = MyBase.Columns("DatPhNo")
            Me.columnDatVnNo = MyBase.Columns("DatVnNo")
            Me.columnDatRefr = MyBase.Columns("DatRefr")
            Me.columnDatQnty = MyBase.Columns("DatQnty")
            Me.columnDatAmnt = MyBase.Columns("DatAmnt")
            Me.columnDatComt = MyBase.Columns("DatComt")
            Me.columnDatDebit = MyBase.Columns("DatDebit")
            Me.columnDatCredit = MyBase.Columns("DatCredit")
            Me.columnDatPost = MyBase.Columns("DatPost")
            Me.columnDatOptrID = MyBase.Columns("DatOptrID")
        End Sub
        
    End Class
    
End Class
