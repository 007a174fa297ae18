Option Explicit On

Imports System.Windows.Forms

Imports Janus.Windows.GridEX

''' <summary>
''' Lets the user pick one database table by name, load it into the grid, edit or delete its rows,
''' and filter the grid on one column. cboTable_SelectedItemChanged fills the chosen table and binds
''' it. UpdateDatabase writes the edits back, choosing the table through strPrevTable. The rows live
''' in frmMain.CometDataSet and not in this form, so pending changes stay there after the form is
''' disposed. Save and Close writes the shown table's edits, and Cancel rejects them.
''' </summary>
Public Class frmGNSystemAdmin

    ''' <summary>
    ''' Holds the list text of the table whose rows are in the grid and whose edits UpdateDatabase
    ''' writes back. UpdateDatabase matches it against its Case labels, so it must be the exact list
    ''' text. Header and blank items match no label, so saving while one of them is held does
    ''' nothing.
    ''' </summary>
    Dim strPrevTable As String = String.Empty

    '-------------------------------------------------------------------------------------------------------
    'Name:              frmGNSystemAdmin_Load
    'Description:       form initial load event handler.  to setup grid and table data
    'Modified Date:     09/13/07

    Private Sub frmGNSystemAdmin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        gfn_EnterTab(Me)

        'initially set filter buttons to disabled until table and fields are selected
        Me.btnFilter.Enabled = False
        ' Filtering needs a loaded table. Each table Case enables these controls through
        ' EnableFilterButtons, and Case Else disables them again.
        Me.btnNoFilter.Enabled = False
        ' The field list is empty until a table's Case fills it, so it starts disabled along with
        ' the buttons.
        Me.cboFields.Enabled = False
        ' The compare list is preselected below but stays disabled until a table is loaded.
        Me.cboCompare.Enabled = False

        'Set default table
        With Me.cboTable

            'admin tables
            .Items.Add("*** Admin ***")
            ' Every name added to this list needs a matching Case in cboTable_SelectedItemChanged
            ' to be filled, and one in UpdateDatabase to be saved, spelled the same in all three
            ' places. A name with no Case falls to Case Else and only disables filtering.
            .Items.Add("000DBVersion")
            ' The position of SHACC and SHUSR in this list has no bearing on where their Cases sit
            ' in the two Select blocks. Each Case label is matched by its text, so the order of
            ' Cases is free.
            .Items.Add("SHACC")
            .Items.Add("SHUSR")

            ' Blank spacer. Like the "***" headers, it matches no Case when chosen, so it disables
            ' filtering and UpdateDatabase skips it.
            .Items.Add(" ")

            'ap tables
            .Items.Add("*** AP Tables ***")
            ' Headers such as "*** AP Tables ***" are real list items and can be selected like any
            ' table name. They fall to Case Else.
            .Items.Add("AP1099Ven")
            .Items.Add("APCHK")
            .Items.Add("APCHKREG")
            .Items.Add("APDATINV")
            .Items.Add("APDATTEMP")
            .Items.Add("APREC")
            .Items.Add("APRECPAY")
            .Items.Add("APTRM")
            .Items.Add("APVEN")
            .Items.Add("APWCL")
            ' BRDEPOSITS sits under the AP header here, and its Cases in both Select blocks sit
            ' among the AP Cases. Keeping the order the same helps reading but has no effect on
            ' matching.
            .Items.Add("BRDEPOSITS")

            .Items.Add(" ")

            '' jc tables
            .Items.Add("*** JC Tables ***")
            ' ARCOUNTYTAX and ARSTATETAX are listed under the JC header. Their Cases sit with the
            ' JC Cases in both Select blocks, so a search for them under AR finds nothing.
            .Items.Add("ARCOUNTYTAX")
            .Items.Add("ARSTATETAX")
            .Items.Add("CODAT")
            .Items.Add("JCCSTEMP")
            .Items.Add("JCDATTEMP")
            .Items.Add("JCDES")
            .Items.Add("JCDRLNDR")
            .Items.Add("JCDRWDETAIL")
            .Items.Add("JCDRWHEADER")
            .Items.Add("JCDRWTEMPLATE")
            .Items.Add("JCJPH")
            .Items.Add("JCJTD")
            .Items.Add("JCPRJ")
            .Items.Add("JCSPH")
            .Items.Add("JCTEMP")

            .Items.Add(" ")

            '' gl tables
            .Items.Add("*** GL Tables ***")
            .Items.Add("GLCRTEMP")
            .Items.Add("GLDEPT")
            .Items.Add("GLDATTEMP")
            .Items.Add("GLSOR")
            .Items.Add("GLVOIDCHKTEMP")
            .Items.Add("GLVOIDINVTEMP")
            ' SHDAT and SHACT are listed under the GL header. Their Cases sit among the JC Cases,
            ' after JCDATTEMP, in both Select blocks.
            .Items.Add("SHDAT")
            .Items.Add("SHACT")

            .Items.Add(" ")

            '' ar tables
            .Items.Add("*** AR Tables ***")
            ' The list text is ARBILLCOD, while the adapter that serves it is named
            ' daARBILLCODEAdapter. The Case labels follow the list text, not the adapter name.
            .Items.Add("ARBILLCOD")
            .Items.Add("ARCUS")
            .Items.Add("ARDAT")
            .Items.Add("ARENTRY")
            .Items.Add("ARINVMASTER")
            .Items.Add("ARJCJTD")
            .Items.Add("ARTERM")

            ' Index 0 is the "*** Admin ***" header, so the form opens with no table filled and
            ' the filter controls still disabled.
            .SelectedIndex = 0
            'set preveous to the first item in the list
            strPrevTable = "*** Admin ***"

        End With

        ' Preselects "=" (Value "0"), so SelectedValue always holds a number when btnFilter_Click
        ' converts it with CInt.
        Me.cboCompare.SelectedIndex = 0

        'set initial focus
        Me.cboTable.Focus()

    End Sub

    '-------------------------------------------------------------------------------------------------------
    'Name:              frmGNSystemAdmin_Resize
    'Description:       form resize handler.  to resize grid when changing form size
    'Modified Date:     09/13/07

    Private Sub frmGNSystemAdmin_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize

        ' The offsets come from the outer form size, border and title bar included, and keep the
        ' grid between the filter row and the bottom buttons. For example, a form 400 high and 600
        ' wide gives a grid 255 high and 577 wide.
        Me.grdEX1.Height = Me.Height - 145
        Me.grdEX1.Width = Me.Width - 23

    End Sub

    '-------------------------------------------------------------------------------------------------------
    'Name:              frmGNSystemAdmin_FormClosed
    'Description:       on form close, dispose this form
    'Modified Date:     09/13/07

    Private Sub frmGNSystemAdmin_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        ' Only btnClose calls UpdateDatabase. Closing the form any other way reaches here without
        ' writing the current table's edits.
        Me.Dispose()

    End Sub

    '-------------------------------------------------------------------------------------------------------
    'Name:              EnableFilterButtons
    'Description:       enable buttons associated with filtering the grid
    'Modified Date:     09/13/07

    Private Sub EnableFilterButtons()

        ' Called at the end of every table Case, after cboFields has been filled and given a
        ' selection. When the filter button becomes usable there is therefore already a column
        ' name to filter on.
        Me.btnFilter.Enabled = True
        Me.btnNoFilter.Enabled = True
        Me.cboFields.Enabled = True
        Me.cboCompare.Enabled = True

    End Sub

    '-------------------------------------------------------------------------------------------------------
    'Name:              DisableFilterButtons
    'Description:       disable buttons associated with filtering the grid
    'Modified Date:     09/13/07

    Private Sub DisableFilterButtons()

        ' Called only from Case Else, for header, blank and unhandled names. The grid may still
        ' show rows after the rebind, but they cannot be filtered.
        Me.btnFilter.Enabled = False
        Me.btnNoFilter.Enabled = False

        'disable field and compare dropdown lists as well
        Me.cboFields.Enabled = False
        ' cboFields keeps the previous table's column names while disabled, because Case Else does
        ' not clear it. The next table Case clears and refills it.
        Me.cboCompare.Enabled = False

    End Sub

    '-------------------------------------------------------------------------------------------------------
    'Name:              cboTable_SelectedItemChanged
    'Description:       selected item in the combo box of tables changed.  load selected tables data
    'Modified Date:     09/18/07

    Private Sub cboTable_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTable.SelectedItemChanged

        ' One counter serves the column loop of every Case. Only one Case runs per call, so there
        ' is no overlap.
        Dim i As Integer

        'before changing table save off any changes from preveous table
        If strPrevTable <> String.Empty Then
            ' This must run before the Fill below and before strPrevTable is overwritten, because
            ' UpdateDatabase picks the table to save only from strPrevTable. Reversing the order
            ' would save the newly picked table instead of the one that was edited.
            UpdateDatabase()
        End If

        'save prev table
        strPrevTable = cboTable.Text

        'first fill specified table, and set grid data binding
        Select Case cboTable.Text
            '' admin tables
            Case "000DBVersion"
                ' Fill runs every time this table is picked, after the previous table's edits have
                ' been saved above.
                daDBVersionAdapter.Fill(frmMain.CometDataSet._000DBVersion)
                ' The With block after the Select sets the grid back to Unbound and binds again by
                ' name, so the binding left in force when this handler returns comes from
                ' SetDataBinding there. The Visual Basic member is _000DBVersion because an
                ' identifier cannot begin with a digit, while the list text and both Case labels
                ' keep the leading digits.
                grdEX1.DataSource = frmMain.CometDataSet._000DBVersion

                'fill field list
                cboFields.Items.Clear()
                ' The list holds the DataTable column names, which btnFilter_Click uses as keys
                ' into the grid's RootTable columns.
                For i = 0 To frmMain.CometDataSet._000DBVersion.Columns.Count - 1
                    ' For example, a table with 4 columns runs i from 0 to 3. It adds the 4 names
                    ' in the table's column order, and the list then shows the first of them.
                    cboFields.Items.Add(frmMain.CometDataSet._000DBVersion.Columns(i).ColumnName)
                Next
                ' Selecting the first column keeps cboFields.Text a usable column name for
                ' btnFilter_Click. A table with no columns would make index 0 out of range.
                cboFields.SelectedIndex = 0
                ' Filtering is enabled only after cboFields holds this table's columns, so
                ' btnFilter_Click cannot pick up a column name left from the previous table.
                EnableFilterButtons()
            ' The label must match the list text "AP1099Ven" exactly, mixed case included. The
            ' same label in UpdateDatabase must use the same adapter, daAP1099VENAdapter, so edits
            ' return through the adapter that loaded them.
            Case "AP1099Ven"
                daAP1099VENAdapter.Fill(frmMain.CometDataSet.AP1099Ven)
                grdEX1.DataSource = frmMain.CometDataSet.AP1099Ven

                'fill field list
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.AP1099Ven.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.AP1099Ven.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' Example of a switch: with APCHK edited and APVEN then picked, UpdateDatabase runs
            ' while strPrevTable is still "APCHK" and saves APCHK. strPrevTable then becomes
            ' "APVEN" and this Select fills APVEN.
            Case "APCHK"
                daAPCHKAdapter.Fill(frmMain.CometDataSet.APCHK)
                grdEX1.DataSource = frmMain.CometDataSet.APCHK

                'fill field list
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.APCHK.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.APCHK.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' Case labels are compared as whole strings, so "APCHK" never matches "APCHKREG". The
            ' order of these two Cases has no effect.
            Case "APCHKREG"
                daAPCHKREGAdapter.Fill(frmMain.CometDataSet.APCHKREG)
                grdEX1.DataSource = frmMain.CometDataSet.APCHKREG

                'fill field list
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.APCHKREG.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.APCHKREG.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' The data set member is written ApDatInv here and APDatInv in UpdateDatabase. Visual
            ' Basic names are not case sensitive, so both refer to the same table. Only the quoted
            ' Case label has to match the list text exactly.
            Case "APDATINV"
                daAPDATInvAdapter.Fill(frmMain.CometDataSet.ApDatInv)
                grdEX1.DataSource = frmMain.CometDataSet.ApDatInv

                'fill field list
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.ApDatInv.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.ApDatInv.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' APDATTEMP is filled and saved through daAPDATTEMPAdapter in both Select blocks.
            ' Renaming the list item means changing both labels as well.
            Case "APDATTEMP"
                daAPDATTEMPAdapter.Fill(frmMain.CometDataSet.APDATTEMP)
                grdEX1.DataSource = frmMain.CometDataSet.APDATTEMP

                'fill field list
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.APDATTEMP.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.APDATTEMP.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' As with APCHK and APCHKREG, "APREC" and "APRECPAY" are separate whole-string labels
            ' that share a prefix. Neither one can catch the other.
            Case "APREC"
                daAPRECAdapter.Fill(frmMain.CometDataSet.APREC)
                grdEX1.DataSource = frmMain.CometDataSet.APREC

                'fill field list
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.APREC.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.APREC.Columns(i).ColumnName)
                Next
                ' The compare operator and the filter text are not reset when the table changes,
                ' so a later Filter click reuses them against this table's first column unless the
                ' user changes them.
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' APRECPAY goes through daAPRECPAYAdapter here and in its UpdateDatabase Case.
            Case "APRECPAY"
                daAPRECPAYAdapter.Fill(frmMain.CometDataSet.APRECPAY)
                grdEX1.DataSource = frmMain.CometDataSet.APRECPAY

                'fill field list
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.APRECPAY.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.APRECPAY.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' APTRM follows the same steps as the other tables: fill, set the data source, list
            ' the columns, select the first column, then enable filtering.
            Case "APTRM"
                daAPTRMAdapter.Fill(frmMain.CometDataSet.APTRM)
                grdEX1.DataSource = frmMain.CometDataSet.APTRM

                'fill field list
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.APTRM.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.APTRM.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' The adapter is spelled daAPVenAdapter and the data set member APVEN. Both Select
            ' blocks use this same pair.
            Case "APVEN"
                daAPVenAdapter.Fill(frmMain.CometDataSet.APVEN)
                grdEX1.DataSource = frmMain.CometDataSet.APVEN

                'fill field list
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.APVEN.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.APVEN.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' Picking APWCL saves the table shown before it, then reloads APWCL from the database.
            ' Edits saved earlier come back from the database, not from the previous grid
            ' contents.
            Case "APWCL"
                daAPWCLAdapter.Fill(frmMain.CometDataSet.APWCL)
                grdEX1.DataSource = frmMain.CometDataSet.APWCL

                'fill field list
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.APWCL.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.APWCL.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' The data set member is BRDeposits and the label is BRDEPOSITS. Only the label is
            ' compared with the list text.
            Case "BRDEPOSITS"
                daBRDepositsAdapter.Fill(frmMain.CometDataSet.BRDeposits)
                grdEX1.DataSource = frmMain.CometDataSet.BRDeposits

                'fill field list
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.BRDeposits.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.BRDeposits.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' JCDES is handled among the AP Cases here although the list shows it under the JC
            ' header. Placement does not affect matching.
            Case "JCDES"
                daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
                grdEX1.DataSource = frmMain.CometDataSet.JCDES

                'fill field list
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.JCDES.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.JCDES.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' JCJPH uses daJCJPHAdapter in both Select blocks.
            Case "JCJPH"
                daJCJPHAdapter.Fill(frmMain.CometDataSet.JCJPH)
                grdEX1.DataSource = frmMain.CometDataSet.JCJPH

                'fill field list
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.JCJPH.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.JCJPH.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' JCJTD is filled through daJCJTDAdapter. ARJCJTD is a separate table with its own
            ' adapter and its own Case.
            Case "JCJTD"
                daJCJTDAdapter.Fill(frmMain.CometDataSet.JCJTD)
                grdEX1.DataSource = frmMain.CometDataSet.JCJTD

                'fill field list
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.JCJTD.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.JCJTD.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' JCPRJ follows the common pattern. Its saved counterpart is the JCPRJ Case in
            ' UpdateDatabase.
            Case "JCPRJ"
                daJCPRJAdapter.Fill(frmMain.CometDataSet.JCPRJ)
                grdEX1.DataSource = frmMain.CometDataSet.JCPRJ

                'fill field list
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.JCPRJ.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.JCPRJ.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' JCSPH is the last of the Cases placed before the '' jc tables mark. The mark is only
            ' a comment and does not group or order matching.
            Case "JCSPH"
                daJCSPHAdapter.Fill(frmMain.CometDataSet.JCSPH)
                grdEX1.DataSource = frmMain.CometDataSet.JCSPH

                'fill field list
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.JCSPH.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.JCSPH.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()

            '' jc tables
            Case "CODAT"
                ' CODAT is the first Case after the '' jc tables mark and is filled through
                ' daCODATAdapter.
                daCODATAdapter.Fill(frmMain.CometDataSet.CODAT)
                grdEX1.DataSource = frmMain.CometDataSet.CODAT

                'fill field list
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.CODAT.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.CODAT.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' JCCSTEMP has its own adapter, daJCCSTEMPAdapter, and its own Case in UpdateDatabase,
            ' spelled the same.
            Case "JCCSTEMP"
                daJCCSTEMPAdapter.Fill(frmMain.CometDataSet.JCCSTEMP)
                grdEX1.DataSource = frmMain.CometDataSet.JCCSTEMP

                'fill field list
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.JCCSTEMP.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.JCCSTEMP.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' JCDATTEMP is loaded like the other JC tables. Its edits are written when another
            ' item is chosen or the form is saved.
            Case "JCDATTEMP"
                daJCDATTEMPAdapter.Fill(frmMain.CometDataSet.JCDATTEMP)
                grdEX1.DataSource = frmMain.CometDataSet.JCDATTEMP

                'fill field list
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.JCDATTEMP.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.JCDATTEMP.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' SHDAT is listed under GL and handled here among the JC Cases. The SHDAT label in
            ' UpdateDatabase sits in the same place.
            Case "SHDAT"
                daSHDATAdapter.Fill(frmMain.CometDataSet.SHDAT)
                grdEX1.DataSource = frmMain.CometDataSet.SHDAT

                'fill field list
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.SHDAT.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.SHDAT.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' SHACT uses daSHACTAdapter. SHACC is a different admin table handled at the end of
            ' this Select.
            Case "SHACT"
                daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
                grdEX1.DataSource = frmMain.CometDataSet.SHACT

                'fill field list
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.SHACT.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.SHACT.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' This and the following Cases leave out the 'fill field list comment but run the same
            ' steps. The member is written ArCountytax, which differs only in case from the label
            ' and refers to the same table.
            Case "ARCOUNTYTAX"
                daArCountyTaxAdapter.Fill(frmMain.CometDataSet.ArCountytax)
                grdEX1.DataSource = frmMain.CometDataSet.ArCountytax
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.ArCountytax.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.ArCountytax.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' ARSTATETAX is filled through daArStateTaxAdapter. Its Case in UpdateDatabase uses
            ' the same adapter and member.
            Case "ARSTATETAX"
                daArStateTaxAdapter.Fill(frmMain.CometDataSet.ArStateTax)
                grdEX1.DataSource = frmMain.CometDataSet.ArStateTax
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.ArStateTax.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.ArStateTax.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' JCDRLNDR maps to the data set member JCDrLndr. Only the quoted label has to match
            ' the list text.
            Case "JCDRLNDR"
                daJCDrLndrAdapter.Fill(frmMain.CometDataSet.JCDrLndr)
                grdEX1.DataSource = frmMain.CometDataSet.JCDrLndr
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.JCDrLndr.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.JCDrLndr.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' The three JCDRW labels share a prefix but are matched as whole strings, so each
            ' picks only its own table.
            Case "JCDRWDETAIL"
                daJCDrwDetailAdapter.Fill(frmMain.CometDataSet.JCDrwDetail)
                grdEX1.DataSource = frmMain.CometDataSet.JCDrwDetail
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.JCDrwDetail.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.JCDrwDetail.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' JCDRWHEADER is filled through daJCDrwHeaderAdapter.
            Case "JCDRWHEADER"
                daJCDrwHeaderAdapter.Fill(frmMain.CometDataSet.JCDrwHeader)
                grdEX1.DataSource = frmMain.CometDataSet.JCDrwHeader
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.JCDrwHeader.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.JCDrwHeader.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' JCDRWTEMPLATE is filled through daJCDrwTemplateAdapter. Its column names are listed
            ' in the table's column order.
            Case "JCDRWTEMPLATE"
                daJCDrwTemplateAdapter.Fill(frmMain.CometDataSet.JCDrwTemplate)
                grdEX1.DataSource = frmMain.CometDataSet.JCDrwTemplate
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.JCDrwTemplate.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.JCDrwTemplate.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()

            '' gl tables
            Case "GLDEPT"
                ' GLDEPT is the first GL Case. The data set member is GLDept and the adapter
                ' daGLDeptAdapter.
                daGLDeptAdapter.Fill(frmMain.CometDataSet.GLDept)
                grdEX1.DataSource = frmMain.CometDataSet.GLDept

                'fill field list
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.GLDept.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.GLDept.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' The GL Cases here are in a different order from the list (GLCRTEMP comes first
            ' there). The order has no effect.
            Case "GLDATTEMP"
                daGLDATTEMPAdapter.Fill(frmMain.CometDataSet.GLDATTEMP)
                grdEX1.DataSource = frmMain.CometDataSet.GLDATTEMP

                'fill field list
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.GLDATTEMP.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.GLDATTEMP.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' GLCRTEMP uses daGLCRTEMPAdapter in both Select blocks.
            Case "GLCRTEMP"
                daGLCRTEMPAdapter.Fill(frmMain.CometDataSet.GLCRTEMP)
                grdEX1.DataSource = frmMain.CometDataSet.GLCRTEMP

                'fill field list
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.GLCRTEMP.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.GLCRTEMP.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()

            ' GLSOR is the last GL Case. GLVOIDCHKTEMP and GLVOIDINVTEMP from the list have no
            ' Case here, so choosing either one reaches Case Else.
            Case "GLSOR"
                daGLSORAdapter.Fill(frmMain.CometDataSet.GLSOR)
                grdEX1.DataSource = frmMain.CometDataSet.GLSOR

                'fill field list
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.GLSOR.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.GLSOR.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()

            '' ar tables
            Case "ARBILLCOD"
                ' The label is ARBILLCOD while the adapter is daARBILLCODEAdapter. The
                ' UpdateDatabase Case uses the same adapter and the member ArBillCod.
                daARBILLCODEAdapter.Fill(frmMain.CometDataSet.ArBillCod)
                grdEX1.DataSource = frmMain.CometDataSet.ArBillCod
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.ArBillCod.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.ArBillCod.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' ARCUS maps to the member ArCus and the adapter daARCusAdapter.
            Case "ARCUS"
                daARCusAdapter.Fill(frmMain.CometDataSet.ArCus)
                grdEX1.DataSource = frmMain.CometDataSet.ArCus
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.ArCus.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.ArCus.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' ARDAT is filled through daARDatAdapter. ARDAT and SHDAT are separate tables with
            ' separate adapters.
            Case "ARDAT"
                daARDatAdapter.Fill(frmMain.CometDataSet.ARDAT)
                grdEX1.DataSource = frmMain.CometDataSet.ARDAT
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.ARDAT.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.ARDAT.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' AREntry is the member behind the ARENTRY label. Both Select blocks use
            ' daAREntryAdapter for it.
            Case "ARENTRY"
                daAREntryAdapter.Fill(frmMain.CometDataSet.AREntry)
                grdEX1.DataSource = frmMain.CometDataSet.AREntry
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.AREntry.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.AREntry.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' ARINVMASTER uses daARInvMasterAdapter for both Fill and Update.
            Case "ARINVMASTER"
                daARInvMasterAdapter.Fill(frmMain.CometDataSet.ArInvMaster)
                grdEX1.DataSource = frmMain.CometDataSet.ArInvMaster
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.ArInvMaster.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.ArInvMaster.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' ARJCJTD has its own adapter, daARJCJTDAdapter, distinct from the one for JCJTD.
            Case "ARJCJTD"
                daARJCJTDAdapter.Fill(frmMain.CometDataSet.ARJCJTD)
                grdEX1.DataSource = frmMain.CometDataSet.ARJCJTD
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.ARJCJTD.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.ARJCJTD.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' ARTERM maps to ArTerm. APTRM is a different table with its own Case.
            Case "ARTERM"
                daARTermAdapter.Fill(frmMain.CometDataSet.ArTerm)
                grdEX1.DataSource = frmMain.CometDataSet.ArTerm
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.ArTerm.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.ArTerm.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()

            '' admin tables
            Case "SHUSR"
                ' SHUSR appears near the top of the list but is handled at the end of this Select.
                daSHUSRAdapter.Fill(frmMain.CometDataSet.SHUSR)
                grdEX1.DataSource = frmMain.CometDataSet.SHUSR

                'fill field list
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.SHUSR.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.SHUSR.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()
            ' SHACC is the last table Case. A new table added after it needs its own Case here and
            ' in UpdateDatabase.
            Case "SHACC"
                daSHACCAdapter.Fill(frmMain.CometDataSet.SHACC)
                grdEX1.DataSource = frmMain.CometDataSet.SHACC

                'fill field list
                cboFields.Items.Clear()
                For i = 0 To frmMain.CometDataSet.SHACC.Columns.Count - 1
                    cboFields.Items.Add(frmMain.CometDataSet.SHACC.Columns(i).ColumnName)
                Next
                cboFields.SelectedIndex = 0
                EnableFilterButtons()

            ' Reached by the headers, the blank spacers and any list name without a label.
            ' cboFields is not cleared here, and the grid is still rebound below using the chosen
            ' text.
            Case Else

                '' disable all filter buttons
                DisableFilterButtons()
        End Select

        ' Rebinding runs after every Case. The grid goes Unbound first, then RetrieveStructure
        ' rebuilds its columns from the newly chosen table, so btnFilter_Click can find the column
        ' names listed in cboFields.
        With Me.grdEX1
            .BoundMode = BoundMode.Unbound
            ' The data member is the raw list text, so a header such as "*** JC Tables ***" is
            ' passed here unchanged when it is chosen.
            .DataMember = Me.cboTable.Text
            ' RetrieveStructure builds the columns that btnFilter_Click later looks up by the
            ' names held in cboFields.
            .RetrieveStructure()
            ' Binds by name, so cboTable.Text must also be the name of a table in
            ' frmMain.CometDataSet.
            .SetDataBinding(frmMain.CometDataSet, cboTable.Text)
        End With

    End Sub

    '-------------------------------------------------------------------------------------------------------
    'Name:              UpdateDatabase
    'Description:       update data back into the database
    'Modified Date:     09/14/07

    Private Sub UpdateDatabase()

        'update database with the change
        Select Case strPrevTable
            '' admin tables
            Case "000DBVersion"
                ' GetChanges returns Nothing when the table has no added, modified or deleted
                ' rows, so the Nothing check has to come before Rows.Count.
                Dim objChanges As DataTable = frmMain.CometDataSet._000DBVersion.GetChanges
                ' The data set belongs to frmMain, so these pending rows are the same rows the
                ' grid edited. They stay there whether or not this save succeeds.
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            ' Update sends inserts, updates and deletes through this adapter's
                            ' commands, including rows marked by btnDelete_Click.
                            daDBVersionAdapter.Update(frmMain.CometDataSet._000DBVersion)
                            ' Runs only after Update succeeds. It marks the rows unchanged, so the
                            ' next GetChanges for this table returns Nothing.
                            frmMain.CometDataSet._000DBVersion.AcceptChanges()
                        Catch ex As Exception
                            ' The error is shown and swallowed, so the table switch or close
                            ' carries on. AcceptChanges is skipped, so rows not yet sent keep
                            ' their pending state in frmMain.CometDataSet, and the next save of
                            ' this table tries them again.
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' AP1099Ven is saved through daAP1099VENAdapter, the same adapter that filled it.
            ' GetChanges returns a separate table holding only the changed rows, which serves here
            ' only as a test. Update below is given the whole table and sends each row according
            ' to its row state.
            Case "AP1099Ven"
                Dim objChanges As DataTable = frmMain.CometDataSet.AP1099Ven.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daAP1099VENAdapter.Update(frmMain.CometDataSet.AP1099Ven)
                            frmMain.CometDataSet.AP1099Ven.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' objChanges is declared inside each Case block, so each Case has its own variable of
            ' that name without conflict. It is released when the block ends.
            Case "APCHK"
                Dim objChanges As DataTable = frmMain.CometDataSet.APCHK.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daAPCHKAdapter.Update(frmMain.CometDataSet.APCHK)
                            frmMain.CometDataSet.APCHK.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' The APCHKREG save uses daAPCHKREGAdapter. A label that differs from the one in the
            ' fill Select would leave this table's edits unsaved, with no message.
            Case "APCHKREG"
                Dim objChanges As DataTable = frmMain.CometDataSet.APCHKREG.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daAPCHKREGAdapter.Update(frmMain.CometDataSet.APCHKREG)
                            frmMain.CometDataSet.APCHKREG.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' The member is written APDatInv here and ApDatInv in the fill Select. Both refer to
            ' the same table because Visual Basic names ignore case.
            Case "APDATINV"
                Dim objChanges As DataTable = frmMain.CometDataSet.APDatInv.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daAPDATInvAdapter.Update(frmMain.CometDataSet.APDatInv)
                            frmMain.CometDataSet.APDatInv.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' APDATTEMP edits go out through daAPDATTEMPAdapter.
            Case "APDATTEMP"
                Dim objChanges As DataTable = frmMain.CometDataSet.APDATTEMP.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daAPDATTEMPAdapter.Update(frmMain.CometDataSet.APDATTEMP)
                            frmMain.CometDataSet.APDATTEMP.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' Example: a user changes two APREC rows and deletes one, then picks another table.
            ' GetChanges holds 3 rows, Update sends 2 updates and 1 delete, and AcceptChanges then
            ' clears the pending state.
            Case "APREC"
                Dim objChanges As DataTable = frmMain.CometDataSet.APREC.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daAPRECAdapter.Update(frmMain.CometDataSet.APREC)
                            frmMain.CometDataSet.APREC.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' APRECPAY is saved through daAPRECPAYAdapter.
            Case "APRECPAY"
                Dim objChanges As DataTable = frmMain.CometDataSet.APRECPAY.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daAPRECPAYAdapter.Update(frmMain.CometDataSet.APRECPAY)
                            frmMain.CometDataSet.APRECPAY.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' APTRM edits are written only when strPrevTable is "APTRM", that is, when the user
            ' leaves APTRM or closes with Save while it is shown.
            Case "APTRM"
                Dim objChanges As DataTable = frmMain.CometDataSet.APTRM.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daAPTRMAdapter.Update(frmMain.CometDataSet.APTRM)
                            frmMain.CometDataSet.APTRM.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' APVEN saves through daAPVenAdapter, the same adapter that filled it.
            Case "APVEN"
                Dim objChanges As DataTable = frmMain.CometDataSet.APVEN.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daAPVenAdapter.Update(frmMain.CometDataSet.APVEN)
                            frmMain.CometDataSet.APVEN.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' APWCL is saved with daAPWCLAdapter. A failure shows the message and leaves the rows
            ' pending.
            Case "APWCL"
                Dim objChanges As DataTable = frmMain.CometDataSet.APWCL.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daAPWCLAdapter.Update(frmMain.CometDataSet.APWCL)
                            frmMain.CometDataSet.APWCL.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' BRDEPOSITS is saved from the member BRDeposits through daBRDepositsAdapter.
            Case "BRDEPOSITS"
                Dim objChanges As DataTable = frmMain.CometDataSet.BRDeposits.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daBRDepositsAdapter.Update(frmMain.CometDataSet.BRDeposits)
                            frmMain.CometDataSet.BRDeposits.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' JCDES is saved through daJCDESAdapter.
            Case "JCDES"
                Dim objChanges As DataTable = frmMain.CometDataSet.JCDES.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daJCDESAdapter.Update(frmMain.CometDataSet.JCDES)
                            frmMain.CometDataSet.JCDES.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' JCJPH is saved through daJCJPHAdapter.
            Case "JCJPH"
                Dim objChanges As DataTable = frmMain.CometDataSet.JCJPH.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daJCJPHAdapter.Update(frmMain.CometDataSet.JCJPH)
                            frmMain.CometDataSet.JCJPH.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' JCJTD is saved through daJCJTDAdapter. ARJCJTD has its own Case further down.
            Case "JCJTD"
                Dim objChanges As DataTable = frmMain.CometDataSet.JCJTD.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daJCJTDAdapter.Update(frmMain.CometDataSet.JCJTD)
                            frmMain.CometDataSet.JCJTD.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' JCPRJ is saved through daJCPRJAdapter.
            Case "JCPRJ"
                Dim objChanges As DataTable = frmMain.CometDataSet.JCPRJ.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daJCPRJAdapter.Update(frmMain.CometDataSet.JCPRJ)
                            frmMain.CometDataSet.JCPRJ.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' JCSPH is saved through daJCSPHAdapter.
            Case "JCSPH"
                Dim objChanges As DataTable = frmMain.CometDataSet.JCSPH.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daJCSPHAdapter.Update(frmMain.CometDataSet.JCSPH)
                            frmMain.CometDataSet.JCSPH.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If

            '' jc tables
            Case "CODAT"
                ' CODAT is saved through daCODATAdapter, like the other tables, only when it has
                ' pending rows.
                Dim objChanges As DataTable = frmMain.CometDataSet.CODAT.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daCODATAdapter.Update(frmMain.CometDataSet.CODAT)
                            frmMain.CometDataSet.CODAT.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' JCCSTEMP is saved through daJCCSTEMPAdapter.
            Case "JCCSTEMP"
                Dim objChanges As DataTable = frmMain.CometDataSet.JCCSTEMP.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daJCCSTEMPAdapter.Update(frmMain.CometDataSet.JCCSTEMP)
                            frmMain.CometDataSet.JCCSTEMP.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' JCDATTEMP is saved through daJCDATTEMPAdapter.
            Case "JCDATTEMP"
                Dim objChanges As DataTable = frmMain.CometDataSet.JCDATTEMP.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daJCDATTEMPAdapter.Update(frmMain.CometDataSet.JCDATTEMP)
                            frmMain.CometDataSet.JCDATTEMP.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' SHDAT sits among the JC Cases here, as in the fill Select.
            Case "SHDAT"
                Dim objChanges As DataTable = frmMain.CometDataSet.SHDAT.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daSHDATAdapter.Update(frmMain.CometDataSet.SHDAT)
                            frmMain.CometDataSet.SHDAT.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' SHACT is saved through daSHACTAdapter.
            Case "SHACT"
                Dim objChanges As DataTable = frmMain.CometDataSet.SHACT.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daSHACTAdapter.Update(frmMain.CometDataSet.SHACT)
                            frmMain.CometDataSet.SHACT.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' ARCOUNTYTAX is saved from the member ArCountytax through daArCountyTaxAdapter.
            Case "ARCOUNTYTAX"
                Dim objChanges As DataTable = frmMain.CometDataSet.ArCountytax.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daArCountyTaxAdapter.Update(frmMain.CometDataSet.ArCountytax)
                            frmMain.CometDataSet.ArCountytax.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' ARSTATETAX is saved through daArStateTaxAdapter.
            Case "ARSTATETAX"
                Dim objChanges As DataTable = frmMain.CometDataSet.ArStateTax.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daArStateTaxAdapter.Update(frmMain.CometDataSet.ArStateTax)
                            frmMain.CometDataSet.ArStateTax.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' JCDRLNDR is saved from JCDrLndr through daJCDrLndrAdapter.
            Case "JCDRLNDR"
                Dim objChanges As DataTable = frmMain.CometDataSet.JCDrLndr.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daJCDrLndrAdapter.Update(frmMain.CometDataSet.JCDrLndr)
                            frmMain.CometDataSet.JCDrLndr.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' JCDRWDETAIL is saved through daJCDrwDetailAdapter.
            Case "JCDRWDETAIL"
                Dim objChanges As DataTable = frmMain.CometDataSet.JCDrwDetail.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daJCDrwDetailAdapter.Update(frmMain.CometDataSet.JCDrwDetail)
                            frmMain.CometDataSet.JCDrwDetail.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' JCDRWHEADER is saved through daJCDrwHeaderAdapter.
            Case "JCDRWHEADER"
                Dim objChanges As DataTable = frmMain.CometDataSet.JCDrwHeader.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daJCDrwHeaderAdapter.Update(frmMain.CometDataSet.JCDrwHeader)
                            frmMain.CometDataSet.JCDrwHeader.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' JCDRWTEMPLATE is saved through daJCDrwTemplateAdapter.
            Case "JCDRWTEMPLATE"
                Dim objChanges As DataTable = frmMain.CometDataSet.JCDrwTemplate.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daJCDrwTemplateAdapter.Update(frmMain.CometDataSet.JCDrwTemplate)
                            frmMain.CometDataSet.JCDrwTemplate.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If

            '' gl tables
            Case "GLDEPT"
                ' GLDEPT is saved from the member GLDept through daGLDeptAdapter.
                Dim objChanges As DataTable = frmMain.CometDataSet.GLDept.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daGLDeptAdapter.Update(frmMain.CometDataSet.GLDept)
                            frmMain.CometDataSet.GLDept.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' GLDATTEMP is saved through daGLDATTEMPAdapter.
            Case "GLDATTEMP"
                Dim objChanges As DataTable = frmMain.CometDataSet.GLDATTEMP.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daGLDATTEMPAdapter.Update(frmMain.CometDataSet.GLDATTEMP)
                            frmMain.CometDataSet.GLDATTEMP.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' GLCRTEMP is saved through daGLCRTEMPAdapter.
            Case "GLCRTEMP"
                Dim objChanges As DataTable = frmMain.CometDataSet.GLCRTEMP.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daGLCRTEMPAdapter.Update(frmMain.CometDataSet.GLCRTEMP)
                            frmMain.CometDataSet.GLCRTEMP.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' GLSOR is saved through daGLSORAdapter.
            Case "GLSOR"
                Dim objChanges As DataTable = frmMain.CometDataSet.GLSOR.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daGLSORAdapter.Update(frmMain.CometDataSet.GLSOR)
                            frmMain.CometDataSet.GLSOR.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If

            '' ar tables
            Case "ARBILLCOD"
                ' ARBILLCOD is saved from ArBillCod through daARBILLCODEAdapter.
                Dim objChanges As DataTable = frmMain.CometDataSet.ArBillCod.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daARBILLCODEAdapter.Update(frmMain.CometDataSet.ArBillCod)
                            frmMain.CometDataSet.ArBillCod.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' ARCUS is saved through daARCusAdapter.
            Case "ARCUS"
                Dim objChanges As DataTable = frmMain.CometDataSet.ArCus.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daARCusAdapter.Update(frmMain.CometDataSet.ArCus)
                            frmMain.CometDataSet.ArCus.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' ARDAT is saved through daARDatAdapter.
            Case "ARDAT"
                Dim objChanges As DataTable = frmMain.CometDataSet.ARDAT.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daARDatAdapter.Update(frmMain.CometDataSet.ARDAT)
                            frmMain.CometDataSet.ARDAT.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' ARENTRY is saved through daAREntryAdapter.
            Case "ARENTRY"
                Dim objChanges As DataTable = frmMain.CometDataSet.AREntry.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daAREntryAdapter.Update(frmMain.CometDataSet.AREntry)
                            frmMain.CometDataSet.AREntry.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' ARINVMASTER is saved through daARInvMasterAdapter.
            Case "ARINVMASTER"
                Dim objChanges As DataTable = frmMain.CometDataSet.ArInvMaster.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daARInvMasterAdapter.Update(frmMain.CometDataSet.ArInvMaster)
                            frmMain.CometDataSet.ArInvMaster.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' ARJCJTD is saved through daARJCJTDAdapter.
            Case "ARJCJTD"
                Dim objChanges As DataTable = frmMain.CometDataSet.ARJCJTD.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daARJCJTDAdapter.Update(frmMain.CometDataSet.ARJCJTD)
                            frmMain.CometDataSet.ARJCJTD.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' ARTERM is saved through daARTermAdapter.
            Case "ARTERM"
                Dim objChanges As DataTable = frmMain.CometDataSet.ArTerm.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daARTermAdapter.Update(frmMain.CometDataSet.ArTerm)
                            frmMain.CometDataSet.ArTerm.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If

            '' admin tables
            Case "SHUSR"
                ' SHUSR is saved through daSHUSRAdapter.
                Dim objChanges As DataTable = frmMain.CometDataSet.SHUSR.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daSHUSRAdapter.Update(frmMain.CometDataSet.SHUSR)
                            frmMain.CometDataSet.SHUSR.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
            ' SHACC is the last Case. A header, a blank or an unhandled name in strPrevTable
            ' passes through this Select without a match, so nothing is written.
            Case "SHACC"
                Dim objChanges As DataTable = frmMain.CometDataSet.SHACC.GetChanges
                If Not (objChanges Is Nothing) Then
                    If objChanges.Rows.Count > 0 Then
                        Try
                            daSHACCAdapter.Update(frmMain.CometDataSet.SHACC)
                            frmMain.CometDataSet.SHACC.AcceptChanges()
                        Catch ex As Exception
                            MessageBox.Show("Database update failed with error: " & ex.Message, "Database Update Failed", MessageBoxButtons.OK)
                        End Try
                    End If
                End If
        End Select


    End Sub

    '-------------------------------------------------------------------------------------------------------
    'Name:              btnClose_Click
    'Description:       save off any last changes and close
    'Modified Date:     09/14/07

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        ' Not set back, because the form is disposed straight after.
        Me.Cursor = Cursors.WaitCursor

        ' Saves only the table named in strPrevTable, which is the one now shown. Tables viewed
        ' earlier were saved when the selection moved away from them.
        UpdateDatabase()

        ' Disposal runs even when UpdateDatabase has just shown a failure message. The unsent rows
        ' stay pending in frmMain.CometDataSet, and they are written only if this table is saved
        ' again later.
        Me.Dispose()

    End Sub

    '-------------------------------------------------------------------------------------------------------
    'Name:              btnDelete_Click
    'Description:       delete record from database as a whole
    'Modified Date:     09/14/07

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        ' Keeps CurrentRow from being used when the grid shows no rows.
        If grdEX1.RowCount > 0 Then
            ' The row is marked only after the user answers Yes. Any other answer leaves the grid
            ' unchanged.
            If MessageBox.Show("Are you sure you want to delete the selected record?", "Delete Record", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                ' Marks the row deleted in the bound DataTable. The database row goes away only
                ' when UpdateDatabase next runs for this table, on a table switch or Save and
                ' Close.
                grdEX1.CurrentRow.Delete()
            End If
        Else
            ' Reached when the grid has no rows, for example after a header is chosen or when the
            ' loaded table is empty.
            MsgBox("No records are available to delete.  Please select a table.", MsgBoxStyle.OkOnly, "Delete")
        End If

    End Sub

    '-------------------------------------------------------------------------------------------------------
    'Name:              btnCancel_Click
    'Description:       cancel any last changes to database and close
    'Modified Date:     09/14/07

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' Also reached with the Escape key, because the designer sets this button as the form's
        ' CancelButton. There is no UpdateDatabase call here, so edits made since the last table
        ' switch are not written to the database. They are rejected in frmMain.CometDataSet so
        ' they are not saved later.
        Dim objTable As DataTable = frmMain.CometDataSet.Tables(strPrevTable)
        ' Tables returns Nothing when no table has that name. For example, after "*** Admin ***"
        ' or a blank item is chosen, the lookup finds nothing and there is nothing to reject.
        If Not (objTable Is Nothing) Then
            ' RejectChanges puts modified rows back to their original values, removes added rows
            ' and restores rows marked deleted, including those deleted through btnDelete_Click.
            ' Only the table named in strPrevTable is affected. Tables left earlier were already
            ' saved when the selection moved away from them.
            objTable.RejectChanges()
        End If
        ' Dispose runs even when no table was found, so Cancel closes the form in every case.
        Me.Dispose()

    End Sub

    '-------------------------------------------------------------------------------------------------------
    'Name:              btnFilter_Click
    'Description:       apply selected filter against the grid
    'Modified Date:     09/18/07

    Private Sub btnFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilter.Click

        'remove any pervious filters
        Me.grdEX1.RemoveFilters()

        'find the specified column
        Dim objColumn As GridEXColumn = Me.grdEX1.RootTable.Columns(Me.cboFields.Text)
        ' Built fresh on each click from the current column, operator and text. RemoveFilters
        ' above has already dropped the previous condition, so conditions do not pile up.
        Dim objCondition As GridEXFilterCondition
        ' The Value string of the chosen item, set in the designer, is converted with CInt and
        ' cast to ConditionOperator, so the text shown and the operator applied are linked only
        ' through that Value. For example, choosing ">" gives "2", and CInt turns it into 2. The
        ' items are listed as =, <, >, <=, >=, <>, which is not the order of their Values, so
        ' reordering items changes nothing but editing a Value changes which operator runs. The
        ' designer's MaxLength holds the filter text to 20 characters.
        objCondition = New GridEXFilterCondition(objColumn, CType(CInt(Me.cboCompare.SelectedValue), Janus.Windows.GridEX.ConditionOperator), Me.txtFilterText.Text)

        'apply to grids data set
        Me.grdEX1.RootTable.FilterCondition = objCondition

    End Sub

    '-------------------------------------------------------------------------------------------------------
    'Name:              btnNoFilter_Click
    'Description:       remove existing filter and re-show all data
    'Modified Date:     09/18/07

    Private Sub btnNoFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNoFilter.Click

        'remove any existing filters
        Me.grdEX1.RemoveFilters()

        'clear existing filter text
        Me.txtFilterText.Text = String.Empty

    End Sub

End Class
