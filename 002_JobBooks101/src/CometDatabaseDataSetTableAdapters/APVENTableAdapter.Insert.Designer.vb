Option Strict Off
Option Explicit On

Namespace CometDatabaseDataSetTableAdapters
    
    Partial Public Class APVENTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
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
                    ByVal VenTerm As Global.System.Nullable(Of Byte),  _
                    ByVal VenGlNo As String,  _
                    ByVal VenLRat As Global.System.Nullable(Of Double),  _
                    ByVal VenGlCo As String,  _
                    ByVal VenPNo As String,  _
                    ByVal VenWhold As Boolean,  _
                    ByVal VenCompIns As String,  _
                    ByVal VenClass As Global.System.Nullable(Of Byte),  _
                    ByVal VenPoNo As String,  _
                    ByVal VenInsCo As String,  _
                    ByVal VenEfd As Global.System.Nullable(Of Date),  _
                    ByVal VenExp As Global.System.Nullable(Of Date),  _
                    ByVal VenFd As Global.System.Nullable(Of Date),  _
                    ByVal VenXD As Global.System.Nullable(Of Date),  _
                    ByVal VenP1099 As Boolean,  _
                    ByVal _VenRet_ As Global.System.Nullable(Of Double),  _
                    ByVal VenFNum As String,  _
                    ByVal VenFNam As String,  _
                    ByVal VenComt As String,  _
                    ByVal VenLabMTD As Global.System.Nullable(Of Decimal),  _
                    ByVal VenWithMTD As Global.System.Nullable(Of Decimal),  _
                    ByVal VenWithYTD As Global.System.Nullable(Of Decimal),  _
                    ByVal VenLabYTD As Global.System.Nullable(Of Decimal),  _
                    ByVal VenPurYTD As Global.System.Nullable(Of Decimal),  _
                    ByVal VenShipVia As String,  _
                    ByVal VenShipIns As String,  _
                    ByVal VenTaxRate As Global.System.Nullable(Of Double),  _
                    ByVal VenReqPrnPO As Boolean,  _
                    ByVal VenReqLineWav As Boolean,  _
                    ByVal VenIntComt As String,  _
                    ByVal VenPOComt As String,  _
                    ByVal VenNextel As String,  _
                    ByVal VenMemo2 As String,  _
                    ByVal VenGLWHold As Boolean,  _
                    ByVal VenGLWithMTD As Global.System.Nullable(Of Decimal),  _
                    ByVal VenGLWithYTD As Global.System.Nullable(Of Decimal),  _
                    ByVal VenGLLabMTD As Global.System.Nullable(Of Decimal),  _
                    ByVal VenGLLabYTD As Global.System.Nullable(Of Decimal),  _
                    ByVal VenAPRetainage As Boolean,  _
                    ByVal VenAPRetnPcnt As Global.System.Nullable(Of Single)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(VenSelect,Boolean)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(VenNo,Short)
            If (VenName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(VenName,String)
            End If
            If (VenAdd1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(VenAdd1,String)
            End If
            If (VenAdd2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(VenAdd2,String)
            End If
            If (VenAdd3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(VenAdd3,String)
            End If
            If (VenCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(VenCity,String)
            End If
            If (VenSt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(VenSt,String)
            End If
            If (VenZip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(VenZip,String)
            End If
            If (VenType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(VenType,String)
            End If
            If (VenCont1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(VenCont1,String)
            End If
            If (VenPhNo1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(VenPhNo1,String)
            End If
            If (VenCont2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(VenCont2,String)
            End If
            If (VenPhNo2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(VenPhNo2,String)
            End If
            If (VenSoc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(VenSoc,String)
            End If
            If (VenFax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(VenFax,String)
            End If
            If (VenPagr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(VenPagr,String)
            End If
            If (VenMobl Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(VenMobl,String)
            End If
            If (VenEMal Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(VenEMal,String)
            End If
            If (VenWeb Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(VenWeb,String)
            End If
            If (VenTerm.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(VenTerm.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (VenGlNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(VenGlNo,String)
            End If
            If (VenLRat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(VenLRat.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (VenGlCo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(VenGlCo,String)
            End If
            If (VenPNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(VenPNo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(VenWhold,Boolean)
            If (VenCompIns Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(VenCompIns,String)
            End If
            If (VenClass.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(VenClass.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (VenPoNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(VenPoNo,String)
            End If
            If (VenInsCo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(VenInsCo,String)
            End If
            If (VenEfd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(VenEfd.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (VenExp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(VenExp.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (VenFd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(VenFd.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (VenXD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(VenXD.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(VenP1099,Boolean)
            If (_VenRet_.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(_VenRet_.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (VenFNum Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(VenFNum,String)
            End If
            If (VenFNam Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(VenFNam,String)
            End If
            If (VenComt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(VenComt,String)
            End If
            If (VenLabMTD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(VenLabMTD.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (VenWithMTD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(VenWithMTD.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (VenWithYTD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(VenWithYTD.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (VenLabYTD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(VenLabYTD.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (VenPurYTD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(VenPurYTD.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (VenShipVia Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(VenShipVia,String)
            End If
            If (VenShipIns Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(VenShipIns,String)
            End If
            If (VenTaxRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(VenTaxRate.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(VenReqPrnPO,Boolean)
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(VenReqLineWav,Boolean)
            If (VenIntComt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(VenIntComt,String)
            End If
            If (VenPOComt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(VenPOComt,String)
            End If
            If (VenNextel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(VenNextel,String)
            End If
            If (VenMemo2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(VenMemo2,String)
            End If
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(VenGLWHold,Boolean)
            If (VenGLWithMTD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(VenGLWithMTD.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (VenGLWithYTD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(VenGLWithYTD.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (VenGLLabMTD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(VenGLLabMTD.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (VenGLLabYTD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(VenGLLabYTD.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(VenAPRetainage,Boolean)
            If (VenAPRetnPcnt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(VenAPRetnPcnt.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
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
