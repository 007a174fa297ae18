Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AREntryTempRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatBillCodNull()
            Me(Me.tableAREntryTemp.DatBillCodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatDescNull() As Boolean
            Return Me.IsNull(Me.tableAREntryTemp.DatDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatDescNull()
            Me(Me.tableAREntryTemp.DatDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPriceNull() As Boolean
            Return Me.IsNull(Me.tableAREntryTemp.DatPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPriceNull()
            Me(Me.tableAREntryTemp.DatPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatQtyNull() As Boolean
            Return Me.IsNull(Me.tableAREntryTemp.DatQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatQtyNull()
            Me(Me.tableAREntryTemp.DatQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatTaxbleNull() As Boolean
            Return Me.IsNull(Me.tableAREntryTemp.DatTaxbleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatTaxbleNull()
            Me(Me.tableAREntryTemp.DatTaxbleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatSalesTaxNull() As Boolean
            Return Me.IsNull(Me.tableAREntryTemp.DatSalesTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatSalesTaxNull()
            Me(Me.tableAREntryTemp.DatSalesTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatAmtNull() As Boolean
            Return Me.IsNull(Me.tableAREntryTemp.DatAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatAmtNull()
            Me(Me.tableAREntryTemp.DatAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPostNull() As Boolean
            Return Me.IsNull(Me.tableAREntryTemp.DatPostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPostNull()
            Me(Me.tableAREntryTemp.DatPostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatOptrIdNull() As Boolean
            Return Me.IsNull(Me.tableAREntryTemp.DatOptrIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatOptrIdNull()
            Me(Me.tableAREntryTemp.DatOptrIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntCommentNull() As Boolean
            Return Me.IsNull(Me.tableAREntryTemp.EntCommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntCommentNull()
            Me(Me.tableAREntryTemp.EntCommentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AREntryRow
        Inherits Global.System.Data.DataRow
        
        Private tableAREntry As AREntryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAREntry = CType(Me.Table,AREntryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntId() As Integer
            Get
                Return CType(Me(Me.tableAREntry.EntIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAREntry.EntIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntInvDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAREntry.EntInvDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntInvDate' in table 'AREntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntry.EntInvDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntCusNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAREntry.EntCusNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntCusNo' in table 'AREntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntry.EntCusNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntProjNo() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableAREntry.EntProjNoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntProjNo' in table 'AREntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntry.EntProjNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntJobNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAREntry.EntJobNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntJobNo' in table 'AREntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntry.EntJobNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntInvNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAREntry.EntInvNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntInvNo' in table 'AREntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntry.EntInvNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntRefNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAREntry.EntRefNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntRefNo' in table 'AREntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntry.EntRefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntPONo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAREntry.EntPONoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntPONo' in table 'AREntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntry.EntPONoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntBillCatNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAREntry.EntBillCatNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntBillCatNo' in table 'AREntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntry.EntBillCatNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntBillDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAREntry.EntBillDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntBillDesc' in table 'AREntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntry.EntBillDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAREntry.EntAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntAmt' in table 'AREntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntry.EntAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntComment() As String
            Get
                Try 
                    Return CType(Me(Me.tableAREntry.EntCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntComment' in table 'AREntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntry.EntCommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntStateNo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAREntry.EntStateNoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntStateNo' in table 'AREntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntry.EntStateNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntCountyNo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAREntry.EntCountyNoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntCountyNo' in table 'AREntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntry.EntCountyNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntTaxAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAREntry.EntTaxAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntTaxAmt' in table 'AREntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntry.EntTaxAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntPost() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAREntry.EntPostColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntPost' in table 'AREntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntry.EntPostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntOptrId() As String
            Get
                Try 
                    Return CType(Me(Me.tableAREntry.EntOptrIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntOptrId' in table 'AREntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREntry.EntOptrIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntInvDateNull() As Boolean
            Return Me.IsNull(Me.tableAREntry.EntInvDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntInvDateNull()
            Me(Me.tableAREntry.EntInvDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntCusNoNull() As Boolean
            Return Me.IsNull(Me.tableAREntry.EntCusNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntCusNoNull()
            Me(Me.tableAREntry.EntCusNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntProjNoNull() As Boolean
            Return Me.IsNull(Me.tableAREntry.EntProjNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntProjNoNull()
            Me(Me.tableAREntry.EntProjNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntJobNoNull() As Boolean
            Return Me.IsNull(Me.tableAREntry.EntJobNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntJobNoNull()
            Me(Me.tableAREntry.EntJobNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntInvNoNull() As Boolean
            Return Me.IsNull(Me.tableAREntry.EntInvNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntInvNoNull()
            Me(Me.tableAREntry.EntInvNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntRefNoNull() As Boolean
            Return Me.IsNull(Me.tableAREntry.EntRefNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntRefNoNull()
            Me(Me.tableAREntry.EntRefNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntPONoNull() As Boolean
            Return Me.IsNull(Me.tableAREntry.EntPONoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntPONoNull()
            Me(Me.tableAREntry.EntPONoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntBillCatNoNull() As Boolean
            Return Me.IsNull(Me.tableAREntry.EntBillCatNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntBillCatNoNull()
            Me(Me.tableAREntry.EntBillCatNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntBillDescNull() As Boolean
            Return Me.IsNull(Me.tableAREntry.EntBillDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntBillDescNull()
            Me(Me.tableAREntry.EntBillDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntAmtNull() As Boolean
            Return Me.IsNull(Me.tableAREntry.EntAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntAmtNull()
            Me(Me.tableAREntry.EntAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntCommentNull() As Boolean
            Return Me.IsNull(Me.tableAREntry.EntCommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntCommentNull()
            Me(Me.tableAREntry.EntCommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntStateNoNull() As Boolean
            Return Me.IsNull(Me.tableAREntry.EntStateNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntStateNoNull()
            Me(Me.tableAREntry.EntStateNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntCountyNoNull() As Boolean
            Return Me.IsNull(Me.tableAREntry.EntCountyNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntCountyNoNull()
            Me(Me.tableAREntry.EntCountyNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntTaxAmtNull() As Boolean
            Return Me.IsNull(Me.tableAREntry.EntTaxAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntTaxAmtNull()
            Me(Me.tableAREntry.EntTaxAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntPostNull() As Boolean
            Return Me.IsNull(Me.tableAREntry.EntPostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntPostNull()
            Me(Me.tableAREntry.EntPostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntOptrIdNull() As Boolean
            Return Me.IsNull(Me.tableAREntry.EntOptrIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntOptrIdNull()
            Me(Me.tableAREntry.EntOptrIdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ARJCJTDRow
        Inherits Global.System.Data.DataRow
        
        Private tableARJCJTD As ARJCJTDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableARJCJTD = CType(Me.Table,ARJCJTDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatIdNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableARJCJTD.DatIdNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatIdNo' in table 'ARJCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARJCJTD.DatIdNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableARJCJTD.CusNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusNo' in table 'ARJCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARJCJTD.CusNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableARJCJTD.InvNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvNo' in table 'ARJCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARJCJTD.InvNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatSource() As String
            Get
                Try 
                    Return CType(Me(Me.tableARJCJTD.DatSourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatSource' in table 'ARJCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARJCJTD.DatSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARSource() As String
            Get
                Try 
                    Return CType(Me(Me.tableARJCJTD.ARSourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARSource' in table 'ARJCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARJCJTD.ARSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableARJCJTD.InvDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvDate' in table 'ARJCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARJCJTD.InvDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrjNo() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableARJCJTD.PrjNoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrjNo' in table 'ARJCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARJCJTD.PrjNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JobNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableARJCJTD.JobNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobNo' in table 'ARJCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARJCJTD.JobNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StateNo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARJCJTD.StateNoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StateNo' in table 'ARJCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARJCJTD.StateNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CntyNo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableARJCJTD.CntyNoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CntyNo' in table 'ARJCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARJCJTD.CntyNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WrkDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableARJCJTD.WrkDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WrkDate' in table 'ARJCJTD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARJCJTD.WrkDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
