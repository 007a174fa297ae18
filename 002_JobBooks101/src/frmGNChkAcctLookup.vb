' A lookup dialog that shows the shared APCHK table in a grid, moves to the first row whose
' description begins with the typed text, and on OK, double-click or Enter hands back the current
' row's account number. The load handler fills the table only when it is empty and binds the grid.
' SetDestinationField reads ReturnValue to choose the column. It writes the value to
' DestinationField, or to SelectedAccount when no control was given, so callers should set these
' before confirming.
Imports CrystalDecisions.CrystalReports.Engine
Imports Janus.Windows.GridEX

Public Class frmGNChkAcctLookup
    Public DestinationField As Control
    Public SelectedAccount As String
    Public ReturnValue As String

    Private Sub frmGNChkAcctLookup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearFormControls(Me)
        SelectedAccount = ""

        ' Rows loaded by an earlier opening of the dialog are reused rather than fetched again.
        If frmMain.CometDataSet.APCHK.Rows.Count = 0 Then
            daAPCHKAdapter.Fill(frmMain.CometDataSet.APCHK)
        End If

        Me.grdEX1.DataSource = "APCHK"
        Me.grdEX1.DataMember = "APCHK"
        Me.grdEX1.SetDataBinding(frmMain.CometDataSet, "APCHK")

        ' Selecting the first row gives SetDestinationField a current row even if the user never
        ' clicks the grid.
        If Me.grdEX1.RowCount <> 0 Then Me.grdEX1.Row = 0

        Me.txtSearch.Text = String.Empty
        Me.txtSearch.Select()
    End Sub

    Private Sub SetDestinationField()
        If Me.grdEX1.CurrentRow Is Nothing Then Exit Sub
        ' Any ReturnValue other than "GLAcct", including Nothing, returns the ChkActNo column
        ' instead.
        If Me.ReturnValue = "GLAcct" Then
            If Not Me.DestinationField Is Nothing Then
                Me.DestinationField.Text = (Me.grdEX1.CurrentRow.Cells("ChkGLNo").Value).ToString()
            Else
                Me.SelectedAccount = (Me.grdEX1.CurrentRow.Cells("ChkGLNo").Value).ToString()
            End If
        Else
            If Not Me.DestinationField Is Nothing Then
                Me.DestinationField.Text = (Me.grdEX1.CurrentRow.Cells("ChkActNo").Value).ToString()
            Else
                Me.SelectedAccount = (Me.grdEX1.CurrentRow.Cells("ChkActNo").Value).ToString()
            End If
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' With no current row the dialog still closes with OK, but nothing is written and
        ' SelectedAccount stays empty from the load handler.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        SetDestinationField()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub grdEX1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.DoubleClick
        Me.DialogResult = Windows.Forms.DialogResult.OK
        SetDestinationField()
        Me.Close()
    End Sub

    Private Sub txtSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Me.DialogResult = Windows.Forms.DialogResult.OK
                SetDestinationField()
                Me.Close()
        End Select
    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        Dim strSearchBy As String = "ChkDesc"
        Dim findResult As Boolean

        Select Case strSearchBy
            Case "ChkDesc"
                findResult = grdEX1.Find(grdEX1.RootTable.Columns("ChkDesc"), ConditionOperator.BeginsWith, txtSearch.Text, -1, 1)
        End Select

        ' When no description matches the typed text, the grid falls back to the first row.
        If findResult = False Then
            Me.grdEX1.Row = 0
        End If

    End Sub

    Private Sub grdEX1_SortKeysChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEX1.SortKeysChanged
        ' After a re-sort the first row is selected and focus returns to the search box so typing
        ' can continue.
        If Me.grdEX1.RowCount <> 0 Then Me.grdEX1.Row = 0
        Me.txtSearch.Select()
    End Sub
End Class
