Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ARDATRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatTaxble() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARDAT.DatTaxbleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatTaxble' in table 'ARDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARDAT.DatTaxbleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatSalesTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARDAT.DatSalesTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatSalesTax' in table 'ARDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARDAT.DatSalesTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARDAT.DatAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatAmt' in table 'ARDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARDAT.DatAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPost() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARDAT.DatPostColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPost' in table 'ARDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARDAT.DatPostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatOptrId() As String
            Get
                Try 
                    Return CType(Me(Me.tableARDAT.DatOptrIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatOptrId' in table 'ARDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARDAT.DatOptrIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatMarkupType() As String
            Get
                Try 
                    Return CType(Me(Me.tableARDAT.DatMarkupTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatMarkupType' in table 'ARDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARDAT.DatMarkupTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPaid() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARDAT.DatPaidColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPaid' in table 'ARDAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARDAT.DatPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatCusNoNull() As Boolean
            Return Me.IsNull(Me.tableARDAT.DatCusNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatCusNoNull()
            Me(Me.tableARDAT.DatCusNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatBillCodNull() As Boolean
            Return Me.IsNull(Me.tableARDAT.DatBillCodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatBillCodNull()
            Me(Me.tableARDAT.DatBillCodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatDescNull() As Boolean
            Return Me.IsNull(Me.tableARDAT.DatDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatDescNull()
            Me(Me.tableARDAT.DatDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPriceNull() As Boolean
            Return Me.IsNull(Me.tableARDAT.DatPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPriceNull()
            Me(Me.tableARDAT.DatPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatQtyNull() As Boolean
            Return Me.IsNull(Me.tableARDAT.DatQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatQtyNull()
            Me(Me.tableARDAT.DatQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatTaxbleNull() As Boolean
            Return Me.IsNull(Me.tableARDAT.DatTaxbleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatTaxbleNull()
            Me(Me.tableARDAT.DatTaxbleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatSalesTaxNull() As Boolean
            Return Me.IsNull(Me.tableARDAT.DatSalesTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatSalesTaxNull()
            Me(Me.tableARDAT.DatSalesTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatAmtNull() As Boolean
            Return Me.IsNull(Me.tableARDAT.DatAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatAmtNull()
            Me(Me.tableARDAT.DatAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPostNull() As Boolean
            Return Me.IsNull(Me.tableARDAT.DatPostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPostNull()
            Me(Me.tableARDAT.DatPostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatOptrIdNull() As Boolean
            Return Me.IsNull(Me.tableARDAT.DatOptrIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatOptrIdNull()
            Me(Me.tableARDAT.DatOptrIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatMarkupTypeNull() As Boolean
            Return Me.IsNull(Me.tableARDAT.DatMarkupTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatMarkupTypeNull()
            Me(Me.tableARDAT.DatMarkupTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPaidNull() As Boolean
            Return Me.IsNull(Me.tableARDAT.DatPaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPaidNull()
            Me(Me.tableARDAT.DatPaidColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AREntryTempRow
        Inherits Global.System.Data.DataRow
        
        Private tableAREntryTemp As AREntryTempDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAREntryTemp = CType(Me.Table,AREntryTempDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatIdNo() As Integer
            Get
                Return CType(Me(Me.tableAREntryTemp.DatIdNoColumn),Integer)
            End Get
            Set
                Me(Me.tableAREntryTemp.DatIdNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatCusNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAREntryTemp.DatCusNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatCusNo' in table 'AREntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntryTemp.DatCusNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatInNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAREntryTemp.DatInNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatInNo' in table 'AREntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntryTemp.DatInNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrjNo() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableAREntryTemp.PrjNoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrjNo' in table 'AREntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntryTemp.PrjNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JobNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAREntryTemp.JobNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobNo' in table 'AREntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntryTemp.JobNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JobInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAREntryTemp.JobInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobInfo' in table 'AREntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntryTemp.JobInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WrkDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAREntryTemp.WrkDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WrkDate' in table 'AREntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntryTemp.WrkDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WrkBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAREntryTemp.WrkByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WrkBy' in table 'AREntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntryTemp.WrkByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PoOrder() As String
            Get
                Try 
                    Return CType(Me(Me.tableAREntryTemp.PoOrderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoOrder' in table 'AREntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntryTemp.PoOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAREntryTemp.RefNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefNo' in table 'AREntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntryTemp.RefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StateNO() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAREntryTemp.StateNOColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StateNO' in table 'AREntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntryTemp.StateNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CntyNo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAREntryTemp.CntyNoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CntyNo' in table 'AREntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntryTemp.CntyNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAREntryTemp.InvDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvDate' in table 'AREntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntryTemp.InvDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatBillCod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAREntryTemp.DatBillCodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatBillCod' in table 'AREntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntryTemp.DatBillCodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAREntryTemp.DatDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDesc' in table 'AREntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntryTemp.DatDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAREntryTemp.DatPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPrice' in table 'AREntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntryTemp.DatPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAREntryTemp.DatQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatQty' in table 'AREntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntryTemp.DatQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatTaxble() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAREntryTemp.DatTaxbleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatTaxble' in table 'AREntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntryTemp.DatTaxbleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatSalesTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAREntryTemp.DatSalesTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatSalesTax' in table 'AREntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntryTemp.DatSalesTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAREntryTemp.DatAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatAmt' in table 'AREntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntryTemp.DatAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPost() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAREntryTemp.DatPostColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPost' in table 'AREntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntryTemp.DatPostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatOptrId() As String
            Get
                Try 
                    Return CType(Me(Me.tableAREntryTemp.DatOptrIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatOptrId' in table 'AREntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntryTemp.DatOptrIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntComment() As String
            Get
                Try 
                    Return CType(Me(Me.tableAREntryTemp.EntCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntComment' in table 'AREntryTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntryTemp.EntCommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatCusNoNull() As Boolean
            Return Me.IsNull(Me.tableAREntryTemp.DatCusNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatCusNoNull()
            Me(Me.tableAREntryTemp.DatCusNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatInNoNull() As Boolean
            Return Me.IsNull(Me.tableAREntryTemp.DatInNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatInNoNull()
            Me(Me.tableAREntryTemp.DatInNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrjNoNull() As Boolean
            Return Me.IsNull(Me.tableAREntryTemp.PrjNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrjNoNull()
            Me(Me.tableAREntryTemp.PrjNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJobNoNull() As Boolean
            Return Me.IsNull(Me.tableAREntryTemp.JobNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJobNoNull()
            Me(Me.tableAREntryTemp.JobNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJobInfoNull() As Boolean
            Return Me.IsNull(Me.tableAREntryTemp.JobInfoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJobInfoNull()
            Me(Me.tableAREntryTemp.JobInfoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWrkDateNull() As Boolean
            Return Me.IsNull(Me.tableAREntryTemp.WrkDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWrkDateNull()
            Me(Me.tableAREntryTemp.WrkDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWrkByNull() As Boolean
            Return Me.IsNull(Me.tableAREntryTemp.WrkByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWrkByNull()
            Me(Me.tableAREntryTemp.WrkByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPoOrderNull() As Boolean
            Return Me.IsNull(Me.tableAREntryTemp.PoOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPoOrderNull()
            Me(Me.tableAREntryTemp.PoOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefNoNull() As Boolean
            Return Me.IsNull(Me.tableAREntryTemp.RefNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefNoNull()
            Me(Me.tableAREntryTemp.RefNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStateNONull() As Boolean
            Return Me.IsNull(Me.tableAREntryTemp.StateNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStateNONull()
            Me(Me.tableAREntryTemp.StateNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCntyNoNull() As Boolean
            Return Me.IsNull(Me.tableAREntryTemp.CntyNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCntyNoNull()
            Me(Me.tableAREntryTemp.CntyNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvDateNull() As Boolean
            Return Me.IsNull(Me.tableAREntryTemp.InvDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvDateNull()
            Me(Me.tableAREntryTemp.InvDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatBillCodNull() As Boolean
            Return Me.IsNull(Me.tableAREntryTemp.DatBillCodColumn)
        End Function
        
    End Class
    
End Class
