Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JCDESRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesDDat() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesDDatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesDDat' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesDDatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesCDat() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesCDatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesCDat' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesCDatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesLabr() As Single
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesLabrColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesLabr' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesLabrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesMatl() As Single
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesMatlColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesMatl' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesMatlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesTotl() As Single
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesTotlColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesTotl' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesTotlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesLoan() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesLoanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesLoan' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesLoanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesCOEst() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesCOEstColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesCOEst' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesCOEstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesEst() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesEstColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesEst' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesEstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesDrwsApp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesDrwsAppColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesDrwsApp' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesDrwsAppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesCOCon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesCOConColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesCOCon' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesCOConColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesDrws() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesDrwsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesDrws' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesDrwsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesCost' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesCsto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesCstoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesCsto' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesCstoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesCash() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesCashColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesCash' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesCashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesCurrL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesCurrLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesCurrL' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesCurrLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesJTDL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesJTDLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesJTDL' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesJTDLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesCurrH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesCurrHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesCurrH' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesCurrHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesCurrD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesCurrDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesCurrD' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesCurrDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesCurrM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesCurrMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesCurrM' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesCurrMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesJtdH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesJtdHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesJtdH' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesJtdHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesJtdD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesJtdDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesJtdD' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesJtdDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesJtdM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesJtdMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesJtdM' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesJtdMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesEstL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesEstLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesEstL' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesEstLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesEstH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesEstHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesEstH' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesEstHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesEstD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesEstDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesEstD' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesEstDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesEstM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesEstMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesEstM' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesEstMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesAccount() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesAccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesAccount' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesAccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesDeptNo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesDeptNoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesDeptNo' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesDeptNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesJobType() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesJobTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesJobType' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesJobTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesPhase() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesPhaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesPhase' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesPhaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesNoLots() As Short
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesNoLotsColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesNoLots' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesNoLotsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesPrimCont() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesPrimContColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesPrimCont' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesPrimContColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSecCont() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesSecContColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSecCont' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesSecContColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesAddr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesAddr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesAddr1' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesAddr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesAddr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesAddr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesAddr2' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesAddr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesAddr3() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesAddr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesAddr3' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesAddr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesCity' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesST() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesSTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesST' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesZip' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesPrjMn() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesPrjMnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesPrjMn' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesPrjMnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesPrjMnI() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesPrjMnIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesPrjMnI' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesPrjMnIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSupIn() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesSupInColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSupIn' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesSupInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesLender() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesLenderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesLender' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesLenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesPmtNbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesPmtNbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesPmtNbr' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesPmtNbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesCounty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesCountyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesCounty' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesCountyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesCostPlus() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesCostPlusColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesCostPlus' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesCostPlusColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
