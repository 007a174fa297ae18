Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qrySHACTRptDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnActAcct = New Global.System.Data.DataColumn("ActAcct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActAcct)
            Me.columnSchedActBegSum = New Global.System.Data.DataColumn("SchedActBegSum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActBegSum)
            Me.columnSchedMin = New Global.System.Data.DataColumn("SchedMin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedMin)
            Me.columnSchedMax = New Global.System.Data.DataColumn("SchedMax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedMax)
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
            Me.columnShedActBugtQtr1 = New Global.System.Data.DataColumn("ShedActBugtQtr1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShedActBugtQtr1)
            Me.columnShedActBugtQtr2 = New Global.System.Data.DataColumn("ShedActBugtQtr2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShedActBugtQtr2)
            Me.columnShedActBugtQtr3 = New Global.System.Data.DataColumn("ShedActBugtQtr3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShedActBugtQtr3)
            Me.columnShedActBugtQtr4 = New Global.System.Data.DataColumn("ShedActBugtQtr4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShedActBugtQtr4)
            Me.columnShedActBugtQtr5 = New Global.System.Data.DataColumn("ShedActBugtQtr5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShedActBugtQtr5)
            Me.columnSchedActPrior01Sum = New Global.System.Data.DataColumn("SchedActPrior01Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActPrior01Sum)
            Me.columnSchedActPrior02Sum = New Global.System.Data.DataColumn("SchedActPrior02Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActPrior02Sum)
            Me.columnSchedActPrior03Sum = New Global.System.Data.DataColumn("SchedActPrior03Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActPrior03Sum)
            Me.columnSchedActPrior04Sum = New Global.System.Data.DataColumn("SchedActPrior04Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActPrior04Sum)
            Me.columnSchedActPrior05Sum = New Global.System.Data.DataColumn("SchedActPrior05Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActPrior05Sum)
            Me.columnSchedActPrior06Sum = New Global.System.Data.DataColumn("SchedActPrior06Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActPrior06Sum)
            Me.columnSchedActPrior07Sum = New Global.System.Data.DataColumn("SchedActPrior07Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActPrior07Sum)
            Me.columnSchedActPrior08Sum = New Global.System.Data.DataColumn("SchedActPrior08Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActPrior08Sum)
            Me.columnSchedActPrior09Sum = New Global.System.Data.DataColumn("SchedActPrior09Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActPrior09Sum)
            Me.columnSchedActPrior10Sum = New Global.System.Data.DataColumn("SchedActPrior10Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActPrior10Sum)
            Me.columnSchedActPrior11Sum = New Global.System.Data.DataColumn("SchedActPrior11Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActPrior11Sum)
            Me.columnSchedActPrior12Sum = New Global.System.Data.DataColumn("SchedActPrior12Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActPrior12Sum)
            Me.columnSchedActPrior13Sum = New Global.System.Data.DataColumn("SchedActPrior13Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchedActPrior13Sum)
            Me.columnShedActPriorQtr1 = New Global.System.Data.DataColumn("ShedActPriorQtr1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShedActPriorQtr1)
            Me.columnShedActPriorQtr2 = New Global.System.Data.DataColumn("ShedActPriorQtr2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShedActPriorQtr2)
            Me.columnShedActPriorQtr3 = New Global.System.Data.DataColumn("ShedActPriorQtr3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShedActPriorQtr3)
            Me.columnShedActPriorQtr4 = New Global.System.Data.DataColumn("ShedActPriorQtr4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShedActPriorQtr4)
            Me.columnShedActPriorQtr5 = New Global.System.Data.DataColumn("ShedActPriorQtr5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShedActPriorQtr5)
            Me.columnUserFilter = New Global.System.Data.DataColumn("UserFilter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFilter)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnActAcct, Me.columnUserFilter}, true))
            Me.columnActAcct.AllowDBNull = false
            Me.columnActAcct.MaxLength = 13
            Me.columnSchedMin.MaxLength = 255
            Me.columnSchedMax.MaxLength = 255
            Me.columnUserFilter.AllowDBNull = false
            Me.columnUserFilter.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqrySHACTRptRow() As qrySHACTRptRow
            Return CType(Me.NewRow,qrySHACTRptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qrySHACTRptRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qrySHACTRptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qrySHACTRptRowChangedEvent) Is Nothing) Then
                RaiseEvent qrySHACTRptRowChanged(Me, New qrySHACTRptRowChangeEvent(CType(e.Row,qrySHACTRptRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qrySHACTRptRowChangingEvent) Is Nothing) Then
                RaiseEvent qrySHACTRptRowChanging(Me, New qrySHACTRptRowChangeEvent(CType(e.Row,qrySHACTRptRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qrySHACTRptRowDeletedEvent) Is Nothing) Then
                RaiseEvent qrySHACTRptRowDeleted(Me, New qrySHACTRptRowChangeEvent(CType(e.Row,qrySHACTRptRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qrySHACTRptRowDeletingEvent) Is Nothing) Then
                RaiseEvent qrySHACTRptRowDeleting(Me, New qrySHACTRptRowChangeEvent(CType(e.Row,qrySHACTRptRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqrySHACTRptRow(ByVal row As qrySHACTRptRow)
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
            attribute2.FixedValue = "qrySHACTRptDataTable"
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
    Partial Public Class ArBillCodDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnBillCodNo As Global.System.Data.DataColumn
        
        Private columnBillCodDesc As Global.System.Data.DataColumn
        
        Private columnBillCodPrice As Global.System.Data.DataColumn
        
        Private columnBillCodClass As Global.System.Data.DataColumn
        
        Private columnBillCodMtdAmt As Global.System.Data.DataColumn
        
        Private columnBillCodYtdAmt As Global.System.Data.DataColumn
        
        Private columnBillCodPostAcc As Global.System.Data.DataColumn
        
        Private columnBillCodOffsetAct As Global.System.Data.DataColumn
        
        Private columnBillCodTaxble As Global.System.Data.DataColumn
        
        Private columnBillCodCostPlus As Global.System.Data.DataColumn
        
        Private columnBillCodRevByJob As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ArBillCod"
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
        Public ReadOnly Property BillCodNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillCodNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillCodDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillCodDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillCodPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillCodPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillCodClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillCodClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillCodMtdAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillCodMtdAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillCodYtdAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillCodYtdAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillCodPostAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillCodPostAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillCodOffsetActColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillCodOffsetAct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillCodTaxbleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillCodTaxble
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillCodCostPlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillCodCostPlus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillCodRevByJobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillCodRevByJob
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ArBillCodRow
            Get
                Return CType(Me.Rows(index),ArBillCodRow)
            End Get
        End Property
        
        Public Event ArBillCodRowChanging As ArBillCodRowChangeEventHandler
        
        Public Event ArBillCodRowChanged As ArBillCodRowChangeEventHandler
        
        Public Event ArBillCodRowDeleting As ArBillCodRowChangeEventHandler
        
        Public Event ArBillCodRowDeleted As ArBillCodRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddArBillCodRow(ByVal row As ArBillCodRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddArBillCodRow(ByVal BillCodNo As Integer, ByVal BillCodDesc As String, ByVal BillCodPrice As Decimal, ByVal BillCodClass As Integer, ByVal BillCodMtdAmt As Decimal, ByVal BillCodYtdAmt As Decimal, ByVal BillCodPostAcc As String, ByVal BillCodOffsetAct As String, ByVal BillCodTaxble As Boolean, ByVal BillCodCostPlus As Boolean, ByVal BillCodRevByJob As Boolean) As ArBillCodRow
            Dim rowArBillCodRow As ArBillCodRow = CType(Me.NewRow,ArBillCodRow)
            Dim columnValuesArray() As Object = New Object() {BillCodNo, BillCodDesc, BillCodPrice, BillCodClass, BillCodMtdAmt, BillCodYtdAmt, BillCodPostAcc, BillCodOffsetAct, BillCodTaxble, BillCodCostPlus, BillCodRevByJob}
            rowArBillCodRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArBillCodRow)
            Return rowArBillCodRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByBillCodNo(ByVal BillCodNo As Integer) As ArBillCodRow
            Return CType(Me.Rows.Find(New Object() {BillCodNo}),ArBillCodRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ArBillCodDataTable = CType(MyBase.Clone,ArBillCodDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArBillCodDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnBillCodNo = MyBase.Columns("BillCodNo")
            Me.columnBillCodDesc = MyBase.Columns("BillCodDesc")
            Me.columnBillCodPrice = MyBase.Columns("BillCodPrice")
            Me.columnBillCodClass = MyBase.Columns("BillCodClass")
            Me.columnBillCodMtdAmt = MyBase.Columns("BillCodMtdAmt")
            Me.columnBillCodYtdAmt = MyBase.Columns("BillCodYtdAmt")
            Me.columnBillCodPostAcc = MyBase.Columns("BillCodPostAcc")
            Me.columnBillCodOffsetAct = MyBase.Columns("BillCodOffsetAct")
            Me.columnBillCodTaxble = MyBase.Columns("BillCodTaxble")
            Me.columnBillCodCostPlus = MyBase.Columns("BillCodCostPlus")
            Me.columnBillCodRevByJob = MyBase.Columns("BillCodRevByJob")
        End Sub
        
    End Class
    
End Class
