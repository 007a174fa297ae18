' Runs a text file of SQL statements against an OleDb database, one statement per
' semicolon-separated chunk, over a single connection opened at the start. GetFileContents
' supplies the text and reports a read failure through its ByRef argument instead of throwing. The
' Boolean result is True only if the connection opened, the file was read and every statement ran.
Option Explicit On
Imports System.Data.OleDb

Module modGNSQLFunctions

    Public Function ExecuteSQLFile(ByVal sqlFilePath As String, ByVal strConnection As String) As Boolean

        'This will check for txt files with SQL statements that are separated by a semi-colon for 
        'initializing a database
        Dim result As Boolean = True
        Dim cmd As OleDbCommand
        Dim cmdConn = New OleDbConnection(strConnection)
        Try
            cmdConn.Open()
        Catch ex As Exception
            MsgBox("An exception has occured." & vbNewLine & ex.Message, MsgBoxStyle.Exclamation, "Database Connection Error")
            ' Return Nothing in a Boolean function gives False.
            Return Nothing
        End Try

        If System.IO.File.Exists(sqlFilePath) = False Then
            MsgBox("Error: Operation cannot be completed. " & vbNewLine & sqlFilePath & " was not found.", MsgBoxStyle.Exclamation, "SQL Execution Failed")
            result = False
        Else

            Dim strSQLString As String
            Dim strSQLCommand As String
            Dim arySQLStatments As Array
            Dim strReadError As String = ""
            strSQLString = GetFileContents(sqlFilePath, strReadError)
            If strReadError <> "" Then
                MsgBox("Error: Operation cannot be completed. " & vbNewLine & strReadError, MsgBoxStyle.Exclamation, "SQL Execution Failed")
                ' GetFileContents returns an empty string on failure, so the loop below finds only
                ' one empty chunk and runs nothing.
                result = False
            End If
            ' A semicolon inside a quoted value also splits the text, so statements must keep ";"
            ' out of their contents.
            arySQLStatments = Split(strSQLString, ";")
            For Each strSQLCommand In arySQLStatments
                ' Text from "--" to the end of its line is removed from the chunk, so a statement
                ' before or after a comment line in that chunk still runs.
                strSQLCommand = System.Text.RegularExpressions.Regex.Replace(strSQLCommand, "--[^\r\n]*", "")
                If Not strSQLCommand.Contains("--") Then
                    ' Line breaks become spaces, so a statement spread over several lines reaches
                    ' the provider as one line.
                    strSQLCommand = Replace(strSQLCommand, vbCr, " ")
                    strSQLCommand = Replace(strSQLCommand, vbLf, " ")
                    If Len(Trim(strSQLCommand)) > 0 Then
                        cmd = New OleDbCommand(strSQLCommand, cmdConn)
                        Try
                            cmd.ExecuteNonQuery()
                        Catch ex As OleDbException
                            result = False
                            ' Any failure sets result to False, and the loop goes on with the next
                            ' statement. These three error codes are not shown to the user.
                            If ex.ErrorCode <> -2147217887 And ex.ErrorCode <> -2147217900 And ex.ErrorCode <> -2147217865 Then
                                MsgBox(ex.ErrorCode.ToString & ": " & ex.Message, MsgBoxStyle.OkOnly, "OleDbException")
                            End If
                        Catch ex As Exception
                            result = False
                            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "GeneralException")
                        End Try
                    End If
                End If
            Next
        End If
        cmdConn.Close()
        Return result

    End Function

    Public Function GetFileContents(ByVal FullPath As String, Optional ByRef ErrInfo As String = "") As String

        Dim strContents As String
        Dim objReader As System.IO.StreamReader

        Try

            objReader = New System.IO.StreamReader(FullPath)
            strContents = objReader.ReadToEnd()
            objReader.Close()
            Return strContents

        Catch Ex As Exception
            ' On failure, ErrInfo gets the exception message and "" is returned. On success,
            ' ErrInfo is left as the caller passed it.
            ErrInfo = Ex.Message
        End Try
        Return ""
    End Function

End Module
