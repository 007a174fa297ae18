' Declares the company setup form: the WinForms and Janus controls it shows, a public mode string,
' and a private validity flag. The controls sit in Janus tab pages, and the typed datasets are
' held beside them. The constructor calls InitializeComponent before anything else. Dispose
' releases the components container first and then always hands off to the base Form, whether or
' not that release succeeded.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmGNCompany
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is Friend WithEvents, so other code in the assembly can reach it, and Handles
    ''' clauses bind to whatever instance the field currently holds; assigning a new control to a
    ''' field moves those handlers to it.
    ''' </summary>
    Friend WithEvents lblCompanyNo As System.Windows.Forms.Label
    Friend WithEvents lblCompanyName As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCompanyYear As System.Windows.Forms.TextBox
    Friend WithEvents txtCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents txtCompanyNo As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The tab control and its tab pages come from the Janus UI library, not System.Windows.Forms,
    ''' so their layout and events follow that library's API.
    ''' </summary>
    Friend WithEvents UiTab1 As Janus.Windows.UI.Tab.UITab
    Friend WithEvents UiTabPage1 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage2 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage3 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage4 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage5 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage7 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblWebSite As System.Windows.Forms.Label
    Friend WithEvents lblJCType As System.Windows.Forms.Label
    Friend WithEvents lblPhoneNo As System.Windows.Forms.Label
    Friend WithEvents lblFaxNo As System.Windows.Forms.Label
    Friend WithEvents lblPasswords As System.Windows.Forms.Label
    Friend WithEvents lblCityStZip As System.Windows.Forms.Label
    Friend WithEvents lblStateID As System.Windows.Forms.Label
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents lblFedID As System.Windows.Forms.Label
    Friend WithEvents lblAddr3 As System.Windows.Forms.Label
    Friend WithEvents lblAddr2 As System.Windows.Forms.Label
    Friend WithEvents lblAddr1 As System.Windows.Forms.Label
    Friend WithEvents txtStateID As System.Windows.Forms.TextBox
    Friend WithEvents txtFedID As System.Windows.Forms.TextBox
    Friend WithEvents txtWebSite As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents txtAddr3 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddr2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddr1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The Janus check boxes and combo boxes expose their own value and selection properties, not
    ''' the standard WinForms ones, so any code reading these settings must use the Janus members.
    ''' </summary>
    Friend WithEvents chkPasswords As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents cboJCType As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblPrtOverEstimate As System.Windows.Forms.Label
    Friend WithEvents lblPrtAuditTrails As System.Windows.Forms.Label
    Friend WithEvents lblNoChkLineFeeds As System.Windows.Forms.Label
    Friend WithEvents lblNo1099LineFeeds As System.Windows.Forms.Label
    Friend WithEvents lblReportsDest As System.Windows.Forms.Label
    Friend WithEvents lblNoCopiesChks As System.Windows.Forms.Label
    Friend WithEvents lblChkFeedLimit As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericEditBox fields hold count-type settings such as line feeds, copies and the starting
    ''' invoice number, so they suit numeric values, not free text.
    ''' </summary>
    Friend WithEvents txtNo1099LineFeeds As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtNoChkLineFeeds As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents chkPrtOverEstimate As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkPrtAuditTrails As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents cboReportsDest As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lbl1099FeedLimit As System.Windows.Forms.Label
    Friend WithEvents lblFirstBalance As System.Windows.Forms.Label
    Friend WithEvents lblLastBalance As System.Windows.Forms.Label
    Friend WithEvents lblLastCash As System.Windows.Forms.Label
    Friend WithEvents lblFirstIncome As System.Windows.Forms.Label
    Friend WithEvents lblLastIncome As System.Windows.Forms.Label
    Friend WithEvents lblLastRevenue As System.Windows.Forms.Label
    Friend WithEvents lblFirstExpense As System.Windows.Forms.Label
    Friend WithEvents lblFirstCash As System.Windows.Forms.Label
    Friend WithEvents lblFirstCost As System.Windows.Forms.Label
    ''' <summary>
    ''' MaskedEditBox fields such as these constrain typed input to their mask, which is set outside
    ''' this declaration list.
    ''' </summary>
    Friend WithEvents txtLastBalance As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txtFirstCash As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txtLastCash As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txtFirstExpense As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txtFirstIncome As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txtLastIncome As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txtLastRevenue As Janus.Windows.GridEX.EditControls.MaskedEditBox
    ''' <summary>
    ''' The GridEX grid is the only grid on the form, so it is the only control here that can show
    ''' several checking-account rows at once.
    ''' </summary>
    Friend WithEvents grdChkAccts As Janus.Windows.GridEX.GridEX
    Friend WithEvents txtPOCopies As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents cboPOFormat As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents lblPOCopies As System.Windows.Forms.Label
    Friend WithEvents lblPOFormat As System.Windows.Forms.Label
    Friend WithEvents txtARRetainage As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txtARSalesTaxAcct As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txtStartInvNo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtNoInvCopies As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblStartInvNo As System.Windows.Forms.Label
    Friend WithEvents lblARRetainage As System.Windows.Forms.Label
    Friend WithEvents lblNoInvCopies As System.Windows.Forms.Label
    Friend WithEvents lblARSalesTaxAcct As System.Windows.Forms.Label
    ''' <summary>
    ''' ErrorProvider shows an icon and message beside any control it is given an error for, and
    ''' marks nothing by itself.
    ''' </summary>
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents txtZip As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txtState As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txtNoChkCopies As Janus.Windows.GridEX.EditControls.NumericEditBox
    ''' <summary>
    ''' Two separate typed dataset instances are held as fields, so rows filled into one are not
    ''' visible through the other.
    ''' </summary>
    Friend WithEvents MainDataSet As Global.JobBooks101.MainDataSet
    Friend WithEvents cboFYEndMonth As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents CometDatabaseDataSet As Global.JobBooks101.CometDatabaseDataSet
    Friend WithEvents txtFaxNo As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txtPhoneNo As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents picARRetainage As System.Windows.Forms.PictureBox
    Friend WithEvents picARSalesTax As System.Windows.Forms.PictureBox
    Friend WithEvents lblYear As System.Windows.Forms.Label
    Friend WithEvents chkAutoNbrJobs As Janus.Windows.EditControls.UICheckBox

    ''' <summary>
    ''' FormMode is public and starts as Nothing; nothing shown here assigns it, so callers must set
    ''' it before the form acts on it.
    ''' </summary>
    Public FormMode As String

    ''' <summary>
    ''' A class-level Dim is private. This flag starts True, so the form counts as valid until some
    ''' check sets it to False.
    ''' </summary>
    Dim bFormValid As Boolean = True

    ''' <summary>
    ''' The constructor calls InitializeComponent first, so the control fields above are set only
    ''' once that call has returned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even if disposing the container throws, so the
        ' base Form still releases its window and child controls.
        Try
            ' Disposing is False on the finalizer path, where other managed objects may already be
            ' gone, so the container is only disposed on an explicit Dispose call. The null check
            ' covers the case where no component was ever added to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call gets the same disposing flag, so Form cleans up in the same mode as
            ' this override.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
