' Holds the designer-managed half of a vendor detail dialog: one field per control on the form,
' the container for non-control components, and the disposal logic that releases them. The
' controls sit on a tab control with three pages and are closed out by OK and Cancel buttons. The
' constructor must run InitializeComponent before any control field is touched, because until then
' every WithEvents field is Nothing and has no handlers attached. Three plain fields at the end
' hold form-level state outside the designer: two strings and a public Long.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAPVendorDetail
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent creates, configures and parents every control listed below. If it is
    ''' skipped or moved after other setup, each control field is still Nothing and any access
    ''' raises a NullReferenceException.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Dispose still runs if disposing the component
        ' container throws. That way the window handle and child controls are released in every
        ' case.
        Try
            ' Managed components are released only on the explicit Dispose path, where disposing
            ' is True. On the finalizer path other managed objects may already be finalized. The
            ' Nothing check covers a form whose designer never created the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form disposal destroys the window handle and disposes the controls in its
            ' Controls collection. That cascades to the tab pages and everything placed on them.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls. Assigning a new instance to such a
    ''' field detaches the handlers from the old object and attaches them to the new one.
    ''' </summary>
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    ''' <summary>
    ''' A control is shown on a tab page only after it is added to that page's own Controls
    ''' collection. Declaring the field here does not decide which page a control belongs to.
    ''' </summary>
    Friend WithEvents UiTab1 As Janus.Windows.UI.Tab.UITab
    Friend WithEvents tabVenInfo As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents tabWCGL As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents lblVendorNo As System.Windows.Forms.Label
    Friend WithEvents txtVenNo As System.Windows.Forms.TextBox
    Friend WithEvents tabPODetails As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents lblVenName As System.Windows.Forms.Label
    Friend WithEvents txtVenName As System.Windows.Forms.TextBox
    Friend WithEvents cboVenType As Janus.Windows.EditControls.UIComboBox
    ''' <summary>
    ''' Numeric edit boxes keep a numeric value apart from their display text. Terms, rates, tax,
    ''' class and the month- and year-to-date totals below should be read through that value rather
    ''' than by parsing Text.
    ''' </summary>
    Friend WithEvents txtTerms As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtAddr2 As System.Windows.Forms.TextBox
    Friend WithEvents txtChkMemo As System.Windows.Forms.TextBox
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents txtContact1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddr1 As System.Windows.Forms.TextBox
    Friend WithEvents txtContact2 As System.Windows.Forms.TextBox
    Friend WithEvents txtFedName As System.Windows.Forms.TextBox
    Friend WithEvents txtPhaseGL As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Masked edit boxes restrict typed input to the pattern in their mask. This applies to the ID,
    ''' SSN, phone, zip and date fields declared in this class.
    ''' </summary>
    Friend WithEvents txtFedID As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txtSSN As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtWebSite As System.Windows.Forms.TextBox
    Friend WithEvents txtNextel As System.Windows.Forms.TextBox
    Friend WithEvents txtPhone2 As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txtPager As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txtFax As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txtMobile As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txtPhone1 As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents picPhase As System.Windows.Forms.PictureBox
    Friend WithEvents picGL As System.Windows.Forms.PictureBox
    Friend WithEvents picTerms As System.Windows.Forms.PictureBox
    Friend WithEvents txtComments As System.Windows.Forms.TextBox
    Friend WithEvents lblContact2 As System.Windows.Forms.Label
    Friend WithEvents lblFedName As System.Windows.Forms.Label
    ''' <summary>
    ''' The field name lblCommets is the one used wherever this label is referenced. Renaming it
    ''' means changing every reference, including those made through Handles clauses.
    ''' </summary>
    Friend WithEvents lblCommets As System.Windows.Forms.Label
    Friend WithEvents lblPhaseGL As System.Windows.Forms.Label
    Friend WithEvents lblCSZ As System.Windows.Forms.Label
    Friend WithEvents lblTerms As System.Windows.Forms.Label
    Friend WithEvents lblVenType As System.Windows.Forms.Label
    Friend WithEvents lblContact1 As System.Windows.Forms.Label
    Friend WithEvents lblAddr2 As System.Windows.Forms.Label
    Friend WithEvents lblChkMemo As System.Windows.Forms.Label
    Friend WithEvents lblPhone1 As System.Windows.Forms.Label
    Friend WithEvents lblPhone2 As System.Windows.Forms.Label
    Friend WithEvents lblPager As System.Windows.Forms.Label
    Friend WithEvents lblFax As System.Windows.Forms.Label
    Friend WithEvents lblMobile As System.Windows.Forms.Label
    Friend WithEvents lblNextel As System.Windows.Forms.Label
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents lblWebSite As System.Windows.Forms.Label
    Friend WithEvents lblSSN As System.Windows.Forms.Label
    Friend WithEvents lblFedID As System.Windows.Forms.Label
    Friend WithEvents lblAddr1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Group boxes only gather related controls visually. Disabling a group box disables every
    ''' control it contains, such as the retainage check box and rate.
    ''' </summary>
    Friend WithEvents gbxRet As System.Windows.Forms.GroupBox
    Friend WithEvents chkWithRetainage As System.Windows.Forms.CheckBox
    Friend WithEvents gbxGL As System.Windows.Forms.GroupBox
    Friend WithEvents gbxWC As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The check boxes expose a Checked Boolean. With the default two-state setting they never
    ''' report an indeterminate value.
    ''' </summary>
    Friend WithEvents chk1099 As System.Windows.Forms.CheckBox
    Friend WithEvents chkWithholdcomp As System.Windows.Forms.CheckBox
    Friend WithEvents txtGLExpDate As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txtGLEffDate As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents chkWithholdGL As System.Windows.Forms.CheckBox
    Friend WithEvents txtWCLaborMTD As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtWCWithYTD As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtWCLaborYTD As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtYTDPurchases As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtWCWithMTD As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtWCInsCo As System.Windows.Forms.TextBox
    Friend WithEvents txtWCPolicy As System.Windows.Forms.TextBox
    Friend WithEvents picCompClass As System.Windows.Forms.PictureBox
    Friend WithEvents txtCompClass As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtWCExpDate As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txtWCEffDate As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txtRetRate As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtGLLaborMTD As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtGLWithYTD As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtGLLaborYTD As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtGLWithMTD As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtGLInsCo As System.Windows.Forms.TextBox
    Friend WithEvents txtGLPolicy As System.Windows.Forms.TextBox
    Friend WithEvents txtGLRate As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents lblRetRate As System.Windows.Forms.Label
    Friend WithEvents lblWithRetainage As System.Windows.Forms.Label
    Friend WithEvents lblGLLaborYTD As System.Windows.Forms.Label
    Friend WithEvents lblGLWithYTD As System.Windows.Forms.Label
    Friend WithEvents lblGLLaborMTD As System.Windows.Forms.Label
    Friend WithEvents lblGLWithMTD As System.Windows.Forms.Label
    Friend WithEvents lblGLExpDate As System.Windows.Forms.Label
    Friend WithEvents lblGLEffDate As System.Windows.Forms.Label
    Friend WithEvents lblGLPolicy As System.Windows.Forms.Label
    Friend WithEvents lblGLInsCo As System.Windows.Forms.Label
    Friend WithEvents lblGLRate As System.Windows.Forms.Label
    Friend WithEvents lblWithholdGL As System.Windows.Forms.Label
    Friend WithEvents lblCompClass As System.Windows.Forms.Label
    Friend WithEvents lblWCInsCo As System.Windows.Forms.Label
    Friend WithEvents lblWCPolicy As System.Windows.Forms.Label
    Friend WithEvents lblWCEffDate As System.Windows.Forms.Label
    Friend WithEvents lblWCExpDate As System.Windows.Forms.Label
    Friend WithEvents lblWCWithMTD As System.Windows.Forms.Label
    Friend WithEvents lblWCLaborMTD As System.Windows.Forms.Label
    Friend WithEvents lbl1099 As System.Windows.Forms.Label
    Friend WithEvents lblYTDPurchases As System.Windows.Forms.Label
    Friend WithEvents lblWCLaborYTD As System.Windows.Forms.Label
    Friend WithEvents lblWCWithYTD As System.Windows.Forms.Label
    Friend WithEvents lblWithholdComp As System.Windows.Forms.Label
    Friend WithEvents lblConfComments As System.Windows.Forms.Label
    Friend WithEvents lblShipVia As System.Windows.Forms.Label
    Friend WithEvents lblShipInst As System.Windows.Forms.Label
    Friend WithEvents lblTaxRate As System.Windows.Forms.Label
    Friend WithEvents lblConfidential As System.Windows.Forms.Label
    Friend WithEvents lblPOComments As System.Windows.Forms.Label
    Friend WithEvents txtPOComments As System.Windows.Forms.TextBox
    Friend WithEvents txtConfCmnts As System.Windows.Forms.TextBox
    Friend WithEvents txtTaxRate As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtZip As Janus.Windows.GridEX.EditControls.MaskedEditBox
    ''' <summary>
    ''' The error provider shows an icon and tooltip beside any control given a message through
    ''' SetError. It is a component rather than a control, so the component container disposes it
    ''' and no tab page does.
    ''' </summary>
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    ''' <summary>
    ''' Multi-column combos show several columns of their item list in the drop-down. The ship-via
    ''' and shipping-instruction choices are therefore picked from a list rather than typed freely.
    ''' </summary>
    Friend WithEvents cboShipVia As Janus.Windows.GridEX.EditControls.MultiColumnCombo
    Friend WithEvents cboShipInst As Janus.Windows.GridEX.EditControls.MultiColumnCombo

    ''' <summary>
    ''' Class-level Dim makes these two strings Private to the form. They start as Nothing until
    ''' something in the class assigns them.
    ''' </summary>
    Dim FormMode As String
    Dim SWModule As String
    ''' <summary>
    ''' Being Public, this Long can be read or set by any code holding the form instance. That
    ''' includes after ShowDialog returns, since closing a modal dialog does not dispose it. It
    ''' starts at 0 until assigned.
    ''' </summary>
    Public NewVendorNo As Long
End Class
