Imports JobBooks101

''' <summary>Shared steps of the Job Cost tests: the tab, and a project and job made through the program's forms.</summary>
Public MustInherit Class JCTestBase

    ''' <summary>The job number's error left by the last AddProjectAndJob.</summary>
    Protected Shared JobError As String

    Protected Shared Function StartJobCost() As frmMain
        Dim m = StartWithCompany()
        m.ribbonControl.SelectedTab = m.ribJobCost
        Return m
    End Function

    ''' <summary>Projects → Add, then Jobs → Add with the Default cost phase list.</summary>
    Protected Shared Sub AddProjectAndJob(ByVal m As frmMain, ByVal iPrj As Integer, ByVal iJob As Integer, ByVal sJob As String)
        ' A project is added only when JCPRJ has no row with this number, checked by comparing the
        ' COUNT with 0. Calling this for jobs 42, 43 and 44 of project 3 therefore adds the
        ' project once and three jobs.
        If Scalar(CompanyDB, "SELECT COUNT(*) FROM JCPRJ WHERE PrjNo=" & iPrj) = 0 Then
            DoubleClickNode(m.tvwJCMaint, "Projects")
            ' The handler for the project detail form is set up before the Add click that opens
            ' it. It types the number and a description built from it, so 3 becomes "Project 3".
            OnForm(Of frmJCProjectsDetail)(Sub(d)
                                               d.txtPrjNo.Text = CStr(iPrj)
                                               d.txtDesc.Text = "Project " & iPrj
                                               d.btnOK.PerformClick()
                                           End Sub)
            ' Add opens the detail form. The list form is then closed so the next double-click on
            ' the tree opens a fresh one, and WatchDialogs is called again before the job is
            ' driven.
            RaiseClick(Forms.frmJCProjects.btnAdd)
            Forms.frmJCProjects.Close()
            WatchDialogs()
        End If
        ' The job form gets only project, number and name. The tests below expect the job to end
        ' up with five phases, 100 to 500, and six accounts named after it.
        DoubleClickNode(m.tvwJCMaint, "Jobs")
        OnForm(Of frmJCJobsDetail)(Sub(d)
                                       d.txtProjNo.Text = CStr(iPrj)
                                       d.txtJobNo.Text = CStr(iJob)
                                       d.txtJobName.Text = sJob
                                       d.btnOK.PerformClick()
                                       ' JobError is read straight after OK, while the form may
                                       ' still be open. Job number 0 leaves "Job Number is
                                       ' required." on the number box, and Cancel is clicked only
                                       ' when OK left the form showing.
                                       JobError = d.ErrorProvider1.GetError(d.txtJobNo)
                                       If d.Visible Then d.btnCancel.PerformClick()
                                   End Sub)
        ' The job is added whether or not the project already existed. JobError is Shared and is
        ' overwritten by each call, so a test reads it before calling again.
        RaiseClick(Forms.frmJCJobs.btnAdd)
        Forms.frmJCJobs.Close()
        WatchDialogs()
    End Sub

    ''' <summary>Focus leaves the box (its LostFocus checks run); a Janus box's focus is its inner box's.</summary>
    Protected Shared Sub LeaveBox(ByVal c As Control)
        ' GetField with Instance and NonPublic finds only a field named "Inner" declared on the
        ' box's own type. A box without one gets Nothing, and then the control itself is the one
        ' whose focus is left.
        Dim inner = c.GetType.GetField("Inner", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        ' OnLostFocus is Protected on Control, so it is reached by reflection and invoked on the
        ' chosen control. Its LostFocus handlers then run as if the user had tabbed away, though
        ' real focus does not move.
        GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(If(inner Is Nothing, c, inner.GetValue(c)), {EventArgs.Empty})
    End Sub

    ''' <summary>Types a value into the grid's current row, in the column of that key, through the grid's own edit path.</summary>
    Protected Shared Sub TypeCell(ByVal grid As Janus.Windows.GridEX.GridEX, ByVal key As String, ByVal value As Object)
        ' The Janus grid is driven through the first DataGridView among its child controls; First
        ' throws when there is none.
        Dim dgv As DataGridView = grid.Controls.OfType(Of DataGridView).First
        Dim col = grid.RootTable.Columns(key)
        ' grid.Col is set to the column's index before the value is written, so the grid's current
        ' column is the one being edited when the value lands.
        grid.Col = col.Index
        ' The DataGridView column is matched to the Janus column through its Tag, not its
        ' position. The row is the grid's current Row, so callers move to a new record or set
        ' g.Row before typing.
        dgv(dgv.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Tag Is col).Index, grid.Row).Value = value
    End Sub

    ''' <summary>
    ''' Seeds or alters rows that a test would otherwise have to make through forms, such as a job
    ''' row that blocks a project delete or a trigger that makes inserts fail.
    ''' </summary>
    Protected Shared Sub Exec(ByVal sSQL As String)
        Query(CompanyDB, sSQL)
    End Sub

End Class

''' <summary>Projects, jobs, job phases, lenders and change orders.</summary>
<Collection("UI")>
Public Class JCSetupTests
    Inherits JCTestBase

    ''' <summary>
    ''' The first OK has no description, so its error is captured and the form stays open for the
    ''' second OK, which saves project 7. The Edit renames it, a job row inserted by SQL blocks the
    ''' delete, and once JCDES is emptied the confirmed delete leaves JCPRJ empty.
    ''' </summary>
    <Fact>
    Public Sub AProjectIsAddedEditedAndDeletedButNotWhileItHasJobs()
        Dim m = StartJobCost()
        DoubleClickNode(m.tvwJCMaint, "Projects")
        Dim f = Forms.frmJCProjects
        Dim sErr As String = Nothing
        OnForm(Of frmJCProjectsDetail)(Sub(d)
                                           d.txtPrjNo.Text = "7"
                                           d.btnOK.PerformClick()
                                           sErr = d.ErrorProvider1.GetError(d.txtDesc)
                                           d.txtDesc.Text = "Oak Ridge"
                                           d.btnOK.PerformClick()
                                       End Sub)
        RaiseClick(f.btnAdd)
        Assert.Equal("Project description is required.", sErr)
        Assert.Equal("Oak Ridge", Scalar(CompanyDB, "SELECT PrjName FROM JCPRJ WHERE PrjNo=7"))
        WatchDialogs()
        OnForm(Of frmJCProjectsDetail)(Sub(d)
                                           d.txtDesc.Text = "Oak Ridge II"
                                           d.btnOK.PerformClick()
                                       End Sub)
        RaiseClick(f.btnEdit)
        Assert.Equal("Oak Ridge II", Scalar(CompanyDB, "SELECT PrjName FROM JCPRJ WHERE PrjNo=7"))
        ' Any JCDES row with DesPrNo 7 is enough to refuse the delete. It goes in through SQL, so
        ' no accounts or phases are made with it.
        Exec("INSERT INTO JCDES (DesPrNo, DesJbNo, DesName) VALUES (7, 1, 'Lot 1')")
        ' Delete acts on the checked rows of the list grid, and row 0 is project 7, the only
        ' project.
        f.grdEX1.GetRow(0).IsChecked = True
        RaiseClick(f.btnDelete)
        Assert.Contains("Oak Ridge II has jobs assigned to it.  It can't be deleted.", Messages)
        Exec("DELETE FROM JCDES")
        ' The Yes answer is given before the Delete click it is meant for; the refused delete
        ' above was clicked with no answer given.
        Answer(MsgBoxResult.Yes)
        RaiseClick(f.btnDelete)
        Assert.Equal(0L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM JCPRJ")))
    End Sub

    ''' <summary>
    ''' Job 0 is refused first. Job 42 then gets DesAccount 000-125-00042, the job number padded to
    ''' five digits, plus six SHACT accounts described with the job's name and the phases 100 to
    ''' 500. Renaming the job renames all six accounts, and deleting it removes its JCDES row and
    ''' its JCJPH phases.
    ''' </summary>
    <Fact>
    Public Sub AJobIsAddedWithItsAccountsAndPhasesRenamedAndDeleted()
        Dim m = StartJobCost()
        AddProjectAndJob(m, 3, 0, "Lot 5 Elm")
        Assert.Equal("Job Number is required.", JobError)
        Dim sErr As String = Nothing
        AddProjectAndJob(m, 3, 42, "Lot 5 Elm")
        Assert.Equal("Lot 5 Elm", Scalar(CompanyDB, "SELECT DesName FROM JCDES WHERE DesPrNo=3 AND DesJbNo=42"))
        Assert.Equal("000-125-00042", Scalar(CompanyDB, "SELECT DesAccount FROM JCDES WHERE DesJbNo=42"))
        ' The three underscores in LIKE match any three characters, so the six accounts counted
        ' differ only in that middle group. They are counted only while their description is the
        ' job's name.
        Assert.Equal(6L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM SHACT WHERE ActAcct LIKE '000-___-00042' AND ActDesc='Lot 5 Elm'")))
        ' The phase numbers are joined in order, so "100,200,300,400,500" means exactly these five
        ' phases and no others for job 3-42.
        Assert.Equal("100,200,300,400,500", String.Join(",", Query(CompanyDB, "SELECT JPhPhNo FROM JCJPH WHERE JPhPrNo=3 AND JPhJbNo=42 ORDER BY JPhPhNo").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString)))
        DoubleClickNode(m.tvwJCMaint, "Jobs")
        Dim f = Forms.frmJCJobs
        ' No job number is typed here. The Edit click below opens the grid's current row, which is
        ' job 42, the only job added.
        OnForm(Of frmJCJobsDetail)(Sub(d)
                                       d.txtJobName.Text = "Lot 5 Elm St"
                                       d.btnOK.PerformClick()
                                   End Sub)
        RaiseClick(f.btnEdit)
        Assert.Equal(6L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM SHACT WHERE ActAcct LIKE '000-___-00042' AND ActDesc='Lot 5 Elm St'")))
        f.grdEX1.GetRow(0).IsChecked = True
        Answer(MsgBoxResult.Yes)
        RaiseClick(f.btnDelete)
        Assert.Equal(0L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM JCDES")))
        Assert.Equal(0L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM JCJPH")))
    End Sub

    ''' <summary>
    ''' Job 43 does not exist in project 3, so the first OK puts "Valid Project/Job is required." on
    ''' the job name box and the form stays open. Changing the job to 42 lets the second OK save
    ''' phase 600, Roofing, with type index 1 stored as 1 and an estimate of 1500.
    ''' </summary>
    <Fact>
    Public Sub AJobPhaseIsAddedEditedAndDeletedButNotForAJobThatDoesNotExist()
        Dim m = StartJobCost()
        AddProjectAndJob(m, 3, 42, "Lot 5 Elm")
        DoubleClickNode(m.tvwJCMaint, "Job Cost Phases (All Jobs)")
        Dim f = Forms.frmJCJobPhase
        Dim sErr As String = Nothing
        OnForm(Of frmJCJobPhaseDetail)(Sub(d)
                                           d.txtProjectNo.Text = "3"
                                           d.txtJobNo.Text = "43"
                                           d.txtPhaseNo.Text = "600"
                                           d.txtPhaseName.Text = "Roofing"
                                           d.cboJobPhaseStatus.SelectedIndex = 0
                                           d.cboType.SelectedIndex = 1
                                           d.txtEstimate.Text = "1500"
                                           d.btnOK.PerformClick()
                                           sErr = d.ErrorProvider1.GetError(d.txtJobName)
                                           d.txtJobNo.Text = "42"
                                           d.btnOK.PerformClick()
                                       End Sub)
        RaiseClick(f.btnAdd)
        Assert.Equal("Valid Project/Job is required.", sErr)
        Dim r = Query(CompanyDB, "SELECT JPhDesc, JPhEstD, JPhType, JPhStat FROM JCJPH WHERE JPhPrNo=3 AND JPhJbNo=42 AND JPhPhNo=600").Rows(0)
        Assert.Equal("Roofing", r("JPhDesc"))
        Assert.Equal(1500.0, CDbl(r("JPhEstD")))
        Assert.Equal(1, CInt(r("JPhType")))
        WatchDialogs()
        ' Find makes the row with phase 600 the current row, so the following Edit opens that
        ' phase rather than one of the five Default phases.
        Assert.True(f.grdEX1.Find(f.grdEX1.RootTable.Columns("JPhPhNo"), Janus.Windows.GridEX.ConditionOperator.Equal, 600, -1, 1))
        OnForm(Of frmJCJobPhaseDetail)(Sub(d)
                                           ' Status index 2 is stored as 2 in JPhStat and read
                                           ' back as a string.
                                           d.cboJobPhaseStatus.SelectedIndex = 2
                                           d.btnOK.PerformClick()
                                       End Sub)
        RaiseClick(f.btnEdit)
        Assert.Equal("2", CStr(Scalar(CompanyDB, "SELECT JPhStat FROM JCJPH WHERE JPhPhNo=600")))
        ' Every row is set, checked only when its phase is 600, so the five Default phases are
        ' left out of the delete.
        For Each row In f.grdEX1.GetRows
            row.IsChecked = CInt(row.Cells("JPhPhNo").Value) = 600
        Next
        Answer(MsgBoxResult.Yes)
        RaiseClick(f.btnDelete)
        Assert.Equal(0L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM JCJPH WHERE JPhPhNo=600")))
    End Sub

    ''' <summary>
    ''' The first OK has no name, so "Lender Name is required." is captured and the form stays open.
    ''' The second OK saves the lender with its city, the Edit adds a contact, and the confirmed
    ''' delete leaves JCDrLndr empty.
    ''' </summary>
    <Fact>
    Public Sub ALenderIsAddedEditedAndDeleted()
        Dim m = StartJobCost()
        DoubleClickNode(m.tvwJCMaint, "Lenders")
        Dim f = Forms.frmJCLender
        Dim sErr As String = Nothing
        OnForm(Of frmJCLenderDetail)(Sub(d)
                                         d.btnOK.PerformClick()
                                         sErr = d.ErrorProvider1.GetError(d.txtName)
                                         d.txtName.Text = "First Bank"
                                         d.txtCity.Text = "Dover"
                                         d.btnOK.PerformClick()
                                     End Sub)
        RaiseClick(f.btnAdd)
        Assert.Equal("Lender Name is required.", sErr)
        Assert.Equal("Dover", Scalar(CompanyDB, "SELECT City FROM JCDrLndr WHERE LenderName='First Bank'"))
        WatchDialogs()
        OnForm(Of frmJCLenderDetail)(Sub(d)
                                         d.txtContact.Text = "Ann Lee"
                                         d.btnOK.PerformClick()
                                     End Sub)
        RaiseClick(f.btnEdit)
        Assert.Equal("Ann Lee", Scalar(CompanyDB, "SELECT ContactName FROM JCDrLndr WHERE LenderName='First Bank'"))
        f.grdEX1.GetRow(0).IsChecked = True
        Answer(MsgBoxResult.Yes)
        RaiseClick(f.btnDelete)
        Assert.Equal(0L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM JCDrLndr")))
    End Sub

    ''' <summary>
    ''' A change order is added on phase 400 of job 3-42 and then edited. The edited amounts reach
    ''' the phase's estimated total and the job's estimated and contracted totals, and deleting the
    ''' order sets the job's contracted total back to 0.
    ''' </summary>
    <Fact>
    Public Sub AChangeOrderIsAddedEditedAndDeletedAndItsTotalsReachThePhaseAndTheJob()
        Dim m = StartJobCost()
        AddProjectAndJob(m, 3, 42, "Lot 5 Elm")
        DoubleClickNode(m.tvwJCMaint, "Jobs")
        Dim f = Forms.frmJCJobs
        ' The handler for the change orders list runs once btnChgOrders below opens it. Inside the
        ' list, Add meets the detail handler set up further down (phase 400, 200 and 0). A second
        ' detail handler is set up only after Add, for the Edit that changes the same order to 250
        ' and 300.
        OnForm(Of frmJCChgOrders)(Sub(c)
                                      RaiseClick(c.btnAdd)
                                      WatchDialogs()
                                      OnForm(Of frmJCChgOrdersDetail)(Sub(d)
                                                                          d.txtEstAmt.Text = "250"
                                                                          d.txtConAmt.Text = "300"
                                                                          d.btnOK.PerformClick()
                                                                      End Sub)
                                      RaiseClick(c.btnEdit)
                                      c.Close()
                                  End Sub)
        ' The phase is typed and its box left before the amounts, so the phase box's LostFocus
        ' checks run first. These values fill the order that Add creates.
        OnForm(Of frmJCChgOrdersDetail)(Sub(d)
                                            d.txtCostPhase.Text = "400"
                                            LeaveBox(d.txtCostPhase)
                                            d.txtEstAmt.Text = "200"
                                            d.txtConAmt.Text = "0"
                                            d.btnOK.PerformClick()
                                        End Sub)
        RaiseClick(f.btnChgOrders)
        ' The new order is numbered CO-001 and keeps phase 400. The phase's estimated total is
        ' 250, not 450, so the Edit replaced the first amounts rather than adding to them, and the
        ' job shows the same 250 and 300.
        Dim co = Query(CompanyDB, "SELECT CONo, EstAmnt, ConAmnt FROM CODAT WHERE PrNo=3 AND JbNo=42 AND PhNo=400").Rows(0)
        Assert.Equal("CO-001", co("CONo"))
        Assert.Equal(300.0, CDbl(co("ConAmnt")))
        Assert.Equal(250.0, CDbl(Scalar(CompanyDB, "SELECT JPhChOrSumEstAmnt FROM JCJPH WHERE JPhJbNo=42 AND JPhPhNo=400")))
        Dim j = Query(CompanyDB, "SELECT DesCOEst, DesCOCon FROM JCDES WHERE DesJbNo=42").Rows(0)
        Assert.Equal(250.0, CDbl(j("DesCOEst")))
        Assert.Equal(300.0, CDbl(j("DesCOCon")))
        WatchDialogs()
        ' The second visit checks the only change order and deletes it with Yes given first. The
        ' job's contracted total then goes back to 0.
        OnForm(Of frmJCChgOrders)(Sub(c)
                                      c.grdEX1.GetRow(0).IsChecked = True
                                      Answer(MsgBoxResult.Yes)
                                      RaiseClick(c.btnDelete)
                                      c.Close()
                                  End Sub)
        RaiseClick(f.btnChgOrders)
        Assert.Equal(0L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM CODAT")))
        Assert.Equal(0.0, CDbl(Scalar(CompanyDB, "SELECT DesCOCon FROM JCDES WHERE DesJbNo=42")))
    End Sub

End Class

''' <summary>Draw schedule templates and draw schedules.</summary>
<Collection("UI")>
Public Class JCDrawTests
    Inherits JCTestBase

    ''' <summary>
    ''' A template named Standard is made with two phases and one of them is renamed. A schedule
    ''' made from the template copies both phases as lines, and a draw amount typed on a line is
    ''' saved. Schedule and template are both deleted at the end.
    ''' </summary>
    <Fact>
    Public Sub ATemplateAndADrawScheduleMadeFromItAreAddedEditedAndDeleted()
        Dim m = StartJobCost()
        DoubleClickNode(m.tvwJCDraw, "Draw Schedule Template")
        Dim t = Forms.frmJCDrwSchTmp
        ' Each phase detail form takes the next item of this queue: ID, description and percent.
        ' The template's Add uses two items, and its Edit uses a third that is enqueued later.
        Dim phases As New Queue(Of Object())({New Object() {1, "Foundation", 40}, New Object() {2, "Framing", 60}})
        OnForm(Of frmJCDrwSchTmpDtlDtl)(Sub(d)
                                            Dim p = phases.Dequeue
                                            ' An ID of 0 leaves the ID box as the form filled it.
                                            ' That is how the Edit keeps phase 1 while changing
                                            ' its name to Footings and its percent to 45.
                                            If p(0) <> 0 Then d.txtPhaseID.Value = p(0)
                                            d.txtDesc.Text = p(1)
                                            d.txtPct.Value = p(2)
                                            d.btnOK.PerformClick()
                                        End Sub)
        OnForm(Of frmJCDrwSchTmpDtl)(Sub(d)
                                         ' The same handler serves both opens of the template
                                         ' detail form, told apart by its title. Add types the
                                         ' name Standard and adds two phases, while Edit edits one
                                         ' phase.
                                         If d.Text = "Add Draw Schedule Template" Then
                                             d.txtTemplate.Text = "Standard"
                                             RaiseClick(d.btnAdd)
                                             RaiseClick(d.btnAdd)
                                         Else
                                             RaiseClick(d.btnEdit)
                                         End If
                                         d.btnOK.PerformClick()
                                     End Sub)
        Answer(MsgBoxResult.Yes)
        RaiseClick(t.btnAdd)
        ' SQL || joins the phase name and percent with a space, so each row reads like "Foundation
        ' 40", and ORDER BY DrwPhaseID keeps the queue's order.
        Assert.Equal("Foundation 40,Framing 60", String.Join(",", Query(CompanyDB, "SELECT DrwPhase || ' ' || DrwPercent FROM JCDrwTemplate WHERE DrwID='Standard' ORDER BY DrwPhaseID").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString)))
        phases.Enqueue(New Object() {0, "Footings", 45})
        RaiseClick(t.btnEdit)
        Assert.Equal("Footings", Scalar(CompanyDB, "SELECT DrwPhase FROM JCDrwTemplate WHERE DrwPhaseID=1"))

        ' The second half needs a job and a lender. The lender goes in by SQL, and its LenderID is
        ' read back for the combo.
        AddProjectAndJob(m, 3, 42, "Lot 5 Elm")
        Exec("INSERT INTO JCDrLndr (LenderName) VALUES ('First Bank')")
        DoubleClickNode(m.tvwJCDraw, "Maintain Draw Schedules")
        Dim f = Forms.frmJCDrwSch
        ' The schedule is made from the first template in the combo, Standard, the only one, so
        ' its two phases become the two JCDrwDetail lines counted below.
        OnForm(Of frmJCDrwSchAdd)(Sub(d)
                                      d.txtProject.Value = 3
                                      d.txtJob.Value = 42
                                      d.cboTemplate.SelectedIndex = 0
                                      d.cboLender.Value = CInt(Scalar(CompanyDB, "SELECT LenderID FROM JCDrLndr"))
                                      d.txtLoanNo.Text = "L-77"
                                      d.btnOK.PerformClick()
                                  End Sub)
        RaiseClick(f.btnAdd)
        Assert.Equal("L-77", Scalar(CompanyDB, "SELECT HdrLoanNo FROM JCDrwHeader WHERE HdrProjNo=3 AND HdrJobNo=42"))
        Assert.Equal(2L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM JCDrwDetail WHERE DtlPrjNo=3 AND DtlJobNo=42")))
        OnForm(Of frmJCDrwSchEdit)(Sub(d)
                                       ' The first line's first draw column gets 5000, and Close
                                       ' is clicked without an OK. Afterwards DtlDraw01 of phase 1
                                       ' reads 5000.
                                       d.grdEX1.GetRow(0).Cells("DtlDraw01").Value = 5000
                                       RaiseClick(d.btnClose)
                                   End Sub)
        RaiseClick(f.btnEdit)
        Assert.Equal(5000.0, CDbl(Scalar(CompanyDB, "SELECT DtlDraw01 FROM JCDrwDetail WHERE DtlPhaseID=1")))
        ' Deleting the schedule removes its header and its detail lines. The template is deleted
        ' last, from the template list still open from the first half.
        f.grdEX1.GetRow(0).IsChecked = True
        Answer(MsgBoxResult.Yes)
        RaiseClick(f.btnDelete)
        Assert.Equal(0L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM JCDrwHeader")))
        Assert.Equal(0L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM JCDrwDetail")))

        t.grdEX1.GetRow(0).IsChecked = True
        Answer(MsgBoxResult.Yes)
        RaiseClick(t.btnDelete)
        Assert.Equal(0L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM JCDrwTemplate")))
    End Sub

    ''' <summary>
    ''' A schedule seeded by SQL with one line gets a second line: phase 2 is refused without its
    ''' name, then saved as Framing at 60. Its lender and loan number are also changed to the second
    ''' lender.
    ''' </summary>
    <Fact>
    Public Sub ADrawScheduleGetsAPhaseLineButNotWithoutItsNameAndChangesItsLender()
        Dim m = StartJobCost()
        Exec("INSERT INTO JCPRJ (PrjNo, PrjName) VALUES (3, 'Project 3')")
        Exec("INSERT INTO JCDES (DesPrNo, DesJbNo, DesName) VALUES (3, 42, 'Lot 5 Elm')")
        Exec("INSERT INTO JCDrLndr (LenderName) VALUES ('First Bank'), ('Second Bank')")
        ' The header is tied to the first lender by selecting that lender's LenderID, since the
        ' insert above leaves LenderID to the database.
        Exec("INSERT INTO JCDrwHeader (HdrProjNo, HdrJobNo, HdrLender, HdrLoanNo) SELECT 3, 42, LenderID, 'L-77' FROM JCDrLndr WHERE LenderName='First Bank'")
        Exec("INSERT INTO JCDrwDetail (DtlPrjNo, DtlJobNo, DtlPhaseID, DtlPhase, DtlPercent) VALUES (3, 42, 1, 'Foundation', 40)")
        Dim iSecond = CInt(Scalar(CompanyDB, "SELECT LenderID FROM JCDrLndr WHERE LenderName='Second Bank'"))
        DoubleClickNode(m.tvwJCDraw, "Maintain Draw Schedules")
        Dim sErr As String = Nothing
        ' The first OK has phase ID 2 but no name, so "Phase is required." is read from the phase
        ' box and the form stays open. The second OK adds Framing at 60 percent.
        OnForm(Of frmJCDrwSchEditAdd)(Sub(d)
                                          d.txtPhaseID.Value = 2
                                          d.btnOK.PerformClick()
                                          sErr = d.ErrorProvider1.GetError(d.txtPhase)
                                          d.txtPhase.Text = "Framing"
                                          d.txtPercent.Value = 60
                                          d.btnOK.PerformClick()
                                      End Sub)
        ' The lender form switches the schedule to the second lender and loan L-88, replacing the
        ' first lender and L-77 seeded above.
        OnForm(Of frmJCDrwSchEditLndr)(Sub(d)
                                           d.cboLender.Value = iSecond
                                           d.txtLoanNo.Text = "L-88"
                                           d.btnOK.PerformClick()
                                       End Sub)
        ' The edit form's Add and Change Lender clicks open the two forms handled above, and Close
        ' ends the edit. All of it is set up before Edit on the schedule list opens the edit form.
        OnForm(Of frmJCDrwSchEdit)(Sub(d)
                                       RaiseClick(d.btnAdd)
                                       RaiseClick(d.btnChgLender)
                                       RaiseClick(d.btnClose)
                                   End Sub)
        RaiseClick(Forms.frmJCDrwSch.btnEdit)
        Assert.Equal("Phase is required.", sErr)
        Assert.Equal("Framing 60", Scalar(CompanyDB, "SELECT DtlPhase || ' ' || DtlPercent FROM JCDrwDetail WHERE DtlPrjNo=3 AND DtlJobNo=42 AND DtlPhaseID=2"))
        Dim h = Query(CompanyDB, "SELECT HdrLender, HdrLoanNo FROM JCDrwHeader WHERE HdrProjNo=3 AND HdrJobNo=42").Rows(0)
        Assert.Equal(iSecond, CInt(h("HdrLender")))
        Assert.Equal("L-88", h("HdrLoanNo"))
    End Sub

    <Fact>
    Public Sub ThePrintedDrawScheduleOfTheLookedUpJobReachesTheReportAndItsDrawNumberGoesUp()
        Dim m = StartJobCost()
        Exec("INSERT INTO JCPRJ (PrjNo, PrjName) VALUES (3, 'Project 3')")
        Exec("INSERT INTO JCDES (DesPrNo, DesJbNo, DesName) VALUES (3, 42, 'Lot 5 Elm')")
        ' HdrDrawNo starts at 2 so the print can be seen to raise it to 3.
        Exec("INSERT INTO JCDrwHeader (HdrProjNo, HdrJobNo, HdrDrawNo, HdrLoanNo) VALUES (3, 42, 2, 'L-77')")
        Dim sJob As String = Nothing, sDrawNo As String = Nothing
        ' The lookup's OK takes its current row, the only schedule, 3-42. The print form then
        ' shows it as "Project 3 / Lot 5 Elm" with draw number 2.
        OnForm(Of frmJCDrwSchLookup)(Sub(d) d.btnOK.PerformClick())
        OnForm(Of frmJCDrwSchPrint)(Sub(f)
                                        RaiseClick(f.picSchLookup)
                                        sJob = f.txtProjJob.Text : sDrawNo = f.txtDrawNo.Text
                                        f.btnOK.PerformClick()
                                    End Sub)
        ' Two Yes answers are given before the entry is opened from the tree, and Pump lets the
        ' print run before the report view is read.
        Answer(MsgBoxResult.Yes, MsgBoxResult.Yes)
        m.OpenEntry("tvwJCDraw", "Print Draw Schedule")
        Pump()
        Assert.Equal("Project 3 / Lot 5 Elm", sJob)
        Assert.Equal("2", sDrawNo)
        Dim v = Application.OpenForms.OfType(Of frmGNReportView).Single
        ' The report view is read as its title, the report's file name without folder and its
        ' selection formula, joined by "|", and it is closed before the asserts.
        Dim sShown As String = v.Text & "|" & Path.GetFileName(v.oRpt.FileName) & "|" & v.oRpt.RecordSelectionFormula
        v.Close()
        Assert.Equal("Print Draw Schedule|JCDSDrawSch.rpt|{JCDrwHeader.HdrProjNo} = 3 AND {JCDrwHeader.HdrJobNo} = 42", sShown)
        ' After printing, the header's draw number is 3, one above the 2 it was seeded with.
        Assert.Equal(3L, CLng(Scalar(CompanyDB, "SELECT HdrDrawNo FROM JCDrwHeader WHERE HdrProjNo=3 AND HdrJobNo=42")))
    End Sub

    ''' <summary>
    ''' Phases -1 and 2 with 40 and 60 make 100 percent, so the "does not equal 100%" question is
    ''' not asked. The IDs are saved as 1 and 2, the -1 made positive.
    ''' </summary>
    <Fact>
    Public Sub ANewTemplatesPhasesTotalTheirPercentAndANegativePhaseIDIsSavedPositive()
        Dim m = StartJobCost()
        DoubleClickNode(m.tvwJCDraw, "Draw Schedule Template")
        Dim phases As New Queue(Of Object())({New Object() {-1, "Foundation", 40}, New Object() {2, "Framing", 60}})
        OnForm(Of frmJCDrwSchTmpDtlDtl)(Sub(d)
                                            Dim p = phases.Dequeue
                                            d.txtPhaseID.Value = p(0)
                                            d.txtDesc.Text = p(1)
                                            d.txtPct.Value = p(2)
                                            d.btnOK.PerformClick()
                                        End Sub)
        OnForm(Of frmJCDrwSchTmpDtl)(Sub(d)
                                         d.txtTemplate.Text = "Standard"
                                         RaiseClick(d.btnAdd)
                                         RaiseClick(d.btnAdd)
                                         d.btnOK.PerformClick()
                                     End Sub)
        RaiseClick(Forms.frmJCDrwSchTmp.btnAdd)
        Assert.DoesNotContain("Total Percentage does not equal 100%.  Continue?", Messages)
        Assert.Equal("1,2", String.Join(",", Query(CompanyDB, "SELECT DrwPhaseID FROM JCDrwTemplate WHERE DrwID='Standard' ORDER BY DrwPhaseID").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString)))
    End Sub

    ''' <summary>
    ''' A header with no detail lines gets its first line, Foundation at 100 percent. Any exception
    ''' from Add is added to Messages so Close still runs, and the database check then shows whether
    ''' the line was saved.
    ''' </summary>
    <Fact>
    Public Sub APhaseIsAddedToADrawScheduleThatHasNoLinesLeft()
        Dim m = StartJobCost()
        Exec("INSERT INTO JCPRJ (PrjNo, PrjName) VALUES (3, 'Project 3')")
        Exec("INSERT INTO JCDES (DesPrNo, DesJbNo, DesName) VALUES (3, 42, 'Lot 5 Elm')")
        Exec("INSERT INTO JCDrwHeader (HdrProjNo, HdrJobNo, HdrLoanNo) VALUES (3, 42, 'L-77')")
        DoubleClickNode(m.tvwJCDraw, "Maintain Draw Schedules")
        OnForm(Of frmJCDrwSchEditAdd)(Sub(d)
                                          d.txtPhaseID.Value = 1
                                          d.txtPhase.Text = "Foundation"
                                          d.txtPercent.Value = 100
                                          d.btnOK.PerformClick()
                                      End Sub)
        OnForm(Of frmJCDrwSchEdit)(Sub(d)
                                       Try
                                           RaiseClick(d.btnAdd)
                                       Catch ex As Exception
                                           Messages.Add(ex.ToString)
                                       End Try
                                       RaiseClick(d.btnClose)
                                   End Sub)
        RaiseClick(Forms.frmJCDrwSch.btnEdit)
        Assert.Equal("Foundation 100", Scalar(CompanyDB, "SELECT DtlPhase || ' ' || DtlPercent FROM JCDrwDetail WHERE DtlPrjNo=3 AND DtlJobNo=42"))
    End Sub

End Class

''' <summary>The report entries of the Job Cost tab: the tree's and the popup menu's, each to the report stand-in.</summary>
<Collection("UI")>
Public Class JCReportTests
    Inherits JCTestBase

    ''' <summary>Title, report file and selection formula of the report an entry opens, OK clicked on its report form.</summary>
    Private Shared Function Run(Of T As Form)(ByVal open As Action, Optional ByVal fill As Action(Of T) = Nothing, Optional ByVal after As Action(Of T) = Nothing) As String
        ' "(no report)" is what comes back when no report view is open after OK, as when the form
        ' refuses what was typed.
        Dim sShown As String = "(no report)"
        WatchDialogs()
        ' The handler for the report form of type T is set up before open() runs. fill types the
        ' choices, and OK is found by name anywhere on the form, with searchAllChildren True, and
        ' clicked. Pump(10) then lets the report view open.
        OnForm(Of T)(Sub(d)
                         If fill IsNot Nothing Then fill(d)
                         ' Indexing the result of Find with 0 throws when the form has no control
                         ' named btnOK.
                         CType(d.Controls.Find("btnOK", True)(0), Button).PerformClick()
                         Pump(10)
                         ' after runs while the form is still open, so it can read errors that OK
                         ' left, for example on the job number box.
                         If after IsNot Nothing Then after(d)
                         ' Each open report view is read and closed; with more than one, the last
                         ' one read is returned. ToList copies OpenForms first because closing a
                         ' form changes that collection.
                         For Each v In Application.OpenForms.OfType(Of frmGNReportView).ToList
                             sShown = v.Text & "|" & Path.GetFileName(v.oRpt.FileName) & "|" & v.oRpt.RecordSelectionFormula
                             v.Close()
                         Next
                         ' The report form is closed here so the next Run starts with no form of
                         ' type T open.
                         d.Close()
                     End Sub)
        ' open() is what opens the report form: a tree double-click, a popup item or a button.
        open()
        Pump()
        Return sShown
    End Function

    ''' <summary>The leaves under a parent entry of the reports tree.</summary>
    Private Shared Function Leaves(ByVal m As frmMain, ByVal sParent As String) As List(Of TreeNode)
        ' The search starts from the tree's top nodes and goes depth-first with a stack, so the
        ' first matching parent met in that order wins.
        Dim todo As New Stack(Of TreeNode)(m.tvwJCReports.Nodes.Cast(Of TreeNode))
        While todo.Count > 0
            Dim n = todo.Pop
            ' A parent matches on its text with spaces trimmed, and only when it has children, so
            ' a leaf with the same text is passed over.
            If n.Text.Trim = sParent AndAlso n.Nodes.Count > 0 Then
                Dim lst As New List(Of TreeNode)
                For Each c As TreeNode In n.Nodes
                    ' A child that has children is replaced by its own children, one level deep
                    ' only. Those grandchildren are added whether or not they have children of
                    ' their own, and the order under each parent is kept.
                    If c.Nodes.Count = 0 Then lst.Add(c) Else lst.AddRange(c.Nodes.Cast(Of TreeNode))
                Next
                Return lst
            End If
            For Each c As TreeNode In n.Nodes
                todo.Push(c)
            Next
        End While
        ' No matching parent gives an empty list, and a test over it then runs no reports.
        Return New List(Of TreeNode)
    End Function

    Private Shared Sub DoubleClick(ByVal n As TreeNode)
        ' The node is made the tree's SelectedNode first, so the double-click, raised on the whole
        ' tree, finds this node selected.
        n.TreeView.SelectedNode = n
        ' OnDoubleClick is Protected on Control and is reached by reflection to raise the tree's
        ' DoubleClick event without a mouse.
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(n.TreeView, {EventArgs.Empty})
    End Sub

    ''' <summary>A click on the ribbon button: its popup menu opens with these items.</summary>
    Private Shared Function ClickPopupButton(ByVal m As frmMain, ByVal cmd As Janus.Windows.Ribbon.CommandBase) As String()
        ' CommandBase's PerformClick is looked up as a non-public instance method and invoked with
        ' no arguments.
        GetType(Janus.Windows.Ribbon.CommandBase).GetMethod("PerformClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(cmd, Nothing)
        ' The popup's item texts are read straight after the click, in menu order, and each test
        ' then runs one report per text.
        Return m.PopupMenu.Items.Cast(Of ToolStripItem).Select(Function(it) it.Text).ToArray
    End Function

    ''' <summary>The ribbon button, then a click on its popup menu's item.</summary>
    Private Shared Sub PopupItem(ByVal m As frmMain, ByVal cmd As Janus.Windows.Ribbon.CommandBase, ByVal sItem As String)
        ClickPopupButton(m, cmd)
        ' First throws when no item has exactly this text.
        Dim it = m.PopupMenu.Items.Cast(Of ToolStripItem).First(Function(x) x.Text = sItem)
        ' OnItemClicked on the ToolStrip raises ItemClicked with the chosen item, as a click on
        ' that item would.
        GetType(ToolStrip).GetMethod("OnItemClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(m.PopupMenu, {New ToolStripItemClickedEventArgs(it)})
    End Sub

    ''' <summary>A project and an open job for the reports that ask for one.</summary>
    Private Shared Sub AddJobRows()
        ' Project 3 and job 42 with status 0 are what the report forms below are typed with.
        ' DesStat 0 matches the status clause of the summary formulas.
        Exec("INSERT INTO JCPRJ (PrjNo, PrjName) VALUES (3, 'Project 3')")
        Exec("INSERT INTO JCDES (DesPrNo, DesJbNo, DesName, DesLoNo, DesStat, DesPhase, DesUnit) VALUES (3, 42, 'Lot 5 Elm', '5', 0, 'Default', 1800)")
    End Sub

    ''' <summary>Each entry's report ("title|file") and its selection formula, which starts as given.</summary>
    Private Shared Sub AssertReports(ByVal shown As List(Of String), ByVal sFormula As String, ByVal ParamArray expected() As String)
        ' Each shown string is split at its last "|". The part before must equal the expected
        ' "title|file" in order, for example "Job Cost Summary - Actual Costs|JCSumm.rpt".
        Assert.Equal(expected, shown.Select(Function(x) x.Substring(0, x.LastIndexOf("|"))).ToArray)
        ' The part after the last "|", the selection formula, must start with sFormula. Any
        ' clauses a form adds for what was typed may follow it.
        Assert.All(shown, Sub(x) Assert.StartsWith(sFormula, x.Substring(x.LastIndexOf("|") + 1)))
    End Sub

    <Fact>
    Public Sub TheSummaryEntriesOfTheTreeAndOfThePopupMenuReachTheReport()
        Dim m = StartJobCost()
        ' Every leaf under Summary and every item of the Summary popup opens frmJCRptSumm and is
        ' run with OK and nothing typed.
        Dim shown = Leaves(m, "Summary").Select(Function(n) Run(Of frmJCRptSumm)(Sub() DoubleClick(n))).ToList
        Dim popup = ClickPopupButton(m, m.cmdJCRptSumm).Select(Function(sItem) Run(Of frmJCRptSumm)(Sub() PopupItem(m, m.cmdJCRptSumm, sItem))).ToList
        Dim t = "Job Cost Summary - "
        Dim common = {t & "Actual Costs|JCSumm.rpt", t & "Markup Costs|JCSummMkup.rpt", t & "Billings vs Cost-to-Date|JCBilled.rpt",
                      t & "Percentage Complete|JCPerca.rpt", t & "Draw and Profit|JCGPDS.rpt", t & "Loan Draw Status|JCLoan.rpt",
                      t & "Draw Equity|JCDraw.rpt", t & "Job Cost Profile|JCProfile.rpt", t & "Job List - By Project|JCJobListbyProj.rpt",
                      t & "Job List - By Job Number|JCJobListbyJob.rpt", t & "Job List - By Lot Number|JCJobListbyLot.rpt",
                      t & "Job Change Orders|JCChgOrder.rpt", t & "Job Cost By Type|JCTypeSumJob.rpt", t & "Job Address Listing|JCJobAddrList.rpt",
                      t & "Job Recap Report|JCJobRecap.rpt"}
        AssertReports(shown, "{JCDes.DesStat} = 0", common)
        ' The popup has one entry more than the tree, Job Status Report, which comes last in the
        ' menu.
        AssertReports(popup, "{JCDes.DesStat} = 0", common.Concat({t & "Job Status Report|JCJobStatus.rpt"}).ToArray)
    End Sub

    <Fact>
    Public Sub ThePhaseEntriesReachTheReportTheComparisonItsOwnAndTheEstimateWorksheetNone()
        Dim m = StartJobCost()
        AddJobRows()
        ' Comparison opens a form of its own and Estimate Worksheet opens no phase report form, so
        ' both are left out of the loops and checked after them.
        Dim skip = {"Comparison", "Estimate Worksheet"}
        Dim shown = Leaves(m, "Job Cost by Phase").Where(Function(n) Not skip.Contains(n.Text)).Select(Function(n) Run(Of frmJCRptPhase)(Sub() DoubleClick(n))).ToList
        Dim items = ClickPopupButton(m, m.cmdJCRptPhase)
        Dim popup = items.Where(Function(x) Not skip.Contains(x)).Select(Function(sItem) Run(Of frmJCRptPhase)(Sub() PopupItem(m, m.cmdJCRptPhase, sItem))).ToList
        Dim t = "Job Cost by Phase - "
        ' Materials, Subcontractors, Labor and Equipment all use JCMat.rpt; only their titles
        ' differ.
        Dim expected = {"Job Phase - Job Cost by Phase|JCPhase.rpt", t & "Dollars Only|JCDol.rpt", t & "Dollars and Units|JCDollars.rpt",
                        t & "By Type Cost|JCType.rpt", t & "Materials|JCMat.rpt", t & "Subcontractors|JCMat.rpt", t & "Labor|JCMat.rpt",
                        t & "Equipment|JCMat.rpt", t & "Projected Final Cost Worksheet|JCProjWrk.rpt", t & "Projected Final Cost Summary|JCProjSu.rpt",
                        t & "Cost to Complete Inspection|JCIns.rpt", t & "Completed Phases|JCCmplph.rpt", t & "Costs by Square Ft|JCSq.rpt",
                        t & "Over Estimate|JCPhase_OverEst.rpt", t & "Under Estimate|JCPhase_UnderEst.rpt", t & "Projected Final - Absolute|JCProjSumCmt.rpt"}
        ' The phase formula starts with a space, and StartsWith compares it as given, spaces
        ' included.
        AssertReports(shown, " {JCJPH.JPhPhNo} <> 0 ", expected)
        AssertReports(popup, " {JCJPH.JPhPhNo} <> 0 ", expected)
        ' The 18 items are the 16 expected reports plus the two skipped.
        Assert.Equal(18, items.Length)

        ' The comparison form needs a job checked in its grid before OK. Its report has an empty
        ' selection formula, so the string ends with "|".
        Dim comp = Run(Of frmJCRptComp)(Sub() PopupItem(m, m.cmdJCRptPhase, "Comparison"), Sub(d) d.grdEX1.GetRow(0).IsChecked = True)
        Assert.Equal("Job Phase - Job Cost Comparison|JCComp.rpt|", comp)
        PopupItem(m, m.cmdJCRptPhase, "Estimate Worksheet")
        Assert.Empty(Application.OpenForms.OfType(Of frmJCRptPhase))
    End Sub

    <Fact>
    Public Sub TheJobToDateEntriesReachTheReportButNotForAProjectThatDoesNotExist()
        Dim m = StartJobCost()
        AddJobRows()
        ' Every JTD report is run with project 3 and job 42 typed in. In the formula below they
        ' show as "=  3" and "=  42", with two spaces.
        Dim job As Action(Of frmJCRptJTD) = Sub(d)
                                                d.txtProjNo.Text = "3"
                                                d.txtJobNo.Text = "42"
                                            End Sub
        Dim shown = Leaves(m, "JTD Detail").Select(Function(n) Run(Of frmJCRptJTD)(Sub() DoubleClick(n), job)).ToList
        Dim popup = ClickPopupButton(m, m.cmdJCRptJTD).Select(Function(sItem) Run(Of frmJCRptJTD)(Sub() PopupItem(m, m.cmdJCRptJTD, sItem), job)).ToList
        Dim t = "Job to Date Cost - "
        Dim expected = {t & "All Cost Items Detail|JCJtdDet.rpt", t & "All Cost Items Summary|JCJtdSum2.rpt", t & "Summary by Date Detail|JCJtdSum.rpt",
                        t & "Summary by Date by Job|JCJTDSumJob.rpt", t & "Vendor Audit Detail|JcJtdDetVend.rpt", t & "Vendor Audit Summary|JcJtdSumVend.rpt",
                        t & "Monthly Job Cost Report|JCCostPhByMon.rpt"}
        AssertReports(shown, "({JCJTD.DatVnNo} <> -1 ) and {JCJTD.DatPrNo} =  3 and {JCJTD.DatJbNo} =  42", expected)
        AssertReports(popup, "({JCJTD.DatVnNo} <> -1 ) and {JCJTD.DatPrNo} =  3 and {JCJTD.DatJbNo} =  42", expected)

        Dim sErr As String = Nothing
        ' Project 9 does not exist, so OK gives "Invalid Project." on the project box and no
        ' report view opens.
        Assert.Equal("(no report)", Run(Of frmJCRptJTD)(Sub() PopupItem(m, m.cmdJCRptJTD, "Monthly Report"),
                                                        Sub(d) d.txtProjNo.Text = "9", Sub(d) sErr = d.ErrorProvider1.GetError(d.txtProjNo)))
        Assert.Equal("Invalid Project.", sErr)
    End Sub

    <Fact>
    Public Sub TheDrawScheduleSummaryReachesTheReportFromTheTreeAndThePrintButton()
        Dim m = StartJobCost()
        ' The tree entry is run with nothing typed, so only the title and file are checked.
        Assert.StartsWith("Draw Schedule Summary|JCDSSchedSum.rpt|", Run(Of frmJCDrwSchPrintSumm)(Sub() DoubleClickNode(m.tvwJCDraw, "Summary Report")))
        AddJobRows()
        Exec("INSERT INTO JCDrwHeader (HdrProjNo, HdrJobNo, HdrLoanNo) VALUES (3, 42, 'L-77')")
        DoubleClickNode(m.tvwJCDraw, "Maintain Draw Schedules")
        ' The header seeded above gives the schedule list a row to print. Project 3 and job 42
        ' typed in add both clauses to the formula.
        Assert.Equal("Draw Schedule Summary|JCDSSchedSum.rpt|{JCDrwHeader.HdrProjNo} =  3 and {JCDrwHeader.HdrJobNo} =  42",
                     Run(Of frmJCDrwSchPrintSumm)(Sub() RaiseClick(Forms.frmJCDrwSch.btnPrint), Sub(d)
                                                                                                  d.txtProjNo.Text = "3"
                                                                                                  d.txtJobNo.Text = "42"
                                                                                              End Sub))
    End Sub

    <Fact>
    Public Sub TheJobsFormsPrintButtonReachesTheJobCostProfileOfTheJobTypedIn()
        Dim m = StartJobCost()
        DoubleClickNode(m.tvwJCMaint, "Jobs")
        ' With no jobs in JCDES, Print gives "There are no Jobs currently set up.", and the list
        ' is closed so that it reopens with the job added.
        RaiseClick(Forms.frmJCJobs.btnPrint)
        Assert.Contains("There are no Jobs currently set up.", Messages)
        Forms.frmJCJobs.Close()
        AddJobRows()
        DoubleClickNode(m.tvwJCMaint, "Jobs")
        ' With a job present, Print opens the summary form, and the typed project and job are
        ' appended to the status clause.
        Assert.Equal("Job Cost Summary - Job Cost Profile|JCProfile.rpt|{JCDes.DesStat} = 0  and {JCDes.DesPrNo} =  3 and {JCDes.DesJbNo} =  42",
                     Run(Of frmJCRptSumm)(Sub() RaiseClick(Forms.frmJCJobs.btnPrint), Sub(d)
                                                                                         d.txtProjNo.Text = "3"
                                                                                         d.txtJobNo.Text = "42"
                                                                                     End Sub))
    End Sub

    <Fact>
    Public Sub ThePlanAndGrossProfitEntriesReachTheReport()
        Dim m = StartJobCost()
        Dim plan = Leaves(m, "By Plan").Select(Function(n) Run(Of frmJCRptPlan)(Sub() DoubleClick(n))).ToList
        Dim gp = Leaves(m, "Sales and Gross Profit").Select(Function(n) Run(Of frmJCRptGP)(Sub() DoubleClick(n))).ToList
        ' The two By Plan entries select by status, 0 for the summary and 1 for YTD.
        Assert.Equal({"Job Cost Summary by Plan|JCSumPl.rpt|{JCDES.DesStat}= 0", "Job Cost by Plan - YTD|JCYTD.rpt|{JCDES.DesStat}= 1"}, plan.ToArray)
        ' The gross-profit reports are checked only for their titles and the start of the status
        ' clause, whatever status value follows it.
        AssertReports(gp, "{JCDes.DesStat} = ", "Gross Profit by Project|JCGPbyPR.rpt", "Closing Statistics|JCClosingStats.rpt",
                      "Closing Stats by Plan|JCClosingStatsByPlan.rpt", "Closing Schedule|JCClosingSch.rpt", "Sales Trend|JCSalesTrends.rpt",
                      "Inventory Status|JCInvStatus.rpt", "Inventory Equity|JCInvEquity.rpt")
    End Sub

    <Fact>
    Public Sub JobChangeOrdersAndThePlanReportsSelectTheChosenProjectJobSupervisorPlanAndStatus()
        Dim m = StartJobCost()
        AddJobRows()
        ' The Job Change Orders leaf is found by its trimmed text among the Summary leaves.
        Dim co = Leaves(m, "Summary").First(Function(n) n.Text.Trim = "Job Change Orders")
        Assert.Equal("Job Cost Summary - Job Change Orders|JCChgOrder.rpt|{JCDes.DesStat} = 0  and {JCDes.DesPrNo} =  3 and {JCDes.DesJbNo} =  42",
                     Run(Of frmJCRptSumm)(Sub() DoubleClick(co), Sub(d)
                                                                    d.txtProjNo.Text = "3"
                                                                    d.txtJobNo.Text = "42"
                                                                End Sub))
        ' Report type 1 switches the same entry to the by-supervisor file. It replaces the project
        ' and job clauses with a supervisor clause quoting the text typed.
        Assert.Equal("Job Cost Summary - Job Change Orders - By Supervisor|JCChgOrderSupr.rpt|{JCDes.DesStat} = 0  and {JCDes.DesSupr} = 'Smith'",
                     Run(Of frmJCRptSumm)(Sub() PopupItem(m, m.cmdJCRptSumm, "Job Change Orders"), Sub(d)
                                                                                                      d.cboRptType.SelectedIndex = 1
                                                                                                      d.cboSupervisorList.Text = "Smith"
                                                                                                  End Sub))
        Dim plan = Leaves(m, "By Plan")
        ' Typing project 3 appends "and {JCDES.DesPrNo}=3" to the status clause.
        Assert.Equal("Job Cost Summary by Plan|JCSumPl.rpt|{JCDES.DesStat}= 0 and {JCDES.DesPrNo}=3",
                     Run(Of frmJCRptPlan)(Sub() DoubleClick(plan(0)), Sub(d) d.txtProjNo.Text = "3"))
        ' The project box emptied while typed in, then OK (as its Alt+O does, the focus staying in the box).
        Assert.Equal("Job Cost Summary by Plan|JCSumPl.rpt|{JCDES.DesStat}= 0",
                     Run(Of frmJCRptPlan)(Sub() DoubleClick(plan(0)), Sub(d)
                                                                         d.txtProjNo.Focus()
                                                                         d.txtProjNo.Text = ""
                                                                     End Sub))
        ' A plan typed adds a quoted plan clause after the YTD status clause. Status choice 2
        ' drops the status clause and leaves only the plan.
        Assert.Equal("Job Cost by Plan - YTD|JCYTD.rpt|{JCDES.DesStat}= 1 and {JCDES.DesPlan}='Ranch A'",
                     Run(Of frmJCRptPlan)(Sub() DoubleClick(plan(1)), Sub(d) d.cboPlan.Text = "Ranch A"))
        Assert.Equal("Job Cost by Plan - YTD|JCYTD.rpt|{JCDES.DesPlan}='Ranch A'",
                     Run(Of frmJCRptPlan)(Sub() DoubleClick(plan(1)), Sub(d)
                                                                         d.cboJobStatus.SelectedIndex = 2
                                                                         d.cboPlan.Text = "Ranch A"
                                                                     End Sub))
    End Sub

    <Fact>
    Public Sub AJobNotInTheChosenProjectReachesNoReport()
        ' Job 43 is not in project 3, so each of the three forms refuses it, leaving its error on
        ' the job number box and opening no report. The JTD form's text differs from the other
        ' two, and all three are checked in order.
        Dim m = StartJobCost()
        AddJobRows()
        Dim errs As New List(Of String)
        Assert.Equal("(no report)", Run(Of frmJCRptJTD)(Sub() DoubleClick(Leaves(m, "JTD Detail")(0)), Sub(d)
                                                                                                        d.txtProjNo.Text = "3"
                                                                                                        d.txtJobNo.Text = "43"
                                                                                                    End Sub, Sub(d) errs.Add(d.ErrorProvider1.GetError(d.txtJobNo))))
        Assert.Equal("(no report)", Run(Of frmJCRptGP)(Sub() DoubleClick(Leaves(m, "Sales and Gross Profit")(1)), Sub(d)
                                                                                                                   d.txtProjNo.Text = "3"
                                                                                                                   d.txtJobNo.Text = "43"
                                                                                                               End Sub, Sub(d) errs.Add(d.ErrorProvider1.GetError(d.txtJobNo))))
        Assert.Equal("(no report)", Run(Of frmJCRptSumm)(Sub() DoubleClick(Leaves(m, "Summary")(0)), Sub(d)
                                                                                                     d.txtProjNo.Text = "3"
                                                                                                     d.txtJobNo.Text = "43"
                                                                                                 End Sub, Sub(d) errs.Add(d.ErrorProvider1.GetError(d.txtJobNo))))
        Assert.Equal({"Invalid Project/Job selection.", "Invalid Project/Job combo", "Invalid Project/Job combo"}, errs.ToArray)
    End Sub

End Class

''' <summary>Estimates: entered on a job, loaded from one job to another, cleared.</summary>
<Collection("UI")>
Public Class JCEstimateTests
    Inherits JCTestBase

    ''' <summary>
    ''' Each phase's estimate is ten times its number, 1000 for phase 100 up to 5000 for phase 500,
    ''' so the job's estimate is 15000. 2000 lands in DesEstL and 13000 in DesEstH: phase 200 on its
    ''' own, and the other four together.
    ''' </summary>
    <Fact>
    Public Sub EstimatesAreEnteredOnAJobAndTotalledOnItByCostGroup()
        Dim m = StartJobCost()
        AddProjectAndJob(m, 3, 42, "Lot 5 Elm")
        ' The estimate form is set up before the tree entry opens it. Leaving the job box runs its
        ' checks, after which the grid holds the phase rows the loop fills.
        OnForm(Of frmJCEstimate)(Sub(f)
                                     f.txtProject.Text = "3"
                                     f.txtJob.Text = "42"
                                     LeaveBox(f.txtJob)
                                     For Each r In f.grdEX1.GetRows
                                         r.Cells("JPhEstD").Value = CInt(r.Cells("JPhPhNo").Value) * 10
                                     Next
                                     f.btnOK.PerformClick()
                                 End Sub)
        DoubleClickNode(m.tvwJCMaint, "Enter Estimates")
        Assert.Equal(2000.0, CDbl(Scalar(CompanyDB, "SELECT JPhEstD FROM JCJPH WHERE JPhJbNo=42 AND JPhPhNo=200")))
        Dim j = Query(CompanyDB, "SELECT DesEst, DesEstL, DesEstH FROM JCDES WHERE DesJbNo=42").Rows(0)
        Assert.Equal(15000.0, CDbl(j("DesEst")))
        Assert.Equal(2000.0, CDbl(j("DesEstL")))
        Assert.Equal(13000.0, CDbl(j("DesEstH")))
    End Sub

    <Fact>
    Public Sub TheJobsFormsEstimatesButtonOpensTheChosenJobAndSavesItsEstimates()
        Dim m = StartJobCost()
        AddProjectAndJob(m, 3, 42, "Lot 5 Elm")
        AddProjectAndJob(m, 3, 43, "Lot 6 Elm")
        DoubleClickNode(m.tvwJCMaint, "Jobs")
        Dim f = Forms.frmJCJobs
        ' Find makes job 43 the current row, so the Estimate button opens that job, not 42: the
        ' form shows 3/43, Lot 6 Elm and five phase rows.
        Assert.True(f.grdEX1.Find(f.grdEX1.RootTable.Columns("DesJbNo"), Janus.Windows.GridEX.ConditionOperator.Equal, 43, -1, 1))
        Dim sJob As String = Nothing
        OnForm(Of frmJCEstimate)(Sub(e)
                                     sJob = e.txtProject.Text & "/" & e.txtJob.Text & " " & e.txtJobName.Text & " " & e.grdEX1.RowCount
                                     For Each r In e.grdEX1.GetRows
                                         ' 100 on each of five phases gives 500 on job 43 and on
                                         ' its DesEst, while job 42's phases still total 0.
                                         r.Cells("JPhEstD").Value = 100
                                     Next
                                     e.btnOK.PerformClick()
                                 End Sub)
        RaiseClick(f.btnEstimate)
        Assert.Equal("3/43 Lot 6 Elm 5", sJob)
        Assert.Equal(500.0, CDbl(Scalar(CompanyDB, "SELECT SUM(JPhEstD) FROM JCJPH WHERE JPhJbNo=43")))
        Assert.Equal(500.0, CDbl(Scalar(CompanyDB, "SELECT DesEst FROM JCDES WHERE DesJbNo=43")))
        Assert.Equal(0.0, CDbl(Scalar(CompanyDB, "SELECT SUM(JPhEstD) FROM JCJPH WHERE JPhJbNo=42")))
    End Sub

    <Fact>
    Public Sub EstimatesAreLoadedFromOneJobIntoAnother()
        Dim m = StartJobCost()
        AddProjectAndJob(m, 3, 42, "Lot 5 Elm")
        AddProjectAndJob(m, 3, 43, "Lot 6 Elm")
        ' Job 42's estimates are seeded by SQL as phase number times ten, 1000 to 5000.
        Exec("UPDATE JCJPH SET JPhEstD=JPhPhNo*10 WHERE JPhJbNo=42")
        DoubleClickNode(m.tvwJCMaint, "Load Estimates")
        Dim l = Forms.frmJCLoadEstimate
        ' Load with nothing checked leaves "Please select a From Job." on the From label.
        RaiseClick(l.btnLoad)
        Assert.Equal("Please select a From Job.", l.ErrorProvider1.GetError(l.lblSelectFrom))
        ' grdEX1 is the list loaded from and grdEX2 the list loaded into. Job 42 is checked in the
        ' first and job 43 in the second.
        l.grdEX1.GetRows.First(Function(r) CInt(r.Cells("DesJbNo").Value) = 42).IsChecked = True
        l.grdEX2.GetRows.First(Function(r) CInt(r.Cells("DesJbNo").Value) = 43).IsChecked = True
        Answer(MsgBoxResult.Yes)
        RaiseClick(l.btnLoad)
        Assert.Contains("Estimate(s) loaded successfully.", Messages)
        ' Phase 500's 5000 arrives on job 43, and its DesEst becomes the same 15000 as job 42.
        Assert.Equal(5000.0, CDbl(Scalar(CompanyDB, "SELECT JPhEstD FROM JCJPH WHERE JPhJbNo=43 AND JPhPhNo=500")))
        Assert.Equal(15000.0, CDbl(Scalar(CompanyDB, "SELECT DesEst FROM JCDES WHERE DesJbNo=43")))
    End Sub

    <Fact>
    Public Sub EstimatesEnteredOnAJobAreThenLoadedIntoTwoOthers()
        Dim m = StartJobCost()
        AddProjectAndJob(m, 3, 42, "Lot 5 Elm")
        AddProjectAndJob(m, 3, 43, "Lot 6 Elm")
        AddProjectAndJob(m, 3, 44, "Lot 7 Elm")
        OnForm(Of frmJCEstimate)(Sub(f)
                                     f.txtProject.Text = "3"
                                     f.txtJob.Text = "42"
                                     LeaveBox(f.txtJob)
                                     For Each r In f.grdEX1.GetRows
                                         r.Cells("JPhEstD").Value = CInt(r.Cells("JPhPhNo").Value) * 10
                                     Next
                                     f.btnOK.PerformClick()
                                 End Sub)
        DoubleClickNode(m.tvwJCMaint, "Enter Estimates")
        DoubleClickNode(m.tvwJCMaint, "Load Estimates")
        Dim l = Forms.frmJCLoadEstimate
        l.grdEX1.GetRows.First(Function(r) CInt(r.Cells("DesJbNo").Value) = 42).IsChecked = True
        ' Every row of the second list except job 42 is checked, so 43 and 44 each receive the
        ' full 15000 and 42 is not loaded onto itself.
        For Each r In l.grdEX2.GetRows
            r.IsChecked = CInt(r.Cells("DesJbNo").Value) <> 42
        Next
        Answer(MsgBoxResult.Yes)
        RaiseClick(l.btnLoad)
        Assert.Contains("Estimate(s) loaded successfully.", Messages)
        For Each iJob In {43, 44}
            Assert.Equal(15000.0, CDbl(Scalar(CompanyDB, "SELECT SUM(JPhEstD) FROM JCJPH WHERE JPhJbNo=" & iJob)))
            Assert.Equal(15000.0, CDbl(Scalar(CompanyDB, "SELECT DesEst FROM JCDES WHERE DesJbNo=" & iJob)))
        Next
    End Sub

    <Fact>
    Public Sub ClearEstimatesZerosTheChosenJobsEstimates()
        Dim m = StartJobCost()
        AddProjectAndJob(m, 3, 42, "Lot 5 Elm")
        ' Estimates are seeded directly: 100 dollars and 2 units on each phase, and 500 on the
        ' job.
        Exec("UPDATE JCJPH SET JPhEstD=100, JPhEstU=2")
        Exec("UPDATE JCDES SET DesEst=500, DesEstH=500")
        Dim sErr As String = Nothing
        OnForm(Of frmJCUtilClearEsts)(Sub(d)
                                          ' Project 9 does not exist, and its error lands on the
                                          ' project name box, not the number box.
                                          d.txtProject.Text = "9"
                                          LeaveBox(d.txtProject)
                                          sErr = d.ErrorProvider1.GetError(d.txtProjName)
                                          d.txtProject.Text = "3"
                                          LeaveBox(d.txtProject)
                                          ' The first job row, 42, the only one, is checked, and
                                          ' Yes is given before OK is clicked.
                                          d.grdEX1.GetRow(0).IsChecked = True
                                          Answer(MsgBoxResult.Yes)
                                          d.btnOK.PerformClick()
                                          d.Close()
                                      End Sub)
        DoubleClickNode(m.tvwJCUtil, "Clear Estimates from Jobs")
        Assert.Equal("Invalid Project Number.", sErr)
        Assert.Contains("Selected estimates were cleared successfully.", Messages)
        Assert.Equal(0.0, CDbl(Scalar(CompanyDB, "SELECT SUM(JPhEstD + JPhEstU) FROM JCJPH")))
        Assert.Equal(0.0, CDbl(Scalar(CompanyDB, "SELECT DesEst + DesEstH FROM JCDES")))
    End Sub

    <Fact>
    Public Sub APhaseDictionaryIsDeletedButNotTheDefaultOne()
        Dim m = StartJobCost()
        ' A second dictionary, Custom, is seeded with two phases beside the Default one.
        Exec("INSERT INTO JCSPH (SPhID, SPhPhNo, SPhDesc, SPhType) VALUES ('Custom', 100, 'Permits', 7), ('Custom', 200, 'Lot', 4)")
        OnForm(Of frmJCUtilDelPhDict)(Sub(d)
                                          ' Default is refused with a message. Custom is then
                                          ' deleted with Yes given first, which removes both its
                                          ' rows while Default keeps its five.
                                          d.cboCostPhaseList.Text = "Default"
                                          d.btnOK.PerformClick()
                                          d.cboCostPhaseList.Text = "Custom"
                                          Answer(MsgBoxResult.Yes)
                                          d.btnOK.PerformClick()
                                          d.Close()
                                      End Sub)
        DoubleClickNode(m.tvwJCUtil, "Delete Cost Phase Dictionary")
        Assert.Contains("The Default Cost Phase Dictionary cannot be deleted.", Messages)
        Assert.Contains("Phase dictionary Custom was deleted successfully.", Messages)
        Assert.Equal(0L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM JCSPH WHERE SPhID='Custom'")))
        Assert.Equal(5L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM JCSPH WHERE SPhID='Default'")))
    End Sub

End Class

''' <summary>Job costs and closing statements, entered and posted.</summary>
<Collection("UI")>
Public Class JCEntryTests
    Inherits JCTestBase

    ''' <summary>Opens Enter Job Costs for source JC and types a cost of sCost on job 3-42, phase 400, and a credit of sCredit to cash.</summary>
    Private Shared Function TypeCostAndCredit(ByVal m As frmMain, ByVal sCost As String, ByVal sCredit As String) As frmJCDataEntry
        ' The source JC is typed and its box left, so the source checks run before any line is
        ' typed.
        DoubleClickNode(m.tvwJCEntry, "Enter Job Costs")
        Dim f = Forms.frmJCDataEntry
        f.txtSource.Text = "JC"
        LeaveBox(f.txtSource)
        Dim g = f.grdEX1
        ' The first line debits project 3, job 42, phase 400 with sCost. UpdateData commits each
        ' line before MoveToNewRecord starts the next.
        g.MoveToNewRecord()
        TypeCell(g, "DatDate", Today.ToShortDateString)
        TypeCell(g, "DatPrNo", "3")
        TypeCell(g, "DatJbNo", "42")
        TypeCell(g, "DatPhNo", "400")
        TypeCell(g, "DatAmnt", sCost)
        g.UpdateData()
        ' The second line has no job, only sCredit and the credit account 000-100-00000, so equal
        ' amounts balance the entry.
        g.MoveToNewRecord()
        TypeCell(g, "DatDate", Today.ToShortDateString)
        TypeCell(g, "DatAmnt", sCredit)
        TypeCell(g, "DatCredit", "000-100-00000")
        g.UpdateData()
        ' The form is returned still open so the caller can Accept, Post or correct a line.
        Return f
    End Function

    <Fact>
    Public Sub JobCostsAreEnteredAndPostedToTheJobItsPhaseAndTheLedgerButNotToAPhaseThatDoesNotExist()
        Dim m = StartJobCost()
        AddProjectAndJob(m, 3, 42, "Lot 5 Elm")
        DoubleClickNode(m.tvwJCEntry, "Enter Job Costs")
        Dim f = Forms.frmJCDataEntry
        f.txtSource.Text = "JC"
        LeaveBox(f.txtSource)
        Dim g = f.grdEX1
        g.MoveToNewRecord()
        TypeCell(g, "DatDate", Today.ToShortDateString)
        TypeCell(g, "DatPrNo", "3")
        TypeCell(g, "DatJbNo", "42")
        ' Phase 999 is not in job 42, and its message is there as soon as the phase cell is typed.
        ' The line is then typed again with phase 400.
        TypeCell(g, "DatPhNo", "999")
        Assert.Contains("This is not a valid phase number.  Please re-enter the phase number or use the lookup option.", Messages)
        TypeCell(g, "DatPrNo", "3")
        TypeCell(g, "DatJbNo", "42")
        TypeCell(g, "DatPhNo", "400")
        TypeCell(g, "DatAmnt", "1000")
        g.UpdateData()
        g.MoveToNewRecord()
        TypeCell(g, "DatDate", Today.ToShortDateString)
        TypeCell(g, "DatAmnt", "1000")
        TypeCell(g, "DatCredit", "000-100-00000")
        g.UpdateData()
        ' Accept with 1000 each way gives no out-of-balance message and stores both lines in
        ' JCDATTEMP under source JC.
        RaiseClick(f.btnAccept)
        Assert.DoesNotContain(Messages, Function(s) s.StartsWith("Credit and Debit entries out of balance"))
        Assert.Equal(2L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM JCDATTEMP WHERE DatSorc='JC'")))
        Answer(MsgBoxResult.Yes)
        RaiseClick(f.btnPost)
        Pump()
        ' The balance column is named by month, for example ActBaln3 in March, so the asserts read
        ' this month's balance of each account.
        Dim baln = "ActBaln" & Today.Month
        ' After posting, 1000 reaches the phase's JPhJtdD and the job's DesCost and DesJtdH. The
        ' job account shows +1000 and the credit account -1000, SHDAT gets two rows, JCJTD holds
        ' the 1000, and JCDATTEMP is emptied.
        Assert.Equal(1000.0, CDbl(Scalar(CompanyDB, "SELECT JPhJtdD FROM JCJPH WHERE JPhJbNo=42 AND JPhPhNo=400")))
        Dim j = Query(CompanyDB, "SELECT DesCost, DesJtdH, DesCurrH FROM JCDES WHERE DesJbNo=42").Rows(0)
        Assert.Equal(1000.0, CDbl(j("DesCost")))
        Assert.Equal(1000.0, CDbl(j("DesJtdH")))
        Assert.Equal(1000.0, CDbl(Scalar(CompanyDB, "SELECT " & baln & " FROM SHACT WHERE ActAcct='000-125-00042'")))
        Assert.Equal(-1000.0, CDbl(Scalar(CompanyDB, "SELECT " & baln & " FROM SHACT WHERE ActAcct='000-100-00000'")))
        Assert.Equal(2L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM SHDAT WHERE PostedFrom='JCDataEntry'")))
        Assert.Equal(1000.0, CDbl(Scalar(CompanyDB, "SELECT SUM(DatAmnt) FROM JCJTD WHERE DatJbNo=42 AND DatPhNo=400")))
        Assert.Equal(0L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM JCDATTEMP")))
    End Sub

    <Fact>
    Public Sub EntriesWhoseJobCostCannotBeWrittenStayUnpostedAndAreNotReportedPosted()
        Dim m = StartJobCost()
        AddProjectAndJob(m, 3, 42, "Lot 5 Elm")
        ' The trigger aborts every insert into JCJTD with the text "disk full", so posting fails
        ' while writing the job cost lines.
        Exec("CREATE TRIGGER JCJTDFull BEFORE INSERT ON JCJTD BEGIN SELECT RAISE(ABORT, 'disk full'); END")
        Dim f = TypeCostAndCredit(m, "1000", "1000")
        RaiseClick(f.btnAccept)
        Answer(MsgBoxResult.Yes)
        RaiseClick(f.btnPost)
        Pump()
        ' The error text reaches Messages, no "posted successfully" message appears, and both
        ' lines stay in JCDATTEMP.
        Assert.Contains(Messages, Function(s) s.Contains("disk full"))
        Assert.DoesNotContain(Messages, Function(s) s.Contains("posted successfully"))
        Assert.Equal(2L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM JCDATTEMP WHERE DatSorc='JC'")))
    End Sub

    <Fact>
    Public Sub AnEntryRefusedOutOfBalanceIsCorrectedAndBooksTheCostToThePhase()
        Dim m = StartJobCost()
        AddProjectAndJob(m, 3, 42, "Lot 5 Elm")
        ' 1250.50 against 1200 is 50.50 out of balance. No is given before Accept, and the
        ' out-of-balance message is checked.
        Dim f = TypeCostAndCredit(m, "1250.50", "1200")
        Dim g = f.grdEX1
        Answer(MsgBoxResult.No)
        RaiseClick(f.btnAccept)
        Assert.Contains(Messages, Function(s) s.StartsWith("Credit and Debit entries out of balance"))
        ' Row 1 is the credit line, since rows count from 0. Retyping it as 1250.50 balances the
        ' entry, so Accept and Post go through and 1250.5 reaches the phase and the job.
        g.Row = 1
        TypeCell(g, "DatAmnt", "1250.50")
        RaiseClick(f.btnAccept)
        Answer(MsgBoxResult.Yes)
        RaiseClick(f.btnPost)
        Pump()
        Assert.Equal(1250.5, CDbl(Scalar(CompanyDB, "SELECT JPhJtdD FROM JCJPH WHERE JPhJbNo=42 AND JPhPhNo=400")))
        Assert.Equal(1250.5, CDbl(Scalar(CompanyDB, "SELECT DesCost FROM JCDES WHERE DesJbNo=42")))
        Assert.Equal(0L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM JCDATTEMP")))
    End Sub

    ''' <summary>
    ''' While the credit line is still being typed, before UpdateData, the totals read 300 and 200.
    ''' Editing it to 300 afterwards gives 300 and 300, not 500 credit, so the edited line replaces
    ''' its old amount instead of adding to it.
    ''' </summary>
    <Fact>
    Public Sub TheTotalsCountALineOnceWhileItIsTypedAndWhenItIsEditedAgain()
        Dim m = StartJobCost()
        AddProjectAndJob(m, 3, 42, "Lot 5 Elm")
        DoubleClickNode(m.tvwJCEntry, "Enter Job Costs")
        Dim f = Forms.frmJCDataEntry
        f.txtSource.Text = "JC"
        LeaveBox(f.txtSource)
        Dim g = f.grdEX1
        g.MoveToNewRecord()
        TypeCell(g, "DatDate", Today.ToShortDateString)
        TypeCell(g, "DatAmnt", "300")
        TypeCell(g, "DatDebit", "000-125-00042")
        g.UpdateData()
        g.MoveToNewRecord()
        TypeCell(g, "DatDate", Today.ToShortDateString)
        TypeCell(g, "DatAmnt", "200")
        TypeCell(g, "DatCredit", "000-100-00000")
        Assert.Equal({300D, 200D}, {CDec(f.txtTotalDebit.Value), CDec(f.txtTotalCredit.Value)})
        g.UpdateData()
        g.Row = 1
        TypeCell(g, "DatAmnt", "300")
        Assert.Equal({300D, 300D}, {CDec(f.txtTotalDebit.Value), CDec(f.txtTotalCredit.Value)})
    End Sub

End Class

''' <summary>Closing statements: the job the statement closes must keep its own WIP account.</summary>
<Collection("UI")>
Public Class JCClosingTests
    Inherits JCTestBase

    <Fact>
    Public Sub AJobWithoutItsOwnWIPAccountIsRefusedAClosingStatement()
        Dim m = StartJobCost()
        AddProjectAndJob(m, 3, 42, "Lot 5 Elm")
        ' Setting the job's account to 000-125-00000 means it no longer ends in the job number.
        Exec("UPDATE JCDES SET DesAccount='000-125-00000' WHERE DesJbNo=42")
        DoubleClickNode(m.tvwJCEntry, "Enter Closing Statements")
        Dim f = Forms.frmJCClosingStmt
        f.txtProjNo.Text = "3"
        f.txtJobNo.Text = "42"
        ' Leaving the job box runs the check: the message is shown and the job box is set back to
        ' 0.
        LeaveBox(f.txtJobNo)
        Assert.Contains("This job is not set up as WIP + Job No. Job must be closed manually.", Messages)
        Assert.Equal(0D, f.txtJobNo.Value)
    End Sub

    <Fact>
    Public Sub AClosingStatementIsEnteredAndPostedAndTheJobClosedWithItsWIPMovedToCOC()
        Dim m = StartJobCost()
        AddProjectAndJob(m, 3, 42, "Lot 5 Elm")
        DoubleClickNode(m.tvwJCEntry, "Enter Closing Statements")
        Dim f = Forms.frmJCClosingStmt
        f.txtProjNo.Text = "3"
        f.txtJobNo.Text = "42"
        LeaveBox(f.txtJobNo)
        Dim g = f.grdEX1
        g.MoveToNewRecord()
        TypeCell(g, "DatDate", Today.ToShortDateString)
        TypeCell(g, "DatPhNo", "400")
        TypeCell(g, "DatAmnt", "500")
        g.UpdateData()
        g.MoveToNewRecord()
        TypeCell(g, "DatDate", Today.ToShortDateString)
        TypeCell(g, "DatAmnt", "500")
        TypeCell(g, "DatCredit", "000-100-00000")
        g.UpdateData()
        ' Lines typed in stay shown though their source is set only on Accept (the new-row line is counted too).
        Assert.Equal(3, g.RowCount)
        ' Accept moves both lines into JCCSTEMP with source CS for job 42.
        RaiseClick(f.btnAccept)
        Assert.Equal(2L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM JCCSTEMP WHERE DatSorc='CS' AND DatJbNo=42")))
        Answer(MsgBoxResult.Yes)
        RaiseClick(f.btnPost)
        Pump()
        ' Posting closes the job with DesStat 1 and moves its account from 000-125-00042 to
        ' 000-420-00042. This month the 420 account holds 500 and the 125 account nets to 0. SHDAT
        ' holds four ClosingStatement rows, and JCCSTEMP is emptied.
        Assert.Contains("Job succesfully closed and WIP costs have been journaled to COC.", Messages)
        Dim baln = "ActBaln" & Today.Month
        Dim j = Query(CompanyDB, "SELECT DesCost, DesStat, DesAccount FROM JCDES WHERE DesJbNo=42").Rows(0)
        Assert.Equal(500.0, CDbl(j("DesCost")))
        Assert.Equal(1, CInt(j("DesStat")))
        Assert.Equal("000-420-00042", CStr(j("DesAccount")))
        Assert.Equal(500.0, CDbl(Scalar(CompanyDB, "SELECT JPhJtdD FROM JCJPH WHERE JPhJbNo=42 AND JPhPhNo=400")))
        Assert.Equal(500.0, CDbl(Scalar(CompanyDB, "SELECT SUM(DatAmnt) FROM JCJTD WHERE DatJbNo=42 AND DatPhNo=400 AND DatSource='CS'")))
        Assert.Equal(0.0, CDbl(Scalar(CompanyDB, "SELECT " & baln & " FROM SHACT WHERE ActAcct='000-125-00042'")))
        Assert.Equal(500.0, CDbl(Scalar(CompanyDB, "SELECT " & baln & " FROM SHACT WHERE ActAcct='000-420-00042'")))
        Assert.Equal(4L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM SHDAT WHERE PostedFrom='ClosingStatement'")))
        Assert.Equal(0L, CLng(Scalar(CompanyDB, "SELECT COUNT(*) FROM JCCSTEMP")))
    End Sub

    <Fact>
    Public Sub ClosingLinesWhoseOtherAccountWasClearedPostToTheirOwnAccountAndCostTheJob()
        Dim m = StartJobCost()
        AddProjectAndJob(m, 3, 42, "Lot 5 Elm")
        DoubleClickNode(m.tvwJCEntry, "Enter Closing Statements")
        Dim f = Forms.frmJCClosingStmt
        f.txtProjNo.Text = "3"
        f.txtJobNo.Text = "42"
        LeaveBox(f.txtJobNo)
        Dim g = f.grdEX1
        g.MoveToNewRecord()
        TypeCell(g, "DatDate", Today.ToShortDateString)
        TypeCell(g, "DatPhNo", "400")
        TypeCell(g, "DatAmnt", "500")
        ' The debit line's credit cell and the credit line's debit cell are emptied. Each line
        ' still posts to its own account: -500 to the credit account, +500 to the job's 420
        ' account and 500 on phase 400.
        TypeCell(g, "DatCredit", "")
        g.UpdateData()
        g.MoveToNewRecord()
        TypeCell(g, "DatDate", Today.ToShortDateString)
        TypeCell(g, "DatAmnt", "500")
        TypeCell(g, "DatDebit", "")
        TypeCell(g, "DatCredit", "000-100-00000")
        g.UpdateData()
        RaiseClick(f.btnAccept)
        Answer(MsgBoxResult.Yes)
        RaiseClick(f.btnPost)
        Pump()
        Dim baln = "ActBaln" & Today.Month
        Assert.Equal(-500.0, CDbl(Scalar(CompanyDB, "SELECT " & baln & " FROM SHACT WHERE ActAcct='000-100-00000'")))
        Assert.Equal(500.0, CDbl(Scalar(CompanyDB, "SELECT " & baln & " FROM SHACT WHERE ActAcct='000-420-00042'")))
        Assert.Equal(500.0, CDbl(Scalar(CompanyDB, "SELECT JPhJtdD FROM JCJPH WHERE JPhJbNo=42 AND JPhPhNo=400")))
    End Sub

    <Fact>
    Public Sub AJobClosedOnItsFormJournalsItsWIPToCOCUnderOneReferenceInTheLedgerAndTheDeposits()
        Dim m = StartJobCost()
        AddProjectAndJob(m, 3, 42, "Lot 5 Elm")
        Exec("UPDATE JCDES SET DesCost=500 WHERE DesJbNo=42")
        DoubleClickNode(m.tvwJCMaint, "Jobs")
        OnForm(Of frmJCJobsDetail)(Sub(d)
                                       ' The closing fields are on tab page 5. A sold date of
                                       ' today is set and two Yes answers are given before Close
                                       ' Job, and Cancel then leaves the detail form.
                                       d.UiTab1.SelectedTab = d.UiTabPage5
                                       d.datpkrClosSoldDate.Value = Today
                                       Answer(MsgBoxResult.Yes, MsgBoxResult.Yes)
                                       RaiseClick(d.btnCloseJob)
                                       d.btnCancel.PerformClick()
                                   End Sub)
        RaiseClick(Forms.frmJCJobs.btnEdit)
        Forms.frmJCJobs.Close()
        Assert.Contains("Final Journal Entry completed successfully.  The Job is closed." & vbNewLine & "Default G/L option has been set to COC + Job No.", Messages)
        ' UNION ALL keeps duplicates, so four rows all reading Job-03-00042 mean the deposit rows
        ' and the ledger rows from the close share one reference. The reference is project 3
        ' padded to two digits and job 42 padded to five.
        Dim refs = Query(CompanyDB, "SELECT BRRefr FROM BRDeposits WHERE BRSor='JC' UNION ALL SELECT DatRefr FROM SHDAT WHERE PostedFrom='SetupJobs'")
        Assert.Equal({"Job-03-00042", "Job-03-00042", "Job-03-00042", "Job-03-00042"}, refs.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray)
    End Sub

    <Fact>
    Public Sub AJobWhoseJournalCannotBeSavedIsNotReportedJournaled()
        Dim m = StartJobCost()
        AddProjectAndJob(m, 3, 42, "Lot 5 Elm")
        Exec("UPDATE JCDES SET DesCost=500 WHERE DesJbNo=42")
        ' Every insert into BRDeposits aborts, so the close cannot save its journal. Any exception
        ' is added to Messages, and Cancel still closes the form.
        Exec("CREATE TRIGGER BRDepositsFull BEFORE INSERT ON BRDeposits BEGIN SELECT RAISE(ABORT, 'disk full'); END")
        DoubleClickNode(m.tvwJCMaint, "Jobs")
        OnForm(Of frmJCJobsDetail)(Sub(d)
                                       d.UiTab1.SelectedTab = d.UiTabPage5
                                       d.datpkrClosSoldDate.Value = Today
                                       Answer(MsgBoxResult.Yes, MsgBoxResult.Yes)
                                       Try
                                           RaiseClick(d.btnCloseJob)
                                       Catch ex As Exception
                                           Messages.Add(ex.ToString)
                                       End Try
                                       d.btnCancel.PerformClick()
                                   End Sub)
        RaiseClick(Forms.frmJCJobs.btnEdit)
        Forms.frmJCJobs.Close()
        ' The last message must be the failure text, and no success message may appear anywhere.
        Assert.StartsWith("Journal Entry failed with error: ", Messages.Last)
        Assert.DoesNotContain(Messages, Function(s) s.StartsWith("Final Journal Entry completed successfully."))
    End Sub

End Class
