Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArCusRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusSlsENull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusSlsEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusSlsENull()
            Me(Me.tableArCus.CusSlsEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusTermsNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusTermsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusTermsNull()
            Me(Me.tableArCus.CusTermsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ArInvMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableArInvMaster As ArInvMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArInvMaster = CType(Me.Table,ArInvMasterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvCusNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArInvMaster.InvCusNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvCusNo' in table 'ArInvMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArInvMaster.InvCusNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvNo() As String
            Get
                Return CType(Me(Me.tableArInvMaster.InvNoColumn),String)
            End Get
            Set
                Me(Me.tableArInvMaster.InvNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrjNo() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableArInvMaster.PrjNoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrjNo' in table 'ArInvMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArInvMaster.PrjNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JobNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArInvMaster.JobNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobNo' in table 'ArInvMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArInvMaster.JobNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JobInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tableArInvMaster.JobInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobInfo' in table 'ArInvMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArInvMaster.JobInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WrkDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArInvMaster.WrkDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WrkDate' in table 'ArInvMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArInvMaster.WrkDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WrkBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableArInvMaster.WrkByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WrkBy' in table 'ArInvMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArInvMaster.WrkByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PoOrder() As String
            Get
                Try 
                    Return CType(Me(Me.tableArInvMaster.PoOrderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoOrder' in table 'ArInvMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArInvMaster.PoOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Statetax() As Short
            Get
                Try 
                    Return CType(Me(Me.tableArInvMaster.StatetaxColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Statetax' in table 'ArInvMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArInvMaster.StatetaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CntyTax() As Short
            Get
                Try 
                    Return CType(Me(Me.tableArInvMaster.CntyTaxColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CntyTax' in table 'ArInvMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArInvMaster.CntyTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArInvMaster.InvDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvDate' in table 'ArInvMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArInvMaster.InvDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvSaleTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArInvMaster.InvSaleTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvSaleTax' in table 'ArInvMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArInvMaster.InvSaleTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArInvMaster.DatPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPrinted' in table 'ArInvMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArInvMaster.DatPrintedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPost() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArInvMaster.DatPostColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPost' in table 'ArInvMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArInvMaster.DatPostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatInvTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArInvMaster.DatInvTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatInvTotal' in table 'ArInvMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArInvMaster.DatInvTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPaid() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArInvMaster.DatPaidColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPaid' in table 'ArInvMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArInvMaster.DatPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatInvBal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArInvMaster.DatInvBalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatInvBal' in table 'ArInvMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArInvMaster.DatInvBalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvCusNoNull() As Boolean
            Return Me.IsNull(Me.tableArInvMaster.InvCusNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvCusNoNull()
            Me(Me.tableArInvMaster.InvCusNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrjNoNull() As Boolean
            Return Me.IsNull(Me.tableArInvMaster.PrjNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrjNoNull()
            Me(Me.tableArInvMaster.PrjNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJobNoNull() As Boolean
            Return Me.IsNull(Me.tableArInvMaster.JobNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJobNoNull()
            Me(Me.tableArInvMaster.JobNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJobInfoNull() As Boolean
            Return Me.IsNull(Me.tableArInvMaster.JobInfoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJobInfoNull()
            Me(Me.tableArInvMaster.JobInfoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWrkDateNull() As Boolean
            Return Me.IsNull(Me.tableArInvMaster.WrkDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWrkDateNull()
            Me(Me.tableArInvMaster.WrkDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWrkByNull() As Boolean
            Return Me.IsNull(Me.tableArInvMaster.WrkByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWrkByNull()
            Me(Me.tableArInvMaster.WrkByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPoOrderNull() As Boolean
            Return Me.IsNull(Me.tableArInvMaster.PoOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPoOrderNull()
            Me(Me.tableArInvMaster.PoOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatetaxNull() As Boolean
            Return Me.IsNull(Me.tableArInvMaster.StatetaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatetaxNull()
            Me(Me.tableArInvMaster.StatetaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCntyTaxNull() As Boolean
            Return Me.IsNull(Me.tableArInvMaster.CntyTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCntyTaxNull()
            Me(Me.tableArInvMaster.CntyTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvDateNull() As Boolean
            Return Me.IsNull(Me.tableArInvMaster.InvDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvDateNull()
            Me(Me.tableArInvMaster.InvDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvSaleTaxNull() As Boolean
            Return Me.IsNull(Me.tableArInvMaster.InvSaleTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvSaleTaxNull()
            Me(Me.tableArInvMaster.InvSaleTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPrintedNull() As Boolean
            Return Me.IsNull(Me.tableArInvMaster.DatPrintedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPrintedNull()
            Me(Me.tableArInvMaster.DatPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPostNull() As Boolean
            Return Me.IsNull(Me.tableArInvMaster.DatPostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPostNull()
            Me(Me.tableArInvMaster.DatPostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatInvTotalNull() As Boolean
            Return Me.IsNull(Me.tableArInvMaster.DatInvTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatInvTotalNull()
            Me(Me.tableArInvMaster.DatInvTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPaidNull() As Boolean
            Return Me.IsNull(Me.tableArInvMaster.DatPaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPaidNull()
            Me(Me.tableArInvMaster.DatPaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatInvBalNull() As Boolean
            Return Me.IsNull(Me.tableArInvMaster.DatInvBalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatInvBalNull()
            Me(Me.tableArInvMaster.DatInvBalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ArTermRow
        Inherits Global.System.Data.DataRow
        
        Private tableArTerm As ArTermDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArTerm = CType(Me.Table,ArTermDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARTrmNo() As Byte
            Get
                Return CType(Me(Me.tableArTerm.ARTrmNoColumn),Byte)
            End Get
            Set
                Me(Me.tableArTerm.ARTrmNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARTrmDDay() As Short
            Get
                Try 
                    Return CType(Me(Me.tableArTerm.ARTrmDDayColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTrmDDay' in table 'ArTerm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArTerm.ARTrmDDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARTrmDis() As Single
            Get
                Try 
                    Return CType(Me(Me.tableArTerm.ARTrmDisColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTrmDis' in table 'ArTerm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArTerm.ARTrmDisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARTrmDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableArTerm.ARTrmDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTrmDesc' in table 'ArTerm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArTerm.ARTrmDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARTrmdispaid() As Single
            Get
                Try 
                    Return CType(Me(Me.tableArTerm.ARTrmdispaidColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTrmdispaid' in table 'ArTerm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArTerm.ARTrmdispaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARTrmfinchrg() As Single
            Get
                Try 
                    Return CType(Me(Me.tableArTerm.ARTrmfinchrgColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTrmfinchrg' in table 'ArTerm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArTerm.ARTrmfinchrgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARTrmDDayNull() As Boolean
            Return Me.IsNull(Me.tableArTerm.ARTrmDDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARTrmDDayNull()
            Me(Me.tableArTerm.ARTrmDDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARTrmDisNull() As Boolean
            Return Me.IsNull(Me.tableArTerm.ARTrmDisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARTrmDisNull()
            Me(Me.tableArTerm.ARTrmDisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARTrmDescNull() As Boolean
            Return Me.IsNull(Me.tableArTerm.ARTrmDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARTrmDescNull()
            Me(Me.tableArTerm.ARTrmDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARTrmdispaidNull() As Boolean
            Return Me.IsNull(Me.tableArTerm.ARTrmdispaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARTrmdispaidNull()
            Me(Me.tableArTerm.ARTrmdispaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARTrmfinchrgNull() As Boolean
            Return Me.IsNull(Me.tableArTerm.ARTrmfinchrgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARTrmfinchrgNull()
            Me(Me.tableArTerm.ARTrmfinchrgColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ARDATRow
        Inherits Global.System.Data.DataRow
        
        Private tableARDAT As ARDATDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableARDAT = CType(Me.Table,ARDATDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatIdNo() As Byte
            Get
                Return CType(Me(Me.tableARDAT.DatIdNoColumn),Byte)
            End Get
            Set
                Me(Me.tableARDAT.DatIdNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatCusNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableARDAT.DatCusNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatCusNo' in table 'ARDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARDAT.DatCusNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatInNo() As String
            Get
                Return CType(Me(Me.tableARDAT.DatInNoColumn),String)
            End Get
            Set
                Me(Me.tableARDAT.DatInNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatBillCod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableARDAT.DatBillCodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatBillCod' in table 'ARDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARDAT.DatBillCodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableARDAT.DatDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDesc' in table 'ARDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARDAT.DatDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARDAT.DatPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPrice' in table 'ARDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARDAT.DatPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARDAT.DatQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatQty' in table 'ARDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARDAT.DatQtyColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
