''' <summary>
''' Copies one department's G/L accounts in SHACT to a new department number and records the new
''' department in GLDept. Load shows the source department passed in through frmGLDept and loads
''' SHACT into the shared dataset. OK runs ValidateForm and then several database checks before
''' copying: source accounts must exist, no accounts may carry the new prefix, and the user must
''' confirm. The copy then streams each source account and inserts a renamed copy. If the copy
''' throws, every account with the new prefix is deleted and the error is rethrown. Leaving the
''' new-number box pads it to three digits so the prefix checks and inserts use the same form as
''' stored account numbers.
''' </summary>
Public Class frmGLCopyDepart

    '===================================================================
    '   Class:      frmGLCopyDepart
    '===================================================================

    '===================================================================
    '   Class Declarations
    '   -- define connection and data adapter
    '   -- define command builder
    '   -- define datatables
    '===================================================================
    Private m_cnADONetConnection As New OleDb.OleDbConnection
    Private m_daDataAdapter As New OleDb.OleDbDataAdapter
    ''' <summary>
    ''' The builder is tied to m_daDataAdapter when it is constructed, so it derives insert, update
    ''' and delete commands from that adapter's select command.
    ''' </summary>
    Private m_cbCommandBuilder = New OleDb.OleDbCommandBuilder(m_daDataAdapter)
    Private m_dtContacts As New DataTable

    '===================================================================
    '   frmGLCopyDepart_Load
    '===================================================================
    Private Sub frmGLCopyDepart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Cursor = Cursors.WaitCursor

        '   Tab event to capture forms controls
        Call gfn_EnterTab(Me)

        '   Fill SHACT datasource
        daSHACTAdapter.Fill(frmMain.CometDataSet.SHACT)

        ' The department being copied comes from values that frmGLDept exposes, so that form must
        ' set them before this one opens.
        txtCurGL.Text = frmGLDept.TempDeptNo
        txtCurGLName.Text = frmGLDept.TempDeptName

        MsgBox("This option copies G/L accounts with the selected Department No.," & vbCrLf & _
               "and creates a new set of matching G/L accounts with the new Department" & vbCrLf & _
               "No. that you enter.", MsgBoxStyle.Information, "Copy Department")

        txtNewGL.SelectAll()
        txtNewGL.Focus()

        Me.Cursor = Cursors.Default
    End Sub

    '===================================================================
    '   btnOK_Click
    '===================================================================
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Me.Cursor = Cursors.WaitCursor
        Dim bSuccess As Boolean = False

        '   Validate the form
        If Me.ValidateForm Then
            Me.Cursor = Cursors.WaitCursor
            Dim lCount As Integer = 0

            '   Check if records exist for this Dept#
            Using cn1 As New OleDb.OleDbConnection(frmMain.g_CompanyConnection)
                ' The current number is reformatted to three digits before it goes into the LIKE
                ' pattern, so "5" becomes the pattern "005%" and matches accounts that start with
                ' 005.
                Dim cmdCheckExist As New OleDb.OleDbCommand("Select Count(ActAcct) as ExistingRecords From [SHACT] " & _
                                                            "where (ActAcct) Like '" & Format(CDbl(txtCurGL.Text), "000") & "%'", cn1)
                cn1.Open()
                ' ExecuteScalar returns an Object, which is implicitly converted to Integer here.
                lCount = cmdCheckExist.ExecuteScalar
            End Using

            If lCount <= 0 Then
                MessageBox.Show("No G/L accounts exist for this department: " & txtCurGL.Text.ToString, _
                                "Copy Department", MessageBoxButtons.OK)
                txtCurGL.Focus()
                txtCurGL.SelectAll()
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            '   Check if new dept#/name exists
            Dim lCount3 As Integer = 0
            Using cn3 As New OleDb.OleDbConnection(frmMain.g_CompanyConnection)
                Dim cmdCheckExist2 As New OleDb.OleDbCommand("Select Count(ActAcct) as ExistingRecords From [SHACT] " & _
                                                            "where (ActAcct) Like @NewDepart", cn3)
                ' This pattern uses the new number as typed, so it depends on the LostFocus
                ' handler having already padded it, for example "7" to "007".
                cmdCheckExist2.Parameters.Add("@NewDepart", OleDb.OleDbType.VarChar).Value = txtNewGL.Text & "%"
                cn3.Open()
                lCount3 = cmdCheckExist2.ExecuteScalar
            End Using

            ' This check guarantees that no account with the new prefix existed before the copy,
            ' which is what allows the Catch block to delete every such account without touching
            ' older data.
            If lCount3 > 0 Then
                ErrorProvider1.SetError(txtNewGLName, "G/L accounts already exist with this Department No.")
                txtNewGL.Focus()
                txtNewGL.SelectAll()
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            '   Ask user if they really want to copy dept
            Dim iCopy As Integer
            ' MessageBox.Show returns a DialogResult, stored here as an Integer and compared to
            ' DialogResult.No.
            iCopy = MessageBox.Show("Do you really want to create department number: " & txtNewGL.Text & "?", _
                                              "Copy Department", MessageBoxButtons.YesNo)
            If iCopy = DialogResult.No Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            '   Copy dept
            If frmMain.CometDataSet.SHACT.Count > 0 Then
                '   Loop through current dept selected 
                '   -- Returns a variable # of records now
                Dim strconnection As String = frmMain.g_CompanyConnection

                Dim selectSql As String = "SELECT * FROM SHACT WHERE (SHAct.ActAcct) Like @CurDepart"
                Dim selectCn As New OleDb.OleDbConnection(frmMain.g_CompanyConnection)
                Dim selectCmd As New OleDb.OleDbCommand(selectSql, selectCn)
                selectCmd.Parameters.Add("@CurDepart", OleDb.OleDbType.VarChar).Value = Format(CDbl(txtCurGL.Text), "000") & "%"

                selectCn.Open()
                ' The reader keeps selectCn busy until it is closed, so every insert below has to
                ' open its own connection.
                Dim reader As OleDb.OleDbDataReader = selectCmd.ExecuteReader()

                Try
                '   Insert into new dept
                While reader.Read()
                    Dim strNewAcct As String = reader("ActAcct")
                    Dim strInsert As String = "INSERT INTO SHAct([ActAcct],[ActType],[ActGroup],[ActOpt],[ActDesc]) " & _
                                              "VALUES (@CurDepart,@ActType,@ActGroup,@ActOpt,@ActDesc);"
                    Dim insertCn As New OleDb.OleDbConnection(strconnection)
                    Dim insertCmd As New OleDb.OleDbCommand(strInsert, insertCn)
                    ' The new account number is the new department number, a dash, and nine
                    ' characters taken from the source account starting at index 4. That skips the
                    ' three-digit department prefix and the character after it. A source account
                    ' shorter than 13 characters throws here, which sends control to the Catch
                    ' block.
                    insertCmd.Parameters.Add("@CurDepart", OleDb.OleDbType.VarChar).Value = txtNewGL.Text & "-" & strNewAcct.Substring(4, 9)
                    insertCmd.Parameters.Add("@ActType", OleDb.OleDbType.VarChar).Value = reader("ActType")
                    insertCmd.Parameters.Add("@ActGroup", OleDb.OleDbType.VarChar).Value = reader("ActGroup")
                    insertCmd.Parameters.Add("@ActOpt", OleDb.OleDbType.VarChar).Value = reader("ActOpt")
                    insertCmd.Parameters.Add("@ActDesc", OleDb.OleDbType.VarChar).Value = reader("ActDesc")

                    insertCn.Open()

                    Try
                    ' A zero-row result only shows a message and clears bSuccess, and the loop
                    ' keeps copying the remaining accounts.
                    Dim rows As Integer = insertCmd.ExecuteNonQuery()

                    If rows < 1 Then
                        MessageBox.Show("No records inserted. Problem insterting into SHACT.")
                        bSuccess = False
                    End If

                    Finally
                    insertCn.Close()
                    End Try
                    insertCn = Nothing
                    insertCmd = Nothing

                End While

                '   Insert into GLDept
                Dim strInsert2 As String = "INSERT INTO GLDept([DeptNo],[DeptName]) " & _
                                          "VALUES (@DeptNo,@DeptName);"
                ' The GLDept row is inserted only after every account row has been copied, so an
                ' exception in the loop leaves no department record behind.
                Dim insertCn2 As New OleDb.OleDbConnection(strconnection)
                Dim insertCmd2 As New OleDb.OleDbCommand(strInsert2, insertCn2)
                insertCmd2.Parameters.Add("@DeptNo", OleDb.OleDbType.VarChar).Value = txtNewGL.Text.ToString
                insertCmd2.Parameters.Add("@DeptName", OleDb.OleDbType.VarChar).Value = txtNewGLName.Text.ToString
                insertCn2.Open()
                Try
                Dim rows2 As Integer = insertCmd2.ExecuteNonQuery()
                If rows2 < 1 Then
                    MessageBox.Show("No records inserted. Problem insterting into GLDept.")
                    bSuccess = False
                Else
                    ' bSuccess ends up reflecting only this insert, because it is assigned here
                    ' after the loop has finished.
                    bSuccess = True
                End If
                Finally
                insertCn2.Close()
                End Try
                insertCn2 = Nothing
                insertCmd2 = Nothing
                Catch
                    ' The reader is closed first so its connection is released before the cleanup
                    ' delete runs on a separate connection.
                    reader.Close()
                    '   Remove accounts already copied so the department can be copied again
                    Using cnUndo As New OleDb.OleDbConnection(strconnection)
                        ' Deleting every row with the new prefix removes exactly the rows this
                        ' copy inserted, because the earlier count showed there were none before
                        ' it started.
                        Dim cmdUndo As New OleDb.OleDbCommand("DELETE FROM [SHACT] WHERE (ActAcct) Like @NewDepart", cnUndo)
                        cmdUndo.Parameters.Add("@NewDepart", OleDb.OleDbType.VarChar).Value = txtNewGL.Text & "%"
                        cnUndo.Open()
                        cmdUndo.ExecuteNonQuery()
                    End Using
                    ' Rethrowing keeps the original exception for the caller. The Finally block
                    ' still runs and closes the reader and connection again.
                    Throw
                Finally
                    reader.Close()
                    selectCn.Close()
                End Try

                ' The form closes after a copy whether or not this message is shown, because the
                ' close at the end of the handler is reached either way.
                If bSuccess Then
                    MessageBox.Show("Department copied successfully.", "Copy Department", MessageBoxButtons.OK, MessageBoxIcon.None)
                End If
                selectCn.Close()
                selectCn = Nothing
                selectCmd = Nothing
            Else
                MsgBox("There are currently no records in the Chart of Accounts.", MsgBoxStyle.OkOnly, "Copy Department")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
        Else
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        ' Close is reached only after a copy attempt. Every validation or check failure exits
        ' earlier and leaves the form open for correction.
        Me.Close()
    End Sub

    '===================================================================
    '   btnCancel_Click
    '===================================================================
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    '===================================================================
    '   ValidateForm
    '===================================================================
    Private Function ValidateForm() As Boolean
        ' Returns True only when both fields are filled and the number is numeric and not found in GLDept.
        ' Every other path ends without a Return and so yields False.
        Dim blnValid As Boolean = True
        ' The row returned by FindByDeptNo is Nothing when the dataset's GLDept table has no row
        ' with that key.
        Dim drTest As CometDatabaseDataSet.GLDeptRow

        '   New Dept#
        If IsBlank(txtNewGL.Text) Then
            blnValid = False
            ErrorProvider1.SetError(txtNewGL, "New Department No. is required.")

        ElseIf IsBlank(txtNewGLName.Text) Then
            blnValid = False
            ErrorProvider1.SetError(txtNewGLName, "Department Name is required.")

        ElseIf Not IsNumeric(txtNewGL.Text) Then
            blnValid = False
            ErrorProvider1.SetError(txtNewGL, "New Department No. must be numeric.")

        Else
            '   Validate GLDEPT no duplicate department#
            drTest = frmMain.CometDataSet.GLDept.FindByDeptNo(CShort(txtNewGL.Text))

            If Not drTest Is Nothing Then
                blnValid = False
                ErrorProvider1.SetError(txtNewGLName, "Department already exists.")
            Else
                ' This branch is the only one that resets the cursor, because every failure path
                ' returns the default False while the OK handler resets the cursor itself.
                Me.Cursor = Cursors.Default
                Return blnValid
            End If
        End If

    End Function

    ''' <summary>
    ''' Pads short numeric input with leading zeros: "7" becomes "007" and "12" becomes "012". Input
    ''' of three or more characters, and non-numeric input, is left unchanged.
    ''' </summary>
    Private Sub txtNewGL_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNewGL.LostFocus

        '   Format Department: 0 --> 000
        If Len(txtNewGL.Text) < 3 And IsNumeric(txtNewGL.Text) Then
            Dim sText As String
            ' CDbl followed by Format with "000" also rounds fractional input, so "1.6" becomes
            ' "002".
            sText = Format(CDbl(txtNewGL.Text), "000")
            txtNewGL.Text = sText
        End If

    End Sub
End Class
