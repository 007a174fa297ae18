Option Strict Off
Option Explicit On

Namespace CometDatabaseDataSetTableAdapters
    
    Partial Public Class JCDESTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update( _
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
                    ByVal DesUnit As Global.System.Nullable(Of Integer),  _
                    ByVal DesPlan As String,  _
                    ByVal DesCmpl As Global.System.Nullable(Of Short),  _
                    ByVal DesCAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal DesBill As Global.System.Nullable(Of Decimal),  _
                    ByVal DesRecd As Global.System.Nullable(Of Decimal),  _
                    ByVal DesSDat As Global.System.Nullable(Of Date),  _
                    ByVal DesDDat As Global.System.Nullable(Of Date),  _
                    ByVal DesCDat As Global.System.Nullable(Of Date),  _
                    ByVal DesLabr As Global.System.Nullable(Of Single),  _
                    ByVal DesMatl As Global.System.Nullable(Of Single),  _
                    ByVal DesTotl As Global.System.Nullable(Of Single),  _
                    ByVal DesLoan As Global.System.Nullable(Of Decimal),  _
                    ByVal DesCOEst As Global.System.Nullable(Of Decimal),  _
                    ByVal DesEst As Global.System.Nullable(Of Decimal),  _
                    ByVal DesDrwsApp As Global.System.Nullable(Of Decimal),  _
                    ByVal DesCOCon As Global.System.Nullable(Of Decimal),  _
                    ByVal DesDrws As Global.System.Nullable(Of Decimal),  _
                    ByVal DesCost As Global.System.Nullable(Of Decimal),  _
                    ByVal DesCsto As Global.System.Nullable(Of Decimal),  _
                    ByVal DesCash As Global.System.Nullable(Of Decimal),  _
                    ByVal DesCurrL As Global.System.Nullable(Of Decimal),  _
                    ByVal DesJTDL As Global.System.Nullable(Of Decimal),  _
                    ByVal DesCurrH As Global.System.Nullable(Of Decimal),  _
                    ByVal DesCurrD As Global.System.Nullable(Of Decimal),  _
                    ByVal DesCurrM As Global.System.Nullable(Of Decimal),  _
                    ByVal DesJtdH As Global.System.Nullable(Of Decimal),  _
                    ByVal DesJtdD As Global.System.Nullable(Of Decimal),  _
                    ByVal DesJtdM As Global.System.Nullable(Of Decimal),  _
                    ByVal DesEstL As Global.System.Nullable(Of Decimal),  _
                    ByVal DesEstH As Global.System.Nullable(Of Decimal),  _
                    ByVal DesEstD As Global.System.Nullable(Of Decimal),  _
                    ByVal DesEstM As Global.System.Nullable(Of Decimal),  _
                    ByVal DesAccount As String,  _
                    ByVal DesDeptNo As Global.System.Nullable(Of Short),  _
                    ByVal DesJobType As String,  _
                    ByVal DesPhase As String,  _
                    ByVal DesNoLots As Global.System.Nullable(Of Short),  _
                    ByVal DesPrimCont As String,  _
                    ByVal DesSecCont As String,  _
                    ByVal DesAddr1 As String,  _
                    ByVal DesAddr2 As String,  _
                    ByVal DesAddr3 As String,  _
                    ByVal DesCity As String,  _
                    ByVal DesST As Global.System.Nullable(Of Integer),  _
                    ByVal DesZip As String,  _
                    ByVal DesPrjMn As String,  _
                    ByVal DesPrjMnI As String,  _
                    ByVal DesSupIn As String,  _
                    ByVal DesLender As Global.System.Nullable(Of Integer),  _
                    ByVal DesPmtNbr As String,  _
                    ByVal DesCounty As Global.System.Nullable(Of Integer),  _
                    ByVal DesCostPlus As Boolean,  _
                    ByVal DesSalesType As String,  _
                    ByVal DesRealtor As String,  _
                    ByVal DesClosingDate As Global.System.Nullable(Of Date),  _
                    ByVal DesClosingTime As Global.System.Nullable(Of Date),  _
                    ByVal DesAltClosingDate As Global.System.Nullable(Of Date),  _
                    ByVal DesAltClosingTime As Global.System.Nullable(Of Date),  _
                    ByVal DesContractTerm As Global.System.Nullable(Of Date),  _
                    ByVal DesTermReason As String,  _
                    ByVal DesEarnestMoney As String,  _
                    ByVal DesClientLender As String,  _
                    ByVal DesBuyerLoanType As String,  _
                    ByVal DesJobLoanType As String,  _
                    ByVal DesAttorney As String,  _
                    ByVal DesListPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal DesCertOfOcc As Global.System.Nullable(Of Date),  _
                    ByVal DesTermiteBondLetter As Global.System.Nullable(Of Date),  _
                    ByVal DesSepticLayoutLetter As Global.System.Nullable(Of Date),  _
                    ByVal DesKeysTurnedIn As Global.System.Nullable(Of Date),  _
                    ByVal DesCompanyWalkThru As Global.System.Nullable(Of Date),  _
                    ByVal DesClientWalkThru As Global.System.Nullable(Of Date),  _
                    ByVal DesPermitStage As String,  _
                    ByVal DesBuildStage As String,  _
                    ByVal DesJobStartDate As Global.System.Nullable(Of Date),  _
                    ByVal DesBuildersRisk As Global.System.Nullable(Of Date),  _
                    ByVal DesPOPackage As Global.System.Nullable(Of Date),  _
                    ByVal DesPlanType As String,  _
                    ByVal DesCompDate As Global.System.Nullable(Of Date),  _
                    ByVal DesClosingComments As String,  _
                    ByVal DesElevation As String,  _
                    ByVal DesFoundation As String,  _
                    ByVal DesEM As Global.System.Nullable(Of Decimal),  _
                    ByVal DesWriteOffAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DesPrNo As Byte,  _
                    ByVal Original_DesJbNo As Integer,  _
                    ByVal Original_DesLoNo As String,  _
                    ByVal Original_DesStat As Byte,  _
                    ByVal Original_DesName As String,  _
                    ByVal Original_DesDesc As String,  _
                    ByVal Original_DesPhNo As String,  _
                    ByVal Original_DesFxNo As String,  _
                    ByVal Original_DesSupr As String,  _
                    ByVal Original_DesType As String,  _
                    ByVal Original_DesUnit As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DesPlan As String,  _
                    ByVal Original_DesCmpl As Global.System.Nullable(Of Short),  _
                    ByVal Original_DesCAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DesBill As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DesRecd As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DesSDat As Global.System.Nullable(Of Date),  _
                    ByVal Original_DesDDat As Global.System.Nullable(Of Date),  _
                    ByVal Original_DesCDat As Global.System.Nullable(Of Date),  _
                    ByVal Original_DesLabr As Global.System.Nullable(Of Single),  _
                    ByVal Original_DesMatl As Global.System.Nullable(Of Single),  _
                    ByVal Original_DesTotl As Global.System.Nullable(Of Single),  _
                    ByVal Original_DesLoan As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DesCOEst As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DesEst As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DesDrwsApp As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DesCOCon As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DesDrws As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DesCost As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DesCsto As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DesCash As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DesCurrL As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DesJTDL As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DesCurrH As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DesCurrD As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DesCurrM As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DesJtdH As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DesJtdD As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DesJtdM As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DesEstL As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DesEstH As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DesEstD As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DesEstM As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DesAccount As String,  _
                    ByVal Original_DesDeptNo As Global.System.Nullable(Of Short),  _
                    ByVal Original_DesJobType As String,  _
                    ByVal Original_DesPhase As String,  _
                    ByVal Original_DesNoLots As Global.System.Nullable(Of Short),  _
                    ByVal Original_DesPrimCont As String,  _
                    ByVal Original_DesSecCont As String,  _
                    ByVal Original_DesAddr1 As String,  _
                    ByVal Original_DesAddr2 As String,  _
                    ByVal Original_DesAddr3 As String,  _
                    ByVal Original_DesCity As String,  _
                    ByVal Original_DesST As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DesZip As String,  _
                    ByVal Original_DesPrjMn As String,  _
                    ByVal Original_DesPrjMnI As String,  _
                    ByVal Original_DesSupIn As String,  _
                    ByVal Original_DesLender As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DesPmtNbr As String,  _
                    ByVal Original_DesCounty As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DesCostPlus As Boolean,  _
                    ByVal Original_DesSalesType As String,  _
                    ByVal Original_DesRealtor As String,  _
                    ByVal Original_DesClosingDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_DesClosingTime As Global.System.Nullable(Of Date),  _
                    ByVal Original_DesAltClosingDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_DesAltClosingTime As Global.System.Nullable(Of Date),  _
                    ByVal Original_DesContractTerm As Global.System.Nullable(Of Date),  _
                    ByVal Original_DesTermReason As String,  _
                    ByVal Original_DesEarnestMoney As String,  _
                    ByVal Original_DesClientLender As String,  _
                    ByVal Original_DesBuyerLoanType As String,  _
                    ByVal Original_DesJobLoanType As String,  _
                    ByVal Original_DesAttorney As String,  _
                    ByVal Original_DesListPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DesCertOfOcc As Global.System.Nullable(Of Date),  _
                    ByVal Original_DesTermiteBondLetter As Global.System.Nullable(Of Date),  _
                    ByVal Original_DesSepticLayoutLetter As Global.System.Nullable(Of Date),  _
                    ByVal Original_DesKeysTurnedIn As Global.System.Nullable(Of Date),  _
                    ByVal Original_DesCompanyWalkThru As Global.System.Nullable(Of Date),  _
                    ByVal Original_DesClientWalkThru As Global.System.Nullable(Of Date),  _
                    ByVal Original_DesPermitStage As String,  _
                    ByVal Original_DesBuildStage As String,  _
                    ByVal Original_DesJobStartDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_DesBuildersRisk As Global.System.Nullable(Of Date),  _
                    ByVal Original_DesPOPackage As Global.System.Nullable(Of Date),  _
                    ByVal Original_DesPlanType As String,  _
                    ByVal Original_DesCompDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_DesClosingComments As String,  _
                    ByVal Original_DesElevation As String,  _
                    ByVal Original_DesFoundation As String,  _
                    ByVal Original_DesEM As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DesWriteOffAmt As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(DesPrNo, Byte)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(DesJbNo, Integer)
            If (DesLoNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(DesLoNo, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(DesStat, Byte)
            If (DesName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(DesName, String)
            End If
            If (DesDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(DesDesc, String)
            End If
            If (DesPhNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(DesPhNo, String)
            End If
            If (DesFxNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(DesFxNo, String)
            End If
            If (DesSupr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(DesSupr, String)
            End If
            If (DesType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(DesType, String)
            End If
            If (DesComt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(DesComt, String)
            End If
            If (DesUnit.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(DesUnit.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (DesPlan Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(DesPlan, String)
            End If
            If (DesCmpl.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(DesCmpl.Value, Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (DesCAmt.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(DesCAmt.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (DesBill.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(DesBill.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (DesRecd.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(DesRecd.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (DesSDat.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(DesSDat.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (DesDDat.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(DesDDat.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (DesCDat.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(DesCDat.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (DesLabr.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(DesLabr.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (DesMatl.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(DesMatl.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (DesTotl.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(DesTotl.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (DesLoan.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(DesLoan.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (DesCOEst.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(DesCOEst.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (DesEst.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(DesEst.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (DesDrwsApp.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(DesDrwsApp.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (DesCOCon.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(DesCOCon.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (DesDrws.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(DesDrws.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (DesCost.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(DesCost.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (DesCsto.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(DesCsto.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (DesCash.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(DesCash.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (DesCurrL.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(DesCurrL.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (DesJTDL.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(DesJTDL.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (DesCurrH.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(DesCurrH.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (DesCurrD.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(DesCurrD.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (DesCurrM.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(DesCurrM.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (DesJtdH.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(DesJtdH.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (DesJtdD.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(DesJtdD.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (DesJtdM.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(DesJtdM.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (DesEstL.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(DesEstL.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (DesEstH.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(DesEstH.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (DesEstD.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(DesEstD.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (DesEstM.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(DesEstM.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (DesAccount Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(DesAccount, String)
            End If
            If (DesDeptNo.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(DesDeptNo.Value, Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (DesJobType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(DesJobType, String)
            End If
            If (DesPhase Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(DesPhase, String)
            End If
            If (DesNoLots.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(DesNoLots.Value, Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (DesPrimCont Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(DesPrimCont, String)
            End If
            If (DesSecCont Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(DesSecCont, String)
            End If
            If (DesAddr1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(DesAddr1, String)
            End If
            If (DesAddr2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(DesAddr2, String)
            End If
            If (DesAddr3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(DesAddr3, String)
            End If
            If (DesCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(DesCity, String)
            End If
            If (DesST.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(DesST.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (DesZip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(DesZip, String)
            End If
            If (DesPrjMn Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(DesPrjMn, String)
            End If
            If (DesPrjMnI Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(DesPrjMnI, String)
            End If
            If (DesSupIn Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(DesSupIn, String)
            End If
            If (DesLender.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(DesLender.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (DesPmtNbr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(DesPmtNbr, String)
            End If
            If (DesCounty.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(DesCounty.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(DesCostPlus, Boolean)
            If (DesSalesType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(DesSalesType, String)
            End If
            If (DesRealtor Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(DesRealtor, String)
            End If
            If (DesClosingDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(DesClosingDate.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (DesClosingTime.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(DesClosingTime.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (DesAltClosingDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(DesAltClosingDate.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (DesAltClosingTime.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(DesAltClosingTime.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (DesContractTerm.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(DesContractTerm.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (DesTermReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(DesTermReason, String)
            End If
            If (DesEarnestMoney Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(DesEarnestMoney, String)
            End If
            If (DesClientLender Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(DesClientLender, String)
            End If
            If (DesBuyerLoanType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(DesBuyerLoanType, String)
            End If
            If (DesJobLoanType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(DesJobLoanType, String)
            End If
            If (DesAttorney Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(DesAttorney, String)
            End If
            If (DesListPrice.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(DesListPrice.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (DesCertOfOcc.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(DesCertOfOcc.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (DesTermiteBondLetter.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(DesTermiteBondLetter.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (DesSepticLayoutLetter.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(DesSepticLayoutLetter.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (DesKeysTurnedIn.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(DesKeysTurnedIn.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (DesCompanyWalkThru.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(DesCompanyWalkThru.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (DesClientWalkThru.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(DesClientWalkThru.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (DesPermitStage Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(DesPermitStage, String)
            End If
            If (DesBuildStage Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(DesBuildStage, String)
            End If
            If (DesJobStartDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(DesJobStartDate.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (DesBuildersRisk.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(DesBuildersRisk.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (DesPOPackage.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(DesPOPackage.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (DesPlanType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(DesPlanType, String)
            End If
            If (DesCompDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(DesCompDate.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (DesClosingComments Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(DesClosingComments, String)
            End If
            If (DesElevation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(DesElevation, String)
            End If
            If (DesFoundation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(DesFoundation, String)
            End If
            If (DesEM.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(DesEM.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (DesWriteOffAmt.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(DesWriteOffAmt.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_DesPrNo, Byte)
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_DesJbNo, Integer)
            If (Original_DesLoNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_DesLoNo, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0, Object)
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_DesStat, Byte)
            If (Original_DesName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_DesName, String)
            End If
            If (Original_DesDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_DesDesc, String)
            End If
            If (Original_DesPhNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_DesPhNo, String)
            End If
            If (Original_DesFxNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_DesFxNo, String)
            End If
            If (Original_DesSupr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_DesSupr, String)
            End If
            If (Original_DesType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_DesType, String)
            End If
            If (Original_DesUnit.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_DesUnit.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (Original_DesPlan Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_DesPlan, String)
            End If
            If (Original_DesCmpl.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_DesCmpl.Value, Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (Original_DesCAmt.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_DesCAmt.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (Original_DesBill.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_DesBill.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Original_DesRecd.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_DesRecd.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (Original_DesSDat.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_DesSDat.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (Original_DesDDat.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_DesDDat.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (Original_DesCDat.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_DesCDat.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Original_DesLabr.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_DesLabr.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (Original_DesMatl.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_DesMatl.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (Original_DesTotl.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_DesTotl.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (Original_DesLoan.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_DesLoan.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (Original_DesCOEst.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_DesCOEst.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (Original_DesEst.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_DesEst.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (Original_DesDrwsApp.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_DesDrwsApp.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (Original_DesCOCon.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_DesCOCon.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (Original_DesDrws.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_DesDrws.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (Original_DesCost.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_DesCost.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (Original_DesCsto.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_DesCsto.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (Original_DesCash.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_DesCash.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (Original_DesCurrL.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_DesCurrL.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (Original_DesJTDL.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_DesJTDL.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (Original_DesCurrH.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_DesCurrH.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            End If
            If (Original_DesCurrD.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_DesCurrD.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (Original_DesCurrM.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_DesCurrM.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (Original_DesJtdH.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_DesJtdH.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (Original_DesJtdD.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_DesJtdD.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            End If
            If (Original_DesJtdM.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_DesJtdM.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (Original_DesEstL.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_DesEstL.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (Original_DesEstH.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_DesEstH.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (Original_DesEstD.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_DesEstD.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (Original_DesEstM.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_DesEstM.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (Original_DesAccount Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_DesAccount, String)
            End If
            If (Original_DesDeptNo.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_DesDeptNo.Value, Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            If (Original_DesJobType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_DesJobType, String)
            End If
            If (Original_DesPhase Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_DesPhase, String)
            End If
            If (Original_DesNoLots.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_DesNoLots.Value, Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            End If
            If (Original_DesPrimCont Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_DesPrimCont, String)
            End If
            If (Original_DesSecCont Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_DesSecCont, String)
            End If
            If (Original_DesAddr1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_DesAddr1, String)
            End If
            If (Original_DesAddr2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_DesAddr2, String)
            End If
            If (Original_DesAddr3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_DesAddr3, String)
            End If
            If (Original_DesCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_DesCity, String)
            End If
            If (Original_DesST.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_DesST.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            End If
            If (Original_DesZip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_DesZip, String)
            End If
            If (Original_DesPrjMn Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_DesPrjMn, String)
            End If
            If (Original_DesPrjMnI Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_DesPrjMnI, String)
            End If
            If (Original_DesSupIn Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_DesSupIn, String)
            End If
            If (Original_DesLender.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_DesLender.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = Global.System.DBNull.Value
            End If
            If (Original_DesPmtNbr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_DesPmtNbr, String)
            End If
            If (Original_DesCounty.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_DesCounty.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(218).Value = CType(0, Object)
            Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_DesCostPlus, Boolean)
            If (Original_DesSalesType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_DesSalesType, String)
            End If
            If (Original_DesRealtor Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_DesRealtor, String)
            End If
            If (Original_DesClosingDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_DesClosingDate.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = Global.System.DBNull.Value
            End If
            If (Original_DesClosingTime.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_DesClosingTime.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = Global.System.DBNull.Value
            End If
            If (Original_DesAltClosingDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_DesAltClosingDate.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = Global.System.DBNull.Value
            End If
            If (Original_DesAltClosingTime.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_DesAltClosingTime.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = Global.System.DBNull.Value
            End If
            If (Original_DesContractTerm.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(Original_DesContractTerm.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = Global.System.DBNull.Value
            End If
            If (Original_DesTermReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(Original_DesTermReason, String)
            End If
            If (Original_DesEarnestMoney Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(Original_DesEarnestMoney, String)
            End If
            If (Original_DesClientLender Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(Original_DesClientLender, String)
            End If
            If (Original_DesBuyerLoanType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(Original_DesBuyerLoanType, String)
            End If
            If (Original_DesJobLoanType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(Original_DesJobLoanType, String)
            End If
            If (Original_DesAttorney Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(Original_DesAttorney, String)
            End If
            If (Original_DesListPrice.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(Original_DesListPrice.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(247).Value = Global.System.DBNull.Value
            End If
            If (Original_DesCertOfOcc.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(Original_DesCertOfOcc.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(249).Value = Global.System.DBNull.Value
            End If
            If (Original_DesTermiteBondLetter.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(Original_DesTermiteBondLetter.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(251).Value = Global.System.DBNull.Value
            End If
            If (Original_DesSepticLayoutLetter.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(Original_DesSepticLayoutLetter.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(253).Value = Global.System.DBNull.Value
            End If
            If (Original_DesKeysTurnedIn.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(Original_DesKeysTurnedIn.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(255).Value = Global.System.DBNull.Value
            End If
            If (Original_DesCompanyWalkThru.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(Original_DesCompanyWalkThru.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(257).Value = Global.System.DBNull.Value
            End If
            If (Original_DesClientWalkThru.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(Original_DesClientWalkThru.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(259).Value = Global.System.DBNull.Value
            End If
            If (Original_DesPermitStage Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(261).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(Original_DesPermitStage, String)
            End If
            If (Original_DesBuildStage Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(263).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(Original_DesBuildStage, String)
            End If
            If (Original_DesJobStartDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(Original_DesJobStartDate.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(265).Value = Global.System.DBNull.Value
            End If
            If (Original_DesBuildersRisk.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(Original_DesBuildersRisk.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(267).Value = Global.System.DBNull.Value
            End If
            If (Original_DesPOPackage.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(268).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(Original_DesPOPackage.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(268).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(269).Value = Global.System.DBNull.Value
            End If
            If (Original_DesPlanType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(271).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(Original_DesPlanType, String)
            End If
            If (Original_DesCompDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(272).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(Original_DesCompDate.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(272).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(273).Value = Global.System.DBNull.Value
            End If
            If (Original_DesClosingComments Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(275).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(Original_DesClosingComments, String)
            End If
            If (Original_DesElevation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(276).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(277).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(276).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(Original_DesElevation, String)
            End If
            If (Original_DesFoundation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(279).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(Original_DesFoundation, String)
            End If
            If (Original_DesEM.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(280).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(Original_DesEM.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(280).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(281).Value = Global.System.DBNull.Value
            End If
            If (Original_DesWriteOffAmt.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(282).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(283).Value = CType(Original_DesWriteOffAmt.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(282).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(283).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
