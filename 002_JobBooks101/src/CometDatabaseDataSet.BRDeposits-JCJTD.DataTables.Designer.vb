Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BRDepositsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            attribute2.FixedValue = "BRDepositsDataTable"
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
    Partial Public Class JCJTDDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDatSelect As Global.System.Data.DataColumn
        
        Private columnDatID As Global.System.Data.DataColumn
        
        Private columnDatSource As Global.System.Data.DataColumn
        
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
        
        Private columnDatPrNo As Global.System.Data.DataColumn
        
        Private columnDatPaidDisc As Global.System.Data.DataColumn
        
        Private columnDatPaid As Global.System.Data.DataColumn
        
        Private columnDatPaidFlag As Global.System.Data.DataColumn
        
        Private columnDatARBilledDate As Global.System.Data.DataColumn
        
        Private columnDatARBillSelect As Global.System.Data.DataColumn
        
        Private columnDatARBillInvNo As Global.System.Data.DataColumn
        
        Private columnDatARBillCat As Global.System.Data.DataColumn
        
        Private columnDatARCustNo As Global.System.Data.DataColumn
        
        Private columnDatARMarkupType As Global.System.Data.DataColumn
        
        Private columnDatGenLiability As Global.System.Data.DataColumn
        
        Private columnDatAPRetainage As Global.System.Data.DataColumn
        
        Private columnDatAPRetn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "JCJTD"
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
        Public ReadOnly Property DatIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatSource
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
        Public ReadOnly Property DatPrNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatPrNo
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
        Public ReadOnly Property DatARBilledDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatARBilledDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatARBillSelectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatARBillSelect
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatARBillInvNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatARBillInvNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatARBillCatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatARBillCat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatARCustNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatARCustNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatARMarkupTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatARMarkupType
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As JCJTDRow
            Get
                Return CType(Me.Rows(index),JCJTDRow)
            End Get
        End Property
        
        Public Event JCJTDRowChanging As JCJTDRowChangeEventHandler
        
        Public Event JCJTDRowChanged As JCJTDRowChangeEventHandler
        
        Public Event JCJTDRowDeleting As JCJTDRowChangeEventHandler
        
        Public Event JCJTDRowDeleted As JCJTDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddJCJTDRow(ByVal row As JCJTDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddJCJTDRow( _
                    ByVal DatSelect As Boolean,  _
                    ByVal DatSource As String,  _
                    ByVal DatIdNo As Integer,  _
                    ByVal parentAPVENRowByAPVEN_JCJTD As APVENRow,  _
                    ByVal DatInNo As String,  _
                    ByVal DatIAmt As Single,  _
                    ByVal DatType As Byte,  _
                    ByVal DatIDat As Date,  _
                    ByVal DatdDat As Date,  _
                    ByVal DatDis As Byte,  _
                    ByVal DatTerm As Byte,  _
                    ByVal DatAmnt As Decimal,  _
                    ByVal DatDisc As Single,  _
                    ByVal DatJbNo As Integer,  _
                    ByVal DatPhNo As Integer,  _
                    ByVal DatGlNo As String,  _
                    ByVal DatGros As Decimal,  _
                    ByVal DatNet As Decimal,  _
                    ByVal DatQnty As Single,  _
                    ByVal DatDesc As String,  _
                    ByVal DatMnth As Byte,  _
                    ByVal DatChNo As Integer,  _
                    ByVal DatCDat As Date,  _
                    ByVal DatCAct As Byte,  _
                    ByVal DatPost As Boolean,  _
                    ByVal DatPrNo As Byte,  _
                    ByVal DatPaidDisc As Decimal,  _
                    ByVal DatPaid As Decimal,  _
                    ByVal DatPaidFlag As Boolean,  _
                    ByVal DatARBilledDate As Date,  _
                    ByVal DatARBillSelect As Boolean,  _
                    ByVal DatARBillInvNo As String,  _
                    ByVal DatARBillCat As Integer,  _
                    ByVal DatARCustNo As Integer,  _
                    ByVal DatARMarkupType As String,  _
                    ByVal DatGenLiability As Decimal,  _
                    ByVal DatAPRetainage As Decimal,  _
                    ByVal DatAPRetn As Boolean) As JCJTDRow
            Dim rowJCJTDRow As JCJTDRow = CType(Me.NewRow,JCJTDRow)
            Dim columnValuesArray() As Object = New Object() {DatSelect, Nothing, DatSource, DatIdNo, Nothing, DatInNo, DatIAmt, DatType, DatIDat, DatdDat, DatDis, DatTerm, DatAmnt, DatDisc, DatJbNo, DatPhNo, DatGlNo, DatGros, DatNet, DatQnty, DatDesc, DatMnth, DatChNo, DatCDat, DatCAct, DatPost, DatPrNo, DatPaidDisc, DatPaid, DatPaidFlag, DatARBilledDate, DatARBillSelect, DatARBillInvNo, DatARBillCat, DatARCustNo, DatARMarkupType, DatGenLiability, DatAPRetainage, DatAPRetn}
            If (Not (parentAPVENRowByAPVEN_JCJTD) Is Nothing) Then
                columnValuesArray(4) = parentAPVENRowByAPVEN_JCJTD(1)
            End If
            rowJCJTDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJCJTDRow)
            Return rowJCJTDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDatID(ByVal DatID As Integer) As JCJTDRow
            Return CType(Me.Rows.Find(New Object() {DatID}),JCJTDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JCJTDDataTable = CType(MyBase.Clone,JCJTDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JCJTDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDatSelect = MyBase.Columns("DatSelect")
            Me.columnDatID = MyBase.Columns("DatID")
            Me.columnDatSource = MyBase.Columns("DatSource")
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
            Me.columnDatPrNo = MyBase.Columns("DatPrNo")
            Me.columnDatPaidDisc = MyBase.Columns("DatPaidDisc")
            Me.columnDatPaid = MyBase.Columns("DatPaid")
            Me.columnDatPaidFlag = MyBase.Columns("DatPaidFlag")
            Me.columnDatARBilledDate = MyBase.Columns("DatARBilledDate")
            Me.columnDatARBillSelect = MyBase.Columns("DatARBillSelect")
            Me.columnDatARBillInvNo = MyBase.Columns("DatARBillInvNo")
            Me.columnDatARBillCat = MyBase.Columns("DatARBillCat")
            Me.columnDatARCustNo = MyBase.Columns("DatARCustNo")
            Me.columnDatARMarkupType = MyBase.Columns("DatARMarkupType")
            Me.columnDatGenLiability = MyBase.Columns("DatGenLiability")
            Me.columnDatAPRetainage = MyBase.Columns("DatAPRetainage")
            Me.columnDatAPRetn = MyBase.Columns("DatAPRetn")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDatSelect = New Global.System.Data.DataColumn("DatSelect", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatSelect)
            Me.columnDatID = New Global.System.Data.DataColumn("DatID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatID)
            Me.columnDatSource = New Global.System.Data.DataColumn("DatSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatSource)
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
            Me.columnDatPrNo = New Global.System.Data.DataColumn("DatPrNo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatPrNo)
            Me.columnDatPaidDisc = New Global.System.Data.DataColumn("DatPaidDisc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatPaidDisc)
            Me.columnDatPaid = New Global.System.Data.DataColumn("DatPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatPaid)
            Me.columnDatPaidFlag = New Global.System.Data.DataColumn("DatPaidFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatPaidFlag)
            Me.columnDatARBilledDate = New Global.System.Data.DataColumn("DatARBilledDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatARBilledDate)
            Me.columnDatARBillSelect = New Global.System.Data.DataColumn("DatARBillSelect", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatARBillSelect)
            Me.columnDatARBillInvNo = New Global.System.Data.DataColumn("DatARBillInvNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatARBillInvNo)
            Me.columnDatARBillCat = New Global.System.Data.DataColumn("DatARBillCat", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatARBillCat)
            Me.columnDatARCustNo = New Global.System.Data.DataColumn("DatARCustNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatARCustNo)
            Me.columnDatARMarkupType = New Global.System.Data.DataColumn("DatARMarkupType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatARMarkupType)
            Me.columnDatGenLiability = New Global.System.Data.DataColumn("DatGenLiability", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatGenLiability)
            Me.columnDatAPRetainage = New Global.System.Data.DataColumn("DatAPRetainage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatAPRetainage)
            Me.columnDatAPRetn = New Global.System.Data.DataColumn("DatAPRetn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatAPRetn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDatID}, true))
            Me.columnDatID.AutoIncrement = true
            Me.columnDatID.AllowDBNull = false
            Me.columnDatID.Unique = true
            Me.columnDatSource.MaxLength = 2
            Me.columnDatInNo.MaxLength = 15
            Me.columnDatGlNo.MaxLength = 13
            Me.columnDatDesc.MaxLength = 30
            Me.columnDatARBillInvNo.MaxLength = 15
            Me.columnDatARMarkupType.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewJCJTDRow() As JCJTDRow
            Return CType(Me.NewRow,JCJTDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JCJTDRow(builder)
        End Function
        
    End Class
    
End Class
