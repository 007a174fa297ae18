Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qrySHACTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActBaln3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln3' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActBaln3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActBaln4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln4' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActBaln4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActBaln5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln5' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActBaln5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActBaln6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln6' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActBaln6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActBaln7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln7' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActBaln7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActBaln8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln8' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActBaln8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActBaln9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln9' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActBaln9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActBaln10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln10' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActBaln10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActBaln11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln11' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActBaln11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActBaln12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln12' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActBaln12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySHACT.ActBaln13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln13' in table 'qrySHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySHACT.ActBaln13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActTypeNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActTypeNull()
            Me(Me.tableqrySHACT.ActTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActGroupNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActGroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActGroupNull()
            Me(Me.tableqrySHACT.ActGroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActOptNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActOptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActOptNull()
            Me(Me.tableqrySHACT.ActOptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActDescNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActDescNull()
            Me(Me.tableqrySHACT.ActDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt1Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActBugt1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt1Null()
            Me(Me.tableqrySHACT.ActBugt1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt2Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActBugt2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt2Null()
            Me(Me.tableqrySHACT.ActBugt2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt3Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActBugt3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt3Null()
            Me(Me.tableqrySHACT.ActBugt3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt4Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActBugt4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt4Null()
            Me(Me.tableqrySHACT.ActBugt4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt5Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActBugt5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt5Null()
            Me(Me.tableqrySHACT.ActBugt5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt6Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActBugt6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt6Null()
            Me(Me.tableqrySHACT.ActBugt6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt7Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActBugt7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt7Null()
            Me(Me.tableqrySHACT.ActBugt7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt8Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActBugt8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt8Null()
            Me(Me.tableqrySHACT.ActBugt8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt9Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActBugt9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt9Null()
            Me(Me.tableqrySHACT.ActBugt9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt10Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActBugt10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt10Null()
            Me(Me.tableqrySHACT.ActBugt10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt11Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActBugt11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt11Null()
            Me(Me.tableqrySHACT.ActBugt11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt12Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActBugt12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt12Null()
            Me(Me.tableqrySHACT.ActBugt12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt13Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActBugt13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt13Null()
            Me(Me.tableqrySHACT.ActBugt13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBegNull() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActBegColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBegNull()
            Me(Me.tableqrySHACT.ActBegColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln1Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActBaln1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln1Null()
            Me(Me.tableqrySHACT.ActBaln1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln2Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActBaln2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln2Null()
            Me(Me.tableqrySHACT.ActBaln2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln3Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActBaln3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln3Null()
            Me(Me.tableqrySHACT.ActBaln3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln4Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActBaln4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln4Null()
            Me(Me.tableqrySHACT.ActBaln4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln5Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActBaln5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln5Null()
            Me(Me.tableqrySHACT.ActBaln5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln6Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActBaln6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln6Null()
            Me(Me.tableqrySHACT.ActBaln6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln7Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActBaln7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln7Null()
            Me(Me.tableqrySHACT.ActBaln7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln8Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActBaln8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln8Null()
            Me(Me.tableqrySHACT.ActBaln8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln9Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActBaln9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln9Null()
            Me(Me.tableqrySHACT.ActBaln9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln10Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActBaln10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln10Null()
            Me(Me.tableqrySHACT.ActBaln10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln11Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActBaln11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln11Null()
            Me(Me.tableqrySHACT.ActBaln11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln12Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActBaln12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln12Null()
            Me(Me.tableqrySHACT.ActBaln12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln13Null() As Boolean
            Return Me.IsNull(Me.tableqrySHACT.ActBaln13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln13Null()
            Me(Me.tableqrySHACT.ActBaln13Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qryTEMPListRecsRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryTEMPListRecs As qryTEMPListRecsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryTEMPListRecs = CType(Me.Table,qryTEMPListRecsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFilter() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.UserFilterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFilter' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.UserFilterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RptDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.RptDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RptDate' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.RptDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActAcct() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.ActAcctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActAcct' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.ActAcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedMin() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedMinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedMin' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedMax() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedMaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedMax' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugt01Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBugt01SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugt01Sum' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBugt01SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugt02Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBugt02SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugt02Sum' in table 'qryTEMPListRecs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBugt02SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugt03Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBugt03SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugt03Sum' in table 'qryTEMPListRecs' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBugt03SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugt04Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBugt04SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugt04Sum' in table 'qryTEMPListRecs' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBugt04SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugt05Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBugt05SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugt05Sum' in table 'qryTEMPListRecs' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBugt05SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugt06Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBugt06SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugt06Sum' in table 'qryTEMPListRecs' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBugt06SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugt07Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBugt07SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugt07Sum' in table 'qryTEMPListRecs' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBugt07SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedActBugt08Sum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryTEMPListRecs.SchedActBugt08SumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedActBugt08Sum' in table 'qryTEMPListRecs' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableqryTEMPListRecs.SchedActBugt08SumColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
