Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryTEMPListRecsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnUserFilter = New Global.System.Data.DataColumn("UserFilter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFilter)
            Me.columnRptDate = New Global.System.Data.DataColumn("RptDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRptDate)
            Me.columnActAcct = New Global.System.Data.DataColumn("ActAcct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActAcct)
            Me.columnSchedMin = New Global.System.Data.DataColumn("SchedMin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedMin)
            Me.columnSchedMax = New Global.System.Data.DataColumn("SchedMax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedMax)
            Me.columnSchedActBugt01Sum = New Global.System.Data.DataColumn("SchedActBugt01Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBugt01Sum)
            Me.columnSchedActBugt02Sum = New Global.System.Data.DataColumn("SchedActBugt02Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBugt02Sum)
            Me.columnSchedActBugt03Sum = New Global.System.Data.DataColumn("SchedActBugt03Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBugt03Sum)
            Me.columnSchedActBugt04Sum = New Global.System.Data.DataColumn("SchedActBugt04Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBugt04Sum)
            Me.columnSchedActBugt05Sum = New Global.System.Data.DataColumn("SchedActBugt05Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBugt05Sum)
            Me.columnSchedActBugt06Sum = New Global.System.Data.DataColumn("SchedActBugt06Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBugt06Sum)
            Me.columnSchedActBugt07Sum = New Global.System.Data.DataColumn("SchedActBugt07Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBugt07Sum)
            Me.columnSchedActBugt08Sum = New Global.System.Data.DataColumn("SchedActBugt08Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBugt08Sum)
            Me.columnSchedActBugt09Sum = New Global.System.Data.DataColumn("SchedActBugt09Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBugt09Sum)
            Me.columnSchedActBugt10Sum = New Global.System.Data.DataColumn("SchedActBugt10Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBugt10Sum)
            Me.columnSchedActBugt11Sum = New Global.System.Data.DataColumn("SchedActBugt11Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBugt11Sum)
            Me.columnSchedActBugt12Sum = New Global.System.Data.DataColumn("SchedActBugt12Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBugt12Sum)
            Me.columnSchedActBugt13Sum = New Global.System.Data.DataColumn("SchedActBugt13Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBugt13Sum)
            Me.columnSchedActBugtQtr1 = New Global.System.Data.DataColumn("SchedActBugtQtr1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBugtQtr1)
            Me.columnSchedActBugtQtr2 = New Global.System.Data.DataColumn("SchedActBugtQtr2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBugtQtr2)
            Me.columnSchedActBugtQtr3 = New Global.System.Data.DataColumn("SchedActBugtQtr3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBugtQtr3)
            Me.columnSchedActBugtQtr4 = New Global.System.Data.DataColumn("SchedActBugtQtr4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBugtQtr4)
            Me.columnSchedActBugtQtr5 = New Global.System.Data.DataColumn("SchedActBugtQtr5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBugtQtr5)
            Me.columnSchedActBegSum = New Global.System.Data.DataColumn("SchedActBegSum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBegSum)
            Me.columnSchedActBaln01Sum = New Global.System.Data.DataColumn("SchedActBaln01Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBaln01Sum)
            Me.columnSchedActBaln02Sum = New Global.System.Data.DataColumn("SchedActBaln02Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBaln02Sum)
            Me.columnSchedActBaln03Sum = New Global.System.Data.DataColumn("SchedActBaln03Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBaln03Sum)
            Me.columnSchedActBaln04Sum = New Global.System.Data.DataColumn("SchedActBaln04Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBaln04Sum)
            Me.columnSchedActBaln05Sum = New Global.System.Data.DataColumn("SchedActBaln05Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBaln05Sum)
            Me.columnSchedActBaln06Sum = New Global.System.Data.DataColumn("SchedActBaln06Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBaln06Sum)
            Me.columnSchedActBaln07Sum = New Global.System.Data.DataColumn("SchedActBaln07Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBaln07Sum)
            Me.columnSchedActBaln08Sum = New Global.System.Data.DataColumn("SchedActBaln08Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBaln08Sum)
            Me.columnSchedActBaln09Sum = New Global.System.Data.DataColumn("SchedActBaln09Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBaln09Sum)
            Me.columnSchedActBaln10Sum = New Global.System.Data.DataColumn("SchedActBaln10Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBaln10Sum)
            Me.columnSchedActBaln11Sum = New Global.System.Data.DataColumn("SchedActBaln11Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBaln11Sum)
            Me.columnSchedActBaln12Sum = New Global.System.Data.DataColumn("SchedActBaln12Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBaln12Sum)
            Me.columnSchedActBaln13Sum = New Global.System.Data.DataColumn("SchedActBaln13Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBaln13Sum)
            Me.columnSchedActBalnQtr1 = New Global.System.Data.DataColumn("SchedActBalnQtr1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBalnQtr1)
            Me.columnSchedActBalnQtr2 = New Global.System.Data.DataColumn("SchedActBalnQtr2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBalnQtr2)
            Me.columnSchedActBalnQtr3 = New Global.System.Data.DataColumn("SchedActBalnQtr3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBalnQtr3)
            Me.columnSchedActBalnQtr4 = New Global.System.Data.DataColumn("SchedActBalnQtr4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBalnQtr4)
            Me.columnSchedActBalnQtr5 = New Global.System.Data.DataColumn("SchedActBalnQtr5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBalnQtr5)
            Me.columnUserFilter.MaxLength = 255
            Me.columnActAcct.MaxLength = 13
            Me.columnSchedMin.MaxLength = 255
            Me.columnSchedMax.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqryTEMPListRecsRow() As qryTEMPListRecsRow
            Return CType(Me.NewRow,qryTEMPListRecsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryTEMPListRecsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryTEMPListRecsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent qryTEMPListRecsRowChanged(Me, New qryTEMPListRecsRowChangeEvent(CType(e.Row,qryTEMPListRecsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent qryTEMPListRecsRowChanging(Me, New qryTEMPListRecsRowChangeEvent(CType(e.Row,qryTEMPListRecsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent qryTEMPListRecsRowDeleted(Me, New qryTEMPListRecsRowChangeEvent(CType(e.Row,qryTEMPListRecsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent qryTEMPListRecsRowDeleting(Me, New qryTEMPListRecsRowChangeEvent(CType(e.Row,qryTEMPListRecsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqryTEMPListRecsRow(ByVal row As qryTEMPListRecsRow)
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
            attribute2.FixedValue = "qryTEMPListRecsDataTable"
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
    Partial Public Class SHACCDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAccModule As Global.System.Data.DataColumn
        
        Private columnAccAccCode As Global.System.Data.DataColumn
        
        Private columnAccDataEntry As Global.System.Data.DataColumn
        
        Private columnAccReports As Global.System.Data.DataColumn
        
        Private columnAccMaintenance As Global.System.Data.DataColumn
        
        Private columnAccUtilities As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SHACC"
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
        Public ReadOnly Property AccModuleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccModule
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccAccCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccAccCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccDataEntryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccDataEntry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccReportsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccReports
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccMaintenanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccMaintenance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccUtilitiesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccUtilities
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SHACCRow
            Get
                Return CType(Me.Rows(index),SHACCRow)
            End Get
        End Property
        
        Public Event SHACCRowChanging As SHACCRowChangeEventHandler
        
        Public Event SHACCRowChanged As SHACCRowChangeEventHandler
        
        Public Event SHACCRowDeleting As SHACCRowChangeEventHandler
        
        Public Event SHACCRowDeleted As SHACCRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSHACCRow(ByVal row As SHACCRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSHACCRow(ByVal AccModule As String, ByVal AccAccCode As String, ByVal AccDataEntry As Boolean, ByVal AccReports As Boolean, ByVal AccMaintenance As Boolean, ByVal AccUtilities As Boolean) As SHACCRow
            Dim rowSHACCRow As SHACCRow = CType(Me.NewRow,SHACCRow)
            Dim columnValuesArray() As Object = New Object() {AccModule, AccAccCode, AccDataEntry, AccReports, AccMaintenance, AccUtilities}
            rowSHACCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSHACCRow)
            Return rowSHACCRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByAccModuleAccAccCode(ByVal AccModule As String, ByVal AccAccCode As String) As SHACCRow
            Return CType(Me.Rows.Find(New Object() {AccModule, AccAccCode}),SHACCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SHACCDataTable = CType(MyBase.Clone,SHACCDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SHACCDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAccModule = MyBase.Columns("AccModule")
            Me.columnAccAccCode = MyBase.Columns("AccAccCode")
            Me.columnAccDataEntry = MyBase.Columns("AccDataEntry")
            Me.columnAccReports = MyBase.Columns("AccReports")
            Me.columnAccMaintenance = MyBase.Columns("AccMaintenance")
            Me.columnAccUtilities = MyBase.Columns("AccUtilities")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAccModule = New Global.System.Data.DataColumn("AccModule", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccModule)
            Me.columnAccAccCode = New Global.System.Data.DataColumn("AccAccCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccAccCode)
            Me.columnAccDataEntry = New Global.System.Data.DataColumn("AccDataEntry", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccDataEntry)
            Me.columnAccReports = New Global.System.Data.DataColumn("AccReports", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccReports)
            Me.columnAccMaintenance = New Global.System.Data.DataColumn("AccMaintenance", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccMaintenance)
            Me.columnAccUtilities = New Global.System.Data.DataColumn("AccUtilities", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccUtilities)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAccModule, Me.columnAccAccCode}, true))
            Me.columnAccModule.AllowDBNull = false
            Me.columnAccModule.MaxLength = 2
            Me.columnAccAccCode.AllowDBNull = false
            Me.columnAccAccCode.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSHACCRow() As SHACCRow
            Return CType(Me.NewRow,SHACCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SHACCRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SHACCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SHACCRowChanged(Me, New SHACCRowChangeEvent(CType(e.Row,SHACCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SHACCRowChanging(Me, New SHACCRowChangeEvent(CType(e.Row,SHACCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SHACCRowDeleted(Me, New SHACCRowChangeEvent(CType(e.Row,SHACCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SHACCRowDeleting(Me, New SHACCRowChangeEvent(CType(e.Row,SHACCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSHACCRow(ByVal row As SHACCRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
