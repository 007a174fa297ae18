Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class APDATTEMPDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDatSelect = MyBase.Columns("DatSelect")
            Me.columnDatIdNo = MyBase.Columns("DatIdNo")
            Me.columnDatVnNo = MyBase.Columns("DatVnNo")
            Me.columnDatInNo = MyBase.Columns("DatInNo")
            Me.columnDatIAmt = MyBase.Columns("DatIAmt")
            Me.columnDatType = MyBase.Columns("DatType")
            Me.columnDatIDat = MyBase.Columns("DatIDat")
            Me.columnDatdDat = MyBase.Columns("DatdDat")
            Me.columnDatDis = MyBase.Columns("DatDis")
            Me.columnDatTerm = MyBase.Columns("DatTerm")
            Me.columnDatAmnt = MyBase.Columns("DatAmnt")
            Me.columnDatDisc = MyBase.Columns("DatDisc")
            Me.columnDatJbNo = MyBase.Columns("DatJbNo")
            Me.columnDatPhNo = MyBase.Columns("DatPhNo")
            Me.columnDatGlNo = MyBase.Columns("DatGlNo")
            Me.columnDatGros = MyBase.Columns("DatGros")
            Me.columnDatNet = MyBase.Columns("DatNet")
            Me.columnDatQnty = MyBase.Columns("DatQnty")
            Me.columnDatDesc = MyBase.Columns("DatDesc")
            Me.columnDatMnth = MyBase.Columns("DatMnth")
            Me.columnDatChNo = MyBase.Columns("DatChNo")
            Me.columnDatCDat = MyBase.Columns("DatCDat")
            Me.columnDatCAct = MyBase.Columns("DatCAct")
            Me.columnDatPost = MyBase.Columns("DatPost")
            Me.columnDatPrno = MyBase.Columns("DatPrno")
            Me.columnDatPaidDisc = MyBase.Columns("DatPaidDisc")
            Me.columnDatPaid = MyBase.Columns("DatPaid")
            Me.columnDatPaidFlag = MyBase.Columns("DatPaidFlag")
            Me.columnDatOptrId = MyBase.Columns("DatOptrId")
            Me.columnDatGenLiability = MyBase.Columns("DatGenLiability")
            Me.columnDatAPRetainage = MyBase.Columns("DatAPRetainage")
            Me.columnDatAPRetn = MyBase.Columns("DatAPRetn")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDatSelect = New Global.System.Data.DataColumn("DatSelect", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatSelect)
            Me.columnDatIdNo = New Global.System.Data.DataColumn("DatIdNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatIdNo)
            Me.columnDatVnNo = New Global.System.Data.DataColumn("DatVnNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatVnNo)
            Me.columnDatInNo = New Global.System.Data.DataColumn("DatInNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatInNo)
            Me.columnDatIAmt = New Global.System.Data.DataColumn("DatIAmt", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatIAmt)
            Me.columnDatType = New Global.System.Data.DataColumn("DatType", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatType)
            Me.columnDatIDat = New Global.System.Data.DataColumn("DatIDat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatIDat)
            Me.columnDatdDat = New Global.System.Data.DataColumn("DatdDat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatdDat)
            Me.columnDatDis = New Global.System.Data.DataColumn("DatDis", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatDis)
            Me.columnDatTerm = New Global.System.Data.DataColumn("DatTerm", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatTerm)
            Me.columnDatAmnt = New Global.System.Data.DataColumn("DatAmnt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatAmnt)
            Me.columnDatDisc = New Global.System.Data.DataColumn("DatDisc", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatDisc)
            Me.columnDatJbNo = New Global.System.Data.DataColumn("DatJbNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatJbNo)
            Me.columnDatPhNo = New Global.System.Data.DataColumn("DatPhNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatPhNo)
            Me.columnDatGlNo = New Global.System.Data.DataColumn("DatGlNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatGlNo)
            Me.columnDatGros = New Global.System.Data.DataColumn("DatGros", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatGros)
            Me.columnDatNet = New Global.System.Data.DataColumn("DatNet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatNet)
            Me.columnDatQnty = New Global.System.Data.DataColumn("DatQnty", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatQnty)
            Me.columnDatDesc = New Global.System.Data.DataColumn("DatDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatDesc)
            Me.columnDatMnth = New Global.System.Data.DataColumn("DatMnth", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatMnth)
            Me.columnDatChNo = New Global.System.Data.DataColumn("DatChNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatChNo)
            Me.columnDatCDat = New Global.System.Data.DataColumn("DatCDat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatCDat)
            Me.columnDatCAct = New Global.System.Data.DataColumn("DatCAct", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatCAct)
            Me.columnDatPost = New Global.System.Data.DataColumn("DatPost", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatPost)
            Me.columnDatPrno = New Global.System.Data.DataColumn("DatPrno", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatPrno)
            Me.columnDatPaidDisc = New Global.System.Data.DataColumn("DatPaidDisc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatPaidDisc)
            Me.columnDatPaid = New Global.System.Data.DataColumn("DatPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatPaid)
            Me.columnDatPaidFlag = New Global.System.Data.DataColumn("DatPaidFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatPaidFlag)
            Me.columnDatOptrId = New Global.System.Data.DataColumn("DatOptrId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatOptrId)
            Me.columnDatGenLiability = New Global.System.Data.DataColumn("DatGenLiability", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatGenLiability)
            Me.columnDatAPRetainage = New Global.System.Data.DataColumn("DatAPRetainage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatAPRetainage)
            Me.columnDatAPRetn = New Global.System.Data.DataColumn("DatAPRetn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatAPRetn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDatIdNo, Me.columnDatVnNo, Me.columnDatInNo}, true))
            Me.columnDatIdNo.AutoIncrement = true
            Me.columnDatIdNo.AllowDBNull = false
            Me.columnDatVnNo.AllowDBNull = false
            Me.columnDatInNo.AllowDBNull = false
            Me.columnDatInNo.MaxLength = 15
            Me.columnDatGlNo.MaxLength = 13
            Me.columnDatDesc.MaxLength = 30
            Me.columnDatOptrId.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAPDATTEMPRow() As APDATTEMPRow
            Return CType(Me.NewRow,APDATTEMPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New APDATTEMPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(APDATTEMPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent APDATTEMPRowChanged(Me, New APDATTEMPRowChangeEvent(CType(e.Row,APDATTEMPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent APDATTEMPRowChanging(Me, New APDATTEMPRowChangeEvent(CType(e.Row,APDATTEMPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent APDATTEMPRowDeleted(Me, New APDATTEMPRowChangeEvent(CType(e.Row,APDATTEMPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent APDATTEMPRowDeleting(Me, New APDATTEMPRowChangeEvent(CType(e.Row,APDATTEMPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAPDATTEMPRow(ByVal row As APDATTEMPRow)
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
            attribute2.FixedValue = "APDATTEMPDataTable"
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
    Partial Public Class BRDepositsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnBRSor As Global.System.Data.DataColumn
        
        Private columnBRDate As Global.System.Data.DataColumn
        
        Private columnBRRefr As Global.System.Data.DataColumn
        
        Private columnBRAcct As Global.System.Data.DataColumn
        
        Private columnBRDbit As Global.System.Data.DataColumn
        
        Private columnBRCrdt As Global.System.Data.DataColumn
        
        Private columnBRComnt As Global.System.Data.DataColumn
        
        Private columnBRClr As Global.System.Data.DataColumn
        
        Private columnBRRecDate As Global.System.Data.DataColumn
        
        Private columnBRRecCounter As Global.System.Data.DataColumn
        
        Private columnPostedFrom As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BRDeposits"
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
        Public ReadOnly Property BRSorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRSor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BRDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BRRefrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRRefr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BRAcctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRAcct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BRDbitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRDbit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BRCrdtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRCrdt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BRComntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRComnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BRClrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRClr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BRRecDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRRecDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BRRecCounterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRRecCounter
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BRDepositsRow
            Get
                Return CType(Me.Rows(index),BRDepositsRow)
            End Get
        End Property
        
        Public Event BRDepositsRowChanging As BRDepositsRowChangeEventHandler
        
        Public Event BRDepositsRowChanged As BRDepositsRowChangeEventHandler
        
        Public Event BRDepositsRowDeleting As BRDepositsRowChangeEventHandler
        
        Public Event BRDepositsRowDeleted As BRDepositsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBRDepositsRow(ByVal row As BRDepositsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBRDepositsRow(ByVal BRSor As String, ByVal BRDate As Date, ByVal BRRefr As String, ByVal BRAcct As String, ByVal BRDbit As Decimal, ByVal BRCrdt As Decimal, ByVal BRComnt As String, ByVal BRClr As Boolean, ByVal BRRecDate As Date, ByVal BRRecCounter As Integer, ByVal PostedFrom As String) As BRDepositsRow
            Dim rowBRDepositsRow As BRDepositsRow = CType(Me.NewRow,BRDepositsRow)
            Dim columnValuesArray() As Object = New Object() {BRSor, BRDate, BRRefr, BRAcct, BRDbit, BRCrdt, BRComnt, BRClr, BRRecDate, BRRecCounter, PostedFrom}
            rowBRDepositsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBRDepositsRow)
            Return rowBRDepositsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BRDepositsDataTable = CType(MyBase.Clone,BRDepositsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BRDepositsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnBRSor = MyBase.Columns("BRSor")
            Me.columnBRDate = MyBase.Columns("BRDate")
            Me.columnBRRefr = MyBase.Columns("BRRefr")
            Me.columnBRAcct = MyBase.Columns("BRAcct")
            Me.columnBRDbit = MyBase.Columns("BRDbit")
            Me.columnBRCrdt = MyBase.Columns("BRCrdt")
            Me.columnBRComnt = MyBase.Columns("BRComnt")
            Me.columnBRClr = MyBase.Columns("BRClr")
            Me.columnBRRecDate = MyBase.Columns("BRRecDate")
            Me.columnBRRecCounter = MyBase.Columns("BRRecCounter")
            Me.columnPostedFrom = MyBase.Columns("PostedFrom")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnBRSor = New Global.System.Data.DataColumn("BRSor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRSor)
            Me.columnBRDate = New Global.System.Data.DataColumn("BRDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRDate)
            Me.columnBRRefr = New Global.System.Data.DataColumn("BRRefr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRRefr)
            Me.columnBRAcct = New Global.System.Data.DataColumn("BRAcct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRAcct)
            Me.columnBRDbit = New Global.System.Data.DataColumn("BRDbit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRDbit)
            Me.columnBRCrdt = New Global.System.Data.DataColumn("BRCrdt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRCrdt)
            Me.columnBRComnt = New Global.System.Data.DataColumn("BRComnt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRComnt)
            Me.columnBRClr = New Global.System.Data.DataColumn("BRClr", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRClr)
            Me.columnBRRecDate = New Global.System.Data.DataColumn("BRRecDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRRecDate)
            Me.columnBRRecCounter = New Global.System.Data.DataColumn("BRRecCounter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRRecCounter)
            Me.columnPostedFrom = New Global.System.Data.DataColumn("PostedFrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostedFrom)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBRRecCounter}, false))
            Me.columnBRSor.MaxLength = 2
            Me.columnBRRefr.MaxLength = 15
            Me.columnBRAcct.MaxLength = 13
            Me.columnBRComnt.MaxLength = 50
            Me.columnBRRecCounter.AllowDBNull = false
            Me.columnBRRecCounter.Unique = true
            Me.columnPostedFrom.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBRDepositsRow() As BRDepositsRow
            Return CType(Me.NewRow,BRDepositsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BRDepositsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BRDepositsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BRDepositsRowChanged(Me, New BRDepositsRowChangeEvent(CType(e.Row,BRDepositsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BRDepositsRowChanging(Me, New BRDepositsRowChangeEvent(CType(e.Row,BRDepositsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BRDepositsRowDeleted(Me, New BRDepositsRowChangeEvent(CType(e.Row,BRDepositsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BRDepositsRowDeleting(Me, New BRDepositsRowChangeEvent(CType(e.Row,BRDepositsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBRDepositsRow(ByVal row As BRDepositsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
