Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class AP1099VenRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetVenNoNull()
            Me(Me.tableAP1099Ven.VenNoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsVenYTDNull() As Boolean
            Return Me.IsNull(Me.tableAP1099Ven.VenYTDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetVenYTDNull()
            Me(Me.tableAP1099Ven.VenYTDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class APCHKRow
        Inherits Global.System.Data.DataRow

        Private tableAPCHK As APCHKDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAPCHK = CType(Me.Table, APCHKDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ChkActNo() As Byte
            Get
                Return CType(Me(Me.tableAPCHK.ChkActNoColumn), Byte)
            End Get
            Set(ByVal value As Byte)
                Me(Me.tableAPCHK.ChkActNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ChkDesc() As String
            Get
                Try
                    Return CType(Me(Me.tableAPCHK.ChkDescColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChkDesc' in table 'APCHK' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAPCHK.ChkDescColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ChkGlNo() As String
            Get
                Try
                    Return CType(Me(Me.tableAPCHK.ChkGlNoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChkGlNo' in table 'APCHK' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAPCHK.ChkGlNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ChkNxt() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAPCHK.ChkNxtColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChkNxt' in table 'APCHK' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAPCHK.ChkNxtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ChkDefault() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableAPCHK.ChkDefaultColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChkDefault' in table 'APCHK' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableAPCHK.ChkDefaultColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ChkBalance() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAPCHK.ChkBalanceColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChkBalance' in table 'APCHK' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAPCHK.ChkBalanceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsChkDescNull() As Boolean
            Return Me.IsNull(Me.tableAPCHK.ChkDescColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetChkDescNull()
            Me(Me.tableAPCHK.ChkDescColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsChkGlNoNull() As Boolean
            Return Me.IsNull(Me.tableAPCHK.ChkGlNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetChkGlNoNull()
            Me(Me.tableAPCHK.ChkGlNoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsChkNxtNull() As Boolean
            Return Me.IsNull(Me.tableAPCHK.ChkNxtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetChkNxtNull()
            Me(Me.tableAPCHK.ChkNxtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsChkDefaultNull() As Boolean
            Return Me.IsNull(Me.tableAPCHK.ChkDefaultColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetChkDefaultNull()
            Me(Me.tableAPCHK.ChkDefaultColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsChkBalanceNull() As Boolean
            Return Me.IsNull(Me.tableAPCHK.ChkBalanceColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetChkBalanceNull()
            Me(Me.tableAPCHK.ChkBalanceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class APCHKREGRow
        Inherits Global.System.Data.DataRow

        Private tableAPCHKREG As APCHKREGDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAPCHKREG = CType(Me.Table, APCHKREGDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property regChkAccNo() As Byte
            Get
                Return CType(Me(Me.tableAPCHKREG.regChkAccNoColumn), Byte)
            End Get
            Set(ByVal value As Byte)
                Me(Me.tableAPCHKREG.regChkAccNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property regCheckNo() As Integer
            Get
                Return CType(Me(Me.tableAPCHKREG.regCheckNoColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAPCHKREG.regCheckNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property regDate() As Date
            Get
                Return CType(Me(Me.tableAPCHKREG.regDateColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAPCHKREG.regDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property regVenNo() As Short
            Get
                Return CType(Me(Me.tableAPCHKREG.regVenNoColumn), Short)
            End Get
            Set(ByVal value As Short)
                Me(Me.tableAPCHKREG.regVenNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property regGross() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAPCHKREG.regGrossColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regGross' in table 'APCHKREG' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAPCHKREG.regGrossColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property regDiscount() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAPCHKREG.regDiscountColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regDiscount' in table 'APCHKREG' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAPCHKREG.regDiscountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property regVoid() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableAPCHKREG.regVoidColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regVoid' in table 'APCHKREG' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableAPCHKREG.regVoidColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RegType() As Byte
            Get
                Try
                    Return CType(Me(Me.tableAPCHKREG.RegTypeColumn), Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegType' in table 'APCHKREG' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte)
                Me(Me.tableAPCHKREG.RegTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property clr() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableAPCHKREG.clrColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clr' in table 'APCHKREG' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableAPCHKREG.clrColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RecDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableAPCHKREG.RecDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecDate' in table 'APCHKREG' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAPCHKREG.RecDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property regGenLiability() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAPCHKREG.regGenLiabilityColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regGenLiability' in table 'APCHKREG' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAPCHKREG.regGenLiabilityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property regAPRetainage() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAPCHKREG.regAPRetainageColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regAPRetainage' in table 'APCHKREG' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAPCHKREG.regAPRetainageColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property regAPRetn() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableAPCHKREG.regAPRetnColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regAPRetn' in table 'APCHKREG' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableAPCHKREG.regAPRetnColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsregGrossNull() As Boolean
            Return Me.IsNull(Me.tableAPCHKREG.regGrossColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetregGrossNull()
            Me(Me.tableAPCHKREG.regGrossColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsregDiscountNull() As Boolean
            Return Me.IsNull(Me.tableAPCHKREG.regDiscountColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetregDiscountNull()
            Me(Me.tableAPCHKREG.regDiscountColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsregVoidNull() As Boolean
            Return Me.IsNull(Me.tableAPCHKREG.regVoidColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetregVoidNull()
            Me(Me.tableAPCHKREG.regVoidColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRegTypeNull() As Boolean
            Return Me.IsNull(Me.tableAPCHKREG.RegTypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRegTypeNull()
            Me(Me.tableAPCHKREG.RegTypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsclrNull() As Boolean
            Return Me.IsNull(Me.tableAPCHKREG.clrColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetclrNull()
            Me(Me.tableAPCHKREG.clrColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRecDateNull() As Boolean
            Return Me.IsNull(Me.tableAPCHKREG.RecDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRecDateNull()
            Me(Me.tableAPCHKREG.RecDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsregGenLiabilityNull() As Boolean
            Return Me.IsNull(Me.tableAPCHKREG.regGenLiabilityColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetregGenLiabilityNull()
            Me(Me.tableAPCHKREG.regGenLiabilityColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsregAPRetainageNull() As Boolean
            Return Me.IsNull(Me.tableAPCHKREG.regAPRetainageColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetregAPRetainageNull()
            Me(Me.tableAPCHKREG.regAPRetainageColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsregAPRetnNull() As Boolean
            Return Me.IsNull(Me.tableAPCHKREG.regAPRetnColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetregAPRetnNull()
            Me(Me.tableAPCHKREG.regAPRetnColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class APFRQRow
        Inherits Global.System.Data.DataRow

        Private tableAPFRQ As APFRQDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAPFRQ = CType(Me.Table, APFRQDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property frqCode() As Integer
            Get
                Return CType(Me(Me.tableAPFRQ.frqCodeColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAPFRQ.frqCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property frqDesc() As String
            Get
                Try
                    Return CType(Me(Me.tableAPFRQ.frqDescColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'frqDesc' in table 'APFRQ' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAPFRQ.frqDescColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property frqDays() As Short
            Get
                Try
                    Return CType(Me(Me.tableAPFRQ.frqDaysColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'frqDays' in table 'APFRQ' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableAPFRQ.frqDaysColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsfrqDescNull() As Boolean
            Return Me.IsNull(Me.tableAPFRQ.frqDescColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetfrqDescNull()
            Me(Me.tableAPFRQ.frqDescColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsfrqDaysNull() As Boolean
            Return Me.IsNull(Me.tableAPFRQ.frqDaysColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetfrqDaysNull()
            Me(Me.tableAPFRQ.frqDaysColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class APRECRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAPREC = CType(Me.Table, APRECDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RecSelect() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableAPREC.RecSelectColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecSelect' in table 'APREC' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableAPREC.RecSelectColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RecNo() As Byte
            Get
                Return CType(Me(Me.tableAPREC.RecNoColumn), Byte)
            End Get
            Set(ByVal value As Byte)
                Me(Me.tableAPREC.RecNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RecVend() As Short
            Get
                Try
                    Return CType(Me(Me.tableAPREC.RecVendColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecVend' in table 'APREC' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableAPREC.RecVendColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RecDesc() As String
            Get
                Try
                    Return CType(Me(Me.tableAPREC.RecDescColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecDesc' in table 'APREC' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAPREC.RecDescColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RecDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableAPREC.RecDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecDate' in table 'APREC' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAPREC.RecDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RecFreq() As Byte
            Get
                Try
                    Return CType(Me(Me.tableAPREC.RecFreqColumn), Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecFreq' in table 'APREC' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte)
                Me(Me.tableAPREC.RecFreqColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RecNum() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAPREC.RecNumColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecNum' in table 'APREC' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAPREC.RecNumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RecPmnt() As Short
            Get
                Try
                    Return CType(Me(Me.tableAPREC.RecPmntColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecPmnt' in table 'APREC' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableAPREC.RecPmntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RecAct1() As String
            Get
                Try
                    Return CType(Me(Me.tableAPREC.RecAct1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecAct1' in table 'APREC' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAPREC.RecAct1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RecAmt1() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAPREC.RecAmt1Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecAmt1' in table 'APREC' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAPREC.RecAmt1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RecAct2() As String
            Get
                Try
                    Return CType(Me(Me.tableAPREC.RecAct2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecAct2' in table 'APREC' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAPREC.RecAct2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RecAmt2() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAPREC.RecAmt2Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecAmt2' in table 'APREC' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAPREC.RecAmt2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RecAct3() As String
            Get
                Try
                    Return CType(Me(Me.tableAPREC.RecAct3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecAct3' in table 'APREC' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAPREC.RecAct3Column) = value
            End Set
        End Property
    End Class

End Class
