Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReportDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event ReportRowChanging As ReportRowChangeEventHandler
        
        Public Event ReportRowChanged As ReportRowChangeEventHandler
        
        Public Event ReportRowDeleting As ReportRowChangeEventHandler
        
        Public Event ReportRowDeleted As ReportRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddReportRow(ByVal row As ReportRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddReportRow(ByVal ReportLine As String, ByVal Eject As Boolean) As ReportRow
            Dim rowReportRow As ReportRow = CType(Me.NewRow,ReportRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ReportLine, Eject}
            rowReportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowReportRow)
            Return rowReportRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As ReportRow
            Return CType(Me.Rows.Find(New Object() {ID}),ReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ReportDataTable = CType(MyBase.Clone,ReportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ReportDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnReportLine = MyBase.Columns("ReportLine")
            Me.columnEject = MyBase.Columns("Eject")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnReportLine = New Global.System.Data.DataColumn("ReportLine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportLine)
            Me.columnEject = New Global.System.Data.DataColumn("Eject", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEject)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnReportLine.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewReportRow() As ReportRow
            Return CType(Me.NewRow,ReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ReportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ReportRowChanged(Me, New ReportRowChangeEvent(CType(e.Row,ReportRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ReportRowChanging(Me, New ReportRowChangeEvent(CType(e.Row,ReportRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ReportRowDeleted(Me, New ReportRowChangeEvent(CType(e.Row,ReportRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ReportRowDeleting(Me, New ReportRowChangeEvent(CType(e.Row,ReportRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveReportRow(ByVal row As ReportRow)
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
            attribute2.FixedValue = "ReportDataTable"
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
    Partial Public Class SHACTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnActAcct As Global.System.Data.DataColumn
        
        Private columnActType As Global.System.Data.DataColumn
        
        Private columnActGroup As Global.System.Data.DataColumn
        
        Private columnActOpt As Global.System.Data.DataColumn
        
        Private columnActDesc As Global.System.Data.DataColumn
        
        Private columnActBugt1 As Global.System.Data.DataColumn
        
        Private columnActBugt2 As Global.System.Data.DataColumn
        
        Private columnActBugt3 As Global.System.Data.DataColumn
        
        Private columnActBugt4 As Global.System.Data.DataColumn
        
        Private columnActBugt5 As Global.System.Data.DataColumn
        
        Private columnActBugt6 As Global.System.Data.DataColumn
        
        Private columnActBugt7 As Global.System.Data.DataColumn
        
        Private columnActBugt8 As Global.System.Data.DataColumn
        
        Private columnActBugt9 As Global.System.Data.DataColumn
        
        Private columnActBugt10 As Global.System.Data.DataColumn
        
        Private columnActBugt11 As Global.System.Data.DataColumn
        
        Private columnActBugt12 As Global.System.Data.DataColumn
        
        Private columnActBugt13 As Global.System.Data.DataColumn
        
        Private columnActBeg As Global.System.Data.DataColumn
        
        Private columnActBaln1 As Global.System.Data.DataColumn
        
        Private columnActBaln2 As Global.System.Data.DataColumn
        
        Private columnActBaln3 As Global.System.Data.DataColumn
        
        Private columnActBaln4 As Global.System.Data.DataColumn
        
        Private columnActBaln5 As Global.System.Data.DataColumn
        
        Private columnActBaln6 As Global.System.Data.DataColumn
        
        Private columnActBaln7 As Global.System.Data.DataColumn
        
        Private columnActBaln8 As Global.System.Data.DataColumn
        
        Private columnActBaln9 As Global.System.Data.DataColumn
        
        Private columnActBaln10 As Global.System.Data.DataColumn
        
        Private columnActBaln11 As Global.System.Data.DataColumn
        
        Private columnActBaln12 As Global.System.Data.DataColumn
        
        Private columnActBaln13 As Global.System.Data.DataColumn
        
        Private columnActPrior1 As Global.System.Data.DataColumn
        
        Private columnActPrior2 As Global.System.Data.DataColumn
        
        Private columnActPrior3 As Global.System.Data.DataColumn
        
        Private columnActPrior4 As Global.System.Data.DataColumn
        
        Private columnActPrior5 As Global.System.Data.DataColumn
        
        Private columnActPrior6 As Global.System.Data.DataColumn
        
        Private columnActPrior7 As Global.System.Data.DataColumn
        
        Private columnActPrior8 As Global.System.Data.DataColumn
        
        Private columnActPrior9 As Global.System.Data.DataColumn
        
        Private columnActPrior10 As Global.System.Data.DataColumn
        
        Private columnActPrior11 As Global.System.Data.DataColumn
        
        Private columnActPrior12 As Global.System.Data.DataColumn
        
        Private columnActPrior13 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SHACT"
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
        Public ReadOnly Property ActAcctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActAcct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActOptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActOpt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActBugt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActBugt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActBugt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActBugt2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActBugt3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActBugt3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActBugt4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActBugt4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActBugt5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActBugt5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActBugt6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActBugt6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActBugt7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActBugt7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActBugt8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActBugt8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActBugt9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActBugt9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActBugt10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActBugt10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActBugt11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActBugt11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActBugt12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActBugt12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActBugt13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActBugt13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActBegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActBeg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActBaln1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActBaln1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActBaln2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActBaln2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActBaln3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActBaln3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActBaln4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActBaln4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActBaln5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActBaln5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActBaln6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActBaln6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActBaln7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActBaln7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActBaln8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActBaln8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActBaln9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActBaln9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActBaln10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActBaln10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActBaln11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActBaln11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActBaln12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActBaln12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActBaln13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActBaln13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActPrior1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActPrior1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActPrior2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActPrior2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActPrior3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActPrior3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActPrior4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActPrior4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActPrior5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActPrior5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActPrior6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActPrior6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActPrior7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActPrior7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActPrior8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActPrior8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActPrior9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActPrior9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActPrior10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActPrior10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActPrior11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActPrior11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActPrior12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActPrior12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActPrior13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActPrior13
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SHACTRow
            Get
                Return CType(Me.Rows(index),SHACTRow)
            End Get
        End Property
        
        Public Event SHACTRowChanging As SHACTRowChangeEventHandler
        
        Public Event SHACTRowChanged As SHACTRowChangeEventHandler
        
        Public Event SHACTRowDeleting As SHACTRowChangeEventHandler
        
        Public Event SHACTRowDeleted As SHACTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSHACTRow(ByVal row As SHACTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSHACTRow( _
                    ByVal ActAcct As String,  _
                    ByVal ActType As String,  _
                    ByVal ActGroup As String,  _
                    ByVal ActOpt As Byte,  _
                    ByVal ActDesc As String,  _
                    ByVal ActBugt1 As Decimal,  _
                    ByVal ActBugt2 As Decimal,  _
                    ByVal ActBugt3 As Decimal,  _
                    ByVal ActBugt4 As Decimal,  _
                    ByVal ActBugt5 As Decimal,  _
                    ByVal ActBugt6 As Decimal,  _
                    ByVal ActBugt7 As Decimal,  _
                    ByVal ActBugt8 As Decimal,  _
                    ByVal ActBugt9 As Decimal,  _
                    ByVal ActBugt10 As Decimal,  _
                    ByVal ActBugt11 As Decimal,  _
                    ByVal ActBugt12 As Decimal,  _
                    ByVal ActBugt13 As Decimal,  _
                    ByVal ActBeg As Decimal,  _
                    ByVal ActBaln1 As Decimal,  _
                    ByVal ActBaln2 As Decimal,  _
                    ByVal ActBaln3 As Decimal,  _
                    ByVal ActBaln4 As Decimal,  _
                    ByVal ActBaln5 As Decimal,  _
                    ByVal ActBaln6 As Decimal,  _
                    ByVal ActBaln7 As Decimal,  _
                    ByVal ActBaln8 As Decimal,  _
                    ByVal ActBaln9 As Decimal,  _
                    ByVal ActBaln10 As Decimal,  _
                    ByVal ActBaln11 As Decimal,  _
                    ByVal ActBaln12 As Decimal,  _
                    ByVal ActBaln13 As Decimal,  _
                    ByVal ActPrior1 As Decimal,  _
                    ByVal ActPrior2 As Decimal,  _
                    ByVal ActPrior3 As Decimal,  _
                    ByVal ActPrior4 As Decimal,  _
                    ByVal ActPrior5 As Decimal,  _
                    ByVal ActPrior6 As Decimal,  _
                    ByVal ActPrior7 As Decimal,  _
                    ByVal ActPrior8 As Decimal,  _
                    ByVal ActPrior9 As Decimal,  _
                    ByVal ActPrior10 As Decimal,  _
                    ByVal ActPrior11 As Decimal,  _
                    ByVal ActPrior12 As Decimal,  _
                    ByVal ActPrior13 As Decimal) As SHACTRow
            Dim rowSHACTRow As SHACTRow = CType(Me.NewRow,SHACTRow)
            Dim columnValuesArray() As Object = New Object() {ActAcct, ActType, ActGroup, ActOpt, ActDesc, ActBugt1, ActBugt2, ActBugt3, ActBugt4, ActBugt5, ActBugt6, ActBugt7, ActBugt8, ActBugt9, ActBugt10, ActBugt11, ActBugt12, ActBugt13, ActBeg, ActBaln1, ActBaln2, ActBaln3, ActBaln4, ActBaln5, ActBaln6, ActBaln7, ActBaln8, ActBaln9, ActBaln10, ActBaln11, ActBaln12, ActBaln13, ActPrior1, ActPrior2, ActPrior3, ActPrior4, ActPrior5, ActPrior6, ActPrior7, ActPrior8, ActPrior9, ActPrior10, ActPrior11, ActPrior12, ActPrior13}
            rowSHACTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSHACTRow)
            Return rowSHACTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByActAcct(ByVal ActAcct As String) As SHACTRow
            Return CType(Me.Rows.Find(New Object() {ActAcct}),SHACTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SHACTDataTable = CType(MyBase.Clone,SHACTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SHACTDataTable
        End Function
        
    End Class
    
End Class
