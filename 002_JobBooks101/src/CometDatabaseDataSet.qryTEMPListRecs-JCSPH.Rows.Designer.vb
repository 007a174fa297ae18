Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryTEMPListRecsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugtQtr1Null()
            Me(Me.tableqryTEMPListRecs.SchedActBugtQtr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugtQtr2Null() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBugtQtr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugtQtr2Null()
            Me(Me.tableqryTEMPListRecs.SchedActBugtQtr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugtQtr3Null() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBugtQtr3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugtQtr3Null()
            Me(Me.tableqryTEMPListRecs.SchedActBugtQtr3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugtQtr4Null() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBugtQtr4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugtQtr4Null()
            Me(Me.tableqryTEMPListRecs.SchedActBugtQtr4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugtQtr5Null() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBugtQtr5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugtQtr5Null()
            Me(Me.tableqryTEMPListRecs.SchedActBugtQtr5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBegSumNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBegSumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBegSumNull()
            Me(Me.tableqryTEMPListRecs.SchedActBegSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBaln01SumNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBaln01SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBaln01SumNull()
            Me(Me.tableqryTEMPListRecs.SchedActBaln01SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBaln02SumNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBaln02SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBaln02SumNull()
            Me(Me.tableqryTEMPListRecs.SchedActBaln02SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBaln03SumNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBaln03SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBaln03SumNull()
            Me(Me.tableqryTEMPListRecs.SchedActBaln03SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBaln04SumNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBaln04SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBaln04SumNull()
            Me(Me.tableqryTEMPListRecs.SchedActBaln04SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBaln05SumNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBaln05SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBaln05SumNull()
            Me(Me.tableqryTEMPListRecs.SchedActBaln05SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBaln06SumNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBaln06SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBaln06SumNull()
            Me(Me.tableqryTEMPListRecs.SchedActBaln06SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBaln07SumNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBaln07SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBaln07SumNull()
            Me(Me.tableqryTEMPListRecs.SchedActBaln07SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBaln08SumNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBaln08SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBaln08SumNull()
            Me(Me.tableqryTEMPListRecs.SchedActBaln08SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBaln09SumNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBaln09SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBaln09SumNull()
            Me(Me.tableqryTEMPListRecs.SchedActBaln09SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBaln10SumNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBaln10SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBaln10SumNull()
            Me(Me.tableqryTEMPListRecs.SchedActBaln10SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBaln11SumNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBaln11SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBaln11SumNull()
            Me(Me.tableqryTEMPListRecs.SchedActBaln11SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBaln12SumNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBaln12SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBaln12SumNull()
            Me(Me.tableqryTEMPListRecs.SchedActBaln12SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBaln13SumNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBaln13SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBaln13SumNull()
            Me(Me.tableqryTEMPListRecs.SchedActBaln13SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBalnQtr1Null() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBalnQtr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBalnQtr1Null()
            Me(Me.tableqryTEMPListRecs.SchedActBalnQtr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBalnQtr2Null() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBalnQtr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBalnQtr2Null()
            Me(Me.tableqryTEMPListRecs.SchedActBalnQtr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBalnQtr3Null() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBalnQtr3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBalnQtr3Null()
            Me(Me.tableqryTEMPListRecs.SchedActBalnQtr3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBalnQtr4Null() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBalnQtr4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBalnQtr4Null()
            Me(Me.tableqryTEMPListRecs.SchedActBalnQtr4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBalnQtr5Null() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBalnQtr5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBalnQtr5Null()
            Me(Me.tableqryTEMPListRecs.SchedActBalnQtr5Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SHACCRow
        Inherits Global.System.Data.DataRow
        
        Private tableSHACC As SHACCDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSHACC = CType(Me.Table,SHACCDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccModule() As String
            Get
                Return CType(Me(Me.tableSHACC.AccModuleColumn),String)
            End Get
            Set
                Me(Me.tableSHACC.AccModuleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccAccCode() As String
            Get
                Return CType(Me(Me.tableSHACC.AccAccCodeColumn),String)
            End Get
            Set
                Me(Me.tableSHACC.AccAccCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccDataEntry() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSHACC.AccDataEntryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccDataEntry' in table 'SHACC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACC.AccDataEntryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccReports() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSHACC.AccReportsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccReports' in table 'SHACC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACC.AccReportsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccMaintenance() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSHACC.AccMaintenanceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccMaintenance' in table 'SHACC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACC.AccMaintenanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccUtilities() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSHACC.AccUtilitiesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccUtilities' in table 'SHACC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACC.AccUtilitiesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccDataEntryNull() As Boolean
            Return Me.IsNull(Me.tableSHACC.AccDataEntryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccDataEntryNull()
            Me(Me.tableSHACC.AccDataEntryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccReportsNull() As Boolean
            Return Me.IsNull(Me.tableSHACC.AccReportsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccReportsNull()
            Me(Me.tableSHACC.AccReportsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccMaintenanceNull() As Boolean
            Return Me.IsNull(Me.tableSHACC.AccMaintenanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccMaintenanceNull()
            Me(Me.tableSHACC.AccMaintenanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccUtilitiesNull() As Boolean
            Return Me.IsNull(Me.tableSHACC.AccUtilitiesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccUtilitiesNull()
            Me(Me.tableSHACC.AccUtilitiesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SHUSRRow
        Inherits Global.System.Data.DataRow
        
        Private tableSHUSR As SHUSRDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSHUSR = CType(Me.Table,SHUSRDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UsrAccCode() As String
            Get
                Return CType(Me(Me.tableSHUSR.UsrAccCodeColumn),String)
            End Get
            Set
                Me(Me.tableSHUSR.UsrAccCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UsrAccName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHUSR.UsrAccNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UsrAccName' in table 'SHUSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHUSR.UsrAccNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UsrEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSHUSR.UsrEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UsrEnable' in table 'SHUSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHUSR.UsrEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UsrPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHUSR.UsrPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UsrPassword' in table 'SHUSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHUSR.UsrPasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UsrAdmin() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSHUSR.UsrAdminColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UsrAdmin' in table 'SHUSR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHUSR.UsrAdminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUsrAccNameNull() As Boolean
            Return Me.IsNull(Me.tableSHUSR.UsrAccNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUsrAccNameNull()
            Me(Me.tableSHUSR.UsrAccNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUsrEnableNull() As Boolean
            Return Me.IsNull(Me.tableSHUSR.UsrEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUsrEnableNull()
            Me(Me.tableSHUSR.UsrEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUsrPasswordNull() As Boolean
            Return Me.IsNull(Me.tableSHUSR.UsrPasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUsrPasswordNull()
            Me(Me.tableSHUSR.UsrPasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUsrAdminNull() As Boolean
            Return Me.IsNull(Me.tableSHUSR.UsrAdminColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUsrAdminNull()
            Me(Me.tableSHUSR.UsrAdminColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class JCSPHRow
        Inherits Global.System.Data.DataRow
        
        Private tableJCSPH As JCSPHDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJCSPH = CType(Me.Table,JCSPHDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SPhID() As String
            Get
                Return CType(Me(Me.tableJCSPH.SPhIDColumn),String)
            End Get
            Set
                Me(Me.tableJCSPH.SPhIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SPhPhNo() As Integer
            Get
                Return CType(Me(Me.tableJCSPH.SPhPhNoColumn),Integer)
            End Get
            Set
                Me(Me.tableJCSPH.SPhPhNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SPhDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCSPH.SPhDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPhDesc' in table 'JCSPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCSPH.SPhDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SPhMeas() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCSPH.SPhMeasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPhMeas' in table 'JCSPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCSPH.SPhMeasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SPhQnty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJCSPH.SPhQntyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPhQnty' in table 'JCSPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCSPH.SPhQntyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SPhPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCSPH.SPhPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPhPrice' in table 'JCSPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCSPH.SPhPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SPhEstmD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCSPH.SPhEstmDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPhEstmD' in table 'JCSPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCSPH.SPhEstmDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SPhEstmD1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCSPH.SPhEstmD1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPhEstmD1' in table 'JCSPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCSPH.SPhEstmD1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SPHEstmU() As Double
            Get
                Try 
                    Return CType(Me(Me.tableJCSPH.SPHEstmUColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPHEstmU' in table 'JCSPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCSPH.SPHEstmUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SPhEstmU1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableJCSPH.SPhEstmU1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPhEstmU1' in table 'JCSPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCSPH.SPhEstmU1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SPhType() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableJCSPH.SPhTypeColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPhType' in table 'JCSPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCSPH.SPhTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSPhDescNull() As Boolean
            Return Me.IsNull(Me.tableJCSPH.SPhDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSPhDescNull()
            Me(Me.tableJCSPH.SPhDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSPhMeasNull() As Boolean
            Return Me.IsNull(Me.tableJCSPH.SPhMeasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSPhMeasNull()
            Me(Me.tableJCSPH.SPhMeasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSPhQntyNull() As Boolean
            Return Me.IsNull(Me.tableJCSPH.SPhQntyColumn)
        End Function
        
    End Class
    
End Class
