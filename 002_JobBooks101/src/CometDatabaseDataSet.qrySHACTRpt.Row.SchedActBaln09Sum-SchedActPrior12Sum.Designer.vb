Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qrySHACTRptRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBaln09Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBaln09SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBaln09Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBaln09SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBaln10Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBaln10SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBaln10Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBaln10SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBaln11Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBaln11SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBaln11Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBaln11SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBaln12Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBaln12SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBaln12Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBaln12SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBaln13Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBaln13SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBaln13Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBaln13SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBalnQtr1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBalnQtr1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBalnQtr1' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBalnQtr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBalnQtr2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBalnQtr2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBalnQtr2' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBalnQtr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBalnQtr3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBalnQtr3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBalnQtr3' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBalnQtr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBalnQtr4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBalnQtr4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBalnQtr4' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBalnQtr4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBalnQtr5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBalnQtr5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBalnQtr5' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBalnQtr5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugt01Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBugt01SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugt01Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBugt01SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugt02Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBugt02SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugt02Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBugt02SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugt03Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBugt03SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugt03Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBugt03SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugt04Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBugt04SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugt04Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBugt04SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugt05Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBugt05SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugt05Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBugt05SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugt06Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBugt06SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugt06Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBugt06SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugt07Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBugt07SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugt07Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBugt07SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugt08Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBugt08SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugt08Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBugt08SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugt09Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBugt09SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugt09Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBugt09SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugt10Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBugt10SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugt10Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBugt10SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugt11Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBugt11SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugt11Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBugt11SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugt12Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBugt12SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugt12Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBugt12SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugt13Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBugt13SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugt13Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBugt13SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShedActBugtQtr1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.ShedActBugtQtr1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShedActBugtQtr1' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.ShedActBugtQtr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShedActBugtQtr2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.ShedActBugtQtr2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShedActBugtQtr2' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.ShedActBugtQtr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShedActBugtQtr3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.ShedActBugtQtr3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShedActBugtQtr3' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.ShedActBugtQtr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShedActBugtQtr4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.ShedActBugtQtr4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShedActBugtQtr4' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.ShedActBugtQtr4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShedActBugtQtr5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.ShedActBugtQtr5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShedActBugtQtr5' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.ShedActBugtQtr5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActPrior01Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActPrior01SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActPrior01Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActPrior01SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActPrior02Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActPrior02SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActPrior02Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActPrior02SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActPrior03Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActPrior03SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActPrior03Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActPrior03SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActPrior04Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActPrior04SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActPrior04Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActPrior04SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActPrior05Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActPrior05SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActPrior05Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActPrior05SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActPrior06Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActPrior06SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActPrior06Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActPrior06SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActPrior07Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActPrior07SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActPrior07Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActPrior07SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActPrior08Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActPrior08SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActPrior08Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActPrior08SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActPrior09Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActPrior09SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActPrior09Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActPrior09SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActPrior10Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActPrior10SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActPrior10Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActPrior10SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActPrior11Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActPrior11SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActPrior11Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActPrior11SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActPrior12Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActPrior12SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActPrior12Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActPrior12SumColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
