Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GLVOIDINVTEMPRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatOptrIDNull()
            Me(Me.tableGLVOIDINVTEMP.DatOptrIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class JCDrwDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableJCDrwDetail As JCDrwDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJCDrwDetail = CType(Me.Table,JCDrwDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtlPrjNo() As Short
            Get
                Return CType(Me(Me.tableJCDrwDetail.DtlPrjNoColumn),Short)
            End Get
            Set
                Me(Me.tableJCDrwDetail.DtlPrjNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtlJobNo() As Integer
            Get
                Return CType(Me(Me.tableJCDrwDetail.DtlJobNoColumn),Integer)
            End Get
            Set
                Me(Me.tableJCDrwDetail.DtlJobNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtlPhaseID() As Integer
            Get
                Return CType(Me(Me.tableJCDrwDetail.DtlPhaseIDColumn),Integer)
            End Get
            Set
                Me(Me.tableJCDrwDetail.DtlPhaseIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtlPhase() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDrwDetail.DtlPhaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DtlPhase' in table 'JCDrwDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrwDetail.DtlPhaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtlPercent() As Short
            Get
                Try 
                    Return CType(Me(Me.tableJCDrwDetail.DtlPercentColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DtlPercent' in table 'JCDrwDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrwDetail.DtlPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtlDraw01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDrwDetail.DtlDraw01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DtlDraw01' in table 'JCDrwDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrwDetail.DtlDraw01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtlDraw02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDrwDetail.DtlDraw02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DtlDraw02' in table 'JCDrwDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrwDetail.DtlDraw02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtlDraw03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDrwDetail.DtlDraw03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DtlDraw03' in table 'JCDrwDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrwDetail.DtlDraw03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtlDraw04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDrwDetail.DtlDraw04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DtlDraw04' in table 'JCDrwDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrwDetail.DtlDraw04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtlDraw05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDrwDetail.DtlDraw05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DtlDraw05' in table 'JCDrwDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrwDetail.DtlDraw05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtlDraw06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDrwDetail.DtlDraw06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DtlDraw06' in table 'JCDrwDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrwDetail.DtlDraw06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtlDraw07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDrwDetail.DtlDraw07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DtlDraw07' in table 'JCDrwDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrwDetail.DtlDraw07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtlDraw08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDrwDetail.DtlDraw08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DtlDraw08' in table 'JCDrwDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrwDetail.DtlDraw08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtlDraw09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDrwDetail.DtlDraw09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DtlDraw09' in table 'JCDrwDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrwDetail.DtlDraw09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtlDraw10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDrwDetail.DtlDraw10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DtlDraw10' in table 'JCDrwDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrwDetail.DtlDraw10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtlDraw11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDrwDetail.DtlDraw11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DtlDraw11' in table 'JCDrwDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrwDetail.DtlDraw11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtlDraw12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDrwDetail.DtlDraw12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DtlDraw12' in table 'JCDrwDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrwDetail.DtlDraw12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtlPhaseNull() As Boolean
            Return Me.IsNull(Me.tableJCDrwDetail.DtlPhaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtlPhaseNull()
            Me(Me.tableJCDrwDetail.DtlPhaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtlPercentNull() As Boolean
            Return Me.IsNull(Me.tableJCDrwDetail.DtlPercentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtlPercentNull()
            Me(Me.tableJCDrwDetail.DtlPercentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtlDraw01Null() As Boolean
            Return Me.IsNull(Me.tableJCDrwDetail.DtlDraw01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtlDraw01Null()
            Me(Me.tableJCDrwDetail.DtlDraw01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtlDraw02Null() As Boolean
            Return Me.IsNull(Me.tableJCDrwDetail.DtlDraw02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtlDraw02Null()
            Me(Me.tableJCDrwDetail.DtlDraw02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtlDraw03Null() As Boolean
            Return Me.IsNull(Me.tableJCDrwDetail.DtlDraw03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtlDraw03Null()
            Me(Me.tableJCDrwDetail.DtlDraw03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtlDraw04Null() As Boolean
            Return Me.IsNull(Me.tableJCDrwDetail.DtlDraw04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtlDraw04Null()
            Me(Me.tableJCDrwDetail.DtlDraw04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtlDraw05Null() As Boolean
            Return Me.IsNull(Me.tableJCDrwDetail.DtlDraw05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtlDraw05Null()
            Me(Me.tableJCDrwDetail.DtlDraw05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtlDraw06Null() As Boolean
            Return Me.IsNull(Me.tableJCDrwDetail.DtlDraw06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtlDraw06Null()
            Me(Me.tableJCDrwDetail.DtlDraw06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtlDraw07Null() As Boolean
            Return Me.IsNull(Me.tableJCDrwDetail.DtlDraw07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtlDraw07Null()
            Me(Me.tableJCDrwDetail.DtlDraw07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtlDraw08Null() As Boolean
            Return Me.IsNull(Me.tableJCDrwDetail.DtlDraw08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtlDraw08Null()
            Me(Me.tableJCDrwDetail.DtlDraw08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtlDraw09Null() As Boolean
            Return Me.IsNull(Me.tableJCDrwDetail.DtlDraw09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtlDraw09Null()
            Me(Me.tableJCDrwDetail.DtlDraw09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtlDraw10Null() As Boolean
            Return Me.IsNull(Me.tableJCDrwDetail.DtlDraw10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtlDraw10Null()
            Me(Me.tableJCDrwDetail.DtlDraw10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtlDraw11Null() As Boolean
            Return Me.IsNull(Me.tableJCDrwDetail.DtlDraw11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtlDraw11Null()
            Me(Me.tableJCDrwDetail.DtlDraw11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtlDraw12Null() As Boolean
            Return Me.IsNull(Me.tableJCDrwDetail.DtlDraw12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtlDraw12Null()
            Me(Me.tableJCDrwDetail.DtlDraw12Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class JCDrwTemplateRow
        Inherits Global.System.Data.DataRow
        
        Private tableJCDrwTemplate As JCDrwTemplateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJCDrwTemplate = CType(Me.Table,JCDrwTemplateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DrwID() As String
            Get
                Return CType(Me(Me.tableJCDrwTemplate.DrwIDColumn),String)
            End Get
            Set
                Me(Me.tableJCDrwTemplate.DrwIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DrwPhaseID() As Integer
            Get
                Return CType(Me(Me.tableJCDrwTemplate.DrwPhaseIDColumn),Integer)
            End Get
            Set
                Me(Me.tableJCDrwTemplate.DrwPhaseIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DrwPhase() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDrwTemplate.DrwPhaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrwPhase' in table 'JCDrwTemplate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrwTemplate.DrwPhaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DrwPercent() As Short
            Get
                Try 
                    Return CType(Me(Me.tableJCDrwTemplate.DrwPercentColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrwPercent' in table 'JCDrwTemplate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrwTemplate.DrwPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrwPhaseNull() As Boolean
            Return Me.IsNull(Me.tableJCDrwTemplate.DrwPhaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrwPhaseNull()
            Me(Me.tableJCDrwTemplate.DrwPhaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrwPercentNull() As Boolean
            Return Me.IsNull(Me.tableJCDrwTemplate.DrwPercentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrwPercentNull()
            Me(Me.tableJCDrwTemplate.DrwPercentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qrySHACTRptRow
        Inherits Global.System.Data.DataRow
        
        Private tableqrySHACTRpt As qrySHACTRptDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqrySHACTRpt = CType(Me.Table,qrySHACTRptDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActAcct() As String
            Get
                Return CType(Me(Me.tableqrySHACTRpt.ActAcctColumn),String)
            End Get
            Set
                Me(Me.tableqrySHACTRpt.ActAcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBegSum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBegSumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBegSum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBegSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedMin() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedMinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedMin' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedMax() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedMaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedMax' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBaln01Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBaln01SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBaln01Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBaln01SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBaln02Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBaln02SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBaln02Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBaln02SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBaln03Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBaln03SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBaln03Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBaln03SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBaln04Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBaln04SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBaln04Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBaln04SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBaln05Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBaln05SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBaln05Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBaln05SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBaln06Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBaln06SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBaln06Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBaln06SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBaln07Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBaln07SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBaln07Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBaln07SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBaln08Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACTRpt.SchedActBaln08SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBaln08Sum' in table 'qrySHACTRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACTRpt.SchedActBaln08SumColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
