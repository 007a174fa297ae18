' Shows a modal dialog for adding or editing an accounts-payable vendor record in the APVEN table.
' Callers go through the ShowDialog overload, which sets the form mode and module code and fills
' the controls before the form is shown. In add mode it proposes the next vendor number; in edit
' mode it copies a row from the shared company dataset. When the form loads, it sets focus and
' hides the PO tab. OK refreshes APVEN, validates, then adds or edits the record, using the shared
' FormMode, NewVendorNo and SWModule fields.
Partial Public Class frmAPVendorDetail
    Inherits System.Windows.Forms.Form

#Region " Form Load "

    ''' <summary>
    ''' This runs during MyBase.ShowDialog, so the add or edit loader has already filled the
    ''' controls and set FormMode by this point.
    ''' </summary>
    Private Sub frmAPVendorDetail_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor = Cursors.WaitCursor


        gfn_EnterTab(Me)

        ' Add mode starts on the first vendor type. Edit mode has already set the index from the
        ' stored VenType.
        If FormMode = "Add" Then cboVenType.SelectedIndex = 0

        If FormMode = "Add" Then
            txtVenName.Focus()
            txtVenName.Select()
        Else
            txtAddr1.Focus()
            txtAddr1.SelectAll()
            UiTab1.SelectedTab = tabWCGL
            UiTab1.SelectedTab = tabVenInfo
        End If

        ' The PO details tab stays hidden whatever module was passed, even though ShowDialog
        ' enables it for "PO".
        tabPODetails.TabVisible = False

        Cursor = Cursors.Default
    End Sub
#End Region

#Region " Set as New or Edit "

    ''' <summary>
    ''' Both arguments are only read here. A mode other than "Add" or "Edit" runs neither loader and
    ''' leaves the controls untouched. Any module code other than "PO" is treated as "AP".
    ''' </summary>
    Public Overloads Function ShowDialog(ByRef FormMode As String, ByRef SWMod As String) As DialogResult
        If FormMode = "Add" Then
            ' This resets the number before ProcessAddLoad recomputes it from the table.
            NewVendorNo = 0
            ProcessAddLoad()
        ElseIf FormMode = "Edit" Then
            ProcessEditLoad()
        End If

        If SWMod = "PO" Then
            SWModule = "PO"
            tabPODetails.Enabled = True
        Else
            SWModule = "AP"
            tabPODetails.Enabled = False
        End If

        Return MyBase.ShowDialog()

    End Function
#End Region

#Region " Set as New "
    Private Sub ProcessAddLoad()
        ' Clearing the controls first stops values from an earlier vendor showing in the new
        ' record.
        ClearFormControls(Me)

        FormMode = "Add"
        Me.Text = "Add Vendor"
        txtVenNo.ReadOnly = True

        Dim cmd As OleDb.OleDbCommand
        Dim cn As New OleDb.OleDbConnection(frmMain.g_CompanyConnection)
        cmd = New OleDb.OleDbCommand

        cmd.Connection = cn
        cn.Open()
        cmd.CommandText = "SELECT Max(VenNo) FROM APVen"

        ' Max over an empty table returns DBNull, so numbering starts from zero and the first
        ' vendor becomes 1. The scalar query is executed again in the Else branch to read the
        ' value.
        If IsDBNull(cmd.ExecuteScalar) = True Then
            NewVendorNo = 0
        Else
            ' The maximum is converted through Decimal to Long. For example, a stored maximum of
            ' 57 gives 57 here and then 58 below.
            NewVendorNo = CLng(CDec(cmd.ExecuteScalar))
        End If
        cn.Close()

        NewVendorNo = NewVendorNo + 1
        txtVenNo.Text = CStr(NewVendorNo)
        txtVenName.Focus()
        txtVenName.SelectAll()

    End Sub
#End Region

#Region " Set as Edit "
    Private Sub ProcessEditLoad()
        Dim objrow As CometDatabaseDataSet.APVENRow

        ClearFormControls(Me)

        FormMode = "Edit"
        Me.Text = "Edit Vendor"
        txtVenNo.ReadOnly = True

        ' The vendor is looked up in the in-memory dataset, not queried from the database. A key
        ' outside the Short range makes CShort throw an overflow exception. If no row matches, the
        ' cleared controls stay empty.
        objrow = frmMain.CometDataSet.APVEN.FindByVenNo(CShort(frmAPVendor.tmpVendor))

        If Not objrow Is Nothing Then
            txtVenNo.Text = GetDBValue(objrow, "VenNo")
            txtVenName.Text = GetDBValue(objrow, "VenName")
            txtAddr1.Text = GetDBValue(objrow, "VenAdd1")
            txtAddr2.Text = GetDBValue(objrow, "VenAdd2")
            txtCity.Text = GetDBValue(objrow, "VenCity")
            txtState.Text = GetDBValue(objrow, "VenSt")
            txtZip.Text = GetDBValue(objrow, "VenZip")
            txtTerms.Text = GetDBValue(objrow, "VenTerm")
            ' The stored numeric vendor type is used directly as the combo index, so a value of 2
            ' selects the third entry.
            cboVenType.SelectedIndex = CInt(GetDBValue(objrow, "VenType").ToString)
            txtContact1.Text = GetDBValue(objrow, "VenCont1")
            txtContact2.Text = GetDBValue(objrow, "VenCont2")
            txtFedName.Text = GetDBValue(objrow, "VenFNam")
            txtPhaseGL.Text = GetDBValue(objrow, "VenGLNo")
            txtChkMemo.Text = GetDBValue(objrow, "VenAdd3")
            txtComments.Text = GetDBValue(objrow, "VenComt")
            txtPhone1.Text = GetDBValue(objrow, "VenPhNo1")
            txtPhone2.Text = GetDBValue(objrow, "VenPhNo2")
            txtPager.Text = GetDBValue(objrow, "VenPagr")
            txtFax.Text = GetDBValue(objrow, "VenFax")
            txtMobile.Text = GetDBValue(objrow, "VenMobl")
            txtNextel.Text = GetDBValue(objrow, "VenNextel")
            txtEmail.Text = GetDBValue(objrow, "VenEMal")
            txtWebSite.Text = GetDBValue(objrow, "VenWeb")
            txtSSN.Text = GetDBValue(objrow, "VenSoc")
            txtFedID.Text = GetDBValue(objrow, "VenFNum")


            ' Each stored flag is converted with CBool, so any nonzero or "True" value checks the
            ' box.
            If CBool(GetDBValue(objrow, "VenWhold")) = True Then
                chkWithholdcomp.Checked = True
            Else
                chkWithholdcomp.Checked = False
            End If

            txtCompClass.Text = GetDBValue(objrow, "VenClass")
            txtWCInsCo.Text = GetDBValue(objrow, "VenInsCo")
            txtWCPolicy.Text = GetDBValue(objrow, "VenPONo")
            txtWCEffDate.Text = GetDBValue(objrow, "VenEfd")
            txtWCExpDate.Text = GetDBValue(objrow, "VenExp")
            txtWCWithMTD.Text = GetDBValue(objrow, "VenWithMTD")
            txtWCLaborMTD.Text = GetDBValue(objrow, "VenLabMTD")
            txtWCWithYTD.Text = GetDBValue(objrow, "VenWithYTD")
            txtWCLaborYTD.Text = GetDBValue(objrow, "VenLabYTD")
            txtYTDPurchases.Text = GetDBValue(objrow, "VenPurYTD")

            If CBool(GetDBValue(objrow, "VenP1099")) = True Then
                chk1099.Checked = True
            Else
                chk1099.Checked = False
            End If

            If CBool(GetDBValue(objrow, "VenGLWHold")) = True Then
                chkWithholdGL.Checked = True
            Else
                chkWithholdGL.Checked = False
            End If

            txtGLRate.Text = GetDBValue(objrow, "VenLRat")
            txtGLInsCo.Text = GetDBValue(objrow, "VenCompIns")
            txtGLPolicy.Text = GetDBValue(objrow, "VenPNo")
            txtGLEffDate.Text = GetDBValue(objrow, "VenFd")
            txtGLExpDate.Text = GetDBValue(objrow, "VenXD")
            txtGLWithMTD.Text = GetDBValue(objrow, "VenGLWithMTD")
            txtGLLaborMTD.Text = GetDBValue(objrow, "VenGLLabMTD")
            txtGLWithYTD.Text = GetDBValue(objrow, "VenGLWithYTD")
            txtGLLaborYTD.Text = GetDBValue(objrow, "VenGLLabYTD")

            If CBool(GetDBValue(objrow, "VenAPRetainage")) = True Then
                chkWithRetainage.Checked = True
            Else
                chkWithRetainage.Checked = False
            End If

            txtRetRate.Text = GetDBValue(objrow, "VenAPRetnPcnt")
            cboShipVia.Text = GetDBValue(objrow, "VenShipVia")
            cboShipInst.Text = GetDBValue(objrow, "VenShipIns")
            txtTaxRate.Text = GetDBValue(objrow, "VenTaxRate")
            txtConfCmnts.Text = GetDBValue(objrow, "VenIntComt")
            txtPOComments.Text = GetDBValue(objrow, "VenPOComt")

        End If

        txtAddr1.Focus()
        txtAddr1.SelectAll()

    End Sub
#End Region

#Region " Cancel Button Clicked "
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        ' Cancel clears the module code. The OK path leaves it set.
        SWModule = ""
    End Sub
#End Region

#Region " OK Button Clicked "
    ''' <summary>
    ''' Performs validations and updates the APVEN table
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' This reloads the cached APVEN table from the database before validating and saving, so
        ' both work against current rows.
        modGNTableAdapters.daAPVenAdapter.Fill(frmMain.CometDataSet.APVEN)
        Cursor = Cursors.WaitCursor
        If ValidateForm() Then
            If FormMode = "Add" Then
                AddRecord()
            Else
                EditRecord()
            End If
        Else
            ' When validation fails, the cursor is restored and the dialog stays open without
            ' setting a result.
            Cursor = Cursors.Default
            Exit Sub
        End If

        ' Setting DialogResult to OK is what the caller of ShowDialog receives once the form
        ' closes.
        Me.DialogResult = Windows.Forms.DialogResult.OK

        Me.Close()

    End Sub
#End Region

End Class
