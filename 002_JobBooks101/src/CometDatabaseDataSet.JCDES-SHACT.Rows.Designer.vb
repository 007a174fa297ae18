Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JCDESRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesWriteOffAmtNull()
            Me(Me.tableJCDES.DesWriteOffAmtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class JCPRJRow
        Inherits Global.System.Data.DataRow
        
        Private tableJCPRJ As JCPRJDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJCPRJ = CType(Me.Table,JCPRJDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrjNo() As Byte
            Get
                Return CType(Me(Me.tableJCPRJ.PrjNoColumn),Byte)
            End Get
            Set
                Me(Me.tableJCPRJ.PrjNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrjAbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCPRJ.PrjAbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrjAbr' in table 'JCPRJ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCPRJ.PrjAbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrjName() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCPRJ.PrjNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrjName' in table 'JCPRJ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCPRJ.PrjNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrjAbrNull() As Boolean
            Return Me.IsNull(Me.tableJCPRJ.PrjAbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrjAbrNull()
            Me(Me.tableJCPRJ.PrjAbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrjNameNull() As Boolean
            Return Me.IsNull(Me.tableJCPRJ.PrjNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrjNameNull()
            Me(Me.tableJCPRJ.PrjNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class JCTempRow
        Inherits Global.System.Data.DataRow
        
        Private tableJCTemp As JCTempDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJCTemp = CType(Me.Table,JCTempDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPhPhNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJCTemp.JPhPhNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JPhPhNo' in table 'JCTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCTemp.JPhPhNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPhDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCTemp.JPhDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JPhDesc' in table 'JCTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCTemp.JPhDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Job1Amt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableJCTemp.Job1AmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Job1Amt' in table 'JCTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCTemp.Job1AmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Job2Amt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableJCTemp.Job2AmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Job2Amt' in table 'JCTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCTemp.Job2AmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Job3Amt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableJCTemp.Job3AmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Job3Amt' in table 'JCTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCTemp.Job3AmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Job4Amt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableJCTemp.Job4AmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Job4Amt' in table 'JCTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCTemp.Job4AmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Job5Amt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableJCTemp.Job5AmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Job5Amt' in table 'JCTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCTemp.Job5AmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Job6Amt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableJCTemp.Job6AmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Job6Amt' in table 'JCTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCTemp.Job6AmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Job7Amt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableJCTemp.Job7AmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Job7Amt' in table 'JCTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCTemp.Job7AmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JobAvg() As Double
            Get
                Try 
                    Return CType(Me(Me.tableJCTemp.JobAvgColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobAvg' in table 'JCTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCTemp.JobAvgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPhPhNoNull() As Boolean
            Return Me.IsNull(Me.tableJCTemp.JPhPhNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPhPhNoNull()
            Me(Me.tableJCTemp.JPhPhNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPhDescNull() As Boolean
            Return Me.IsNull(Me.tableJCTemp.JPhDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPhDescNull()
            Me(Me.tableJCTemp.JPhDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJob1AmtNull() As Boolean
            Return Me.IsNull(Me.tableJCTemp.Job1AmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJob1AmtNull()
            Me(Me.tableJCTemp.Job1AmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJob2AmtNull() As Boolean
            Return Me.IsNull(Me.tableJCTemp.Job2AmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJob2AmtNull()
            Me(Me.tableJCTemp.Job2AmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJob3AmtNull() As Boolean
            Return Me.IsNull(Me.tableJCTemp.Job3AmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJob3AmtNull()
            Me(Me.tableJCTemp.Job3AmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJob4AmtNull() As Boolean
            Return Me.IsNull(Me.tableJCTemp.Job4AmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJob4AmtNull()
            Me(Me.tableJCTemp.Job4AmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJob5AmtNull() As Boolean
            Return Me.IsNull(Me.tableJCTemp.Job5AmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJob5AmtNull()
            Me(Me.tableJCTemp.Job5AmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJob6AmtNull() As Boolean
            Return Me.IsNull(Me.tableJCTemp.Job6AmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJob6AmtNull()
            Me(Me.tableJCTemp.Job6AmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJob7AmtNull() As Boolean
            Return Me.IsNull(Me.tableJCTemp.Job7AmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJob7AmtNull()
            Me(Me.tableJCTemp.Job7AmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJobAvgNull() As Boolean
            Return Me.IsNull(Me.tableJCTemp.JobAvgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJobAvgNull()
            Me(Me.tableJCTemp.JobAvgColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ReportRow
        Inherits Global.System.Data.DataRow
        
        Private tableReport As ReportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReport = CType(Me.Table,ReportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableReport.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableReport.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReportLine() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.ReportLineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportLine' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.ReportLineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eject() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableReport.EjectColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Eject' in table 'Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.EjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReportLineNull() As Boolean
            Return Me.IsNull(Me.tableReport.ReportLineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReportLineNull()
            Me(Me.tableReport.ReportLineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEjectNull() As Boolean
            Return Me.IsNull(Me.tableReport.EjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEjectNull()
            Me(Me.tableReport.EjectColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SHACTRow
        Inherits Global.System.Data.DataRow
        
        Private tableSHACT As SHACTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSHACT = CType(Me.Table,SHACTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActAcct() As String
            Get
                Return CType(Me(Me.tableSHACT.ActAcctColumn),String)
            End Get
            Set
                Me(Me.tableSHACT.ActAcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActType() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActType' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActGroup' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActOpt() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActOptColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActOpt' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActOptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActDesc' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBugt1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt1' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBugt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBugt2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt2' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBugt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBugt3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt3' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBugt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBugt4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt4' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBugt4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBugt5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt5' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBugt5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBugt6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt6' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBugt6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBugt7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt7' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBugt7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBugt8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt8' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBugt8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBugt9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt9' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBugt9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBugt10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt10' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBugt10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBugt11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt11' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBugt11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBugt12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt12' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBugt12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBugt13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt13' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBugt13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBeg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBegColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBeg' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBegColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
