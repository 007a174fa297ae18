' Declares the controls and the private form-level state of a Windows Forms form built on Janus
' GridEX editors and a grid, along with its constructor and disposal. Every control is a Friend
' WithEvents field, so handlers declared with Handles clauses attach to whatever instance the
' field holds and follow it if the field is reassigned. The Dim fields are instance state shared
' by all of the class's methods, and each keeps the starting value given here until a method
' changes it. Option Strict Off allows late binding and implicit narrowing, so a value too large
' for a Byte or Int16 field fails only at run time, with an OverflowException.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports Janus.Windows.GridEX

Imports JobBooks101.DataFunctions
Imports JobBooks101.InterAppFunctions

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAPEnterInv
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cboVendor As Janus.Windows.GridEX.EditControls.MultiColumnCombo
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents txtAmount As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtInvNo As System.Windows.Forms.TextBox
    Friend WithEvents cboInvType As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents txtChkAcct As System.Windows.Forms.TextBox
    Friend WithEvents txtAddr2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCSZ As System.Windows.Forms.TextBox
    Friend WithEvents txtAddr1 As System.Windows.Forms.TextBox
    Friend WithEvents txtVenNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtChkAcctNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents picChkAcctLookup As System.Windows.Forms.PictureBox
    Friend WithEvents picVendorLookup As System.Windows.Forms.PictureBox
    Friend WithEvents btnAccept As System.Windows.Forms.Button
    Friend WithEvents btnPost As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents lblChkAcct As System.Windows.Forms.Label
    Friend WithEvents lblCSZ As System.Windows.Forms.Label
    Friend WithEvents lblAddr2 As System.Windows.Forms.Label
    Friend WithEvents lblAddr1 As System.Windows.Forms.Label
    Friend WithEvents lblVendor As System.Windows.Forms.Label
    Friend WithEvents txtChkDate As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txtChkNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblInvType As System.Windows.Forms.Label
    Friend WithEvents lblInvNo As System.Windows.Forms.Label
    Friend WithEvents lblAmt As System.Windows.Forms.Label
    Friend WithEvents lblChkNo As System.Windows.Forms.Label
    Friend WithEvents lblChkDate As System.Windows.Forms.Label
    Friend WithEvents grdEX1 As Janus.Windows.GridEX.GridEX
    Friend WithEvents txtNet As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtRetainage As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtGenLiab As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtWrkComp As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDiscount As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtGross As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblNet As System.Windows.Forms.Label
    Friend WithEvents lblRetainage As System.Windows.Forms.Label
    Friend WithEvents lblGenLiab As System.Windows.Forms.Label
    Friend WithEvents lblWrkComp As System.Windows.Forms.Label
    Friend WithEvents lblDiscount As System.Windows.Forms.Label
    Friend WithEvents lblGross As System.Windows.Forms.Label
    Friend WithEvents lblJTDCost As System.Windows.Forms.Label
    Friend WithEvents lblVariance As System.Windows.Forms.Label
    Friend WithEvents lblEstimate As System.Windows.Forms.Label
    Friend WithEvents txtJTDCost As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtVariance As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtEstimate As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtMsgBox2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMsgBox3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMsgBox4 As System.Windows.Forms.TextBox
    Friend WithEvents txtMsgBox1 As System.Windows.Forms.TextBox
    Friend WithEvents txtClosedJob As System.Windows.Forms.TextBox
    Friend WithEvents txtDesc As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Both flags start False for each new form instance, and nothing here resets them, so they
    ''' keep whatever value a method last gave them for the life of the form.
    ''' </summary>
    Dim bVenNoValidated As Boolean = False
    Dim bWCGLDatesChecked As Boolean = False

    Dim tmpDate As Date
    ''' <summary>
    ''' A Byte holds only 0 to 255, so a term value such as 300 cannot be stored in tmpTerm or
    ''' DefaultVendorTerm.
    ''' </summary>
    Dim tmpTerm As Byte

    ''' <summary>
    ''' grdRows and grdRow start as Nothing, so reading grdRows.Length before an array is assigned
    ''' throws a NullReferenceException.
    ''' </summary>
    Dim grdRows() As GridEXRow
    Dim grdRow As GridEXRow
    ''' <summary>
    ''' These running totals are Double, which is binary floating point, so adding 0.1 and 0.2 gives
    ''' 0.30000000000000004 rather than exactly 0.3.
    ''' </summary>
    Dim InvTotalWC As Double = 0
    Dim InvTotalDisc As Double = 0
    Dim InvTotalGross As Double = 0
    Dim InvTotalGenLiab As Double = 0
    Dim InvTotalRetainage As Double = 0

    Dim DefaultVendorTerm As Byte

    'Variables to store GL statutory items
    Dim bWHWrkComp As Boolean = False
    Dim bWHGenLiab As Boolean = False
    Dim valWHGLRate As Double = 0
    Dim bWHAPRet As Boolean = False
    Dim valWHRetRate As Double = 0

    Dim RecIDNum As Integer = 0
    Private TermDiscPct As Double
    Private TermDueDays As Integer
    Private TermAlwaysTake As Boolean

    Dim tmpProj As String = ""
    Dim tmpJob As String = ""
    Dim tmpGLNum As String = ""
    Dim InBalance As Boolean = False
    Dim EditMode As Boolean = False
    Dim AddedRowSelected As GridEXRow = Nothing
    Dim bDefaultVenPh As Boolean = False
    Dim bDefaultVenGL As Boolean = False
    Dim DefaultVenPhaseGL As String = ""
    Dim tmpVendorName As String = ""

    Dim numSuccessful As Integer = 0
    Dim numOutsideFY As Integer = 0
    ''' <summary>
    ''' The ArrayList is untyped, so its items come back as Object; Option Strict Off lets callers
    ''' use them without explicit casts.
    ''' </summary>
    Dim arrSrcOutsideFY As ArrayList = New ArrayList

    Dim JCJTDDatId As Int16 = 0
    Dim RecCounter As Integer = 0
    Dim bDupInv As Boolean = False
    Dim bLastRowManChk As Boolean = False

    ''' <summary>
    ''' LastRowChkAct, LastRowVenNo and JCJTDDatId are Int16 and top out at 32767, while
    ''' LastRowChkNo is Int64, so a number such as 40000 fits the check number field but not the
    ''' vendor field.
    ''' </summary>
    Dim LastRowChkAct As Int16 = 0
    Dim LastRowChkNo As Int64 = 0
    ''' <summary>
    ''' LastRowDate has no initializer, so it holds the Date default, the earliest value a DateTime
    ''' can take, until a method assigns it.
    ''' </summary>
    Dim LastRowDate As Date
    Dim LastRowVenNo As Int16 = 0
    Dim LastRowGross As Double = 0
    Dim LastRowDiscount As Double = 0
    Dim LastRowGenLiabil As Double = 0
    ''' <summary>
    ''' The four account fields start as the same pattern of underscore groups sized 3, 3 and 5
    ''' rather than an empty string, so an unassigned account equals that pattern and not "".
    ''' </summary>
    Dim tmpDiscAcct As String = "___-___-_____"
    Dim tmpWCAcct As String = "___-___-_____"
    Dim tmpGenLiabAcct As String = "___-___-_____"
    Dim tmpAPChkAct As String = "___-___-_____"
    Dim tmpInvNo As String = ""
    Dim tmpVenNo As String = ""
    Dim ManChkFailed As Boolean = False
    Dim ManChkPostedAll As Boolean = False

    ''' <summary>
    ''' The body only calls InitializeComponent; the field initializers above need no code here
    ''' because they run before the constructor body.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Dispose still runs even when components.Dispose
        ' throws. The container is released only when disposing is True and it was created, so a
        ' call with disposing False skips straight to the base.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
