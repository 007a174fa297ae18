Imports System.Data.OleDb

''' <summary>
''' Job cost totals kept on the job (JCDES) and its phases (JCJPH). JCDES splits costs and estimates
''' into lot (L), hard (H), closing (D) and commission (M) costs by the phase type.
''' </summary>
Module modJCUtil

    ''' <summary>
    ''' The JCDES cost group of a JPhType (the cboType order of frmJCJobPhaseDetail): 4 lot costs,
    ''' 5 closing costs, 6 sales commissions; every other type is a hard cost.
    ''' </summary>
    Private Function CostGroup(ByVal PhaseType As Object) As String
        If IsDBNull(PhaseType) Then Return "H"
        Select Case CInt(PhaseType)
            Case 4
                Return "L"
            Case 5
                Return "D"
            Case 6
                Return "M"
            Case Else
                Return "H"
        End Select
    End Function

    ''' <summary>Adds Amount to a money column, a null counting as 0.</summary>
    Private Sub AddTo(ByVal row As DataRow, ByVal Column As String, ByVal Amount As Double)
        row(Column) = IIf(IsDBNull(row(Column)), 0, row(Column)) + Amount
    End Sub

    Private Sub FillJobTables()
        If frmMain.CometDataSet.JCDES.Rows.Count = 0 Then daJCDESAdapter.Fill(frmMain.CometDataSet.JCDES)
        If frmMain.CometDataSet.JCJPH.Rows.Count = 0 Then daJCJPHAdapter.Fill(frmMain.CometDataSet.JCJPH)
    End Sub

    ''' <summary>
    ''' Adds a posted cost to the phase's job-to-date and current dollars. The caller saves JCJPH.
    ''' </summary>
    Public Sub UpdateJCJPHCosts(ByVal Project As String, ByVal Job As String, ByVal Phase As String, ByVal Amount As Double)
        FillJobTables()
        Dim phRow As CometDatabaseDataSet.JCJPHRow = frmMain.CometDataSet.JCJPH.FindByJPhPrNoJPhJbNoJPhPhNo(Project, Job, Phase)
        If phRow Is Nothing Then Exit Sub
        AddTo(phRow, "JPhJtdD", Amount)
        AddTo(phRow, "JPhCurD", Amount)
    End Sub

    ''' <summary>
    ''' Adds a posted cost to the job's cost, and to its current and job-to-date cost of the group of
    ''' the phase's type. The caller saves JCDES.
    ''' </summary>
    Public Sub UpdateJCDESCosts(ByVal Project As String, ByVal Job As String, ByVal Phase As String, ByVal Amount As Double)
        FillJobTables()
        Dim desRow As CometDatabaseDataSet.JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(Project, Job)
        If desRow Is Nothing Then Exit Sub
        Dim sGroup As String = "H"
        If IsNumeric(Phase) Then
            Dim phRow As CometDatabaseDataSet.JCJPHRow = frmMain.CometDataSet.JCJPH.FindByJPhPrNoJPhJbNoJPhPhNo(Project, Job, Phase)
            If Not phRow Is Nothing Then sGroup = CostGroup(phRow("JPhType"))
        End If
        AddTo(desRow, "DesCost", Amount)
        AddTo(desRow, "DesCurr" & sGroup, Amount)
        AddTo(desRow, "DesJtd" & sGroup, Amount)
    End Sub

    ''' <summary>
    ''' Sets the job's estimate and its lot, hard, closing and commission estimates to the sums of
    ''' its phase estimates, and saves the job.
    ''' </summary>
    Public Sub JCUpdateJobEstimate(ByVal Project As String, ByVal Job As String)
        FillJobTables()
        Dim desRow As CometDatabaseDataSet.JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(Project, Job)
        If desRow Is Nothing Then Exit Sub
        For Each sCol As String In New String() {"DesEst", "DesEstL", "DesEstH", "DesEstD", "DesEstM"}
            desRow(sCol) = 0
        Next
        For Each phRow As DataRow In frmMain.CometDataSet.JCJPH.Select("JPhPrNo=" & Project & " AND JPhJbNo=" & Job)
            If IsDBNull(phRow("JPhEstD")) Then Continue For
            AddTo(desRow, "DesEst", phRow("JPhEstD"))
            AddTo(desRow, "DesEst" & CostGroup(phRow("JPhType")), phRow("JPhEstD"))
        Next
        daJCDESAdapter.Update(frmMain.CometDataSet.JCDES)
        frmMain.CometDataSet.JCDES.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Totals the job's change orders (loaded in CODAT) onto each phase (estimated amount and
    ''' quantity, contracted amount) and onto the job (estimated and contracted change orders), and
    ''' saves both.
    ''' </summary>
    Public Sub JCUpdateChangeOrderTotals(ByVal Project As String, ByVal Job As String)
        FillJobTables()
        Dim desRow As CometDatabaseDataSet.JCDESRow = frmMain.CometDataSet.JCDES.FindByDesPrNoDesJbNo(Project, Job)
        If desRow Is Nothing Then Exit Sub
        desRow.DesCOEst = 0
        desRow.DesCOCon = 0
        For Each phRow As DataRow In frmMain.CometDataSet.JCJPH.Select("JPhPrNo=" & Project & " AND JPhJbNo=" & Job)
            phRow("JPhChOrSumEstAmnt") = 0
            phRow("JphChOrEstQty") = 0
            phRow("JPhChOrSumConAmnt") = 0
            For Each coRow As DataRow In frmMain.CometDataSet.CODAT.Select("PrNo=" & Project & " AND JbNo=" & Job & " AND PhNo=" & phRow("JPhPhNo"))
                AddTo(phRow, "JPhChOrSumEstAmnt", IIf(IsDBNull(coRow("EstAmnt")), 0, coRow("EstAmnt")))
                AddTo(phRow, "JphChOrEstQty", IIf(IsDBNull(coRow("EstQty")), 0, coRow("EstQty")))
                AddTo(phRow, "JPhChOrSumConAmnt", IIf(IsDBNull(coRow("ConAmnt")), 0, coRow("ConAmnt")))
            Next
            AddTo(desRow, "DesCOEst", phRow("JPhChOrSumEstAmnt"))
            AddTo(desRow, "DesCOCon", phRow("JPhChOrSumConAmnt"))
        Next
        Try
            daJCJPHAdapter.Update(frmMain.CometDataSet.JCJPH)
            daJCDESAdapter.Update(frmMain.CometDataSet.JCDES)
            frmMain.CometDataSet.JCJPH.AcceptChanges()
            frmMain.CometDataSet.JCDES.AcceptChanges()
        Catch ex As Exception
            MsgBox("Updating change order totals failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Change Orders")
        End Try
    End Sub

    ''' <summary>
    ''' Deletes a job's job-to-date transactions and phases from the database, once the job itself
    ''' is deleted.
    ''' </summary>
    Public Sub JCDeleteJobRecsFromJCJTDandJCJPH(ByVal Project As String, ByVal Job As String)
        Using cn As New OleDbConnection(frmMain.g_CompanyConnection)
            cn.Open()
            For Each sSQL As String In New String() {"DELETE FROM JCJTD WHERE DatPrNo=? AND DatJbNo=?", "DELETE FROM JCJPH WHERE JPhPrNo=? AND JPhJbNo=?"}
                Dim cmd As New OleDbCommand(sSQL, cn)
                cmd.Parameters.AddWithValue("?", CInt(Project))
                cmd.Parameters.AddWithValue("?", CInt(Job))
                cmd.ExecuteNonQuery()
            Next
        End Using
    End Sub

End Module
