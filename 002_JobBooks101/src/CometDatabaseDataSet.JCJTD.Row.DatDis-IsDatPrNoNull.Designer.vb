Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JCJTDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatDis() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatDisColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDis' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatDisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatTerm() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatTermColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatTerm' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatTermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatAmnt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatAmntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatAmnt' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatAmntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatDisc() As Single
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatDiscColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDisc' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatDiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatJbNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatJbNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatJbNo' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatJbNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPhNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatPhNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPhNo' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatPhNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatGlNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatGlNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatGlNo' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatGlNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatGros() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatGrosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatGros' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatGrosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatNet() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatNetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatNet' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatNetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatQnty() As Single
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatQntyColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatQnty' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatQntyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDesc' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatMnth() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatMnthColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatMnth' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatMnthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatChNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatChNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatChNo' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatChNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatCDat() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatCDatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatCDat' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatCDatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatCAct() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatCActColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatCAct' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatCActColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPost() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatPostColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPost' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatPostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPrNo() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatPrNoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPrNo' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatPrNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPaidDisc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatPaidDiscColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPaidDisc' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatPaidDiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatPaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPaid' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPaidFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatPaidFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPaidFlag' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatPaidFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatARBilledDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatARBilledDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatARBilledDate' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatARBilledDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatARBillSelect() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatARBillSelectColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatARBillSelect' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatARBillSelectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatARBillInvNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatARBillInvNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatARBillInvNo' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatARBillInvNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatARBillCat() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatARBillCatColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatARBillCat' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatARBillCatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatARCustNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatARCustNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatARCustNo' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatARCustNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatARMarkupType() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatARMarkupTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatARMarkupType' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatARMarkupTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatGenLiability() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatGenLiabilityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatGenLiability' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatGenLiabilityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatAPRetainage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatAPRetainageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatAPRetainage' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatAPRetainageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatAPRetn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJCJTD.DatAPRetnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatAPRetn' in table 'JCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCJTD.DatAPRetnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property APVENRow() As APVENRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("APVEN_JCJTD")),APVENRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("APVEN_JCJTD"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatSelectNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatSelectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatSelectNull()
            Me(Me.tableJCJTD.DatSelectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatSourceNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatSourceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatSourceNull()
            Me(Me.tableJCJTD.DatSourceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatIdNoNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatIdNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatIdNoNull()
            Me(Me.tableJCJTD.DatIdNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatVnNoNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatVnNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatVnNoNull()
            Me(Me.tableJCJTD.DatVnNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatInNoNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatInNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatInNoNull()
            Me(Me.tableJCJTD.DatInNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatIAmtNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatIAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatIAmtNull()
            Me(Me.tableJCJTD.DatIAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatTypeNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatTypeNull()
            Me(Me.tableJCJTD.DatTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatIDatNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatIDatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatIDatNull()
            Me(Me.tableJCJTD.DatIDatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatdDatNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatdDatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatdDatNull()
            Me(Me.tableJCJTD.DatdDatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatDisNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatDisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatDisNull()
            Me(Me.tableJCJTD.DatDisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatTermNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatTermColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatTermNull()
            Me(Me.tableJCJTD.DatTermColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatAmntNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatAmntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatAmntNull()
            Me(Me.tableJCJTD.DatAmntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatDiscNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatDiscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatDiscNull()
            Me(Me.tableJCJTD.DatDiscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatJbNoNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatJbNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatJbNoNull()
            Me(Me.tableJCJTD.DatJbNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPhNoNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatPhNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPhNoNull()
            Me(Me.tableJCJTD.DatPhNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatGlNoNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatGlNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatGlNoNull()
            Me(Me.tableJCJTD.DatGlNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatGrosNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatGrosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatGrosNull()
            Me(Me.tableJCJTD.DatGrosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatNetNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatNetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatNetNull()
            Me(Me.tableJCJTD.DatNetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatQntyNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatQntyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatQntyNull()
            Me(Me.tableJCJTD.DatQntyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatDescNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatDescNull()
            Me(Me.tableJCJTD.DatDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatMnthNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatMnthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatMnthNull()
            Me(Me.tableJCJTD.DatMnthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatChNoNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatChNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatChNoNull()
            Me(Me.tableJCJTD.DatChNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatCDatNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatCDatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatCDatNull()
            Me(Me.tableJCJTD.DatCDatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatCActNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatCActColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatCActNull()
            Me(Me.tableJCJTD.DatCActColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPostNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatPostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPostNull()
            Me(Me.tableJCJTD.DatPostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPrNoNull() As Boolean
            Return Me.IsNull(Me.tableJCJTD.DatPrNoColumn)
        End Function
        
    End Class
    
End Class
