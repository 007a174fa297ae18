' Turns negative debit or credit amounts into positive amounts on the opposite side, first in
' SHDAT and then in BRDeposits, and maps the checked output toggle on the main form to a numeric
' option code. For each table, the shared adapter refills the in-memory table, a separate query
' against the company connection returns the counters of rows with a negative amount, and each
' matching in-memory row is edited before the adapter writes all changes back. BRDeposits is
' converted only after the SHDAT write succeeds.
Imports System.Data.OleDb

Module modGNUtil

    Public Sub ConvertNegativeGLEntries()
        modGNTableAdapters.daSHDATAdapter.Fill(frmMain.CometDataSet.SHDAT)
        Dim thisShtranRow() As CometDatabaseDataSet.SHDATRow
        Dim thisBankRow() As CometDatabaseDataSet.BRDepositsRow
        Dim strSQLAll As String
        ' The query reads the database itself, so it sees what the Fill just loaded; each counter
        ' it returns is then looked up in the dataset table.
        strSQLAll = "SELECT RecCounter FROM SHDAT WHERE DatDbit < 0 OR DatCrdt < 0"
        Dim da As New OleDbDataAdapter(strSQLAll, frmMain.g_CompanyConnection)
        Dim dt As New DataTable
        da.Fill(dt)
        Dim rowCount As Integer = dt.Rows.Count
        Dim i As Long
        For i = 1 To rowCount
            ' The Select result is indexed at 0 with no check, so each counter returned by the
            ' query must also be present in the filled table.
            thisShtranRow = CType(frmMain.CometDataSet.SHDAT.Select("RecCounter=" & dt.Rows(i - 1).Item(0)), CometDatabaseDataSet.SHDATRow())
            ' A row with DatDbit -25 and DatCrdt 0 becomes DatCrdt 25 and DatDbit 0; if both
            ' amounts are negative, this branch runs and the original credit is overwritten.
            If thisShtranRow(0).DatDbit < 0 Then
                thisShtranRow(0).BeginEdit()
                thisShtranRow(0).DatCrdt = thisShtranRow(0).DatDbit * -1
                thisShtranRow(0).DatDbit = 0
                thisShtranRow(0).EndEdit()
            Else
                thisShtranRow(0).BeginEdit()
                ' Only a negative credit reaches this branch, so DatCrdt -40 becomes DatDbit 40
                ' and DatCrdt 0.
                thisShtranRow(0).DatDbit = thisShtranRow(0).DatCrdt * -1
                thisShtranRow(0).DatCrdt = 0
                thisShtranRow(0).EndEdit()
            End If

        Next

        Try
            modGNTableAdapters.daSHDATAdapter.Update(frmMain.CometDataSet.SHDAT)
            ' Marks the saved rows unchanged so a later Update on this shared table does not send
            ' them again.
            frmMain.CometDataSet.SHDAT.AcceptChanges()
        Catch ex As Exception
            MsgBox("Update of SHDAT records failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Convert Negative Entries")
            ' Leaving here skips the whole BRDeposits conversion and the disposal at the end.
            Exit Sub
        End Try

        'Now convert the bank tran entries
        modGNTableAdapters.daBRDepositsAdapter.Fill(frmMain.CometDataSet.BRDeposits)
        strSQLAll = "SELECT BRRecCounter FROM BRDEPOSITS WHERE BRDbit < 0 OR BRCrdt < 0"
        Dim da2 As New OleDbDataAdapter(strSQLAll, frmMain.g_CompanyConnection)
        Dim dt2 As New DataTable
        da2.Fill(dt2)
        rowCount = dt2.Rows.Count
        Dim k As Long
        For k = 1 To rowCount
            thisBankRow = CType(frmMain.CometDataSet.BRDeposits.Select("BRRecCounter=" & dt2.Rows(k - 1).Item(0)), CometDatabaseDataSet.BRDepositsRow())
            ' Same swap as for SHDAT: BRDbit -10 becomes BRCrdt 10 and BRDbit 0.
            If thisBankRow(0).BRDbit < 0 Then
                thisBankRow(0).BeginEdit()
                thisBankRow(0).BRCrdt = thisBankRow(0).BRDbit * -1
                thisBankRow(0).BRDbit = 0
                thisBankRow(0).EndEdit()
            Else
                thisBankRow(0).BeginEdit()
                thisBankRow(0).BRDbit = thisBankRow(0).BRCrdt * -1
                thisBankRow(0).BRCrdt = 0
                thisBankRow(0).EndEdit()
            End If

        Next

        Try
            modGNTableAdapters.daBRDepositsAdapter.Update(frmMain.CometDataSet.BRDeposits)
            frmMain.CometDataSet.BRDeposits.AcceptChanges()
        Catch ex As Exception
            MsgBox("Update of BRDEPOSITS records failed with error: " & ex.Message, MsgBoxStyle.OkOnly, "Convert Negative Entries")
            Exit Sub
        End Try

        ' Reached only when both updates succeed.
        da.Dispose()
        dt.Dispose()
        da2.Dispose()
        dt2.Dispose()
    End Sub

    ''' <summary>
    ''' The first checked toggle in this fixed order sets a code from 0 to 5; if none is checked,
    ''' g_SelectedOutputOption keeps its previous value.
    ''' </summary>
    Public Sub SetDefaultOutputOption()
        If frmMain.btnPreview.Checked Then
            frmMain.g_SelectedOutputOption = 0
            Exit Sub
        End If
        If frmMain.btnPrint.Checked Then
            frmMain.g_SelectedOutputOption = 1
            Exit Sub
        End If
        If frmMain.btnPDF.Checked Then
            frmMain.g_SelectedOutputOption = 2
            Exit Sub
        End If
        If frmMain.btnMSWord.Checked Then
            frmMain.g_SelectedOutputOption = 3
            Exit Sub
        End If
        If frmMain.btnMSExcel.Checked Then
            frmMain.g_SelectedOutputOption = 4
            Exit Sub
        End If
        If frmMain.btnHTML.Checked Then
            frmMain.g_SelectedOutputOption = 5
            Exit Sub
        End If
    End Sub

End Module
