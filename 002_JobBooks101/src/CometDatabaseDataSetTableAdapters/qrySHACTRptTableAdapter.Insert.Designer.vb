Option Strict Off
Option Explicit On

Namespace CometDatabaseDataSetTableAdapters
    
    Partial Public Class qrySHACTRptTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal ActAcct As String, ByVal SchedActBegSum As Global.System.Nullable(Of Decimal), ByVal SchedMin As String, ByVal SchedMax As String, ByVal SchedActBaln01Sum As Global.System.Nullable(Of Decimal), ByVal SchedActBaln02Sum As Global.System.Nullable(Of Decimal), ByVal SchedActBaln03Sum As Global.System.Nullable(Of Decimal), ByVal SchedActBaln04Sum As Global.System.Nullable(Of Decimal), ByVal SchedActBaln05Sum As Global.System.Nullable(Of Decimal), ByVal SchedActBaln06Sum As Global.System.Nullable(Of Decimal), ByVal SchedActBaln07Sum As Global.System.Nullable(Of Decimal), ByVal SchedActBaln08Sum As Global.System.Nullable(Of Decimal), ByVal SchedActBaln09Sum As Global.System.Nullable(Of Decimal), ByVal SchedActBaln10Sum As Global.System.Nullable(Of Decimal), ByVal SchedActBaln11Sum As Global.System.Nullable(Of Decimal), ByVal SchedActBaln12Sum As Global.System.Nullable(Of Decimal), ByVal SchedActBaln13Sum As Global.System.Nullable(Of Decimal), ByVal SchedActBalnQtr1 As Global.System.Nullable(Of Decimal), ByVal SchedActBalnQtr2 As Global.System.Nullable(Of Decimal), ByVal SchedActBalnQtr3 As Global.System.Nullable(Of Decimal), ByVal SchedActBalnQtr4 As Global.System.Nullable(Of Decimal), ByVal SchedActBalnQtr5 As Global.System.Nullable(Of Decimal), ByVal SchedActBugt01Sum As Global.System.Nullable(Of Decimal), ByVal SchedActBugt02Sum As Global.System.Nullable(Of Decimal), ByVal SchedActBugt03Sum As Global.System.Nullable(Of Decimal), ByVal SchedActBugt04Sum As Global.System.Nullable(Of Decimal), ByVal SchedActBugt05Sum As Global.System.Nullable(Of Decimal), ByVal SchedActBugt06Sum As Global.System.Nullable(Of Decimal), ByVal SchedActBugt07Sum As Global.System.Nullable(Of Decimal), ByVal SchedActBugt08Sum As Global.System.Nullable(Of Decimal), ByVal SchedActBugt09Sum As Global.System.Nullable(Of Decimal), ByVal SchedActBugt10Sum As Global.System.Nullable(Of Decimal), ByVal SchedActBugt11Sum As Global.System.Nullable(Of Decimal), ByVal SchedActBugt12Sum As Global.System.Nullable(Of Decimal), ByVal SchedActBugt13Sum As Global.System.Nullable(Of Decimal), ByVal ShedActBugtQtr1 As Global.System.Nullable(Of Decimal), ByVal ShedActBugtQtr2 As Global.System.Nullable(Of Decimal), ByVal ShedActBugtQtr3 As Global.System.Nullable(Of Decimal), ByVal ShedActBugtQtr4 As Global.System.Nullable(Of Decimal), ByVal ShedActBugtQtr5 As Global.System.Nullable(Of Decimal), ByVal SchedActPrior01Sum As Global.System.Nullable(Of Decimal), ByVal SchedActPrior02Sum As Global.System.Nullable(Of Decimal), ByVal SchedActPrior03Sum As Global.System.Nullable(Of Decimal), ByVal SchedActPrior04Sum As Global.System.Nullable(Of Decimal), ByVal SchedActPrior05Sum As Global.System.Nullable(Of Decimal), ByVal SchedActPrior06Sum As Global.System.Nullable(Of Decimal), ByVal SchedActPrior07Sum As Global.System.Nullable(Of Decimal), ByVal SchedActPrior08Sum As Global.System.Nullable(Of Decimal), ByVal SchedActPrior09Sum As Global.System.Nullable(Of Decimal), ByVal SchedActPrior10Sum As Global.System.Nullable(Of Decimal), ByVal SchedActPrior11Sum As Global.System.Nullable(Of Decimal), ByVal SchedActPrior12Sum As Global.System.Nullable(Of Decimal), ByVal SchedActPrior13Sum As Global.System.Nullable(Of Decimal), ByVal ShedActPriorQtr1 As Global.System.Nullable(Of Decimal), ByVal ShedActPriorQtr2 As Global.System.Nullable(Of Decimal), ByVal ShedActPriorQtr3 As Global.System.Nullable(Of Decimal), ByVal ShedActPriorQtr4 As Global.System.Nullable(Of Decimal), ByVal ShedActPriorQtr5 As Global.System.Nullable(Of Decimal), ByVal UserFilter As String) As Integer
            If (ActAcct Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ActAcct,String)
            End If
            If (SchedActBegSum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(SchedActBegSum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (SchedMin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(SchedMin,String)
            End If
            If (SchedMax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(SchedMax,String)
            End If
            If (SchedActBaln01Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(SchedActBaln01Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (SchedActBaln02Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(SchedActBaln02Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (SchedActBaln03Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(SchedActBaln03Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (SchedActBaln04Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(SchedActBaln04Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (SchedActBaln05Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(SchedActBaln05Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (SchedActBaln06Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(SchedActBaln06Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (SchedActBaln07Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(SchedActBaln07Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (SchedActBaln08Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(SchedActBaln08Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (SchedActBaln09Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(SchedActBaln09Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (SchedActBaln10Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(SchedActBaln10Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (SchedActBaln11Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(SchedActBaln11Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (SchedActBaln12Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(SchedActBaln12Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (SchedActBaln13Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(SchedActBaln13Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (SchedActBalnQtr1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(SchedActBalnQtr1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (SchedActBalnQtr2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(SchedActBalnQtr2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (SchedActBalnQtr3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(SchedActBalnQtr3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (SchedActBalnQtr4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(SchedActBalnQtr4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (SchedActBalnQtr5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(SchedActBalnQtr5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (SchedActBugt01Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(SchedActBugt01Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (SchedActBugt02Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(SchedActBugt02Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (SchedActBugt03Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(SchedActBugt03Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (SchedActBugt04Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(SchedActBugt04Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (SchedActBugt05Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(SchedActBugt05Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (SchedActBugt06Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(SchedActBugt06Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (SchedActBugt07Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(SchedActBugt07Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (SchedActBugt08Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(SchedActBugt08Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (SchedActBugt09Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(SchedActBugt09Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (SchedActBugt10Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(SchedActBugt10Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (SchedActBugt11Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(SchedActBugt11Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (SchedActBugt12Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(SchedActBugt12Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (SchedActBugt13Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(SchedActBugt13Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (ShedActBugtQtr1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(ShedActBugtQtr1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (ShedActBugtQtr2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(ShedActBugtQtr2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (ShedActBugtQtr3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(ShedActBugtQtr3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (ShedActBugtQtr4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(ShedActBugtQtr4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (ShedActBugtQtr5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(ShedActBugtQtr5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (SchedActPrior01Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(SchedActPrior01Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (SchedActPrior02Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(SchedActPrior02Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (SchedActPrior03Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(SchedActPrior03Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (SchedActPrior04Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(SchedActPrior04Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (SchedActPrior05Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(SchedActPrior05Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (SchedActPrior06Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(SchedActPrior06Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (SchedActPrior07Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(SchedActPrior07Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (SchedActPrior08Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(SchedActPrior08Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (SchedActPrior09Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(SchedActPrior09Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (SchedActPrior10Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(SchedActPrior10Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (SchedActPrior11Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(SchedActPrior11Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (SchedActPrior12Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(SchedActPrior12Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (SchedActPrior13Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(SchedActPrior13Sum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (ShedActPriorQtr1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(ShedActPriorQtr1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (ShedActPriorQtr2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(ShedActPriorQtr2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (ShedActPriorQtr3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(ShedActPriorQtr3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (ShedActPriorQtr4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(ShedActPriorQtr4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (ShedActPriorQtr5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(ShedActPriorQtr5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (UserFilter Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(UserFilter,String)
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
