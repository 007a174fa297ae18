Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class APREGTEMPRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetregPrNoNull()
            Me(Me.tableAPREGTEMP.regPrNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsregJbNoNull() As Boolean
            Return Me.IsNull(Me.tableAPREGTEMP.regJbNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetregJbNoNull()
            Me(Me.tableAPREGTEMP.regJbNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsregPhNoNull() As Boolean
            Return Me.IsNull(Me.tableAPREGTEMP.regPhNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetregPhNoNull()
            Me(Me.tableAPREGTEMP.regPhNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsregGlNoNull() As Boolean
            Return Me.IsNull(Me.tableAPREGTEMP.regGlNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetregGlNoNull()
            Me(Me.tableAPREGTEMP.regGlNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsregGrossNull() As Boolean
            Return Me.IsNull(Me.tableAPREGTEMP.regGrossColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetregGrossNull()
            Me(Me.tableAPREGTEMP.regGrossColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsregDiscountNull() As Boolean
            Return Me.IsNull(Me.tableAPREGTEMP.regDiscountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetregDiscountNull()
            Me(Me.tableAPREGTEMP.regDiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsregChkDateNull() As Boolean
            Return Me.IsNull(Me.tableAPREGTEMP.regChkDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetregChkDateNull()
            Me(Me.tableAPREGTEMP.regChkDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsregInDateNull() As Boolean
            Return Me.IsNull(Me.tableAPREGTEMP.regInDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetregInDateNull()
            Me(Me.tableAPREGTEMP.regInDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRegTypeNull() As Boolean
            Return Me.IsNull(Me.tableAPREGTEMP.RegTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRegTypeNull()
            Me(Me.tableAPREGTEMP.RegTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsregGenLiabilityNull() As Boolean
            Return Me.IsNull(Me.tableAPREGTEMP.regGenLiabilityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetregGenLiabilityNull()
            Me(Me.tableAPREGTEMP.regGenLiabilityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsregAPRetainageNull() As Boolean
            Return Me.IsNull(Me.tableAPREGTEMP.regAPRetainageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetregAPRetainageNull()
            Me(Me.tableAPREGTEMP.regAPRetainageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsregAPRetnNull() As Boolean
            Return Me.IsNull(Me.tableAPREGTEMP.regAPRetnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetregAPRetnNull()
            Me(Me.tableAPREGTEMP.regAPRetnColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class APTRMRow
        Inherits Global.System.Data.DataRow
        
        Private tableAPTRM As APTRMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAPTRM = CType(Me.Table,APTRMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TrmNo() As Byte
            Get
                Return CType(Me(Me.tableAPTRM.TrmNoColumn),Byte)
            End Get
            Set
                Me(Me.tableAPTRM.TrmNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TrmDDay() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAPTRM.TrmDDayColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrmDDay' in table 'APTRM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPTRM.TrmDDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TrmDis() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAPTRM.TrmDisColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrmDis' in table 'APTRM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPTRM.TrmDisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TrmDays() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAPTRM.TrmDaysColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrmDays' in table 'APTRM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPTRM.TrmDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TrmDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPTRM.TrmDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrmDate' in table 'APTRM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPTRM.TrmDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TrmDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPTRM.TrmDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrmDesc' in table 'APTRM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPTRM.TrmDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Trmdisc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPTRM.TrmdiscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trmdisc' in table 'APTRM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPTRM.TrmdiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTrmDDayNull() As Boolean
            Return Me.IsNull(Me.tableAPTRM.TrmDDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTrmDDayNull()
            Me(Me.tableAPTRM.TrmDDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTrmDisNull() As Boolean
            Return Me.IsNull(Me.tableAPTRM.TrmDisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTrmDisNull()
            Me(Me.tableAPTRM.TrmDisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTrmDaysNull() As Boolean
            Return Me.IsNull(Me.tableAPTRM.TrmDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTrmDaysNull()
            Me(Me.tableAPTRM.TrmDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTrmDateNull() As Boolean
            Return Me.IsNull(Me.tableAPTRM.TrmDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTrmDateNull()
            Me(Me.tableAPTRM.TrmDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTrmDescNull() As Boolean
            Return Me.IsNull(Me.tableAPTRM.TrmDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTrmDescNull()
            Me(Me.tableAPTRM.TrmDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTrmdiscNull() As Boolean
            Return Me.IsNull(Me.tableAPTRM.TrmdiscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTrmdiscNull()
            Me(Me.tableAPTRM.TrmdiscColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class APVENRow
        Inherits Global.System.Data.DataRow
        
        Private tableAPVEN As APVENDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAPVEN = CType(Me.Table,APVENDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VenSelect() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenSelectColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenSelect' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenSelectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VenNo() As Short
            Get
                Return CType(Me(Me.tableAPVEN.VenNoColumn),Short)
            End Get
            Set
                Me(Me.tableAPVEN.VenNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VenName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenName' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VenAdd1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenAdd1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenAdd1' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenAdd1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VenAdd2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenAdd2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenAdd2' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenAdd2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VenAdd3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenAdd3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenAdd3' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenAdd3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VenCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenCity' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VenSt() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenStColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenSt' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenStColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VenZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenZip' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VenType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenType' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VenCont1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenCont1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenCont1' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenCont1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VenPhNo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenPhNo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenPhNo1' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenPhNo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VenCont2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenCont2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenCont2' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenCont2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VenPhNo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenPhNo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenPhNo2' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenPhNo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VenSoc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenSocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenSoc' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenSocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VenFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenFax' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenFaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VenPagr() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenPagrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenPagr' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenPagrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VenMobl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenMoblColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenMobl' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenMoblColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VenEMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenEMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenEMal' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenEMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VenWeb() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenWebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenWeb' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenWebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VenTerm() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenTermColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenTerm' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenTermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VenGlNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenGlNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenGlNo' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenGlNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VenLRat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenLRatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenLRat' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenLRatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VenGlCo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenGlCoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenGlCo' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenGlCoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VenPNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenPNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenPNo' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenPNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VenWhold() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenWholdColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenWhold' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenWholdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VenCompIns() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenCompInsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenCompIns' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenCompInsColumn) = value
            End Set
        End Property
        
    End Class
    
    
End Class
