' Handles detail-line entry in the invoice grid. When a cell is committed, the term, date and
' amount columns recompute the due date, the discount and the withholding amounts. The project,
' job, phase and GL columns look up a description and show it in a floating text box under the
' cell. F5 and the column buttons both open the same modal lookup forms, which fill the cell and
' move focus to the next entry column. The term fields TermDueDays and TermDiscPct are set by
' ValidateTermSelection and read by the amount logic, so a term must be validated before amounts
' are recomputed.
Imports Janus.Windows.GridEX
Imports JobBooks101.modGlobal
Imports System.Data.OleDb
Partial Public Class frmAPEnterInv
   Inherits System.Windows.Forms.Form

   '------------------------- PRIVATE VARIABLES --------------------------------
   'Term variables
   '#17 Added check for WH Rate 0 so 0 amounts don't show in detail line

#Region "PROCEDURES/SUBROUTINES/FUNCTIONS/EVENTS"

   ''' <summary>
   ''' Runs after a grid cell's edit is committed and branches on the column key, so each column's
   ''' rule sees the value just entered.
   ''' </summary>
   Private Sub grdEX1_CellUpdated(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles grdEX1.CellUpdated

      Dim p As System.Drawing.Point
      Dim r As System.Drawing.Rectangle
      ' The event can fire with no column attached, and every branch below reads e.Column.Key.
      If e.Column Is Nothing Then
         Exit Sub 'Do nothing
      End If
      Select Case e.Column.Key
            '----------------------------- TERM ----------------------------------- 
         Case "DatTerm"
            ' A term change is processed only when a term is already held and the new value
            ' differs. The new term is stored first, then validated, and only then are the line's
            ' amounts refreshed, so UpdateDetailLineInfo reads the new due days and discount
            ' percent.
            If tmpTerm > 0 Then
               If grdEX1.CurrentRow.Cells("DatTerm").Value <> tmpTerm Then
                  tmpTerm = CByte(grdEX1.CurrentRow.Cells("DatTerm").Value)
                  grdEX1.CurrentRow.Cells("DatTerm").Text = CStr(tmpTerm)
                  ValidateTermSelection()
                  UpdateDetailLineInfo()
               End If
            End If
            '----------------------------- DATE ------------------------------------
         Case "DatIDat"
            ' A non-date entry leaves the due date as it was. Otherwise the due date is the
            ' invoice date plus TermDueDays, so a 30-day term moves it 30 days past the invoice
            ' date.
            If IsDate(grdEX1.CurrentRow.Cells("DatIDat").Value) Then
               tmpDate = CDate(grdEX1.CurrentRow.Cells("DatIDat").Value)
               grdEX1.CurrentRow.Cells("DatDDat").Value = DateAdd(DateInterval.Day, TermDueDays, CDate(grdEX1.CurrentRow.Cells("DatIDat").Value))
            End If
            '------------------------------AMOUNT -----------------------------------
         Case "DatAmnt"
            ' With no discount percent on the term, the discount is forced to 0.
            If TermDiscPct > 0 Then
               ' Terms numbered 50 and above check the workers' compensation account; other terms
               ' check the discount account. Both paths compute the same discount and zero it if
               ' the company account is blank.
               If grdEX1.CurrentRow.Cells("DatTerm").Value >= 50 Then
                  If frmMain.g_CmpWC.ToString = String.Empty Then
                     MsgBox("Account entered on the company setup for Worker's Compensation is invalid.", MsgBoxStyle.Critical, "Validation Error")
                     grdEX1.CurrentRow.Cells("DatDisc").Value = 0
                  Else
                     ' The discount is rounded to cents, with halves going away from zero. For
                     ' example, 1234.50 at 2% gives 24.69.
                     grdEX1.CurrentRow.Cells("DatDisc").Value = System.Math.Round(grdEX1.CurrentRow.Cells("DatAmnt").Value * (TermDiscPct / 100), 2, MidpointRounding.AwayFromZero)
                  End If
               Else
                  If frmMain.g_CmpDiscount.ToString = String.Empty Then
                     MsgBox("Account entered on the company setup for Discount is invalid.", MsgBoxStyle.Critical, "Validation Error")
                     grdEX1.CurrentRow.Cells("DatDisc").Value = 0
                  Else
                     grdEX1.CurrentRow.Cells("DatDisc").Value = System.Math.Round(grdEX1.CurrentRow.Cells("DatAmnt").Value * (TermDiscPct / 100), 2, MidpointRounding.AwayFromZero)
                  End If
               End If
            Else
               grdEX1.CurrentRow.Cells("DatDisc").Value = 0
            End If

            ' Manual checks get no general-liability withholding. Otherwise the amount is taken at
            ' valWHGLRate without rounding, so 1000 at 5% gives 50.
            If cboInvType.Text <> "Manual Check" Then
               If bWHGenLiab Then
                  'If Type is G/L w/h defined LOOK Up GL rate and Check to see if previously set (changed)
                  If valWHGLRate > 0 Then
                     If frmMain.g_CmpGenLiab.ToString = String.Empty Then
                        MsgBox("Account entered on the company setup for General Liability is invalid.", MsgBoxStyle.Critical, "Validation Error")
                        grdEX1.CurrentRow.Cells("DatGenLiability").Value = 0
                     Else
                        grdEX1.CurrentRow.Cells("DatGenLiability").Value = (grdEX1.CurrentRow.Cells("DatAmnt").Value * (valWHGLRate / 100))
                     End If
                  End If
               End If
            End If
            'If Type is A/P Ret defined LOOK Up GL rate and Check to see if previously set (changed)
            If bWHAPRet And (cboInvType.Text <> "Manual Check") Then 'No retainage on manual checks
               ' A zero rate leaves any retainage already on the line untouched instead of
               ' clearing it.
               If valWHRetRate > 0 Then
                  If frmMain.g_CmpAPRetn.ToString = String.Empty Then
                     MsgBox("Account entered on the company setup for A/P Retainage is invalid.", MsgBoxStyle.Critical, "Validation Error")
                     grdEX1.CurrentRow.Cells("DatAPRetainage").Value = 0
                  Else
                     ' Retainage is amount times valWHRetRate percent with no rounding, so 2000 at
                     ' 10% gives 200.
                     grdEX1.CurrentRow.Cells("DatAPRetainage").Value = (grdEX1.CurrentRow.Cells("DatAmnt").Value * (valWHRetRate / 100))
                  End If
               End If
            End If
            '------------------------------PROJECT -----------------------------------
         Case "DatPrno"
            ' A cleared cell is normalised to DBNull with empty text. The job, phase and lookup
            ' checks test for exactly this state.
            If grdEX1.CurrentRow.Cells("DatPrno").Value Is DBNull.Value Or grdEX1.CurrentRow.Cells("DatPrno").Text = "" Then
               grdEX1.CurrentRow.Cells("DatPrno").Value = DBNull.Value
               grdEX1.CurrentRow.Cells("DatPrno").Text = ""
            Else
               ' The project number is converted to Byte for the key lookup, so an entry that is
               ' not a number from 0 to 255 makes the conversion throw. When no project is found,
               ' the description box is left as it was.
               Dim prjRow As CometDatabaseDataSet.JCPRJRow = frmMain.CometDataSet.JCPRJ.FindByPrjNo(CType(grdEX1.CurrentRow.Cells("DatPrno").Value, Byte))
               If Not prjRow Is Nothing Then
                  txtDesc.Text = prjRow.PrjName
                  ' The box is placed at the horizontal centre of the cell's bottom edge. The cell
                  ' bounds are relative to the grid, so the grid's Top is added for the vertical
                  ' position. If the bounds are empty, p keeps its default of (0,0).
                  r = grdEX1.GetCellBounds(grdEX1.Row, grdEX1.Col)
                  If Not r.IsEmpty Then
                     p = New Point(CInt(r.X + (r.Width / 2)), r.Y + r.Height)
                  End If
                  ' The box is hidden before it is moved and shown afterwards, then brought in
                  ' front of the grid so it is not drawn underneath it.
                  txtDesc.Visible = False
                  txtDesc.Left = p.X
                  txtDesc.Top = p.Y + grdEX1.Top
                  txtDesc.Visible = True
                  txtDesc.BringToFront()
               End If
            End If
            '------------------------------JOB---------------------------------------
         Case "DatJbNo"
            ' An emptied job is cleared the same way as the project.
            If grdEX1.CurrentRow.Cells("DatJbNo").Value Is DBNull.Value Or grdEX1.CurrentRow.Cells("DatJbNo").Text = "" Then
               grdEX1.CurrentRow.Cells("DatJbNo").Value = DBNull.Value
               grdEX1.CurrentRow.Cells("DatJbNo").Text = ""
            ElseIf grdEX1.CurrentRow.Cells("DatPrno").Value Is DBNull.Value Or grdEX1.CurrentRow.Cells("DatPrno").Text = "" Then
               MsgBox("Project is required in order to enter a Job.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Job")
               grdEX1.CurrentRow.Cells("DatJbNo").Value = DBNull.Value
               grdEX1.CurrentRow.Cells("DatJbNo").Text = ""
            Else
               ' Job descriptions are keyed by both project (Byte) and job (Integer).
               Dim desRow As CometDatabaseDataSet.JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(CType(grdEX1.CurrentRow.Cells("DatPrno").Value, Byte), CType(grdEX1.CurrentRow.Cells("DatJbNo").Value, Integer))
               If Not desRow Is Nothing Then
                  txtDesc.Text = desRow.DesName
                  r = grdEX1.GetCellBounds(grdEX1.Row, grdEX1.Col)
                  If Not r.IsEmpty Then
                     p = New Point(CInt(r.X + (r.Width / 2)), r.Y + r.Height)
                  End If
                  txtDesc.Visible = False
                  txtDesc.Left = p.X
                  txtDesc.Top = p.Y + grdEX1.Top
                  txtDesc.Visible = True
                  txtDesc.BringToFront()
               End If
            End If
            '------------------------------COST PHASE----------------------------------
         Case "DatPhNo"
            ' A phase is accepted only when both the project and the job are present, because the
            ' phase table is keyed on all three numbers.
            If grdEX1.CurrentRow.Cells("DatPhNo").Value Is DBNull.Value Or grdEX1.CurrentRow.Cells("DatPhNo").Text = "" Then
               grdEX1.CurrentRow.Cells("DatPhNo").Value = DBNull.Value
               grdEX1.CurrentRow.Cells("DatPhNo").Text = ""
            ElseIf grdEX1.CurrentRow.Cells("DatPrno").Value Is DBNull.Value Or grdEX1.CurrentRow.Cells("DatPrno").Text = "" Or grdEX1.CurrentRow.Cells("DatJbNo").Value Is DBNull.Value Or grdEX1.CurrentRow.Cells("DatJbNo").Text = "" Then
               MsgBox("Project and Job are required in order to enter a Cost Phase.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Cost Phase")
               grdEX1.CurrentRow.Cells("DatPhNo").Value = DBNull.Value
               grdEX1.CurrentRow.Cells("DatPhNo").Text = ""
            Else
               Dim phRow As CometDatabaseDataSet.JCJPHRow = frmMain.CometDataSet.JCJPH.FindByJPhPrNoJPhJbNoJPhPhNo(CType(grdEX1.CurrentRow.Cells("DatPrno").Value, Byte), CType(grdEX1.CurrentRow.Cells("DatJbNo").Value, Integer), CType(grdEX1.CurrentRow.Cells("DatPhNo").Value, Integer))
               If Not phRow Is Nothing Then
                  txtDesc.Text = phRow.JPhDesc
                  r = grdEX1.GetCellBounds(grdEX1.Row, grdEX1.Col)
                  If Not r.IsEmpty Then
                     p = New Point(CInt(r.X + (r.Width / 2)), r.Y + r.Height)
                  End If
                  txtDesc.Visible = False
                  txtDesc.Left = p.X
                  txtDesc.Top = p.Y + grdEX1.Top
                  txtDesc.Visible = True
                  txtDesc.BringToFront()
               End If
            End If
            '------------------------------GL ACCOUNT----------------------------------
         Case "DatGlNo"
            ' GL accounts are keyed by their text form. An unknown account shows no description
            ' and is not cleared.
            Dim GLRow As CometDatabaseDataSet.SHACTRow = frmMain.CometDataSet.SHACT.FindByActAcct(Convert.ToString(grdEX1.CurrentRow.Cells("DatGlNo").Value))
            If Not GLRow Is Nothing Then
               txtDesc.Text = GLRow.ActDesc
               r = grdEX1.GetCellBounds(grdEX1.Row, grdEX1.Col)
               If Not r.IsEmpty Then
                  p = New Point(CInt(r.X + (r.Width / 2)), r.Y + r.Height)
               End If
               txtDesc.Visible = False
               txtDesc.Left = p.X
               txtDesc.Top = p.Y + grdEX1.Top
               txtDesc.Visible = True
               txtDesc.BringToFront()
            End If
      End Select
   End Sub


   ''' <summary>
   ''' Opens the terms lookup. Only an OK result copies the chosen term into the cell, sends the
   ''' user to the invoice date column and disposes the form.
   ''' </summary>
   Private Sub LookupTerms()
      'Shows Terms Lookup screen
      ShowTerms()
      ' ShowTerms discards the ShowDialog return value, so the outcome is read from the form's
      ' DialogResult after it closes.
      If frmAPTermsLookup.DialogResult = Windows.Forms.DialogResult.OK Then
         ' Both Text and Value are set so that the display and the bound value agree before focus
         ' moves on.
         grdEX1.CurrentRow.Cells("DatTerm").Text = frmAPTermsLookup.SelectedTerm
         grdEX1.CurrentRow.Cells("DatTerm").Value = frmAPTermsLookup.SelectedTerm
         grdEX1.CurrentColumn = grdEX1.RootTable.Columns("DatIDat") 'Move user to next required data entry field
         frmAPTermsLookup.Dispose()
      End If
   End Sub

   ''' <summary>
   ''' Loads the terms row for the term in the current line into the shared fields TermAlwaysTake,
   ''' TermDueDays and TermDiscPct. These fields drive the due-date and discount calculations.
   ''' </summary>
   Private Sub ValidateTermSelection()
      If grdEX1.CurrentRow.Cells("DatTerm").Text <> "" Then
         ' The term text is converted to Byte, so non-numeric text or a number outside 0 to 255
         ' throws here rather than reaching the message.
         Dim APTRMRow As CometDatabaseDataSet.APTRMRow = frmMain.CometDataSet.APTRM.FindByTrmNo(CType(grdEX1.CurrentRow.Cells("DatTerm").Text, Byte))
         If APTRMRow Is Nothing Then
            ' For an unknown term, the shared term fields keep their previous values.
            MsgBox("Term selected is not valid.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Term")
            Exit Sub 'User has entered a term that does not exist.
         Else
            TermAlwaysTake = CBool(GetDBValue(APTRMRow, "Trmdisc"))
            TermDueDays = CInt(GetDBValue(APTRMRow, "TrmDDay"))
            TermDiscPct = CDbl(GetDBValue(APTRMRow, "TrmDis"))
         End If
      ElseIf grdEX1.CurrentRow.Cells("DatTerm").Text = "" Then
         MsgBox("Term selected is not valid.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Term")
         Exit Sub 'User has entered a term that does not exist.
      End If
   End Sub

   ''' <summary>
   ''' Opens the project lookup as a modal dialog. On OK the chosen project is written to the row
   ''' and the user moves to the job column.
   ''' </summary>
   Private Sub LookupProjects()
      '	Projects lookup screen on Project no. column in GridEX
      frmJCProjectLookup.DestinationField = Nothing
      If frmJCProjectLookup.ShowDialog() = Windows.Forms.DialogResult.OK Then
         grdEX1.CurrentRow.Cells("DatPrNo").Text = frmJCProjectLookup.SelectedProject
         grdEX1.CurrentRow.Cells("DatPrNo").Value = frmJCProjectLookup.SelectedProject
         grdEX1.CurrentColumn = grdEX1.RootTable.Columns("DatJbNo") 'Move user to Job column
         frmJCProjectLookup.Dispose()
      End If
   End Sub

   ''' <summary>
   ''' A job lookup needs a project. Without one, the user is sent back to the project column.
   ''' </summary>
   Private Sub LookupJobs()
      '	Jobs lookup screen on Job no. column in GridEX
      If grdEX1.CurrentRow.Cells("DatPrNo").Value Is DBNull.Value Then
         MsgBox("Project is required in order to look up Jobs.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Job Lookup") 'Can't look up Job if there's no project selected.
         grdEX1.CurrentColumn = grdEX1.RootTable.Columns("DatPrno") 'Send user back to project column
      Else
         frmJCJobLookup.DestinationField = Nothing
         ' The project value is passed to the dialog so that it can offer that project's jobs.
         If frmJCJobLookup.ShowDialog(grdEX1.CurrentRow.Cells("DatPrNo").Value) = Windows.Forms.DialogResult.OK Then
            grdEX1.CurrentRow.Cells("DatJbNo").Text = frmJCJobLookup.SelectedJob
            grdEX1.CurrentRow.Cells("DatJbNo").Value = frmJCJobLookup.SelectedJob
            grdEX1.CurrentColumn = grdEX1.RootTable.Columns("DatPhNo") 'Move user to Cost Phase column
            frmJCJobLookup.Dispose()
         End If
      End If
   End Sub

   ''' <summary>
   ''' A phase lookup needs both project and job. Either missing one shows the message instead of
   ''' opening the dialog.
   ''' </summary>
   Private Sub LookupPhases()
      '	Cost phases lookup screen on cost phase no. column in GridEX
      If grdEX1.CurrentRow.Cells("DatPrNo").Value Is DBNull.Value Or grdEX1.CurrentRow.Cells("DatJbNo").Value Is DBNull.Value Then
         MsgBox("Project and Job are required to look up Cost Phases.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Cost Phase Lookup") 'Can't look up Cost phases if there's no project or job selected.
         grdEX1.CurrentColumn = grdEX1.RootTable.Columns("DatPhNo") 'Send user back to cost phase column
      Else
         frmJCPhaseLookup.DestinationField = Nothing
         ' The project and job are passed as cell text rather than typed values.
         If frmJCPhaseLookup.ShowDialog(grdEX1.CurrentRow.Cells("DatPrNo").Text, grdEX1.CurrentRow.Cells("DatJbNo").Text) = Windows.Forms.DialogResult.OK Then
            grdEX1.CurrentRow.Cells("DatPhNo").Text = frmJCPhaseLookup.SelectedPhase
            grdEX1.CurrentRow.Cells("DatPhNo").Value = frmJCPhaseLookup.SelectedPhase
            grdEX1.CurrentColumn = grdEX1.RootTable.Columns("DatGlNo") 'Move user to GL acct no column 
            frmJCPhaseLookup.Dispose()
         End If
      End If
   End Sub

   ''' <summary>
   ''' Opens the GL account lookup with the "Postable" argument. On OK the account is written to the
   ''' row and the user moves to the quantity column.
   ''' </summary>
   Private Sub LookupAccounts()
      frmGLAcctLookup.DestinationField = Nothing
      frmGLAcctLookup.ShowDialog("Postable")
      If frmGLAcctLookup.DialogResult = Windows.Forms.DialogResult.OK Then
         grdEX1.CurrentRow.Cells("DatGlNo").Text = frmGLAcctLookup.SelectedAccount
         grdEX1.CurrentRow.Cells("DatGlNo").Value = frmGLAcctLookup.SelectedAccount
         grdEX1.CurrentColumn = grdEX1.RootTable.Columns("DatQnty") 'Move user to Qty column
         frmGLAcctLookup.Dispose()
      End If
   End Sub

   ''' <summary>
   ''' F5 opens the lookup that belongs to the current column. Other keys and columns are ignored
   ''' here and reach the grid as normal.
   ''' </summary>
   Private Sub grdEX1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdEX1.KeyDown
      Select Case e.KeyCode
         Case Keys.F5
            Select Case grdEX1.CurrentColumn.Key
                  'lookup screens
               Case "DatTerm"
                  LookupTerms()
               Case "DatPrno"
                  LookupProjects()
               Case "DatJbNo"
                  LookupJobs()
               Case "DatPhNo"
                  LookupPhases()
               Case "DatGlNo"
                  LookupAccounts()
            End Select
      End Select
   End Sub

   ''' <summary>
   ''' Refreshes the current line after a term change. The order is: due date, amount balancing,
   ''' discount, withholding, then default project, job and GL values.
   ''' </summary>
   Private Sub UpdateDetailLineInfo()
      'Update grid with term values (due date, discount)
      Dim tmpTotalDisc As Decimal
      ' This needs a valid invoice date in the row; CDate throws on an empty or non-date cell.
      grdEX1.CurrentRow.Cells("DatDDat").Value = DateAdd(DateInterval.Day, TermDueDays, CDate(grdEX1.CurrentRow.Cells("DatIDat").Value))
      ' The total row sums every saved line, so a saved line's own amount is taken out (the new
      ' line is not in it) and this line takes the gap to the invoice amount. For example, an
      ' invoice of 1000 with other lines of 600 and this line empty sets this line to 400.
      tmpTotalDisc = CDec(grdEX1.GetTotalRow.Cells("DatAmnt").Value)
      Dim tmpLineAmt As Decimal = 0
      If grdEX1.CurrentRow.RowType = RowType.Record AndAlso IsNumeric(grdEX1.CurrentRow.Cells("DatAmnt").Value) Then tmpLineAmt = CDec(grdEX1.CurrentRow.Cells("DatAmnt").Value)
      ' When the lines already sum to the invoice amount, the line amount is kept as entered.
      If tmpTotalDisc <> txtAmount.Value Then
         grdEX1.CurrentRow.Cells("DatAmnt").Value = (txtAmount.Value - (tmpTotalDisc - tmpLineAmt)) 'If db value is different than total of line items
      End If
      If TermDiscPct > 0 Then
         If grdEX1.CurrentRow.Cells("DatTerm").Value >= 50 Then
            If frmMain.g_CmpWC.ToString = String.Empty Then
               ' These messages appear only while the grid has a current column. With no current
               ' column, the line's value is neither reset nor recalculated.
               If grdEX1.Col > -1 Then
                  MsgBox("Account entered on the company setup for Worker's Compensation is invalid.", MsgBoxStyle.Critical, "Validation Error")
                  grdEX1.CurrentRow.Cells("DatDisc").Value = 0
               End If
            Else
               grdEX1.CurrentRow.Cells("DatDisc").Value = System.Math.Round(grdEX1.CurrentRow.Cells("DatAmnt").Value * (TermDiscPct / 100), 2, MidpointRounding.AwayFromZero)
            End If
         Else
            If frmMain.g_CmpDiscount.ToString = String.Empty Then
               If grdEX1.Col > -1 Then
                  MsgBox("Account entered on the company setup for Discount is invalid.", MsgBoxStyle.Critical, "Validation Error")
                  grdEX1.CurrentRow.Cells("DatDisc").Value = 0
               End If
            Else
               grdEX1.CurrentRow.Cells("DatDisc").Value = System.Math.Round(grdEX1.CurrentRow.Cells("DatAmnt").Value * (TermDiscPct / 100), 2, MidpointRounding.AwayFromZero)
            End If
         End If
      Else
         grdEX1.CurrentRow.Cells("DatDisc").Value = 0
      End If
      If cboInvType.Text <> "Manual Check" Then
         If bWHGenLiab Then
            'If Type is G/L w/h defined LOOK Up GL rate and Check to see if previously set (changed)
            If valWHGLRate > 0 Then
               If frmMain.g_CmpGenLiab.ToString = String.Empty Then
                  If grdEX1.Col > -1 Then
                     MsgBox("Account entered on the company setup for General Liability is invalid.", MsgBoxStyle.Critical, "Validation Error")
                     grdEX1.CurrentRow.Cells("DatGenLiability").Value = 0
                  End If
               Else
                  grdEX1.CurrentRow.Cells("DatGenLiability").Value = (grdEX1.CurrentRow.Cells("DatAmnt").Value * (valWHGLRate / 100))
               End If
            End If
         End If
      End If
      'If Type is A/P Ret defined LOOK Up GL rate and Check to see if previously set (changed)
      If bWHAPRet And (cboInvType.Text <> "Manual Check") Then 'No retainage on manual checks
         If valWHRetRate > 0 Then
            If frmMain.g_CmpAPRetn.ToString = String.Empty Then
               If grdEX1.Col > -1 Then
                  MsgBox("Account entered on the company setup for A/P Retainage is invalid.", MsgBoxStyle.Critical, "Validation Error")
                  grdEX1.CurrentRow.Cells("DatAPRetainage").Value = 0
               End If
            Else
               grdEX1.CurrentRow.Cells("DatAPRetainage").Value = (grdEX1.CurrentRow.Cells("DatAmnt").Value * (valWHRetRate / 100))
            End If
         End If
      End If
      ' Project, job and GL defaults overwrite whatever the line held. A stored job of 0 also sets
      ' the phase to 0.
      If tmpProj <> "" Then
         grdEX1.CurrentRow.Cells("DatPrNo").Value = tmpProj
      End If
      If tmpJob <> "" Then
         grdEX1.CurrentRow.Cells("DatJbNo").Value = tmpJob
         ' CDbl throws if tmpJob holds non-numeric text.
         If CDbl(tmpJob) = 0 Then
            grdEX1.CurrentRow.Cells("DatPhNo").Value = 0
         End If
      End If

      If tmpGLNum <> String.Empty Then
         grdEX1.CurrentRow.Cells("DatGLNo").Value = tmpGLNum
      End If
      ' This runs after the tmpGLNum default, so when bDefaultVenGL is set the vendor's phase GL
      ' replaces any account set just above.
      If bDefaultVenGL = True Then
         grdEX1.CurrentRow.Cells("DatGLNo").Value = DefaultVenPhaseGL
      End If
   End Sub

#Region ""

   ''' <summary>
   ''' The column buttons open the same lookups as F5, keyed by the clicked column rather than the
   ''' current one.
   ''' </summary>
   Private Sub grdEX1_ColumnButtonClick(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles grdEX1.ColumnButtonClick
      Select Case e.Column.Key
            'Lookups
         Case "DatTerm"
            LookupTerms()
         Case "DatPrno"
            LookupProjects()
         Case "DatJbNo"
            LookupJobs()
         Case "DatPhNo"
            LookupPhases()
         Case "DatGlNo"
            LookupAccounts()
      End Select
   End Sub

   ''' <summary>
   ''' Totals are recomputed on each cell move, and the new cell's text is selected so typing
   ''' replaces it.
   ''' </summary>
   Private Sub grdEX1_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.CurrentCellChanged
      UpdateTotals()
      grdEX1.SelectCurrentCellText()
   End Sub
#End Region

   ''' <summary>
   ''' Shows the terms lookup modally. The caller reads the form's DialogResult afterwards to see
   ''' whether a term was chosen.
   ''' </summary>
   Private Sub ShowTerms()
      frmAPTermsLookup.DestinationField = Nothing
      frmAPTermsLookup.ShowDialog()
   End Sub

#End Region

   ''' <summary>
   ''' Any edit to the vendor text clears both checked flags, so vendor validation and the workers'
   ''' compensation and GL date checks run again for the new vendor.
   ''' </summary>
   Private Sub cboVendor_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboVendor.TextChanged
      bVenNoValidated = False
      bWCGLDatesChecked = False
   End Sub

End Class
