Option Strict Off
Option Explicit On

Partial Public Class MainDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class SHACTDataTable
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
                    ByVal ActBaln13 As Decimal) As SHACTRow
            Dim rowSHACTRow As SHACTRow = CType(Me.NewRow,SHACTRow)
            Dim columnValuesArray() As Object = New Object() {ActAcct, ActType, ActGroup, ActOpt, ActDesc, ActBugt1, ActBugt2, ActBugt3, ActBugt4, ActBugt5, ActBugt6, ActBugt7, ActBugt8, ActBugt9, ActBugt10, ActBugt11, ActBugt12, ActBugt13, ActBeg, ActBaln1, ActBaln2, ActBaln3, ActBaln4, ActBaln5, ActBaln6, ActBaln7, ActBaln8, ActBaln9, ActBaln10, ActBaln11, ActBaln12, ActBaln13}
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnActAcct = MyBase.Columns("ActAcct")
            Me.columnActType = MyBase.Columns("ActType")
            Me.columnActGroup = MyBase.Columns("ActGroup")
            Me.columnActOpt = MyBase.Columns("ActOpt")
            Me.columnActDesc = MyBase.Columns("ActDesc")
            Me.columnActBugt1 = MyBase.Columns("ActBugt1")
            Me.columnActBugt2 = MyBase.Columns("ActBugt2")
            Me.columnActBugt3 = MyBase.Columns("ActBugt3")
            Me.columnActBugt4 = MyBase.Columns("ActBugt4")
            Me.columnActBugt5 = MyBase.Columns("ActBugt5")
            Me.columnActBugt6 = MyBase.Columns("ActBugt6")
            Me.columnActBugt7 = MyBase.Columns("ActBugt7")
            Me.columnActBugt8 = MyBase.Columns("ActBugt8")
            Me.columnActBugt9 = MyBase.Columns("ActBugt9")
            Me.columnActBugt10 = MyBase.Columns("ActBugt10")
            Me.columnActBugt11 = MyBase.Columns("ActBugt11")
            Me.columnActBugt12 = MyBase.Columns("ActBugt12")
            Me.columnActBugt13 = MyBase.Columns("ActBugt13")
            Me.columnActBeg = MyBase.Columns("ActBeg")
            Me.columnActBaln1 = MyBase.Columns("ActBaln1")
            Me.columnActBaln2 = MyBase.Columns("ActBaln2")
            Me.columnActBaln3 = MyBase.Columns("ActBaln3")
            Me.columnActBaln4 = MyBase.Columns("ActBaln4")
            Me.columnActBaln5 = MyBase.Columns("ActBaln5")
            Me.columnActBaln6 = MyBase.Columns("ActBaln6")
            Me.columnActBaln7 = MyBase.Columns("ActBaln7")
            Me.columnActBaln8 = MyBase.Columns("ActBaln8")
            Me.columnActBaln9 = MyBase.Columns("ActBaln9")
            Me.columnActBaln10 = MyBase.Columns("ActBaln10")
            Me.columnActBaln11 = MyBase.Columns("ActBaln11")
            Me.columnActBaln12 = MyBase.Columns("ActBaln12")
            Me.columnActBaln13 = MyBase.Columns("ActBaln13")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnActAcct = New Global.System.Data.DataColumn("ActAcct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActAcct)
            Me.columnActType = New Global.System.Data.DataColumn("ActType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActType)
            Me.columnActGroup = New Global.System.Data.DataColumn("ActGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActGroup)
            Me.columnActOpt = New Global.System.Data.DataColumn("ActOpt", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActOpt)
            Me.columnActDesc = New Global.System.Data.DataColumn("ActDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActDesc)
            Me.columnActBugt1 = New Global.System.Data.DataColumn("ActBugt1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBugt1)
            Me.columnActBugt2 = New Global.System.Data.DataColumn("ActBugt2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBugt2)
            Me.columnActBugt3 = New Global.System.Data.DataColumn("ActBugt3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBugt3)
            Me.columnActBugt4 = New Global.System.Data.DataColumn("ActBugt4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBugt4)
            Me.columnActBugt5 = New Global.System.Data.DataColumn("ActBugt5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBugt5)
            Me.columnActBugt6 = New Global.System.Data.DataColumn("ActBugt6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBugt6)
            Me.columnActBugt7 = New Global.System.Data.DataColumn("ActBugt7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBugt7)
            Me.columnActBugt8 = New Global.System.Data.DataColumn("ActBugt8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBugt8)
            Me.columnActBugt9 = New Global.System.Data.DataColumn("ActBugt9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBugt9)
            Me.columnActBugt10 = New Global.System.Data.DataColumn("ActBugt10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBugt10)
            Me.columnActBugt11 = New Global.System.Data.DataColumn("ActBugt11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBugt11)
            Me.columnActBugt12 = New Global.System.Data.DataColumn("ActBugt12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBugt12)
            Me.columnActBugt13 = New Global.System.Data.DataColumn("ActBugt13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBugt13)
            Me.columnActBeg = New Global.System.Data.DataColumn("ActBeg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBeg)
            Me.columnActBaln1 = New Global.System.Data.DataColumn("ActBaln1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBaln1)
            Me.columnActBaln2 = New Global.System.Data.DataColumn("ActBaln2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBaln2)
            Me.columnActBaln3 = New Global.System.Data.DataColumn("ActBaln3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBaln3)
            Me.columnActBaln4 = New Global.System.Data.DataColumn("ActBaln4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBaln4)
            Me.columnActBaln5 = New Global.System.Data.DataColumn("ActBaln5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBaln5)
            Me.columnActBaln6 = New Global.System.Data.DataColumn("ActBaln6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBaln6)
            Me.columnActBaln7 = New Global.System.Data.DataColumn("ActBaln7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBaln7)
            Me.columnActBaln8 = New Global.System.Data.DataColumn("ActBaln8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBaln8)
            Me.columnActBaln9 = New Global.System.Data.DataColumn("ActBaln9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBaln9)
            Me.columnActBaln10 = New Global.System.Data.DataColumn("ActBaln10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBaln10)
            Me.columnActBaln11 = New Global.System.Data.DataColumn("ActBaln11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBaln11)
            Me.columnActBaln12 = New Global.System.Data.DataColumn("ActBaln12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBaln12)
            Me.columnActBaln13 = New Global.System.Data.DataColumn("ActBaln13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActBaln13)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnActAcct}, true))
            Me.columnActAcct.AllowDBNull = false
            Me.columnActAcct.Unique = true
            Me.columnActAcct.MaxLength = 13
            Me.columnActType.MaxLength = 1
            Me.columnActGroup.MaxLength = 1
            Me.columnActDesc.MaxLength = 35
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSHACTRow() As SHACTRow
            Return CType(Me.NewRow,SHACTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SHACTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SHACTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SHACTRowChangedEvent) Is Nothing) Then
                RaiseEvent SHACTRowChanged(Me, New SHACTRowChangeEvent(CType(e.Row,SHACTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SHACTRowChangingEvent) Is Nothing) Then
                RaiseEvent SHACTRowChanging(Me, New SHACTRowChangeEvent(CType(e.Row,SHACTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SHACTRowDeletedEvent) Is Nothing) Then
                RaiseEvent SHACTRowDeleted(Me, New SHACTRowChangeEvent(CType(e.Row,SHACTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SHACTRowDeletingEvent) Is Nothing) Then
                RaiseEvent SHACTRowDeleting(Me, New SHACTRowChangeEvent(CType(e.Row,SHACTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSHACTRow(ByVal row As SHACTRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As MainDataSet = New MainDataSet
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
            attribute2.FixedValue = "SHACTDataTable"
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
    Partial Public Class SHMODDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnModCode As Global.System.Data.DataColumn
        
        Private columnModSeqNo As Global.System.Data.DataColumn
        
        Private columnModName As Global.System.Data.DataColumn
        
        Private columnModInstalled As Global.System.Data.DataColumn
        
        Private columnModInstallDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SHMOD"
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
        Public ReadOnly Property ModCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModSeqNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModSeqNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModName
            End Get
        End Property
        
    End Class
    
End Class
