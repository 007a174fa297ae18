Option Strict Off
Option Explicit On

Namespace MainDataSetTableAdapters
    
    Partial Public Class SHCMPTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( ByVal CmpNo As Global.System.Nullable(Of Integer),  _
                    ByVal CmpName As String,  _
                    ByVal CmpAdd1 As String,  _
                    ByVal CmpAdd2 As String,  _
                    ByVal CmpAdd3 As String,  _
                    ByVal CmpDBName As String,  _
                    ByVal CmpCity As String,  _
                    ByVal CmpSt As String,  _
                    ByVal CmpZip As String,  _
                    ByVal CmpPhon As String,  _
                    ByVal CmpFax As String,  _
                    ByVal CmpEMal As String,  _
                    ByVal cmpStateID As String,  _
                    ByVal CmpWeb As String,  _
                    ByVal CmpFedId As String,  _
                    ByVal CmpJC As String,  _
                    ByVal CmpResB As Boolean,  _
                    ByVal CmpDest As String,  _
                    ByVal CmpCopiesOfAPChk As Global.System.Nullable(Of Byte),  _
                    ByVal CmpPRPort As String,  _
                    ByVal cmpW2LF As Global.System.Nullable(Of Short),  _
                    ByVal CmpAPJnl As Boolean,  _
                    ByVal CmpJCJnl As Boolean,  _
                    ByVal CmpBS As String,  _
                    ByVal CmpBSL As String,  _
                    ByVal CmpCsh As String,  _
                    ByVal CmpCshL As String,  _
                    ByVal CmpPL As String,  _
                    ByVal CmpPLL As String,  _
                    ByVal CmpSlsL As String,  _
                    ByVal CmpCst As String,  _
                    ByVal CmpExp As String,  _
                    ByVal CmpDiscAcc As String,  _
                    ByVal CmpCompAcc As String,  _
                    ByVal CmpGenLiabilityAcc As String,  _
                    ByVal CmpRetnAcc As String,  _
                    ByVal CmpGLRetnAcc As String,  _
                    ByVal CmpProfitAcc As String,  _
                    ByVal CmpSerChAcc As String,  _
                    ByVal CmpIntErndAcc As String,  _
                    ByVal CmpWiPAccY As Boolean,  _
                    ByVal CmpWiPAcc As String,  _
                    ByVal CmpConsAccY As Boolean,  _
                    ByVal CmpConsAcc As String,  _
                    ByVal CmpBillAccY As Boolean,  _
                    ByVal CmpBillAcc As String,  _
                    ByVal CmpRevAccY As Boolean,  _
                    ByVal CmpRevAcc As String,  _
                    ByVal CmpEarnAccY As Boolean,  _
                    ByVal CmpEarnAcc As String,  _
                    ByVal CmpLoanAccY As Boolean,  _
                    ByVal CmpLoanAcc As String,  _
                    ByVal cmpFYStart As Global.System.Nullable(Of Date),  _
                    ByVal cmpFYEnd As Global.System.Nullable(Of Date),  _
                    ByVal cmpPeriod13Cutoff As Global.System.Nullable(Of Date),  _
                    ByVal cmpPONoofInvCopy As String,  _
                    ByVal cmpPOInvFormat As String,  _
                    ByVal cmpStInvNo As String,  _
                    ByVal cmpNoofInvCopy As Global.System.Nullable(Of Decimal),  _
                    ByVal cmpSalTaxGlAcct As String,  _
                    ByVal cmpRetainageGlAcct As String,  _
                    ByVal CmpAP As String,  _
                    ByVal CmpAPAcc As String) As Integer
            If (CmpNo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(CmpNo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CmpName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CmpName")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(CmpName,String)
            End If
            If (CmpAdd1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(CmpAdd1,String)
            End If
            If (CmpAdd2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(CmpAdd2,String)
            End If
            If (CmpAdd3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(CmpAdd3,String)
            End If
            If (CmpDBName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(CmpDBName,String)
            End If
            If (CmpCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(CmpCity,String)
            End If
            If (CmpSt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(CmpSt,String)
            End If
            If (CmpZip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(CmpZip,String)
            End If
            If (CmpPhon Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(CmpPhon,String)
            End If
            If (CmpFax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(CmpFax,String)
            End If
            If (CmpEMal Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(CmpEMal,String)
            End If
            If (cmpStateID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(cmpStateID,String)
            End If
            If (CmpWeb Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(CmpWeb,String)
            End If
            If (CmpFedId Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(CmpFedId,String)
            End If
            If (CmpJC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(CmpJC,String)
            End If
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(CmpResB,Boolean)
            If (CmpDest Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(CmpDest,String)
            End If
            If (CmpCopiesOfAPChk.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(CmpCopiesOfAPChk.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (CmpPRPort Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(CmpPRPort,String)
            End If
            If (cmpW2LF.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(cmpW2LF.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(CmpAPJnl,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(CmpJCJnl,Boolean)
            If (CmpBS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(CmpBS,String)
            End If
            If (CmpBSL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(CmpBSL,String)
            End If
            If (CmpCsh Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(CmpCsh,String)
            End If
            If (CmpCshL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(CmpCshL,String)
            End If
            If (CmpPL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(CmpPL,String)
            End If
            If (CmpPLL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(CmpPLL,String)
            End If
            If (CmpSlsL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(CmpSlsL,String)
            End If
            If (CmpCst Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(CmpCst,String)
            End If
            If (CmpExp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(CmpExp,String)
            End If
            If (CmpDiscAcc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(CmpDiscAcc,String)
            End If
            If (CmpCompAcc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(CmpCompAcc,String)
            End If
            If (CmpGenLiabilityAcc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(CmpGenLiabilityAcc,String)
            End If
            If (CmpRetnAcc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(CmpRetnAcc,String)
            End If
            If (CmpGLRetnAcc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(CmpGLRetnAcc,String)
            End If
            If (CmpProfitAcc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(CmpProfitAcc,String)
            End If
            If (CmpSerChAcc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(CmpSerChAcc,String)
            End If
            If (CmpIntErndAcc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(CmpIntErndAcc,String)
            End If
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(CmpWiPAccY,Boolean)
            If (CmpWiPAcc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(CmpWiPAcc,String)
            End If
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(CmpConsAccY,Boolean)
            If (CmpConsAcc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(CmpConsAcc,String)
            End If
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(CmpBillAccY,Boolean)
            If (CmpBillAcc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(CmpBillAcc,String)
            End If
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(CmpRevAccY,Boolean)
            If (CmpRevAcc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(CmpRevAcc,String)
            End If
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(CmpEarnAccY,Boolean)
            If (CmpEarnAcc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(CmpEarnAcc,String)
            End If
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(CmpLoanAccY,Boolean)
            If (CmpLoanAcc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(CmpLoanAcc,String)
            End If
            If (cmpFYStart.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(cmpFYStart.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (cmpFYEnd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(cmpFYEnd.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (cmpPeriod13Cutoff.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(cmpPeriod13Cutoff.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (cmpPONoofInvCopy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(cmpPONoofInvCopy,String)
            End If
            If (cmpPOInvFormat Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(cmpPOInvFormat,String)
            End If
            If (cmpStInvNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(cmpStInvNo,String)
            End If
            If (cmpNoofInvCopy.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(cmpNoofInvCopy.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (cmpSalTaxGlAcct Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(cmpSalTaxGlAcct,String)
            End If
            If (cmpRetainageGlAcct Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(cmpRetainageGlAcct,String)
            End If
            If (CmpAP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(CmpAP,String)
            End If
            If (CmpAPAcc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(CmpAPAcc,String)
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
