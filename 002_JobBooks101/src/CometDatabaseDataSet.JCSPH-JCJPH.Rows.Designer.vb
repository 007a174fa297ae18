Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JCSPHRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSPhQntyNull()
            Me(Me.tableJCSPH.SPhQntyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSPhPriceNull() As Boolean
            Return Me.IsNull(Me.tableJCSPH.SPhPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSPhPriceNull()
            Me(Me.tableJCSPH.SPhPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSPhEstmDNull() As Boolean
            Return Me.IsNull(Me.tableJCSPH.SPhEstmDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSPhEstmDNull()
            Me(Me.tableJCSPH.SPhEstmDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSPhEstmD1Null() As Boolean
            Return Me.IsNull(Me.tableJCSPH.SPhEstmD1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSPhEstmD1Null()
            Me(Me.tableJCSPH.SPhEstmD1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSPHEstmUNull() As Boolean
            Return Me.IsNull(Me.tableJCSPH.SPHEstmUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSPHEstmUNull()
            Me(Me.tableJCSPH.SPHEstmUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSPhEstmU1Null() As Boolean
            Return Me.IsNull(Me.tableJCSPH.SPhEstmU1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSPhEstmU1Null()
            Me(Me.tableJCSPH.SPhEstmU1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSPhTypeNull() As Boolean
            Return Me.IsNull(Me.tableJCSPH.SPhTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSPhTypeNull()
            Me(Me.tableJCSPH.SPhTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GLDeptRow
        Inherits Global.System.Data.DataRow
        
        Private tableGLDept As GLDeptDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGLDept = CType(Me.Table,GLDeptDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeptNo() As Short
            Get
                Return CType(Me(Me.tableGLDept.DeptNoColumn),Short)
            End Get
            Set
                Me(Me.tableGLDept.DeptNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeptName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLDept.DeptNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeptName' in table 'GLDept' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDept.DeptNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeptNameNull() As Boolean
            Return Me.IsNull(Me.tableGLDept.DeptNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeptNameNull()
            Me(Me.tableGLDept.DeptNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class JCJPHRow
        Inherits Global.System.Data.DataRow
        
        Private tableJCJPH As JCJPHDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJCJPH = CType(Me.Table,JCJPHDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPhPrNo() As Byte
            Get
                Return CType(Me(Me.tableJCJPH.JPhPrNoColumn),Byte)
            End Get
            Set
                Me(Me.tableJCJPH.JPhPrNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPhJbNo() As Integer
            Get
                Return CType(Me(Me.tableJCJPH.JPhJbNoColumn),Integer)
            End Get
            Set
                Me(Me.tableJCJPH.JPhJbNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPhPhNo() As Integer
            Get
                Return CType(Me(Me.tableJCJPH.JPhPhNoColumn),Integer)
            End Get
            Set
                Me(Me.tableJCJPH.JPhPhNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPhDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCJPH.JPhDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JPhDesc' in table 'JCJPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJPH.JPhDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPhEstD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCJPH.JPhEstDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JPhEstD' in table 'JCJPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJPH.JPhEstDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPhCurD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCJPH.JPhCurDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JPhCurD' in table 'JCJPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJPH.JPhCurDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPhEstU() As Double
            Get
                Try 
                    Return CType(Me(Me.tableJCJPH.JPhEstUColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JPhEstU' in table 'JCJPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJPH.JPhEstUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPhCurU() As Double
            Get
                Try 
                    Return CType(Me(Me.tableJCJPH.JPhCurUColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JPhCurU' in table 'JCJPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJPH.JPhCurUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPhJtdD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCJPH.JPhJtdDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JPhJtdD' in table 'JCJPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJPH.JPhJtdDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPhRevEU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCJPH.JPhRevEUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JPhRevEU' in table 'JCJPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJPH.JPhRevEUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPhRevED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCJPH.JPhRevEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JPhRevED' in table 'JCJPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJPH.JPhRevEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPhJtdU() As Double
            Get
                Try 
                    Return CType(Me(Me.tableJCJPH.JPhJtdUColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JPhJtdU' in table 'JCJPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJPH.JPhJtdUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPhComt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCJPH.JPhComtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JPhComt' in table 'JCJPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJPH.JPhComtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JCVPOComt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCJPH.JCVPOComtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JCVPOComt' in table 'JCJPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJPH.JCVPOComtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPhAddl() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCJPH.JPhAddlColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JPhAddl' in table 'JCJPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJPH.JPhAddlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _JPh_Add() As Double
            Get
                Try 
                    Return CType(Me(Me.tableJCJPH._JPh_AddColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JPh%Add' in table 'JCJPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJPH._JPh_AddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _JPh_Cmp() As Short
            Get
                Try 
                    Return CType(Me(Me.tableJCJPH._JPh_CmpColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JPh%Cmp' in table 'JCJPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJPH._JPh_CmpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPhCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCJPH.JPhCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JPhCost' in table 'JCJPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJPH.JPhCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPhStat() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCJPH.JPhStatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JPhStat' in table 'JCJPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJPH.JPhStatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPhStDE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCJPH.JPhStDEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JPhStDE' in table 'JCJPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJPH.JPhStDEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPhStDR() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCJPH.JPhStDRColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JPhStDR' in table 'JCJPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJPH.JPhStDRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPhStDA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCJPH.JPhStDAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JPhStDA' in table 'JCJPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJPH.JPhStDAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPhCpDE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCJPH.JPhCpDEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JPhCpDE' in table 'JCJPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJPH.JPhCpDEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPhCpDR() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCJPH.JPhCpDRColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JPhCpDR' in table 'JCJPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJPH.JPhCpDRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPhChOrSumEstAmnt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCJPH.JPhChOrSumEstAmntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JPhChOrSumEstAmnt' in table 'JCJPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJPH.JPhChOrSumEstAmntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPhCpDA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCJPH.JPhCpDAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JPhCpDA' in table 'JCJPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJPH.JPhCpDAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JphChOrEstQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableJCJPH.JphChOrEstQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JphChOrEstQty' in table 'JCJPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJPH.JphChOrEstQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPhChOrSumConAmnt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCJPH.JPhChOrSumConAmntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JPhChOrSumConAmnt' in table 'JCJPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJPH.JPhChOrSumConAmntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPhType() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableJCJPH.JPhTypeColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JPhType' in table 'JCJPH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJPH.JPhTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPhDescNull() As Boolean
            Return Me.IsNull(Me.tableJCJPH.JPhDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPhDescNull()
            Me(Me.tableJCJPH.JPhDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPhEstDNull() As Boolean
            Return Me.IsNull(Me.tableJCJPH.JPhEstDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPhEstDNull()
            Me(Me.tableJCJPH.JPhEstDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPhCurDNull() As Boolean
            Return Me.IsNull(Me.tableJCJPH.JPhCurDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPhCurDNull()
            Me(Me.tableJCJPH.JPhCurDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPhEstUNull() As Boolean
            Return Me.IsNull(Me.tableJCJPH.JPhEstUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPhEstUNull()
            Me(Me.tableJCJPH.JPhEstUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPhCurUNull() As Boolean
            Return Me.IsNull(Me.tableJCJPH.JPhCurUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPhCurUNull()
            Me(Me.tableJCJPH.JPhCurUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPhJtdDNull() As Boolean
            Return Me.IsNull(Me.tableJCJPH.JPhJtdDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPhJtdDNull()
            Me(Me.tableJCJPH.JPhJtdDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPhRevEUNull() As Boolean
            Return Me.IsNull(Me.tableJCJPH.JPhRevEUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPhRevEUNull()
            Me(Me.tableJCJPH.JPhRevEUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPhRevEDNull() As Boolean
            Return Me.IsNull(Me.tableJCJPH.JPhRevEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPhRevEDNull()
            Me(Me.tableJCJPH.JPhRevEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPhJtdUNull() As Boolean
            Return Me.IsNull(Me.tableJCJPH.JPhJtdUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPhJtdUNull()
            Me(Me.tableJCJPH.JPhJtdUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPhComtNull() As Boolean
            Return Me.IsNull(Me.tableJCJPH.JPhComtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPhComtNull()
            Me(Me.tableJCJPH.JPhComtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJCVPOComtNull() As Boolean
            Return Me.IsNull(Me.tableJCJPH.JCVPOComtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJCVPOComtNull()
            Me(Me.tableJCJPH.JCVPOComtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPhAddlNull() As Boolean
            Return Me.IsNull(Me.tableJCJPH.JPhAddlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPhAddlNull()
            Me(Me.tableJCJPH.JPhAddlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_JPh_AddNull() As Boolean
            Return Me.IsNull(Me.tableJCJPH._JPh_AddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_JPh_AddNull()
            Me(Me.tableJCJPH._JPh_AddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_JPh_CmpNull() As Boolean
            Return Me.IsNull(Me.tableJCJPH._JPh_CmpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_JPh_CmpNull()
            Me(Me.tableJCJPH._JPh_CmpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPhCostNull() As Boolean
            Return Me.IsNull(Me.tableJCJPH.JPhCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPhCostNull()
            Me(Me.tableJCJPH.JPhCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPhStatNull() As Boolean
            Return Me.IsNull(Me.tableJCJPH.JPhStatColumn)
        End Function
        
    End Class
    
End Class
