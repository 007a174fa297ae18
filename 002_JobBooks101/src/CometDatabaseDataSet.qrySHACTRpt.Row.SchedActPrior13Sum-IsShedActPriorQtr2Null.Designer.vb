Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qrySHACTRptRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActPrior13Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActPrior13SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActPrior13Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActPrior13SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShedActPriorQtr1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.ShedActPriorQtr1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShedActPriorQtr1' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.ShedActPriorQtr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShedActPriorQtr2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.ShedActPriorQtr2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShedActPriorQtr2' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.ShedActPriorQtr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShedActPriorQtr3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.ShedActPriorQtr3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShedActPriorQtr3' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.ShedActPriorQtr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShedActPriorQtr4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.ShedActPriorQtr4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShedActPriorQtr4' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.ShedActPriorQtr4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShedActPriorQtr5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.ShedActPriorQtr5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShedActPriorQtr5' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.ShedActPriorQtr5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFilter() As String
            Get
                Return CType(Me(Me.tableqrySHACTRpt.UserFilterColumn),String)
            End Get
            Set
                Me(Me.tableqrySHACTRpt.UserFilterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBegSumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBegSumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBegSumNull()
            Me(Me.tableqrySHACTRpt.SchedActBegSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedMinNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedMinNull()
            Me(Me.tableqrySHACTRpt.SchedMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedMaxNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedMaxNull()
            Me(Me.tableqrySHACTRpt.SchedMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBaln01SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBaln01SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBaln01SumNull()
            Me(Me.tableqrySHACTRpt.SchedActBaln01SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBaln02SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBaln02SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBaln02SumNull()
            Me(Me.tableqrySHACTRpt.SchedActBaln02SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBaln03SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBaln03SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBaln03SumNull()
            Me(Me.tableqrySHACTRpt.SchedActBaln03SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBaln04SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBaln04SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBaln04SumNull()
            Me(Me.tableqrySHACTRpt.SchedActBaln04SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBaln05SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBaln05SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBaln05SumNull()
            Me(Me.tableqrySHACTRpt.SchedActBaln05SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBaln06SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBaln06SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBaln06SumNull()
            Me(Me.tableqrySHACTRpt.SchedActBaln06SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBaln07SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBaln07SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBaln07SumNull()
            Me(Me.tableqrySHACTRpt.SchedActBaln07SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBaln08SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBaln08SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBaln08SumNull()
            Me(Me.tableqrySHACTRpt.SchedActBaln08SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBaln09SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBaln09SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBaln09SumNull()
            Me(Me.tableqrySHACTRpt.SchedActBaln09SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBaln10SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBaln10SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBaln10SumNull()
            Me(Me.tableqrySHACTRpt.SchedActBaln10SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBaln11SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBaln11SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBaln11SumNull()
            Me(Me.tableqrySHACTRpt.SchedActBaln11SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBaln12SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBaln12SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBaln12SumNull()
            Me(Me.tableqrySHACTRpt.SchedActBaln12SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBaln13SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBaln13SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBaln13SumNull()
            Me(Me.tableqrySHACTRpt.SchedActBaln13SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBalnQtr1Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBalnQtr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBalnQtr1Null()
            Me(Me.tableqrySHACTRpt.SchedActBalnQtr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBalnQtr2Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBalnQtr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBalnQtr2Null()
            Me(Me.tableqrySHACTRpt.SchedActBalnQtr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBalnQtr3Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBalnQtr3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBalnQtr3Null()
            Me(Me.tableqrySHACTRpt.SchedActBalnQtr3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBalnQtr4Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBalnQtr4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBalnQtr4Null()
            Me(Me.tableqrySHACTRpt.SchedActBalnQtr4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBalnQtr5Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBalnQtr5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBalnQtr5Null()
            Me(Me.tableqrySHACTRpt.SchedActBalnQtr5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugt01SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBugt01SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugt01SumNull()
            Me(Me.tableqrySHACTRpt.SchedActBugt01SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugt02SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBugt02SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugt02SumNull()
            Me(Me.tableqrySHACTRpt.SchedActBugt02SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugt03SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBugt03SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugt03SumNull()
            Me(Me.tableqrySHACTRpt.SchedActBugt03SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugt04SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBugt04SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugt04SumNull()
            Me(Me.tableqrySHACTRpt.SchedActBugt04SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugt05SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBugt05SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugt05SumNull()
            Me(Me.tableqrySHACTRpt.SchedActBugt05SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugt06SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBugt06SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugt06SumNull()
            Me(Me.tableqrySHACTRpt.SchedActBugt06SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugt07SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBugt07SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugt07SumNull()
            Me(Me.tableqrySHACTRpt.SchedActBugt07SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugt08SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBugt08SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugt08SumNull()
            Me(Me.tableqrySHACTRpt.SchedActBugt08SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugt09SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBugt09SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugt09SumNull()
            Me(Me.tableqrySHACTRpt.SchedActBugt09SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugt10SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBugt10SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugt10SumNull()
            Me(Me.tableqrySHACTRpt.SchedActBugt10SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugt11SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBugt11SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugt11SumNull()
            Me(Me.tableqrySHACTRpt.SchedActBugt11SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugt12SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBugt12SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugt12SumNull()
            Me(Me.tableqrySHACTRpt.SchedActBugt12SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugt13SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActBugt13SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugt13SumNull()
            Me(Me.tableqrySHACTRpt.SchedActBugt13SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShedActBugtQtr1Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.ShedActBugtQtr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShedActBugtQtr1Null()
            Me(Me.tableqrySHACTRpt.ShedActBugtQtr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShedActBugtQtr2Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.ShedActBugtQtr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShedActBugtQtr2Null()
            Me(Me.tableqrySHACTRpt.ShedActBugtQtr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShedActBugtQtr3Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.ShedActBugtQtr3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShedActBugtQtr3Null()
            Me(Me.tableqrySHACTRpt.ShedActBugtQtr3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShedActBugtQtr4Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.ShedActBugtQtr4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShedActBugtQtr4Null()
            Me(Me.tableqrySHACTRpt.ShedActBugtQtr4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShedActBugtQtr5Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.ShedActBugtQtr5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShedActBugtQtr5Null()
            Me(Me.tableqrySHACTRpt.ShedActBugtQtr5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActPrior01SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActPrior01SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActPrior01SumNull()
            Me(Me.tableqrySHACTRpt.SchedActPrior01SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActPrior02SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActPrior02SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActPrior02SumNull()
            Me(Me.tableqrySHACTRpt.SchedActPrior02SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActPrior03SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActPrior03SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActPrior03SumNull()
            Me(Me.tableqrySHACTRpt.SchedActPrior03SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActPrior04SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActPrior04SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActPrior04SumNull()
            Me(Me.tableqrySHACTRpt.SchedActPrior04SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActPrior05SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActPrior05SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActPrior05SumNull()
            Me(Me.tableqrySHACTRpt.SchedActPrior05SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActPrior06SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActPrior06SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActPrior06SumNull()
            Me(Me.tableqrySHACTRpt.SchedActPrior06SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActPrior07SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActPrior07SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActPrior07SumNull()
            Me(Me.tableqrySHACTRpt.SchedActPrior07SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActPrior08SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActPrior08SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActPrior08SumNull()
            Me(Me.tableqrySHACTRpt.SchedActPrior08SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActPrior09SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActPrior09SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActPrior09SumNull()
            Me(Me.tableqrySHACTRpt.SchedActPrior09SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActPrior10SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActPrior10SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActPrior10SumNull()
            Me(Me.tableqrySHACTRpt.SchedActPrior10SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActPrior11SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActPrior11SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActPrior11SumNull()
            Me(Me.tableqrySHACTRpt.SchedActPrior11SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActPrior12SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActPrior12SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActPrior12SumNull()
            Me(Me.tableqrySHACTRpt.SchedActPrior12SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActPrior13SumNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.SchedActPrior13SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActPrior13SumNull()
            Me(Me.tableqrySHACTRpt.SchedActPrior13SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShedActPriorQtr1Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.ShedActPriorQtr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShedActPriorQtr1Null()
            Me(Me.tableqrySHACTRpt.ShedActPriorQtr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShedActPriorQtr2Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.ShedActPriorQtr2Column)
        End Function
        
    End Class
    
End Class
