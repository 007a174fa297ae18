Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArCusRow
        Inherits Global.System.Data.DataRow
        
        Private tableArCus As ArCusDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cus60Days() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArCus.Cus60DaysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cus60Days' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.Cus60DaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cus90Days() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArCus.Cus90DaysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cus90Days' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.Cus90DaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusChrges() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusChrgesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusChrges' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusChrgesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusPayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusPaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusPayment' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusPaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusChrgDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusChrgDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusChrgDate' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusChrgDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusPaydate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusPaydateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusPaydate' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusPaydateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusTotal' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusComment() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusComment' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusCommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusShipto() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusShiptoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusShipto' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusShiptoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusShiptoAdd1() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusShiptoAdd1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusShiptoAdd1' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusShiptoAdd1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusShiptoAdd2() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusShiptoAdd2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusShiptoAdd2' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusShiptoAdd2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusShiptoCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusShiptoCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusShiptoCity' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusShiptoCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusShiptoState() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusShiptoStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusShiptoState' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusShiptoStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusShiptoZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusShiptoZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusShiptoZip' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusShiptoZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusShiptoPhno1() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusShiptoPhno1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusShiptoPhno1' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusShiptoPhno1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusContname() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusContnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusContname' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusContnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusStateTax() As Short
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusStateTaxColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusStateTax' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusStateTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusCnty() As Short
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusCntyColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusCnty' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusCntyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusSlsE() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusSlsEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusSlsE' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusSlsEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CusTerms() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableArCus.CusTermsColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusTerms' in table 'ArCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArCus.CusTermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusNameNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusNameNull()
            Me(Me.tableArCus.CusNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusAdd1Null() As Boolean
            Return Me.IsNull(Me.tableArCus.CusAdd1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusAdd1Null()
            Me(Me.tableArCus.CusAdd1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusAdd2Null() As Boolean
            Return Me.IsNull(Me.tableArCus.CusAdd2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusAdd2Null()
            Me(Me.tableArCus.CusAdd2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusAdd3Null() As Boolean
            Return Me.IsNull(Me.tableArCus.CusAdd3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusAdd3Null()
            Me(Me.tableArCus.CusAdd3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusCityNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusCityNull()
            Me(Me.tableArCus.CusCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusStateNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusStateNull()
            Me(Me.tableArCus.CusStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusZipNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusZipNull()
            Me(Me.tableArCus.CusZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusPhNo1Null() As Boolean
            Return Me.IsNull(Me.tableArCus.CusPhNo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusPhNo1Null()
            Me(Me.tableArCus.CusPhNo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusPhNo2Null() As Boolean
            Return Me.IsNull(Me.tableArCus.CusPhNo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusPhNo2Null()
            Me(Me.tableArCus.CusPhNo2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusDateNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusDateNull()
            Me(Me.tableArCus.CusDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusLmtNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusLmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusLmtNull()
            Me(Me.tableArCus.CusLmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusTypeNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusTypeNull()
            Me(Me.tableArCus.CusTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusMgrNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusMgrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusMgrNull()
            Me(Me.tableArCus.CusMgrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusProjNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusProjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusProjNull()
            Me(Me.tableArCus.CusProjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusJobNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusJobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusJobNull()
            Me(Me.tableArCus.CusJobColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusFaxNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusFaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusFaxNull()
            Me(Me.tableArCus.CusFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusPagrNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusPagrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusPagrNull()
            Me(Me.tableArCus.CusPagrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusMoblNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusMoblColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusMoblNull()
            Me(Me.tableArCus.CusMoblColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusEMalNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusEMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusEMalNull()
            Me(Me.tableArCus.CusEMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusWebNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusWebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusWebNull()
            Me(Me.tableArCus.CusWebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusFinChrgNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusFinChrgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusFinChrgNull()
            Me(Me.tableArCus.CusFinChrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusRetainageNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusRetainageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusRetainageNull()
            Me(Me.tableArCus.CusRetainageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusYTDChrgNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusYTDChrgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusYTDChrgNull()
            Me(Me.tableArCus.CusYTDChrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCus30DaysNull() As Boolean
            Return Me.IsNull(Me.tableArCus.Cus30DaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCus30DaysNull()
            Me(Me.tableArCus.Cus30DaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCus60DaysNull() As Boolean
            Return Me.IsNull(Me.tableArCus.Cus60DaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCus60DaysNull()
            Me(Me.tableArCus.Cus60DaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCus90DaysNull() As Boolean
            Return Me.IsNull(Me.tableArCus.Cus90DaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCus90DaysNull()
            Me(Me.tableArCus.Cus90DaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusChrgesNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusChrgesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusChrgesNull()
            Me(Me.tableArCus.CusChrgesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusPaymentNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusPaymentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusPaymentNull()
            Me(Me.tableArCus.CusPaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusChrgDateNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusChrgDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusChrgDateNull()
            Me(Me.tableArCus.CusChrgDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusPaydateNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusPaydateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusPaydateNull()
            Me(Me.tableArCus.CusPaydateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusTotalNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusTotalNull()
            Me(Me.tableArCus.CusTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusCommentNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusCommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusCommentNull()
            Me(Me.tableArCus.CusCommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusShiptoNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusShiptoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusShiptoNull()
            Me(Me.tableArCus.CusShiptoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusShiptoAdd1Null() As Boolean
            Return Me.IsNull(Me.tableArCus.CusShiptoAdd1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusShiptoAdd1Null()
            Me(Me.tableArCus.CusShiptoAdd1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusShiptoAdd2Null() As Boolean
            Return Me.IsNull(Me.tableArCus.CusShiptoAdd2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusShiptoAdd2Null()
            Me(Me.tableArCus.CusShiptoAdd2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusShiptoCityNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusShiptoCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusShiptoCityNull()
            Me(Me.tableArCus.CusShiptoCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusShiptoStateNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusShiptoStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusShiptoStateNull()
            Me(Me.tableArCus.CusShiptoStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusShiptoZipNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusShiptoZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusShiptoZipNull()
            Me(Me.tableArCus.CusShiptoZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusShiptoPhno1Null() As Boolean
            Return Me.IsNull(Me.tableArCus.CusShiptoPhno1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusShiptoPhno1Null()
            Me(Me.tableArCus.CusShiptoPhno1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusContnameNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusContnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusContnameNull()
            Me(Me.tableArCus.CusContnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusStateTaxNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusStateTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusStateTaxNull()
            Me(Me.tableArCus.CusStateTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCusCntyNull() As Boolean
            Return Me.IsNull(Me.tableArCus.CusCntyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCusCntyNull()
            Me(Me.tableArCus.CusCntyColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
