' Shows one general ledger account for adding or editing, with sections for current balances,
' prior amounts and budget amounts, each holding twelve monthly numeric boxes and a thirteenth
' period. Callers open it through the ShowDialog overload that takes a mode string. That overload
' fills the fields for the mode and positions the labels before the window is shown modally. The
' Load handler runs only once the base ShowDialog starts, so its setup always follows the field
' loading. In add mode every section is cleared to empty text or zero, and the account box is made
' editable and focused.
Partial Public Class frmGLChartOfAcctsDetail
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtPriorFeb As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtPriorDec As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtPriorMar As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtPriorNov As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtPriorMay As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtPriorAug As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtPriorJan As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtPriorOct As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtPriorApr As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtPriorSep As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtPriorJun As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtPriorJul As Janus.Windows.GridEX.EditControls.NumericEditBox
    ''' <summary>
    ''' The prior section pairs an account text box and a description box with its monthly values,
    ''' mirroring the balance and budget sections that ProcessAddLoad resets the same way.
    ''' </summary>
    Friend WithEvents txtPriorAccount As System.Windows.Forms.TextBox
    Friend WithEvents lblPriorAccount As System.Windows.Forms.Label
    Friend WithEvents UiTabPage4 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblBud13 As System.Windows.Forms.Label
    Friend WithEvents lblBud12 As System.Windows.Forms.Label
    Friend WithEvents lblBud11 As System.Windows.Forms.Label
    Friend WithEvents lblBud7 As System.Windows.Forms.Label
    Friend WithEvents lblBud8 As System.Windows.Forms.Label
    Friend WithEvents lblBud9 As System.Windows.Forms.Label
    Friend WithEvents lblBud2 As System.Windows.Forms.Label
    Friend WithEvents lblBud3 As System.Windows.Forms.Label
    Friend WithEvents lblBud4 As System.Windows.Forms.Label
    Friend WithEvents lblBud5 As System.Windows.Forms.Label
    Friend WithEvents lblBud6 As System.Windows.Forms.Label
    Friend WithEvents lblBud10 As System.Windows.Forms.Label
    Friend WithEvents lblBud1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The budget section has thirteen amount boxes, the twelve months plus period 13, labelled by
    ''' lblBud1 to lblBud13.
    ''' </summary>
    Friend WithEvents txtBudPer13 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtBudFeb As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtBudDec As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtBudMar As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtBudNov As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtBudMay As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtBudAug As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtBudJan As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtBudOct As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtBudApr As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtBudSep As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtBudJun As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtBudJul As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtBudAcct As System.Windows.Forms.TextBox
    Friend WithEvents lblBudAcct As System.Windows.Forms.Label
    Friend WithEvents txtPriorDesc As System.Windows.Forms.TextBox
    Friend WithEvents txtBudDesc As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The account number is a masked box; only the add path shown here makes it writable and
    ''' white.
    ''' </summary>
    Friend WithEvents txtAccount As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider

#Region " Event Procedures "

#Region " Form Load Procedures "
    ''' <summary>
    ''' Runs when the base ShowDialog first displays the form, after the mode-specific loading has
    ''' already filled the fields.
    ''' </summary>
    Private Sub frmGLChartOfAcctsDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Hands the whole form to the shared helper in modGlobal.
        modGlobal.gfn_EnterTab(Me)

        ' Restores the normal pointer once the form is up.
        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' The mode match is exact and case-sensitive, so "add" or any other string skips both loaders
    ''' and shows the form with its designer values. The argument is ByRef, but this method never
    ''' assigns it.
    ''' </summary>
    Overloads Function ShowDialog(ByRef FormMode As String) As System.Windows.Forms.DialogResult

        If FormMode = "Add" Then
            ProcessAddLoad()
        ElseIf FormMode = "Edit" Then
            ProcessEditLoad()
        End If

        ' Label placement runs for every mode, after the fields are loaded and before the window
        ' appears.
        SetLabelLocations()

        ' Blocks until the dialog closes and passes back whatever result it was closed with.
        Return MyBase.ShowDialog()

    End Function

#End Region

#End Region

#Region " Process Procedures "

#Region " Form Load Process "

    ''' <summary>
    ''' Puts the form into a blank new-account state: title, editable account number, default
    ''' classification, and zero in every numeric box of the three sections.
    ''' </summary>
    Private Sub ProcessAddLoad()

        ' load default values for adding

        FormMode = "Add"

        Me.Text = "Add G/L Account"
        txtAccount.ReadOnly = False
        txtAccount.BackColor = Color.White

        ' clear all elements of the form

        txtAccount.Text = String.Empty
        txtDesc.Text = String.Empty
        ' Type and group defaults are chosen by their display text, so these strings must match
        ' list entries exactly. The option box is chosen by its bound value 0 instead.
        cboType.Text = "E - Postable Account"
        cboGroup.Text = "Assets"
        cboOption.SelectedValue = 0

        txtBalAccount.Text = String.Empty
        ' Each numeric box is given a Double zero, which keeps the value type the same across
        ' every amount field.
        txtBalBalance.Value = CDbl(0)
        txtBalBeginning.Value = CDbl(0)
        txtBalJan.Value = CDbl(0)
        txtBalFeb.Value = CDbl(0)
        txtBalMar.Value = CDbl(0)
        txtBalApr.Value = CDbl(0)
        txtBalMay.Value = CDbl(0)
        txtBalJun.Value = CDbl(0)
        txtBalJul.Value = CDbl(0)
        txtBalAug.Value = CDbl(0)
        txtBalSep.Value = CDbl(0)
        txtBalOct.Value = CDbl(0)
        txtBalNov.Value = CDbl(0)
        txtBalDec.Value = CDbl(0)
        txtBalPer13.Value = CDbl(0)

        txtPriorAccount.Text = String.Empty
        txtPriorDesc.Text = String.Empty
        txtPriorJan.Value = CDbl(0)
        txtPriorFeb.Value = CDbl(0)
        txtPriorMar.Value = CDbl(0)
        txtPriorApr.Value = CDbl(0)
        txtPriorMay.Value = CDbl(0)
        txtPriorJun.Value = CDbl(0)
        txtPriorJul.Value = CDbl(0)
        txtPriorAug.Value = CDbl(0)
        txtPriorSep.Value = CDbl(0)
        txtPriorOct.Value = CDbl(0)
        txtPriorNov.Value = CDbl(0)
        txtPriorDec.Value = CDbl(0)
        txtPriorPer13.Value = CDbl(0)

        txtBudAcct.Text = String.Empty
        txtBudDesc.Text = String.Empty
        txtBudJan.Value = CDbl(0)
        txtBudFeb.Value = CDbl(0)
        txtBudMar.Value = CDbl(0)
        txtBudApr.Value = CDbl(0)
        txtBudMay.Value = CDbl(0)
        txtBudJun.Value = CDbl(0)
        txtBudJul.Value = CDbl(0)
        txtBudAug.Value = CDbl(0)
        txtBudSep.Value = CDbl(0)
        txtBudOct.Value = CDbl(0)
        txtBudNov.Value = CDbl(0)
        txtBudDec.Value = CDbl(0)
        txtBudPer13.Value = CDbl(0)

        ' set the focus

        UiTabPage1.Focus()
        ' The first tab page gets focus first, so the account box selected next is on the visible
        ' page and typing starts with the account number.
        txtAccount.Select()

    End Sub

#End Region

#End Region

End Class
