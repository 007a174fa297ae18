Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qrySHACTRptRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShedActPriorQtr2Null()
            Me(Me.tableqrySHACTRpt.ShedActPriorQtr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShedActPriorQtr3Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.ShedActPriorQtr3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShedActPriorQtr3Null()
            Me(Me.tableqrySHACTRpt.ShedActPriorQtr3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShedActPriorQtr4Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.ShedActPriorQtr4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShedActPriorQtr4Null()
            Me(Me.tableqrySHACTRpt.ShedActPriorQtr4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShedActPriorQtr5Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACTRpt.ShedActPriorQtr5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShedActPriorQtr5Null()
            Me(Me.tableqrySHACTRpt.ShedActPriorQtr5Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ArBillCodRow
        Inherits Global.System.Data.DataRow
        
        Private tableArBillCod As ArBillCodDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArBillCod = CType(Me.Table,ArBillCodDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillCodNo() As Integer
            Get
                Return CType(Me(Me.tableArBillCod.BillCodNoColumn),Integer)
            End Get
            Set
                Me(Me.tableArBillCod.BillCodNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillCodDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableArBillCod.BillCodDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillCodDesc' in table 'ArBillCod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArBillCod.BillCodDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillCodPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArBillCod.BillCodPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillCodPrice' in table 'ArBillCod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArBillCod.BillCodPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillCodClass() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArBillCod.BillCodClassColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillCodClass' in table 'ArBillCod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArBillCod.BillCodClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillCodMtdAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArBillCod.BillCodMtdAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillCodMtdAmt' in table 'ArBillCod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArBillCod.BillCodMtdAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillCodYtdAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArBillCod.BillCodYtdAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillCodYtdAmt' in table 'ArBillCod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArBillCod.BillCodYtdAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillCodPostAcc() As String
            Get
                Try 
                    Return CType(Me(Me.tableArBillCod.BillCodPostAccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillCodPostAcc' in table 'ArBillCod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArBillCod.BillCodPostAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillCodOffsetAct() As String
            Get
                Try 
                    Return CType(Me(Me.tableArBillCod.BillCodOffsetActColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillCodOffsetAct' in table 'ArBillCod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArBillCod.BillCodOffsetActColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillCodTaxble() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArBillCod.BillCodTaxbleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillCodTaxble' in table 'ArBillCod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArBillCod.BillCodTaxbleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillCodCostPlus() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArBillCod.BillCodCostPlusColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillCodCostPlus' in table 'ArBillCod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArBillCod.BillCodCostPlusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillCodRevByJob() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArBillCod.BillCodRevByJobColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillCodRevByJob' in table 'ArBillCod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArBillCod.BillCodRevByJobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillCodDescNull() As Boolean
            Return Me.IsNull(Me.tableArBillCod.BillCodDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillCodDescNull()
            Me(Me.tableArBillCod.BillCodDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillCodPriceNull() As Boolean
            Return Me.IsNull(Me.tableArBillCod.BillCodPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillCodPriceNull()
            Me(Me.tableArBillCod.BillCodPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillCodClassNull() As Boolean
            Return Me.IsNull(Me.tableArBillCod.BillCodClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillCodClassNull()
            Me(Me.tableArBillCod.BillCodClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillCodMtdAmtNull() As Boolean
            Return Me.IsNull(Me.tableArBillCod.BillCodMtdAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillCodMtdAmtNull()
            Me(Me.tableArBillCod.BillCodMtdAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillCodYtdAmtNull() As Boolean
            Return Me.IsNull(Me.tableArBillCod.BillCodYtdAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillCodYtdAmtNull()
            Me(Me.tableArBillCod.BillCodYtdAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillCodPostAccNull() As Boolean
            Return Me.IsNull(Me.tableArBillCod.BillCodPostAccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillCodPostAccNull()
            Me(Me.tableArBillCod.BillCodPostAccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillCodOffsetActNull() As Boolean
            Return Me.IsNull(Me.tableArBillCod.BillCodOffsetActColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillCodOffsetActNull()
            Me(Me.tableArBillCod.BillCodOffsetActColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillCodTaxbleNull() As Boolean
            Return Me.IsNull(Me.tableArBillCod.BillCodTaxbleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillCodTaxbleNull()
            Me(Me.tableArBillCod.BillCodTaxbleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillCodCostPlusNull() As Boolean
            Return Me.IsNull(Me.tableArBillCod.BillCodCostPlusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillCodCostPlusNull()
            Me(Me.tableArBillCod.BillCodCostPlusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillCodRevByJobNull() As Boolean
            Return Me.IsNull(Me.tableArBillCod.BillCodRevByJobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillCodRevByJobNull()
            Me(Me.tableArBillCod.BillCodRevByJobColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ArCusRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArCus = CType(Me.Table,ArCusDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusNo() As Integer
            Get
                Return CType(Me(Me.tableArCus.CusNoColumn),Integer)
            End Get
            Set
                Me(Me.tableArCus.CusNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusName() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusName' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusAdd1() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusAdd1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusAdd1' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusAdd1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusAdd2() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusAdd2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusAdd2' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusAdd2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusAdd3() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusAdd3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusAdd3' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusAdd3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusCity' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusState() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusState' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusZip' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusPhNo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusPhNo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusPhNo1' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusPhNo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusPhNo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusPhNo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusPhNo2' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusPhNo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusDate' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusLmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusLmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusLmt' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusLmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusType() As Short
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusType' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusMgr() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusMgrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusMgr' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusMgrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusProj() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusProjColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusProj' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusProjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusJob() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusJobColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusJob' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusJobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusFax' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusFaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusPagr() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusPagrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusPagr' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusPagrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusMobl() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusMoblColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusMobl' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusMoblColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusEMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusEMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusEMal' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusEMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusWeb() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusWebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusWeb' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusWebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusFinChrg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusFinChrgColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusFinChrg' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusFinChrgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusRetainage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusRetainageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusRetainage' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusRetainageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusYTDChrg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusYTDChrgColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusYTDChrg' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusYTDChrgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cus30Days() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArCus.Cus30DaysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cus30Days' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.Cus30DaysColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
