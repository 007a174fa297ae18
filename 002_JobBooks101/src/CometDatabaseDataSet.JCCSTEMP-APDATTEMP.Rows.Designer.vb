Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JCCSTEMPRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPost() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJCCSTEMP.DatPostColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPost' in table 'JCCSTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCCSTEMP.DatPostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatOptrID() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCCSTEMP.DatOptrIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatOptrID' in table 'JCCSTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCCSTEMP.DatOptrIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatSorcNull() As Boolean
            Return Me.IsNull(Me.tableJCCSTEMP.DatSorcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatSorcNull()
            Me(Me.tableJCCSTEMP.DatSorcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatDateNull() As Boolean
            Return Me.IsNull(Me.tableJCCSTEMP.DatDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatDateNull()
            Me(Me.tableJCCSTEMP.DatDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPhNoNull() As Boolean
            Return Me.IsNull(Me.tableJCCSTEMP.DatPhNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPhNoNull()
            Me(Me.tableJCCSTEMP.DatPhNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatRefrNull() As Boolean
            Return Me.IsNull(Me.tableJCCSTEMP.DatRefrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatRefrNull()
            Me(Me.tableJCCSTEMP.DatRefrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatAmntNull() As Boolean
            Return Me.IsNull(Me.tableJCCSTEMP.DatAmntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatAmntNull()
            Me(Me.tableJCCSTEMP.DatAmntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatComtNull() As Boolean
            Return Me.IsNull(Me.tableJCCSTEMP.DatComtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatComtNull()
            Me(Me.tableJCCSTEMP.DatComtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatDebitNull() As Boolean
            Return Me.IsNull(Me.tableJCCSTEMP.DatDebitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatDebitNull()
            Me(Me.tableJCCSTEMP.DatDebitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatCreditNull() As Boolean
            Return Me.IsNull(Me.tableJCCSTEMP.DatCreditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatCreditNull()
            Me(Me.tableJCCSTEMP.DatCreditColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPostNull() As Boolean
            Return Me.IsNull(Me.tableJCCSTEMP.DatPostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPostNull()
            Me(Me.tableJCCSTEMP.DatPostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatOptrIDNull() As Boolean
            Return Me.IsNull(Me.tableJCCSTEMP.DatOptrIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatOptrIDNull()
            Me(Me.tableJCCSTEMP.DatOptrIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ApDatInvRow
        Inherits Global.System.Data.DataRow
        
        Private tableApDatInv As ApDatInvDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableApDatInv = CType(Me.Table,ApDatInvDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApDatRec() As Integer
            Get
                Return CType(Me(Me.tableApDatInv.ApDatRecColumn),Integer)
            End Get
            Set
                Me(Me.tableApDatInv.ApDatRecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property apdatven() As Short
            Get
                Try 
                    Return CType(Me(Me.tableApDatInv.apdatvenColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'apdatven' in table 'ApDatInv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApDatInv.apdatvenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property apdatinv() As String
            Get
                Try 
                    Return CType(Me(Me.tableApDatInv.apdatinvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'apdatinv' in table 'ApDatInv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApDatInv.apdatinvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsapdatvenNull() As Boolean
            Return Me.IsNull(Me.tableApDatInv.apdatvenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetapdatvenNull()
            Me(Me.tableApDatInv.apdatvenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsapdatinvNull() As Boolean
            Return Me.IsNull(Me.tableApDatInv.apdatinvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetapdatinvNull()
            Me(Me.tableApDatInv.apdatinvColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class APDATTEMPRow
        Inherits Global.System.Data.DataRow
        
        Private tableAPDATTEMP As APDATTEMPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAPDATTEMP = CType(Me.Table,APDATTEMPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatSelect() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAPDATTEMP.DatSelectColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatSelect' in table 'APDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatSelectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatIdNo() As Integer
            Get
                Return CType(Me(Me.tableAPDATTEMP.DatIdNoColumn),Integer)
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatIdNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatVnNo() As Short
            Get
                Return CType(Me(Me.tableAPDATTEMP.DatVnNoColumn),Short)
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatVnNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatInNo() As String
            Get
                Return CType(Me(Me.tableAPDATTEMP.DatInNoColumn),String)
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatInNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatIAmt() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAPDATTEMP.DatIAmtColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatIAmt' in table 'APDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatIAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatType() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableAPDATTEMP.DatTypeColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatType' in table 'APDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatIDat() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAPDATTEMP.DatIDatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatIDat' in table 'APDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatIDatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatdDat() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAPDATTEMP.DatdDatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatdDat' in table 'APDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatdDatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatDis() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableAPDATTEMP.DatDisColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDis' in table 'APDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatDisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatTerm() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableAPDATTEMP.DatTermColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatTerm' in table 'APDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatTermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatAmnt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPDATTEMP.DatAmntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatAmnt' in table 'APDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatAmntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatDisc() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAPDATTEMP.DatDiscColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDisc' in table 'APDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatDiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatJbNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPDATTEMP.DatJbNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatJbNo' in table 'APDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatJbNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPhNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPDATTEMP.DatPhNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPhNo' in table 'APDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatPhNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatGlNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPDATTEMP.DatGlNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatGlNo' in table 'APDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatGlNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatGros() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPDATTEMP.DatGrosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatGros' in table 'APDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatGrosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatNet() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPDATTEMP.DatNetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatNet' in table 'APDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatNetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatQnty() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAPDATTEMP.DatQntyColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatQnty' in table 'APDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatQntyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPDATTEMP.DatDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDesc' in table 'APDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatMnth() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableAPDATTEMP.DatMnthColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatMnth' in table 'APDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatMnthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatChNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPDATTEMP.DatChNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatChNo' in table 'APDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatChNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatCDat() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAPDATTEMP.DatCDatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatCDat' in table 'APDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatCDatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatCAct() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableAPDATTEMP.DatCActColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatCAct' in table 'APDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatCActColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPost() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAPDATTEMP.DatPostColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPost' in table 'APDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatPostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPrno() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableAPDATTEMP.DatPrnoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPrno' in table 'APDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatPrnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPaidDisc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPDATTEMP.DatPaidDiscColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPaidDisc' in table 'APDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatPaidDiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPDATTEMP.DatPaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPaid' in table 'APDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPaidFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAPDATTEMP.DatPaidFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPaidFlag' in table 'APDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatPaidFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatOptrId() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPDATTEMP.DatOptrIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatOptrId' in table 'APDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatOptrIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatGenLiability() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPDATTEMP.DatGenLiabilityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatGenLiability' in table 'APDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatGenLiabilityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatAPRetainage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPDATTEMP.DatAPRetainageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatAPRetainage' in table 'APDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatAPRetainageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatAPRetn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAPDATTEMP.DatAPRetnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatAPRetn' in table 'APDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPDATTEMP.DatAPRetnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatSelectNull() As Boolean
            Return Me.IsNull(Me.tableAPDATTEMP.DatSelectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatSelectNull()
            Me(Me.tableAPDATTEMP.DatSelectColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
