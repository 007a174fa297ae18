Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JCDESRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesLoanNull()
            Me(Me.tableJCDES.DesLoanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesCOEstNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesCOEstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesCOEstNull()
            Me(Me.tableJCDES.DesCOEstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesEstNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesEstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesEstNull()
            Me(Me.tableJCDES.DesEstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesDrwsAppNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesDrwsAppColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesDrwsAppNull()
            Me(Me.tableJCDES.DesDrwsAppColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesCOConNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesCOConColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesCOConNull()
            Me(Me.tableJCDES.DesCOConColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesDrwsNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesDrwsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesDrwsNull()
            Me(Me.tableJCDES.DesDrwsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesCostNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesCostNull()
            Me(Me.tableJCDES.DesCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesCstoNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesCstoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesCstoNull()
            Me(Me.tableJCDES.DesCstoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesCashNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesCashColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesCashNull()
            Me(Me.tableJCDES.DesCashColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesCurrLNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesCurrLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesCurrLNull()
            Me(Me.tableJCDES.DesCurrLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesJTDLNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesJTDLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesJTDLNull()
            Me(Me.tableJCDES.DesJTDLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesCurrHNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesCurrHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesCurrHNull()
            Me(Me.tableJCDES.DesCurrHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesCurrDNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesCurrDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesCurrDNull()
            Me(Me.tableJCDES.DesCurrDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesCurrMNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesCurrMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesCurrMNull()
            Me(Me.tableJCDES.DesCurrMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesJtdHNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesJtdHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesJtdHNull()
            Me(Me.tableJCDES.DesJtdHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesJtdDNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesJtdDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesJtdDNull()
            Me(Me.tableJCDES.DesJtdDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesJtdMNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesJtdMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesJtdMNull()
            Me(Me.tableJCDES.DesJtdMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesEstLNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesEstLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesEstLNull()
            Me(Me.tableJCDES.DesEstLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesEstHNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesEstHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesEstHNull()
            Me(Me.tableJCDES.DesEstHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesEstDNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesEstDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesEstDNull()
            Me(Me.tableJCDES.DesEstDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesEstMNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesEstMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesEstMNull()
            Me(Me.tableJCDES.DesEstMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesAccountNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesAccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesAccountNull()
            Me(Me.tableJCDES.DesAccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesDeptNoNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesDeptNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesDeptNoNull()
            Me(Me.tableJCDES.DesDeptNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesJobTypeNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesJobTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesJobTypeNull()
            Me(Me.tableJCDES.DesJobTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesPhaseNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesPhaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesPhaseNull()
            Me(Me.tableJCDES.DesPhaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesNoLotsNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesNoLotsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesNoLotsNull()
            Me(Me.tableJCDES.DesNoLotsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesPrimContNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesPrimContColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesPrimContNull()
            Me(Me.tableJCDES.DesPrimContColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSecContNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesSecContColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSecContNull()
            Me(Me.tableJCDES.DesSecContColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesAddr1Null() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesAddr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesAddr1Null()
            Me(Me.tableJCDES.DesAddr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesAddr2Null() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesAddr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesAddr2Null()
            Me(Me.tableJCDES.DesAddr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesAddr3Null() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesAddr3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesAddr3Null()
            Me(Me.tableJCDES.DesAddr3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesCityNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesCityNull()
            Me(Me.tableJCDES.DesCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSTNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSTNull()
            Me(Me.tableJCDES.DesSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesZipNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesZipNull()
            Me(Me.tableJCDES.DesZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesPrjMnNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesPrjMnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesPrjMnNull()
            Me(Me.tableJCDES.DesPrjMnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesPrjMnINull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesPrjMnIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesPrjMnINull()
            Me(Me.tableJCDES.DesPrjMnIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSupInNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesSupInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSupInNull()
            Me(Me.tableJCDES.DesSupInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesLenderNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesLenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesLenderNull()
            Me(Me.tableJCDES.DesLenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesPmtNbrNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesPmtNbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesPmtNbrNull()
            Me(Me.tableJCDES.DesPmtNbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesCountyNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesCountyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesCountyNull()
            Me(Me.tableJCDES.DesCountyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesCostPlusNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesCostPlusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesCostPlusNull()
            Me(Me.tableJCDES.DesCostPlusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSalesTypeNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesSalesTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSalesTypeNull()
            Me(Me.tableJCDES.DesSalesTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesRealtorNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesRealtorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesRealtorNull()
            Me(Me.tableJCDES.DesRealtorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesClosingDateNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesClosingDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesClosingDateNull()
            Me(Me.tableJCDES.DesClosingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesClosingTimeNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesClosingTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesClosingTimeNull()
            Me(Me.tableJCDES.DesClosingTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesAltClosingDateNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesAltClosingDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesAltClosingDateNull()
            Me(Me.tableJCDES.DesAltClosingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesAltClosingTimeNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesAltClosingTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesAltClosingTimeNull()
            Me(Me.tableJCDES.DesAltClosingTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesContractTermNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesContractTermColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesContractTermNull()
            Me(Me.tableJCDES.DesContractTermColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesTermReasonNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesTermReasonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesTermReasonNull()
            Me(Me.tableJCDES.DesTermReasonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesEarnestMoneyNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesEarnestMoneyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesEarnestMoneyNull()
            Me(Me.tableJCDES.DesEarnestMoneyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesClientLenderNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesClientLenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesClientLenderNull()
            Me(Me.tableJCDES.DesClientLenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesBuyerLoanTypeNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesBuyerLoanTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesBuyerLoanTypeNull()
            Me(Me.tableJCDES.DesBuyerLoanTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesJobLoanTypeNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesJobLoanTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesJobLoanTypeNull()
            Me(Me.tableJCDES.DesJobLoanTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesAttorneyNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesAttorneyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesAttorneyNull()
            Me(Me.tableJCDES.DesAttorneyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesListPriceNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesListPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesListPriceNull()
            Me(Me.tableJCDES.DesListPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesCertOfOccNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesCertOfOccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesCertOfOccNull()
            Me(Me.tableJCDES.DesCertOfOccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesTermiteBondLetterNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesTermiteBondLetterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesTermiteBondLetterNull()
            Me(Me.tableJCDES.DesTermiteBondLetterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesSepticLayoutLetterNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesSepticLayoutLetterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesSepticLayoutLetterNull()
            Me(Me.tableJCDES.DesSepticLayoutLetterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesKeysTurnedInNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesKeysTurnedInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesKeysTurnedInNull()
            Me(Me.tableJCDES.DesKeysTurnedInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesCompanyWalkThruNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesCompanyWalkThruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesCompanyWalkThruNull()
            Me(Me.tableJCDES.DesCompanyWalkThruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesClientWalkThruNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesClientWalkThruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesClientWalkThruNull()
            Me(Me.tableJCDES.DesClientWalkThruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesPermitStageNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesPermitStageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesPermitStageNull()
            Me(Me.tableJCDES.DesPermitStageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesBuildStageNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesBuildStageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesBuildStageNull()
            Me(Me.tableJCDES.DesBuildStageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesJobStartDateNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesJobStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesJobStartDateNull()
            Me(Me.tableJCDES.DesJobStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesBuildersRiskNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesBuildersRiskColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesBuildersRiskNull()
            Me(Me.tableJCDES.DesBuildersRiskColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesPOPackageNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesPOPackageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesPOPackageNull()
            Me(Me.tableJCDES.DesPOPackageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesPlanTypeNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesPlanTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesPlanTypeNull()
            Me(Me.tableJCDES.DesPlanTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesCompDateNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesCompDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesCompDateNull()
            Me(Me.tableJCDES.DesCompDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesClosingCommentsNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesClosingCommentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesClosingCommentsNull()
            Me(Me.tableJCDES.DesClosingCommentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesElevationNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesElevationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesElevationNull()
            Me(Me.tableJCDES.DesElevationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesFoundationNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesFoundationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesFoundationNull()
            Me(Me.tableJCDES.DesFoundationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesEMNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesEMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesEMNull()
            Me(Me.tableJCDES.DesEMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesWriteOffAmtNull() As Boolean
            Return Me.IsNull(Me.tableJCDES.DesWriteOffAmtColumn)
        End Function
        
    End Class
    
End Class
