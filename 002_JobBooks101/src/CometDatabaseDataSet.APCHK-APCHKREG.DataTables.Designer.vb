Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class APCHKDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event APCHKRowChanging As APCHKRowChangeEventHandler
        
        Public Event APCHKRowChanged As APCHKRowChangeEventHandler
        
        Public Event APCHKRowDeleting As APCHKRowChangeEventHandler
        
        Public Event APCHKRowDeleted As APCHKRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAPCHKRow(ByVal row As APCHKRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAPCHKRow(ByVal ChkActNo As Byte, ByVal ChkDesc As String, ByVal ChkGlNo As String, ByVal ChkNxt As Integer, ByVal ChkDefault As Boolean, ByVal ChkBalance As Decimal) As APCHKRow
            Dim rowAPCHKRow As APCHKRow = CType(Me.NewRow,APCHKRow)
            Dim columnValuesArray() As Object = New Object() {ChkActNo, ChkDesc, ChkGlNo, ChkNxt, ChkDefault, ChkBalance}
            rowAPCHKRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAPCHKRow)
            Return rowAPCHKRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByChkActNo(ByVal ChkActNo As Byte) As APCHKRow
            Return CType(Me.Rows.Find(New Object() {ChkActNo}),APCHKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As APCHKDataTable = CType(MyBase.Clone,APCHKDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New APCHKDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnChkActNo = MyBase.Columns("ChkActNo")
            Me.columnChkDesc = MyBase.Columns("ChkDesc")
            Me.columnChkGlNo = MyBase.Columns("ChkGlNo")
            Me.columnChkNxt = MyBase.Columns("ChkNxt")
            Me.columnChkDefault = MyBase.Columns("ChkDefault")
            Me.columnChkBalance = MyBase.Columns("ChkBalance")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnChkActNo = New Global.System.Data.DataColumn("ChkActNo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChkActNo)
            Me.columnChkDesc = New Global.System.Data.DataColumn("ChkDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChkDesc)
            Me.columnChkGlNo = New Global.System.Data.DataColumn("ChkGlNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChkGlNo)
            Me.columnChkNxt = New Global.System.Data.DataColumn("ChkNxt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChkNxt)
            Me.columnChkDefault = New Global.System.Data.DataColumn("ChkDefault", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChkDefault)
            Me.columnChkBalance = New Global.System.Data.DataColumn("ChkBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChkBalance)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnChkActNo}, true))
            Me.columnChkActNo.AllowDBNull = false
            Me.columnChkActNo.Unique = true
            Me.columnChkDesc.MaxLength = 25
            Me.columnChkGlNo.MaxLength = 13
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAPCHKRow() As APCHKRow
            Return CType(Me.NewRow,APCHKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New APCHKRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(APCHKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.APCHKRowChangedEvent) Is Nothing) Then
                RaiseEvent APCHKRowChanged(Me, New APCHKRowChangeEvent(CType(e.Row,APCHKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.APCHKRowChangingEvent) Is Nothing) Then
                RaiseEvent APCHKRowChanging(Me, New APCHKRowChangeEvent(CType(e.Row,APCHKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.APCHKRowDeletedEvent) Is Nothing) Then
                RaiseEvent APCHKRowDeleted(Me, New APCHKRowChangeEvent(CType(e.Row,APCHKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.APCHKRowDeletingEvent) Is Nothing) Then
                RaiseEvent APCHKRowDeleting(Me, New APCHKRowChangeEvent(CType(e.Row,APCHKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAPCHKRow(ByVal row As APCHKRow)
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
            attribute2.FixedValue = "APCHKDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class APCHKREGDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnregChkAccNo As Global.System.Data.DataColumn
        
        Private columnregCheckNo As Global.System.Data.DataColumn
        
        Private columnregDate As Global.System.Data.DataColumn
        
        Private columnregVenNo As Global.System.Data.DataColumn
        
        Private columnregGross As Global.System.Data.DataColumn
        
        Private columnregDiscount As Global.System.Data.DataColumn
        
        Private columnregVoid As Global.System.Data.DataColumn
        
        Private columnRegType As Global.System.Data.DataColumn
    
        Private columnclr As Global.System.Data.DataColumn
        
        Private columnRecDate As Global.System.Data.DataColumn
        
        Private columnregGenLiability As Global.System.Data.DataColumn
        
        Private columnregAPRetainage As Global.System.Data.DataColumn
        
        Private columnregAPRetn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "APCHKREG"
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
        Public ReadOnly Property regChkAccNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregChkAccNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property regCheckNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregCheckNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property regDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property regVenNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregVenNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property regGrossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregGross
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property regDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property regVoidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregVoid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegType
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
        Public ReadOnly Property regGenLiabilityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregGenLiability
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property regAPRetainageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregAPRetainage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property regAPRetnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregAPRetn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As APCHKREGRow
            Get
                Return CType(Me.Rows(index),APCHKREGRow)
            End Get
        End Property
        
        Public Event APCHKREGRowChanging As APCHKREGRowChangeEventHandler
        
        Public Event APCHKREGRowChanged As APCHKREGRowChangeEventHandler
        
        Public Event APCHKREGRowDeleting As APCHKREGRowChangeEventHandler
        
        Public Event APCHKREGRowDeleted As APCHKREGRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAPCHKREGRow(ByVal row As APCHKREGRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAPCHKREGRow(ByVal regChkAccNo As Byte, ByVal regCheckNo As Integer, ByVal regDate As Date, ByVal regVenNo As Short, ByVal regGross As Decimal, ByVal regDiscount As Decimal, ByVal regVoid As Boolean, ByVal RegType As Byte, ByVal clr As Boolean, ByVal RecDate As Date, ByVal regGenLiability As Decimal, ByVal regAPRetainage As Decimal, ByVal regAPRetn As Boolean) As APCHKREGRow
            Dim rowAPCHKREGRow As APCHKREGRow = CType(Me.NewRow,APCHKREGRow)
            Dim columnValuesArray() As Object = New Object() {regChkAccNo, regCheckNo, regDate, regVenNo, regGross, regDiscount, regVoid, RegType, clr, RecDate, regGenLiability, regAPRetainage, regAPRetn}
            rowAPCHKREGRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAPCHKREGRow)
            Return rowAPCHKREGRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByregChkAccNoregCheckNoregDateregVenNo(ByVal regChkAccNo As Byte, ByVal regCheckNo As Integer, ByVal regDate As Date, ByVal regVenNo As Short) As APCHKREGRow
            Return CType(Me.Rows.Find(New Object() {regChkAccNo, regCheckNo, regDate, regVenNo}),APCHKREGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As APCHKREGDataTable = CType(MyBase.Clone,APCHKREGDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New APCHKREGDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnregChkAccNo = MyBase.Columns("regChkAccNo")
            Me.columnregCheckNo = MyBase.Columns("regCheckNo")
            Me.columnregDate = MyBase.Columns("regDate")
            Me.columnregVenNo = MyBase.Columns("regVenNo")
            Me.columnregGross = MyBase.Columns("regGross")
            Me.columnregDiscount = MyBase.Columns("regDiscount")
            Me.columnregVoid = MyBase.Columns("regVoid")
            Me.columnRegType = MyBase.Columns("RegType")
            Me.columnclr = MyBase.Columns("clr")
            Me.columnRecDate = MyBase.Columns("RecDate")
            Me.columnregGenLiability = MyBase.Columns("regGenLiability")
            Me.columnregAPRetainage = MyBase.Columns("regAPRetainage")
            Me.columnregAPRetn = MyBase.Columns("regAPRetn")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnregChkAccNo = New Global.System.Data.DataColumn("regChkAccNo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregChkAccNo)
            Me.columnregCheckNo = New Global.System.Data.DataColumn("regCheckNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregCheckNo)
            Me.columnregDate = New Global.System.Data.DataColumn("regDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregDate)
            Me.columnregVenNo = New Global.System.Data.DataColumn("regVenNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregVenNo)
            Me.columnregGross = New Global.System.Data.DataColumn("regGross", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregGross)
            Me.columnregDiscount = New Global.System.Data.DataColumn("regDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregDiscount)
            Me.columnregVoid = New Global.System.Data.DataColumn("regVoid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregVoid)
            Me.columnRegType = New Global.System.Data.DataColumn("RegType", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegType)
            Me.columnclr = New Global.System.Data.DataColumn("clr", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclr)
            Me.columnRecDate = New Global.System.Data.DataColumn("RecDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecDate)
            Me.columnregGenLiability = New Global.System.Data.DataColumn("regGenLiability", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregGenLiability)
            Me.columnregAPRetainage = New Global.System.Data.DataColumn("regAPRetainage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregAPRetainage)
            Me.columnregAPRetn = New Global.System.Data.DataColumn("regAPRetn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregAPRetn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnregChkAccNo, Me.columnregCheckNo, Me.columnregDate, Me.columnregVenNo}, true))
            Me.columnregChkAccNo.AllowDBNull = false
            Me.columnregCheckNo.AllowDBNull = false
            Me.columnregDate.AllowDBNull = false
            Me.columnregVenNo.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAPCHKREGRow() As APCHKREGRow
            Return CType(Me.NewRow,APCHKREGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New APCHKREGRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(APCHKREGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.APCHKREGRowChangedEvent) Is Nothing) Then
                RaiseEvent APCHKREGRowChanged(Me, New APCHKREGRowChangeEvent(CType(e.Row,APCHKREGRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.APCHKREGRowChangingEvent) Is Nothing) Then
                RaiseEvent APCHKREGRowChanging(Me, New APCHKREGRowChangeEvent(CType(e.Row,APCHKREGRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.APCHKREGRowDeletedEvent) Is Nothing) Then
                RaiseEvent APCHKREGRowDeleted(Me, New APCHKREGRowChangeEvent(CType(e.Row,APCHKREGRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.APCHKREGRowDeletingEvent) Is Nothing) Then
                RaiseEvent APCHKREGRowDeleting(Me, New APCHKREGRowChangeEvent(CType(e.Row,APCHKREGRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAPCHKREGRow(ByVal row As APCHKREGRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
