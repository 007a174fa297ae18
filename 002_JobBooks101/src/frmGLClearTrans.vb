' Clears transactions from the company database by deleting rows from SHDAT and from BRDeposits,
' either every row or only those matching a chosen month and/or source code. The OK handler builds
' two parallel WHERE fragments, one per table's column names, from the month combo and source text
' box. It then runs the two deletes in order, each on its own connection. The first failure shows
' a message and stops the handler. The source lookup picture box opens a dialog that writes the
' chosen code into a target field.
Imports System.Data.OleDb
Imports Janus.Windows.GridEX

Public Class frmGLClearTrans

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim G_ItemFilter As String = ""
        Dim G_ItemFilterBR As String = ""
        ' Confirmation is asked only when no month or "All" is selected and the source is blank.
        If cboMonth.SelectedIndex <= 0 And Trim(txtSource.Text) = "" Then
            If MessageBox.Show("Are you sure you want to clear all Tranactions?", "Clear Transactions", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If
        End If

        ' The selected index is used directly as the month number, so index 3 gives "
        ' Month(DatDate) = 3"; index 0 adds no month condition.
        If cboMonth.SelectedIndex > 0 Then G_ItemFilter = " Month(DatDate) = " & cboMonth.SelectedIndex
        If cboMonth.SelectedIndex > 0 Then G_ItemFilterBR = " Month(BRDate) = " & cboMonth.SelectedIndex
        ' The source condition uses a positional ? placeholder, because OleDb binds parameters by
        ' position rather than by name. For example, month index 3 with source "AP" yields "
        ' Month(DatDate) = 3 And DatSor = ?".
        If Trim(txtSource.Text) <> "" Then
            If Trim(G_ItemFilter) = "" Then
                G_ItemFilter = " DatSor = ?"
                G_ItemFilterBR = " BRSor = ?"
            Else
                G_ItemFilter = G_ItemFilter & " And DatSor = ?"
                G_ItemFilterBR = G_ItemFilterBR & " And BRSor = ?"
            End If
        End If


        ' Both fragments are always filled together, so checking only the SHDAT one tells whether
        ' any filter applies; an empty filter wipes both tables completely.
        If G_ItemFilter = "" Then

            Try
                ' Set connection.
                Using con As New OleDbConnection(frmMain.g_CompanyConnection)
                    ' Setup SqlCommand.
                    Dim sc As OleDbCommand = New OleDbCommand("Delete * From SHDAT", con)
                    con.Open()
                    sc.CommandType = CommandType.Text
                    sc.ExecuteNonQuery()
                    con.Close()
                End Using

            Catch ex As Exception
                MsgBox("SHDAT update ennded with error: " & ex.Message, MsgBoxStyle.Critical, "SHDAT Update - All Transactions")
                Exit Sub
            End Try


            ' Reached only if the SHDAT delete succeeded. The two deletes are not in one
            ' transaction, so a failure here leaves SHDAT already cleared.
            Try
                ' Set connection.
                Using con As New OleDbConnection(frmMain.g_CompanyConnection)
                    ' Setup SqlCommand.
                    Dim sc As OleDbCommand = New OleDbCommand("Delete * From BRDeposits", con)
                    con.Open()
                    sc.CommandType = CommandType.Text
                    sc.ExecuteNonQuery()
                    con.Close()
                End Using

            Catch ex As Exception
                MsgBox("BRDeposits update ennded with error: " & ex.Message, MsgBoxStyle.Critical, "BRDeposits Update - All Transactions")
                Exit Sub
            End Try
        Else

            Try
                ' Set connection.
                Using con As New OleDbConnection(frmMain.g_CompanyConnection)
                    ' Setup SqlCommand.
                    Dim sc As OleDbCommand = New OleDbCommand("Delete * From SHDAT Where " & G_ItemFilter & "", con)
                    ' A parameter is added only when the filter contains the ? placeholder, which
                    ' keeps the placeholder count and the parameter count equal.
                    If Trim(txtSource.Text) <> "" Then sc.Parameters.AddWithValue("@Sor", txtSource.Text)
                    con.Open()
                    sc.CommandType = CommandType.Text
                    sc.ExecuteNonQuery()
                    con.Close()
                End Using

            Catch ex As Exception
                MsgBox("SHDAT update ennded with error: " & ex.Message, MsgBoxStyle.Critical, "SHDAT Update")
                Exit Sub
            End Try


            Try
                ' Set connection.
                Using con As New OleDbConnection(frmMain.g_CompanyConnection)
                    ' Setup SqlCommand.
                    Dim sc As OleDbCommand = New OleDbCommand("Delete * From BRDeposits Where " & G_ItemFilterBR & "", con)
                    If Trim(txtSource.Text) <> "" Then sc.Parameters.AddWithValue("@Sor", txtSource.Text)
                    con.Open()
                    sc.CommandType = CommandType.Text
                    sc.ExecuteNonQuery()
                    con.Close()
                End Using

            Catch ex As Exception
                MsgBox("BRDeposits update ennded with error: " & ex.Message, MsgBoxStyle.Critical, "BRDeposits Update")
                Exit Sub
            End Try
        End If

        ' Shown only when both deletes finished, since every error path exits first.
        MessageBox.Show("Process completed successfully.", "Clear Transactions", MessageBoxButtons.OK)
    End Sub

    Private Sub picSourceLookup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picSourceLookup.Click
        Dim picBox As PictureBox
        Dim GSORRow As CometDatabaseDataSet.GLSORRow
        ' The picture box's Tag holds the name of the control that receives the chosen code. Find
        ' searches nested controls too, and the first match is taken.
        picBox = sender

        ' Load and show Source look dialog
        frmGLSrcLookup.DestinationField = Me.Controls.Find(picBox.Tag, True)(0)
        frmGLSrcLookup.ShowDialog()
        Me.BringToFront()

        GSORRow = frmMain.CometDataSet.GLSOR.FindBySorCode(txtSource.Text)

        ' Focus returns to the month selector once the lookup dialog closes.
        cboMonth.Select()

    End Sub

End Class
