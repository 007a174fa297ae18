Option Strict Off
Option Explicit On

Namespace CometDatabaseDataSetTableAdapters
    
    Partial Public Class qrySHACTRptTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.CometDatabaseConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     ActAcct, SchedActBegSum, SchedMin, SchedMax, SchedActBaln01Sum, Sched"& _ 
                "ActBaln02Sum, SchedActBaln03Sum, SchedActBaln04Sum, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SchedActBaln05Sum, SchedActBaln06Sum, Sche"& _ 
                "dActBaln07Sum, SchedActBaln08Sum, SchedActBaln09Sum, SchedActBaln10Sum, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SchedActBa"& _ 
                "ln11Sum, SchedActBaln12Sum, SchedActBaln13Sum, SchedActBalnQtr1, SchedActBalnQtr2"& _ 
                ", SchedActBalnQtr3, SchedActBalnQtr4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SchedActBalnQtr5, SchedActBugt01Sum, SchedActBugt02S"& _ 
                "um, SchedActBugt03Sum, SchedActBugt04Sum, SchedActBugt05Sum, SchedActBugt06Sum, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Sched"& _ 
                "ActBugt07Sum, SchedActBugt08Sum, SchedActBugt09Sum, SchedActBugt10Sum, SchedActBu"& _ 
                "gt11Sum, SchedActBugt12Sum, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SchedActBugt13Sum, ShedActBugtQtr1, ShedActBu"& _ 
                "gtQtr2, ShedActBugtQtr3, ShedActBugtQtr4, ShedActBugtQtr5, SchedActPrior01Sum, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                     "& _ 
                " SchedActPrior02Sum, SchedActPrior03Sum, SchedActPrior04Sum, SchedActPrior05Sum, "& _ 
                "SchedActPrior06Sum, SchedActPrior07Sum, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SchedActPrior08Sum, SchedActPrior09Sum, Sc"& _ 
                "hedActPrior10Sum, SchedActPrior11Sum, SchedActPrior12Sum, SchedActPrior13Sum, Sh"& _ 
                "edActPriorQtr1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ShedActPriorQtr2, ShedActPriorQtr3, ShedActPriorQtr4, ShedActPri"& _ 
                "orQtr5, UserFilter"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         qrySHACTRpt"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Function Fill(ByVal dataTable As CometDatabaseDataSet.qrySHACTRptDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Function GetData() As CometDatabaseDataSet.qrySHACTRptDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As CometDatabaseDataSet.qrySHACTRptDataTable = New CometDatabaseDataSet.qrySHACTRptDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataTable As CometDatabaseDataSet.qrySHACTRptDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataSet As CometDatabaseDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "qrySHACTRpt")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
