Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qrySHACTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qrySHACTRowDeletedEvent) Is Nothing) Then
                RaiseEvent qrySHACTRowDeleted(Me, New qrySHACTRowChangeEvent(CType(e.Row,qrySHACTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qrySHACTRowDeletingEvent) Is Nothing) Then
                RaiseEvent qrySHACTRowDeleting(Me, New qrySHACTRowChangeEvent(CType(e.Row,qrySHACTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqrySHACTRow(ByVal row As qrySHACTRow)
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
            attribute2.FixedValue = "qrySHACTDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qryTEMPListRecsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnUserFilter As Global.System.Data.DataColumn
        
        Private columnRptDate As Global.System.Data.DataColumn
        
        Private columnActAcct As Global.System.Data.DataColumn
        
        Private columnSchedMin As Global.System.Data.DataColumn
        
        Private columnSchedMax As Global.System.Data.DataColumn
        
        Private columnSchedActBugt01Sum As Global.System.Data.DataColumn
        
        Private columnSchedActBugt02Sum As Global.System.Data.DataColumn
        
        Private columnSchedActBugt03Sum As Global.System.Data.DataColumn
        
        Private columnSchedActBugt04Sum As Global.System.Data.DataColumn
        
        Private columnSchedActBugt05Sum As Global.System.Data.DataColumn
        
        Private columnSchedActBugt06Sum As Global.System.Data.DataColumn
        
        Private columnSchedActBugt07Sum As Global.System.Data.DataColumn
        
        Private columnSchedActBugt08Sum As Global.System.Data.DataColumn
        
        Private columnSchedActBugt09Sum As Global.System.Data.DataColumn
        
        Private columnSchedActBugt10Sum As Global.System.Data.DataColumn
        
        Private columnSchedActBugt11Sum As Global.System.Data.DataColumn
        
        Private columnSchedActBugt12Sum As Global.System.Data.DataColumn
        
        Private columnSchedActBugt13Sum As Global.System.Data.DataColumn
        
        Private columnSchedActBugtQtr1 As Global.System.Data.DataColumn
        
        Private columnSchedActBugtQtr2 As Global.System.Data.DataColumn
        
        Private columnSchedActBugtQtr3 As Global.System.Data.DataColumn
        
        Private columnSchedActBugtQtr4 As Global.System.Data.DataColumn
        
        Private columnSchedActBugtQtr5 As Global.System.Data.DataColumn
        
        Private columnSchedActBegSum As Global.System.Data.DataColumn
        
        Private columnSchedActBaln01Sum As Global.System.Data.DataColumn
        
        Private columnSchedActBaln02Sum As Global.System.Data.DataColumn
        
        Private columnSchedActBaln03Sum As Global.System.Data.DataColumn
        
        Private columnSchedActBaln04Sum As Global.System.Data.DataColumn
        
        Private columnSchedActBaln05Sum As Global.System.Data.DataColumn
        
        Private columnSchedActBaln06Sum As Global.System.Data.DataColumn
        
        Private columnSchedActBaln07Sum As Global.System.Data.DataColumn
        
        Private columnSchedActBaln08Sum As Global.System.Data.DataColumn
        
        Private columnSchedActBaln09Sum As Global.System.Data.DataColumn
        
        Private columnSchedActBaln10Sum As Global.System.Data.DataColumn
        
        Private columnSchedActBaln11Sum As Global.System.Data.DataColumn
        
        Private columnSchedActBaln12Sum As Global.System.Data.DataColumn
        
        Private columnSchedActBaln13Sum As Global.System.Data.DataColumn
        
        Private columnSchedActBalnQtr1 As Global.System.Data.DataColumn
        
        Private columnSchedActBalnQtr2 As Global.System.Data.DataColumn
        
        Private columnSchedActBalnQtr3 As Global.System.Data.DataColumn
        
        Private columnSchedActBalnQtr4 As Global.System.Data.DataColumn
        
        Private columnSchedActBalnQtr5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryTEMPListRecs"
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
        Public ReadOnly Property UserFilterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFilter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RptDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRptDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActAcctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActAcct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBugt01SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBugt01Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBugt02SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBugt02Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBugt03SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBugt03Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBugt04SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBugt04Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBugt05SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBugt05Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBugt06SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBugt06Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBugt07SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBugt07Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBugt08SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBugt08Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBugt09SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBugt09Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBugt10SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBugt10Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBugt11SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBugt11Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBugt12SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBugt12Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBugt13SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBugt13Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBugtQtr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBugtQtr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBugtQtr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBugtQtr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBugtQtr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBugtQtr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBugtQtr4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBugtQtr4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBugtQtr5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBugtQtr5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBegSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBegSum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBaln01SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBaln01Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBaln02SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBaln02Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBaln03SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBaln03Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBaln04SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBaln04Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBaln05SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBaln05Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBaln06SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBaln06Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBaln07SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBaln07Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBaln08SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBaln08Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBaln09SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBaln09Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBaln10SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBaln10Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBaln11SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBaln11Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBaln12SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBaln12Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBaln13SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBaln13Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBalnQtr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBalnQtr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBalnQtr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBalnQtr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBalnQtr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBalnQtr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBalnQtr4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBalnQtr4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActBalnQtr5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBalnQtr5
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qryTEMPListRecsRow
            Get
                Return CType(Me.Rows(index),qryTEMPListRecsRow)
            End Get
        End Property
        
        '''<summary>
        '''Occurs when a row is being changed.
        '''</summary>
        Public Event qryTEMPListRecsRowChanging As qryTEMPListRecsRowChangeEventHandler
        
        '''<summary>
        '''Occurs when a row had been changed.
        '''</summary>
        Public Event qryTEMPListRecsRowChanged As qryTEMPListRecsRowChangeEventHandler
        
        '''<summary>
        '''Occurs when a row is being deleted.
        '''</summary>
        Public Event qryTEMPListRecsRowDeleting As qryTEMPListRecsRowChangeEventHandler
        
        '''<summary>
        '''Occurs when a row had been deleted.
        '''</summary>
        Public Event qryTEMPListRecsRowDeleted As qryTEMPListRecsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqryTEMPListRecsRow(ByVal row As qryTEMPListRecsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqryTEMPListRecsRow( _
                    ByVal UserFilter As String,  _
                    ByVal RptDate As Date,  _
                    ByVal ActAcct As String,  _
                    ByVal SchedMin As String,  _
                    ByVal SchedMax As String,  _
                    ByVal SchedActBugt01Sum As Decimal,  _
                    ByVal SchedActBugt02Sum As Decimal,  _
                    ByVal SchedActBugt03Sum As Decimal,  _
                    ByVal SchedActBugt04Sum As Decimal,  _
                    ByVal SchedActBugt05Sum As Decimal,  _
                    ByVal SchedActBugt06Sum As Decimal,  _
                    ByVal SchedActBugt07Sum As Decimal,  _
                    ByVal SchedActBugt08Sum As Decimal,  _
                    ByVal SchedActBugt09Sum As Decimal,  _
                    ByVal SchedActBugt10Sum As Decimal,  _
                    ByVal SchedActBugt11Sum As Decimal,  _
                    ByVal SchedActBugt12Sum As Decimal,  _
                    ByVal SchedActBugt13Sum As Decimal,  _
                    ByVal SchedActBugtQtr1 As Decimal,  _
                    ByVal SchedActBugtQtr2 As Decimal,  _
                    ByVal SchedActBugtQtr3 As Decimal,  _
                    ByVal SchedActBugtQtr4 As Decimal,  _
                    ByVal SchedActBugtQtr5 As Decimal,  _
                    ByVal SchedActBegSum As Decimal,  _
                    ByVal SchedActBaln01Sum As Decimal,  _
                    ByVal SchedActBaln02Sum As Decimal,  _
                    ByVal SchedActBaln03Sum As Decimal,  _
                    ByVal SchedActBaln04Sum As Decimal,  _
                    ByVal SchedActBaln05Sum As Decimal,  _
                    ByVal SchedActBaln06Sum As Decimal,  _
                    ByVal SchedActBaln07Sum As Decimal,  _
                    ByVal SchedActBaln08Sum As Decimal,  _
                    ByVal SchedActBaln09Sum As Decimal,  _
                    ByVal SchedActBaln10Sum As Decimal,  _
                    ByVal SchedActBaln11Sum As Decimal,  _
                    ByVal SchedActBaln12Sum As Decimal,  _
                    ByVal SchedActBaln13Sum As Decimal,  _
                    ByVal SchedActBalnQtr1 As Decimal,  _
                    ByVal SchedActBalnQtr2 As Decimal,  _
                    ByVal SchedActBalnQtr3 As Decimal,  _
                    ByVal SchedActBalnQtr4 As Decimal,  _
                    ByVal SchedActBalnQtr5 As Decimal) As qryTEMPListRecsRow
            Dim rowqryTEMPListRecsRow As qryTEMPListRecsRow = CType(Me.NewRow,qryTEMPListRecsRow)
            Dim columnValuesArray() As Object = New Object() {UserFilter, RptDate, ActAcct, SchedMin, SchedMax, SchedActBugt01Sum, SchedActBugt02Sum, SchedActBugt03Sum, SchedActBugt04Sum, SchedActBugt05Sum, SchedActBugt06Sum, SchedActBugt07Sum, SchedActBugt08Sum, SchedActBugt09Sum, SchedActBugt10Sum, SchedActBugt11Sum, SchedActBugt12Sum, SchedActBugt13Sum, SchedActBugtQtr1, SchedActBugtQtr2, SchedActBugtQtr3, SchedActBugtQtr4, SchedActBugtQtr5, SchedActBegSum, SchedActBaln01Sum, SchedActBaln02Sum, SchedActBaln03Sum, SchedActBaln04Sum, SchedActBaln05Sum, SchedActBaln06Sum, SchedActBaln07Sum, SchedActBaln08Sum, SchedActBaln09Sum, SchedActBaln10Sum, SchedActBaln11Sum, SchedActBaln12Sum, SchedActBaln13Sum, SchedActBalnQtr1, SchedActBalnQtr2, SchedActBalnQtr3, SchedActBalnQtr4, SchedActBalnQtr5}
            rowqryTEMPListRecsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqryTEMPListRecsRow)
            Return rowqryTEMPListRecsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryTEMPListRecsDataTable = CType(MyBase.Clone,qryTEMPListRecsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryTEMPListRecsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnUserFilter = MyBase.Columns("UserFilter")
            Me.columnRptDate = MyBase.Columns("RptDate")
            Me.columnActAcct = MyBase.Columns("ActAcct")
            Me.columnSchedMin = MyBase.Columns("SchedMin")
            Me.columnSchedMax = MyBase.Columns("SchedMax")
            Me.columnSchedActBugt01Sum = MyBase.Columns("SchedActBugt01Sum")
            Me.columnSchedActBugt02Sum = MyBase.Columns("SchedActBugt02Sum")
            Me.columnSchedActBugt03Sum = MyBase.Columns("SchedActBugt03Sum")
            Me.columnSchedActBugt04Sum = MyBase.Columns("SchedActBugt04Sum")
            Me.columnSchedActBugt05Sum = MyBase.Columns("SchedActBugt05Sum")
            Me.columnSchedActBugt06Sum = MyBase.Columns("SchedActBugt06Sum")
            Me.columnSchedActBugt07Sum = MyBase.Columns("SchedActBugt07Sum")
            Me.columnSchedActBugt08Sum = MyBase.Columns("SchedActBugt08Sum")
            Me.columnSchedActBugt09Sum = MyBase.Columns("SchedActBugt09Sum")
            Me.columnSchedActBugt10Sum = MyBase.Columns("SchedActBugt10Sum")
            Me.columnSchedActBugt11Sum = MyBase.Columns("SchedActBugt11Sum")
            Me.columnSchedActBugt12Sum = MyBase.Columns("SchedActBugt12Sum")
            Me.columnSchedActBugt13Sum = MyBase.Columns("SchedActBugt13Sum")
            Me.columnSchedActBugtQtr1 = MyBase.Columns("SchedActBugtQtr1")
            Me.columnSchedActBugtQtr2 = MyBase.Columns("SchedActBugtQtr2")
            Me.columnSchedActBugtQtr3 = MyBase.Columns("SchedActBugtQtr3")
            Me.columnSchedActBugtQtr4 = MyBase.Columns("SchedActBugtQtr4")
            Me.columnSchedActBugtQtr5 = MyBase.Columns("SchedActBugtQtr5")
            Me.columnSchedActBegSum = MyBase.Columns("SchedActBegSum")
            Me.columnSchedActBaln01Sum = MyBase.Columns("SchedActBaln01Sum")
            Me.columnSchedActBaln02Sum = MyBase.Columns("SchedActBaln02Sum")
            Me.columnSchedActBaln03Sum = MyBase.Columns("SchedActBaln03Sum")
            Me.columnSchedActBaln04Sum = MyBase.Columns("SchedActBaln04Sum")
            Me.columnSchedActBaln05Sum = MyBase.Columns("SchedActBaln05Sum")
            Me.columnSchedActBaln06Sum = MyBase.Columns("SchedActBaln06Sum")
            Me.columnSchedActBaln07Sum = MyBase.Columns("SchedActBaln07Sum")
            Me.columnSchedActBaln08Sum = MyBase.Columns("SchedActBaln08Sum")
            Me.columnSchedActBaln09Sum = MyBase.Columns("SchedActBaln09Sum")
            Me.columnSchedActBaln10Sum = MyBase.Columns("SchedActBaln10Sum")
            Me.columnSchedActBaln11Sum = MyBase.Columns("SchedActBaln11Sum")
            Me.columnSchedActBaln12Sum = MyBase.Columns("SchedActBaln12Sum")
            Me.columnSchedActBaln13Sum = MyBase.Columns("SchedActBaln13Sum")
            Me.columnSchedActBalnQtr1 = MyBase.Columns("SchedActBalnQtr1")
            Me.columnSchedActBalnQtr2 = MyBase.Columns("SchedActBalnQtr2")
            Me.columnSchedActBalnQtr3 = MyBase.Columns("SchedActBalnQtr3")
            Me.columnSchedActBalnQtr4 = MyBase.Columns("SchedActBalnQtr4")
            Me.columnSchedActBalnQtr5 = MyBase.Columns("SchedActBalnQtr5")
        End Sub
        
    End Class
    
End Class
