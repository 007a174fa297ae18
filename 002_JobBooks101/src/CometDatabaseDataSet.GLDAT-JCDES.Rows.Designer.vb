Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GLDATRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatOptrID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLDAT.DatOptrIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatOptrID' in table 'GLDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDAT.DatOptrIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatSeqNoNull() As Boolean
            Return Me.IsNull(Me.tableGLDAT.DatSeqNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatSeqNoNull()
            Me(Me.tableGLDAT.DatSeqNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatSorNull() As Boolean
            Return Me.IsNull(Me.tableGLDAT.DatSorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatSorNull()
            Me(Me.tableGLDAT.DatSorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatDateNull() As Boolean
            Return Me.IsNull(Me.tableGLDAT.DatDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatDateNull()
            Me(Me.tableGLDAT.DatDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatDistNull() As Boolean
            Return Me.IsNull(Me.tableGLDAT.DatDistColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatDistNull()
            Me(Me.tableGLDAT.DatDistColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatRefrNull() As Boolean
            Return Me.IsNull(Me.tableGLDAT.DatRefrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatRefrNull()
            Me(Me.tableGLDAT.DatRefrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatAcctNull() As Boolean
            Return Me.IsNull(Me.tableGLDAT.DatAcctColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatAcctNull()
            Me(Me.tableGLDAT.DatAcctColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatDbitNull() As Boolean
            Return Me.IsNull(Me.tableGLDAT.DatDbitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatDbitNull()
            Me(Me.tableGLDAT.DatDbitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatCrdtNull() As Boolean
            Return Me.IsNull(Me.tableGLDAT.DatCrdtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatCrdtNull()
            Me(Me.tableGLDAT.DatCrdtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatComntNull() As Boolean
            Return Me.IsNull(Me.tableGLDAT.DatComntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatComntNull()
            Me(Me.tableGLDAT.DatComntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPostNull() As Boolean
            Return Me.IsNull(Me.tableGLDAT.DatPostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPostNull()
            Me(Me.tableGLDAT.DatPostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatOptrIDNull() As Boolean
            Return Me.IsNull(Me.tableGLDAT.DatOptrIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatOptrIDNull()
            Me(Me.tableGLDAT.DatOptrIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GLDATTEMPRow
        Inherits Global.System.Data.DataRow
        
        Private tableGLDATTEMP As GLDATTEMPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGLDATTEMP = CType(Me.Table,GLDATTEMPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatSqNo() As Integer
            Get
                Return CType(Me(Me.tableGLDATTEMP.DatSqNoColumn),Integer)
            End Get
            Set
                Me(Me.tableGLDATTEMP.DatSqNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatSor() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLDATTEMP.DatSorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatSor' in table 'GLDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDATTEMP.DatSorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGLDATTEMP.DatDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDate' in table 'GLDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDATTEMP.DatDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatDist() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGLDATTEMP.DatDistColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDist' in table 'GLDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDATTEMP.DatDistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatRefr() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLDATTEMP.DatRefrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatRefr' in table 'GLDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDATTEMP.DatRefrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatAcct() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLDATTEMP.DatAcctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatAcct' in table 'GLDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDATTEMP.DatAcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatDbit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLDATTEMP.DatDbitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDbit' in table 'GLDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDATTEMP.DatDbitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatCrdt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLDATTEMP.DatCrdtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatCrdt' in table 'GLDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDATTEMP.DatCrdtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatComnt() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLDATTEMP.DatComntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatComnt' in table 'GLDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDATTEMP.DatComntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPost() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGLDATTEMP.DatPostColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPost' in table 'GLDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDATTEMP.DatPostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatOptrID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLDATTEMP.DatOptrIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatOptrID' in table 'GLDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDATTEMP.DatOptrIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatSorNull() As Boolean
            Return Me.IsNull(Me.tableGLDATTEMP.DatSorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatSorNull()
            Me(Me.tableGLDATTEMP.DatSorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatDateNull() As Boolean
            Return Me.IsNull(Me.tableGLDATTEMP.DatDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatDateNull()
            Me(Me.tableGLDATTEMP.DatDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatDistNull() As Boolean
            Return Me.IsNull(Me.tableGLDATTEMP.DatDistColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatDistNull()
            Me(Me.tableGLDATTEMP.DatDistColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatRefrNull() As Boolean
            Return Me.IsNull(Me.tableGLDATTEMP.DatRefrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatRefrNull()
            Me(Me.tableGLDATTEMP.DatRefrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatAcctNull() As Boolean
            Return Me.IsNull(Me.tableGLDATTEMP.DatAcctColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatAcctNull()
            Me(Me.tableGLDATTEMP.DatAcctColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatDbitNull() As Boolean
            Return Me.IsNull(Me.tableGLDATTEMP.DatDbitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatDbitNull()
            Me(Me.tableGLDATTEMP.DatDbitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatCrdtNull() As Boolean
            Return Me.IsNull(Me.tableGLDATTEMP.DatCrdtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatCrdtNull()
            Me(Me.tableGLDATTEMP.DatCrdtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatComntNull() As Boolean
            Return Me.IsNull(Me.tableGLDATTEMP.DatComntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatComntNull()
            Me(Me.tableGLDATTEMP.DatComntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPostNull() As Boolean
            Return Me.IsNull(Me.tableGLDATTEMP.DatPostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPostNull()
            Me(Me.tableGLDATTEMP.DatPostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatOptrIDNull() As Boolean
            Return Me.IsNull(Me.tableGLDATTEMP.DatOptrIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatOptrIDNull()
            Me(Me.tableGLDATTEMP.DatOptrIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GLSORRow
        Inherits Global.System.Data.DataRow
        
        Private tableGLSOR As GLSORDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGLSOR = CType(Me.Table,GLSORDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SorCode() As String
            Get
                Return CType(Me(Me.tableGLSOR.SorCodeColumn),String)
            End Get
            Set
                Me(Me.tableGLSOR.SorCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SorDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLSOR.SorDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SorDesc' in table 'GLSOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLSOR.SorDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSorDescNull() As Boolean
            Return Me.IsNull(Me.tableGLSOR.SorDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSorDescNull()
            Me(Me.tableGLSOR.SorDescColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class JCDESRow
        Inherits Global.System.Data.DataRow
        
        Private tableJCDES As JCDESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJCDES = CType(Me.Table,JCDESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesPrNo() As Byte
            Get
                Return CType(Me(Me.tableJCDES.DesPrNoColumn),Byte)
            End Get
            Set
                Me(Me.tableJCDES.DesPrNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesJbNo() As Integer
            Get
                Return CType(Me(Me.tableJCDES.DesJbNoColumn),Integer)
            End Get
            Set
                Me(Me.tableJCDES.DesJbNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesLoNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesLoNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesLoNo' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesLoNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesStat() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesStatColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesStat' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesStatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesName() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesName' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesDesc' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesPhNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesPhNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesPhNo' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesPhNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesFxNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesFxNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesFxNo' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesFxNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSupr() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesSuprColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSupr' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesSuprColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesType() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesType' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesComt() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesComtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesComt' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesComtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesUnit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesUnitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesUnit' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesPlan() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesPlanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesPlan' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesPlanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesCmpl() As Short
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesCmplColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesCmpl' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesCmplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesCAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesCAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesCAmt' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesCAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesBill() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesBillColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesBill' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesBillColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesRecd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesRecdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesRecd' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesRecdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSDat() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesSDatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSDat' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesSDatColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
