' Declares the edit controls and the form-level state fields of a partial Windows Forms class; no
' code in this part reads or sets the state.
Imports Janus.Windows.GridEX

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmJCJobsDetail
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers elsewhere in the class attach to these controls through
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents txtEMRecd As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents datpkrClosingTime As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents lblWriteOffAmt As System.Windows.Forms.Label
    Friend WithEvents txtWriteOffAmt As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents btnCloseJob As System.Windows.Forms.Button

    Private FormMode As String
    Private JobCostType As String
    ''' <summary>
    ''' Each line declares a Boolean flag and a String prefix for one account kind in a single
    ''' statement; class-level Dim makes them Private.
    ''' </summary>
    Dim WIPAcctChecked As Boolean, WIPAcctPrefix As String
    Dim COCAcctChecked As Boolean, COCAcctPrefix As String
    Dim BILAcctChecked As Boolean, BILAcctPrefix As String
    Dim REVAcctChecked As Boolean, REVAcctPrefix As String
    Dim EMAcctChecked As Boolean, EMAcctPrefix As String
    Dim CLAcctChecked As Boolean, CLAcctPrefix As String

    ''' <summary>
    ''' Starts as Nothing, so code must assign it before reading its columns.
    ''' </summary>
    Dim CompanyRow As MainDataSet.SHCMPRow

    Dim savJobName As String
    Dim savAmount As Decimal
    Dim RecCounter As Integer
    Dim bWIPAcctFound As Boolean
    Dim bCOCAcctFound As Boolean
    Dim bWIPJournalEntryMade As Boolean

End Class
