Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class APWCLDataTable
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
            attribute2.FixedValue = "APWCLDataTable"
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
    Public Class ArCountytaxDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnStateNo As Global.System.Data.DataColumn
        
        Private columnCntyNo As Global.System.Data.DataColumn
        
        Private columnCntyName As Global.System.Data.DataColumn
        
        Private columnTax1Desc As Global.System.Data.DataColumn
        
        Private columnTax1rate As Global.System.Data.DataColumn
        
        Private columnTax2Desc As Global.System.Data.DataColumn
        
        Private columnTax2rate As Global.System.Data.DataColumn
        
        Private columnTax3Desc As Global.System.Data.DataColumn
        
        Private columnTax3rate As Global.System.Data.DataColumn
        
        Private columnTax4Desc As Global.System.Data.DataColumn
        
        Private columnTax4rate As Global.System.Data.DataColumn
        
        Private columnTax5Desc As Global.System.Data.DataColumn
        
        Private columnTax5rate As Global.System.Data.DataColumn
        
        Private columnTax6Desc As Global.System.Data.DataColumn
        
        Private columnTax6rate As Global.System.Data.DataColumn
        
        Private columnTax7Desc As Global.System.Data.DataColumn
        
        Private columnTax7rate As Global.System.Data.DataColumn
        
        Private columnTax8Desc As Global.System.Data.DataColumn
        
        Private columnTax8rate As Global.System.Data.DataColumn
        
        Private columnTax9Desc As Global.System.Data.DataColumn
        
        Private columnTax9rate As Global.System.Data.DataColumn
        
        Private columnTax10Desc As Global.System.Data.DataColumn
        
        Private columnTax10rate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ArCountytax"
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
        Public ReadOnly Property StateNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CntyNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCntyNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CntyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCntyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax1DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax1Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax1rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax1rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax2DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax2Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax2rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax2rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax3DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax3Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax3rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax3rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax4DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax4Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax4rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax4rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax5DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax5Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax5rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax5rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax6DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax6Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax6rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax6rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax7DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax7Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax7rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax7rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax8DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax8Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax8rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax8rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax9DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax9Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax9rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax9rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax10DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax10Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax10rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax10rate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ArCountytaxRow
            Get
                Return CType(Me.Rows(index),ArCountytaxRow)
            End Get
        End Property
        
        Public Event ArCountytaxRowChanging As ArCountytaxRowChangeEventHandler
        
        Public Event ArCountytaxRowChanged As ArCountytaxRowChangeEventHandler
        
        Public Event ArCountytaxRowDeleting As ArCountytaxRowChangeEventHandler
        
        Public Event ArCountytaxRowDeleted As ArCountytaxRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddArCountytaxRow(ByVal row As ArCountytaxRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddArCountytaxRow( _
                    ByVal StateNo As Short,  _
                    ByVal CntyNo As Short,  _
                    ByVal CntyName As String,  _
                    ByVal Tax1Desc As String,  _
                    ByVal Tax1rate As Single,  _
                    ByVal Tax2Desc As String,  _
                    ByVal Tax2rate As Single,  _
                    ByVal Tax3Desc As String,  _
                    ByVal Tax3rate As Single,  _
                    ByVal Tax4Desc As String,  _
                    ByVal Tax4rate As Single,  _
                    ByVal Tax5Desc As String,  _
                    ByVal Tax5rate As Single,  _
                    ByVal Tax6Desc As String,  _
                    ByVal Tax6rate As Single,  _
                    ByVal Tax7Desc As String,  _
                    ByVal Tax7rate As Single,  _
                    ByVal Tax8Desc As String,  _
                    ByVal Tax8rate As Single,  _
                    ByVal Tax9Desc As String,  _
                    ByVal Tax9rate As Single,  _
                    ByVal Tax10Desc As String,  _
                    ByVal Tax10rate As Single) As ArCountytaxRow
            Dim rowArCountytaxRow As ArCountytaxRow = CType(Me.NewRow,ArCountytaxRow)
            Dim columnValuesArray() As Object = New Object() {StateNo, CntyNo, CntyName, Tax1Desc, Tax1rate, Tax2Desc, Tax2rate, Tax3Desc, Tax3rate, Tax4Desc, Tax4rate, Tax5Desc, Tax5rate, Tax6Desc, Tax6rate, Tax7Desc, Tax7rate, Tax8Desc, Tax8rate, Tax9Desc, Tax9rate, Tax10Desc, Tax10rate}
            rowArCountytaxRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArCountytaxRow)
            Return rowArCountytaxRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByStateNoCntyNo(ByVal StateNo As Short, ByVal CntyNo As Short) As ArCountytaxRow
            Return CType(Me.Rows.Find(New Object() {StateNo, CntyNo}),ArCountytaxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ArCountytaxDataTable = CType(MyBase.Clone,ArCountytaxDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArCountytaxDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnStateNo = MyBase.Columns("StateNo")
            Me.columnCntyNo = MyBase.Columns("CntyNo")
            Me.columnCntyName = MyBase.Columns("CntyName")
            Me.columnTax1Desc = MyBase.Columns("Tax1Desc")
            Me.columnTax1rate = MyBase.Columns("Tax1rate")
            Me.columnTax2Desc = MyBase.Columns("Tax2Desc")
            Me.columnTax2rate = MyBase.Columns("Tax2rate")
            Me.columnTax3Desc = MyBase.Columns("Tax3Desc")
            Me.columnTax3rate = MyBase.Columns("Tax3rate")
            Me.columnTax4Desc = MyBase.Columns("Tax4Desc")
            Me.columnTax4rate = MyBase.Columns("Tax4rate")
            Me.columnTax5Desc = MyBase.Columns("Tax5Desc")
            Me.columnTax5rate = MyBase.Columns("Tax5rate")
            Me.columnTax6Desc = MyBase.Columns("Tax6Desc")
            Me.columnTax6rate = MyBase.Columns("Tax6rate")
            Me.columnTax7Desc = MyBase.Columns("Tax7Desc")
            Me.columnTax7rate = MyBase.Columns("Tax7rate")
            Me.columnTax8Desc = MyBase.Columns("Tax8Desc")
            Me.columnTax8rate = MyBase.Columns("Tax8rate")
            Me.columnTax9Desc = MyBase.Columns("Tax9Desc")
            Me.columnTax9rate = MyBase.Columns("Tax9rate")
            Me.columnTax10Desc = MyBase.Columns("Tax10Desc")
            Me.columnTax10rate = MyBase.Columns("Tax10rate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnStateNo = New Global.System.Data.DataColumn("StateNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateNo)
            Me.columnCntyNo = New Global.System.Data.DataColumn("CntyNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCntyNo)
            Me.columnCntyName = New Global.System.Data.DataColumn("CntyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCntyName)
            Me.columnTax1Desc = New Global.System.Data.DataColumn("Tax1Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax1Desc)
            Me.columnTax1rate = New Global.System.Data.DataColumn("Tax1rate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax1rate)
            Me.columnTax2Desc = New Global.System.Data.DataColumn("Tax2Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax2Desc)
            Me.columnTax2rate = New Global.System.Data.DataColumn("Tax2rate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax2rate)
            Me.columnTax3Desc = New Global.System.Data.DataColumn("Tax3Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax3Desc)
            Me.columnTax3rate = New Global.System.Data.DataColumn("Tax3rate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax3rate)
            Me.columnTax4Desc = New Global.System.Data.DataColumn("Tax4Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax4Desc)
            Me.columnTax4rate = New Global.System.Data.DataColumn("Tax4rate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax4rate)
            Me.columnTax5Desc = New Global.System.Data.DataColumn("Tax5Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax5Desc)
            Me.columnTax5rate = New Global.System.Data.DataColumn("Tax5rate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax5rate)
            Me.columnTax6Desc = New Global.System.Data.DataColumn("Tax6Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax6Desc)
            Me.columnTax6rate = New Global.System.Data.DataColumn("Tax6rate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax6rate)
            Me.columnTax7Desc = New Global.System.Data.DataColumn("Tax7Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax7Desc)
            Me.columnTax7rate = New Global.System.Data.DataColumn("Tax7rate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax7rate)
            Me.columnTax8Desc = New Global.System.Data.DataColumn("Tax8Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax8Desc)
            Me.columnTax8rate = New Global.System.Data.DataColumn("Tax8rate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax8rate)
            Me.columnTax9Desc = New Global.System.Data.DataColumn("Tax9Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax9Desc)
            Me.columnTax9rate = New Global.System.Data.DataColumn("Tax9rate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax9rate)
            Me.columnTax10Desc = New Global.System.Data.DataColumn("Tax10Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax10Desc)
            Me.columnTax10rate = New Global.System.Data.DataColumn("Tax10rate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax10rate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnStateNo, Me.columnCntyNo}, true))
            Me.columnStateNo.AllowDBNull = false
            Me.columnCntyNo.AllowDBNull = false
            Me.columnCntyName.MaxLength = 20
            Me.columnTax1Desc.MaxLength = 20
            Me.columnTax2Desc.MaxLength = 20
            Me.columnTax3Desc.MaxLength = 20
            Me.columnTax4Desc.MaxLength = 20
            Me.columnTax5Desc.MaxLength = 20
            Me.columnTax6Desc.MaxLength = 20
            Me.columnTax7Desc.MaxLength = 20
            Me.columnTax8Desc.MaxLength = 20
            Me.columnTax9Desc.MaxLength = 20
            Me.columnTax10Desc.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewArCountytaxRow() As ArCountytaxRow
            Return CType(Me.NewRow,ArCountytaxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ArCountytaxRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ArCountytaxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ArCountytaxRowChangedEvent) Is Nothing) Then
                RaiseEvent ArCountytaxRowChanged(Me, New ArCountytaxRowChangeEvent(CType(e.Row,ArCountytaxRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ArCountytaxRowChangingEvent) Is Nothing) Then
                RaiseEvent ArCountytaxRowChanging(Me, New ArCountytaxRowChangeEvent(CType(e.Row,ArCountytaxRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ArCountytaxRowDeletedEvent) Is Nothing) Then
                RaiseEvent ArCountytaxRowDeleted(Me, New ArCountytaxRowChangeEvent(CType(e.Row,ArCountytaxRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ArCountytaxRowDeletingEvent) Is Nothing) Then
                RaiseEvent ArCountytaxRowDeleting(Me, New ArCountytaxRowChangeEvent(CType(e.Row,ArCountytaxRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveArCountytaxRow(ByVal row As ArCountytaxRow)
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
            attribute2.FixedValue = "ArCountytaxDataTable"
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
    Partial Public Class ArStateTaxDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnStateNo As Global.System.Data.DataColumn
        
        Private columnStateName As Global.System.Data.DataColumn
        
        Private columnStatePerc1Desc As Global.System.Data.DataColumn
        
        Private columnStatePerc1 As Global.System.Data.DataColumn
        
        Private columnStatePerc2Desc As Global.System.Data.DataColumn
        
        Private columnStatePerc2 As Global.System.Data.DataColumn
        
        Private columnStatePerc3Desc As Global.System.Data.DataColumn
        
        Private columnStatePerc3 As Global.System.Data.DataColumn
        
        Private columnStatePerc4Desc As Global.System.Data.DataColumn
        
        Private columnStatePerc4 As Global.System.Data.DataColumn
        
        Private columnStatePerc5Desc As Global.System.Data.DataColumn
        
        Private columnStatePerc5 As Global.System.Data.DataColumn
        
        Private columnStateAbbr As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ArStateTax"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event ArStateTaxRowChanging As ArStateTaxRowChangeEventHandler
        
        Public Event ArStateTaxRowChanged As ArStateTaxRowChangeEventHandler
        
        Public Event ArStateTaxRowDeleting As ArStateTaxRowChangeEventHandler
        
        Public Event ArStateTaxRowDeleted As ArStateTaxRowChangeEventHandler
        
    End Class
    
End Class
