' Stand-in for the Jet 4.0 OLE DB provider (System.Data.OleDb), which does not exist here: Mono's
' OleDb classes throw NotImplementedException. These classes, declared in the same namespace,
' shadow System.Data's and hand the program's Jet SQL to SQLite through Mono.Data.Sqlite. Only
' the members the program calls are here, and only the Jet SQL it uses is translated.
Imports System.Data.Common
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Date] = 7
    End Enum

    Public NotInheritable Class OleDbSchemaGuid
        Public Shared ReadOnly Tables As Guid = New Guid("c8b52229-5cf3-11ce-ade5-00aa0044773d")
    End Class

    ''' <summary>Every error the database raises, as the program catches it.</summary>
    Public Class OleDbException
        Inherits DbException

        Public Sub New(ByVal message As String, ByVal inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

    Public Class OleDbConnection
        Implements IDisposable

        Private m_ConnectionString As String = ""
        Friend Sqlite As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            m_ConnectionString = connectionString
        End Sub

        Public Property ConnectionString() As String
            Get
                Return m_ConnectionString
            End Get
            Set(ByVal value As String)
                m_ConnectionString = value
            End Set
        End Property

        Public ReadOnly Property State() As ConnectionState
            Get
                If Sqlite Is Nothing Then Return ConnectionState.Closed
                Return Sqlite.State
            End Get
        End Property

        ''' <summary>The database file that a Jet connection string names (Data Source = …).</summary>
        Public Shared Function DataSourcePath(ByVal connectionString As String) As String
            Dim m As Match = Regex.Match(connectionString, "Data Source\s*=\s*([^;]+)", RegexOptions.IgnoreCase)
            If Not m.Success Then Throw New OleDbException("The connection string names no Data Source.", Nothing)
            Return m.Groups(1).Value.Trim().Replace("\"c, IO.Path.DirectorySeparatorChar)
        End Function

        Public Sub Open()
            Dim file As String = DataSourcePath(m_ConnectionString)
            ' A missing file is made here as a new, empty SQLite database, which CreateFromSchema
            ' fills when a schema file lies beside it; the Jet provider instead fails with
            ' OleDbException when the file does not exist.
            Dim create As Boolean = Not IO.File.Exists(file)
            Try
                Sqlite = New SqliteConnection("Data Source=" & file & ";Version=3;Default Timeout=10")
                Sqlite.Open()
                If create Then CreateFromSchema(file)
            Catch ex As SqliteException
                Sqlite = Nothing
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Sub

        ''' <summary>A new database runs the schema file of the same name (.sql) beside it.</summary>
        Private Sub CreateFromSchema(ByVal file As String)
            Dim schema As String = IO.Path.ChangeExtension(file, ".sql")
            If Not IO.File.Exists(schema) Then Return
            Using cmd As SqliteCommand = Sqlite.CreateCommand()
                cmd.CommandText = IO.File.ReadAllText(schema)
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then
                Sqlite.Dispose()
                Sqlite = Nothing
            End If
        End Sub

        Public Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function

        Public Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction(Me, Sqlite.BeginTransaction())
        End Function

        ''' <summary>The user tables (TABLE_NAME, TABLE_TYPE "TABLE"); the restrictions are not read.</summary>
        Public Function GetOleDbSchemaTable(ByVal schema As Guid, ByVal restrictions() As Object) As DataTable
            Dim table As New DataTable("Tables")
            table.Columns.Add("TABLE_NAME", GetType(String))
            table.Columns.Add("TABLE_TYPE", GetType(String))
            ' Only these two columns come back and only tables are listed, whatever the
            ' restrictions say, where the provider's table also has columns such as TABLE_CATALOG
            ' and DATE_CREATED and lists views and system tables too.
            Dim cmd As New OleDbCommand("SELECT name FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite%' AND name NOT LIKE 'MSys%' ORDER BY name", Me)
            For Each row As DataRow In cmd.ExecuteTable().Rows
                table.Rows.Add(row(0), "TABLE")
            Next
            Return table
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    Public Class OleDbTransaction
        Implements IDisposable

        Friend ReadOnly Connection As OleDbConnection
        Friend ReadOnly Sqlite As SqliteTransaction

        Friend Sub New(ByVal connection As OleDbConnection, ByVal transaction As SqliteTransaction)
            Me.Connection = connection
            Sqlite = transaction
        End Sub

        Public Sub Commit()
            Sqlite.Commit()
        End Sub

        Public Sub Rollback()
            Sqlite.Rollback()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Sqlite.Dispose()
        End Sub
    End Class

    Public Class OleDbParameter
        Public ParameterName As String
        Public Value As Object

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub
    End Class

    ''' <summary>Parameters bind by position, whatever their names.</summary>
    Public Class OleDbParameterCollection
        Inherits List(Of OleDbParameter)

        Public Function AddWithValue(ByVal name As String, ByVal value As Object) As OleDbParameter
            Dim p As New OleDbParameter(name, value)
            MyBase.Add(p)
            Return p
        End Function

        Public Overloads Function Add(ByVal name As String, ByVal value As Object) As OleDbParameter
            ' An OleDbType argument gives a parameter with no value, and the type itself is
            ' dropped, where OleDb's Add(name, OleDbType) keeps the type on the parameter.
            If TypeOf value Is OleDbType Then value = Nothing
            Return AddWithValue(name, value)
        End Function
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Public CommandText As String
        Public CommandType As CommandType = CommandType.Text
        Public Connection As OleDbConnection
        Public Transaction As OleDbTransaction
        Public ReadOnly Parameters As New OleDbParameterCollection()

        Public Sub New()
            Me.New("", Nothing)
        End Sub

        Public Sub New(ByVal sql As String, ByVal connection As OleDbConnection)
            CommandText = sql
            Me.Connection = connection
        End Sub

        Private Function Prepare() As SqliteCommand
            Dim sql As String = CommandText
            If CommandType = CommandType.StoredProcedure Then sql = SavedQuery(CommandText)
            Dim cmd As SqliteCommand = Connection.Sqlite.CreateCommand()
            cmd.CommandText = JetSql.Translate(sql)
            ' A command whose Transaction is Nothing still runs inside any transaction open on its
            ' connection here, because SQLite keeps one per connection; OleDb throws
            ' InvalidOperationException for such a command instead.
            If Transaction IsNot Nothing Then cmd.Transaction = Transaction.Sqlite
            For Each p As OleDbParameter In Parameters
                Dim value As Object = p.Value
                If value Is Nothing Then value = DBNull.Value
                cmd.Parameters.Add(New SqliteParameter() With {.Value = value})
            Next
            Return cmd
        End Function

        ''' <summary>The SQL of a saved query (kept in MSysQueries by the schema file).</summary>
        Private Function SavedQuery(ByVal name As String) As String
            Using cmd As SqliteCommand = Connection.Sqlite.CreateCommand()
                cmd.CommandText = "SELECT SQL FROM MSysQueries WHERE Name = ?"
                cmd.Parameters.Add(New SqliteParameter() With {.Value = name})
                Dim sql As Object = cmd.ExecuteScalar()
                If sql Is Nothing Then Throw New OleDbException("The saved query " & name & " does not exist.", Nothing)
                Return CStr(sql)
            End Using
        End Function

        Public Function ExecuteNonQuery() As Integer
            Try
                Using cmd As SqliteCommand = Prepare()
                    Return cmd.ExecuteNonQuery()
                End Using
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function

        ''' <summary>Runs the query and buffers all its rows, so no statement stays open.</summary>
        Friend Function ExecuteTable() As DataTable
            Try
                Using cmd As SqliteCommand = Prepare(), reader As SqliteDataReader = cmd.ExecuteReader()
                    Dim table As New DataTable()
                    Dim names As New List(Of String)
                    For i As Integer = 0 To reader.FieldCount - 1
                        names.Add(reader.GetName(i))
                    Next
                    Dim schema As DataTable = reader.GetSchemaTable()
                    For i As Integer = 0 To reader.FieldCount - 1
                        Dim name As String = names(i)
                        ' Jet qualifies a table's column whose name another column of a join shares:
                        ' Nutrient.ID, Unit.ID. A name given with AS stays as it is.
                        If names.FindAll(Function(n) String.Equals(n, names(i), StringComparison.OrdinalIgnoreCase)).Count > 1 AndAlso
                           String.Equals(schema.Rows(i)("BaseColumnName").ToString(), name, StringComparison.OrdinalIgnoreCase) Then
                            name = schema.Rows(i)("BaseTableName").ToString() & "." & name
                        End If
                        Dim type As Type = reader.GetFieldType(i)
                        ' Blob columns get the Object type here, so a column that OleDb would type
                        ' as Byte() holds its arrays untyped.
                        If type Is Nothing OrElse type Is GetType(Byte()) Then type = GetType(Object)
                        table.Columns.Add(name, type)
                    Next
                    While reader.Read()
                        Dim values(reader.FieldCount - 1) As Object
                        For i As Integer = 0 To reader.FieldCount - 1
                            values(i) = ReadValue(reader, i, table.Columns(i).DataType)
                        Next
                        table.Rows.Add(values)
                    End While
                    Return table
                End Using
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function

        Private Shared Function ReadValue(ByVal reader As SqliteDataReader, ByVal i As Integer, ByVal type As Type) As Object
            If reader.IsDBNull(i) Then Return DBNull.Value
            Dim raw As Object = reader.GetValue(i)
            If type Is GetType(Object) OrElse type.IsInstanceOfType(raw) Then Return raw
            Return Convert.ChangeType(raw, type, CultureInfo.InvariantCulture)
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ExecuteTable())
        End Function

        Public Function ExecuteScalar() As Object
            Dim table As DataTable = ExecuteTable()
            If table.Rows.Count = 0 Then Return Nothing
            Return table.Rows(0)(0)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ''' <summary>
    ''' Reads buffered rows. Reading a column while no row is current (before the first Read, or
    ''' after Read returned False) throws, as Jet's reader does.
    ''' </summary>
    Public Class OleDbDataReader
        Implements IDisposable

        Private ReadOnly m_Table As DataTable
        Private m_Index As Integer = -1

        Friend Sub New(ByVal table As DataTable)
            m_Table = table
        End Sub

        Public Function Read() As Boolean
            m_Index += 1
            Return m_Index < m_Table.Rows.Count
        End Function

        Public ReadOnly Property HasRows() As Boolean
            Get
                Return m_Table.Rows.Count > 0
            End Get
        End Property

        Public ReadOnly Property FieldCount() As Integer
            Get
                Return m_Table.Columns.Count
            End Get
        End Property

        Private ReadOnly Property Current() As DataRow
            Get
                If m_Index < 0 OrElse m_Index >= m_Table.Rows.Count Then
                    Throw New InvalidOperationException("No data exists for the row/column.")
                End If
                Return m_Table.Rows(m_Index)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                ' An unknown column name throws ArgumentException from DataRow here, where OleDb's
                ' reader throws IndexOutOfRangeException.
                Return Current(name)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return Current(ordinal)
            End Get
        End Property

        Public Function GetValue(ByVal ordinal As Integer) As Object
            Return Current(ordinal)
        End Function

        Public Sub Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable

        Public SelectCommand As OleDbCommand
        Friend Builder As OleDbCommandBuilder

        Public Sub New()
        End Sub

        Public Sub New(ByVal sql As String, ByVal connection As OleDbConnection)
            SelectCommand = New OleDbCommand(sql, connection)
        End Sub

        Public Sub New(ByVal command As OleDbCommand)
            SelectCommand = command
        End Sub

        ''' <summary>
        ''' Adds the query's rows to the named table (made if missing; a typed table keeps its
        ''' columns), opening a closed connection for the time of the fill as ADO.NET does.
        ''' </summary>
        Public Function Fill(ByVal dataSet As DataSet, Optional ByVal tableName As String = "Table") As Integer
            Dim connection As OleDbConnection = SelectCommand.Connection
            Dim wasClosed As Boolean = connection.State <> ConnectionState.Open
            If wasClosed Then connection.Open()
            Dim source As DataTable
            Try
                source = SelectCommand.ExecuteTable()
            Finally
                If wasClosed Then connection.Close()
            End Try
            Dim target As DataTable = If(dataSet.Tables.Contains(tableName), dataSet.Tables(tableName), dataSet.Tables.Add(tableName))
            For Each column As DataColumn In source.Columns
                If Not target.Columns.Contains(column.ColumnName) Then target.Columns.Add(column.ColumnName, column.DataType)
            Next
            target.BeginLoadData()
            For Each row As DataRow In source.Rows
                Dim values(target.Columns.Count - 1) As Object
                For i As Integer = 0 To values.Length - 1
                    values(i) = Nothing
                Next
                For Each column As DataColumn In source.Columns
                    Dim t As DataColumn = target.Columns(column.ColumnName)
                    Dim value As Object = row(column)
                    If value IsNot DBNull.Value AndAlso Not t.DataType.IsInstanceOfType(value) AndAlso t.DataType IsNot GetType(Object) Then
                        value = Convert.ChangeType(value, t.DataType, CultureInfo.InvariantCulture)
                    End If
                    values(t.Ordinal) = value
                Next
                target.LoadDataRow(values, True)
            Next
            target.EndLoadData()
            Return source.Rows.Count
        End Function

        ''' <summary>
        ''' Writes the table's added, changed and deleted rows back to the select command's table,
        ''' finding the rows by that table's primary key.
        ''' </summary>
        Public Function Update(ByVal dataSet As DataSet, ByVal tableName As String) As Integer
            Dim table As DataTable = dataSet.Tables(tableName)
            Dim baseTable As String = Regex.Match(SelectCommand.CommandText, "\bFROM\s+\[?(\w+)", RegexOptions.IgnoreCase).Groups(1).Value
            Dim connection As OleDbConnection = SelectCommand.Connection
            Dim wasClosed As Boolean = connection.State <> ConnectionState.Open
            If wasClosed Then connection.Open()
            Dim count As Integer = 0
            Try
                Dim columns As New List(Of String)
                Dim keys As New List(Of String)
                For Each info As DataRow In New OleDbCommand("PRAGMA table_info(" & baseTable & ")", connection).ExecuteTable().Rows
                    If Not table.Columns.Contains(CStr(info("name"))) Then Continue For
                    columns.Add(CStr(info("name")))
                    If CInt(info("pk")) > 0 Then keys.Add(CStr(info("name")))
                Next
                Dim keyWhere As String = String.Join(" AND ", keys.ConvertAll(Function(k) "[" & k & "] = ?"))
                For Each row As DataRow In table.Rows
                    ' The SQL is built here whether or not an OleDbCommandBuilder exists for this
                    ' adapter, where OleDb throws InvalidOperationException for a changed row that
                    ' has no command to write it.
                    Dim cmd As New OleDbCommand("", connection)
                    Select Case row.RowState
                        Case DataRowState.Added
                            cmd.CommandText = "INSERT INTO [" & baseTable & "] ([" & String.Join("], [", columns) & "]) VALUES (" & String.Join(", ", columns.ConvertAll(Function(c) "?")) & ")"
                            columns.ForEach(Sub(c) cmd.Parameters.AddWithValue(c, row(c)))
                        Case DataRowState.Modified
                            cmd.CommandText = "UPDATE [" & baseTable & "] SET " & String.Join(", ", columns.ConvertAll(Function(c) "[" & c & "] = ?")) & " WHERE " & keyWhere
                            columns.ForEach(Sub(c) cmd.Parameters.AddWithValue(c, row(c)))
                            keys.ForEach(Sub(k) cmd.Parameters.AddWithValue(k, row(k, DataRowVersion.Original)))
                        Case DataRowState.Deleted
                            cmd.CommandText = "DELETE FROM [" & baseTable & "] WHERE " & keyWhere
                            keys.ForEach(Sub(k) cmd.Parameters.AddWithValue(k, row(k, DataRowVersion.Original)))
                        Case Else
                            Continue For
                    End Select
                    ' A row whose UPDATE or DELETE matches nothing just adds 0 to the count here,
                    ' where DbDataAdapter throws DBConcurrencyException for it.
                    count += cmd.ExecuteNonQuery()
                Next
                table.AcceptChanges()
            Finally
                If wasClosed Then connection.Close()
            End Try
            Return count
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ''' <summary>Lets its adapter's Update write the rows back (the adapter builds the SQL).</summary>
    Public Class OleDbCommandBuilder
        Implements IDisposable

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            adapter.Builder = Me
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ''' <summary>Rewrites the Jet SQL the program uses into SQLite's, leaving quoted literals as they are.</summary>
    Public Module JetSql

        Public Function Translate(ByVal sql As String) As String
            Dim out As New StringBuilder()
            Dim i As Integer = 0
            Dim top As String = Nothing
            While i < sql.Length
                Dim c As Char = sql(i)
                If c = "'"c Then
                    Dim j As Integer = i + 1
                    While j < sql.Length
                        If sql(j) = "'"c Then
                            If j + 1 < sql.Length AndAlso sql(j + 1) = "'"c Then
                                j += 2
                                Continue While
                            End If
                            Exit While
                        End If
                        j += 1
                    End While
                    out.Append(sql, i, Math.Min(j + 1, sql.Length) - i)
                    i = j + 1
                    Continue While
                End If
                If c = "#"c Then
                    Dim j As Integer = sql.IndexOf("#"c, i + 1)
                    Dim d As DateTime
                    ' The current culture is tried before the invariant one, so under a culture
                    ' that writes the day first, a literal whose first two numbers are both 12 or
                    ' less is read day first, where Jet always reads such a literal month first.
                    If j > i AndAlso DateTime.TryParse(sql.Substring(i + 1, j - i - 1), CultureInfo.CurrentCulture, DateTimeStyles.None, d) OrElse
                       j > i AndAlso DateTime.TryParse(sql.Substring(i + 1, j - i - 1), CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then
                        out.Append("'").Append(d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)).Append("'")
                        i = j + 1
                        Continue While
                    End If
                End If
                Dim rest As String = sql.Substring(i)
                Dim m As Match = Regex.Match(rest, "^DELETE\s+\*\s+FROM\b", RegexOptions.IgnoreCase)
                If m.Success AndAlso IsWordStart(sql, i) Then
                    out.Append("DELETE FROM")
                    i += m.Length
                    Continue While
                End If
                m = Regex.Match(rest, "^SELECT\s+TOP\s+(\d+)\s", RegexOptions.IgnoreCase)
                If m.Success AndAlso IsWordStart(sql, i) Then
                    out.Append("SELECT ")
                    top = m.Groups(1).Value
                    i += m.Length
                    Continue While
                End If
                ' [IngredientID] and [NutrientID] become positional ? markers wherever they stand,
                ' so a bracketed column of either name is bound as a parameter here, where Jet
                ' treats a bracketed name that matches a column as that column.
                m = Regex.Match(rest, "^\[(IngredientID|NutrientID)\]", RegexOptions.IgnoreCase)
                If m.Success Then
                    out.Append("?")
                    i += m.Length
                    Continue While
                End If
                out.Append(c)
                i += 1
            End While
            Dim result As String = out.ToString().TrimEnd()
            ' Only the last TOP's count is kept and LIMIT goes at the end of the whole statement,
            ' so a TOP in a subquery limits the outer result here, where Jet applies it to the
            ' subquery; TOP n PERCENT is not rewritten.
            If top IsNot Nothing Then
                If result.EndsWith(";") Then result = result.Substring(0, result.Length - 1)
                result &= " LIMIT " & top
            End If
            Return result
        End Function

        Private Function IsWordStart(ByVal sql As String, ByVal i As Integer) As Boolean
            Return i = 0 OrElse Not Char.IsLetterOrDigit(sql(i - 1))
        End Function
    End Module

End Namespace
