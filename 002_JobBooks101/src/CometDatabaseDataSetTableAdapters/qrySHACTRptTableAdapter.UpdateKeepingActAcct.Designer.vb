Namespace CometDatabaseDataSetTableAdapters
    
    Partial Public Class qrySHACTRptTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update( _
                    ByVal SchedActBegSum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedMin As String,  _
                    ByVal SchedMax As String,  _
                    ByVal SchedActBaln01Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBaln02Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBaln03Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBaln04Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBaln05Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBaln06Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBaln07Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBaln08Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBaln09Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBaln10Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBaln11Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBaln12Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBaln13Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBalnQtr1 As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBalnQtr2 As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBalnQtr3 As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBalnQtr4 As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBalnQtr5 As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBugt01Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBugt02Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBugt03Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBugt04Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBugt05Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBugt06Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBugt07Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBugt08Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBugt09Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBugt10Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBugt11Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBugt12Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActBugt13Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal ShedActBugtQtr1 As Global.System.Nullable(Of Decimal),  _
                    ByVal ShedActBugtQtr2 As Global.System.Nullable(Of Decimal),  _
                    ByVal ShedActBugtQtr3 As Global.System.Nullable(Of Decimal),  _
                    ByVal ShedActBugtQtr4 As Global.System.Nullable(Of Decimal),  _
                    ByVal ShedActBugtQtr5 As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActPrior01Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActPrior02Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActPrior03Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActPrior04Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActPrior05Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActPrior06Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActPrior07Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActPrior08Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActPrior09Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActPrior10Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActPrior11Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActPrior12Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal SchedActPrior13Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal ShedActPriorQtr1 As Global.System.Nullable(Of Decimal),  _
                    ByVal ShedActPriorQtr2 As Global.System.Nullable(Of Decimal),  _
                    ByVal ShedActPriorQtr3 As Global.System.Nullable(Of Decimal),  _
                    ByVal ShedActPriorQtr4 As Global.System.Nullable(Of Decimal),  _
                    ByVal ShedActPriorQtr5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ActAcct As String,  _
                    ByVal Original_SchedActBegSum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedMin As String,  _
                    ByVal Original_SchedMax As String,  _
                    ByVal Original_SchedActBaln01Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBaln02Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBaln03Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBaln04Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBaln05Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBaln06Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBaln07Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBaln08Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBaln09Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBaln10Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBaln11Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBaln12Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBaln13Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBalnQtr1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBalnQtr2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBalnQtr3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBalnQtr4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBalnQtr5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBugt01Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBugt02Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBugt03Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBugt04Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBugt05Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBugt06Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBugt07Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBugt08Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBugt09Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBugt10Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBugt11Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBugt12Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActBugt13Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ShedActBugtQtr1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ShedActBugtQtr2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ShedActBugtQtr3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ShedActBugtQtr4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ShedActBugtQtr5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActPrior01Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActPrior02Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActPrior03Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActPrior04Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActPrior05Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActPrior06Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActPrior07Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActPrior08Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActPrior09Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActPrior10Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActPrior11Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActPrior12Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SchedActPrior13Sum As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ShedActPriorQtr1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ShedActPriorQtr2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ShedActPriorQtr3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ShedActPriorQtr4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ShedActPriorQtr5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_UserFilter As String) As Integer
            Return Me.Update(Original_ActAcct, SchedActBegSum, SchedMin, SchedMax, SchedActBaln01Sum, SchedActBaln02Sum, SchedActBaln03Sum, SchedActBaln04Sum, SchedActBaln05Sum, SchedActBaln06Sum, SchedActBaln07Sum, SchedActBaln08Sum, SchedActBaln09Sum, SchedActBaln10Sum, SchedActBaln11Sum, SchedActBaln12Sum, SchedActBaln13Sum, SchedActBalnQtr1, SchedActBalnQtr2, SchedActBalnQtr3, SchedActBalnQtr4, SchedActBalnQtr5, SchedActBugt01Sum, SchedActBugt02Sum, SchedActBugt03Sum, SchedActBugt04Sum, SchedActBugt05Sum, SchedActBugt06Sum, SchedActBugt07Sum, SchedActBugt08Sum, SchedActBugt09Sum, SchedActBugt10Sum, SchedActBugt11Sum, SchedActBugt12Sum, SchedActBugt13Sum, ShedActBugtQtr1, ShedActBugtQtr2, ShedActBugtQtr3, ShedActBugtQtr4, ShedActBugtQtr5, SchedActPrior01Sum, SchedActPrior02Sum, SchedActPrior03Sum, SchedActPrior04Sum, SchedActPrior05Sum, SchedActPrior06Sum, SchedActPrior07Sum, SchedActPrior08Sum, SchedActPrior09Sum, SchedActPrior10Sum, SchedActPrior11Sum, SchedActPrior12Sum, SchedActPrior13Sum, ShedActPriorQtr1, ShedActPriorQtr2, ShedActPriorQtr3, ShedActPriorQtr4, ShedActPriorQtr5, Original_UserFilter, Original_ActAcct, Original_SchedActBegSum, Original_SchedMin, Original_SchedMax, Original_SchedActBaln01Sum, Original_SchedActBaln02Sum, Original_SchedActBaln03Sum, Original_SchedActBaln04Sum, Original_SchedActBaln05Sum, Original_SchedActBaln06Sum, Original_SchedActBaln07Sum, Original_SchedActBaln08Sum, Original_SchedActBaln09Sum, Original_SchedActBaln10Sum, Original_SchedActBaln11Sum, Original_SchedActBaln12Sum, Original_SchedActBaln13Sum, Original_SchedActBalnQtr1, Original_SchedActBalnQtr2, Original_SchedActBalnQtr3, Original_SchedActBalnQtr4, Original_SchedActBalnQtr5, Original_SchedActBugt01Sum, Original_SchedActBugt02Sum, Original_SchedActBugt03Sum, Original_SchedActBugt04Sum, Original_SchedActBugt05Sum, Original_SchedActBugt06Sum, Original_SchedActBugt07Sum, Original_SchedActBugt08Sum, Original_SchedActBugt09Sum, Original_SchedActBugt10Sum, Original_SchedActBugt11Sum, Original_SchedActBugt12Sum, Original_SchedActBugt13Sum, Original_ShedActBugtQtr1, Original_ShedActBugtQtr2, Original_ShedActBugtQtr3, Original_ShedActBugtQtr4, Original_ShedActBugtQtr5, Original_SchedActPrior01Sum, Original_SchedActPrior02Sum, Original_SchedActPrior03Sum, Original_SchedActPrior04Sum, Original_SchedActPrior05Sum, Original_SchedActPrior06Sum, Original_SchedActPrior07Sum, Original_SchedActPrior08Sum, Original_SchedActPrior09Sum, Original_SchedActPrior10Sum, Original_SchedActPrior11Sum, Original_SchedActPrior12Sum, Original_SchedActPrior13Sum, Original_ShedActPriorQtr1, Original_ShedActPriorQtr2, Original_ShedActPriorQtr3, Original_ShedActPriorQtr4, Original_ShedActPriorQtr5, Original_UserFilter)
        End Function
    End Class
    
End Namespace
