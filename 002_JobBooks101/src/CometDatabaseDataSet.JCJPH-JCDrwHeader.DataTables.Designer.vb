Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JCJPHDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JPhChOrSumEstAmntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJPhChOrSumEstAmnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JPhCpDAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJPhCpDA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JphChOrEstQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJphChOrEstQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JPhChOrSumConAmntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJPhChOrSumConAmnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JPhTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJPhType
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As JCJPHRow
            Get
                Return CType(Me.Rows(index),JCJPHRow)
            End Get
        End Property
        
        Public Event JCJPHRowChanging As JCJPHRowChangeEventHandler
        
        Public Event JCJPHRowChanged As JCJPHRowChangeEventHandler
        
        Public Event JCJPHRowDeleting As JCJPHRowChangeEventHandler
        
        Public Event JCJPHRowDeleted As JCJPHRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddJCJPHRow(ByVal row As JCJPHRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddJCJPHRow(ByVal JPhPrNo As Byte, ByVal JPhJbNo As Integer, ByVal JPhPhNo As Integer, ByVal JPhDesc As String, ByVal JPhEstD As Decimal, ByVal JPhCurD As Decimal, ByVal JPhEstU As Double, ByVal JPhCurU As Double, ByVal JPhJtdD As Decimal, ByVal JPhRevEU As Decimal, ByVal JPhRevED As Decimal, ByVal JPhJtdU As Double, ByVal JPhComt As Decimal, ByVal JCVPOComt As Decimal, ByVal JPhAddl As Decimal, ByVal _JPh_Add As Double, ByVal _JPh_Cmp As Short, ByVal JPhCost As Decimal, ByVal JPhStat As String, ByVal JPhStDE As Date, ByVal JPhStDR As Date, ByVal JPhStDA As Date, ByVal JPhCpDE As Date, ByVal JPhCpDR As Date, ByVal JPhChOrSumEstAmnt As Decimal, ByVal JPhCpDA As Date, ByVal JphChOrEstQty As Double, ByVal JPhChOrSumConAmnt As Decimal, ByVal JPhType As Byte) As JCJPHRow
            Dim rowJCJPHRow As JCJPHRow = CType(Me.NewRow,JCJPHRow)
            Dim columnValuesArray() As Object = New Object() {JPhPrNo, JPhJbNo, JPhPhNo, JPhDesc, JPhEstD, JPhCurD, JPhEstU, JPhCurU, JPhJtdD, JPhRevEU, JPhRevED, JPhJtdU, JPhComt, JCVPOComt, JPhAddl, _JPh_Add, _JPh_Cmp, JPhCost, JPhStat, JPhStDE, JPhStDR, JPhStDA, JPhCpDE, JPhCpDR, JPhChOrSumEstAmnt, JPhCpDA, JphChOrEstQty, JPhChOrSumConAmnt, JPhType}
            rowJCJPHRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJCJPHRow)
            Return rowJCJPHRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByJPhPrNoJPhJbNoJPhPhNo(ByVal JPhPrNo As Byte, ByVal JPhJbNo As Integer, ByVal JPhPhNo As Integer) As JCJPHRow
            Return CType(Me.Rows.Find(New Object() {JPhPrNo, JPhJbNo, JPhPhNo}),JCJPHRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JCJPHDataTable = CType(MyBase.Clone,JCJPHDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JCJPHDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnJPhPrNo = MyBase.Columns("JPhPrNo")
            Me.columnJPhJbNo = MyBase.Columns("JPhJbNo")
            Me.columnJPhPhNo = MyBase.Columns("JPhPhNo")
            Me.columnJPhDesc = MyBase.Columns("JPhDesc")
            Me.columnJPhEstD = MyBase.Columns("JPhEstD")
            Me.columnJPhCurD = MyBase.Columns("JPhCurD")
            Me.columnJPhEstU = MyBase.Columns("JPhEstU")
            Me.columnJPhCurU = MyBase.Columns("JPhCurU")
            Me.columnJPhJtdD = MyBase.Columns("JPhJtdD")
            Me.columnJPhRevEU = MyBase.Columns("JPhRevEU")
            Me.columnJPhRevED = MyBase.Columns("JPhRevED")
            Me.columnJPhJtdU = MyBase.Columns("JPhJtdU")
            Me.columnJPhComt = MyBase.Columns("JPhComt")
            Me.columnJCVPOComt = MyBase.Columns("JCVPOComt")
            Me.columnJPhAddl = MyBase.Columns("JPhAddl")
            Me._columnJPh_Add = MyBase.Columns("JPh%Add")
            Me._columnJPh_Cmp = MyBase.Columns("JPh%Cmp")
            Me.columnJPhCost = MyBase.Columns("JPhCost")
            Me.columnJPhStat = MyBase.Columns("JPhStat")
            Me.columnJPhStDE = MyBase.Columns("JPhStDE")
            Me.columnJPhStDR = MyBase.Columns("JPhStDR")
            Me.columnJPhStDA = MyBase.Columns("JPhStDA")
            Me.columnJPhCpDE = MyBase.Columns("JPhCpDE")
            Me.columnJPhCpDR = MyBase.Columns("JPhCpDR")
            Me.columnJPhChOrSumEstAmnt = MyBase.Columns("JPhChOrSumEstAmnt")
            Me.columnJPhCpDA = MyBase.Columns("JPhCpDA")
            Me.columnJphChOrEstQty = MyBase.Columns("JphChOrEstQty")
            Me.columnJPhChOrSumConAmnt = MyBase.Columns("JPhChOrSumConAmnt")
            Me.columnJPhType = MyBase.Columns("JPhType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnJPhPrNo = New Global.System.Data.DataColumn("JPhPrNo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPhPrNo)
            Me.columnJPhJbNo = New Global.System.Data.DataColumn("JPhJbNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPhJbNo)
            Me.columnJPhPhNo = New Global.System.Data.DataColumn("JPhPhNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPhPhNo)
            Me.columnJPhDesc = New Global.System.Data.DataColumn("JPhDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPhDesc)
            Me.columnJPhEstD = New Global.System.Data.DataColumn("JPhEstD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPhEstD)
            Me.columnJPhCurD = New Global.System.Data.DataColumn("JPhCurD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPhCurD)
            Me.columnJPhEstU = New Global.System.Data.DataColumn("JPhEstU", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPhEstU)
            Me.columnJPhCurU = New Global.System.Data.DataColumn("JPhCurU", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPhCurU)
            Me.columnJPhJtdD = New Global.System.Data.DataColumn("JPhJtdD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPhJtdD)
            Me.columnJPhRevEU = New Global.System.Data.DataColumn("JPhRevEU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPhRevEU)
            Me.columnJPhRevED = New Global.System.Data.DataColumn("JPhRevED", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPhRevED)
            Me.columnJPhJtdU = New Global.System.Data.DataColumn("JPhJtdU", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPhJtdU)
            Me.columnJPhComt = New Global.System.Data.DataColumn("JPhComt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPhComt)
            Me.columnJCVPOComt = New Global.System.Data.DataColumn("JCVPOComt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJCVPOComt)
            Me.columnJPhAddl = New Global.System.Data.DataColumn("JPhAddl", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPhAddl)
            Me._columnJPh_Add = New Global.System.Data.DataColumn("JPh%Add", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnJPh_Add.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnJPh_Add")
            Me._columnJPh_Add.ExtendedProperties.Add("Generator_UserColumnName", "JPh%Add")
            MyBase.Columns.Add(Me._columnJPh_Add)
            Me._columnJPh_Cmp = New Global.System.Data.DataColumn("JPh%Cmp", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._columnJPh_Cmp.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnJPh_Cmp")
            Me._columnJPh_Cmp.ExtendedProperties.Add("Generator_UserColumnName", "JPh%Cmp")
            MyBase.Columns.Add(Me._columnJPh_Cmp)
            Me.columnJPhCost = New Global.System.Data.DataColumn("JPhCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPhCost)
            Me.columnJPhStat = New Global.System.Data.DataColumn("JPhStat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPhStat)
            Me.columnJPhStDE = New Global.System.Data.DataColumn("JPhStDE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPhStDE)
            Me.columnJPhStDR = New Global.System.Data.DataColumn("JPhStDR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPhStDR)
            Me.columnJPhStDA = New Global.System.Data.DataColumn("JPhStDA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPhStDA)
            Me.columnJPhCpDE = New Global.System.Data.DataColumn("JPhCpDE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPhCpDE)
            Me.columnJPhCpDR = New Global.System.Data.DataColumn("JPhCpDR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPhCpDR)
            Me.columnJPhChOrSumEstAmnt = New Global.System.Data.DataColumn("JPhChOrSumEstAmnt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPhChOrSumEstAmnt)
            Me.columnJPhCpDA = New Global.System.Data.DataColumn("JPhCpDA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPhCpDA)
            Me.columnJphChOrEstQty = New Global.System.Data.DataColumn("JphChOrEstQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJphChOrEstQty)
            Me.columnJPhChOrSumConAmnt = New Global.System.Data.DataColumn("JPhChOrSumConAmnt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPhChOrSumConAmnt)
            Me.columnJPhType = New Global.System.Data.DataColumn("JPhType", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPhType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJPhPrNo, Me.columnJPhJbNo, Me.columnJPhPhNo}, true))
            Me.columnJPhPrNo.AllowDBNull = false
            Me.columnJPhJbNo.AllowDBNull = false
            Me.columnJPhPhNo.AllowDBNull = false
            Me.columnJPhDesc.MaxLength = 30
            Me.columnJPhStat.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewJCJPHRow() As JCJPHRow
            Return CType(Me.NewRow,JCJPHRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JCJPHRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JCJPHRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent JCJPHRowChanged(Me, New JCJPHRowChangeEvent(CType(e.Row,JCJPHRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent JCJPHRowChanging(Me, New JCJPHRowChangeEvent(CType(e.Row,JCJPHRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent JCJPHRowDeleted(Me, New JCJPHRowChangeEvent(CType(e.Row,JCJPHRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent JCJPHRowDeleting(Me, New JCJPHRowChangeEvent(CType(e.Row,JCJPHRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveJCJPHRow(ByVal row As JCJPHRow)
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
            attribute2.FixedValue = "JCJPHDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class JCDrwHeaderDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnHdrProjNo As Global.System.Data.DataColumn
        
        Private columnHdrJobNo As Global.System.Data.DataColumn
        
        Private columnHdrDrawNo As Global.System.Data.DataColumn
        
        Private columnHdrLender As Global.System.Data.DataColumn
        
        Private columnHdrLoanNo As Global.System.Data.DataColumn
        
        Private columnHdrPrinted As Global.System.Data.DataColumn
        
        Private columnHdrPosted As Global.System.Data.DataColumn
        
        Private columnHdrPostedDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "JCDrwHeader"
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
        Public ReadOnly Property HdrProjNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHdrProjNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HdrJobNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHdrJobNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HdrDrawNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHdrDrawNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HdrLenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHdrLender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HdrLoanNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHdrLoanNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HdrPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHdrPrinted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HdrPostedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHdrPosted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HdrPostedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHdrPostedDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As JCDrwHeaderRow
            Get
                Return CType(Me.Rows(index),JCDrwHeaderRow)
            End Get
        End Property
        
        Public Event JCDrwHeaderRowChanging As JCDrwHeaderRowChangeEventHandler
        
        Public Event JCDrwHeaderRowChanged As JCDrwHeaderRowChangeEventHandler
        
        Public Event JCDrwHeaderRowDeleting As JCDrwHeaderRowChangeEventHandler
        
        Public Event JCDrwHeaderRowDeleted As JCDrwHeaderRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddJCDrwHeaderRow(ByVal row As JCDrwHeaderRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddJCDrwHeaderRow(ByVal HdrProjNo As Byte, ByVal HdrJobNo As Integer, ByVal HdrDrawNo As Short, ByVal HdrLender As Integer, ByVal HdrLoanNo As String, ByVal HdrPrinted As Boolean, ByVal HdrPosted As Boolean, ByVal HdrPostedDate As Date) As JCDrwHeaderRow
            Dim rowJCDrwHeaderRow As JCDrwHeaderRow = CType(Me.NewRow,JCDrwHeaderRow)
            Dim columnValuesArray As Object() = New Object() {HdrProjNo, HdrJobNo, HdrDrawNo, HdrLender, HdrLoanNo, HdrPrinted, HdrPosted, HdrPostedDate}
            rowJCDrwHeaderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJCDrwHeaderRow)
            Return rowJCDrwHeaderRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByHdrProjNoHdrJobNo(ByVal HdrProjNo As Byte, ByVal HdrJobNo As Integer) As JCDrwHeaderRow
            Return CType(Me.Rows.Find(New Object() {HdrProjNo, HdrJobNo}),JCDrwHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
    End Class
    
End Class
