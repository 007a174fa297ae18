' Stands in for the Jet 4.0 database engine's SQL dialect: rewrites the Jet SQL the code sends into
' SQLite SQL (in Translate, the one place), and supplies the Jet functions the SQL calls (Left, Mid,
' InStr, Val, Year, Month, DateAdd, Format, IsNull, CCur, Date, Now, DMin, DMax) as SQLite functions.
' Storage: dates are text "yyyy-MM-dd HH:mm:ss", Yes/No is -1/0 as in Jet.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend Module JetSql
        Friend Const DateFmt As String = "yyyy-MM-dd HH:mm:ss"
        Private ReadOnly Fns As String() = {"LEFT", "MID", "INSTR", "VAL", "YEAR", "MONTH", "DATEADD", "FORMAT", "ISNULL", "CCUR", "DATE", "NOW", "DMIN", "DMAX"}
        Private ReadOnly Stops As String() = {",", ";", "=", "<>", "<", ">", "<=", ">=", "&", "AND", "OR", "NOT", "AS", "FROM", "WHERE", "SELECT", "SET", "LIKE", "BETWEEN", "IS", "IN", "THEN", "ELSE", "WHEN", "ON", "HAVING", "BY", "VALUES", "INTO"}
        ' The SQLite connection of the statement running on this thread (DMin/DMax query through it). Kept in a named
        ' thread slot: SQLite functions are registered process-wide, so the DMin/DMax of another program's copy of
        ' these stubs in the same process may run this program's statement.
        Private ReadOnly CurSlot As LocalDataStoreSlot = Threading.Thread.GetNamedDataSlot("JetSql.Cur")
        Friend Property Cur As SqliteConnection
            Get
                Return TryCast(Threading.Thread.GetData(CurSlot), SqliteConnection)
            End Get
            Set(value As SqliteConnection)
                Threading.Thread.SetData(CurSlot, value)
            End Set
        End Property
        Private Registered As Boolean

        Friend Sub Register()
            If Registered Then Return
            Registered = True
            For Each t In {GetType(JLeft), GetType(JMid), GetType(JInStr), GetType(JInStr2), GetType(JVal), GetType(JYear), GetType(JMonth), GetType(JDateAdd),
                           GetType(JDPlus), GetType(JFormat), GetType(JIsNull), GetType(JCCur), GetType(JDate), GetType(JNow), GetType(JDMin), GetType(JDMax)}
                SqliteFunction.RegisterFunction(t)
            Next
        End Sub

        ' Tokens: 'text', "text", [name], `name`, #date#, words (also @name, 000Name), numbers, operators.
        Private Function Tokenize(sql As String) As List(Of String)
            Dim t As New List(Of String), i = 0
            While i < sql.Length
                Dim c = sql(i), j = i + 1
                If Char.IsWhiteSpace(c) Then
                    i += 1
                    Continue While
                End If
                If "'""[`#".IndexOf(c) >= 0 Then
                    Dim e = If(c = "["c, "]"c, c)
                    Do
                        j = sql.IndexOf(e, j)
                        If j < 0 Then
                            j = sql.Length - 1
                            Exit Do
                        End If
                        If (c = "'"c OrElse c = """"c) AndAlso j + 1 < sql.Length AndAlso sql(j + 1) = e Then j += 2 Else Exit Do
                    Loop
                    j += 1
                ElseIf Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "@"c Then
                    While j < sql.Length AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c OrElse
                          (sql(j) = "."c AndAlso Char.IsDigit(c) AndAlso j + 1 < sql.Length AndAlso Char.IsDigit(sql(j + 1))))
                        j += 1
                    End While
                ElseIf j < sql.Length AndAlso {"<>", "<=", ">=", "||", "!="}.Contains(sql.Substring(i, 2)) Then
                    j += 1
                End If
                t.Add(sql.Substring(i, j - i))
                i = j
            End While
            Return t
        End Function

        Private Function U(s As String) As String
            Return s.ToUpperInvariant()
        End Function

        Private Function IsWord(s As String) As Boolean
            Return s.Length > 0 AndAlso (Char.IsLetter(s(0)) OrElse s(0) = "_"c)
        End Function

        ' Index of the first token in o(from..) equal to one of words at paren depth 0, or -1.
        Private Function FindTop(o As List(Of String), from As Integer, ParamArray words As String()) As Integer
            Dim d = 0
            For k = from To o.Count - 1
                If o(k) = "(" Then d += 1 Else If o(k) = ")" Then d -= 1
                If d = 0 AndAlso words.Contains(U(o(k))) Then Return k
                If d < 0 Then Return -1
            Next
            Return -1
        End Function

        Private Function Seg(o As List(Of String), a As Integer, b As Integer) As String
            Return String.Join(" ", o.Skip(a).Take(Math.Max(0, b - a)))
        End Function

        Friend Function ToDate(v As Object) As Date?
            If TypeOf v Is Date Then Return CDate(v)
            If TypeOf v Is Double OrElse TypeOf v Is Long Then Return Date.FromOADate(CDbl(v))
            Dim s = TryCast(v, String), d As Date
            If s Is Nothing Then Return Nothing
            If Date.TryParseExact(s, {DateFmt, "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss.FFFFFFF"}, CultureInfo.InvariantCulture, DateTimeStyles.None, d) OrElse
               Date.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.None, d) OrElse Date.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
            Return Nothing
        End Function

        ' Rewrites one Jet statement as SQLite. Placeholders (? and @name) become @p0, @p1... in order;
        ' params gets their count. [file].[table] files are attached to cn under names added to attached.
        Friend Function Translate(sql As String, cn As SqliteConnection, ByRef params As Integer, attached As List(Of String)) As String
            Dim t = Tokenize(sql), o As New List(Of String), i = 0
            While t.Count > 0 AndAlso t(t.Count - 1) = ";"
                t.RemoveAt(t.Count - 1)
            End While
            params = 0
            Dim inSet = False, depth = 0 ' in an UPDATE's SET list, a top-level "x = True" assigns; elsewhere it compares
            While i < t.Count
                Dim s = t(i), us = U(s), prev = If(o.Count > 0, o(o.Count - 1), ""), nxt = If(i + 1 < t.Count, t(i + 1), "")
                If s = "(" Then depth += 1 Else If s = ")" Then depth -= 1
                If us = "SET" Then inSet = True Else If us = "WHERE" OrElse us = "FROM" Then inSet = False
                Dim r = s, dateLike = False
                ' Text literals keep Jet's LIKE wildcards * and ? as written, but SQLite's LIKE
                ' knows only % and _. A pattern such as 'A*' therefore matches only a literal star
                ' here, while Jet matches any text starting with A.
                If s(0) = """"c Then
                    r = "'" & s.Substring(1, s.Length - 2).Replace("""""", """").Replace("'", "''") & "'"
                ElseIf s(0) = "#"c Then
                    ' Jet reads a #…# literal in US month-then-day order. ToDate tries the fixed
                    ' formats first and then the current culture, so under a culture that writes
                    ' the day first, the first two numbers are read the other way round from Jet.
                    r = "'" & ToDate(s.Trim("#"c)).Value.ToString(DateFmt, CultureInfo.InvariantCulture) & "'"
                    dateLike = True
                ElseIf s = "?" OrElse s(0) = "@"c Then
                    r = "@p" & params
                    params += 1
                    dateLike = True
                ElseIf s = "!" Then
                    r = "."
                ElseIf s(0) = "["c AndAlso nxt = "." AndAlso (s.Contains("\") OrElse s.Contains("/") OrElse U(s).EndsWith(".MDB]")) Then
                    r = "jet" & attached.Count
                    Using a As New SqliteCommand("ATTACH DATABASE @f AS " & r, cn)
                        a.Parameters.AddWithValue("@f", OleDbConnection.JetPath(s.Substring(1, s.Length - 2)))
                        a.ExecuteNonQuery()
                    End Using
                    attached.Add(r)
                ElseIf Char.IsDigit(s(0)) AndAlso s.Any(AddressOf Char.IsLetter) Then
                    r = "[" & s & "]"
                ElseIf IsWord(s) AndAlso prev <> "." AndAlso nxt <> "." Then
                    ' Only the listed Jet functions are renamed. Any other function name, such as
                    ' Jet's UCase, goes to SQLite as written and works only where SQLite has a
                    ' function of that name.
                    If nxt = "(" AndAlso Fns.Contains(us) Then
                        r = "J_" & us
                    ElseIf us = "TRUE" OrElse us = "YES" Then
                        ' "x = True" becomes "x <> 0" and "x <> True" becomes "x = 0", so any
                        ' nonzero value counts as true. Jet compares with -1 instead, so a stored
                        ' 1 would not match there.
                        If prev = "=" AndAlso Not (inSet AndAlso depth = 0) Then
                            o(o.Count - 1) = "<>"
                            r = "0"
                        ElseIf prev = "<>" Then
                            o(o.Count - 1) = "="
                            r = "0"
                        Else
                            r = "-1"
                        End If
                    ElseIf us = "FALSE" OrElse us = "NO" Then
                        r = "0"
                    End If
                End If
                ' Jet date arithmetic: date ± days.
                If dateLike AndAlso i + 2 < t.Count AndAlso (nxt = "-" OrElse nxt = "+") AndAlso IsNumeric(t(i + 2)) Then
                    r = "J_DPLUS(" & r & "," & nxt & t(i + 2) & ")"
                    i += 2
                End If
                o.Add(r)
                i += 1
            End While
            If o.Count = 0 Then Return ""
            Dim verb = U(o(0))
            ' DELETE * FROM / DELETE t.* FROM
            If verb = "DELETE" Then
                Dim f = FindTop(o, 1, "FROM")
                If f > 1 Then o.RemoveRange(1, f - 1)
            End If
            ' UPDATE (T) SET, FROM (T)
            For k = o.Count - 3 To 1 Step -1
                If o(k) = "(" AndAlso o(k + 2) = ")" AndAlso {"UPDATE", "FROM"}.Contains(U(o(k - 1))) Then
                    o.RemoveAt(k + 2)
                    o.RemoveAt(k)
                End If
            Next
            ' SELECT TOP n -> LIMIT n
            Dim limit = ""
            Dim sel = FindTop(o, 0, "SELECT")
            If sel >= 0 Then
                Dim tp = sel + If(sel + 1 < o.Count AndAlso U(o(sel + 1)) = "DISTINCT", 2, 1)
                If tp + 1 < o.Count AndAlso U(o(tp)) = "TOP" Then
                    ' Jet's TOP n also returns every row tied with the nth row on the ORDER BY
                    ' columns, and it accepts TOP n PERCENT. LIMIT cuts at exactly n rows, and a
                    ' PERCENT is not turned into a share of the rows.
                    limit = " LIMIT " & o(tp + 1)
                    o.RemoveRange(tp, 2)
                End If
            End If
            If verb = "UPDATE" Then UpdateJoin(o)
            If sel >= 0 Then ExpandAliases(o, sel)
            Concat(o)
            If verb = "SELECT" Then
                Dim into = FindTop(o, 1, "INTO")
                If into > 0 Then Return SelectInto(o, into, cn, limit)
            End If
            Return String.Join(" ", o) & limit
        End Function

        ' UPDATE a {INNER|LEFT|RIGHT} JOIN b ON c SET ... WHERE w -> UPDATE a SET ... FROM b WHERE (c) AND (w);
        ' SET targets lose their table prefix.
        Private Sub UpdateJoin(o As List(Of String))
            Dim st = FindTop(o, 1, "SET")
            If st < 0 Then Return
            Dim jn = FindTop(o, 1, "JOIN"), w = FindTop(o, st, "WHERE")
            If jn > 0 AndAlso jn < st Then
                ' An UPDATE over a LEFT JOIN here changes only target rows that have a match,
                ' because ON becomes part of WHERE. Jet also updates the unmatched rows of the
                ' left table, with b's fields read as Null.
                Dim kw = If({"INNER", "LEFT", "RIGHT", "OUTER"}.Contains(U(o(jn - 1))), jn - 1, jn)
                If U(o(kw)) = "OUTER" Then kw -= 1
                Dim onx = FindTop(o, jn, "ON")
                Dim tgt = Seg(o, 1, kw), b = Seg(o, jn + 1, onx), c = Seg(o, onx + 1, st)
                Dim sets = Seg(o, st + 1, If(w < 0, o.Count, w)), wh = If(w < 0, "", " AND (" & Seg(o, w + 1, o.Count) & ")")
                Dim n = Tokenize("UPDATE " & tgt & " SET " & sets & " FROM " & b & " WHERE (" & c & ")" & wh)
                o.Clear()
                o.AddRange(n)
                st = FindTop(o, 1, "SET")
            End If
            Dim k = st + 1
            While k + 3 < o.Count
                If o(k + 1) = "." AndAlso o(k + 3) = "=" Then o.RemoveRange(k, 2)
                Dim nx = FindTop(o, k, ",", "WHERE", "FROM")
                If nx < 0 OrElse o(nx) <> "," Then Exit While
                k = nx + 1
            End While
        End Sub

        ' Jet lets a select item use an earlier item's alias; SQLite does not: put the expression in.
        Private Sub ExpandAliases(o As List(Of String), sel As Integer)
            Dim map As New Dictionary(Of String, List(Of String))(StringComparer.OrdinalIgnoreCase)
            Dim n As New List(Of String)(o.Take(sel + 1)), k = sel + 1
            Do
                Dim e = FindTop(o, k, ",", "FROM", "INTO")
                If e < 0 Then e = o.Count
                Dim item As New List(Of String)
                For x = k To e - 1
                    Dim nm = o(x).Trim("["c, "]"c)
                    If map.ContainsKey(nm) AndAlso o(x - 1) <> "." AndAlso U(o(x - 1)) <> "AS" AndAlso (x + 1 >= o.Count OrElse (o(x + 1) <> "." AndAlso o(x + 1) <> "(")) Then
                        item.Add("(")
                        item.AddRange(map(nm))
                        item.Add(")")
                    Else
                        item.Add(o(x))
                    End If
                Next
                Dim a = FindTop(item, 0, "AS")
                If a > 0 AndAlso a + 1 < item.Count Then map(item(a + 1).Trim("["c, "]"c)) = item.Take(a).ToList()
                n.AddRange(item)
                If e >= o.Count OrElse o(e) <> "," Then
                    n.AddRange(o.Skip(e))
                    Exit Do
                End If
                n.Add(",")
                k = e + 1
            Loop
            o.Clear()
            o.AddRange(n)
        End Sub

        ' Jet a & b: text concatenation where Null counts as ''. Innermost (deepest) chains first.
        Private Sub Concat(o As List(Of String))
            Do
                Dim i = -1, dp = 0, best = -1
                For k = 0 To o.Count - 1
                    If o(k) = "(" Then dp += 1 Else If o(k) = ")" Then dp -= 1
                    If o(k) = "&" AndAlso dp > best Then
                        i = k
                        best = dp
                    End If
                Next
                If i <= 0 Then Exit Do
                Dim st = i - 1, d = 0
                While st >= 0
                    If o(st) = ")" Then d += 1 Else If o(st) = "(" Then d -= 1
                    If d < 0 OrElse (d = 0 AndAlso Stops.Contains(U(o(st)))) Then Exit While
                    st -= 1
                End While
                st += 1
                Dim ops As New List(Of String) From {"ifnull(" & Seg(o, st, i) & ",'')"}, a = i + 1, en = i + 1
                d = 0
                While True
                    If en < o.Count Then
                        If o(en) = "(" Then d += 1 Else If o(en) = ")" Then d -= 1
                    End If
                    If en >= o.Count OrElse d < 0 OrElse (d = 0 AndAlso Stops.Contains(U(o(en)))) Then
                        ops.Add("ifnull(" & Seg(o, a, en) & ",'')")
                        If en >= o.Count OrElse o(en) <> "&" Then Exit While
                        a = en + 1
                    End If
                    en += 1
                End While
                o.RemoveRange(st, en - st)
                o.Insert(st, "(" & String.Join(" || ", ops) & ")")
            Loop
        End Sub

        ' SELECT ... INTO t FROM ... -> CREATE TABLE t (typed columns); INSERT INTO t SELECT ... FROM ...
        Private Function SelectInto(o As List(Of String), into As Integer, cn As SqliteConnection, limit As String) As String
            Dim tbl = o(into + 1)
            o.RemoveRange(into, 2)
            Dim types As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Dim f = FindTop(o, 1, "FROM")
            For x = f + 1 To o.Count - 1
                If {"WHERE", "GROUP", "ORDER", "HAVING"}.Contains(U(o(x))) Then Exit For
                Using c As New SqliteCommand("SELECT name, type FROM pragma_table_info(@t)", cn)
                    c.Parameters.AddWithValue("@t", o(x).Trim("["c, "]"c, "`"c))
                    Using r = c.ExecuteReader()
                        While r.Read()
                            types(r.GetString(0)) = r.GetString(1)
                        End While
                    End Using
                End Using
            Next
            Dim cols As New List(Of String), k = If(U(o(1)) = "DISTINCT", 2, 1)
            Do
                Dim e = FindTop(o, k, ",", "FROM")
                Dim a = FindTop(o, k, "AS"), nm = o(e - 1).Trim("["c, "]"c, "`"c)
                Dim ex = Seg(o, k, If(a > 0 AndAlso a < e, a, e)), ty = ""
                If Regex.IsMatch(ex, "\bJ_CCUR\b") Then
                    ty = "CURRENCY"
                ElseIf Regex.IsMatch(ex, "\bJ_(DATE|NOW|DATEADD|DPLUS)\b|^'\d{4}-\d\d-\d\d \d\d:\d\d:\d\d'$") Then
                    ty = "DATETIME"
                ElseIf ex.StartsWith("'") OrElse Regex.IsMatch(ex, "\bJ_(MID|LEFT|FORMAT)\b") Then
                    ty = "TEXT"
                Else
                    For Each m As Match In Regex.Matches(ex, "\[([^\]]+)\]|\w+")
                        Dim w = m.Value.Trim("["c, "]"c)
                        If types.ContainsKey(w) Then
                            ty = types(w)
                            Exit For
                        End If
                    Next
                End If
                If Regex.IsMatch(ty, "CHAR|TEXT|MEMO", RegexOptions.IgnoreCase) Then ty &= " COLLATE NOCASE"
                cols.Add("[" & nm & "] " & ty)
                If o(e) <> "," Then Exit Do
                k = e + 1
            Loop
            Return "CREATE TABLE " & tbl & " (" & String.Join(", ", cols) & "); INSERT INTO " & tbl & " " & String.Join(" ", o) & limit
        End Function

        Friend Function IsNul(v As Object) As Boolean
            Return v Is Nothing OrElse TypeOf v Is DBNull
        End Function

        Friend Function Domain(fn As String, a As Object()) As Object
            Dim crit = If(IsNul(a(2)), "", CStr(a(2)))
            Dim n As Integer, att As New List(Of String)
            Using c As New SqliteCommand(Translate("SELECT " & fn & "(" & CStr(a(0)) & ") FROM " & CStr(a(1)) & If(crit = "", "", " WHERE " & crit), Cur, n, att), Cur)
                Return c.ExecuteScalar()
            End Using
        End Function

        ' Jet's Format: m = month, n = minute (.NET: M, m); a date-like text is formatted as a date.
        Friend Function JetFormat(v As Object, f As String) As Object
            ' Unlike Jet's Format, an m right after h stays a month here, where Jet reads it as
            ' minutes. Named formats such as "Short Date" reach .NET as custom pattern text.
            Dim d = If(TypeOf v Is String AndAlso IsNumeric(v), Nothing, ToDate(v))
            If d Is Nothing Then Return Format(If(IsNumeric(v), CDbl(v), v), f)
            Return d.Value.ToString(f.Replace("m", "M").Replace("n", "m"), CultureInfo.CurrentCulture)
        End Function
    End Module

    ' Jet functions, registered on every SQLite connection (names J_ + Jet name, as Translate writes them).
    Friend MustInherit Class JetFn
        Inherits SqliteFunction
        Public Overrides Function Invoke(a As Object()) As Object
            Try
                Dim r = F(a)
                If TypeOf r Is Date Then Return CDate(r).ToString(DateFmt, CultureInfo.InvariantCulture)
                If TypeOf r Is Boolean Then Return If(CBool(r), -1L, 0L)
                Return If(r, DBNull.Value)
            Catch ex As Exception
                Return DBNull.Value
            End Try
        End Function
        Protected MustOverride Function F(a As Object()) As Object
    End Class

    <SqliteFunction(Name:="J_LEFT", Arguments:=2)> Friend Class JLeft
        Inherits JetFn
        Protected Overrides Function F(a As Object()) As Object
            Return If(IsNul(a(0)), Nothing, Left(CStr(a(0)), CInt(a(1))))
        End Function
    End Class
    <SqliteFunction(Name:="J_MID", Arguments:=3)> Friend Class JMid
        Inherits JetFn
        Protected Overrides Function F(a As Object()) As Object
            Return If(IsNul(a(0)), Nothing, Mid(CStr(a(0)), CInt(a(1)), CInt(a(2))))
        End Function
    End Class
    <SqliteFunction(Name:="J_INSTR", Arguments:=3)> Friend Class JInStr
        Inherits JetFn
        Protected Overrides Function F(a As Object()) As Object
            Return If(IsNul(a(1)) OrElse IsNul(a(2)), Nothing, CLng(InStr(CInt(a(0)), CStr(a(1)), CStr(a(2)), CompareMethod.Text)))
        End Function
    End Class
    <SqliteFunction(Name:="J_INSTR", Arguments:=2)> Friend Class JInStr2
        Inherits JetFn
        Protected Overrides Function F(a As Object()) As Object
            Return If(IsNul(a(0)) OrElse IsNul(a(1)), Nothing, CLng(InStr(CStr(a(0)), CStr(a(1)), CompareMethod.Text)))
        End Function
    End Class
    <SqliteFunction(Name:="J_VAL", Arguments:=1)> Friend Class JVal
        Inherits JetFn
        Protected Overrides Function F(a As Object()) As Object
            Return If(IsNul(a(0)), Nothing, CObj(Val(CStr(a(0)))))
        End Function
    End Class
    <SqliteFunction(Name:="J_YEAR", Arguments:=1)> Friend Class JYear
        Inherits JetFn
        Protected Overrides Function F(a As Object()) As Object
            Return CType(ToDate(a(0))?.Year, Long?)
        End Function
    End Class
    <SqliteFunction(Name:="J_MONTH", Arguments:=1)> Friend Class JMonth
        Inherits JetFn
        Protected Overrides Function F(a As Object()) As Object
            Return CType(ToDate(a(0))?.Month, Long?)
        End Function
    End Class
    <SqliteFunction(Name:="J_DATEADD", Arguments:=3)> Friend Class JDateAdd
        Inherits JetFn
        Protected Overrides Function F(a As Object()) As Object
            Dim d = ToDate(a(2))
            Return If(d Is Nothing, Nothing, CObj(DateAdd(CStr(a(0)), CDbl(a(1)), d.Value)))
        End Function
    End Class
    <SqliteFunction(Name:="J_DPLUS", Arguments:=2)> Friend Class JDPlus
        Inherits JetFn
        Protected Overrides Function F(a As Object()) As Object
            If IsNul(a(0)) Then Return Nothing
            If TypeOf a(0) Is String AndAlso Not IsNumeric(a(0)) Then Return ToDate(a(0)).Value.AddDays(CDbl(a(1)))
            Return CDbl(a(0)) + CDbl(a(1))
        End Function
    End Class
    <SqliteFunction(Name:="J_FORMAT", Arguments:=2)> Friend Class JFormat
        Inherits JetFn
        Protected Overrides Function F(a As Object()) As Object
            Return If(IsNul(a(0)), Nothing, JetFormat(a(0), CStr(a(1))))
        End Function
    End Class
    <SqliteFunction(Name:="J_ISNULL", Arguments:=1)> Friend Class JIsNull
        Inherits JetFn
        Protected Overrides Function F(a As Object()) As Object
            Return IsNul(a(0))
        End Function
    End Class
    <SqliteFunction(Name:="J_CCUR", Arguments:=1)> Friend Class JCCur
        Inherits JetFn
        Protected Overrides Function F(a As Object()) As Object
            ' Returns a Double rounded to four places, not Jet's fixed-point Currency, so values
            ' stored or summed from it can carry binary fractions.
            Return If(IsNul(a(0)), Nothing, CObj(Math.Round(CDbl(a(0)), 4)))
        End Function
    End Class
    <SqliteFunction(Name:="J_DATE", Arguments:=0)> Friend Class JDate
        Inherits JetFn
        Protected Overrides Function F(a As Object()) As Object
            Return Today
        End Function
    End Class
    <SqliteFunction(Name:="J_NOW", Arguments:=0)> Friend Class JNow
        Inherits JetFn
        Protected Overrides Function F(a As Object()) As Object
            Return Now
        End Function
    End Class
    <SqliteFunction(Name:="J_DMIN", Arguments:=3)> Friend Class JDMin
        Inherits JetFn
        Protected Overrides Function F(a As Object()) As Object
            Return Domain("MIN", a)
        End Function
    End Class
    <SqliteFunction(Name:="J_DMAX", Arguments:=3)> Friend Class JDMax
        Inherits JetFn
        Protected Overrides Function F(a As Object()) As Object
            Return Domain("MAX", a)
        End Function
    End Class

End Namespace
