' Holds general ledger helpers that work on the SHACT account table, both in the in-memory data
' set on frmMain and in the company database. The balance lookups find an account row by its
' account number and add the beginning balance to the period columns, with or without period 13.
' UpdateYTDProfit moves a posting amount into the current year profit account's period column when
' the posted account falls in the company's profit and loss range. It then writes the data set
' back through daSHACTAdapter. InsertIntoAccts skips the data set and updates the database
' directly after a confirmation prompt.
Option Explicit On

Module modGLUtil

    Public Sub InsertIntoAccts()

        Dim StrSql As String
        Dim cmTemp As OleDb.OleDbCommand

        Dim response As MsgBoxResult = MsgBoxResult.No

        response = MsgBox("Are you sure you want to insert " & ChrW(36) & "1.00 into all " & _
                           "General Ledger accounts?", MsgBoxStyle.YesNo, "Insert " & ChrW(36) & "1 in All Accts")

        If response = MsgBoxResult.Yes Then
            Using cnTemp As OleDb.OleDbConnection = New OleDb.OleDbConnection(frmMain.g_CompanyConnection)

                ' After Yes, a single SQL update sets the period 1 balance to 1 on every SHACT row
                ' whose ActType is '0'; the Using block disposes the connection even if
                ' ExecuteNonQuery throws.
                StrSql = "Update(SHAct)SET  ActBaln1 = 1 WHERE (ActType = '0' )"
                cmTemp = New OleDb.OleDbCommand(StrSql, cnTemp)
                cnTemp.Open()
                cmTemp.CommandType = CommandType.Text
                cmTemp.ExecuteNonQuery()
                cnTemp.Close()
            End Using
        End If

    End Sub

    ''' <summary>
    ''' With no As clause, the Decimal sum is returned as Object, so callers must convert it.
    ''' </summary>
    Public Function GetGLAcctBalance(ByVal Account As String)

        Dim Balance As Decimal = 0D
        Dim r As CometDatabaseDataSet.SHACTRow

        '***
        'GETS THE DOLLAR BALANCE OF THE SELECTED GL ACCOUNT. DOES NOT INCLUDE PERIOD 13 AMOUNTS.
        '***

        r = frmMain.CometDataSet.SHACT.FindByActAcct(Account)

        ' An account number with no row yields 0 rather than an error; for example, ActBeg 100
        ' with ActBaln1 to ActBaln12 at 10 each gives 220.
        If Not r Is Nothing Then
            With r
                Balance = .ActBeg + .ActBaln1 + .ActBaln2 + .ActBaln3 + .ActBaln4 + .ActBaln5 + .ActBaln6 + .ActBaln7 + .ActBaln8 + .ActBaln9 + .ActBaln10 + .ActBaln11 + .ActBaln12
            End With
        Else
            Balance = 0D
        End If


        Return Balance

    End Function

    Public Function GetGLAcctBalanceWithP13(ByVal Account As String)

        Dim Balance As Decimal = 0D
        Dim r As CometDatabaseDataSet.SHACTRow

        '***
        'GETS THE DOLLAR BALANCE OF THE SELECTED GL ACCOUNT. INCLUDES PERIOD 13 AMOUNTS.
        '***

        r = frmMain.CometDataSet.SHACT.FindByActAcct(Account)

        If Not r Is Nothing Then
            With r
                ' The same sum as GetGLAcctBalance plus ActBaln13, so the example there with an
                ' ActBaln13 of 5 gives 225.
                Balance = .ActBeg + .ActBaln1 + .ActBaln2 + .ActBaln3 + .ActBaln4 + .ActBaln5 + .ActBaln6 + .ActBaln7 + .ActBaln8 + .ActBaln9 + .ActBaln10 + .ActBaln11 + .ActBaln12 + .ActBaln13
            End With
        Else
            Balance = 0D
        End If

        Return Balance

    End Function

    ''' <summary>
    ''' Amount is applied to the profit account only; the posted account's own balance is not
    ''' changed here, and both rows are looked up in the data set, not the database.
    ''' </summary>
    Public Sub UpdateYTDProfit(ByVal CurrentAcct As String, ByVal Amount As Double, ByVal Debit As Boolean, ByVal DatDate As Date)

        '***
        'Making sure current account is not blank when it gets passed into this sub.
        'This way, the cyprofit acct doesn't get updated twice when the journal is
        'ready for posting.
        '***

        If CurrentAcct <> "" Then

            ' The range test below compares account numbers as strings, so with a range of 4000 to
            ' 8999 the account 5100 is inside, but 10000 sorts before 4000 and is outside.
            Dim PLStart As String = GetDBValue(frmMain.g_CmpDataRow, "CmpPL")
            Dim PLEnd As String = GetDBValue(frmMain.g_CmpDataRow, "CmpPLL")
            Dim ProfitAcct As String = GetDBValue(frmMain.g_CmpDataRow, "CmpProfitAcc")
            Dim DBPeriod As String = ""

            Dim CurrentAcctRow As CometDatabaseDataSet.SHACTRow = Nothing
            CurrentAcctRow = frmMain.CometDataSet.SHACT.FindByActAcct(CurrentAcct)
            Dim CYProfitRow As CometDatabaseDataSet.SHACTRow = Nothing
            CYProfitRow = frmMain.CometDataSet.SHACT.FindByActAcct(ProfitAcct)

            ' The column follows the calendar month of the date, not its place in the fiscal year,
            ' so a July date uses ActBaln7 even when the year starts in July; dates after FY end
            ' up to the period 13 cutoff use ActBaln13, and any other date gives NoMatch, which
            ' the group branches skip.
            If DatDate >= frmMain.g_CmpFYStart And DatDate <= frmMain.g_CmpFYEnd Then
                DBPeriod = "ActBaln" & Month(DatDate).ToString
            ElseIf DatDate > frmMain.g_CmpFYEnd And DatDate <= frmMain.g_CmpPeriod13Cutoff Then
                DBPeriod = "ActBaln13"
            Else
                DBPeriod = "NoMatch"
            End If

            If Not CurrentAcctRow Is Nothing Then
                If Not CYProfitRow Is Nothing Then

                    If DBPeriod <> "No Match" Then

                        ' For groups 3 and 4 a debit lowers and a credit raises the profit column,
                        ' rounded to 2 places; a column of 500 with a 120.456 debit becomes
                        ' 379.54. Other groups, and accounts outside the range, leave it
                        ' unchanged.
                        If Debit = True Then
                            If CurrentAcct >= PLStart And CurrentAcct <= PLEnd Then

                                Select Case CurrentAcctRow.ActGroup
                                    Case "3" 'negative balance
                                        If DBPeriod <> "NoMatch" Then
                                            ' CDbl throws on a null column value; the rounded
                                            ' Double is stored back into the row, which marks it
                                            ' modified for the adapter update below.
                                            Dim YTDProfit As Double = CDbl(CYProfitRow.Item(DBPeriod))
                                            YTDProfit = YTDProfit - Amount
                                            YTDProfit = RoundDouble(YTDProfit, 2)
                                            CYProfitRow.Item(DBPeriod) = YTDProfit
                                        End If
                                    Case "4" 'positive balance
                                        If DBPeriod <> "NoMatch" Then
                                            Dim YTDProfit As Double = CDbl(CYProfitRow.Item(DBPeriod))
                                            YTDProfit = YTDProfit - Amount
                                            YTDProfit = RoundDouble(YTDProfit, 2)
                                            CYProfitRow.Item(DBPeriod) = YTDProfit
                                        End If
                                End Select

                            End If

                        Else 'credit
                            If CurrentAcct >= PLStart And CurrentAcct <= PLEnd Then

                                Select Case CurrentAcctRow.ActGroup
                                    Case "3" 'negative balance
                                        If DBPeriod <> "NoMatch" Then
                                            Dim YTDProfit As Double = CDbl(CYProfitRow.Item(DBPeriod))
                                            YTDProfit = YTDProfit + Amount
                                            YTDProfit = RoundDouble(YTDProfit, 2)
                                            CYProfitRow.Item(DBPeriod) = YTDProfit
                                        End If
                                    Case "4" 'positive balance
                                        If DBPeriod <> "NoMatch" Then
                                            Dim YTDProfit As Double = CDbl(CYProfitRow.Item(DBPeriod))
                                            YTDProfit = YTDProfit + Amount
                                            YTDProfit = RoundDouble(YTDProfit, 2)
                                            CYProfitRow.Item(DBPeriod) = YTDProfit
                                        End If
                                End Select

                            End If
                        End If

                    End If
                Else
                    ' A missing profit or posted account only shows a message and changes nothing,
                    ' but the adapter update below still runs.
                    MsgBox("There was a problem finding the Current Year Profit Account (" & ProfitAcct & ") so it was not updated.", MsgBoxStyle.OkOnly, "Update Current Year Profit")
                End If
            Else
                MsgBox("There was a problem finding the account " & CurrentAcct & ". Current Year Profit Account was not updated.", MsgBoxStyle.OkOnly, "Update Current Year Profit")
            End If


            '***
            'update tables and catch any errors
            '***
            Try
                ' Sends every pending change in the SHACT table to the database, not only this
                ' row; a failure shows the exception message and the in-memory values stay
                ' changed.
                daSHACTAdapter.Update(frmMain.CometDataSet.SHACT)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Transaction Exception")

            End Try


        End If

    End Sub

    ''' <summary>
    ''' Math.Round rounds halves to even, so 2.5 with 0 places gives 2 and 3.5 gives 4. The result is
    ''' returned as an Object.
    ''' </summary>
    Public Function RoundDouble(ByVal r As Double, ByVal places As UInt16)
        Dim Factor As Double
        ' Scaling by 10^places turns rounding to places into rounding to a whole number: 1.125
        ' with 2 places gives 112.5, which rounds to 112, so the result is 1.12.
        Factor = 10 ^ places
        Return Math.Round(r * Factor) / Factor
    End Function

End Module
