Namespace CometDatabaseDataSetTableAdapters
    
    Partial Public Class APVENTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal VenSelect As Boolean,  _
                    ByVal VenNo As Short,  _
                    ByVal VenName As String,  _
                    ByVal VenAdd1 As String,  _
                    ByVal VenAdd2 As String,  _
                    ByVal VenAdd3 As String,  _
                    ByVal VenCity As String,  _
                    ByVal VenSt As String,  _
                    ByVal VenZip As String,  _
                    ByVal VenType As String,  _
                    ByVal VenCont1 As String,  _
                    ByVal VenPhNo1 As String,  _
                    ByVal VenCont2 As String,  _
                    ByVal VenPhNo2 As String,  _
                    ByVal VenSoc As String,  _
                    ByVal VenFax As String,  _
                    ByVal VenPagr As String,  _
                    ByVal VenMobl As String,  _
                    ByVal VenEMal As String,  _
                    ByVal VenWeb As String,  _
                    ByVal VenTerm As System.Nullable(Of Byte),  _
                    ByVal VenGlNo As String,  _
                    ByVal VenLRat As System.Nullable(Of Double),  _
                    ByVal VenGlCo As String,  _
                    ByVal VenPNo As String,  _
                    ByVal VenWhold As Boolean,  _
                    ByVal VenCompIns As String,  _
                    ByVal VenClass As System.Nullable(Of Byte),  _
                    ByVal VenPoNo As String,  _
                    ByVal VenInsCo As String,  _
                    ByVal VenEfd As System.Nullable(Of Date),  _
                    ByVal VenExp As System.Nullable(Of Date),  _
                    ByVal VenFd As System.Nullable(Of Date),  _
                    ByVal VenXD As System.Nullable(Of Date),  _
                    ByVal VenP1099 As Boolean,  _
                    ByVal _VenRet_ As System.Nullable(Of Double),  _
                    ByVal VenFNum As String,  _
                    ByVal VenFNam As String,  _
                    ByVal VenComt As String,  _
                    ByVal VenLabMTD As System.Nullable(Of Decimal),  _
                    ByVal VenWithMTD As System.Nullable(Of Decimal),  _
                    ByVal VenWithYTD As System.Nullable(Of Decimal),  _
                    ByVal VenLabYTD As System.Nullable(Of Decimal),  _
                    ByVal VenPurYTD As System.Nullable(Of Decimal),  _
                    ByVal VenShipVia As String,  _
                    ByVal VenShipIns As String,  _
                    ByVal VenTaxRate As System.Nullable(Of Double),  _
                    ByVal VenReqPrnPO As Boolean,  _
                    ByVal VenReqLineWav As Boolean,  _
                    ByVal VenIntComt As String,  _
                    ByVal VenPOComt As String,  _
                    ByVal VenNextel As String,  _
                    ByVal VenMemo2 As String,  _
                    ByVal VenGLWHold As Boolean,  _
                    ByVal VenGLWithMTD As System.Nullable(Of Decimal),  _
                    ByVal VenGLWithYTD As System.Nullable(Of Decimal),  _
                    ByVal VenGLLabMTD As System.Nullable(Of Decimal),  _
                    ByVal VenGLLabYTD As System.Nullable(Of Decimal),  _
                    ByVal VenAPRetainage As Boolean,  _
                    ByVal VenAPRetnPcnt As System.Nullable(Of Single),  _
                    ByVal Original_VenSelect As Boolean,  _
                    ByVal Original_VenNo As Short,  _
                    ByVal Original_VenName As String,  _
                    ByVal Original_VenAdd1 As String,  _
                    ByVal Original_VenAdd2 As String,  _
                    ByVal Original_VenAdd3 As String,  _
                    ByVal Original_VenCity As String,  _
                    ByVal Original_VenSt As String,  _
                    ByVal Original_VenZip As String,  _
                    ByVal Original_VenType As String,  _
                    ByVal Original_VenCont1 As String,  _
                    ByVal Original_VenPhNo1 As String,  _
                    ByVal Original_VenCont2 As String,  _
                    ByVal Original_VenPhNo2 As String,  _
                    ByVal Original_VenSoc As String,  _
                    ByVal Original_VenFax As String,  _
                    ByVal Original_VenPagr As String,  _
                    ByVal Original_VenMobl As String,  _
                    ByVal Original_VenEMal As String,  _
                    ByVal Original_VenWeb As String,  _
                    ByVal Original_VenTerm As System.Nullable(Of Byte),  _
                    ByVal Original_VenGlNo As String,  _
                    ByVal Original_VenLRat As System.Nullable(Of Double),  _
                    ByVal Original_VenGlCo As String,  _
                    ByVal Original_VenPNo As String,  _
                    ByVal Original_VenWhold As Boolean,  _
                    ByVal Original_VenCompIns As String,  _
                    ByVal Original_VenClass As System.Nullable(Of Byte),  _
                    ByVal Original_VenPoNo As String,  _
                    ByVal Original_VenInsCo As String,  _
                    ByVal Original_VenEfd As System.Nullable(Of Date),  _
                    ByVal Original_VenExp As System.Nullable(Of Date),  _
                    ByVal Original_VenFd As System.Nullable(Of Date),  _
                    ByVal Original_VenXD As System.Nullable(Of Date),  _
                    ByVal Original_VenP1099 As Boolean,  _
                    ByVal _Original_VenRet_ As System.Nullable(Of Double),  _
                    ByVal Original_VenFNum As String,  _
                    ByVal Original_VenFNam As String,  _
                    ByVal Original_VenLabMTD As System.Nullable(Of Decimal),  _
                    ByVal Original_VenWithMTD As System.Nullable(Of Decimal),  _
                    ByVal Original_VenWithYTD As System.Nullable(Of Decimal),  _
                    ByVal Original_VenLabYTD As System.Nullable(Of Decimal),  _
                    ByVal Original_VenPurYTD As System.Nullable(Of Decimal),  _
                    ByVal Original_VenShipVia As String,  _
                    ByVal Original_VenShipIns As String,  _
                    ByVal Original_VenTaxRate As System.Nullable(Of Double),  _
                    ByVal Original_VenReqPrnPO As Boolean,  _
                    ByVal Original_VenReqLineWav As Boolean,  _
                    ByVal Original_VenNextel As String,  _
                    ByVal Original_VenMemo2 As String,  _
                    ByVal Original_VenGLWHold As Boolean,  _
                    ByVal Original_VenGLWithMTD As System.Nullable(Of Decimal),  _
                    ByVal Original_VenGLWithYTD As System.Nullable(Of Decimal),  _
                    ByVal Original_VenGLLabMTD As System.Nullable(Of Decimal),  _
                    ByVal Original_VenGLLabYTD As System.Nullable(Of Decimal),  _
                    ByVal Original_VenAPRetainage As Boolean,  _
                    ByVal Original_VenAPRetnPcnt As System.Nullable(Of Single)) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(VenSelect,Boolean)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(VenNo,Short)
            If (VenName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(VenName,String)
            End If
            If (VenAdd1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(VenAdd1,String)
            End If
            If (VenAdd2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(VenAdd2,String)
            End If
            If (VenAdd3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(VenAdd3,String)
            End If
            If (VenCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(VenCity,String)
            End If
            If (VenSt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(VenSt,String)
            End If
            If (VenZip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(VenZip,String)
            End If
            If (VenType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(VenType,String)
            End If
            If (VenCont1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(VenCont1,String)
            End If
            If (VenPhNo1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(VenPhNo1,String)
            End If
            If (VenCont2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(VenCont2,String)
            End If
            If (VenPhNo2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(VenPhNo2,String)
            End If
            If (VenSoc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(VenSoc,String)
            End If
            If (VenFax Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(VenFax,String)
            End If
            If (VenPagr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(VenPagr,String)
            End If
            If (VenMobl Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(VenMobl,String)
            End If
            If (VenEMal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(VenEMal,String)
            End If
            If (VenWeb Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(VenWeb,String)
            End If
            If (VenTerm.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(VenTerm.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (VenGlNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(VenGlNo,String)
            End If
            If (VenLRat.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(VenLRat.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (VenGlCo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(VenGlCo,String)
            End If
            If (VenPNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(VenPNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(VenWhold,Boolean)
            If (VenCompIns Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(VenCompIns,String)
            End If
            If (VenClass.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(VenClass.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (VenPoNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(VenPoNo,String)
            End If
            If (VenInsCo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(VenInsCo,String)
            End If
            If (VenEfd.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(VenEfd.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (VenExp.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(VenExp.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (VenFd.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(VenFd.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (VenXD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(VenXD.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(VenP1099,Boolean)
            If (_VenRet_.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(_VenRet_.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (VenFNum Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(VenFNum,String)
            End If
            If (VenFNam Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(VenFNam,String)
            End If
            If (VenComt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(VenComt,String)
            End If
            If (VenLabMTD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(VenLabMTD.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (VenWithMTD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(VenWithMTD.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (VenWithYTD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(VenWithYTD.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (VenLabYTD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(VenLabYTD.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (VenPurYTD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(VenPurYTD.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (VenShipVia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(VenShipVia,String)
            End If
            If (VenShipIns Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(VenShipIns,String)
            End If
            If (VenTaxRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(VenTaxRate.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(VenReqPrnPO,Boolean)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(VenReqLineWav,Boolean)
            If (VenIntComt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(VenIntComt,String)
            End If
            If (VenPOComt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(VenPOComt,String)
            End If
            If (VenNextel Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(VenNextel,String)
            End If
            If (VenMemo2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(VenMemo2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(VenGLWHold,Boolean)
            If (VenGLWithMTD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(VenGLWithMTD.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (VenGLWithYTD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(VenGLWithYTD.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (VenGLLabMTD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(VenGLLabMTD.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (VenGLLabYTD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(VenGLLabYTD.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(VenAPRetainage,Boolean)
            If (VenAPRetnPcnt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(VenAPRetnPcnt.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_VenSelect,Boolean)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_VenNo,Short)
            If (Original_VenName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_VenName,String)
            End If
            If (Original_VenAdd1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_VenAdd1,String)
            End If
            If (Original_VenAdd2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_VenAdd2,String)
            End If
            If (Original_VenAdd3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_VenAdd3,String)
            End If
            If (Original_VenCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_VenCity,String)
            End If
            If (Original_VenSt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_VenSt,String)
            End If
            If (Original_VenZip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_VenZip,String)
            End If
            If (Original_VenType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_VenType,String)
            End If
            If (Original_VenCont1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_VenCont1,String)
            End If
            If (Original_VenPhNo1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_VenPhNo1,String)
            End If
            If (Original_VenCont2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_VenCont2,String)
            End If
            If (Original_VenPhNo2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_VenPhNo2,String)
            End If
            If (Original_VenSoc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_VenSoc,String)
            End If
            If (Original_VenFax Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_VenFax,String)
            End If
            If (Original_VenPagr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_VenPagr,String)
            End If
            If (Original_VenMobl Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_VenMobl,String)
            End If
            If (Original_VenEMal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_VenEMal,String)
            End If
            If (Original_VenWeb Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_VenWeb,String)
            End If
            If (Original_VenTerm.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_VenTerm.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_VenGlNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_VenGlNo,String)
            End If
            If (Original_VenLRat.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_VenLRat.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_VenGlCo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_VenGlCo,String)
            End If
            If (Original_VenPNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_VenPNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_VenWhold,Boolean)
            If (Original_VenCompIns Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_VenCompIns,String)
            End If
            If (Original_VenClass.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_VenClass.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_VenPoNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_VenPoNo,String)
            End If
            If (Original_VenInsCo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_VenInsCo,String)
            End If
            If (Original_VenEfd.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_VenEfd.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_VenExp.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_VenExp.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_VenFd.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_VenFd.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_VenXD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_VenXD.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_VenP1099,Boolean)
            If (_Original_VenRet_.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(_Original_VenRet_.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_VenFNum Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_VenFNum,String)
            End If
            If (Original_VenFNam Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_VenFNam,String)
            End If
            If (Original_VenLabMTD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_VenLabMTD.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (Original_VenWithMTD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_VenWithMTD.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_VenWithYTD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_VenWithYTD.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (Original_VenLabYTD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_VenLabYTD.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_VenPurYTD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_VenPurYTD.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_VenShipVia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_VenShipVia,String)
            End If
            If (Original_VenShipIns Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_VenShipIns,String)
            End If
            If (Original_VenTaxRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_VenTaxRate.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_VenReqPrnPO,Boolean)
            Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_VenReqLineWav,Boolean)
            If (Original_VenNextel Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_VenNextel,String)
            End If
            If (Original_VenMemo2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_VenMemo2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_VenGLWHold,Boolean)
            If (Original_VenGLWithMTD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_VenGLWithMTD.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (Original_VenGLWithYTD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_VenGLWithYTD.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (Original_VenGLLabMTD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_VenGLLabMTD.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (Original_VenGLLabYTD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_VenGLLabYTD.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_VenAPRetainage,Boolean)
            If (Original_VenAPRetnPcnt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_VenAPRetnPcnt.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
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
