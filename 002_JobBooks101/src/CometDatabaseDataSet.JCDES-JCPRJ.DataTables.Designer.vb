Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JCDESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDesPrNo = New Global.System.Data.DataColumn("DesPrNo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesPrNo)
            Me.columnDesJbNo = New Global.System.Data.DataColumn("DesJbNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesJbNo)
            Me.columnDesLoNo = New Global.System.Data.DataColumn("DesLoNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesLoNo)
            Me.columnDesStat = New Global.System.Data.DataColumn("DesStat", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesStat)
            Me.columnDesName = New Global.System.Data.DataColumn("DesName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesName)
            Me.columnDesDesc = New Global.System.Data.DataColumn("DesDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesDesc)
            Me.columnDesPhNo = New Global.System.Data.DataColumn("DesPhNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesPhNo)
            Me.columnDesFxNo = New Global.System.Data.DataColumn("DesFxNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesFxNo)
            Me.columnDesSupr = New Global.System.Data.DataColumn("DesSupr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSupr)
            Me.columnDesType = New Global.System.Data.DataColumn("DesType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesType)
            Me.columnDesComt = New Global.System.Data.DataColumn("DesComt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesComt)
            Me.columnDesUnit = New Global.System.Data.DataColumn("DesUnit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesUnit)
            Me.columnDesPlan = New Global.System.Data.DataColumn("DesPlan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesPlan)
            Me.columnDesCmpl = New Global.System.Data.DataColumn("DesCmpl", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesCmpl)
            Me.columnDesCAmt = New Global.System.Data.DataColumn("DesCAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesCAmt)
            Me.columnDesBill = New Global.System.Data.DataColumn("DesBill", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesBill)
            Me.columnDesRecd = New Global.System.Data.DataColumn("DesRecd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesRecd)
            Me.columnDesSDat = New Global.System.Data.DataColumn("DesSDat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSDat)
            Me.columnDesDDat = New Global.System.Data.DataColumn("DesDDat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesDDat)
            Me.columnDesCDat = New Global.System.Data.DataColumn("DesCDat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesCDat)
            Me.columnDesLabr = New Global.System.Data.DataColumn("DesLabr", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesLabr)
            Me.columnDesMatl = New Global.System.Data.DataColumn("DesMatl", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesMatl)
            Me.columnDesTotl = New Global.System.Data.DataColumn("DesTotl", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesTotl)
            Me.columnDesLoan = New Global.System.Data.DataColumn("DesLoan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesLoan)
            Me.columnDesCOEst = New Global.System.Data.DataColumn("DesCOEst", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesCOEst)
            Me.columnDesEst = New Global.System.Data.DataColumn("DesEst", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesEst)
            Me.columnDesDrwsApp = New Global.System.Data.DataColumn("DesDrwsApp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesDrwsApp)
            Me.columnDesCOCon = New Global.System.Data.DataColumn("DesCOCon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesCOCon)
            Me.columnDesDrws = New Global.System.Data.DataColumn("DesDrws", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesDrws)
            Me.columnDesCost = New Global.System.Data.DataColumn("DesCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesCost)
            Me.columnDesCsto = New Global.System.Data.DataColumn("DesCsto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesCsto)
            Me.columnDesCash = New Global.System.Data.DataColumn("DesCash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesCash)
            Me.columnDesCurrL = New Global.System.Data.DataColumn("DesCurrL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesCurrL)
            Me.columnDesJTDL = New Global.System.Data.DataColumn("DesJTDL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesJTDL)
            Me.columnDesCurrH = New Global.System.Data.DataColumn("DesCurrH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesCurrH)
            Me.columnDesCurrD = New Global.System.Data.DataColumn("DesCurrD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesCurrD)
            Me.columnDesCurrM = New Global.System.Data.DataColumn("DesCurrM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesCurrM)
            Me.columnDesJtdH = New Global.System.Data.DataColumn("DesJtdH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesJtdH)
            Me.columnDesJtdD = New Global.System.Data.DataColumn("DesJtdD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesJtdD)
            Me.columnDesJtdM = New Global.System.Data.DataColumn("DesJtdM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesJtdM)
            Me.columnDesEstL = New Global.System.Data.DataColumn("DesEstL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesEstL)
            Me.columnDesEstH = New Global.System.Data.DataColumn("DesEstH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesEstH)
            Me.columnDesEstD = New Global.System.Data.DataColumn("DesEstD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesEstD)
            Me.columnDesEstM = New Global.System.Data.DataColumn("DesEstM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesEstM)
            Me.columnDesAccount = New Global.System.Data.DataColumn("DesAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesAccount)
            Me.columnDesDeptNo = New Global.System.Data.DataColumn("DesDeptNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesDeptNo)
            Me.columnDesJobType = New Global.System.Data.DataColumn("DesJobType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesJobType)
            Me.columnDesPhase = New Global.System.Data.DataColumn("DesPhase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesPhase)
            Me.columnDesNoLots = New Global.System.Data.DataColumn("DesNoLots", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesNoLots)
            Me.columnDesPrimCont = New Global.System.Data.DataColumn("DesPrimCont", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesPrimCont)
            Me.columnDesSecCont = New Global.System.Data.DataColumn("DesSecCont", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSecCont)
            Me.columnDesAddr1 = New Global.System.Data.DataColumn("DesAddr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesAddr1)
            Me.columnDesAddr2 = New Global.System.Data.DataColumn("DesAddr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesAddr2)
            Me.columnDesAddr3 = New Global.System.Data.DataColumn("DesAddr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesAddr3)
            Me.columnDesCity = New Global.System.Data.DataColumn("DesCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesCity)
            Me.columnDesST = New Global.System.Data.DataColumn("DesST", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesST)
            Me.columnDesZip = New Global.System.Data.DataColumn("DesZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesZip)
            Me.columnDesPrjMn = New Global.System.Data.DataColumn("DesPrjMn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesPrjMn)
            Me.columnDesPrjMnI = New Global.System.Data.DataColumn("DesPrjMnI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesPrjMnI)
            Me.columnDesSupIn = New Global.System.Data.DataColumn("DesSupIn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSupIn)
            Me.columnDesLender = New Global.System.Data.DataColumn("DesLender", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesLender)
            Me.columnDesPmtNbr = New Global.System.Data.DataColumn("DesPmtNbr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesPmtNbr)
            Me.columnDesCounty = New Global.System.Data.DataColumn("DesCounty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesCounty)
            Me.columnDesCostPlus = New Global.System.Data.DataColumn("DesCostPlus", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesCostPlus)
            Me.columnDesSalesType = New Global.System.Data.DataColumn("DesSalesType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSalesType)
            Me.columnDesRealtor = New Global.System.Data.DataColumn("DesRealtor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesRealtor)
            Me.columnDesClosingDate = New Global.System.Data.DataColumn("DesClosingDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesClosingDate)
            Me.columnDesClosingTime = New Global.System.Data.DataColumn("DesClosingTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesClosingTime)
            Me.columnDesAltClosingDate = New Global.System.Data.DataColumn("DesAltClosingDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesAltClosingDate)
            Me.columnDesAltClosingTime = New Global.System.Data.DataColumn("DesAltClosingTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesAltClosingTime)
            Me.columnDesContractTerm = New Global.System.Data.DataColumn("DesContractTerm", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesContractTerm)
            Me.columnDesTermReason = New Global.System.Data.DataColumn("DesTermReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesTermReason)
            Me.columnDesEarnestMoney = New Global.System.Data.DataColumn("DesEarnestMoney", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesEarnestMoney)
            Me.columnDesClientLender = New Global.System.Data.DataColumn("DesClientLender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesClientLender)
            Me.columnDesBuyerLoanType = New Global.System.Data.DataColumn("DesBuyerLoanType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesBuyerLoanType)
            Me.columnDesJobLoanType = New Global.System.Data.DataColumn("DesJobLoanType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesJobLoanType)
            Me.columnDesAttorney = New Global.System.Data.DataColumn("DesAttorney", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesAttorney)
            Me.columnDesListPrice = New Global.System.Data.DataColumn("DesListPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesListPrice)
            Me.columnDesCertOfOcc = New Global.System.Data.DataColumn("DesCertOfOcc", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesCertOfOcc)
            Me.columnDesTermiteBondLetter = New Global.System.Data.DataColumn("DesTermiteBondLetter", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesTermiteBondLetter)
            Me.columnDesSepticLayoutLetter = New Global.System.Data.DataColumn("DesSepticLayoutLetter", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesSepticLayoutLetter)
            Me.columnDesKeysTurnedIn = New Global.System.Data.DataColumn("DesKeysTurnedIn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesKeysTurnedIn)
            Me.columnDesCompanyWalkThru = New Global.System.Data.DataColumn("DesCompanyWalkThru", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesCompanyWalkThru)
            Me.columnDesClientWalkThru = New Global.System.Data.DataColumn("DesClientWalkThru", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesClientWalkThru)
            Me.columnDesPermitStage = New Global.System.Data.DataColumn("DesPermitStage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesPermitStage)
            Me.columnDesBuildStage = New Global.System.Data.DataColumn("DesBuildStage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesBuildStage)
            Me.columnDesJobStartDate = New Global.System.Data.DataColumn("DesJobStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesJobStartDate)
            Me.columnDesBuildersRisk = New Global.System.Data.DataColumn("DesBuildersRisk", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesBuildersRisk)
            Me.columnDesPOPackage = New Global.System.Data.DataColumn("DesPOPackage", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesPOPackage)
            Me.columnDesPlanType = New Global.System.Data.DataColumn("DesPlanType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesPlanType)
            Me.columnDesCompDate = New Global.System.Data.DataColumn("DesCompDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesCompDate)
            Me.columnDesClosingComments = New Global.System.Data.DataColumn("DesClosingComments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesClosingComments)
            Me.columnDesElevation = New Global.System.Data.DataColumn("DesElevation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesElevation)
            Me.columnDesFoundation = New Global.System.Data.DataColumn("DesFoundation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesFoundation)
            Me.columnDesEM = New Global.System.Data.DataColumn("DesEM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesEM)
            Me.columnDesWriteOffAmt = New Global.System.Data.DataColumn("DesWriteOffAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesWriteOffAmt)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDesPrNo, Me.columnDesJbNo}, true))
            Me.columnDesPrNo.AllowDBNull = false
            Me.columnDesJbNo.AllowDBNull = false
            Me.columnDesLoNo.MaxLength = 5
            Me.columnDesName.MaxLength = 50
            Me.columnDesDesc.MaxLength = 50
            Me.columnDesPhNo.MaxLength = 15
            Me.columnDesFxNo.MaxLength = 15
            Me.columnDesSupr.MaxLength = 30
            Me.columnDesType.MaxLength = 50
            Me.columnDesComt.MaxLength = 536870910
            Me.columnDesPlan.MaxLength = 20
            Me.columnDesAccount.MaxLength = 13
            Me.columnDesJobType.MaxLength = 30
            Me.columnDesPhase.MaxLength = 30
            Me.columnDesPrimCont.MaxLength = 30
            Me.columnDesSecCont.MaxLength = 30
            Me.columnDesAddr1.MaxLength = 50
            Me.columnDesAddr2.MaxLength = 50
            Me.columnDesAddr3.MaxLength = 50
            Me.columnDesCity.MaxLength = 30
            Me.columnDesZip.MaxLength = 10
            Me.columnDesPrjMn.MaxLength = 30
            Me.columnDesPrjMnI.MaxLength = 4
            Me.columnDesSupIn.MaxLength = 4
            Me.columnDesPmtNbr.MaxLength = 30
            Me.columnDesSalesType.MaxLength = 50
            Me.columnDesRealtor.MaxLength = 50
            Me.columnDesTermReason.MaxLength = 50
            Me.columnDesEarnestMoney.MaxLength = 50
            Me.columnDesClientLender.MaxLength = 40
            Me.columnDesBuyerLoanType.MaxLength = 10
            Me.columnDesJobLoanType.MaxLength = 50
            Me.columnDesAttorney.MaxLength = 40
            Me.columnDesPermitStage.MaxLength = 50
            Me.columnDesBuildStage.MaxLength = 50
            Me.columnDesPlanType.MaxLength = 50
            Me.columnDesClosingComments.MaxLength = 255
            Me.columnDesElevation.MaxLength = 50
            Me.columnDesFoundation.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewJCDESRow() As JCDESRow
            Return CType(Me.NewRow,JCDESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JCDESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JCDESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.JCDESRowChangedEvent) Is Nothing) Then
                RaiseEvent JCDESRowChanged(Me, New JCDESRowChangeEvent(CType(e.Row,JCDESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.JCDESRowChangingEvent) Is Nothing) Then
                RaiseEvent JCDESRowChanging(Me, New JCDESRowChangeEvent(CType(e.Row,JCDESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.JCDESRowDeletedEvent) Is Nothing) Then
                RaiseEvent JCDESRowDeleted(Me, New JCDESRowChangeEvent(CType(e.Row,JCDESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.JCDESRowDeletingEvent) Is Nothing) Then
                RaiseEvent JCDESRowDeleting(Me, New JCDESRowChangeEvent(CType(e.Row,JCDESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveJCDESRow(ByVal row As JCDESRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CometDatabaseDataSet = New CometDatabaseDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "JCDESDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class JCPRJDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPrjNo As Global.System.Data.DataColumn
        
        Private columnPrjAbr As Global.System.Data.DataColumn
        
        Private columnPrjName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "JCPRJ"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrjNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrjNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrjAbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrjAbr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrjNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrjName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As JCPRJRow
            Get
                Return CType(Me.Rows(index),JCPRJRow)
            End Get
        End Property
        
        Public Event JCPRJRowChanging As JCPRJRowChangeEventHandler
        
        Public Event JCPRJRowChanged As JCPRJRowChangeEventHandler
        
        Public Event JCPRJRowDeleting As JCPRJRowChangeEventHandler
        
    End Class
    
End Class
