Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SHACTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActPrior2Null()
            Me(Me.tableSHACT.ActPrior2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActPrior3Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActPrior3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActPrior3Null()
            Me(Me.tableSHACT.ActPrior3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActPrior4Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActPrior4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActPrior4Null()
            Me(Me.tableSHACT.ActPrior4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActPrior5Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActPrior5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActPrior5Null()
            Me(Me.tableSHACT.ActPrior5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActPrior6Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActPrior6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActPrior6Null()
            Me(Me.tableSHACT.ActPrior6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActPrior7Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActPrior7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActPrior7Null()
            Me(Me.tableSHACT.ActPrior7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActPrior8Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActPrior8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActPrior8Null()
            Me(Me.tableSHACT.ActPrior8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActPrior9Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActPrior9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActPrior9Null()
            Me(Me.tableSHACT.ActPrior9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActPrior10Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActPrior10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActPrior10Null()
            Me(Me.tableSHACT.ActPrior10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActPrior11Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActPrior11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActPrior11Null()
            Me(Me.tableSHACT.ActPrior11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActPrior12Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActPrior12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActPrior12Null()
            Me(Me.tableSHACT.ActPrior12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActPrior13Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActPrior13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActPrior13Null()
            Me(Me.tableSHACT.ActPrior13Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SHDATRow
        Inherits Global.System.Data.DataRow
        
        Private tableSHDAT As SHDATDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSHDAT = CType(Me.Table,SHDATDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatSor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHDAT.DatSorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatSor' in table 'SHDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHDAT.DatSorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSHDAT.DatDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDate' in table 'SHDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHDAT.DatDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatRefr() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHDAT.DatRefrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatRefr' in table 'SHDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHDAT.DatRefrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatAcct() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHDAT.DatAcctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatAcct' in table 'SHDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHDAT.DatAcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatDbit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHDAT.DatDbitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDbit' in table 'SHDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHDAT.DatDbitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatCrdt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHDAT.DatCrdtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatCrdt' in table 'SHDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHDAT.DatCrdtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatComnt() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHDAT.DatComntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatComnt' in table 'SHDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHDAT.DatComntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clr() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSHDAT.clrColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clr' in table 'SHDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHDAT.clrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSHDAT.RecDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecDate' in table 'SHDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHDAT.RecDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecCounter() As Integer
            Get
                Return CType(Me(Me.tableSHDAT.RecCounterColumn),Integer)
            End Get
            Set
                Me(Me.tableSHDAT.RecCounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostedFrom() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHDAT.PostedFromColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostedFrom' in table 'SHDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHDAT.PostedFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatSorNull() As Boolean
            Return Me.IsNull(Me.tableSHDAT.DatSorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatSorNull()
            Me(Me.tableSHDAT.DatSorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatDateNull() As Boolean
            Return Me.IsNull(Me.tableSHDAT.DatDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatDateNull()
            Me(Me.tableSHDAT.DatDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatRefrNull() As Boolean
            Return Me.IsNull(Me.tableSHDAT.DatRefrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatRefrNull()
            Me(Me.tableSHDAT.DatRefrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatAcctNull() As Boolean
            Return Me.IsNull(Me.tableSHDAT.DatAcctColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatAcctNull()
            Me(Me.tableSHDAT.DatAcctColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatDbitNull() As Boolean
            Return Me.IsNull(Me.tableSHDAT.DatDbitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatDbitNull()
            Me(Me.tableSHDAT.DatDbitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatCrdtNull() As Boolean
            Return Me.IsNull(Me.tableSHDAT.DatCrdtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatCrdtNull()
            Me(Me.tableSHDAT.DatCrdtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatComntNull() As Boolean
            Return Me.IsNull(Me.tableSHDAT.DatComntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatComntNull()
            Me(Me.tableSHDAT.DatComntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclrNull() As Boolean
            Return Me.IsNull(Me.tableSHDAT.clrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclrNull()
            Me(Me.tableSHDAT.clrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecDateNull() As Boolean
            Return Me.IsNull(Me.tableSHDAT.RecDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecDateNull()
            Me(Me.tableSHDAT.RecDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostedFromNull() As Boolean
            Return Me.IsNull(Me.tableSHDAT.PostedFromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostedFromNull()
            Me(Me.tableSHDAT.PostedFromColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qrySHACTRow
        Inherits Global.System.Data.DataRow
        
        Private tableqrySHACT As qrySHACTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqrySHACT = CType(Me.Table,qrySHACTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActAcct() As String
            Get
                Return CType(Me(Me.tableqrySHACT.ActAcctColumn),String)
            End Get
            Set
                Me(Me.tableqrySHACT.ActAcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActType() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActType' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActGroup' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActOpt() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActOptColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActOpt' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActOptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActDesc' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActBugt1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt1' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActBugt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActBugt2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt2' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActBugt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActBugt3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt3' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActBugt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActBugt4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt4' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActBugt4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActBugt5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt5' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActBugt5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActBugt6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt6' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActBugt6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActBugt7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt7' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActBugt7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActBugt8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt8' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActBugt8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActBugt9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt9' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActBugt9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActBugt10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt10' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActBugt10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActBugt11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt11' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActBugt11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActBugt12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt12' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActBugt12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActBugt13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt13' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActBugt13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBeg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActBegColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBeg' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActBegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActBaln1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln1' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActBaln1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActBaln2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln2' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActBaln2Column) = value
            End Set
        End Property
    End Class
    
End Class
