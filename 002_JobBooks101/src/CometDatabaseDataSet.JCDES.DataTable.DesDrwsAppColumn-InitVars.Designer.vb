Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JCDESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesDrwsAppColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesDrwsApp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesCOConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesCOCon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesDrwsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesDrws
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesCstoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesCsto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesCashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesCash
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesCurrLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesCurrL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesJTDLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesJTDL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesCurrHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesCurrH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesCurrDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesCurrD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesCurrMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesCurrM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesJtdHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesJtdH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesJtdDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesJtdD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesJtdMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesJtdM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesEstLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesEstL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesEstHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesEstH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesEstDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesEstD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesEstMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesEstM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesAccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesDeptNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesDeptNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesJobTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesJobType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesPhaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesPhase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesNoLotsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesNoLots
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesPrimContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesPrimCont
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSecContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSecCont
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesAddr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesAddr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesAddr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesAddr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesAddr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesAddr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesPrjMnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesPrjMn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesPrjMnIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesPrjMnI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSupInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSupIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesLenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesLender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesPmtNbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesPmtNbr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesCountyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesCounty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesCostPlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesCostPlus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSalesTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSalesType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesRealtorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesRealtor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesClosingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesClosingDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesClosingTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesClosingTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesAltClosingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesAltClosingDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesAltClosingTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesAltClosingTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesContractTermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesContractTerm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesTermReasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesTermReason
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesEarnestMoneyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesEarnestMoney
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesClientLenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesClientLender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesBuyerLoanTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesBuyerLoanType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesJobLoanTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesJobLoanType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesAttorneyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesAttorney
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesListPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesListPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesCertOfOccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesCertOfOcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesTermiteBondLetterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesTermiteBondLetter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesSepticLayoutLetterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesSepticLayoutLetter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesKeysTurnedInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesKeysTurnedIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesCompanyWalkThruColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesCompanyWalkThru
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesClientWalkThruColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesClientWalkThru
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesPermitStageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesPermitStage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesBuildStageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesBuildStage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesJobStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesJobStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesBuildersRiskColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesBuildersRisk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesPOPackageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesPOPackage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesPlanTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesPlanType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesCompDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesCompDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesClosingCommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesClosingComments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesElevationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesElevation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesFoundationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesFoundation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesEMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesEM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesWriteOffAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesWriteOffAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As JCDESRow
            Get
                Return CType(Me.Rows(index),JCDESRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddJCDESRow(ByVal row As JCDESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddJCDESRow( _
                    ByVal DesPrNo As Byte,  _
                    ByVal DesJbNo As Integer,  _
                    ByVal DesLoNo As String,  _
                    ByVal DesStat As Byte,  _
                    ByVal DesName As String,  _
                    ByVal DesDesc As String,  _
                    ByVal DesPhNo As String,  _
                    ByVal DesFxNo As String,  _
                    ByVal DesSupr As String,  _
                    ByVal DesType As String,  _
                    ByVal DesComt As String,  _
                    ByVal DesUnit As Integer,  _
                    ByVal DesPlan As String,  _
                    ByVal DesCmpl As Short,  _
                    ByVal DesCAmt As Decimal,  _
                    ByVal DesBill As Decimal,  _
                    ByVal DesRecd As Decimal,  _
                    ByVal DesSDat As Date,  _
                    ByVal DesDDat As Date,  _
                    ByVal DesCDat As Date,  _
                    ByVal DesLabr As Single,  _
                    ByVal DesMatl As Single,  _
                    ByVal DesTotl As Single,  _
                    ByVal DesLoan As Decimal,  _
                    ByVal DesCOEst As Decimal,  _
                    ByVal DesEst As Decimal,  _
                    ByVal DesDrwsApp As Decimal,  _
                    ByVal DesCOCon As Decimal,  _
                    ByVal DesDrws As Decimal,  _
                    ByVal DesCost As Decimal,  _
                    ByVal DesCsto As Decimal,  _
                    ByVal DesCash As Decimal,  _
                    ByVal DesCurrL As Decimal,  _
                    ByVal DesJTDL As Decimal,  _
                    ByVal DesCurrH As Decimal,  _
                    ByVal DesCurrD As Decimal,  _
                    ByVal DesCurrM As Decimal,  _
                    ByVal DesJtdH As Decimal,  _
                    ByVal DesJtdD As Decimal,  _
                    ByVal DesJtdM As Decimal,  _
                    ByVal DesEstL As Decimal,  _
                    ByVal DesEstH As Decimal,  _
                    ByVal DesEstD As Decimal,  _
                    ByVal DesEstM As Decimal,  _
                    ByVal DesAccount As String,  _
                    ByVal DesDeptNo As Short,  _
                    ByVal DesJobType As String,  _
                    ByVal DesPhase As String,  _
                    ByVal DesNoLots As Short,  _
                    ByVal DesPrimCont As String,  _
                    ByVal DesSecCont As String,  _
                    ByVal DesAddr1 As String,  _
                    ByVal DesAddr2 As String,  _
                    ByVal DesAddr3 As String,  _
                    ByVal DesCity As String,  _
                    ByVal DesST As Integer,  _
                    ByVal DesZip As String,  _
                    ByVal DesPrjMn As String,  _
                    ByVal DesPrjMnI As String,  _
                    ByVal DesSupIn As String,  _
                    ByVal DesLender As Integer,  _
                    ByVal DesPmtNbr As String,  _
                    ByVal DesCounty As Integer,  _
                    ByVal DesCostPlus As Boolean,  _
                    ByVal DesSalesType As String,  _
                    ByVal DesRealtor As String,  _
                    ByVal DesClosingDate As Date,  _
                    ByVal DesClosingTime As Date,  _
                    ByVal DesAltClosingDate As Date,  _
                    ByVal DesAltClosingTime As Date,  _
                    ByVal DesContractTerm As Date,  _
                    ByVal DesTermReason As String,  _
                    ByVal DesEarnestMoney As String,  _
                    ByVal DesClientLender As String,  _
                    ByVal DesBuyerLoanType As String,  _
                    ByVal DesJobLoanType As String,  _
                    ByVal DesAttorney As String,  _
                    ByVal DesListPrice As Decimal,  _
                    ByVal DesCertOfOcc As Date,  _
                    ByVal DesTermiteBondLetter As Date,  _
                    ByVal DesSepticLayoutLetter As Date,  _
                    ByVal DesKeysTurnedIn As Date,  _
                    ByVal DesCompanyWalkThru As Date,  _
                    ByVal DesClientWalkThru As Date,  _
                    ByVal DesPermitStage As String,  _
                    ByVal DesBuildStage As String,  _
                    ByVal DesJobStartDate As Date,  _
                    ByVal DesBuildersRisk As Date,  _
                    ByVal DesPOPackage As Date,  _
                    ByVal DesPlanType As String,  _
                    ByVal DesCompDate As Date,  _
                    ByVal DesClosingComments As String,  _
                    ByVal DesElevation As String,  _
                    ByVal DesFoundation As String,  _
                    ByVal DesEM As Decimal,  _
                    ByVal DesWriteOffAmt As Decimal) As JCDESRow
            Dim rowJCDESRow As JCDESRow = CType(Me.NewRow,JCDESRow)
            Dim columnValuesArray() As Object = New Object() {DesPrNo, DesJbNo, DesLoNo, DesStat, DesName, DesDesc, DesPhNo, DesFxNo, DesSupr, DesType, DesComt, DesUnit, DesPlan, DesCmpl, DesCAmt, DesBill, DesRecd, DesSDat, DesDDat, DesCDat, DesLabr, DesMatl, DesTotl, DesLoan, DesCOEst, DesEst, DesDrwsApp, DesCOCon, DesDrws, DesCost, DesCsto, DesCash, DesCurrL, DesJTDL, DesCurrH, DesCurrD, DesCurrM, DesJtdH, DesJtdD, DesJtdM, DesEstL, DesEstH, DesEstD, DesEstM, DesAccount, DesDeptNo, DesJobType, DesPhase, DesNoLots, DesPrimCont, DesSecCont, DesAddr1, DesAddr2, DesAddr3, DesCity, DesST, DesZip, DesPrjMn, DesPrjMnI, DesSupIn, DesLender, DesPmtNbr, DesCounty, DesCostPlus, DesSalesType, DesRealtor, DesClosingDate, DesClosingTime, DesAltClosingDate, DesAltClosingTime, DesContractTerm, DesTermReason, DesEarnestMoney, DesClientLender, DesBuyerLoanType, DesJobLoanType, DesAttorney, DesListPrice, DesCertOfOcc, DesTermiteBondLetter, DesSepticLayoutLetter, DesKeysTurnedIn, DesCompanyWalkThru, DesClientWalkThru, DesPermitStage, DesBuildStage, DesJobStartDate, DesBuildersRisk, DesPOPackage, DesPlanType, DesCompDate, DesClosingComments, DesElevation, DesFoundation, DesEM, DesWriteOffAmt}
            rowJCDESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJCDESRow)
            Return rowJCDESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDesPrNoDesJbNo(ByVal DesPrNo As Byte, ByVal DesJbNo As Integer) As JCDESRow
            Return CType(Me.Rows.Find(New Object() {DesPrNo, DesJbNo}),JCDESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JCDESDataTable = CType(MyBase.Clone,JCDESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JCDESDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDesPrNo = MyBase.Columns("DesPrNo")
            Me.columnDesJbNo = MyBase.Columns("DesJbNo")
            Me.columnDesLoNo = MyBase.Columns("DesLoNo")
            Me.columnDesStat = MyBase.Columns("DesStat")
            Me.columnDesName = MyBase.Columns("DesName")
            Me.columnDesDesc = MyBase.Columns("DesDesc")
            Me.columnDesPhNo = MyBase.Columns("DesPhNo")
            Me.columnDesFxNo = MyBase.Columns("DesFxNo")
            Me.columnDesSupr = MyBase.Columns("DesSupr")
            Me.columnDesType = MyBase.Columns("DesType")
            Me.columnDesComt = MyBase.Columns("DesComt")
            Me.columnDesUnit = MyBase.Columns("DesUnit")
            Me.columnDesPlan = MyBase.Columns("DesPlan")
            Me.columnDesCmpl = MyBase.Columns("DesCmpl")
            Me.columnDesCAmt = MyBase.Columns("DesCAmt")
            Me.columnDesBill = MyBase.Columns("DesBill")
            Me.columnDesRecd = MyBase.Columns("DesRecd")
            Me.columnDesSDat = MyBase.Columns("DesSDat")
            Me.columnDesDDat = MyBase.Columns("DesDDat")
            Me.columnDesCDat = MyBase.Columns("DesCDat")
            Me.columnDesLabr = MyBase.Columns("DesLabr")
            Me.columnDesMatl = MyBase.Columns("DesMatl")
            Me.columnDesTotl = MyBase.Columns("DesTotl")
            Me.columnDesLoan = MyBase.Columns("DesLoan")
            Me.columnDesCOEst = MyBase.Columns("DesCOEst")
            Me.columnDesEst = MyBase.Columns("DesEst")
            Me.columnDesDrwsApp = MyBase.Columns("DesDrwsApp")
            Me.columnDesCOCon = MyBase.Columns("DesCOCon")
            Me.columnDesDrws = MyBase.Columns("DesDrws")
            Me.columnDesCost = MyBase.Columns("DesCost")
            Me.columnDesCsto = MyBase.Columns("DesCsto")
            Me.columnDesCash = MyBase.Columns("DesCash")
            Me.columnDesCurrL = MyBase.Columns("DesCurrL")
            Me.columnDesJTDL = MyBase.Columns("DesJTDL")
            Me.columnDesCurrH = MyBase.Columns("DesCurrH")
            Me.columnDesCurrD = MyBase.Columns("DesCurrD")
            Me.columnDesCurrM = MyBase.Columns("DesCurrM")
            Me.columnDesJtdH = MyBase.Columns("DesJtdH")
            Me.columnDesJtdD = MyBase.Columns("DesJtdD")
            Me.columnDesJtdM = MyBase.Columns("DesJtdM")
            Me.columnDesEstL = MyBase.Columns("DesEstL")
            Me.columnDesEstH = MyBase.Columns("DesEstH")
            Me.columnDesEstD = MyBase.Columns("DesEstD")
            Me.columnDesEstM = MyBase.Columns("DesEstM")
            Me.columnDesAccount = MyBase.Columns("DesAccount")
            Me.columnDesDeptNo = MyBase.Columns("DesDeptNo")
            Me.columnDesJobType = MyBase.Columns("DesJobType")
            Me.columnDesPhase = MyBase.Columns("DesPhase")
            Me.columnDesNoLots = MyBase.Columns("DesNoLots")
            Me.columnDesPrimCont = MyBase.Columns("DesPrimCont")
            Me.columnDesSecCont = MyBase.Columns("DesSecCont")
            Me.columnDesAddr1 = MyBase.Columns("DesAddr1")
            Me.columnDesAddr2 = MyBase.Columns("DesAddr2")
            Me.columnDesAddr3 = MyBase.Columns("DesAddr3")
            Me.columnDesCity = MyBase.Columns("DesCity")
            Me.columnDesST = MyBase.Columns("DesST")
            Me.columnDesZip = MyBase.Columns("DesZip")
            Me.columnDesPrjMn = MyBase.Columns("DesPrjMn")
            Me.columnDesPrjMnI = MyBase.Columns("DesPrjMnI")
            Me.columnDesSupIn = MyBase.Columns("DesSupIn")
            Me.columnDesLender = MyBase.Columns("DesLender")
            Me.columnDesPmtNbr = MyBase.Columns("DesPmtNbr")
            Me.columnDesCounty = MyBase.Columns("DesCounty")
            Me.columnDesCostPlus = MyBase.Columns("DesCostPlus")
            Me.columnDesSalesType = MyBase.Columns("DesSalesType")
            Me.columnDesRealtor = MyBase.Columns("DesRealtor")
            Me.columnDesClosingDate = MyBase.Columns("DesClosingDate")
            Me.columnDesClosingTime = MyBase.Columns("DesClosingTime")
            Me.columnDesAltClosingDate = MyBase.Columns("DesAltClosingDate")
            Me.columnDesAltClosingTime = MyBase.Columns("DesAltClosingTime")
            Me.columnDesContractTerm = MyBase.Columns("DesContractTerm")
            Me.columnDesTermReason = MyBase.Columns("DesTermReason")
            Me.columnDesEarnestMoney = MyBase.Columns("DesEarnestMoney")
            Me.columnDesClientLender = MyBase.Columns("DesClientLender")
            Me.columnDesBuyerLoanType = MyBase.Columns("DesBuyerLoanType")
            Me.columnDesJobLoanType = MyBase.Columns("DesJobLoanType")
            Me.columnDesAttorney = MyBase.Columns("DesAttorney")
            Me.columnDesListPrice = MyBase.Columns("DesListPrice")
            Me.columnDesCertOfOcc = MyBase.Columns("DesCertOfOcc")
            Me.columnDesTermiteBondLetter = MyBase.Columns("DesTermiteBondLetter")
            Me.columnDesSepticLayoutLetter = MyBase.Columns("DesSepticLayoutLetter")
            Me.columnDesKeysTurnedIn = MyBase.Columns("DesKeysTurnedIn")
            Me.columnDesCompanyWalkThru = MyBase.Columns("DesCompanyWalkThru")
            Me.columnDesClientWalkThru = MyBase.Columns("DesClientWalkThru")
            Me.columnDesPermitStage = MyBase.Columns("DesPermitStage")
            Me.columnDesBuildStage = MyBase.Columns("DesBuildStage")
            Me.columnDesJobStartDate = MyBase.Columns("DesJobStartDate")
            Me.columnDesBuildersRisk = MyBase.Columns("DesBuildersRisk")
            Me.columnDesPOPackage = MyBase.Columns("DesPOPackage")
            Me.columnDesPlanType = MyBase.Columns("DesPlanType")
            Me.columnDesCompDate = MyBase.Columns("DesCompDate")
            Me.columnDesClosingComments = MyBase.Columns("DesClosingComments")
            Me.columnDesElevation = MyBase.Columns("DesElevation")
            Me.columnDesFoundation = MyBase.Columns("DesFoundation")
            Me.columnDesEM = MyBase.Columns("DesEM")
            Me.columnDesWriteOffAmt = MyBase.Columns("DesWriteOffAmt")
        End Sub
        
    End Class
    
End Class
