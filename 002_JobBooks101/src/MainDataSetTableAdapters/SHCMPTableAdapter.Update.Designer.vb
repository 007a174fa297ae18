Option Strict Off
Option Explicit On

Namespace MainDataSetTableAdapters
    
    Partial Public Class SHCMPTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overridable Overloads Function Update(ByVal CmpNo As Global.System.Nullable(Of Integer), ByVal CmpName As String, ByVal CmpAdd1 As String, ByVal CmpAdd2 As String, ByVal CmpAdd3 As String, ByVal CmpDBName As String, ByVal CmpCity As String, ByVal CmpSt As String, ByVal CmpZip As String, ByVal CmpPhon As String, ByVal CmpFax As String, ByVal CmpEMal As String, ByVal cmpStateID As String, ByVal CmpWeb As String, ByVal CmpFedId As String, ByVal CmpJC As String, ByVal CmpResB As Boolean, ByVal CmpDest As String, ByVal CmpCopiesOfAPChk As Global.System.Nullable(Of Byte), ByVal CmpPRPort As String, ByVal cmpW2LF As Global.System.Nullable(Of Short), ByVal CmpAPJnl As Boolean, ByVal CmpJCJnl As Boolean, ByVal CmpBS As String, ByVal CmpBSL As String, ByVal CmpCsh As String, ByVal CmpCshL As String, ByVal CmpPL As String, ByVal CmpPLL As String, ByVal CmpSlsL As String, ByVal CmpCst As String, ByVal CmpExp As String, ByVal CmpDiscAcc As String, ByVal CmpCompAcc As String, ByVal CmpGenLiabilityAcc As String, ByVal CmpRetnAcc As String, ByVal CmpGLRetnAcc As String, ByVal CmpProfitAcc As String, ByVal CmpSerChAcc As String, ByVal CmpIntErndAcc As String, ByVal CmpWiPAccY As Boolean, ByVal CmpWiPAcc As String, ByVal CmpConsAccY As Boolean, ByVal CmpConsAcc As String, ByVal CmpBillAccY As Boolean, ByVal CmpBillAcc As String, ByVal CmpRevAccY As Boolean, ByVal CmpRevAcc As String, ByVal CmpEarnAccY As Boolean, ByVal CmpEarnAcc As String, ByVal CmpLoanAccY As Boolean, ByVal CmpLoanAcc As String, ByVal cmpFYStart As Global.System.Nullable(Of Date), ByVal cmpFYEnd As Global.System.Nullable(Of Date), ByVal cmpPeriod13Cutoff As Global.System.Nullable(Of Date), ByVal cmpPONoofInvCopy As String, ByVal cmpPOInvFormat As String, ByVal cmpStInvNo As String, ByVal cmpNoofInvCopy As Global.System.Nullable(Of Single), ByVal cmpSalTaxGlAcct As String, ByVal cmpRetainageGlAcct As String, ByVal CmpAP As String, ByVal CmpAPAcc As String, ByVal CmpNbrJobs As Boolean, ByVal Original_CmpNo As Global.System.Nullable(Of Integer), ByVal Original_CmpName As String, ByVal Original_CmpAdd1 As String, ByVal Original_CmpAdd2 As String, ByVal Original_CmpAdd3 As String, ByVal Original_CmpDBName As String, ByVal Original_CmpCity As String, ByVal Original_CmpSt As String, ByVal Original_CmpZip As String, ByVal Original_CmpPhon As String, ByVal Original_CmpFax As String, ByVal Original_CmpEMal As String, ByVal Original_cmpStateID As String, ByVal Original_CmpWeb As String, ByVal Original_CmpFedId As String, ByVal Original_CmpJC As String, ByVal Original_CmpResB As Boolean, ByVal Original_CmpDest As String, ByVal Original_CmpCopiesOfAPChk As Global.System.Nullable(Of Byte), ByVal Original_CmpPRPort As String, ByVal Original_cmpW2LF As Global.System.Nullable(Of Short), ByVal Original_CmpAPJnl As Boolean, ByVal Original_CmpJCJnl As Boolean, ByVal Original_CmpBS As String, ByVal Original_CmpBSL As String, ByVal Original_CmpCsh As String, ByVal Original_CmpCshL As String, ByVal Original_CmpPL As String, ByVal Original_CmpPLL As String, ByVal Original_CmpSlsL As String, ByVal Original_CmpCst As String, ByVal Original_CmpExp As String, ByVal Original_CmpDiscAcc As String, ByVal Original_CmpCompAcc As String, ByVal Original_CmpGenLiabilityAcc As String, ByVal Original_CmpRetnAcc As String, ByVal Original_CmpGLRetnAcc As String, ByVal Original_CmpProfitAcc As String, ByVal Original_CmpSerChAcc As String, ByVal Original_CmpIntErndAcc As String, ByVal Original_CmpWiPAccY As Boolean, ByVal Original_CmpWiPAcc As String, ByVal Original_CmpConsAccY As Boolean, ByVal Original_CmpConsAcc As String, ByVal Original_CmpBillAccY As Boolean, ByVal Original_CmpBillAcc As String, ByVal Original_CmpRevAccY As Boolean, ByVal Original_CmpRevAcc As String, ByVal Original_CmpEarnAccY As Boolean, ByVal Original_CmpEarnAcc As String, ByVal Original_CmpLoanAccY As Boolean, ByVal Original_CmpLoanAcc As String, ByVal Original_cmpFYStart As Global.System.Nullable(Of Date), ByVal Original_cmpFYEnd As Global.System.Nullable(Of Date), ByVal Original_cmpPeriod13Cutoff As Global.System.Nullable(Of Date), ByVal Original_cmpPONoofInvCopy As String, ByVal Original_cmpPOInvFormat As String, ByVal Original_cmpStInvNo As String, ByVal Original_cmpNoofInvCopy As Global.System.Nullable(Of Single), ByVal Original_cmpSalTaxGlAcct As String, ByVal Original_cmpRetainageGlAcct As String, ByVal Original_CmpAP As String, ByVal Original_CmpAPAcc As String, ByVal Original_CmpNbrJobs As Boolean) As Integer
            If (CmpNo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(CmpNo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CmpName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CmpName")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(CmpName,String)
            End If
            If (CmpAdd1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(CmpAdd1,String)
            End If
            If (CmpAdd2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(CmpAdd2,String)
            End If
            If (CmpAdd3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(CmpAdd3,String)
            End If
            If (CmpDBName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(CmpDBName,String)
            End If
            If (CmpCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(CmpCity,String)
            End If
            If (CmpSt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(CmpSt,String)
            End If
            If (CmpZip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(CmpZip,String)
            End If
            If (CmpPhon Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(CmpPhon,String)
            End If
            If (CmpFax Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CmpFax,String)
            End If
            If (CmpEMal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(CmpEMal,String)
            End If
            If (cmpStateID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(cmpStateID,String)
            End If
            If (CmpWeb Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(CmpWeb,String)
            End If
            If (CmpFedId Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(CmpFedId,String)
            End If
            If (CmpJC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(CmpJC,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(CmpResB,Boolean)
            If (CmpDest Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(CmpDest,String)
            End If
            If (CmpCopiesOfAPChk.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(CmpCopiesOfAPChk.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (CmpPRPort Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(CmpPRPort,String)
            End If
            If (cmpW2LF.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(cmpW2LF.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(CmpAPJnl,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(CmpJCJnl,Boolean)
            If (CmpBS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(CmpBS,String)
            End If
            If (CmpBSL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(CmpBSL,String)
            End If
            If (CmpCsh Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(CmpCsh,String)
            End If
            If (CmpCshL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(CmpCshL,String)
            End If
            If (CmpPL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(CmpPL,String)
            End If
            If (CmpPLL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(CmpPLL,String)
            End If
            If (CmpSlsL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(CmpSlsL,String)
            End If
            If (CmpCst Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(CmpCst,String)
            End If
            If (CmpExp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(CmpExp,String)
            End If
            If (CmpDiscAcc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(CmpDiscAcc,String)
            End If
            If (CmpCompAcc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(CmpCompAcc,String)
            End If
            If (CmpGenLiabilityAcc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(CmpGenLiabilityAcc,String)
            End If
            If (CmpRetnAcc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CmpRetnAcc")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(CmpRetnAcc,String)
            End If
            If (CmpGLRetnAcc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(CmpGLRetnAcc,String)
            End If
            If (CmpProfitAcc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(CmpProfitAcc,String)
            End If
            If (CmpSerChAcc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(CmpSerChAcc,String)
            End If
            If (CmpIntErndAcc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(CmpIntErndAcc,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(CmpWiPAccY,Boolean)
            If (CmpWiPAcc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(CmpWiPAcc,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(CmpConsAccY,Boolean)
            If (CmpConsAcc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(CmpConsAcc,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(CmpBillAccY,Boolean)
            If (CmpBillAcc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(CmpBillAcc,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(CmpRevAccY,Boolean)
            If (CmpRevAcc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(CmpRevAcc,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(CmpEarnAccY,Boolean)
            If (CmpEarnAcc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(CmpEarnAcc,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(CmpLoanAccY,Boolean)
            If (CmpLoanAcc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(CmpLoanAcc,String)
            End If
            If (cmpFYStart.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(cmpFYStart.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (cmpFYEnd.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(cmpFYEnd.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (cmpPeriod13Cutoff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(cmpPeriod13Cutoff.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (cmpPONoofInvCopy Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(cmpPONoofInvCopy,String)
            End If
            If (cmpPOInvFormat Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(cmpPOInvFormat,String)
            End If
            If (cmpStInvNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(cmpStInvNo,String)
            End If
            If (cmpNoofInvCopy.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(cmpNoofInvCopy.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (cmpSalTaxGlAcct Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(cmpSalTaxGlAcct,String)
            End If
            If (cmpRetainageGlAcct Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(cmpRetainageGlAcct,String)
            End If
            If (CmpAP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(CmpAP,String)
            End If
            If (CmpAPAcc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(CmpAPAcc,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(CmpNbrJobs,Boolean)
            If (Original_CmpNo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_CmpNo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Original_CmpName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CmpName")
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_CmpName,String)
            End If
            If (Original_CmpAdd1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_CmpAdd1,String)
            End If
            If (Original_CmpAdd2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_CmpAdd2,String)
            End If
            If (Original_CmpAdd3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_CmpAdd3,String)
            End If
            If (Original_CmpDBName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_CmpDBName,String)
            End If
            If (Original_CmpCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_CmpCity,String)
            End If
            If (Original_CmpSt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_CmpSt,String)
            End If
            If (Original_CmpZip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_CmpZip,String)
            End If
            If (Original_CmpPhon Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_CmpPhon,String)
            End If
            If (Original_CmpFax Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_CmpFax,String)
            End If
            If (Original_CmpEMal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_CmpEMal,String)
            End If
            If (Original_cmpStateID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_cmpStateID,String)
            End If
            If (Original_CmpWeb Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_CmpWeb,String)
            End If
            If (Original_CmpFedId Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_CmpFedId,String)
            End If
            If (Original_CmpJC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_CmpJC,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_CmpResB,Boolean)
            If (Original_CmpDest Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_CmpDest,String)
            End If
            If (Original_CmpCopiesOfAPChk.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_CmpCopiesOfAPChk.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_CmpPRPort Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_CmpPRPort,String)
            End If
            If (Original_cmpW2LF.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_cmpW2LF.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_CmpAPJnl,Boolean)
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_CmpJCJnl,Boolean)
            If (Original_CmpBS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_CmpBS,String)
            End If
            If (Original_CmpBSL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_CmpBSL,String)
            End If
            If (Original_CmpCsh Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_CmpCsh,String)
            End If
            If (Original_CmpCshL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_CmpCshL,String)
            End If
            If (Original_CmpPL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_CmpPL,String)
            End If
            If (Original_CmpPLL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_CmpPLL,String)
            End If
            If (Original_CmpSlsL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_CmpSlsL,String)
            End If
            If (Original_CmpCst Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_CmpCst,String)
            End If
            If (Original_CmpExp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_CmpExp,String)
            End If
            If (Original_CmpDiscAcc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_CmpDiscAcc,String)
            End If
            If (Original_CmpCompAcc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_CmpCompAcc,String)
            End If
            If (Original_CmpGenLiabilityAcc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_CmpGenLiabilityAcc,String)
            End If
            If (Original_CmpRetnAcc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CmpRetnAcc")
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_CmpRetnAcc,String)
            End If
            If (Original_CmpGLRetnAcc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_CmpGLRetnAcc,String)
            End If
            If (Original_CmpProfitAcc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_CmpProfitAcc,String)
            End If
            If (Original_CmpSerChAcc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_CmpSerChAcc,String)
            End If
            If (Original_CmpIntErndAcc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_CmpIntErndAcc,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_CmpWiPAccY,Boolean)
            If (Original_CmpWiPAcc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_CmpWiPAcc,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_CmpConsAccY,Boolean)
            If (Original_CmpConsAcc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_CmpConsAcc,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_CmpBillAccY,Boolean)
            If (Original_CmpBillAcc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_CmpBillAcc,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_CmpRevAccY,Boolean)
            If (Original_CmpRevAcc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_CmpRevAcc,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_CmpEarnAccY,Boolean)
            If (Original_CmpEarnAcc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_CmpEarnAcc,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_CmpLoanAccY,Boolean)
            If (Original_CmpLoanAcc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_CmpLoanAcc,String)
            End If
            If (Original_cmpFYStart.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_cmpFYStart.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            End If
            If (Original_cmpFYEnd.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_cmpFYEnd.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            End If
            If (Original_cmpPeriod13Cutoff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_cmpPeriod13Cutoff.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            End If
            If (Original_cmpPONoofInvCopy Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_cmpPONoofInvCopy,String)
            End If
            If (Original_cmpPOInvFormat Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_cmpPOInvFormat,String)
            End If
            If (Original_cmpStInvNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_cmpStInvNo,String)
            End If
            If (Original_cmpNoofInvCopy.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_cmpNoofInvCopy.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            End If
            If (Original_cmpSalTaxGlAcct Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_cmpSalTaxGlAcct,String)
            End If
            If (Original_cmpRetainageGlAcct Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_cmpRetainageGlAcct,String)
            End If
            If (Original_CmpAP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_CmpAP,String)
            End If
            If (Original_CmpAPAcc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_CmpAPAcc,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_CmpNbrJobs,Boolean)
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
