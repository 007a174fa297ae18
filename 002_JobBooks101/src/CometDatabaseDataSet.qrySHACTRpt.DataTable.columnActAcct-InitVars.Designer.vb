Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qrySHACTRptDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnActAcct As Global.System.Data.DataColumn
        
        Private columnSchedActBegSum As Global.System.Data.DataColumn
        
        Private columnSchedMin As Global.System.Data.DataColumn
        
        Private columnSchedMax As Global.System.Data.DataColumn
        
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
        
        Private columnShedActBugtQtr1 As Global.System.Data.DataColumn
        
        Private columnShedActBugtQtr2 As Global.System.Data.DataColumn
        
        Private columnShedActBugtQtr3 As Global.System.Data.DataColumn
        
        Private columnShedActBugtQtr4 As Global.System.Data.DataColumn
        
        Private columnShedActBugtQtr5 As Global.System.Data.DataColumn
        
        Private columnSchedActPrior01Sum As Global.System.Data.DataColumn
        
        Private columnSchedActPrior02Sum As Global.System.Data.DataColumn
        
        Private columnSchedActPrior03Sum As Global.System.Data.DataColumn
        
        Private columnSchedActPrior04Sum As Global.System.Data.DataColumn
        
        Private columnSchedActPrior05Sum As Global.System.Data.DataColumn
        
        Private columnSchedActPrior06Sum As Global.System.Data.DataColumn
        
        Private columnSchedActPrior07Sum As Global.System.Data.DataColumn
        
        Private columnSchedActPrior08Sum As Global.System.Data.DataColumn
        
        Private columnSchedActPrior09Sum As Global.System.Data.DataColumn
        
        Private columnSchedActPrior10Sum As Global.System.Data.DataColumn
        
        Private columnSchedActPrior11Sum As Global.System.Data.DataColumn
        
        Private columnSchedActPrior12Sum As Global.System.Data.DataColumn
        
        Private columnSchedActPrior13Sum As Global.System.Data.DataColumn
        
        Private columnShedActPriorQtr1 As Global.System.Data.DataColumn
        
        Private columnShedActPriorQtr2 As Global.System.Data.DataColumn
        
        Private columnShedActPriorQtr3 As Global.System.Data.DataColumn
        
        Private columnShedActPriorQtr4 As Global.System.Data.DataColumn
        
        Private columnShedActPriorQtr5 As Global.System.Data.DataColumn
        
        Private columnUserFilter As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qrySHACTRpt"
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
        Public ReadOnly Property SchedActBegSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActBegSum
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
        Public ReadOnly Property ShedActBugtQtr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShedActBugtQtr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShedActBugtQtr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShedActBugtQtr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShedActBugtQtr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShedActBugtQtr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShedActBugtQtr4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShedActBugtQtr4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShedActBugtQtr5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShedActBugtQtr5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActPrior01SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActPrior01Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActPrior02SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActPrior02Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActPrior03SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActPrior03Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActPrior04SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActPrior04Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActPrior05SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActPrior05Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActPrior06SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActPrior06Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActPrior07SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActPrior07Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActPrior08SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActPrior08Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActPrior09SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActPrior09Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActPrior10SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActPrior10Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActPrior11SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActPrior11Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActPrior12SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActPrior12Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchedActPrior13SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchedActPrior13Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShedActPriorQtr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShedActPriorQtr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShedActPriorQtr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShedActPriorQtr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShedActPriorQtr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShedActPriorQtr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShedActPriorQtr4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShedActPriorQtr4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShedActPriorQtr5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShedActPriorQtr5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFilterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFilter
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qrySHACTRptRow
            Get
                Return CType(Me.Rows(index),qrySHACTRptRow)
            End Get
        End Property
        
        Public Event qrySHACTRptRowChanging As qrySHACTRptRowChangeEventHandler
        
        Public Event qrySHACTRptRowChanged As qrySHACTRptRowChangeEventHandler
        
        Public Event qrySHACTRptRowDeleting As qrySHACTRptRowChangeEventHandler
        
        Public Event qrySHACTRptRowDeleted As qrySHACTRptRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqrySHACTRptRow(ByVal row As qrySHACTRptRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqrySHACTRptRow( _
                    ByVal ActAcct As String,  _
                    ByVal SchedActBegSum As Decimal,  _
                    ByVal SchedMin As String,  _
                    ByVal SchedMax As String,  _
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
                    ByVal SchedActBalnQtr5 As Decimal,  _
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
                    ByVal ShedActBugtQtr1 As Decimal,  _
                    ByVal ShedActBugtQtr2 As Decimal,  _
                    ByVal ShedActBugtQtr3 As Decimal,  _
                    ByVal ShedActBugtQtr4 As Decimal,  _
                    ByVal ShedActBugtQtr5 As Decimal,  _
                    ByVal SchedActPrior01Sum As Decimal,  _
                    ByVal SchedActPrior02Sum As Decimal,  _
                    ByVal SchedActPrior03Sum As Decimal,  _
                    ByVal SchedActPrior04Sum As Decimal,  _
                    ByVal SchedActPrior05Sum As Decimal,  _
                    ByVal SchedActPrior06Sum As Decimal,  _
                    ByVal SchedActPrior07Sum As Decimal,  _
                    ByVal SchedActPrior08Sum As Decimal,  _
                    ByVal SchedActPrior09Sum As Decimal,  _
                    ByVal SchedActPrior10Sum As Decimal,  _
                    ByVal SchedActPrior11Sum As Decimal,  _
                    ByVal SchedActPrior12Sum As Decimal,  _
                    ByVal SchedActPrior13Sum As Decimal,  _
                    ByVal ShedActPriorQtr1 As Decimal,  _
                    ByVal ShedActPriorQtr2 As Decimal,  _
                    ByVal ShedActPriorQtr3 As Decimal,  _
                    ByVal ShedActPriorQtr4 As Decimal,  _
                    ByVal ShedActPriorQtr5 As Decimal,  _
                    ByVal UserFilter As String) As qrySHACTRptRow
            Dim rowqrySHACTRptRow As qrySHACTRptRow = CType(Me.NewRow,qrySHACTRptRow)
            Dim columnValuesArray() As Object = New Object() {ActAcct, SchedActBegSum, SchedMin, SchedMax, SchedActBaln01Sum, SchedActBaln02Sum, SchedActBaln03Sum, SchedActBaln04Sum, SchedActBaln05Sum, SchedActBaln06Sum, SchedActBaln07Sum, SchedActBaln08Sum, SchedActBaln09Sum, SchedActBaln10Sum, SchedActBaln11Sum, SchedActBaln12Sum, SchedActBaln13Sum, SchedActBalnQtr1, SchedActBalnQtr2, SchedActBalnQtr3, SchedActBalnQtr4, SchedActBalnQtr5, SchedActBugt01Sum, SchedActBugt02Sum, SchedActBugt03Sum, SchedActBugt04Sum, SchedActBugt05Sum, SchedActBugt06Sum, SchedActBugt07Sum, SchedActBugt08Sum, SchedActBugt09Sum, SchedActBugt10Sum, SchedActBugt11Sum, SchedActBugt12Sum, SchedActBugt13Sum, ShedActBugtQtr1, ShedActBugtQtr2, ShedActBugtQtr3, ShedActBugtQtr4, ShedActBugtQtr5, SchedActPrior01Sum, SchedActPrior02Sum, SchedActPrior03Sum, SchedActPrior04Sum, SchedActPrior05Sum, SchedActPrior06Sum, SchedActPrior07Sum, SchedActPrior08Sum, SchedActPrior09Sum, SchedActPrior10Sum, SchedActPrior11Sum, SchedActPrior12Sum, SchedActPrior13Sum, ShedActPriorQtr1, ShedActPriorQtr2, ShedActPriorQtr3, ShedActPriorQtr4, ShedActPriorQtr5, UserFilter}
            rowqrySHACTRptRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqrySHACTRptRow)
            Return rowqrySHACTRptRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByActAcctUserFilter(ByVal ActAcct As String, ByVal UserFilter As String) As qrySHACTRptRow
            Return CType(Me.Rows.Find(New Object() {ActAcct, UserFilter}),qrySHACTRptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qrySHACTRptDataTable = CType(MyBase.Clone,qrySHACTRptDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qrySHACTRptDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnActAcct = MyBase.Columns("ActAcct")
            Me.columnSchedActBegSum = MyBase.Columns("SchedActBegSum")
            Me.columnSchedMin = MyBase.Columns("SchedMin")
            Me.columnSchedMax = MyBase.Columns("SchedMax")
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
            Me.columnShedActBugtQtr1 = MyBase.Columns("ShedActBugtQtr1")
            Me.columnShedActBugtQtr2 = MyBase.Columns("ShedActBugtQtr2")
            Me.columnShedActBugtQtr3 = MyBase.Columns("ShedActBugtQtr3")
            Me.columnShedActBugtQtr4 = MyBase.Columns("ShedActBugtQtr4")
            Me.columnShedActBugtQtr5 = MyBase.Columns("ShedActBugtQtr5")
            Me.columnSchedActPrior01Sum = MyBase.Columns("SchedActPrior01Sum")
            Me.columnSchedActPrior02Sum = MyBase.Columns("SchedActPrior02Sum")
            Me.columnSchedActPrior03Sum = MyBase.Columns("SchedActPrior03Sum")
            Me.columnSchedActPrior04Sum = MyBase.Columns("SchedActPrior04Sum")
            Me.columnSchedActPrior05Sum = MyBase.Columns("SchedActPrior05Sum")
            Me.columnSchedActPrior06Sum = MyBase.Columns("SchedActPrior06Sum")
            Me.columnSchedActPrior07Sum = MyBase.Columns("SchedActPrior07Sum")
            Me.columnSchedActPrior08Sum = MyBase.Columns("SchedActPrior08Sum")
            Me.columnSchedActPrior09Sum = MyBase.Columns("SchedActPrior09Sum")
            Me.columnSchedActPrior10Sum = MyBase.Columns("SchedActPrior10Sum")
            Me.columnSchedActPrior11Sum = MyBase.Columns("SchedActPrior11Sum")
            Me.columnSchedActPrior12Sum = MyBase.Columns("SchedActPrior12Sum")
            Me.columnSchedActPrior13Sum = MyBase.Columns("SchedActPrior13Sum")
            Me.columnShedActPriorQtr1 = MyBase.Columns("ShedActPriorQtr1")
            Me.columnShedActPriorQtr2 = MyBase.Columns("ShedActPriorQtr2")
            Me.columnShedActPriorQtr3 = MyBase.Columns("ShedActPriorQtr3")
            Me.columnShedActPriorQtr4 = MyBase.Columns("ShedActPriorQtr4")
            Me.columnShedActPriorQtr5 = MyBase.Columns("ShedActPriorQtr5")
            Me.columnUserFilter = MyBase.Columns("UserFilter")
        End Sub
        
    End Class
    
End Class
