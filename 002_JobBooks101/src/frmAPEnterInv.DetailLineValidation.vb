' Validates and fills in the detail lines of an A/P invoice as they are edited in the grdEX1 grid,
' and accepts the invoice once its header and lines are complete. Cell-change handling keeps the
' form-level tmpTerm and tmpDate as the last accepted term and invoice date, puts them back when a
' cell is cleared, and calls ValidateTermSelection and then UpdateDetailLineInfo after each term
' change. Cell updates check project, job, phase and G/L account entries against tables in the
' shared frmMain.CometDataSet, filling each table through its adapter only when it has no rows,
' and cancel the edit with a message when a lookup fails. A valid job or phase pulls the G/L
' account from the job description row, shows or hides the closed-job label and calls
' CheckPhaseEstJC with the line amount.
Partial Public Class frmAPEnterInv
    Inherits System.Windows.Forms.Form


#Region "GridEX"

    ''' <summary>
    ''' Runs before the grid moves to another cell; the Select keys on e.Column, and each branch
    ''' reconciles the current row's term and invoice date with the saved tmpTerm and tmpDate so
    ''' that a cleared cell can be refilled.
    ''' </summary>
    Private Sub grdEX1_CurrentCellChanging(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.CurrentCellChangingEventArgs) Handles grdEX1.CurrentCellChanging

        If Not e.Column Is Nothing Then
            Select Case e.Column.Key
                Case "Selector"

                    'get the existing vendor record data
                    If EditMode Then
                        ' tmpTerm of 0 means no term has been saved yet, so in edit mode the row's
                        ' existing term and date are captured only once; later visits to the
                        ' selector keep that first snapshot.
                        If tmpTerm = 0 Then
                            tmpTerm = grdEX1.CurrentRow.Cells("DatTerm").Value
                            tmpDate = grdEX1.CurrentRow.Cells("DatIDat").Value
                        End If
                    End If
                Case "DatTerm"
                    If Not grdEX1.CurrentRow Is Nothing Then
                        ' An empty term cell means the user deleted the term; both branches below
                        ' refill the term and the saved date rather than leave the line without
                        ' one.
                        If (grdEX1.CurrentRow.Cells("DatTerm").Text = "") Then
                            'if delete term, need to default back to vendor term
                            If DefaultVendorTerm = tmpTerm Then
                                grdEX1.SetValue("DatTerm", DefaultVendorTerm)
                                tmpTerm = grdEX1.CurrentRow.Cells("DatTerm").Value
                                grdEX1.SetValue("DatIDat", tmpDate)

                                ValidateTermSelection()
                                UpdateDetailLineInfo()
                            Else
                                'changed term, need to roll back to what is existing
                                grdEX1.SetValue("DatTerm", tmpTerm)
                                grdEX1.SetValue("DatIDat", tmpDate)

                                'check for re-entered default value
                                If tmpTerm = 0 Then
                                    tmpTerm = DefaultVendorTerm
                                End If

                                ValidateTermSelection()
                                UpdateDetailLineInfo()
                            End If

                        ElseIf Not IsDBNull(grdEX1.GetValue("DatIdNo")) Then

                            tmpTerm = grdEX1.CurrentRow.Cells("DatTerm").Value
                            grdEX1.SetValue("DatIDat", tmpDate)

                            ValidateTermSelection()
                            UpdateDetailLineInfo()

                        End If
                    End If

                Case "DatIDat"
                    If Not grdEX1.CurrentRow Is Nothing Then
                        If Not IsDate(grdEX1.CurrentRow.Cells("DatIDat").Value) Then
                            'if delete date, need to default back to today?
                            If DateDiff(DateInterval.Day, tmpDate, CDate("01/01/0001")) = 0 Then
                                grdEX1.SetValue("DatIDat", Today.Date)
                                tmpDate = grdEX1.CurrentRow.Cells("DatIDat").Value
                            Else
                                'changed date, need to roll back to what is existing
                                grdEX1.SetValue("DatIDat", tmpDate)
                            End If

                        ElseIf Not IsDBNull(grdEX1.GetValue("DatIdNo")) Then
                            tmpDate = grdEX1.CurrentRow.Cells("DatIDat").Value

                        End If
                    End If
                End Select
        End If

    End Sub

    ''' <summary>
    ''' Turns an eight-character numeric entry in either date column into slash form before the grid
    ''' parses it, so 03152024 becomes 03/15/2024; any other entry is passed through unchanged to
    ''' the grid's own parsing.
    ''' </summary>
    Private Sub grdEX1_ParseEditValue(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ParseEditValueEventArgs) Handles grdEX1.ParseEditValue

        Select Case e.Column.Key
            Case "DatIDat"
                'parse invoice date if no punctuation is entered MMDDYYYY
                If ((Len(e.Value) = 8) And IsNumeric(e.Value)) Then
                    e.Value = Mid(e.Value, 1, 2) & "/" & Mid(e.Value, 3, 2) & "/" & Mid(e.Value, 5, 4)
                End If
            Case "DatDDat"
                'parse discount date if no punctuation is entered MMDDYYYY
                If ((Len(e.Value) = 8) And IsNumeric(e.Value)) Then
                    e.Value = Mid(e.Value, 1, 2) & "/" & Mid(e.Value, 3, 2) & "/" & Mid(e.Value, 5, 4)
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Validates a cell value before the grid commits it; setting e.Cancel keeps the cell in edit
    ''' with the rejected value. The first Select matches the column caption and requires the
    ''' company setup account that a nonzero amount would post to, and the second Select matches the
    ''' column key and validates job-cost codes and the line's G/L account.
    ''' </summary>
    Private Sub grdEX1_UpdatingCell(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.UpdatingCellEventArgs) Handles grdEX1.UpdatingCell
        Dim tmpPrj As String
        Dim tmpJb As String
        Dim tmpPh As String
        Dim tmpAmnt As String

        Select Case grdEX1.CurrentColumn.Caption
            Case "Term"
            Case "WC/Disc"
                ' A DBNull amount is stored as 0 so the CDec test below cannot fail on it and an
                ' empty cell needs no account.
                If e.Value Is DBNull.Value Then
                    e.Value = 0
                End If
                If CDec(e.Value) <> 0 Then
                    ' Terms of 50 and above treat the amount as a worker's compensation increase
                    ' and lower terms as a discount, so the term decides which company account
                    ' must be set; for example term 50 with 12.00 requires g_CmpWC.
                    If grdEX1.CurrentRow.Cells("DatTerm").Value >= 50 Then      'increase
                        If frmMain.g_CmpWC.ToString = String.Empty Then
                            MsgBox("Account entered on the company setup for Worker's Compensation is invalid.", MsgBoxStyle.Critical, "Validation Error")
                            Me.Cursor = Cursors.Default
                            e.Cancel = True
                            grdEX1.SelectCurrentCellText()
                        End If
                    Else                                                        'discount
                        If frmMain.g_CmpDiscount.ToString = String.Empty Then
                            MsgBox("Account entered on the company setup for Discount is invalid.", MsgBoxStyle.Critical, "Validation Error")
                            e.Cancel = True
                            grdEX1.SelectCurrentCellText()
                        End If
                    End If
                End If

            ' General liability and retainage follow the same rule: a nonzero amount is refused
            ' while the matching company account is blank.
            Case "Gen. Liab."
                If e.Value Is DBNull.Value Then
                    e.Value = 0
                End If
                If CDec(e.Value) <> 0 Then
                    If frmMain.g_CmpGenLiab.ToString = String.Empty Then
                        MsgBox("Account entered on the company setup for General Liability is invalid.", MsgBoxStyle.Critical, "Validation Error")
                        e.Cancel = True
                        grdEX1.SelectCurrentCellText()
                    End If
                End If

            Case "Retainage"
                If e.Value Is DBNull.Value Then
                    e.Value = 0
                End If
                If CDec(e.Value) <> 0 Then
                    If frmMain.g_CmpAPRetn.ToString = String.Empty Then
                        MsgBox("Account entered on the company setup for A/P Retainage is invalid.", MsgBoxStyle.Critical, "Validation Error")
                        e.Cancel = True
                        grdEX1.SelectCurrentCellText()
                    End If
                End If

        End Select

        ' Cleared before the key-based checks so each branch starts from empty project, job and
        ' phase strings.
        tmpPrj = ""
        tmpJb = ""
        tmpPh = ""

        Select Case e.Column.Key
            Case "DatTerm"
            Case "DatAmnt"
                ' The estimate check runs only when the line already has a project, job and phase,
                ' and it receives the amount as the cell's display text.
                If Not IsDBNull(grdEX1.CurrentRow.Cells("DatPrno").Value) And Not IsDBNull(grdEX1.CurrentRow.Cells("DatJbNo").Value) And Not IsDBNull(grdEX1.CurrentRow.Cells("DatPhNo").Value) Then
                    tmpPrj = grdEX1.CurrentRow.Cells("DatPrno").Value
                    tmpJb = grdEX1.CurrentRow.Cells("DatJbNo").Value
                    tmpPh = grdEX1.CurrentRow.Cells("DatPhNo").Value

                    tmpAmnt = grdEX1.CurrentRow.Cells("DatAmnt").Text

                    CheckPhaseEstJC(CInt(tmpPrj), CInt(tmpJb), CInt(tmpPh), tmpAmnt)
                End If
            Case "DatPrno"
                Try
                    ' CometDataSet lives on frmMain and is shared, so the project table is loaded
                    ' from the database only if it has no rows; a table that already holds rows is
                    ' used as it stands. The job, account and project lookups below follow the
                    ' same pattern.
                    If frmMain.CometDataSet.JCPRJ.Rows.Count = 0 Then
                        daJCPRJAdapter.Fill(frmMain.CometDataSet.JCPRJ)
                    End If

                    ' e.Value is the newly entered text; an empty string means the project was
                    ' cleared.
                    tmpPrj = e.Value.ToString

                    If tmpPrj <> "" Then
                        Dim foundrow As CometDatabaseDataSet.JCPRJRow
                        ' Project numbers are converted to Byte, so only 0 to 255 can be looked
                        ' up. A larger or non-numeric entry throws, and the Catch below rejects the
                        ' entry.
                        foundrow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(CType(tmpPrj, Byte))
                        If foundrow Is Nothing Then
                            MsgBox("This is not a valid project number.  Please re-enter the project number or use the lookup option.", MsgBoxStyle.Exclamation, "Project Validation Error")
                            e.Cancel = True
                        Else
                            ' The accepted number is written back to the cell text so the display
                            ' matches the validated value.
                            grdEX1.CurrentRow.Cells("DatPrno").Text = tmpPrj
                        End If
                    Else
                        ' A blank project also clears the job and phase that depend on it,
                        ' together with the form's tmpProj and tmpJob.
                        tmpProj = ""
                        tmpJob = ""
                        grdEX1.CurrentRow.Cells("DatPrno").Value = DBNull.Value
                        grdEX1.CurrentRow.Cells("DatPrno").Text = ""
                        grdEX1.CurrentRow.Cells("DatJbNo").Value = DBNull.Value
                        grdEX1.CurrentRow.Cells("DatJbNo").Text = ""
                        grdEX1.CurrentRow.Cells("DatPhNo").Value = DBNull.Value
                        grdEX1.CurrentRow.Cells("DatPhNo").Text = ""

                        ' The G/L account is cleared too only when the cell's value before this
                        ' edit was greater than 0, so a line that never had a project keeps its
                        ' account.
                        If e.InitialValue > 0 Then
                            tmpGLNum = ""
                            grdEX1.CurrentRow.Cells("DatGLNo").Value = DBNull.Value
                            grdEX1.CurrentRow.Cells("DatGLNo").Text = ""
                        End If

                    End If
                Catch ex As Exception
                    ' Any failure in the project lookup, including a number outside Byte range,
                    ' rejects the entry and leaves the line as it was.
                    MsgBox("This is not a valid project number.  Please re-enter the project number or use the lookup option.", MsgBoxStyle.Exclamation, "Project Validation Error")
                    e.Cancel = True
                End Try
            Case "DatJbNo"
                ' The project is read from the row rather than from e.Value, because this edit
                ' belongs to the job cell.
                Dim gHilightedRow As Janus.Windows.GridEX.GridEXRow
                gHilightedRow = grdEX1.CurrentRow

                If Not IsDBNull(gHilightedRow.Cells("DatPrno").Value) Then
                    tmpPrj = gHilightedRow.Cells("DatPrNo").Value
                Else
                    tmpPrj = ""
                End If

                If frmMain.CometDataSet.JCDES.Rows.Count = 0 Then
                    daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
                End If

                ' Validation runs only when the new value is not DBNull.
                    If Not IsDBNull(e.Value) Then

                        If e.Value Is Nothing Then
                            tmpJb = ""
                        Else
                            tmpJb = e.Value.ToString
                        End If

                        'make sure jobdesc record exists before advancing out of job column
                        If tmpJb <> "" And tmpPrj <> "" Then
                            Dim foundrow As CometDatabaseDataSet.JCDESRow
                            foundrow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(CType(tmpPrj, Byte), CInt(tmpJb))
                            If foundrow Is Nothing Then
                                MsgBox("This is not a valid job number.  Please re-enter the job number or use the lookup option.", MsgBoxStyle.Exclamation, "Job Validation Error")
                                e.Cancel = True
                            Else
                                ' DesStat of 1 marks the job as closed; this only shows the
                                ' txtClosedJob label and does not block the entry.
                                If foundrow.DesStat = 1 Then
                                    txtClosedJob.Text = "Closed Job"
                                    txtClosedJob.Visible = True
                                Else
                                    txtClosedJob.Visible = False
                                End If

                                'for creating a new record, if the user clicks the Accept or Add Invoice button while in the Job column,
                                'the grid update causes both updatecell and updatecellused events to fire, which causes validation problems.
                                'updatecellused event has been removed in the latest release, so these routines can no longer be duplicated 
                                If bDefaultVenPh = True Then
                                    'this is needed to get the added phase record to validate
                                    grdEX1.CurrentRow.Cells("DatPhNo").Text = DefaultVenPhaseGL
                                    grdEX1.CurrentRow.Cells("DatPhNo").Value = DefaultVenPhaseGL
                                    grdEX1.CurrentRow.Cells(e.Column.Key).Text = tmpJb

                                    tmpPh = DefaultVenPhaseGL

                                    If tmpPh <> "" Then
                                        If tmpJb <> "" Then
                                            If tmpPh <> "" Then
                                                Dim foundrow2 As CometDatabaseDataSet.JCJPHRow
                                                ' Phase rows are keyed by project, job and phase; a
                                                ' missing row cancels the job edit even though the
                                                ' job itself was found.
                                                foundrow2 = frmMain.CometDataSet.JCJPH.FindByJPhPrNoJPhJbNoJPhPhNo(grdEX1.CurrentRow.Cells("DatPrno").Value, CInt(tmpJb), CInt(tmpPh))
                                                If foundrow2 Is Nothing Then
                                                    MsgBox("This is not a valid cost phase for the selected job.", MsgBoxStyle.Exclamation, "Job Phase Validation Error")
                                                    e.Cancel = True
                                                Else

                                                    Dim jobrow As CometDatabaseDataSet.JCDESRow
                                                    jobrow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(grdEX1.CurrentRow.Cells("DatPrno").Value, CInt(tmpJb))
                                                    If Not jobrow Is Nothing Then
                                                        ' foundrow and jobrow are fetched with the same
                                                        ' project and job, so the account test reads the
                                                        ' same job row that later supplies the account.
                                                        If foundrow.DesAccount <> String.Empty Then
                                                            'validate that a(-) jobdesc account is a valid shact account
                                                            If frmMain.CometDataSet.SHACT.Rows.Count = 0 Then
                                                                daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
                                                            End If

                                                            ' A job account that is missing from SHACT only
                                                            ' warns; the edit is not cancelled and the G/L cell
                                                            ' is left for the user to fill.
                                                            If frmMain.CometDataSet.SHACT.FindByActAcct(GetDBValue(jobrow, "DesAccount")) Is Nothing Then
                                                                MsgBox("Account '" & jobrow.DesAccount.ToString & "' is not a valid account.  Please fill in the G/L Account manually.", MsgBoxStyle.Critical, "Account Validation Error")
                                                            Else
                                                                'there is a poss prob w/ using ex job desc account while valid, is not set to PRTY = 1, which will then 
                                                                'trigger G/L misc account selection, therefore just set the value
                                                                grdEX1.CurrentRow.Cells("DatGlNo").Text = GetDBValue(jobrow, "DesAccount")
                                                                grdEX1.CurrentRow.Cells("DatGlNo").Value = GetDBValue(jobrow, "DesAccount")
                                                            End If

                                                            'this is needed to load value into table
                                                            grdEX1.CurrentRow.Cells(e.Column.Key).Text = tmpJb

                                                            If jobrow.DesStat = 1 Then
                                                                txtClosedJob.Text = "Closed Job"
                                                                txtClosedJob.Visible = True
                                                            Else
                                                                txtClosedJob.Visible = False
                                                            End If

                                                            tmpAmnt = grdEX1.CurrentRow.Cells("DatAmnt").Value
                                                            ' Here the amount comes from the cell value
                                                            ' converted with CDbl, whereas the DatAmnt branch
                                                            ' passes the cell text.
                                                            CheckPhaseEstJC(CInt(tmpPrj), CInt(tmpJb), CInt(tmpPh), CDbl(tmpAmnt))
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        Else
                                            MsgBox("Can not enter a Phase without having a Job.", MsgBoxStyle.Exclamation, "Job Phase Validation Error")
                                            e.Cancel = True
                                            grdEX1.SelectCurrentCellText()
                                        End If
                                    Else
                                        ' With a blank default phase, the phase is stored as 0 and
                                        ' the account emptied, so no account from an earlier phase
                                        ' stays on the line.
                                        grdEX1.CurrentRow.Cells("DatPhNo").Text = String.Empty
                                        grdEX1.CurrentRow.Cells("DatPhNo").Value = 0
                                        grdEX1.CurrentRow.Cells("DatGlNo").Text = String.Empty
                                        grdEX1.CurrentRow.Cells("DatGlNo").Value = String.Empty
                                    End If
                                End If
                            End If
                        Else
                            ' Reached when the job or the project is blank: job, phase and account
                            ' are reset, storing 0 for job and phase and showing empty text.
                            grdEX1.CurrentRow.Cells("DatJbNo").Text = String.Empty
                            grdEX1.CurrentRow.Cells("DatJbNo").Value = 0
                            grdEX1.CurrentRow.Cells("DatPhNo").Text = String.Empty
                            grdEX1.CurrentRow.Cells("DatPhNo").Value = 0
                            grdEX1.CurrentRow.Cells("DatGlNo").Text = String.Empty
                            grdEX1.CurrentRow.Cells("DatGlNo").Value = String.Empty
                        End If
                    End If


            ' Validates a phase against the job already on the row; the job is read from the cell
            ' text for the blank test and from the cell value for the lookups.
            Case "DatPhNo" '6 cost phase selection
                If Not IsDBNull(e.Value) Then
                    If e.Value Is Nothing Then
                        tmpPh = ""
                    Else
                        tmpPh = e.Value.ToString
                    End If
                    If tmpPh <> "" Then
                        tmpJb = grdEX1.CurrentRow.Cells("DatJbNo").Text

                        If tmpJb <> "" Then
                            If tmpPh <> "" Then
                                'make sure jcjph record exists before advancing out of phase column
                                Dim foundrow As CometDatabaseDataSet.JCJPHRow
                                ' The combined key of project, job and phase must exist in JCJPH,
                                ' otherwise the edit is cancelled and the phase stays in the cell
                                ' for correction.
                                foundrow = frmMain.CometDataSet.JCJPH.FindByJPhPrNoJPhJbNoJPhPhNo(grdEX1.CurrentRow.Cells("DatPrno").Value, CInt(grdEX1.CurrentRow.Cells("DatJbNo").Value), CInt(tmpPh))
                                If foundrow Is Nothing Then
                                    MsgBox("This is not a valid cost phase for the selected job.", MsgBoxStyle.Exclamation, "Job Phase Validation Error")
                                    e.Cancel = True
                                Else

                                    'now based on PrNo and JobNo, find the Job Desc record and then retrieve the respective account
                                    Dim jobrow As CometDatabaseDataSet.JCDESRow
                                    ' Once the phase is valid, the G/L account is taken from the
                                    ' job description row for the same project and job, not from
                                    ' the phase row.
                                    jobrow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(grdEX1.CurrentRow.Cells("DatPrno").Value, CInt(grdEX1.CurrentRow.Cells("DatJbNo").Value))
                                    If Not jobrow Is Nothing Then
                                        If frmMain.CometDataSet.SHACT.Rows.Count = 0 Then
                                            daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
                                        End If

                                        If frmMain.CometDataSet.SHACT.FindByActAcct(GetDBValue(jobrow, "DesAccount")) Is Nothing Then
                                            MsgBox("Account '" & jobrow.DesAccount.ToString & "' is not a valid account.  Please fill in the G/L Account manually.", MsgBoxStyle.Critical, "Account Validation Error")
                                        Else
                                            'there is a poss prob w/ using ex job desc account while valid, is not set to PRTY = 1, which will then 
                                            'trigger G/L misc account selection, therefore just set the value
                                            grdEX1.CurrentRow.Cells("DatGlNo").Text = GetDBValue(jobrow, "DesAccount")
                                            grdEX1.CurrentRow.Cells("DatGlNo").Value = GetDBValue(jobrow, "DesAccount")
                                        End If

                                        'this is needed to load value into table
                                        grdEX1.CurrentRow.Cells(e.Column.Key).Text = tmpPh

                                        If jobrow.DesStat = 1 Then
                                            txtClosedJob.Text = "Closed Job"
                                            txtClosedJob.Visible = True
                                        Else
                                            txtClosedJob.Visible = False
                                        End If

                                        tmpAmnt = grdEX1.CurrentRow.Cells("DatAmnt").Value
                                        ' The estimate check receives the line's amount each time
                                        ' a phase is accepted.
                                        CheckPhaseEstJC(grdEX1.CurrentRow.Cells("DatPrno").Value, grdEX1.CurrentRow.Cells("DatJbNo").Value, CInt(tmpPh), CDbl(tmpAmnt))
                                    End If
                                End If
                            End If
                        Else
                            ' A phase entered before any job is refused and its text is selected
                            ' for re-entry.
                            MsgBox("Can not enter a Phase without having a Job.", MsgBoxStyle.Exclamation, "Job Phase Validation Error")
                            e.Cancel = True
                            grdEX1.SelectCurrentCellText()

                        End If
                    Else
                        ' Clearing the phase also clears the account it supplied.
                        grdEX1.CurrentRow.Cells("DatPhNo").Text = String.Empty
                        grdEX1.CurrentRow.Cells("DatPhNo").Value = 0
                        grdEX1.CurrentRow.Cells("DatGlNo").Text = String.Empty
                        grdEX1.CurrentRow.Cells("DatGlNo").Value = String.Empty
                    End If
                End If
            Case "DatGlNo"
                ' The typed account goes through FormatAccountNumber before lookup, so the SHACT
                ' search and the stored cell use the same form.
                e.Value = FormatAccountNumber(e.Value.ToString)

                If frmMain.CometDataSet.SHACT.Rows.Count = 0 Then
                    daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)
                End If

                Dim tmpAcctNo As String = e.Value.ToString

                If Not tmpAcctNo = "" Then

                    grdEX1.CurrentRow.Cells("DatGlNo").Text = tmpAcctNo

                    Dim foundrow As CometDatabaseDataSet.SHACTRow
                    foundrow = frmMain.CometDataSet.SHACT.FindByActAcct(tmpAcctNo)
                    If foundrow Is Nothing Then
                        MsgBox("This is not a valid account.  Please re-enter the account number or use the account lookup option.", MsgBoxStyle.Exclamation, "Account Validation Error")
                        e.Cancel = True
                    Else
                        'verify account is a valid posting account
                        If foundrow.ActType <> 0 Then
                            MsgBox("This is not a postable account.  Please enter a valid postable account.", MsgBoxStyle.Exclamation, "Account Validation Error")
                            e.Cancel = True
                        End If
                    End If
                End If

                'if user tried to modify an existing record and the Job & Phase are null, then
                'revert back to original values since the value can not be modified
                'this is the case where JC account was assigned to a JobDesc record and it was unassigned later
                'and the Job & Phase values are blank
                If grdEX1.CurrentRow.Cells("DatPhNo").Text = String.Empty Then
                    grdEX1.CurrentRow.Cells("DatPrno").Value = 0
                    grdEX1.CurrentRow.Cells("DatPrno").Text = ""
                    grdEX1.CurrentRow.Cells("DatJbNo").Value = 0
                    grdEX1.CurrentRow.Cells("DatJbNo").Text = ""
                    grdEX1.CurrentRow.Cells("DatPhNo").Value = 0
                    grdEX1.CurrentRow.Cells("DatPhNo").Text = ""
                    tmpProj = ""
                    tmpJob = ""
                End If

        End Select
    End Sub

#End Region

    ''' <summary>
    ''' Accepts the invoice only after three checks in order: no duplicate invoice number flagged in
    ''' bDupInv, vendor number, invoice number and amount all filled in, and at least one grid line;
    ''' AcceptEntries runs only when all three pass.
    ''' </summary>
    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        If bDupInv Then
            MsgBox("This invoice number has already been posted for this vendor." & vbCrLf & "Duplicates are not allowed.", MsgBoxStyle.Exclamation, "Invoice Number")
            Exit Sub
        End If

        ' The header fields are only tested for blank text here; their contents are not checked
        ' for being numeric.
        If txtVenNo.Text = "" Or txtInvNo.Text = "" Or txtAmount.Text = "" Then
            MsgBox("Vendor Number, Invoice Number, and Amount are all requried.", MsgBoxStyle.Exclamation, "Accept Validation")
            Exit Sub
        Else
            ' A RecordCount of 0 means the invoice has no detail lines, which stops the accept
            ' with a prompt.
            If grdEX1.RecordCount > 0 Then
                AcceptEntries()
            Else
                MsgBox("Enter Invoice Entries.", MsgBoxStyle.Exclamation, "Accept Validation")
                Exit Sub
            End If
        End If

    End Sub

#Region " Windows Form Designer generated code "

#End Region

End Class
