' Part of the SQL Server stand-in: runs T-SQL batches on SQLite (Mono.Data.Sqlite), one file per
' database at <data directory>/<database>.mdf, created from the schema script when missing. It
' changes only what SQLite can't read in the SQL the program sends ([dbo]. prefixes, IDENTITY
' keys, SCOPE_IDENTITY()) and handles CREATE PROCEDURE, USE, BACKUP and RESTORE itself.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

''' <summary>The SQL Server types results are sent as.</summary>
Public Enum ColumnKind
    Int
    BigInt
    Bit
    [Decimal]
    Float
    DateTime
    Text
    Binary
End Enum

Public Class ResultColumn
    Public Name As String
    Public Kind As ColumnKind
    Public Precision As Byte = 18
    Public Scale As Byte
End Class

''' <summary>What one statement gave: a result set, a row count, or an error that ends the batch.</summary>
Public Class StatementResult
    Public Columns As List(Of ResultColumn)
    Public Rows As New List(Of Object())
    Public RowCount As Long
    ''' <summary>The TDS command code: 0xC1 SELECT, 0xC3 INSERT, 0xC4 DELETE, 0xC5 UPDATE, 0 other.</summary>
    Public Command As Integer
    Public NewDatabase As String
    Public ErrorNumber As Integer
    Public ErrorMessage As String
End Class

''' <summary>A SQL Server error: number and message go back to the client as they would for real.</summary>
Public Class SqlServerException
    Inherits Exception
    Public ReadOnly Number As Integer

    Public Sub New(ByVal number As Integer, ByVal message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class

Public Class SqlSessionState
    Public Database As String = "master"
    Friend ReadOnly Connections As New Dictionary(Of String, KeyValuePair(Of Integer, SqliteConnection))(StringComparer.OrdinalIgnoreCase)
End Class

Public Class SqlEngine

    Private Class DatabaseFile
        Public Path As String
        Public Detached As Boolean
        Public Generation As Integer
    End Class

    ''' <summary>Every request runs alone, so SQLite never meets a competing writer.</summary>
    Public ReadOnly SyncRoot As New Object
    Private ReadOnly _dataDirectory As String
    Private ReadOnly _backupDirectory As String
    Private ReadOnly _schemaFile As String
    Private ReadOnly _databases As New Dictionary(Of String, DatabaseFile)(StringComparer.OrdinalIgnoreCase)
    Private Const DateFormat As String = "yyyy-MM-dd HH:mm:ss.fff"
    Private Const Options As RegexOptions = RegexOptions.IgnoreCase Or RegexOptions.Singleline
    Private Shared ReadOnly Name As String = "(\[[^\]]+\]|@\w+|[\w.]+)"
    Private Shared ReadOnly FileValue As String = "(N?'(?:[^']|'')*'|@\w+)"
    Private Shared ReadOnly CreateProcedure As String = "^\s*CREATE\s+PROC(?:EDURE)?\s+" & Name & "(.*?)\bAS\b\s*(.*)$"

    Public Sub New(ByVal dataDirectory As String, ByVal backupDirectory As String, ByVal schemaFile As String)
        _dataDirectory = dataDirectory
        _backupDirectory = backupDirectory
        _schemaFile = schemaFile
        Directory.CreateDirectory(dataDirectory)
        Directory.CreateDirectory(backupDirectory)
    End Sub

#Region " Databases "

    Private Function FileOf(ByVal database As String) As DatabaseFile
        Dim file As DatabaseFile = Nothing
        If Not _databases.TryGetValue(database, file) Then
            file = New DatabaseFile With {.Path = Path.Combine(_dataDirectory, database & ".mdf")}
            _databases(database) = file
        End If
        Return file
    End Function

    ''' <summary>Fails as SQL Server does when the database is detached.</summary>
    Public Sub CheckDatabase(ByVal database As String)
        If Not database.Equals("master", StringComparison.OrdinalIgnoreCase) AndAlso FileOf(database).Detached Then
            Throw New SqlServerException(911, "Database '" & database & "' does not exist. Make sure that the name is entered correctly.")
        End If
    End Sub

    ''' <summary>Opens the database's file, creating it from the schema script when it is missing.</summary>
    Private Function OpenDatabase(ByVal database As String) As SqliteConnection
        CheckDatabase(database)
        ' Master is a new in-memory SQLite database each time it is opened, so what is made in
        ' master lasts only while that connection lives and no other session sees it; SQL Server
        ' keeps one persistent master shared by all.
        Dim path As String = If(database.Equals("master", StringComparison.OrdinalIgnoreCase), ":memory:", FileOf(database).Path)
        Dim create As Boolean = path <> ":memory:" AndAlso Not File.Exists(path)
        Dim connection As New SqliteConnection("Data Source=" & path & ";Version=3")
        connection.Open()
        Run(connection, "PRAGMA foreign_keys = ON", Nothing)
        Run(connection, "CREATE TABLE IF NOT EXISTS __procedures (name TEXT PRIMARY KEY COLLATE NOCASE, body TEXT)", Nothing)
        If create Then
            Dim state As New SqlSessionState With {.Database = database}
            For Each batch As String In Regex.Split(File.ReadAllText(_schemaFile), "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                Dim failed As StatementResult = Execute(state, connection, batch, New Dictionary(Of String, Object)).Find(Function(r) r.ErrorMessage IsNot Nothing)
                If failed IsNot Nothing Then Throw New SqlServerException(failed.ErrorNumber, failed.ErrorMessage)
            Next
        End If
        Return connection
    End Function

    ''' <summary>The session's connection to its current database, opened again after a detach or attach.</summary>
    Private Function SessionConnection(ByVal state As SqlSessionState) As SqliteConnection
        Dim cached As KeyValuePair(Of Integer, SqliteConnection) = Nothing
        Dim generation As Integer = FileOf(state.Database).Generation
        If state.Connections.TryGetValue(state.Database, cached) Then
            If cached.Key = generation Then Return cached.Value
            cached.Value.Dispose()
        End If
        Dim connection As SqliteConnection = OpenDatabase(state.Database)
        state.Connections(state.Database) = New KeyValuePair(Of Integer, SqliteConnection)(generation, connection)
        Return connection
    End Function

    Public Sub CloseSession(ByVal state As SqlSessionState)
        For Each cached As KeyValuePair(Of Integer, SqliteConnection) In state.Connections.Values
            cached.Value.Dispose()
        Next
        state.Connections.Clear()
    End Sub

    ''' <summary>sp_detach_db: the database is closed so its file can be copied.</summary>
    Public Sub Detach(ByVal database As String)
        CheckDatabase(database)
        Dim file As DatabaseFile = FileOf(database)
        ' Only a flag is set, even while other sessions use the database; SQL Server's
        ' sp_detach_db refuses a database that has open connections.
        file.Detached = True
        file.Generation += 1
    End Sub

    ''' <summary>sp_attach_single_file_db: the database is opened again from the given file.</summary>
    Public Sub Attach(ByVal database As String, ByVal dataFile As String)
        If Not IO.File.Exists(dataFile) Then Throw New SqlServerException(5120, "Unable to open the physical file """ & dataFile & """.")
        ' A name that is already attached is just pointed at the new file; SQL Server refuses to
        ' attach under a name that already exists.
        Dim file As DatabaseFile = FileOf(database)
        file.Path = dataFile
        file.Detached = False
        file.Generation += 1
    End Sub

    Private Function BackupPath(ByVal file As String) As String
        If Path.GetDirectoryName(file) = "" Then Return Path.Combine(_backupDirectory, file)
        Return file
    End Function

    Private Sub Backup(ByVal database As String, ByVal file As String)
        Using connection As SqliteConnection = OpenDatabase(database)
            file = BackupPath(file)
            ' Each backup deletes the file and writes one fresh copy, and the WITH clause matched
            ' in ExecuteStatement is never read, so NOINIT and DESCRIPTION do nothing; SQL Server
            ' with NOINIT appends a backup set to the file.
            If IO.File.Exists(file) Then IO.File.Delete(file)
            Run(connection, "VACUUM INTO " & Quote(file), Nothing)
        End Using
    End Sub

    Private Sub Restore(ByVal database As String, ByVal file As String, ByVal fileNumber As Integer)
        file = BackupPath(file)
        If Not IO.File.Exists(file) Then Throw New SqlServerException(3201, "Cannot open backup device '" & file & "'. Operating system error 2(The system cannot find the file specified.).")
        ' A file holds only the one copy VACUUM INTO wrote, so set 1 is all there is; a SQL Server
        ' backup file can hold several sets for FILE = n to pick from.
        If fileNumber <> 1 Then Throw New SqlServerException(3013, "The backup set file number " & fileNumber & " is not in the backup file.")
        ' Rows are copied into the live database table by table instead of the database being
        ' replaced: tables absent from the backup keep their rows, the schema is not restored and
        ' other sessions stay connected, unlike SQL Server's RESTORE, which replaces the whole
        ' database and needs exclusive use of it.
        Using connection As SqliteConnection = OpenDatabase(database)
            Run(connection, "PRAGMA foreign_keys = OFF", Nothing)
            Run(connection, "ATTACH DATABASE " & Quote(file) & " AS backup", Nothing)
            Dim tables As New List(Of String)
            Using reader As SqliteDataReader = OpenReader(connection, "SELECT name FROM backup.sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite_%'", Nothing)
                While reader.Read()
                    tables.Add(reader.GetString(0))
                End While
            End Using
            Run(connection, "BEGIN", Nothing)
            For Each table As String In tables
                Run(connection, "DELETE FROM main.[" & table & "]", Nothing)
                Run(connection, "INSERT INTO main.[" & table & "] SELECT * FROM backup.[" & table & "]", Nothing)
            Next
            Run(connection, "COMMIT", Nothing)
            Run(connection, "DETACH DATABASE backup", Nothing)
        End Using
    End Sub

#End Region

#Region " Batches "

    ''' <summary>Runs a batch in the session's current database, statement by statement, stopping at the first error.</summary>
    Public Function Execute(ByVal state As SqlSessionState, ByVal sql As String, ByVal parameters As Dictionary(Of String, Object)) As List(Of StatementResult)
        Return Execute(state, Nothing, sql, parameters)
    End Function

    ''' <summary>Runs a stored procedure of the current database with the call's parameters.</summary>
    Public Function ExecuteProcedure(ByVal state As SqlSessionState, ByVal procedure As String, ByVal parameters As Dictionary(Of String, Object)) As List(Of StatementResult)
        Try
            Dim connection As SqliteConnection = SessionConnection(state)
            Dim body As String = Nothing
            Using reader As SqliteDataReader = OpenReader(connection, "SELECT body FROM __procedures WHERE name = @name", New Dictionary(Of String, Object) From {{"@name", Unqualified(procedure)}})
                If reader.Read() Then body = reader.GetString(0)
            End Using
            If body Is Nothing Then Throw New SqlServerException(2812, "Could not find stored procedure '" & procedure & "'.")
            Return Execute(state, connection, body, parameters)
        Catch ex As SqlServerException
            Return New List(Of StatementResult) From {New StatementResult With {.ErrorNumber = ex.Number, .ErrorMessage = ex.Message}}
        End Try
    End Function

    ''' <summary>With no connection given, each statement runs in the session's current database.</summary>
    Private Function Execute(ByVal state As SqlSessionState, ByVal connection As SqliteConnection, ByVal sql As String, ByVal parameters As Dictionary(Of String, Object)) As List(Of StatementResult)
        Dim results As New List(Of StatementResult)
        sql = StripComments(sql)
        Dim statements As List(Of String) = If(Regex.IsMatch(sql, CreateProcedure, Options), New List(Of String) From {sql}, SplitStatements(sql))
        For Each statement As String In statements
            Try
                results.Add(ExecuteStatement(state, connection, statement, parameters))
            Catch ex As SqlServerException
                results.Add(New StatementResult With {.ErrorNumber = ex.Number, .ErrorMessage = ex.Message})
                Exit For
            Catch ex As SqliteException
                ' Every SQLite error goes back as number 50000 with SQLite's wording, not the
                ' number and message SQL Server would give for the same failure.
                results.Add(New StatementResult With {.ErrorNumber = 50000, .ErrorMessage = ex.Message})
                Exit For
            End Try
        Next
        Return results
    End Function

    Private Function ExecuteStatement(ByVal state As SqlSessionState, ByVal connection As SqliteConnection, ByVal statement As String, ByVal parameters As Dictionary(Of String, Object)) As StatementResult
        Dim match As Match = Regex.Match(statement, CreateProcedure, Options)
        If match.Success Then
            connection = If(connection, SessionConnection(state))
            ' The parameter list in group 2 is dropped, so declared types and defaults are never
            ' applied, where SQL Server fills an omitted parameter from its default.
            Run(connection, "INSERT OR REPLACE INTO __procedures (name, body) VALUES (@name, @body)",
                New Dictionary(Of String, Object) From {{"@name", Unqualified(match.Groups(1).Value)}, {"@body", match.Groups(3).Value}})
            Return New StatementResult
        End If
        match = Regex.Match(statement, "^\s*USE\s+" & Name & "\s*$", Options)
        If match.Success Then
            Dim database As String = Value(match.Groups(1).Value, parameters)
            CheckDatabase(database)
            state.Database = database
            Return New StatementResult With {.NewDatabase = database}
        End If
        match = Regex.Match(statement, "^\s*BACKUP\s+DATABASE\s+" & Name & "\s+TO\s+DISK\s*=\s*" & FileValue & "(\s+WITH\s+.*)?$", Options)
        If match.Success Then
            Backup(Value(match.Groups(1).Value, parameters), Value(match.Groups(2).Value, parameters))
            Return New StatementResult
        End If
        ' Any RESTORE option but FILE, such as REPLACE or MOVE, leaves this unmatched, and the
        ' statement goes on to SQLite, which fails on it.
        match = Regex.Match(statement, "^\s*RESTORE\s+DATABASE\s+" & Name & "\s+FROM\s+DISK\s*=\s*" & FileValue & "(?:\s+WITH\s+FILE\s*=\s*(\d+|@\w+))?\s*$", Options)
        If match.Success Then
            Dim number As Integer = If(match.Groups(3).Success, CInt(Value(match.Groups(3).Value, parameters)), 1)
            Restore(Value(match.Groups(1).Value, parameters), Value(match.Groups(2).Value, parameters), number)
            Return New StatementResult
        End If
        ' SET statements are accepted and ignored, so options such as NOCOUNT change nothing here,
        ' though SQL Server applies them.
        If Regex.IsMatch(statement, "^\s*SET\s", Options) Then Return New StatementResult

        connection = If(connection, SessionConnection(state))
        Dim result As New StatementResult
        Dim verb As String = Regex.Match(statement, "^\s*(\w+)").Groups(1).Value.ToUpperInvariant()
        result.Command = If(verb = "SELECT", &HC1, If(verb = "INSERT", &HC3, If(verb = "DELETE", &HC4, If(verb = "UPDATE", &HC5, 0))))
        Using reader As SqliteDataReader = OpenReader(connection, Translate(statement), parameters)
            If reader.FieldCount > 0 Then
                ReadResult(reader, result)
            Else
                result.RowCount = Math.Max(reader.RecordsAffected, 0)
            End If
        End Using
        Return result
    End Function

    ''' <summary>Takes the rows with the SQL Server type of each column, from its declared type or else its values.</summary>
    Private Shared Sub ReadResult(ByVal reader As SqliteDataReader, ByVal result As StatementResult)
        Dim raw As New List(Of Object())
        Dim declared(reader.FieldCount - 1) As String
        For i As Integer = 0 To reader.FieldCount - 1
            declared(i) = reader.GetDataTypeName(i)
        Next
        While reader.Read()
            Dim row(reader.FieldCount - 1) As Object
            For i As Integer = 0 To reader.FieldCount - 1
                row(i) = reader.GetValue(i)
            Next
            raw.Add(row)
        End While
        result.Columns = New List(Of ResultColumn)
        For i As Integer = 0 To reader.FieldCount - 1
            Dim column As ResultColumn = ColumnOf(reader.GetName(i), declared(i), raw.Select(Function(r) r(i)).FirstOrDefault(Function(v) Not IsDBNull(v)))
            result.Columns.Add(column)
        Next
        For Each row As Object() In raw
            For i As Integer = 0 To row.Length - 1
                row(i) = Convert(row(i), result.Columns(i).Kind)
            Next
            result.Rows.Add(row)
        Next
        result.RowCount = result.Rows.Count
    End Sub

    Private Shared Function ColumnOf(ByVal name As String, ByVal declared As String, ByVal sample As Object) As ResultColumn
        Dim column As New ResultColumn With {.Name = name}
        Dim type As String = If(declared, "").ToUpperInvariant()
        If type = "" OrElse type = "INTEGER" OrElse type = "REAL" OrElse type = "TEXT" OrElse type = "BLOB" Then
            ' An expression: its values tell its type.
            If TypeOf sample Is Long OrElse TypeOf sample Is Integer Then
                type = If(CLng(sample) > Integer.MaxValue OrElse CLng(sample) < Integer.MinValue, "BIGINT", "INT")
            ElseIf TypeOf sample Is Double Then
                type = "FLOAT"
            ElseIf TypeOf sample Is Byte() Then
                type = "IMAGE"
            End If
        End If
        Dim size As Match = Regex.Match(type, "\((\d+)\s*(?:,\s*(\d+))?\)")
        If type.Contains("BIGINT") Then
            column.Kind = ColumnKind.BigInt
        ElseIf type.Contains("INT") Then
            column.Kind = ColumnKind.Int
        ElseIf type.Contains("BIT") OrElse type.Contains("BOOL") Then
            column.Kind = ColumnKind.Bit
        ElseIf type.Contains("DEC") OrElse type.Contains("NUMERIC") Then
            column.Kind = ColumnKind.Decimal
            If size.Success Then column.Precision = CByte(size.Groups(1).Value)
            If size.Groups(2).Success Then column.Scale = CByte(size.Groups(2).Value)
        ElseIf type.Contains("FLOAT") OrElse type.Contains("REAL") OrElse type.Contains("DOUBLE") Then
            column.Kind = ColumnKind.Float
        ElseIf type.Contains("DATE") OrElse type.Contains("TIME") Then
            column.Kind = ColumnKind.DateTime
        ElseIf type.Contains("IMAGE") OrElse type.Contains("BINARY") OrElse type.Contains("BLOB") Then
            column.Kind = ColumnKind.Binary
        Else
            column.Kind = ColumnKind.Text
        End If
        Return column
    End Function

    Private Shared Function Convert(ByVal value As Object, ByVal kind As ColumnKind) As Object
        If value Is Nothing OrElse IsDBNull(value) Then Return DBNull.Value
        Dim invariant As CultureInfo = CultureInfo.InvariantCulture
        Select Case kind
            Case ColumnKind.Int : Return System.Convert.ToInt32(value, invariant)
            Case ColumnKind.BigInt : Return System.Convert.ToInt64(value, invariant)
            Case ColumnKind.Bit : Return If(TypeOf value Is Boolean, value, System.Convert.ToInt64(value, invariant) <> 0)
            Case ColumnKind.Decimal : Return System.Convert.ToDecimal(value, invariant)
            Case ColumnKind.Float : Return System.Convert.ToDouble(value, invariant)
            Case ColumnKind.DateTime : Return If(TypeOf value Is Date, value, Date.Parse(CStr(value), invariant))
            Case ColumnKind.Binary : Return If(TypeOf value Is Byte(), value, Encoding.UTF8.GetBytes(CStr(value)))
            Case Else
                If TypeOf value Is Date Then Return CDate(value).ToString(DateFormat, invariant)
                Return If(TypeOf value Is Byte(), Encoding.UTF8.GetString(CType(value, Byte())), System.Convert.ToString(value, invariant))
        End Select
    End Function

#End Region

#Region " SQL text "

    ''' <summary>What SQLite can't read: the dbo schema, IDENTITY keys and SCOPE_IDENTITY().</summary>
    Private Shared Function Translate(ByVal sql As String) As String
        ' Only these three rewrites are made; other T-SQL that SQLite lacks, such as TOP or
        ' GETDATE(), reaches SQLite unchanged and fails there.
        sql = Regex.Replace(sql, "\[dbo\]\.|\bdbo\.", "", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\bint\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)\s+NOT\s+NULL\s+PRIMARY\s+KEY", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
        Return Regex.Replace(sql, "\bSCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", RegexOptions.IgnoreCase)
    End Function

    Private Shared Function StripComments(ByVal sql As String) As String
        Return Regex.Replace(sql, "('(?:[^']|'')*')|--[^\n]*", "$1")
    End Function

    ''' <summary>Splits on semicolons outside quotes and brackets.</summary>
    Private Shared Function SplitStatements(ByVal sql As String) As List(Of String)
        Dim statements As New List(Of String)
        Dim current As New StringBuilder
        Dim closing As Char = Nothing
        For Each c As Char In sql
            If closing <> Nothing Then
                If c = closing Then closing = Nothing
            ElseIf c = "'"c OrElse c = """"c Then
                closing = c
            ElseIf c = "["c Then
                closing = "]"c
            ElseIf c = ";"c Then
                statements.Add(current.ToString())
                current.Clear()
                Continue For
            End If
            current.Append(c)
        Next
        statements.Add(current.ToString())
        statements.RemoveAll(Function(s) s.Trim() = "")
        Return statements
    End Function

    Friend Shared Function Unqualified(ByVal name As String) As String
        Return Regex.Replace(name, "^.*\.", "").Trim("["c, "]"c)
    End Function

    ''' <summary>A name, [name], N'text' or @parameter in a statement the server runs itself.</summary>
    Private Shared Function Value(ByVal token As String, ByVal parameters As Dictionary(Of String, Object)) As String
        If token.StartsWith("@") Then
            Dim found As Object = Nothing
            If Not parameters.TryGetValue(token, found) Then Throw New SqlServerException(137, "Must declare the scalar variable """ & token & """.")
            Return System.Convert.ToString(found, CultureInfo.InvariantCulture)
        End If
        If token.EndsWith("'") Then Return token.Substring(token.IndexOf("'"c) + 1, token.Length - token.IndexOf("'"c) - 2).Replace("''", "'")
        Return Unqualified(token)
    End Function

    Private Shared Function Quote(ByVal text As String) As String
        Return "'" & text.Replace("'", "''") & "'"
    End Function

#End Region

#Region " SQLite "

    Private Shared Function Command(ByVal connection As SqliteConnection, ByVal sql As String, ByVal parameters As Dictionary(Of String, Object)) As SqliteCommand
        Dim result As New SqliteCommand(sql, connection)
        If parameters IsNot Nothing Then
            For Each parameter As KeyValuePair(Of String, Object) In parameters
                If sql.IndexOf(parameter.Key, StringComparison.OrdinalIgnoreCase) >= 0 Then
                    result.Parameters.Add(New SqliteParameter(parameter.Key, ToSqlite(parameter.Value)))
                End If
            Next
        End If
        Return result
    End Function

    ''' <summary>Values as SQLite keeps them: bit as 0 or 1, datetime as text, decimal as a number.</summary>
    Private Shared Function ToSqlite(ByVal value As Object) As Object
        If value Is Nothing OrElse IsDBNull(value) Then Return DBNull.Value
        If TypeOf value Is Boolean Then Return If(CBool(value), 1L, 0L)
        If TypeOf value Is Date Then Return CDate(value).ToString(DateFormat, CultureInfo.InvariantCulture)
        If TypeOf value Is Decimal OrElse TypeOf value Is Single Then Return System.Convert.ToDouble(value)
        If TypeOf value Is Integer OrElse TypeOf value Is Short OrElse TypeOf value Is Byte Then Return System.Convert.ToInt64(value)
        Return value
    End Function

    Private Shared Sub Run(ByVal connection As SqliteConnection, ByVal sql As String, ByVal parameters As Dictionary(Of String, Object))
        Using statement As SqliteCommand = Command(connection, sql, parameters)
            statement.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function OpenReader(ByVal connection As SqliteConnection, ByVal sql As String, ByVal parameters As Dictionary(Of String, Object)) As SqliteDataReader
        Return Command(connection, sql, parameters).ExecuteReader()
    End Function

#End Region

End Class
