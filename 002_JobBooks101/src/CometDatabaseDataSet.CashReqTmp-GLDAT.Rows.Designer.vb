Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CashReqTmpRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cshIDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCashReqTmp.cshIDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cshIDate' in table 'CashReqTmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCashReqTmp.cshIDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cshGross() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCashReqTmp.cshGrossColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cshGross' in table 'CashReqTmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCashReqTmp.cshGrossColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cshDiscount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCashReqTmp.cshDiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cshDiscount' in table 'CashReqTmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCashReqTmp.cshDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cshDDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCashReqTmp.cshDDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cshDDate' in table 'CashReqTmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCashReqTmp.cshDDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cshGenLiability() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCashReqTmp.cshGenLiabilityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cshGenLiability' in table 'CashReqTmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCashReqTmp.cshGenLiabilityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cshAPRetainage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCashReqTmp.cshAPRetainageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cshAPRetainage' in table 'CashReqTmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCashReqTmp.cshAPRetainageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cshAPRetn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCashReqTmp.cshAPRetnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cshAPRetn' in table 'CashReqTmp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCashReqTmp.cshAPRetnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscshVendorNull() As Boolean
            Return Me.IsNull(Me.tableCashReqTmp.cshVendorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcshVendorNull()
            Me(Me.tableCashReqTmp.cshVendorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscshTermNull() As Boolean
            Return Me.IsNull(Me.tableCashReqTmp.cshTermColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcshTermNull()
            Me(Me.tableCashReqTmp.cshTermColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscshInNoNull() As Boolean
            Return Me.IsNull(Me.tableCashReqTmp.cshInNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcshInNoNull()
            Me(Me.tableCashReqTmp.cshInNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscshPrjNull() As Boolean
            Return Me.IsNull(Me.tableCashReqTmp.cshPrjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcshPrjNull()
            Me(Me.tableCashReqTmp.cshPrjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscshJobNull() As Boolean
            Return Me.IsNull(Me.tableCashReqTmp.cshJobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcshJobNull()
            Me(Me.tableCashReqTmp.cshJobColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscshIDateNull() As Boolean
            Return Me.IsNull(Me.tableCashReqTmp.cshIDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcshIDateNull()
            Me(Me.tableCashReqTmp.cshIDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscshGrossNull() As Boolean
            Return Me.IsNull(Me.tableCashReqTmp.cshGrossColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcshGrossNull()
            Me(Me.tableCashReqTmp.cshGrossColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscshDiscountNull() As Boolean
            Return Me.IsNull(Me.tableCashReqTmp.cshDiscountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcshDiscountNull()
            Me(Me.tableCashReqTmp.cshDiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscshDDateNull() As Boolean
            Return Me.IsNull(Me.tableCashReqTmp.cshDDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcshDDateNull()
            Me(Me.tableCashReqTmp.cshDDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscshGenLiabilityNull() As Boolean
            Return Me.IsNull(Me.tableCashReqTmp.cshGenLiabilityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcshGenLiabilityNull()
            Me(Me.tableCashReqTmp.cshGenLiabilityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscshAPRetainageNull() As Boolean
            Return Me.IsNull(Me.tableCashReqTmp.cshAPRetainageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcshAPRetainageNull()
            Me(Me.tableCashReqTmp.cshAPRetainageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscshAPRetnNull() As Boolean
            Return Me.IsNull(Me.tableCashReqTmp.cshAPRetnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcshAPRetnNull()
            Me(Me.tableCashReqTmp.cshAPRetnColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CODATRow
        Inherits Global.System.Data.DataRow
        
        Private tableCODAT As CODATDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCODAT = CType(Me.Table,CODATDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrNo() As Byte
            Get
                Return CType(Me(Me.tableCODAT.PrNoColumn),Byte)
            End Get
            Set
                Me(Me.tableCODAT.PrNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JbNo() As Integer
            Get
                Return CType(Me(Me.tableCODAT.JbNoColumn),Integer)
            End Get
            Set
                Me(Me.tableCODAT.JbNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PhNo() As Integer
            Get
                Return CType(Me(Me.tableCODAT.PhNoColumn),Integer)
            End Get
            Set
                Me(Me.tableCODAT.PhNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONo() As String
            Get
                Return CType(Me(Me.tableCODAT.CONoColumn),String)
            End Get
            Set
                Me(Me.tableCODAT.CONoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstAmnt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCODAT.EstAmntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstAmnt' in table 'CODAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCODAT.EstAmntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCODAT.EstQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstQty' in table 'CODAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCODAT.EstQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableCODAT.EstNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstNotes' in table 'CODAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCODAT.EstNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCODAT.EstDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstDate' in table 'CODAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCODAT.EstDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCODAT.ConDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConDate' in table 'CODAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCODAT.ConDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConAmnt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCODAT.ConAmntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConAmnt' in table 'CODAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCODAT.ConAmntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConSubmitted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCODAT.ConSubmittedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConSubmitted' in table 'CODAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCODAT.ConSubmittedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConSubDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCODAT.ConSubDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConSubDate' in table 'CODAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCODAT.ConSubDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConReturned() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCODAT.ConReturnedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConReturned' in table 'CODAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCODAT.ConReturnedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConRetDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCODAT.ConRetDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConRetDate' in table 'CODAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCODAT.ConRetDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableCODAT.ConNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConNotes' in table 'CODAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCODAT.ConNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstAmntNull() As Boolean
            Return Me.IsNull(Me.tableCODAT.EstAmntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstAmntNull()
            Me(Me.tableCODAT.EstAmntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstQtyNull() As Boolean
            Return Me.IsNull(Me.tableCODAT.EstQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstQtyNull()
            Me(Me.tableCODAT.EstQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstNotesNull() As Boolean
            Return Me.IsNull(Me.tableCODAT.EstNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstNotesNull()
            Me(Me.tableCODAT.EstNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstDateNull() As Boolean
            Return Me.IsNull(Me.tableCODAT.EstDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstDateNull()
            Me(Me.tableCODAT.EstDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConDateNull() As Boolean
            Return Me.IsNull(Me.tableCODAT.ConDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConDateNull()
            Me(Me.tableCODAT.ConDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConAmntNull() As Boolean
            Return Me.IsNull(Me.tableCODAT.ConAmntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConAmntNull()
            Me(Me.tableCODAT.ConAmntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConSubmittedNull() As Boolean
            Return Me.IsNull(Me.tableCODAT.ConSubmittedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConSubmittedNull()
            Me(Me.tableCODAT.ConSubmittedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConSubDateNull() As Boolean
            Return Me.IsNull(Me.tableCODAT.ConSubDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConSubDateNull()
            Me(Me.tableCODAT.ConSubDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConReturnedNull() As Boolean
            Return Me.IsNull(Me.tableCODAT.ConReturnedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConReturnedNull()
            Me(Me.tableCODAT.ConReturnedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConRetDateNull() As Boolean
            Return Me.IsNull(Me.tableCODAT.ConRetDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConRetDateNull()
            Me(Me.tableCODAT.ConRetDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConNotesNull() As Boolean
            Return Me.IsNull(Me.tableCODAT.ConNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConNotesNull()
            Me(Me.tableCODAT.ConNotesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class GLDATRow
        Inherits Global.System.Data.DataRow
        
        Private tableGLDAT As GLDATDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGLDAT = CType(Me.Table,GLDATDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatSeqNo() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableGLDAT.DatSeqNoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatSeqNo' in table 'GLDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDAT.DatSeqNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatSor() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLDAT.DatSorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatSor' in table 'GLDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDAT.DatSorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGLDAT.DatDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDate' in table 'GLDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDAT.DatDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatDist() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGLDAT.DatDistColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDist' in table 'GLDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDAT.DatDistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatRefr() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLDAT.DatRefrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatRefr' in table 'GLDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDAT.DatRefrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatAcct() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLDAT.DatAcctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatAcct' in table 'GLDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDAT.DatAcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatDbit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLDAT.DatDbitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDbit' in table 'GLDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDAT.DatDbitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatCrdt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGLDAT.DatCrdtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatCrdt' in table 'GLDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDAT.DatCrdtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatComnt() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLDAT.DatComntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatComnt' in table 'GLDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDAT.DatComntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPost() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGLDAT.DatPostColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPost' in table 'GLDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDAT.DatPostColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
