Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JCDESRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSalesType() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesSalesTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSalesType' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesSalesTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesRealtor() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesRealtorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesRealtor' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesRealtorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesClosingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesClosingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesClosingDate' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesClosingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesClosingTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesClosingTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesClosingTime' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesClosingTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesAltClosingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesAltClosingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesAltClosingDate' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesAltClosingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesAltClosingTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesAltClosingTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesAltClosingTime' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesAltClosingTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesContractTerm() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesContractTermColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesContractTerm' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesContractTermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesTermReason() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesTermReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesTermReason' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesTermReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesEarnestMoney() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesEarnestMoneyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesEarnestMoney' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesEarnestMoneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesClientLender() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesClientLenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesClientLender' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesClientLenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesBuyerLoanType() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesBuyerLoanTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesBuyerLoanType' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesBuyerLoanTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesJobLoanType() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesJobLoanTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesJobLoanType' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesJobLoanTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesAttorney() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesAttorneyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesAttorney' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesAttorneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesListPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesListPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesListPrice' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesListPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesCertOfOcc() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesCertOfOccColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesCertOfOcc' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesCertOfOccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesTermiteBondLetter() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesTermiteBondLetterColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesTermiteBondLetter' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesTermiteBondLetterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesSepticLayoutLetter() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesSepticLayoutLetterColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesSepticLayoutLetter' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesSepticLayoutLetterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesKeysTurnedIn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesKeysTurnedInColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesKeysTurnedIn' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesKeysTurnedInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesCompanyWalkThru() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesCompanyWalkThruColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesCompanyWalkThru' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesCompanyWalkThruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesClientWalkThru() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesClientWalkThruColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesClientWalkThru' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesClientWalkThruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesPermitStage() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesPermitStageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesPermitStage' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesPermitStageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesBuildStage() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesBuildStageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesBuildStage' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesBuildStageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesJobStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesJobStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesJobStartDate' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesJobStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesBuildersRisk() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesBuildersRiskColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesBuildersRisk' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesBuildersRiskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesPOPackage() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesPOPackageColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesPOPackage' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesPOPackageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesPlanType() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesPlanTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesPlanType' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesPlanTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesCompDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesCompDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesCompDate' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesCompDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesClosingComments() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesClosingCommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesClosingComments' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesClosingCommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesElevation() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesElevationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesElevation' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesElevationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesFoundation() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesFoundationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesFoundation' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesFoundationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesEM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesEMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesEM' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesEMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesWriteOffAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDES.DesWriteOffAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesWriteOffAmt' in table 'JCDES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDES.DesWriteOffAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesLoNoNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesLoNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesLoNoNull()
            Me(Me.tableJCDES.DesLoNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesStatNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesStatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesStatNull()
            Me(Me.tableJCDES.DesStatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesNameNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesNameNull()
            Me(Me.tableJCDES.DesNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesDescNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesDescNull()
            Me(Me.tableJCDES.DesDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesPhNoNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesPhNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesPhNoNull()
            Me(Me.tableJCDES.DesPhNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesFxNoNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesFxNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesFxNoNull()
            Me(Me.tableJCDES.DesFxNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSuprNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesSuprColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSuprNull()
            Me(Me.tableJCDES.DesSuprColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesTypeNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesTypeNull()
            Me(Me.tableJCDES.DesTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesComtNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesComtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesComtNull()
            Me(Me.tableJCDES.DesComtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesUnitNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesUnitNull()
            Me(Me.tableJCDES.DesUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesPlanNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesPlanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesPlanNull()
            Me(Me.tableJCDES.DesPlanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesCmplNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesCmplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesCmplNull()
            Me(Me.tableJCDES.DesCmplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesCAmtNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesCAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesCAmtNull()
            Me(Me.tableJCDES.DesCAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesBillNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesBillColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesBillNull()
            Me(Me.tableJCDES.DesBillColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesRecdNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesRecdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesRecdNull()
            Me(Me.tableJCDES.DesRecdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSDatNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesSDatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSDatNull()
            Me(Me.tableJCDES.DesSDatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesDDatNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesDDatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesDDatNull()
            Me(Me.tableJCDES.DesDDatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesCDatNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesCDatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesCDatNull()
            Me(Me.tableJCDES.DesCDatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesLabrNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesLabrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesLabrNull()
            Me(Me.tableJCDES.DesLabrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesMatlNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesMatlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesMatlNull()
            Me(Me.tableJCDES.DesMatlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesTotlNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesTotlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesTotlNull()
            Me(Me.tableJCDES.DesTotlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesLoanNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesLoanColumn)
        End Function
        
    End Class
    
End Class
