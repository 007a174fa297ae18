Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class APDATTEMPRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatIAmtNull() As Boolean
            Return Me.IsNull(Me.tableAPDATTEMP.DatIAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatIAmtNull()
            Me(Me.tableAPDATTEMP.DatIAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatTypeNull() As Boolean
            Return Me.IsNull(Me.tableAPDATTEMP.DatTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatTypeNull()
            Me(Me.tableAPDATTEMP.DatTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatIDatNull() As Boolean
            Return Me.IsNull(Me.tableAPDATTEMP.DatIDatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatIDatNull()
            Me(Me.tableAPDATTEMP.DatIDatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatdDatNull() As Boolean
            Return Me.IsNull(Me.tableAPDATTEMP.DatdDatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatdDatNull()
            Me(Me.tableAPDATTEMP.DatdDatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatDisNull() As Boolean
            Return Me.IsNull(Me.tableAPDATTEMP.DatDisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatDisNull()
            Me(Me.tableAPDATTEMP.DatDisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatTermNull() As Boolean
            Return Me.IsNull(Me.tableAPDATTEMP.DatTermColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatTermNull()
            Me(Me.tableAPDATTEMP.DatTermColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatAmntNull() As Boolean
            Return Me.IsNull(Me.tableAPDATTEMP.DatAmntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatAmntNull()
            Me(Me.tableAPDATTEMP.DatAmntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatDiscNull() As Boolean
            Return Me.IsNull(Me.tableAPDATTEMP.DatDiscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatDiscNull()
            Me(Me.tableAPDATTEMP.DatDiscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatJbNoNull() As Boolean
            Return Me.IsNull(Me.tableAPDATTEMP.DatJbNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatJbNoNull()
            Me(Me.tableAPDATTEMP.DatJbNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPhNoNull() As Boolean
            Return Me.IsNull(Me.tableAPDATTEMP.DatPhNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPhNoNull()
            Me(Me.tableAPDATTEMP.DatPhNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatGlNoNull() As Boolean
            Return Me.IsNull(Me.tableAPDATTEMP.DatGlNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatGlNoNull()
            Me(Me.tableAPDATTEMP.DatGlNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatGrosNull() As Boolean
            Return Me.IsNull(Me.tableAPDATTEMP.DatGrosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatGrosNull()
            Me(Me.tableAPDATTEMP.DatGrosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatNetNull() As Boolean
            Return Me.IsNull(Me.tableAPDATTEMP.DatNetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatNetNull()
            Me(Me.tableAPDATTEMP.DatNetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatQntyNull() As Boolean
            Return Me.IsNull(Me.tableAPDATTEMP.DatQntyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatQntyNull()
            Me(Me.tableAPDATTEMP.DatQntyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatDescNull() As Boolean
            Return Me.IsNull(Me.tableAPDATTEMP.DatDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatDescNull()
            Me(Me.tableAPDATTEMP.DatDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatMnthNull() As Boolean
            Return Me.IsNull(Me.tableAPDATTEMP.DatMnthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatMnthNull()
            Me(Me.tableAPDATTEMP.DatMnthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatChNoNull() As Boolean
            Return Me.IsNull(Me.tableAPDATTEMP.DatChNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatChNoNull()
            Me(Me.tableAPDATTEMP.DatChNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatCDatNull() As Boolean
            Return Me.IsNull(Me.tableAPDATTEMP.DatCDatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatCDatNull()
            Me(Me.tableAPDATTEMP.DatCDatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatCActNull() As Boolean
            Return Me.IsNull(Me.tableAPDATTEMP.DatCActColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatCActNull()
            Me(Me.tableAPDATTEMP.DatCActColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPostNull() As Boolean
            Return Me.IsNull(Me.tableAPDATTEMP.DatPostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPostNull()
            Me(Me.tableAPDATTEMP.DatPostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPrnoNull() As Boolean
            Return Me.IsNull(Me.tableAPDATTEMP.DatPrnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPrnoNull()
            Me(Me.tableAPDATTEMP.DatPrnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPaidDiscNull() As Boolean
            Return Me.IsNull(Me.tableAPDATTEMP.DatPaidDiscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPaidDiscNull()
            Me(Me.tableAPDATTEMP.DatPaidDiscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPaidNull() As Boolean
            Return Me.IsNull(Me.tableAPDATTEMP.DatPaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPaidNull()
            Me(Me.tableAPDATTEMP.DatPaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPaidFlagNull() As Boolean
            Return Me.IsNull(Me.tableAPDATTEMP.DatPaidFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPaidFlagNull()
            Me(Me.tableAPDATTEMP.DatPaidFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatOptrIdNull() As Boolean
            Return Me.IsNull(Me.tableAPDATTEMP.DatOptrIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatOptrIdNull()
            Me(Me.tableAPDATTEMP.DatOptrIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatGenLiabilityNull() As Boolean
            Return Me.IsNull(Me.tableAPDATTEMP.DatGenLiabilityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatGenLiabilityNull()
            Me(Me.tableAPDATTEMP.DatGenLiabilityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatAPRetainageNull() As Boolean
            Return Me.IsNull(Me.tableAPDATTEMP.DatAPRetainageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatAPRetainageNull()
            Me(Me.tableAPDATTEMP.DatAPRetainageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatAPRetnNull() As Boolean
            Return Me.IsNull(Me.tableAPDATTEMP.DatAPRetnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatAPRetnNull()
            Me(Me.tableAPDATTEMP.DatAPRetnColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BRDepositsRow
        Inherits Global.System.Data.DataRow
        
        Private tableBRDeposits As BRDepositsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBRDeposits = CType(Me.Table,BRDepositsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BRSor() As String
            Get
                Try 
                    Return CType(Me(Me.tableBRDeposits.BRSorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRSor' in table 'BRDeposits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBRDeposits.BRSorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BRDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBRDeposits.BRDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRDate' in table 'BRDeposits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBRDeposits.BRDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BRRefr() As String
            Get
                Try 
                    Return CType(Me(Me.tableBRDeposits.BRRefrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRRefr' in table 'BRDeposits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBRDeposits.BRRefrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BRAcct() As String
            Get
                Try 
                    Return CType(Me(Me.tableBRDeposits.BRAcctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRAcct' in table 'BRDeposits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBRDeposits.BRAcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BRDbit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBRDeposits.BRDbitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRDbit' in table 'BRDeposits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBRDeposits.BRDbitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BRCrdt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBRDeposits.BRCrdtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRCrdt' in table 'BRDeposits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBRDeposits.BRCrdtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BRComnt() As String
            Get
                Try 
                    Return CType(Me(Me.tableBRDeposits.BRComntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRComnt' in table 'BRDeposits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBRDeposits.BRComntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BRClr() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBRDeposits.BRClrColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRClr' in table 'BRDeposits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBRDeposits.BRClrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BRRecDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBRDeposits.BRRecDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRRecDate' in table 'BRDeposits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBRDeposits.BRRecDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BRRecCounter() As Integer
            Get
                Return CType(Me(Me.tableBRDeposits.BRRecCounterColumn),Integer)
            End Get
            Set
                Me(Me.tableBRDeposits.BRRecCounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostedFrom() As String
            Get
                Try 
                    Return CType(Me(Me.tableBRDeposits.PostedFromColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostedFrom' in table 'BRDeposits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBRDeposits.PostedFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBRSorNull() As Boolean
            Return Me.IsNull(Me.tableBRDeposits.BRSorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBRSorNull()
            Me(Me.tableBRDeposits.BRSorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBRDateNull() As Boolean
            Return Me.IsNull(Me.tableBRDeposits.BRDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBRDateNull()
            Me(Me.tableBRDeposits.BRDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBRRefrNull() As Boolean
            Return Me.IsNull(Me.tableBRDeposits.BRRefrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBRRefrNull()
            Me(Me.tableBRDeposits.BRRefrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBRAcctNull() As Boolean
            Return Me.IsNull(Me.tableBRDeposits.BRAcctColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBRAcctNull()
            Me(Me.tableBRDeposits.BRAcctColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBRDbitNull() As Boolean
            Return Me.IsNull(Me.tableBRDeposits.BRDbitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBRDbitNull()
            Me(Me.tableBRDeposits.BRDbitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBRCrdtNull() As Boolean
            Return Me.IsNull(Me.tableBRDeposits.BRCrdtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBRCrdtNull()
            Me(Me.tableBRDeposits.BRCrdtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBRComntNull() As Boolean
            Return Me.IsNull(Me.tableBRDeposits.BRComntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBRComntNull()
            Me(Me.tableBRDeposits.BRComntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBRClrNull() As Boolean
            Return Me.IsNull(Me.tableBRDeposits.BRClrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBRClrNull()
            Me(Me.tableBRDeposits.BRClrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBRRecDateNull() As Boolean
            Return Me.IsNull(Me.tableBRDeposits.BRRecDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBRRecDateNull()
            Me(Me.tableBRDeposits.BRRecDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostedFromNull() As Boolean
            Return Me.IsNull(Me.tableBRDeposits.PostedFromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostedFromNull()
            Me(Me.tableBRDeposits.PostedFromColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class JCJTDRow
        Inherits Global.System.Data.DataRow
        
        Private tableJCJTD As JCJTDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJCJTD = CType(Me.Table,JCJTDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatSelect() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatSelectColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatSelect' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatSelectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatID() As Integer
            Get
                Return CType(Me(Me.tableJCJTD.DatIDColumn),Integer)
            End Get
            Set
                Me(Me.tableJCJTD.DatIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatSource() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatSourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatSource' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatIdNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatIdNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatIdNo' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatIdNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatVnNo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatVnNoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatVnNo' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatVnNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatInNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatInNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatInNo' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatInNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatIAmt() As Single
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatIAmtColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatIAmt' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatIAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatType() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatTypeColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatType' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatIDat() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatIDatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatIDat' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatIDatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatdDat() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatdDatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatdDat' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatdDatColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
