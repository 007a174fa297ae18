Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryTEMPListRecsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugt09Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBugt09SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugt09Sum' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBugt09SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugt10Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBugt10SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugt10Sum' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBugt10SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugt11Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBugt11SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugt11Sum' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBugt11SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugt12Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBugt12SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugt12Sum' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBugt12SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugt13Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBugt13SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugt13Sum' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBugt13SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugtQtr1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBugtQtr1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugtQtr1' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBugtQtr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugtQtr2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBugtQtr2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugtQtr2' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBugtQtr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugtQtr3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBugtQtr3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugtQtr3' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBugtQtr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugtQtr4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBugtQtr4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugtQtr4' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBugtQtr4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugtQtr5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBugtQtr5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugtQtr5' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBugtQtr5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBegSum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBegSumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBegSum' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBegSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBaln01Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBaln01SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBaln01Sum' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBaln01SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBaln02Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBaln02SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBaln02Sum' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBaln02SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBaln03Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBaln03SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBaln03Sum' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBaln03SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBaln04Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBaln04SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBaln04Sum' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBaln04SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBaln05Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBaln05SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBaln05Sum' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBaln05SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBaln06Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBaln06SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBaln06Sum' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBaln06SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBaln07Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBaln07SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBaln07Sum' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBaln07SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBaln08Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBaln08SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBaln08Sum' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBaln08SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBaln09Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBaln09SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBaln09Sum' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBaln09SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBaln10Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBaln10SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBaln10Sum' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBaln10SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBaln11Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBaln11SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBaln11Sum' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBaln11SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBaln12Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBaln12SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBaln12Sum' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBaln12SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBaln13Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBaln13SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBaln13Sum' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBaln13SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBalnQtr1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBalnQtr1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBalnQtr1' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBalnQtr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBalnQtr2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBalnQtr2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBalnQtr2' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBalnQtr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBalnQtr3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBalnQtr3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBalnQtr3' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBalnQtr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBalnQtr4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBalnQtr4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBalnQtr4' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBalnQtr4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBalnQtr5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBalnQtr5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBalnQtr5' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBalnQtr5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFilterNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.UserFilterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFilterNull()
            Me(Me.tableqryTEMPListRecs.UserFilterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRptDateNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.RptDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRptDateNull()
            Me(Me.tableqryTEMPListRecs.RptDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActAcctNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.ActAcctColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActAcctNull()
            Me(Me.tableqryTEMPListRecs.ActAcctColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedMinNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedMinNull()
            Me(Me.tableqryTEMPListRecs.SchedMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedMaxNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedMaxNull()
            Me(Me.tableqryTEMPListRecs.SchedMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugt01SumNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBugt01SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugt01SumNull()
            Me(Me.tableqryTEMPListRecs.SchedActBugt01SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugt02SumNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBugt02SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugt02SumNull()
            Me(Me.tableqryTEMPListRecs.SchedActBugt02SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugt03SumNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBugt03SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugt03SumNull()
            Me(Me.tableqryTEMPListRecs.SchedActBugt03SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugt04SumNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBugt04SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugt04SumNull()
            Me(Me.tableqryTEMPListRecs.SchedActBugt04SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugt05SumNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBugt05SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugt05SumNull()
            Me(Me.tableqryTEMPListRecs.SchedActBugt05SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugt06SumNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBugt06SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugt06SumNull()
            Me(Me.tableqryTEMPListRecs.SchedActBugt06SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugt07SumNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBugt07SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugt07SumNull()
            Me(Me.tableqryTEMPListRecs.SchedActBugt07SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugt08SumNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBugt08SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugt08SumNull()
            Me(Me.tableqryTEMPListRecs.SchedActBugt08SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugt09SumNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBugt09SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugt09SumNull()
            Me(Me.tableqryTEMPListRecs.SchedActBugt09SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugt10SumNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBugt10SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugt10SumNull()
            Me(Me.tableqryTEMPListRecs.SchedActBugt10SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugt11SumNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBugt11SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugt11SumNull()
            Me(Me.tableqryTEMPListRecs.SchedActBugt11SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugt12SumNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBugt12SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugt12SumNull()
            Me(Me.tableqryTEMPListRecs.SchedActBugt12SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugt13SumNull() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBugt13SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedActBugt13SumNull()
            Me(Me.tableqryTEMPListRecs.SchedActBugt13SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedActBugtQtr1Null() As Boolean
            Return Me.IsNull(Me.tableqryTEMPListRecs.SchedActBugtQtr1Column)
        End Function
        
    End Class
    
End Class
