' Stands in for the DAO object library of the Jet engine (DAO.DBEngine, Database, TableDef, Field, Index,
' Property, TableDefAttributeEnum, dynaset Recordset): the members modGNDatabaseVersioning uses, over the
' same SQLite files as the OleDb stand-in (statements go through OleDbCommand, so Jet SQL is translated).
Imports System.Data.OleDb

Namespace Global.DAO

    Public Enum TableDefAttributeEnum
        dbAttachedTable = 1073741824
        dbAttachedODBC = 536870912
    End Enum

    Public Class DBEngine
        ' The file opens read/write either way (SQLite has no per-connection read-only here).
        Public Function OpenDatabase(Name As String, Optional Options As Object = Nothing, Optional [ReadOnly] As Object = False, Optional Connect As Object = "") As Database
            ' Options and Connect are ignored too, so exclusive opening and connect strings have
            ' no effect, unlike DAO.
            Return New Database(Name)
        End Function
    End Class

    ' Name, Attributes and Properties, shared by TableDef, Field, Index and Property.
    Public Class DaoObject
        Public Property Name As String = ""
        Public Property Attributes As Integer
        ''' <summary>
        ''' Properties starts empty, and Append only adds to this list. DAO fills it with built-in
        ''' properties and saves appended ones in the database; here nothing reaches the file.
        ''' </summary>
        Public ReadOnly Property Properties As New Coll(Of [Property])
        Public Function CreateProperty(Optional Name As Object = Nothing, Optional Type As Object = Nothing, Optional Value As Object = Nothing) As [Property]
            Return New [Property] With {.Name = CStr(Name), .Type = Type, .Value = Value}
        End Function
    End Class

    Public Class [Property]
        Inherits DaoObject
        Public Property Type As Object
        Public Property Value As Object
    End Class

    ' A DAO collection: item by position or by name (any case), Count, Append, For Each.
    Public Class Coll(Of T As DaoObject)
        Inherits List(Of T)
        Default Public Shadows ReadOnly Property Item(key As Object) As T
            Get
                If TypeOf key Is String Then
                    Dim x = Find(Function(o) String.Equals(o.Name, CStr(key), StringComparison.OrdinalIgnoreCase))
                    If x Is Nothing Then Throw New IndexOutOfRangeException("Item not found in this collection.")
                    Return x
                End If
                Return MyBase.Item(CInt(key))
            End Get
        End Property
        Public Overridable Sub Append([Object] As T)
            ' Append only adds to the in-memory list. Appending to the Fields or Indexes of a
            ' table that already exists changes nothing in the file, where DAO adds the column or
            ' index.
            Add([Object])
        End Sub
    End Class

    Public Class Field
        Inherits DaoObject
        Public Property Type As Short
        Public Property Size As Integer
        ' DAO type number <-> SQLite declared type (dbBoolean 1 ... dbMemo 12).
        Friend Shared ReadOnly SqlTypes As String() = {"", "BIT", "TINYINT", "SMALLINT", "INT", "CURRENCY", "REAL", "DOUBLE", "DATETIME", "", "VARCHAR", "BLOB", "TEXT"}
        Friend Shared Function FromSql(decl As String) As Short
            decl = decl.ToUpperInvariant()
            For Each p In {"BIT:1", "BOOL:1", "YESNO:1", "TINYINT:2", "SMALLINT:3", "INT:4", "COUNTER:4", "CURRENCY:5", "MONEY:5", "DEC:5", "NUMERIC:5", "REAL:6", "SINGLE:6",
                           "DOUBLE:7", "FLOAT:7", "DATE:8", "TIME:8", "CHAR:10", "BLOB:11", "BINARY:11", "TEXT:12", "MEMO:12"}
                If decl.StartsWith(p.Split(":"c)(0)) OrElse (p.StartsWith("CHAR") AndAlso decl.Contains("CHAR")) Then Return CShort(p.Split(":"c)(1))
            Next
            Return 12
        End Function
    End Class

    Public Class Index
        Inherits DaoObject
        ' Column names joined with ";".
        Public Property Fields As Object = ""
        Public Property Unique As Boolean
        Public Property Primary As Boolean
        Public Property Foreign As Boolean
        Public Property Required As Boolean
        Public Property IgnoreNulls As Boolean
        Public Function CreateField(Optional Name As Object = Nothing) As Field
            Return New Field With {.Name = CStr(Name)}
        End Function
    End Class

    Public Class TableDef
        Inherits DaoObject
        Public ReadOnly Property Fields As New Coll(Of Field)
        Public ReadOnly Property Indexes As New Coll(Of Index)
        Public Function CreateField(Optional Name As Object = Nothing, Optional Type As Object = Nothing, Optional Size As Object = Nothing) As Field
            Return New Field With {.Name = CStr(Name), .Type = CShort(If(Type, 10S)), .Size = CInt(If(Size, 0))}
        End Function
        Public Function CreateIndex(Optional Name As Object = Nothing) As Index
            Return New Index With {.Name = CStr(Name)}
        End Function
    End Class

    Public Class TableDefs
        Inherits Coll(Of TableDef)
        Private ReadOnly db As Database
        Friend Sub New(d As Database)
            db = d
            Dim names As New List(Of String)
            Using r = db.Query("SELECT name FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite!_%' ESCAPE '!' ORDER BY name")
                While r.Read()
                    names.Add(r.GetString(0))
                End While
            End Using
            For Each n In names
                Dim td As New TableDef With {.Name = n}
                Using r = db.Query("SELECT name, type, pk FROM pragma_table_info(?)", n)
                    While r.Read()
                        Dim ty = r.GetString(1), m = Global.System.Text.RegularExpressions.Regex.Match(ty, "\(\s*(\d+)")
                        td.Fields.Add(New Field With {.Name = r.GetString(0), .Type = Field.FromSql(ty), .Size = If(m.Success, CInt(m.Groups(1).Value), 0)})
                    End While
                End Using
                Using r = db.Query("SELECT name, [unique], origin FROM pragma_index_list(?)", n)
                    While r.Read()
                        ' Read back from the file, an index made by Append carries the table-name
                        ' prefix Append gave it. A primary key shows under SQLite's automatic
                        ' index name, not the name DAO would return.
                        td.Indexes.Add(New Index With {.Name = r.GetString(0), .Unique = r.GetInt64(1) <> 0, .Primary = r.GetString(2) = "pk"})
                    End While
                End Using
                For Each ix In td.Indexes
                    Dim cols As New List(Of String)
                    Using r = db.Query("SELECT name FROM pragma_index_info(?)", ix.Name)
                        While r.Read()
                            cols.Add(r.GetString(0))
                        End While
                    End Using
                    ix.Fields = String.Join(";", cols)
                Next
                Add(td)
            Next
        End Sub
        ' Creates the table (its fields, primary key and indexes) in the file.
        Public Overrides Sub Append([Object] As TableDef)
            Dim cols = [Object].Fields.Select(Function(f) "[" & f.Name & "] " & Field.SqlTypes(f.Type) & If(f.Type = 10, "(" & f.Size & ") COLLATE NOCASE", If(f.Type = 12, " COLLATE NOCASE", ""))).ToList()
            For Each ix In [Object].Indexes.Where(Function(i) i.Primary)
                cols.Add("PRIMARY KEY ([" & CStr(ix.Fields).Replace(";", "],[") & "])")
            Next
            db.Execute("CREATE TABLE [" & [Object].Name & "] (" & String.Join(", ", cols) & ")")
            For Each ix In [Object].Indexes.Where(Function(i) Not i.Primary)
                db.Execute("CREATE " & If(ix.Unique, "UNIQUE ", "") & "INDEX [" & [Object].Name & "_" & ix.Name & "] ON [" & [Object].Name & "] ([" & CStr(ix.Fields).Replace(";", "],[") & "])")
            Next
            Add([Object])
        End Sub
        Public Sub Delete(Name As String)
            db.Execute("DROP TABLE [" & Name & "]")
            RemoveAll(Function(t) String.Equals(t.Name, Name, StringComparison.OrdinalIgnoreCase))
        End Sub
    End Class

    Public Class Database
        Friend ReadOnly Cn As OleDbConnection
        Friend Sub New(path As String)
            Cn = New OleDbConnection("Data Source=" & path)
            Cn.Open()
        End Sub
        Friend Function Query(sql As String, ParamArray values As Object()) As OleDbDataReader
            Dim c As New OleDbCommand(sql, Cn)
            For Each v In values
                c.Parameters.AddWithValue("?", v)
            Next
            Return c.ExecuteReader()
        End Function
        Public ReadOnly Property TableDefs As TableDefs
            Get
                ' Each read builds a new collection from the file, where DAO keeps one collection
                ' per Database. Attributes such as dbAttachedTable always read 0.
                Return New TableDefs(Me)
            End Get
        End Property
        Public Sub Execute(Query As String, Optional Options As Object = Nothing)
            Using c As New OleDbCommand(Query, Cn)
                c.ExecuteNonQuery()
            End Using
        End Sub
        Public Function CreateTableDef(Optional Name As Object = Nothing) As TableDef
            Return New TableDef With {.Name = If(CStr(Name), "")}
        End Function
        Public Function CreateDynaset(Name As String) As Object
            Return New Recordset(Me, Name)
        End Function
        Public Sub Close()
            Cn.Close()
        End Sub
    End Class

    ' A dynaset over one table: EOF/MoveNext to read, AddNew, field values by position, Update to add.
    Public Class Recordset
        Private ReadOnly db As Database, tbl As String, dt As New DataTable
        Private pos As Integer, nw As DataRow
        Friend Sub New(d As Database, name As String)
            db = d
            tbl = name
            Using a As New OleDbDataAdapter("SELECT * FROM [" & name & "]", d.Cn)
                a.Fill(dt)
            End Using
        End Sub
        Public ReadOnly Property EOF As Boolean
            Get
                Return pos >= dt.Rows.Count
            End Get
        End Property
        Public ReadOnly Property Fields As DataColumnCollection
            Get
                Return dt.Columns
            End Get
        End Property
        Default Public Property Item(index As Object) As Object
            Get
                Dim row = If(nw, dt.Rows(pos))
                Return row(If(TypeOf index Is String, dt.Columns.IndexOf(CStr(index)), CInt(index)))
            End Get
            Set(value As Object)
                Dim row = If(nw, dt.Rows(pos))
                row(If(TypeOf index Is String, dt.Columns.IndexOf(CStr(index)), CInt(index))) = value
            End Set
        End Property
        Public Sub MoveNext()
            pos += 1
        End Sub
        Public Sub AddNew()
            nw = dt.NewRow()
        End Sub
        Public Sub Update()
            ' The AddNew row goes into the table but not into the loaded rows, so EOF and MoveNext
            ' never reach it. In a DAO dynaset, added records join the set.
            Using c As New OleDbCommand("INSERT INTO [" & tbl & "] VALUES (" & String.Join(",", Enumerable.Repeat("?", dt.Columns.Count)) & ")", db.Cn)
                For Each v In nw.ItemArray
                    c.Parameters.AddWithValue("?", v)
                Next
                c.ExecuteNonQuery()
            End Using
            nw = Nothing
        End Sub
    End Class

End Namespace
