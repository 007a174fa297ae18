Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class APREGTEMPDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property regInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegType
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As APREGTEMPRow
            Get
                Return CType(Me.Rows(index),APREGTEMPRow)
            End Get
        End Property
        
        Public Event APREGTEMPRowChanging As APREGTEMPRowChangeEventHandler
        
        Public Event APREGTEMPRowChanged As APREGTEMPRowChangeEventHandler
        
        Public Event APREGTEMPRowDeleting As APREGTEMPRowChangeEventHandler
        
        Public Event APREGTEMPRowDeleted As APREGTEMPRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAPREGTEMPRow(ByVal row As APREGTEMPRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAPREGTEMPRow(ByVal regChkAccNo As Byte, ByVal regChkNo As Integer, ByVal regVenNo As Short, ByVal regInNo As String, ByVal regPrNo As Byte, ByVal regJbNo As Integer, ByVal regPhNo As Integer, ByVal regGlNo As String, ByVal regGross As Decimal, ByVal regDiscount As Decimal, ByVal regChkDate As Date, ByVal regInDate As Date, ByVal RegType As Byte, ByVal regGenLiability As Decimal, ByVal regAPRetainage As Decimal, ByVal regAPRetn As Boolean) As APREGTEMPRow
            Dim rowAPREGTEMPRow As APREGTEMPRow = CType(Me.NewRow,APREGTEMPRow)
            Dim columnValuesArray() As Object = New Object() {regChkAccNo, regChkNo, regVenNo, regInNo, regPrNo, regJbNo, regPhNo, regGlNo, regGross, regDiscount, regChkDate, regInDate, RegType, regGenLiability, regAPRetainage, regAPRetn}
            rowAPREGTEMPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAPREGTEMPRow)
            Return rowAPREGTEMPRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As APREGTEMPDataTable = CType(MyBase.Clone,APREGTEMPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New APREGTEMPDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnregChkAccNo = MyBase.Columns("regChkAccNo")
            Me.columnregChkNo = MyBase.Columns("regChkNo")
            Me.columnregVenNo = MyBase.Columns("regVenNo")
            Me.columnregInNo = MyBase.Columns("regInNo")
            Me.columnregPrNo = MyBase.Columns("regPrNo")
            Me.columnregJbNo = MyBase.Columns("regJbNo")
            Me.columnregPhNo = MyBase.Columns("regPhNo")
            Me.columnregGlNo = MyBase.Columns("regGlNo")
            Me.columnregGross = MyBase.Columns("regGross")
            Me.columnregDiscount = MyBase.Columns("regDiscount")
            Me.columnregChkDate = MyBase.Columns("regChkDate")
            Me.columnregInDate = MyBase.Columns("regInDate")
            Me.columnRegType = MyBase.Columns("RegType")
            Me.columnregGenLiability = MyBase.Columns("regGenLiability")
            Me.columnregAPRetainage = MyBase.Columns("regAPRetainage")
            Me.columnregAPRetn = MyBase.Columns("regAPRetn")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnregChkAccNo = New Global.System.Data.DataColumn("regChkAccNo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregChkAccNo)
            Me.columnregChkNo = New Global.System.Data.DataColumn("regChkNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregChkNo)
            Me.columnregVenNo = New Global.System.Data.DataColumn("regVenNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregVenNo)
            Me.columnregInNo = New Global.System.Data.DataColumn("regInNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregInNo)
            Me.columnregPrNo = New Global.System.Data.DataColumn("regPrNo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregPrNo)
            Me.columnregJbNo = New Global.System.Data.DataColumn("regJbNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregJbNo)
            Me.columnregPhNo = New Global.System.Data.DataColumn("regPhNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregPhNo)
            Me.columnregGlNo = New Global.System.Data.DataColumn("regGlNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregGlNo)
            Me.columnregGross = New Global.System.Data.DataColumn("regGross", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregGross)
            Me.columnregDiscount = New Global.System.Data.DataColumn("regDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregDiscount)
            Me.columnregChkDate = New Global.System.Data.DataColumn("regChkDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregChkDate)
            Me.columnregInDate = New Global.System.Data.DataColumn("regInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregInDate)
            Me.columnRegType = New Global.System.Data.DataColumn("RegType", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegType)
            Me.columnregGenLiability = New Global.System.Data.DataColumn("regGenLiability", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregGenLiability)
            Me.columnregAPRetainage = New Global.System.Data.DataColumn("regAPRetainage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregAPRetainage)
            Me.columnregAPRetn = New Global.System.Data.DataColumn("regAPRetn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregAPRetn)
            Me.columnregInNo.MaxLength = 30
            Me.columnregGlNo.MaxLength = 13
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAPREGTEMPRow() As APREGTEMPRow
            Return CType(Me.NewRow,APREGTEMPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New APREGTEMPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(APREGTEMPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.APREGTEMPRowChangedEvent) Is Nothing) Then
                RaiseEvent APREGTEMPRowChanged(Me, New APREGTEMPRowChangeEvent(CType(e.Row,APREGTEMPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.APREGTEMPRowChangingEvent) Is Nothing) Then
                RaiseEvent APREGTEMPRowChanging(Me, New APREGTEMPRowChangeEvent(CType(e.Row,APREGTEMPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.APREGTEMPRowDeletedEvent) Is Nothing) Then
                RaiseEvent APREGTEMPRowDeleted(Me, New APREGTEMPRowChangeEvent(CType(e.Row,APREGTEMPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.APREGTEMPRowDeletingEvent) Is Nothing) Then
                RaiseEvent APREGTEMPRowDeleting(Me, New APREGTEMPRowChangeEvent(CType(e.Row,APREGTEMPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAPREGTEMPRow(ByVal row As APREGTEMPRow)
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
            attribute2.FixedValue = "APREGTEMPDataTable"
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
    Partial Public Class APTRMDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTrmNo As Global.System.Data.DataColumn
        
        Private columnTrmDDay As Global.System.Data.DataColumn
        
        Private columnTrmDis As Global.System.Data.DataColumn
        
        Private columnTrmDays As Global.System.Data.DataColumn
        
        Private columnTrmDate As Global.System.Data.DataColumn
        
        Private columnTrmDesc As Global.System.Data.DataColumn
        
        Private columnTrmdisc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "APTRM"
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
        Public ReadOnly Property TrmNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrmNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TrmDDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrmDDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TrmDisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrmDis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TrmDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrmDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TrmDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrmDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TrmDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrmDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TrmdiscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrmdisc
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As APTRMRow
            Get
                Return CType(Me.Rows(index),APTRMRow)
            End Get
        End Property
        
        Public Event APTRMRowChanging As APTRMRowChangeEventHandler
        
        Public Event APTRMRowChanged As APTRMRowChangeEventHandler
        
        Public Event APTRMRowDeleting As APTRMRowChangeEventHandler
        
        Public Event APTRMRowDeleted As APTRMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAPTRMRow(ByVal row As APTRMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAPTRMRow(ByVal TrmNo As Byte, ByVal TrmDDay As Short, ByVal TrmDis As Single, ByVal TrmDays As Short, ByVal TrmDate As String, ByVal TrmDesc As String, ByVal Trmdisc As String) As APTRMRow
            Dim rowAPTRMRow As APTRMRow = CType(Me.NewRow,APTRMRow)
            Dim columnValuesArray() As Object = New Object() {TrmNo, TrmDDay, TrmDis, TrmDays, TrmDate, TrmDesc, Trmdisc}
            rowAPTRMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAPTRMRow)
            Return rowAPTRMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTrmNo(ByVal TrmNo As Byte) As APTRMRow
            Return CType(Me.Rows.Find(New Object() {TrmNo}),APTRMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As APTRMDataTable = CType(MyBase.Clone,APTRMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New APTRMDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTrmNo = MyBase.Columns("TrmNo")
            Me.columnTrmDDay = MyBase.Columns("TrmDDay")
            Me.columnTrmDis = MyBase.Columns("TrmDis")
            Me.columnTrmDays = MyBase.Columns("TrmDays")
            Me.columnTrmDate = MyBase.Columns("TrmDate")
            Me.columnTrmDesc = MyBase.Columns("TrmDesc")
            Me.columnTrmdisc = MyBase.Columns("Trmdisc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTrmNo = New Global.System.Data.DataColumn("TrmNo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrmNo)
            Me.columnTrmDDay = New Global.System.Data.DataColumn("TrmDDay", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrmDDay)
            Me.columnTrmDis = New Global.System.Data.DataColumn("TrmDis", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrmDis)
            Me.columnTrmDays = New Global.System.Data.DataColumn("TrmDays", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrmDays)
            Me.columnTrmDate = New Global.System.Data.DataColumn("TrmDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrmDate)
            Me.columnTrmDesc = New Global.System.Data.DataColumn("TrmDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrmDesc)
            Me.columnTrmdisc = New Global.System.Data.DataColumn("Trmdisc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrmdisc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTrmNo}, true))
            Me.columnTrmNo.AllowDBNull = false
            Me.columnTrmNo.Unique = true
            Me.columnTrmDate.MaxLength = 2
            Me.columnTrmDesc.MaxLength = 30
            Me.columnTrmdisc.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAPTRMRow() As APTRMRow
            Return CType(Me.NewRow,APTRMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New APTRMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(APTRMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.APTRMRowChangedEvent) Is Nothing) Then
                RaiseEvent APTRMRowChanged(Me, New APTRMRowChangeEvent(CType(e.Row,APTRMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.APTRMRowChangingEvent) Is Nothing) Then
                RaiseEvent APTRMRowChanging(Me, New APTRMRowChangeEvent(CType(e.Row,APTRMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.APTRMRowDeletedEvent) Is Nothing) Then
                RaiseEvent APTRMRowDeleted(Me, New APTRMRowChangeEvent(CType(e.Row,APTRMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.APTRMRowDeletingEvent) Is Nothing) Then
                RaiseEvent APTRMRowDeleting(Me, New APTRMRowChangeEvent(CType(e.Row,APTRMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAPTRMRow(ByVal row As APTRMRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
