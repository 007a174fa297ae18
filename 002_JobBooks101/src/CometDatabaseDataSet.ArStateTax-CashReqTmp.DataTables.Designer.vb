Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArStateTaxDataTable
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
        Public ReadOnly Property StateNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StateNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatePerc1DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatePerc1Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatePerc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatePerc1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatePerc2DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatePerc2Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatePerc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatePerc2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatePerc3DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatePerc3Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatePerc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatePerc3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatePerc4DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatePerc4Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatePerc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatePerc4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatePerc5DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatePerc5Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatePerc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatePerc5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StateAbbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateAbbr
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ArStateTaxRow
            Get
                Return CType(Me.Rows(index),ArStateTaxRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddArStateTaxRow(ByVal row As ArStateTaxRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddArStateTaxRow(ByVal StateNo As Short, ByVal StateName As String, ByVal StatePerc1Desc As String, ByVal StatePerc1 As Byte, ByVal StatePerc2Desc As String, ByVal StatePerc2 As Byte, ByVal StatePerc3Desc As String, ByVal StatePerc3 As Byte, ByVal StatePerc4Desc As String, ByVal StatePerc4 As Byte, ByVal StatePerc5Desc As String, ByVal StatePerc5 As Byte, ByVal StateAbbr As String) As ArStateTaxRow
            Dim rowArStateTaxRow As ArStateTaxRow = CType(Me.NewRow,ArStateTaxRow)
            Dim columnValuesArray() As Object = New Object() {StateNo, StateName, StatePerc1Desc, StatePerc1, StatePerc2Desc, StatePerc2, StatePerc3Desc, StatePerc3, StatePerc4Desc, StatePerc4, StatePerc5Desc, StatePerc5, StateAbbr}
            rowArStateTaxRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArStateTaxRow)
            Return rowArStateTaxRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByStateNo(ByVal StateNo As Short) As ArStateTaxRow
            Return CType(Me.Rows.Find(New Object() {StateNo}),ArStateTaxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ArStateTaxDataTable = CType(MyBase.Clone,ArStateTaxDataTable)
            cln.InitVars
            Return  cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArStateTaxDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnStateNo = MyBase.Columns("StateNo")
            Me.columnStateName = MyBase.Columns("StateName")
            Me.columnStatePerc1Desc = MyBase.Columns("StatePerc1Desc")
            Me.columnStatePerc1 = MyBase.Columns("StatePerc1")
            Me.columnStatePerc2Desc = MyBase.Columns("StatePerc2Desc")
            Me.columnStatePerc2 = MyBase.Columns("StatePerc2")
            Me.columnStatePerc3Desc = MyBase.Columns("StatePerc3Desc")
            Me.columnStatePerc3 = MyBase.Columns("StatePerc3")
            Me.columnStatePerc4Desc = MyBase.Columns("StatePerc4Desc")
            Me.columnStatePerc4 = MyBase.Columns("StatePerc4")
            Me.columnStatePerc5Desc = MyBase.Columns("StatePerc5Desc")
            Me.columnStatePerc5 = MyBase.Columns("StatePerc5")
            Me.columnStateAbbr = MyBase.Columns("StateAbbr")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnStateNo = New Global.System.Data.DataColumn("StateNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateNo)
            Me.columnStateName = New Global.System.Data.DataColumn("StateName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateName)
            Me.columnStatePerc1Desc = New Global.System.Data.DataColumn("StatePerc1Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatePerc1Desc)
            Me.columnStatePerc1 = New Global.System.Data.DataColumn("StatePerc1", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatePerc1)
            Me.columnStatePerc2Desc = New Global.System.Data.DataColumn("StatePerc2Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatePerc2Desc)
            Me.columnStatePerc2 = New Global.System.Data.DataColumn("StatePerc2", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatePerc2)
            Me.columnStatePerc3Desc = New Global.System.Data.DataColumn("StatePerc3Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatePerc3Desc)
            Me.columnStatePerc3 = New Global.System.Data.DataColumn("StatePerc3", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatePerc3)
            Me.columnStatePerc4Desc = New Global.System.Data.DataColumn("StatePerc4Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatePerc4Desc)
            Me.columnStatePerc4 = New Global.System.Data.DataColumn("StatePerc4", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatePerc4)
            Me.columnStatePerc5Desc = New Global.System.Data.DataColumn("StatePerc5Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatePerc5Desc)
            Me.columnStatePerc5 = New Global.System.Data.DataColumn("StatePerc5", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatePerc5)
            Me.columnStateAbbr = New Global.System.Data.DataColumn("StateAbbr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateAbbr)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnStateNo}, true))
            Me.columnStateNo.AllowDBNull = false
            Me.columnStateNo.Unique = true
            Me.columnStateName.MaxLength = 20
            Me.columnStatePerc1Desc.MaxLength = 20
            Me.columnStatePerc2Desc.MaxLength = 20
            Me.columnStatePerc3Desc.MaxLength = 20
            Me.columnStatePerc4Desc.MaxLength = 20
            Me.columnStatePerc5Desc.MaxLength = 20
            Me.columnStateAbbr.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewArStateTaxRow() As ArStateTaxRow
            Return CType(Me.NewRow,ArStateTaxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ArStateTaxRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ArStateTaxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ArStateTaxRowChangedEvent) Is Nothing) Then
                RaiseEvent ArStateTaxRowChanged(Me, New ArStateTaxRowChangeEvent(CType(e.Row,ArStateTaxRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ArStateTaxRowChangingEvent) Is Nothing) Then
                RaiseEvent ArStateTaxRowChanging(Me, New ArStateTaxRowChangeEvent(CType(e.Row,ArStateTaxRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ArStateTaxRowDeletedEvent) Is Nothing) Then
                RaiseEvent ArStateTaxRowDeleted(Me, New ArStateTaxRowChangeEvent(CType(e.Row,ArStateTaxRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ArStateTaxRowDeletingEvent) Is Nothing) Then
                RaiseEvent ArStateTaxRowDeleting(Me, New ArStateTaxRowChangeEvent(CType(e.Row,ArStateTaxRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveArStateTaxRow(ByVal row As ArStateTaxRow)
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
            attribute2.FixedValue = "ArStateTaxDataTable"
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
    Partial Public Class CashReqTmpDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncshVendor As Global.System.Data.DataColumn
        
        Private columncshTerm As Global.System.Data.DataColumn
        
        Private columncshInNo As Global.System.Data.DataColumn
        
        Private columncshPrj As Global.System.Data.DataColumn
        
        Private columncshJob As Global.System.Data.DataColumn
        
        Private columncshIDate As Global.System.Data.DataColumn
        
        Private columncshGross As Global.System.Data.DataColumn
        
        Private columncshDiscount As Global.System.Data.DataColumn
        
        Private columncshDDate As Global.System.Data.DataColumn
        
        Private columncshGenLiability As Global.System.Data.DataColumn
        
        Private columncshAPRetainage As Global.System.Data.DataColumn
        
        Private columncshAPRetn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CashReqTmp"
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
        Public ReadOnly Property cshVendorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncshVendor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cshTermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncshTerm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cshInNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncshInNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cshPrjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncshPrj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cshJobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncshJob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cshIDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncshIDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cshGrossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncshGross
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cshDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncshDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cshDDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncshDDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cshGenLiabilityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncshGenLiability
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cshAPRetainageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncshAPRetainage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cshAPRetnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncshAPRetn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CashReqTmpRow
            Get
                Return CType(Me.Rows(index),CashReqTmpRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCashReqTmpRow(ByVal row As CashReqTmpRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCashReqTmpRow(ByVal cshVendor As Short, ByVal cshTerm As Byte, ByVal cshInNo As String, ByVal cshPrj As Byte, ByVal cshJob As Integer, ByVal cshIDate As Date, ByVal cshGross As Decimal, ByVal cshDiscount As Decimal, ByVal cshDDate As Date, ByVal cshGenLiability As Decimal, ByVal cshAPRetainage As Decimal, ByVal cshAPRetn As Boolean) As CashReqTmpRow
            Dim rowCashReqTmpRow As CashReqTmpRow = CType(Me.NewRow,CashReqTmpRow)
            Dim columnValuesArray() As Object = New Object() {cshVendor, cshTerm, cshInNo, cshPrj, cshJob, cshIDate, cshGross, cshDiscount, cshDDate, cshGenLiability, cshAPRetainage, cshAPRetn}
            rowCashReqTmpRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCashReqTmpRow)
            Return rowCashReqTmpRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CashReqTmpDataTable = CType(MyBase.Clone,CashReqTmpDataTable)
            cln.InitVars
            Return  cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CashReqTmpDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncshVendor = MyBase.Columns("cshVendor")
            Me.columncshTerm = MyBase.Columns("cshTerm")
            Me.columncshInNo = MyBase.Columns("cshInNo")
            Me.columncshPrj = MyBase.Columns("cshPrj")
            Me.columncshJob = MyBase.Columns("cshJob")
            Me.columncshIDate = MyBase.Columns("cshIDate")
            Me.columncshGross = MyBase.Columns("cshGross")
            Me.columncshDiscount = MyBase.Columns("cshDiscount")
            Me.columncshDDate = MyBase.Columns("cshDDate")
            Me.columncshGenLiability = MyBase.Columns("cshGenLiability")
            Me.columncshAPRetainage = MyBase.Columns("cshAPRetainage")
            Me.columncshAPRetn = MyBase.Columns("cshAPRetn")
        End Sub
        
    End Class
    
End Class
