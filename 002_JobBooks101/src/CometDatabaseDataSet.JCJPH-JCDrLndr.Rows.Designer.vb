Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JCJPHRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPhStatNull()
            Me(Me.tableJCJPH.JPhStatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPhStDENull() As Boolean
            Return Me.IsNull(Me.tableJCJPH.JPhStDEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPhStDENull()
            Me(Me.tableJCJPH.JPhStDEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPhStDRNull() As Boolean
            Return Me.IsNull(Me.tableJCJPH.JPhStDRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPhStDRNull()
            Me(Me.tableJCJPH.JPhStDRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPhStDANull() As Boolean
            Return Me.IsNull(Me.tableJCJPH.JPhStDAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPhStDANull()
            Me(Me.tableJCJPH.JPhStDAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPhCpDENull() As Boolean
            Return Me.IsNull(Me.tableJCJPH.JPhCpDEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPhCpDENull()
            Me(Me.tableJCJPH.JPhCpDEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPhCpDRNull() As Boolean
            Return Me.IsNull(Me.tableJCJPH.JPhCpDRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPhCpDRNull()
            Me(Me.tableJCJPH.JPhCpDRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPhChOrSumEstAmntNull() As Boolean
            Return Me.IsNull(Me.tableJCJPH.JPhChOrSumEstAmntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPhChOrSumEstAmntNull()
            Me(Me.tableJCJPH.JPhChOrSumEstAmntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPhCpDANull() As Boolean
            Return Me.IsNull(Me.tableJCJPH.JPhCpDAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPhCpDANull()
            Me(Me.tableJCJPH.JPhCpDAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJphChOrEstQtyNull() As Boolean
            Return Me.IsNull(Me.tableJCJPH.JphChOrEstQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJphChOrEstQtyNull()
            Me(Me.tableJCJPH.JphChOrEstQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPhChOrSumConAmntNull() As Boolean
            Return Me.IsNull(Me.tableJCJPH.JPhChOrSumConAmntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPhChOrSumConAmntNull()
            Me(Me.tableJCJPH.JPhChOrSumConAmntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPhTypeNull() As Boolean
            Return Me.IsNull(Me.tableJCJPH.JPhTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPhTypeNull()
            Me(Me.tableJCJPH.JPhTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class JCDrwHeaderRow
        Inherits Global.System.Data.DataRow
        
        Private tableJCDrwHeader As JCDrwHeaderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJCDrwHeader = CType(Me.Table,JCDrwHeaderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HdrProjNo() As Byte
            Get
                Return CType(Me(Me.tableJCDrwHeader.HdrProjNoColumn),Byte)
            End Get
            Set
                Me(Me.tableJCDrwHeader.HdrProjNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HdrJobNo() As Integer
            Get
                Return CType(Me(Me.tableJCDrwHeader.HdrJobNoColumn),Integer)
            End Get
            Set
                Me(Me.tableJCDrwHeader.HdrJobNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HdrDrawNo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableJCDrwHeader.HdrDrawNoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HdrDrawNo' in table 'JCDrwHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrwHeader.HdrDrawNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HdrLender() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJCDrwHeader.HdrLenderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HdrLender' in table 'JCDrwHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrwHeader.HdrLenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HdrLoanNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDrwHeader.HdrLoanNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HdrLoanNo' in table 'JCDrwHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrwHeader.HdrLoanNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HdrPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJCDrwHeader.HdrPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HdrPrinted' in table 'JCDrwHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrwHeader.HdrPrintedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HdrPosted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJCDrwHeader.HdrPostedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HdrPosted' in table 'JCDrwHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrwHeader.HdrPostedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HdrPostedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCDrwHeader.HdrPostedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HdrPostedDate' in table 'JCDrwHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrwHeader.HdrPostedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHdrDrawNoNull() As Boolean
            Return Me.IsNull(Me.tableJCDrwHeader.HdrDrawNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHdrDrawNoNull()
            Me(Me.tableJCDrwHeader.HdrDrawNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHdrLenderNull() As Boolean
            Return Me.IsNull(Me.tableJCDrwHeader.HdrLenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHdrLenderNull()
            Me(Me.tableJCDrwHeader.HdrLenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHdrLoanNoNull() As Boolean
            Return Me.IsNull(Me.tableJCDrwHeader.HdrLoanNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHdrLoanNoNull()
            Me(Me.tableJCDrwHeader.HdrLoanNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHdrPrintedNull() As Boolean
            Return Me.IsNull(Me.tableJCDrwHeader.HdrPrintedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHdrPrintedNull()
            Me(Me.tableJCDrwHeader.HdrPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHdrPostedNull() As Boolean
            Return Me.IsNull(Me.tableJCDrwHeader.HdrPostedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHdrPostedNull()
            Me(Me.tableJCDrwHeader.HdrPostedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHdrPostedDateNull() As Boolean
            Return Me.IsNull(Me.tableJCDrwHeader.HdrPostedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHdrPostedDateNull()
            Me(Me.tableJCDrwHeader.HdrPostedDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GLCRTEMPRow
        Inherits Global.System.Data.DataRow
        
        Private tableGLCRTEMP As GLCRTEMPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGLCRTEMP = CType(Me.Table,GLCRTEMPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatSqNo() As Integer
            Get
                Return CType(Me(Me.tableGLCRTEMP.DatSqNoColumn),Integer)
            End Get
            Set
                Me(Me.tableGLCRTEMP.DatSqNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatSor() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLCRTEMP.DatSorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatSor' in table 'GLCRTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLCRTEMP.DatSorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGLCRTEMP.DatDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDate' in table 'GLCRTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLCRTEMP.DatDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatDist() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGLCRTEMP.DatDistColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDist' in table 'GLCRTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLCRTEMP.DatDistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatRefr() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLCRTEMP.DatRefrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatRefr' in table 'GLCRTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLCRTEMP.DatRefrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatAcct() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLCRTEMP.DatAcctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatAcct' in table 'GLCRTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLCRTEMP.DatAcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatDbit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLCRTEMP.DatDbitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDbit' in table 'GLCRTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLCRTEMP.DatDbitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatCrdt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLCRTEMP.DatCrdtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatCrdt' in table 'GLCRTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLCRTEMP.DatCrdtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatComnt() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLCRTEMP.DatComntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatComnt' in table 'GLCRTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLCRTEMP.DatComntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPost() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGLCRTEMP.DatPostColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPost' in table 'GLCRTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLCRTEMP.DatPostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatOptrID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLCRTEMP.DatOptrIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatOptrID' in table 'GLCRTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLCRTEMP.DatOptrIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatSorNull() As Boolean
            Return Me.IsNull(Me.tableGLCRTEMP.DatSorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatSorNull()
            Me(Me.tableGLCRTEMP.DatSorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatDateNull() As Boolean
            Return Me.IsNull(Me.tableGLCRTEMP.DatDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatDateNull()
            Me(Me.tableGLCRTEMP.DatDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatDistNull() As Boolean
            Return Me.IsNull(Me.tableGLCRTEMP.DatDistColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatDistNull()
            Me(Me.tableGLCRTEMP.DatDistColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatRefrNull() As Boolean
            Return Me.IsNull(Me.tableGLCRTEMP.DatRefrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatRefrNull()
            Me(Me.tableGLCRTEMP.DatRefrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatAcctNull() As Boolean
            Return Me.IsNull(Me.tableGLCRTEMP.DatAcctColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatAcctNull()
            Me(Me.tableGLCRTEMP.DatAcctColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatDbitNull() As Boolean
            Return Me.IsNull(Me.tableGLCRTEMP.DatDbitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatDbitNull()
            Me(Me.tableGLCRTEMP.DatDbitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatCrdtNull() As Boolean
            Return Me.IsNull(Me.tableGLCRTEMP.DatCrdtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatCrdtNull()
            Me(Me.tableGLCRTEMP.DatCrdtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatComntNull() As Boolean
            Return Me.IsNull(Me.tableGLCRTEMP.DatComntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatComntNull()
            Me(Me.tableGLCRTEMP.DatComntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPostNull() As Boolean
            Return Me.IsNull(Me.tableGLCRTEMP.DatPostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPostNull()
            Me(Me.tableGLCRTEMP.DatPostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatOptrIDNull() As Boolean
            Return Me.IsNull(Me.tableGLCRTEMP.DatOptrIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatOptrIDNull()
            Me(Me.tableGLCRTEMP.DatOptrIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class JCDrLndrRow
        Inherits Global.System.Data.DataRow
        
        Private tableJCDrLndr As JCDrLndrDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJCDrLndr = CType(Me.Table,JCDrLndrDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LenderID() As Integer
            Get
                Return CType(Me(Me.tableJCDrLndr.LenderIDColumn),Integer)
            End Get
            Set
                Me(Me.tableJCDrLndr.LenderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LenderName() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDrLndr.LenderNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LenderName' in table 'JCDrLndr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrLndr.LenderNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactName() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDrLndr.ContactNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactName' in table 'JCDrLndr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrLndr.ContactNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDrLndr.ContactPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactPhone' in table 'JCDrLndr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrLndr.ContactPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDrLndr.ContactFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactFax' in table 'JCDrLndr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrLndr.ContactFaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Addr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDrLndr.Addr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Addr1' in table 'JCDrLndr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrLndr.Addr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Addr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDrLndr.Addr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Addr2' in table 'JCDrLndr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrLndr.Addr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Addr3() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDrLndr.Addr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Addr3' in table 'JCDrLndr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrLndr.Addr3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
