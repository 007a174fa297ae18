Namespace CometDatabaseDataSetTableAdapters
    
    Partial Public Class JCDESTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal DesPrNo As Byte, ByVal DesJbNo As Integer, ByVal DesLoNo As String, ByVal DesStat As Byte, ByVal DesName As String, ByVal DesDesc As String, ByVal DesPhNo As String, ByVal DesFxNo As String, ByVal DesSupr As String, ByVal DesType As String, ByVal DesComt As String, ByVal DesUnit As Global.System.Nullable(Of Integer), ByVal DesPlan As String, ByVal DesCmpl As Global.System.Nullable(Of Short), ByVal DesCAmt As Global.System.Nullable(Of Decimal), ByVal DesBill As Global.System.Nullable(Of Decimal), ByVal DesRecd As Global.System.Nullable(Of Decimal), ByVal DesSDat As Global.System.Nullable(Of Date), ByVal DesDDat As Global.System.Nullable(Of Date), ByVal DesCDat As Global.System.Nullable(Of Date), ByVal DesLabr As Global.System.Nullable(Of Single), ByVal DesMatl As Global.System.Nullable(Of Single), ByVal DesTotl As Global.System.Nullable(Of Single), ByVal DesLoan As Global.System.Nullable(Of Decimal), ByVal DesCOEst As Global.System.Nullable(Of Decimal), ByVal DesEst As Global.System.Nullable(Of Decimal), ByVal DesDrwsApp As Global.System.Nullable(Of Decimal), ByVal DesCOCon As Global.System.Nullable(Of Decimal), ByVal DesDrws As Global.System.Nullable(Of Decimal), ByVal DesCost As Global.System.Nullable(Of Decimal), ByVal DesCsto As Global.System.Nullable(Of Decimal), ByVal DesCash As Global.System.Nullable(Of Decimal), ByVal DesCurrL As Global.System.Nullable(Of Decimal), ByVal DesJTDL As Global.System.Nullable(Of Decimal), ByVal DesCurrH As Global.System.Nullable(Of Decimal), ByVal DesCurrD As Global.System.Nullable(Of Decimal), ByVal DesCurrM As Global.System.Nullable(Of Decimal), ByVal DesJtdH As Global.System.Nullable(Of Decimal), ByVal DesJtdD As Global.System.Nullable(Of Decimal), ByVal DesJtdM As Global.System.Nullable(Of Decimal), ByVal DesEstL As Global.System.Nullable(Of Decimal), ByVal DesEstH As Global.System.Nullable(Of Decimal), ByVal DesEstD As Global.System.Nullable(Of Decimal), ByVal DesEstM As Global.System.Nullable(Of Decimal), ByVal DesAccount As String, ByVal DesDeptNo As Global.System.Nullable(Of Short), ByVal DesJobType As String, ByVal DesPhase As String, ByVal DesNoLots As Global.System.Nullable(Of Short), ByVal DesPrimCont As String, ByVal DesSecCont As String, ByVal DesAddr1 As String, ByVal DesAddr2 As String, ByVal DesAddr3 As String, ByVal DesCity As String, ByVal DesST As Global.System.Nullable(Of Integer), ByVal DesZip As String, ByVal DesPrjMn As String, ByVal DesPrjMnI As String, ByVal DesSupIn As String, ByVal DesLender As Global.System.Nullable(Of Integer), ByVal DesPmtNbr As String, ByVal DesCounty As Global.System.Nullable(Of Integer), ByVal DesCostPlus As Boolean, ByVal DesSalesType As String, ByVal DesRealtor As String, ByVal DesClosingDate As Global.System.Nullable(Of Date), ByVal DesClosingTime As Global.System.Nullable(Of Date), ByVal DesAltClosingDate As Global.System.Nullable(Of Date), ByVal DesAltClosingTime As Global.System.Nullable(Of Date), ByVal DesContractTerm As Global.System.Nullable(Of Date), ByVal DesTermReason As String, ByVal DesEarnestMoney As String, ByVal DesClientLender As String, ByVal DesBuyerLoanType As String, ByVal DesJobLoanType As String, ByVal DesAttorney As String, ByVal DesListPrice As Global.System.Nullable(Of Decimal), ByVal DesCertOfOcc As Global.System.Nullable(Of Date), ByVal DesTermiteBondLetter As Global.System.Nullable(Of Date), ByVal DesSepticLayoutLetter As Global.System.Nullable(Of Date), ByVal DesKeysTurnedIn As Global.System.Nullable(Of Date), ByVal DesCompanyWalkThru As Global.System.Nullable(Of Date), ByVal DesClientWalkThru As Global.System.Nullable(Of Date), ByVal DesPermitStage As String, ByVal DesBuildStage As String, ByVal DesJobStartDate As Global.System.Nullable(Of Date), ByVal DesBuildersRisk As Global.System.Nullable(Of Date), ByVal DesPOPackage As Global.System.Nullable(Of Date), ByVal DesPlanType As String, ByVal DesCompDate As Global.System.Nullable(Of Date), ByVal DesClosingComments As String, ByVal DesElevation As String, ByVal DesFoundation As String, ByVal DesEM As Global.System.Nullable(Of Decimal), ByVal DesWriteOffAmt As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(DesPrNo,Byte)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(DesJbNo,Integer)
            If (DesLoNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(DesLoNo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(DesStat,Byte)
            If (DesName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(DesName,String)
            End If
            If (DesDesc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(DesDesc,String)
            End If
            If (DesPhNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(DesPhNo,String)
            End If
            If (DesFxNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(DesFxNo,String)
            End If
            If (DesSupr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(DesSupr,String)
            End If
            If (DesType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(DesType,String)
            End If
            If (DesComt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(DesComt,String)
            End If
            If (DesUnit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(DesUnit.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (DesPlan Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(DesPlan,String)
            End If
            If (DesCmpl.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(DesCmpl.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (DesCAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(DesCAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (DesBill.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(DesBill.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (DesRecd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(DesRecd.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (DesSDat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(DesSDat.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (DesDDat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(DesDDat.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (DesCDat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(DesCDat.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (DesLabr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(DesLabr.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (DesMatl.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(DesMatl.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (DesTotl.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(DesTotl.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (DesLoan.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(DesLoan.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (DesCOEst.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(DesCOEst.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (DesEst.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(DesEst.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (DesDrwsApp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(DesDrwsApp.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (DesCOCon.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(DesCOCon.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (DesDrws.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(DesDrws.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (DesCost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(DesCost.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (DesCsto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(DesCsto.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (DesCash.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(DesCash.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (DesCurrL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(DesCurrL.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (DesJTDL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(DesJTDL.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (DesCurrH.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(DesCurrH.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (DesCurrD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(DesCurrD.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (DesCurrM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(DesCurrM.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (DesJtdH.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(DesJtdH.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (DesJtdD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(DesJtdD.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (DesJtdM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(DesJtdM.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (DesEstL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(DesEstL.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (DesEstH.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(DesEstH.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (DesEstD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(DesEstD.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (DesEstM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(DesEstM.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (DesAccount Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(DesAccount,String)
            End If
            If (DesDeptNo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(DesDeptNo.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (DesJobType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(DesJobType,String)
            End If
            If (DesPhase Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(DesPhase,String)
            End If
            If (DesNoLots.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(DesNoLots.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (DesPrimCont Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(DesPrimCont,String)
            End If
            If (DesSecCont Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(DesSecCont,String)
            End If
            If (DesAddr1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(DesAddr1,String)
            End If
            If (DesAddr2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(DesAddr2,String)
            End If
            If (DesAddr3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(DesAddr3,String)
            End If
            If (DesCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(DesCity,String)
            End If
            If (DesST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(DesST.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (DesZip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(DesZip,String)
            End If
            If (DesPrjMn Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(DesPrjMn,String)
            End If
            If (DesPrjMnI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(DesPrjMnI,String)
            End If
            If (DesSupIn Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(DesSupIn,String)
            End If
            If (DesLender.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(DesLender.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (DesPmtNbr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(DesPmtNbr,String)
            End If
            If (DesCounty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(DesCounty.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(63).Value = CType(DesCostPlus,Boolean)
            If (DesSalesType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(DesSalesType,String)
            End If
            If (DesRealtor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(DesRealtor,String)
            End If
            If (DesClosingDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(DesClosingDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (DesClosingTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(DesClosingTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (DesAltClosingDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(DesAltClosingDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (DesAltClosingTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(DesAltClosingTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (DesContractTerm.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(DesContractTerm.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (DesTermReason Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(DesTermReason,String)
            End If
            If (DesEarnestMoney Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(DesEarnestMoney,String)
            End If
            If (DesClientLender Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(DesClientLender,String)
            End If
            If (DesBuyerLoanType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(DesBuyerLoanType,String)
            End If
            If (DesJobLoanType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(DesJobLoanType,String)
            End If
            If (DesAttorney Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(DesAttorney,String)
            End If
            If (DesListPrice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(DesListPrice.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (DesCertOfOcc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(DesCertOfOcc.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (DesTermiteBondLetter.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(DesTermiteBondLetter.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (DesSepticLayoutLetter.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(DesSepticLayoutLetter.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (DesKeysTurnedIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(DesKeysTurnedIn.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (DesCompanyWalkThru.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(DesCompanyWalkThru.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (DesClientWalkThru.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(DesClientWalkThru.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (DesPermitStage Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(DesPermitStage,String)
            End If
            If (DesBuildStage Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(DesBuildStage,String)
            End If
            If (DesJobStartDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(DesJobStartDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (DesBuildersRisk.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(DesBuildersRisk.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (DesPOPackage.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(DesPOPackage.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (DesPlanType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(DesPlanType,String)
            End If
            If (DesCompDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(DesCompDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (DesClosingComments Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(DesClosingComments,String)
            End If
            If (DesElevation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(DesElevation,String)
            End If
            If (DesFoundation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(DesFoundation,String)
            End If
            If (DesEM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(DesEM.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (DesWriteOffAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(DesWriteOffAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
