Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ApDatInvDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnApDatRec As Global.System.Data.DataColumn
        
        Private columnapdatven As Global.System.Data.DataColumn
        
        Private columnapdatinv As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ApDatInv"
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
        Public ReadOnly Property ApDatRecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApDatRec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property apdatvenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnapdatven
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property apdatinvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnapdatinv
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ApDatInvRow
            Get
                Return CType(Me.Rows(index),ApDatInvRow)
            End Get
        End Property
        
        Public Event ApDatInvRowChanging As ApDatInvRowChangeEventHandler
        
        Public Event ApDatInvRowChanged As ApDatInvRowChangeEventHandler
        
        Public Event ApDatInvRowDeleting As ApDatInvRowChangeEventHandler
        
        Public Event ApDatInvRowDeleted As ApDatInvRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddApDatInvRow(ByVal row As ApDatInvRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddApDatInvRow(ByVal apdatven As Short, ByVal apdatinv As String) As ApDatInvRow
            Dim rowApDatInvRow As ApDatInvRow = CType(Me.NewRow,ApDatInvRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, apdatven, apdatinv}
            rowApDatInvRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowApDatInvRow)
            Return rowApDatInvRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByApDatRec(ByVal ApDatRec As Integer) As ApDatInvRow
            Return CType(Me.Rows.Find(New Object() {ApDatRec}),ApDatInvRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ApDatInvDataTable = CType(MyBase.Clone,ApDatInvDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ApDatInvDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnApDatRec = MyBase.Columns("ApDatRec")
            Me.columnapdatven = MyBase.Columns("apdatven")
            Me.columnapdatinv = MyBase.Columns("apdatinv")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnApDatRec = New Global.System.Data.DataColumn("ApDatRec", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApDatRec)
            Me.columnapdatven = New Global.System.Data.DataColumn("apdatven", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnapdatven)
            Me.columnapdatinv = New Global.System.Data.DataColumn("apdatinv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnapdatinv)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnApDatRec}, true))
            Me.columnApDatRec.AutoIncrement = true
            Me.columnApDatRec.AllowDBNull = false
            Me.columnApDatRec.Unique = true
            Me.columnapdatinv.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewApDatInvRow() As ApDatInvRow
            Return CType(Me.NewRow,ApDatInvRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ApDatInvRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ApDatInvRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ApDatInvRowChangedEvent) Is Nothing) Then
                RaiseEvent ApDatInvRowChanged(Me, New ApDatInvRowChangeEvent(CType(e.Row,ApDatInvRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ApDatInvRowChangingEvent) Is Nothing) Then
                RaiseEvent ApDatInvRowChanging(Me, New ApDatInvRowChangeEvent(CType(e.Row,ApDatInvRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ApDatInvRowDeletedEvent) Is Nothing) Then
                RaiseEvent ApDatInvRowDeleted(Me, New ApDatInvRowChangeEvent(CType(e.Row,ApDatInvRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ApDatInvRowDeletingEvent) Is Nothing) Then
                RaiseEvent ApDatInvRowDeleting(Me, New ApDatInvRowChangeEvent(CType(e.Row,ApDatInvRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveApDatInvRow(ByVal row As ApDatInvRow)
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
            attribute2.FixedValue = "ApDatInvDataTable"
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
    Partial Public Class APDATTEMPDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDatSelect As Global.System.Data.DataColumn
        
        Private columnDatIdNo As Global.System.Data.DataColumn
        
        Private columnDatVnNo As Global.System.Data.DataColumn
        
        Private columnDatInNo As Global.System.Data.DataColumn
        
        Private columnDatIAmt As Global.System.Data.DataColumn
        
        Private columnDatType As Global.System.Data.DataColumn
        
        Private columnDatIDat As Global.System.Data.DataColumn
        
        Private columnDatdDat As Global.System.Data.DataColumn
        
        Private columnDatDis As Global.System.Data.DataColumn
        
        Private columnDatTerm As Global.System.Data.DataColumn
        
        Private columnDatAmnt As Global.System.Data.DataColumn
        
        Private columnDatDisc As Global.System.Data.DataColumn
        
        Private columnDatJbNo As Global.System.Data.DataColumn
        
        Private columnDatPhNo As Global.System.Data.DataColumn
        
        Private columnDatGlNo As Global.System.Data.DataColumn
        
        Private columnDatGros As Global.System.Data.DataColumn
        
        Private columnDatNet As Global.System.Data.DataColumn
        
        Private columnDatQnty As Global.System.Data.DataColumn
        
        Private columnDatDesc As Global.System.Data.DataColumn
        
        Private columnDatMnth As Global.System.Data.DataColumn
        
        Private columnDatChNo As Global.System.Data.DataColumn
        
        Private columnDatCDat As Global.System.Data.DataColumn
        
        Private columnDatCAct As Global.System.Data.DataColumn
        
        Private columnDatPost As Global.System.Data.DataColumn
        
        Private columnDatPrno As Global.System.Data.DataColumn
        
        Private columnDatPaidDisc As Global.System.Data.DataColumn
        
        Private columnDatPaid As Global.System.Data.DataColumn
        
        Private columnDatPaidFlag As Global.System.Data.DataColumn
        
        Private columnDatOptrId As Global.System.Data.DataColumn
        
        Private columnDatGenLiability As Global.System.Data.DataColumn
        
        Private columnDatAPRetainage As Global.System.Data.DataColumn
        
        Private columnDatAPRetn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "APDATTEMP"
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
        Public ReadOnly Property DatSelectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatSelect
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatIdNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatIdNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatVnNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatVnNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatInNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatInNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatIAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatIAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatIDatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatIDat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatdDatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatdDat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatDisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatDis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatTermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatTerm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatAmntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatAmnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatDiscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatDisc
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
        Public ReadOnly Property DatGlNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatGlNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatGrosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatGros
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatNetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatNet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatQntyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatQnty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatMnthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatMnth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatChNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatChNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatCDatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatCDat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatCActColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatCAct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatPostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatPost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatPrnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatPrno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatPaidDiscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatPaidDisc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatPaidFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatPaidFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatOptrIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatOptrId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatGenLiabilityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatGenLiability
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatAPRetainageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatAPRetainage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatAPRetnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatAPRetn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As APDATTEMPRow
            Get
                Return CType(Me.Rows(index),APDATTEMPRow)
            End Get
        End Property
        
        Public Event APDATTEMPRowChanging As APDATTEMPRowChangeEventHandler
        
        Public Event APDATTEMPRowChanged As APDATTEMPRowChangeEventHandler
        
        Public Event APDATTEMPRowDeleting As APDATTEMPRowChangeEventHandler
        
        Public Event APDATTEMPRowDeleted As APDATTEMPRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAPDATTEMPRow(ByVal row As APDATTEMPRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAPDATTEMPRow(ByVal DatSelect As Boolean, ByVal DatVnNo As Short, ByVal DatInNo As String, ByVal DatIAmt As Single, ByVal DatType As Byte, ByVal DatIDat As Date, ByVal DatdDat As Date, ByVal DatDis As Byte, ByVal DatTerm As Byte, ByVal DatAmnt As Decimal, ByVal DatDisc As Single, ByVal DatJbNo As Integer, ByVal DatPhNo As Integer, ByVal DatGlNo As String, ByVal DatGros As Decimal, ByVal DatNet As Decimal, ByVal DatQnty As Single, ByVal DatDesc As String, ByVal DatMnth As Byte, ByVal DatChNo As Integer, ByVal DatCDat As Date, ByVal DatCAct As Byte, ByVal DatPost As Boolean, ByVal DatPrno As Byte, ByVal DatPaidDisc As Decimal, ByVal DatPaid As Decimal, ByVal DatPaidFlag As Boolean, ByVal DatOptrId As String, ByVal DatGenLiability As Decimal, ByVal DatAPRetainage As Decimal, ByVal DatAPRetn As Boolean) As APDATTEMPRow
            Dim rowAPDATTEMPRow As APDATTEMPRow = CType(Me.NewRow, APDATTEMPRow)
            Dim columnValuesArray() As Object = New Object() {DatSelect, Nothing, DatVnNo, DatInNo, DatIAmt, DatType, DatIDat, DatdDat, DatDis, DatTerm, DatAmnt, DatDisc, DatJbNo, DatPhNo, DatGlNo, DatGros, DatNet, DatQnty, DatDesc, DatMnth, DatChNo, DatCDat, DatCAct, DatPost, DatPrno, DatPaidDisc, DatPaid, DatPaidFlag, DatOptrId, DatGenLiability, DatAPRetainage, DatAPRetn}
            rowAPDATTEMPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAPDATTEMPRow)
            Return rowAPDATTEMPRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDatIdNoDatVnNoDatInNo(ByVal DatIdNo As Integer, ByVal DatVnNo As Short, ByVal DatInNo As String) As APDATTEMPRow
            Return CType(Me.Rows.Find(New Object() {DatIdNo, DatVnNo, DatInNo}),APDATTEMPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As APDATTEMPDataTable = CType(MyBase.Clone,APDATTEMPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New APDATTEMPDataTable
        End Function
        
    End Class
    
End Class
