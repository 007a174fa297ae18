Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SHACTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBaln1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln1' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBaln1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBaln2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln2' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBaln2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBaln3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln3' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBaln3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBaln4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln4' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBaln4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBaln5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln5' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBaln5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBaln6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln6' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBaln6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBaln7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln7' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBaln7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBaln8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln8' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBaln8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBaln9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln9' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBaln9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBaln10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln10' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBaln10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBaln11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln11' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBaln11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBaln12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln12' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBaln12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBaln13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln13' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBaln13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActPrior1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActPrior1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActPrior1' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActPrior1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActPrior2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActPrior2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActPrior2' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActPrior2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActPrior3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActPrior3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActPrior3' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActPrior3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActPrior4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActPrior4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActPrior4' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActPrior4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActPrior5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActPrior5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActPrior5' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActPrior5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActPrior6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActPrior6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActPrior6' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActPrior6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActPrior7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActPrior7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActPrior7' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActPrior7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActPrior8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActPrior8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActPrior8' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActPrior8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActPrior9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActPrior9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActPrior9' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActPrior9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActPrior10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActPrior10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActPrior10' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActPrior10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActPrior11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActPrior11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActPrior11' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActPrior11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActPrior12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActPrior12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActPrior12' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActPrior12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActPrior13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActPrior13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActPrior13' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActPrior13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActTypeNull() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActTypeNull()
            Me(Me.tableSHACT.ActTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActGroupNull() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActGroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActGroupNull()
            Me(Me.tableSHACT.ActGroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActOptNull() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActOptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActOptNull()
            Me(Me.tableSHACT.ActOptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActDescNull() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActDescNull()
            Me(Me.tableSHACT.ActDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt1Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBugt1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt1Null()
            Me(Me.tableSHACT.ActBugt1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt2Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBugt2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt2Null()
            Me(Me.tableSHACT.ActBugt2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt3Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBugt3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt3Null()
            Me(Me.tableSHACT.ActBugt3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt4Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBugt4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt4Null()
            Me(Me.tableSHACT.ActBugt4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt5Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBugt5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt5Null()
            Me(Me.tableSHACT.ActBugt5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt6Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBugt6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt6Null()
            Me(Me.tableSHACT.ActBugt6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt7Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBugt7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt7Null()
            Me(Me.tableSHACT.ActBugt7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt8Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBugt8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt8Null()
            Me(Me.tableSHACT.ActBugt8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt9Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBugt9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt9Null()
            Me(Me.tableSHACT.ActBugt9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt10Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBugt10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt10Null()
            Me(Me.tableSHACT.ActBugt10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt11Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBugt11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt11Null()
            Me(Me.tableSHACT.ActBugt11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt12Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBugt12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt12Null()
            Me(Me.tableSHACT.ActBugt12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt13Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBugt13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt13Null()
            Me(Me.tableSHACT.ActBugt13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBegNull() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBegColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBegNull()
            Me(Me.tableSHACT.ActBegColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln1Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBaln1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln1Null()
            Me(Me.tableSHACT.ActBaln1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln2Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBaln2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln2Null()
            Me(Me.tableSHACT.ActBaln2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln3Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBaln3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln3Null()
            Me(Me.tableSHACT.ActBaln3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln4Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBaln4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln4Null()
            Me(Me.tableSHACT.ActBaln4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln5Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBaln5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln5Null()
            Me(Me.tableSHACT.ActBaln5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln6Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBaln6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln6Null()
            Me(Me.tableSHACT.ActBaln6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln7Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBaln7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln7Null()
            Me(Me.tableSHACT.ActBaln7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln8Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBaln8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln8Null()
            Me(Me.tableSHACT.ActBaln8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln9Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBaln9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln9Null()
            Me(Me.tableSHACT.ActBaln9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln10Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBaln10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln10Null()
            Me(Me.tableSHACT.ActBaln10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln11Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBaln11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln11Null()
            Me(Me.tableSHACT.ActBaln11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln12Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBaln12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln12Null()
            Me(Me.tableSHACT.ActBaln12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln13Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBaln13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln13Null()
            Me(Me.tableSHACT.ActBaln13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActPrior1Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActPrior1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActPrior1Null()
            Me(Me.tableSHACT.ActPrior1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActPrior2Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActPrior2Column)
        End Function
        
    End Class
    
End Class
