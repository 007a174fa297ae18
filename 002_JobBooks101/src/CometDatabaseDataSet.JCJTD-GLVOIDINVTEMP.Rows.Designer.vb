Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JCJTDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPrNoNull()
            Me(Me.tableJCJTD.DatPrNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPaidDiscNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatPaidDiscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPaidDiscNull()
            Me(Me.tableJCJTD.DatPaidDiscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPaidNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatPaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPaidNull()
            Me(Me.tableJCJTD.DatPaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPaidFlagNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatPaidFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPaidFlagNull()
            Me(Me.tableJCJTD.DatPaidFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatARBilledDateNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatARBilledDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatARBilledDateNull()
            Me(Me.tableJCJTD.DatARBilledDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatARBillSelectNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatARBillSelectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatARBillSelectNull()
            Me(Me.tableJCJTD.DatARBillSelectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatARBillInvNoNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatARBillInvNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatARBillInvNoNull()
            Me(Me.tableJCJTD.DatARBillInvNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatARBillCatNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatARBillCatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatARBillCatNull()
            Me(Me.tableJCJTD.DatARBillCatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatARCustNoNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatARCustNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatARCustNoNull()
            Me(Me.tableJCJTD.DatARCustNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatARMarkupTypeNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatARMarkupTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatARMarkupTypeNull()
            Me(Me.tableJCJTD.DatARMarkupTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatGenLiabilityNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatGenLiabilityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatGenLiabilityNull()
            Me(Me.tableJCJTD.DatGenLiabilityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatAPRetainageNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatAPRetainageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatAPRetainageNull()
            Me(Me.tableJCJTD.DatAPRetainageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatAPRetnNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatAPRetnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatAPRetnNull()
            Me(Me.tableJCJTD.DatAPRetnColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class GLVOIDCHKTEMPRow
        Inherits Global.System.Data.DataRow
        
        Private tableGLVOIDCHKTEMP As GLVOIDCHKTEMPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGLVOIDCHKTEMP = CType(Me.Table,GLVOIDCHKTEMPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatSqNo() As Integer
            Get
                Return CType(Me(Me.tableGLVOIDCHKTEMP.DatSqNoColumn),Integer)
            End Get
            Set
                Me(Me.tableGLVOIDCHKTEMP.DatSqNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatSor() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLVOIDCHKTEMP.DatSorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatSor' in table 'GLVOIDCHKTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLVOIDCHKTEMP.DatSorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGLVOIDCHKTEMP.DatDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDate' in table 'GLVOIDCHKTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLVOIDCHKTEMP.DatDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatDist() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGLVOIDCHKTEMP.DatDistColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDist' in table 'GLVOIDCHKTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLVOIDCHKTEMP.DatDistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatRefr() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLVOIDCHKTEMP.DatRefrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatRefr' in table 'GLVOIDCHKTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLVOIDCHKTEMP.DatRefrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatAcct() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLVOIDCHKTEMP.DatAcctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatAcct' in table 'GLVOIDCHKTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLVOIDCHKTEMP.DatAcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatDbit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLVOIDCHKTEMP.DatDbitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDbit' in table 'GLVOIDCHKTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLVOIDCHKTEMP.DatDbitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatCrdt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLVOIDCHKTEMP.DatCrdtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatCrdt' in table 'GLVOIDCHKTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLVOIDCHKTEMP.DatCrdtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatComnt() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLVOIDCHKTEMP.DatComntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatComnt' in table 'GLVOIDCHKTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLVOIDCHKTEMP.DatComntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPost() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGLVOIDCHKTEMP.DatPostColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPost' in table 'GLVOIDCHKTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLVOIDCHKTEMP.DatPostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatOptrID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLVOIDCHKTEMP.DatOptrIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatOptrID' in table 'GLVOIDCHKTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLVOIDCHKTEMP.DatOptrIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatSorNull() As Boolean
            Return Me.IsNull(Me.tableGLVOIDCHKTEMP.DatSorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatSorNull()
            Me(Me.tableGLVOIDCHKTEMP.DatSorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatDateNull() As Boolean
            Return Me.IsNull(Me.tableGLVOIDCHKTEMP.DatDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatDateNull()
            Me(Me.tableGLVOIDCHKTEMP.DatDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatDistNull() As Boolean
            Return Me.IsNull(Me.tableGLVOIDCHKTEMP.DatDistColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatDistNull()
            Me(Me.tableGLVOIDCHKTEMP.DatDistColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatRefrNull() As Boolean
            Return Me.IsNull(Me.tableGLVOIDCHKTEMP.DatRefrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatRefrNull()
            Me(Me.tableGLVOIDCHKTEMP.DatRefrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatAcctNull() As Boolean
            Return Me.IsNull(Me.tableGLVOIDCHKTEMP.DatAcctColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatAcctNull()
            Me(Me.tableGLVOIDCHKTEMP.DatAcctColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatDbitNull() As Boolean
            Return Me.IsNull(Me.tableGLVOIDCHKTEMP.DatDbitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatDbitNull()
            Me(Me.tableGLVOIDCHKTEMP.DatDbitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatCrdtNull() As Boolean
            Return Me.IsNull(Me.tableGLVOIDCHKTEMP.DatCrdtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatCrdtNull()
            Me(Me.tableGLVOIDCHKTEMP.DatCrdtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatComntNull() As Boolean
            Return Me.IsNull(Me.tableGLVOIDCHKTEMP.DatComntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatComntNull()
            Me(Me.tableGLVOIDCHKTEMP.DatComntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPostNull() As Boolean
            Return Me.IsNull(Me.tableGLVOIDCHKTEMP.DatPostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPostNull()
            Me(Me.tableGLVOIDCHKTEMP.DatPostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatOptrIDNull() As Boolean
            Return Me.IsNull(Me.tableGLVOIDCHKTEMP.DatOptrIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatOptrIDNull()
            Me(Me.tableGLVOIDCHKTEMP.DatOptrIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class GLVOIDINVTEMPRow
        Inherits Global.System.Data.DataRow
        
        Private tableGLVOIDINVTEMP As GLVOIDINVTEMPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGLVOIDINVTEMP = CType(Me.Table,GLVOIDINVTEMPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatSqNo() As Integer
            Get
                Return CType(Me(Me.tableGLVOIDINVTEMP.DatSqNoColumn),Integer)
            End Get
            Set
                Me(Me.tableGLVOIDINVTEMP.DatSqNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatSor() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLVOIDINVTEMP.DatSorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatSor' in table 'GLVOIDINVTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLVOIDINVTEMP.DatSorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGLVOIDINVTEMP.DatDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDate' in table 'GLVOIDINVTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLVOIDINVTEMP.DatDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatDist() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGLVOIDINVTEMP.DatDistColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDist' in table 'GLVOIDINVTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLVOIDINVTEMP.DatDistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatRefr() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLVOIDINVTEMP.DatRefrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatRefr' in table 'GLVOIDINVTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLVOIDINVTEMP.DatRefrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatAcct() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLVOIDINVTEMP.DatAcctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatAcct' in table 'GLVOIDINVTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLVOIDINVTEMP.DatAcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatDbit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLVOIDINVTEMP.DatDbitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDbit' in table 'GLVOIDINVTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLVOIDINVTEMP.DatDbitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatCrdt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLVOIDINVTEMP.DatCrdtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatCrdt' in table 'GLVOIDINVTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLVOIDINVTEMP.DatCrdtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatComnt() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLVOIDINVTEMP.DatComntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatComnt' in table 'GLVOIDINVTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLVOIDINVTEMP.DatComntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPost() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGLVOIDINVTEMP.DatPostColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPost' in table 'GLVOIDINVTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLVOIDINVTEMP.DatPostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatOptrID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLVOIDINVTEMP.DatOptrIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatOptrID' in table 'GLVOIDINVTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLVOIDINVTEMP.DatOptrIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatSorNull() As Boolean
            Return Me.IsNull(Me.tableGLVOIDINVTEMP.DatSorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatSorNull()
            Me(Me.tableGLVOIDINVTEMP.DatSorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatDateNull() As Boolean
            Return Me.IsNull(Me.tableGLVOIDINVTEMP.DatDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatDateNull()
            Me(Me.tableGLVOIDINVTEMP.DatDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatDistNull() As Boolean
            Return Me.IsNull(Me.tableGLVOIDINVTEMP.DatDistColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatDistNull()
            Me(Me.tableGLVOIDINVTEMP.DatDistColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatRefrNull() As Boolean
            Return Me.IsNull(Me.tableGLVOIDINVTEMP.DatRefrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatRefrNull()
            Me(Me.tableGLVOIDINVTEMP.DatRefrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatAcctNull() As Boolean
            Return Me.IsNull(Me.tableGLVOIDINVTEMP.DatAcctColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatAcctNull()
            Me(Me.tableGLVOIDINVTEMP.DatAcctColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatDbitNull() As Boolean
            Return Me.IsNull(Me.tableGLVOIDINVTEMP.DatDbitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatDbitNull()
            Me(Me.tableGLVOIDINVTEMP.DatDbitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatCrdtNull() As Boolean
            Return Me.IsNull(Me.tableGLVOIDINVTEMP.DatCrdtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatCrdtNull()
            Me(Me.tableGLVOIDINVTEMP.DatCrdtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatComntNull() As Boolean
            Return Me.IsNull(Me.tableGLVOIDINVTEMP.DatComntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatComntNull()
            Me(Me.tableGLVOIDINVTEMP.DatComntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPostNull() As Boolean
            Return Me.IsNull(Me.tableGLVOIDINVTEMP.DatPostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPostNull()
            Me(Me.tableGLVOIDINVTEMP.DatPostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatOptrIDNull() As Boolean
            Return Me.IsNull(Me.tableGLVOIDINVTEMP.DatOptrIDColumn)
        End Function
        
    End Class
    
End Class
