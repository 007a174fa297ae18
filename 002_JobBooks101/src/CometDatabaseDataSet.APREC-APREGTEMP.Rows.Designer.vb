Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class APRECRow
        Inherits Global.System.Data.DataRow
        
        Private tableAPREC As APRECDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecAmt3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPREC.RecAmt3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecAmt3' in table 'APREC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPREC.RecAmt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecPAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPREC.RecPAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecPAmt' in table 'APREC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPREC.RecPAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecPTD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPREC.RecPTDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecPTD' in table 'APREC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPREC.RecPTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecSelectNull() As Boolean
            Return Me.IsNull(Me.tableAPREC.RecSelectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecSelectNull()
            Me(Me.tableAPREC.RecSelectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecVendNull() As Boolean
            Return Me.IsNull(Me.tableAPREC.RecVendColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecVendNull()
            Me(Me.tableAPREC.RecVendColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecDescNull() As Boolean
            Return Me.IsNull(Me.tableAPREC.RecDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecDescNull()
            Me(Me.tableAPREC.RecDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecDateNull() As Boolean
            Return Me.IsNull(Me.tableAPREC.RecDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecDateNull()
            Me(Me.tableAPREC.RecDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecFreqNull() As Boolean
            Return Me.IsNull(Me.tableAPREC.RecFreqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecFreqNull()
            Me(Me.tableAPREC.RecFreqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecNumNull() As Boolean
            Return Me.IsNull(Me.tableAPREC.RecNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecNumNull()
            Me(Me.tableAPREC.RecNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecPmntNull() As Boolean
            Return Me.IsNull(Me.tableAPREC.RecPmntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecPmntNull()
            Me(Me.tableAPREC.RecPmntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecAct1Null() As Boolean
            Return Me.IsNull(Me.tableAPREC.RecAct1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecAct1Null()
            Me(Me.tableAPREC.RecAct1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecAmt1Null() As Boolean
            Return Me.IsNull(Me.tableAPREC.RecAmt1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecAmt1Null()
            Me(Me.tableAPREC.RecAmt1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecAct2Null() As Boolean
            Return Me.IsNull(Me.tableAPREC.RecAct2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecAct2Null()
            Me(Me.tableAPREC.RecAct2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecAmt2Null() As Boolean
            Return Me.IsNull(Me.tableAPREC.RecAmt2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecAmt2Null()
            Me(Me.tableAPREC.RecAmt2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecAct3Null() As Boolean
            Return Me.IsNull(Me.tableAPREC.RecAct3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecAct3Null()
            Me(Me.tableAPREC.RecAct3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecAmt3Null() As Boolean
            Return Me.IsNull(Me.tableAPREC.RecAmt3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecAmt3Null()
            Me(Me.tableAPREC.RecAmt3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecPAmtNull() As Boolean
            Return Me.IsNull(Me.tableAPREC.RecPAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecPAmtNull()
            Me(Me.tableAPREC.RecPAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecPTDNull() As Boolean
            Return Me.IsNull(Me.tableAPREC.RecPTDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecPTDNull()
            Me(Me.tableAPREC.RecPTDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class APRECPAYRow
        Inherits Global.System.Data.DataRow
        
        Private tableAPRECPAY As APRECPAYDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAPRECPAY = CType(Me.Table,APRECPAYDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property recNo() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableAPRECPAY.recNoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'recNo' in table 'APRECPAY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPRECPAY.recNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property recDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPRECPAY.recDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'recDesc' in table 'APRECPAY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPRECPAY.recDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property recVend() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAPRECPAY.recVendColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'recVend' in table 'APRECPAY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPRECPAY.recVendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property recDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAPRECPAY.recDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'recDate' in table 'APRECPAY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPRECPAY.recDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property recAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPRECPAY.recAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'recAmt' in table 'APRECPAY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPRECPAY.recAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property recChkNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPRECPAY.recChkNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'recChkNo' in table 'APRECPAY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPRECPAY.recChkNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property recChkAccNo() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableAPRECPAY.recChkAccNoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'recChkAccNo' in table 'APRECPAY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPRECPAY.recChkAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property recActNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPRECPAY.recActNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'recActNo' in table 'APRECPAY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPRECPAY.recActNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrecNoNull() As Boolean
            Return Me.IsNull(Me.tableAPRECPAY.recNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrecNoNull()
            Me(Me.tableAPRECPAY.recNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrecDescNull() As Boolean
            Return Me.IsNull(Me.tableAPRECPAY.recDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrecDescNull()
            Me(Me.tableAPRECPAY.recDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrecVendNull() As Boolean
            Return Me.IsNull(Me.tableAPRECPAY.recVendColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrecVendNull()
            Me(Me.tableAPRECPAY.recVendColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrecDateNull() As Boolean
            Return Me.IsNull(Me.tableAPRECPAY.recDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrecDateNull()
            Me(Me.tableAPRECPAY.recDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrecAmtNull() As Boolean
            Return Me.IsNull(Me.tableAPRECPAY.recAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrecAmtNull()
            Me(Me.tableAPRECPAY.recAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrecChkNoNull() As Boolean
            Return Me.IsNull(Me.tableAPRECPAY.recChkNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrecChkNoNull()
            Me(Me.tableAPRECPAY.recChkNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrecChkAccNoNull() As Boolean
            Return Me.IsNull(Me.tableAPRECPAY.recChkAccNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrecChkAccNoNull()
            Me(Me.tableAPRECPAY.recChkAccNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrecActNoNull() As Boolean
            Return Me.IsNull(Me.tableAPRECPAY.recActNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrecActNoNull()
            Me(Me.tableAPRECPAY.recActNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class APREGTEMPRow
        Inherits Global.System.Data.DataRow
        
        Private tableAPREGTEMP As APREGTEMPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAPREGTEMP = CType(Me.Table,APREGTEMPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regChkAccNo() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableAPREGTEMP.regChkAccNoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regChkAccNo' in table 'APREGTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPREGTEMP.regChkAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regChkNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPREGTEMP.regChkNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regChkNo' in table 'APREGTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPREGTEMP.regChkNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regVenNo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAPREGTEMP.regVenNoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regVenNo' in table 'APREGTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPREGTEMP.regVenNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regInNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPREGTEMP.regInNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regInNo' in table 'APREGTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPREGTEMP.regInNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regPrNo() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableAPREGTEMP.regPrNoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regPrNo' in table 'APREGTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPREGTEMP.regPrNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regJbNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPREGTEMP.regJbNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regJbNo' in table 'APREGTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPREGTEMP.regJbNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regPhNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPREGTEMP.regPhNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regPhNo' in table 'APREGTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPREGTEMP.regPhNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regGlNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPREGTEMP.regGlNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regGlNo' in table 'APREGTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPREGTEMP.regGlNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regGross() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPREGTEMP.regGrossColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regGross' in table 'APREGTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPREGTEMP.regGrossColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regDiscount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPREGTEMP.regDiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regDiscount' in table 'APREGTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPREGTEMP.regDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regChkDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAPREGTEMP.regChkDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regChkDate' in table 'APREGTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPREGTEMP.regChkDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regInDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAPREGTEMP.regInDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regInDate' in table 'APREGTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPREGTEMP.regInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegType() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableAPREGTEMP.RegTypeColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegType' in table 'APREGTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPREGTEMP.RegTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regGenLiability() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPREGTEMP.regGenLiabilityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regGenLiability' in table 'APREGTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPREGTEMP.regGenLiabilityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regAPRetainage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPREGTEMP.regAPRetainageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regAPRetainage' in table 'APREGTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPREGTEMP.regAPRetainageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regAPRetn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAPREGTEMP.regAPRetnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regAPRetn' in table 'APREGTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPREGTEMP.regAPRetnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsregChkAccNoNull() As Boolean
            Return Me.IsNull(Me.tableAPREGTEMP.regChkAccNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetregChkAccNoNull()
            Me(Me.tableAPREGTEMP.regChkAccNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsregChkNoNull() As Boolean
            Return Me.IsNull(Me.tableAPREGTEMP.regChkNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetregChkNoNull()
            Me(Me.tableAPREGTEMP.regChkNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsregVenNoNull() As Boolean
            Return Me.IsNull(Me.tableAPREGTEMP.regVenNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetregVenNoNull()
            Me(Me.tableAPREGTEMP.regVenNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsregInNoNull() As Boolean
            Return Me.IsNull(Me.tableAPREGTEMP.regInNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetregInNoNull()
            Me(Me.tableAPREGTEMP.regInNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsregPrNoNull() As Boolean
            Return Me.IsNull(Me.tableAPREGTEMP.regPrNoColumn)
        End Function
        
    End Class
    
End Class
