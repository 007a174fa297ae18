Partial Public Class MainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SHCMPRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmpSalTaxGlAcct() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.cmpSalTaxGlAcctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmpSalTaxGlAcct' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.cmpSalTaxGlAcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmpRetainageGlAcct() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.cmpRetainageGlAcctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmpRetainageGlAcct' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.cmpRetainageGlAcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpAP() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpAPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpAP' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpAPAcc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpAPAccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpAPAcc' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpAPAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpNbrJobs() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpNbrJobsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpNbrJobs' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpNbrJobsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpNameNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpNameNull()
            Me(Me.tableSHCMP.CmpNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpAdd1Null() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpAdd1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpAdd1Null()
            Me(Me.tableSHCMP.CmpAdd1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpAdd2Null() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpAdd2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpAdd2Null()
            Me(Me.tableSHCMP.CmpAdd2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpAdd3Null() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpAdd3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpAdd3Null()
            Me(Me.tableSHCMP.CmpAdd3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpDBNameNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpDBNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpDBNameNull()
            Me(Me.tableSHCMP.CmpDBNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpCityNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpCityNull()
            Me(Me.tableSHCMP.CmpCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpStNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpStColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpStNull()
            Me(Me.tableSHCMP.CmpStColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpZipNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpZipNull()
            Me(Me.tableSHCMP.CmpZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpPhonNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpPhonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpPhonNull()
            Me(Me.tableSHCMP.CmpPhonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpFaxNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpFaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpFaxNull()
            Me(Me.tableSHCMP.CmpFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpEMalNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpEMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpEMalNull()
            Me(Me.tableSHCMP.CmpEMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmpStateIDNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.cmpStateIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmpStateIDNull()
            Me(Me.tableSHCMP.cmpStateIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpWebNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpWebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpWebNull()
            Me(Me.tableSHCMP.CmpWebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpFedIdNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpFedIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpFedIdNull()
            Me(Me.tableSHCMP.CmpFedIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpJCNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpJCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpJCNull()
            Me(Me.tableSHCMP.CmpJCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpResBNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpResBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpResBNull()
            Me(Me.tableSHCMP.CmpResBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpDestNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpDestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpDestNull()
            Me(Me.tableSHCMP.CmpDestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpCopiesOfAPChkNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpCopiesOfAPChkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpCopiesOfAPChkNull()
            Me(Me.tableSHCMP.CmpCopiesOfAPChkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpPRPortNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpPRPortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpPRPortNull()
            Me(Me.tableSHCMP.CmpPRPortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmpW2LFNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.cmpW2LFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmpW2LFNull()
            Me(Me.tableSHCMP.cmpW2LFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpAPJnlNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpAPJnlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpAPJnlNull()
            Me(Me.tableSHCMP.CmpAPJnlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpJCJnlNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpJCJnlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpJCJnlNull()
            Me(Me.tableSHCMP.CmpJCJnlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpBSNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpBSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpBSNull()
            Me(Me.tableSHCMP.CmpBSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpBSLNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpBSLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpBSLNull()
            Me(Me.tableSHCMP.CmpBSLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpCshNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpCshColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpCshNull()
            Me(Me.tableSHCMP.CmpCshColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpCshLNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpCshLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpCshLNull()
            Me(Me.tableSHCMP.CmpCshLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpPLNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpPLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpPLNull()
            Me(Me.tableSHCMP.CmpPLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpPLLNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpPLLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpPLLNull()
            Me(Me.tableSHCMP.CmpPLLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpSlsLNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpSlsLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpSlsLNull()
            Me(Me.tableSHCMP.CmpSlsLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpCstNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpCstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpCstNull()
            Me(Me.tableSHCMP.CmpCstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpExpNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpExpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpExpNull()
            Me(Me.tableSHCMP.CmpExpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpDiscAccNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpDiscAccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpDiscAccNull()
            Me(Me.tableSHCMP.CmpDiscAccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpCompAccNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpCompAccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpCompAccNull()
            Me(Me.tableSHCMP.CmpCompAccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpGenLiabilityAccNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpGenLiabilityAccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpGenLiabilityAccNull()
            Me(Me.tableSHCMP.CmpGenLiabilityAccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpRetnAccNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpRetnAccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpRetnAccNull()
            Me(Me.tableSHCMP.CmpRetnAccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpGLRetnAccNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpGLRetnAccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpGLRetnAccNull()
            Me(Me.tableSHCMP.CmpGLRetnAccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpProfitAccNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpProfitAccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpProfitAccNull()
            Me(Me.tableSHCMP.CmpProfitAccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpSerChAccNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpSerChAccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpSerChAccNull()
            Me(Me.tableSHCMP.CmpSerChAccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpIntErndAccNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpIntErndAccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpIntErndAccNull()
            Me(Me.tableSHCMP.CmpIntErndAccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpWiPAccYNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpWiPAccYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpWiPAccYNull()
            Me(Me.tableSHCMP.CmpWiPAccYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpWiPAccNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpWiPAccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpWiPAccNull()
            Me(Me.tableSHCMP.CmpWiPAccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpConsAccYNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpConsAccYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpConsAccYNull()
            Me(Me.tableSHCMP.CmpConsAccYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpConsAccNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpConsAccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpConsAccNull()
            Me(Me.tableSHCMP.CmpConsAccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpBillAccYNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpBillAccYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpBillAccYNull()
            Me(Me.tableSHCMP.CmpBillAccYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpBillAccNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpBillAccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpBillAccNull()
            Me(Me.tableSHCMP.CmpBillAccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpRevAccYNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpRevAccYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpRevAccYNull()
            Me(Me.tableSHCMP.CmpRevAccYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpRevAccNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpRevAccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpRevAccNull()
            Me(Me.tableSHCMP.CmpRevAccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpEarnAccYNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpEarnAccYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpEarnAccYNull()
            Me(Me.tableSHCMP.CmpEarnAccYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpEarnAccNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpEarnAccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpEarnAccNull()
            Me(Me.tableSHCMP.CmpEarnAccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpLoanAccYNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpLoanAccYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpLoanAccYNull()
            Me(Me.tableSHCMP.CmpLoanAccYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpLoanAccNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpLoanAccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpLoanAccNull()
            Me(Me.tableSHCMP.CmpLoanAccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmpFYStartNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.cmpFYStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmpFYStartNull()
            Me(Me.tableSHCMP.cmpFYStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmpFYEndNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.cmpFYEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmpFYEndNull()
            Me(Me.tableSHCMP.cmpFYEndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmpPeriod13CutoffNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.cmpPeriod13CutoffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmpPeriod13CutoffNull()
            Me(Me.tableSHCMP.cmpPeriod13CutoffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmpPONoofInvCopyNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.cmpPONoofInvCopyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmpPONoofInvCopyNull()
            Me(Me.tableSHCMP.cmpPONoofInvCopyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmpPOInvFormatNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.cmpPOInvFormatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmpPOInvFormatNull()
            Me(Me.tableSHCMP.cmpPOInvFormatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmpStInvNoNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.cmpStInvNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmpStInvNoNull()
            Me(Me.tableSHCMP.cmpStInvNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmpNoofInvCopyNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.cmpNoofInvCopyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmpNoofInvCopyNull()
            Me(Me.tableSHCMP.cmpNoofInvCopyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmpSalTaxGlAcctNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.cmpSalTaxGlAcctColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmpSalTaxGlAcctNull()
            Me(Me.tableSHCMP.cmpSalTaxGlAcctColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmpRetainageGlAcctNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.cmpRetainageGlAcctColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmpRetainageGlAcctNull()
            Me(Me.tableSHCMP.cmpRetainageGlAcctColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpAPNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpAPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpAPNull()
            Me(Me.tableSHCMP.CmpAPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCmpAPAccNull() As Boolean
            Return Me.IsNull(Me.tableSHCMP.CmpAPAccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCmpAPAccNull()
            Me(Me.tableSHCMP.CmpAPAccColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
