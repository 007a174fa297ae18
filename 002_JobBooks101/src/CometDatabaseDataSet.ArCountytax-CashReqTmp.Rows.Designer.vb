Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArCountytaxRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax8rate() As Single
            Get
                Try 
                    Return CType(Me(Me.tableArCountytax.Tax8rateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax8rate' in table 'ArCountytax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCountytax.Tax8rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax9Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCountytax.Tax9DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax9Desc' in table 'ArCountytax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCountytax.Tax9DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax9rate() As Single
            Get
                Try 
                    Return CType(Me(Me.tableArCountytax.Tax9rateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax9rate' in table 'ArCountytax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCountytax.Tax9rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax10Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCountytax.Tax10DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax10Desc' in table 'ArCountytax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCountytax.Tax10DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax10rate() As Single
            Get
                Try 
                    Return CType(Me(Me.tableArCountytax.Tax10rateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax10rate' in table 'ArCountytax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCountytax.Tax10rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCntyNameNull() As Boolean
            Return Me.IsNull(Me.tableArCountytax.CntyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCntyNameNull()
            Me(Me.tableArCountytax.CntyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax1DescNull() As Boolean
            Return Me.IsNull(Me.tableArCountytax.Tax1DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax1DescNull()
            Me(Me.tableArCountytax.Tax1DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax1rateNull() As Boolean
            Return Me.IsNull(Me.tableArCountytax.Tax1rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax1rateNull()
            Me(Me.tableArCountytax.Tax1rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax2DescNull() As Boolean
            Return Me.IsNull(Me.tableArCountytax.Tax2DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax2DescNull()
            Me(Me.tableArCountytax.Tax2DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax2rateNull() As Boolean
            Return Me.IsNull(Me.tableArCountytax.Tax2rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax2rateNull()
            Me(Me.tableArCountytax.Tax2rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax3DescNull() As Boolean
            Return Me.IsNull(Me.tableArCountytax.Tax3DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax3DescNull()
            Me(Me.tableArCountytax.Tax3DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax3rateNull() As Boolean
            Return Me.IsNull(Me.tableArCountytax.Tax3rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax3rateNull()
            Me(Me.tableArCountytax.Tax3rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax4DescNull() As Boolean
            Return Me.IsNull(Me.tableArCountytax.Tax4DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax4DescNull()
            Me(Me.tableArCountytax.Tax4DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax4rateNull() As Boolean
            Return Me.IsNull(Me.tableArCountytax.Tax4rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax4rateNull()
            Me(Me.tableArCountytax.Tax4rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax5DescNull() As Boolean
            Return Me.IsNull(Me.tableArCountytax.Tax5DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax5DescNull()
            Me(Me.tableArCountytax.Tax5DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax5rateNull() As Boolean
            Return Me.IsNull(Me.tableArCountytax.Tax5rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax5rateNull()
            Me(Me.tableArCountytax.Tax5rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax6DescNull() As Boolean
            Return Me.IsNull(Me.tableArCountytax.Tax6DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax6DescNull()
            Me(Me.tableArCountytax.Tax6DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax6rateNull() As Boolean
            Return Me.IsNull(Me.tableArCountytax.Tax6rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax6rateNull()
            Me(Me.tableArCountytax.Tax6rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax7DescNull() As Boolean
            Return Me.IsNull(Me.tableArCountytax.Tax7DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax7DescNull()
            Me(Me.tableArCountytax.Tax7DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax7rateNull() As Boolean
            Return Me.IsNull(Me.tableArCountytax.Tax7rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax7rateNull()
            Me(Me.tableArCountytax.Tax7rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax8DescNull() As Boolean
            Return Me.IsNull(Me.tableArCountytax.Tax8DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax8DescNull()
            Me(Me.tableArCountytax.Tax8DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax8rateNull() As Boolean
            Return Me.IsNull(Me.tableArCountytax.Tax8rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax8rateNull()
            Me(Me.tableArCountytax.Tax8rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax9DescNull() As Boolean
            Return Me.IsNull(Me.tableArCountytax.Tax9DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax9DescNull()
            Me(Me.tableArCountytax.Tax9DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax9rateNull() As Boolean
            Return Me.IsNull(Me.tableArCountytax.Tax9rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax9rateNull()
            Me(Me.tableArCountytax.Tax9rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax10DescNull() As Boolean
            Return Me.IsNull(Me.tableArCountytax.Tax10DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax10DescNull()
            Me(Me.tableArCountytax.Tax10DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax10rateNull() As Boolean
            Return Me.IsNull(Me.tableArCountytax.Tax10rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax10rateNull()
            Me(Me.tableArCountytax.Tax10rateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ArStateTaxRow
        Inherits Global.System.Data.DataRow
        
        Private tableArStateTax As ArStateTaxDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArStateTax = CType(Me.Table,ArStateTaxDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StateNo() As Short
            Get
                Return CType(Me(Me.tableArStateTax.StateNoColumn),Short)
            End Get
            Set
                Me(Me.tableArStateTax.StateNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StateName() As String
            Get
                Try 
                    Return CType(Me(Me.tableArStateTax.StateNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StateName' in table 'ArStateTax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArStateTax.StateNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatePerc1Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableArStateTax.StatePerc1DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatePerc1Desc' in table 'ArStateTax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArStateTax.StatePerc1DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatePerc1() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableArStateTax.StatePerc1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatePerc1' in table 'ArStateTax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArStateTax.StatePerc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatePerc2Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableArStateTax.StatePerc2DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatePerc2Desc' in table 'ArStateTax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArStateTax.StatePerc2DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatePerc2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableArStateTax.StatePerc2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatePerc2' in table 'ArStateTax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArStateTax.StatePerc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatePerc3Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableArStateTax.StatePerc3DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatePerc3Desc' in table 'ArStateTax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArStateTax.StatePerc3DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatePerc3() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableArStateTax.StatePerc3Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatePerc3' in table 'ArStateTax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArStateTax.StatePerc3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatePerc4Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableArStateTax.StatePerc4DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatePerc4Desc' in table 'ArStateTax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArStateTax.StatePerc4DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatePerc4() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableArStateTax.StatePerc4Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatePerc4' in table 'ArStateTax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArStateTax.StatePerc4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatePerc5Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableArStateTax.StatePerc5DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatePerc5Desc' in table 'ArStateTax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArStateTax.StatePerc5DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatePerc5() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableArStateTax.StatePerc5Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatePerc5' in table 'ArStateTax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArStateTax.StatePerc5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StateAbbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableArStateTax.StateAbbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StateAbbr' in table 'ArStateTax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArStateTax.StateAbbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStateNameNull() As Boolean
            Return Me.IsNull(Me.tableArStateTax.StateNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStateNameNull()
            Me(Me.tableArStateTax.StateNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatePerc1DescNull() As Boolean
            Return Me.IsNull(Me.tableArStateTax.StatePerc1DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatePerc1DescNull()
            Me(Me.tableArStateTax.StatePerc1DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatePerc1Null() As Boolean
            Return Me.IsNull(Me.tableArStateTax.StatePerc1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatePerc1Null()
            Me(Me.tableArStateTax.StatePerc1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatePerc2DescNull() As Boolean
            Return Me.IsNull(Me.tableArStateTax.StatePerc2DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatePerc2DescNull()
            Me(Me.tableArStateTax.StatePerc2DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatePerc2Null() As Boolean
            Return Me.IsNull(Me.tableArStateTax.StatePerc2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatePerc2Null()
            Me(Me.tableArStateTax.StatePerc2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatePerc3DescNull() As Boolean
            Return Me.IsNull(Me.tableArStateTax.StatePerc3DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatePerc3DescNull()
            Me(Me.tableArStateTax.StatePerc3DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatePerc3Null() As Boolean
            Return Me.IsNull(Me.tableArStateTax.StatePerc3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatePerc3Null()
            Me(Me.tableArStateTax.StatePerc3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatePerc4DescNull() As Boolean
            Return Me.IsNull(Me.tableArStateTax.StatePerc4DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatePerc4DescNull()
            Me(Me.tableArStateTax.StatePerc4DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatePerc4Null() As Boolean
            Return Me.IsNull(Me.tableArStateTax.StatePerc4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatePerc4Null()
            Me(Me.tableArStateTax.StatePerc4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatePerc5DescNull() As Boolean
            Return Me.IsNull(Me.tableArStateTax.StatePerc5DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatePerc5DescNull()
            Me(Me.tableArStateTax.StatePerc5DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatePerc5Null() As Boolean
            Return Me.IsNull(Me.tableArStateTax.StatePerc5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatePerc5Null()
            Me(Me.tableArStateTax.StatePerc5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStateAbbrNull() As Boolean
            Return Me.IsNull(Me.tableArStateTax.StateAbbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStateAbbrNull()
            Me(Me.tableArStateTax.StateAbbrColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CashReqTmpRow
        Inherits Global.System.Data.DataRow
        
        Private tableCashReqTmp As CashReqTmpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCashReqTmp = CType(Me.Table,CashReqTmpDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cshVendor() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCashReqTmp.cshVendorColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cshVendor' in table 'CashReqTmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCashReqTmp.cshVendorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cshTerm() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableCashReqTmp.cshTermColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cshTerm' in table 'CashReqTmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCashReqTmp.cshTermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cshInNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCashReqTmp.cshInNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cshInNo' in table 'CashReqTmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCashReqTmp.cshInNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cshPrj() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableCashReqTmp.cshPrjColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cshPrj' in table 'CashReqTmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCashReqTmp.cshPrjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cshJob() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCashReqTmp.cshJobColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cshJob' in table 'CashReqTmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCashReqTmp.cshJobColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
