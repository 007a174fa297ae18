Option Strict Off
Option Explicit On

Partial Public Class MainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SHCMPRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpJC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpJCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpJC' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpJCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpResB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpResBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpResB' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpResBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpDest() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpDestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpDest' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpDestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpCopiesOfAPChk() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpCopiesOfAPChkColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpCopiesOfAPChk' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpCopiesOfAPChkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpPRPort() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpPRPortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpPRPort' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpPRPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmpW2LF() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.cmpW2LFColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmpW2LF' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.cmpW2LFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpAPJnl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpAPJnlColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpAPJnl' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpAPJnlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpJCJnl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpJCJnlColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpJCJnl' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpJCJnlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpBS() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpBSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpBS' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpBSL() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpBSLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpBSL' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpBSLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpCsh() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpCshColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpCsh' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpCshColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpCshL() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpCshLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpCshL' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpCshLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpPL() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpPLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpPL' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpPLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpPLL() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpPLLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpPLL' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpPLLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpSlsL() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpSlsLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpSlsL' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpSlsLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpCst() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpCstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpCst' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpCstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpExp() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpExpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpExp' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpExpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpDiscAcc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpDiscAccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpDiscAcc' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpDiscAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpCompAcc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpCompAccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpCompAcc' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpCompAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpGenLiabilityAcc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpGenLiabilityAccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpGenLiabilityAcc' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpGenLiabilityAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpRetnAcc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpRetnAccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpRetnAcc' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpRetnAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpGLRetnAcc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpGLRetnAccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpGLRetnAcc' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpGLRetnAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpProfitAcc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpProfitAccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpProfitAcc' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpProfitAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpSerChAcc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpSerChAccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpSerChAcc' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpSerChAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpIntErndAcc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpIntErndAccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpIntErndAcc' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpIntErndAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpWiPAccY() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpWiPAccYColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpWiPAccY' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpWiPAccYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpWiPAcc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpWiPAccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpWiPAcc' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpWiPAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpConsAccY() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpConsAccYColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpConsAccY' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpConsAccYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpConsAcc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpConsAccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpConsAcc' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpConsAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpBillAccY() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpBillAccYColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpBillAccY' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpBillAccYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpBillAcc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpBillAccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpBillAcc' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpBillAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpRevAccY() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpRevAccYColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpRevAccY' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpRevAccYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpRevAcc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpRevAccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpRevAcc' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpRevAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpEarnAccY() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpEarnAccYColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpEarnAccY' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpEarnAccYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpEarnAcc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpEarnAccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpEarnAcc' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpEarnAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpLoanAccY() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpLoanAccYColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpLoanAccY' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpLoanAccYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpLoanAcc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpLoanAccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpLoanAcc' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpLoanAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmpFYStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.cmpFYStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmpFYStart' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.cmpFYStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmpFYEnd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.cmpFYEndColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmpFYEnd' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.cmpFYEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmpPeriod13Cutoff() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.cmpPeriod13CutoffColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmpPeriod13Cutoff' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.cmpPeriod13CutoffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmpPONoofInvCopy() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.cmpPONoofInvCopyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmpPONoofInvCopy' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.cmpPONoofInvCopyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmpPOInvFormat() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.cmpPOInvFormatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmpPOInvFormat' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.cmpPOInvFormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmpStInvNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.cmpStInvNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmpStInvNo' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.cmpStInvNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmpNoofInvCopy() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.cmpNoofInvCopyColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmpNoofInvCopy' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.cmpNoofInvCopyColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
