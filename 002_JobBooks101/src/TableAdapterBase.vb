Option Strict Off
Option Explicit On

Imports System.Data.OleDb

''' <summary>
''' Common body of the typed TableAdapters of CometDatabaseDataSet and MainDataSet: the adapter, its
''' connection and ClearBeforeFill, Fill and Update of one table (see TableAdapterCore). The commands
''' come from the typed DataTable (see TableAdapterCommands); a derived adapter adds only its named queries.
''' </summary>
Public MustInherit Class TableAdapterBase(Of TTable As {DataTable, New})
    Inherits System.ComponentModel.Component

    Private ReadOnly _core As New TableAdapterCore(Of TTable)(False)

    Friend Property Connection() As OleDbConnection
        Get
            Return Me._core.Connection
        End Get
        Set(ByVal value As OleDbConnection)
            Me._core.Connection = value
        End Set
    End Property

    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._core.ClearBeforeFill
        End Get
        Set(ByVal value As Boolean)
            Me._core.ClearBeforeFill = value
        End Set
    End Property

    ''' <summary>SELECT of all the table's columns, with no WHERE.</summary>
    Protected ReadOnly Property SelectText() As String
        Get
            Return Me._core.SelectText
        End Get
    End Property

    Public Overridable Function Fill(ByVal dataTable As TTable) As Integer
        Return Me.FillBy(dataTable, Me.SelectText)
    End Function

    ''' <summary>Fills the table from a query; values are bound to its "?" in order.</summary>
    Protected Function FillBy(ByVal dataTable As TTable, ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Return Me._core.FillBy(dataTable, sql, values)
    End Function

    Public Overridable Function Update(ByVal dataTable As TTable) As Integer
        Return Me._core.Update(dataTable)
    End Function
End Class

''' <summary>
''' The adapter of one typed table, its connection and ClearBeforeFill, with Fill and Update: the body
''' of TableAdapterBase, held as well by the generated adapters that their other files fix to inherit
''' Component. allColumns gives the designer's optimistic layout (see TableAdapterCommands).
''' </summary>
Friend NotInheritable Class TableAdapterCore(Of TTable As {DataTable, New})

    Friend ReadOnly Adapter As OleDbDataAdapter

    ''' <summary>SELECT of all the table's columns, with no WHERE.</summary>
    Friend ReadOnly SelectText As String

    Private ReadOnly _autoColumn As String

    Private _connection As OleDbConnection

    Friend ClearBeforeFill As Boolean = True

    Friend Sub New(ByVal allColumns As Boolean)
        Dim table As New TTable
        Me.Adapter = TableAdapterCommands.Build(table, allColumns)
        Me.SelectText = Me.Adapter.SelectCommand.CommandText
        For Each column As DataColumn In table.Columns
            If column.AutoIncrement Then Me._autoColumn = column.ColumnName
        Next
    End Sub

    Friend Property Connection() As OleDbConnection
        Get
            Return Me._connection
        End Get
        Set(ByVal value As OleDbConnection)
            Me._connection = value
            TableAdapterCommands.SetConnection(Me.Adapter, value)
        End Set
    End Property

    ''' <summary>Fills the table from a query; values are bound to its "?" in order.</summary>
    Friend Function FillBy(ByVal dataTable As TTable, ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Me.Adapter.SelectCommand = TableAdapterCommands.Command(sql, Me.Connection, values)
        If (Me.ClearBeforeFill = True) Then
            dataTable.Clear()
        End If
        Return Me.Adapter.Fill(dataTable)
    End Function

    Friend Function Update(ByVal dataTable As TTable) As Integer
        Return TableAdapterCommands.Update(Me.Adapter, dataTable, Me._autoColumn)
    End Function
End Class

''' <summary>
''' Builds and runs a TableAdapter's commands from its typed DataTable, in the designer's layout:
''' SELECT and INSERT list the columns in table order (INSERT and UPDATE leave out AutoNumber columns);
''' UPDATE sets the columns and, like DELETE, finds the row on its Original values: its primary key,
''' else its unique columns, else all its columns. With allColumns every other column but memo
''' columns is matched as well, as ((? = 1 AND col IS NULL) OR (col = ?)), the designer's optimistic
''' concurrency, so the parameters stand where the generated Insert/Update/Delete methods index them.
''' </summary>
Friend NotInheritable Class TableAdapterCommands

    Private Sub New()
    End Sub

    Friend Shared Function Build(ByVal table As DataTable, ByVal allColumns As Boolean) As OleDbDataAdapter
        Dim keys As New List(Of DataColumn)(table.PrimaryKey)
        If keys.Count = 0 Then keys.AddRange(From c As DataColumn In table.Columns Where c.Unique)
        If keys.Count = 0 Then allColumns = True
        Dim adapter As New OleDbDataAdapter
        adapter.SelectCommand = New OleDbCommand
        adapter.InsertCommand = New OleDbCommand
        adapter.UpdateCommand = New OleDbCommand
        adapter.DeleteCommand = New OleDbCommand
        Dim columns As New List(Of String), inserted As New List(Of String), sets As New List(Of String), where As New List(Of String)
        For Each column As DataColumn In table.Columns
            Dim name As String = "[" & column.ColumnName & "]"
            columns.Add(name)
            If Not column.AutoIncrement Then
                inserted.Add(name)
                sets.Add(name & " = ?")
                AddParameter(adapter.InsertCommand, column, DataRowVersion.Current, False)
                AddParameter(adapter.UpdateCommand, column, DataRowVersion.Current, False)
            End If
        Next
        For Each column As DataColumn In table.Columns
            Dim name As String = "[" & column.ColumnName & "]"
            Dim isKey As Boolean = keys.Contains(column)
            If isKey OrElse (allColumns AndAlso column.MaxLength <= 255) Then
                where.Add(If(isKey, "(" & name & " = ?)", "((? = 1 AND " & name & " IS NULL) OR (" & name & " = ?))"))
                For Each command As OleDbCommand In New OleDbCommand() {adapter.UpdateCommand, adapter.DeleteCommand}
                    If Not isKey Then AddParameter(command, column, DataRowVersion.Original, True)
                    AddParameter(command, column, DataRowVersion.Original, False)
                Next
            End If
        Next
        Dim tableName As String = "[" & table.TableName & "]"
        adapter.SelectCommand.CommandText = "SELECT " & String.Join(", ", columns) & " FROM " & tableName
        adapter.InsertCommand.CommandText = "INSERT INTO " & tableName & " (" & String.Join(", ", inserted) & ") VALUES (" & _
            String.Join(", ", Enumerable.Repeat("?", inserted.Count)) & ")"
        adapter.UpdateCommand.CommandText = "UPDATE " & tableName & " SET " & String.Join(", ", sets) & " WHERE (" & String.Join(" AND ", where) & ")"
        adapter.DeleteCommand.CommandText = "DELETE FROM " & tableName & " WHERE (" & String.Join(" AND ", where) & ")"
        For Each command As OleDbCommand In New OleDbCommand() {adapter.InsertCommand, adapter.UpdateCommand, adapter.DeleteCommand}
            command.UpdatedRowSource = UpdateRowSource.None
        Next
        Return adapter
    End Function

    Private Shared Sub AddParameter(ByVal command As OleDbCommand, ByVal column As DataColumn, ByVal version As DataRowVersion, ByVal isNull As Boolean)
        Dim parameter As New OleDbParameter
        parameter.ParameterName = If(isNull, "IsNull_", If(version = DataRowVersion.Original, "Original_", "")) & column.ColumnName
        parameter.SourceColumn = column.ColumnName
        parameter.SourceVersion = version
        parameter.SourceColumnNullMapping = isNull
        command.Parameters.Add(parameter)
    End Sub

    Friend Shared Sub SetConnection(ByVal adapter As OleDbDataAdapter, ByVal connection As OleDbConnection)
        For Each command As OleDbCommand In New OleDbCommand() {adapter.SelectCommand, adapter.InsertCommand, adapter.UpdateCommand, adapter.DeleteCommand}
            If (Not (command) Is Nothing) Then command.Connection = connection
        Next
    End Sub

    ''' <summary>A command on the connection, with values bound to its "?" in order.</summary>
    Friend Shared Function Command(ByVal sql As String, ByVal connection As OleDbConnection, ByVal values() As Object) As OleDbCommand
        Dim result As New OleDbCommand(sql, connection)
        For i As Integer = 0 To values.Length - 1
            result.Parameters.AddWithValue("Param" & (i + 1), If(values(i), DBNull.Value))
        Next
        Return result
    End Function

    ''' <summary>
    ''' Sets the command's parameters in order from values, as a generated method does: a value whose
    ''' place holds an IsNull_ parameter sets it to 1 or 0 and fills the parameter after it.
    ''' </summary>
    Friend Shared Function Execute(ByVal command As OleDbCommand, ByVal values() As Object) As Integer
        Dim index As Integer = 0
        For Each parameter As OleDbParameter In command.Parameters
            Dim value As Object = If(values(index), DBNull.Value)
            If parameter.SourceColumnNullMapping Then
                parameter.Value = If(IsDBNull(value), 1, 0)
            Else
                parameter.Value = value
                index += 1
            End If
        Next
        Return CInt(Run(command, False))
    End Function

    ''' <summary>The value of a one-value query, or Nothing when it is Null (MAX over no rows).</summary>
    Friend Shared Function ScalarInteger(ByVal command As OleDbCommand) As Integer?
        Dim value As Object = Run(command, True)
        If (value Is Nothing) OrElse IsDBNull(value) Then Return Nothing
        Return CInt(value)
    End Function

    Private Shared Function Run(ByVal command As OleDbCommand, ByVal scalar As Boolean) As Object
        Dim previousConnectionState As ConnectionState = command.Connection.State
        If ((previousConnectionState And ConnectionState.Open) <> ConnectionState.Open) Then
            command.Connection.Open()
        End If
        Try
            If scalar Then Return command.ExecuteScalar()
            Return command.ExecuteNonQuery()
        Finally
            If (previousConnectionState = ConnectionState.Closed) Then
                command.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Writes the table's changes. A table with an AutoNumber column is written row by row, in table
    ''' order as the adapter does, so that each new row takes the number the database gave it; until
    ''' then new rows hold negative numbers, which no stored row has.
    ''' </summary>
    Friend Shared Function Update(ByVal adapter As OleDbDataAdapter, ByVal table As DataTable, ByVal autoColumn As String) As Integer
        If autoColumn Is Nothing Then Return adapter.Update(table)
        Dim rows(table.Rows.Count - 1) As DataRow
        table.Rows.CopyTo(rows, 0)
        Dim temporary As Integer = 0
        For Each row As DataRow In rows
            If row.RowState = DataRowState.Added Then
                temporary -= 1
                row(autoColumn) = temporary
            End If
        Next
        Dim count As Integer = 0
        For Each row As DataRow In rows
            If row.RowState <> DataRowState.Unchanged Then
                Dim added As Boolean = (row.RowState = DataRowState.Added)
                count += adapter.Update(New DataRow() {row})
                If added Then
                    row(autoColumn) = ScalarInteger(Command("SELECT MAX([" & autoColumn & "]) FROM [" & table.TableName & "]", adapter.InsertCommand.Connection, New Object() {}))
                    row.AcceptChanges()
                End If
            End If
        Next
        Return count
    End Function
End Class
