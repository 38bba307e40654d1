' Part of the SQL Server stand-in: runs T-SQL statements in SQLite, rewriting only what the
' schema and SmartEstate's SQL need ([dbo]. prefixes, SCOPE_IDENTITY(), IDENTITY and timestamp
' columns).

''' <summary>A column of a result set: its name and its SQL Server type.</summary>
Public Class ResultColumn
    Public Name As String
    Public SqlType As String
    Public Size As Integer
End Class

''' <summary>What one statement gave: its kind (the TDS CurCmd), rows and count.</summary>
Public Class StatementResult
    Public Const CommandSelect As Integer = &HC1
    Public Const CommandInsert As Integer = &HC3
    Public Const CommandDelete As Integer = &HC4
    Public Const CommandUpdate As Integer = &HC5

    Public Command As Integer
    Public Columns As List(Of ResultColumn)
    Public Rows As New List(Of Object())
    Public Count As Integer
End Class

Public Class SqliteEngine
    Private ReadOnly _connection As SqliteConnection
    Private ReadOnly _lock As New Object

    Public Sub New(ByVal databaseFile As String, ByVal schemaFile As String)
        Dim isNew As Boolean = Not File.Exists(databaseFile)
        _connection = New SqliteConnection("Data Source=" & databaseFile)
        _connection.Open()
        ' SQL Server enforces foreign keys; SQLite does so only when asked.
        Using pragma As SqliteCommand = _connection.CreateCommand()
            pragma.CommandText = "PRAGMA foreign_keys = ON"
            pragma.ExecuteNonQuery()
        End Using
        If isNew AndAlso schemaFile IsNot Nothing Then
            For Each batch As String In Regex.Split(File.ReadAllText(schemaFile), "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                Execute(batch, New Dictionary(Of String, Object), New List(Of StatementResult))
            Next
        End If
    End Sub

    ''' <summary>Runs each statement of a batch, adding what each gives to results; a failing
    ''' statement throws, after the results of those before it.</summary>
    Public Sub Execute(ByVal sql As String, ByVal parameters As Dictionary(Of String, Object), ByVal results As List(Of StatementResult))
        SyncLock _lock
            For Each statement As String In SplitStatements(sql)
                Dim text As String = Translate(statement)
                Dim verb As String = Regex.Match(text, "^[\s(]*(\w+)").Groups(1).Value.ToUpperInvariant()
                Dim result As New StatementResult
                If verb = "SET" Then
                    ' Session options (SET NOCOUNT, SET FMTONLY ...) have no SQLite counterpart.
                    results.Add(result)
                    Continue For
                End If
                Using command As SqliteCommand = _connection.CreateCommand()
                    command.CommandText = text
                    For Each name As String In parameters.Keys
                        If text.IndexOf(name, StringComparison.OrdinalIgnoreCase) >= 0 Then
                            command.Parameters.Add(New SqliteParameter(name, parameters(name)))
                        End If
                    Next
                    Select Case verb
                        Case "SELECT"
                            result.Command = StatementResult.CommandSelect
                            ReadRows(command, result)
                        Case "INSERT", "UPDATE", "DELETE"
                            result.Command = If(verb = "INSERT", StatementResult.CommandInsert, If(verb = "UPDATE", StatementResult.CommandUpdate, StatementResult.CommandDelete))
                            result.Count = command.ExecuteNonQuery()
                        Case Else
                            command.ExecuteNonQuery()
                            If verb = "CREATE" Then AddRowVersionTriggers(text)
                    End Select
                End Using
                results.Add(result)
            Next
        End SyncLock
    End Sub

    Private Shared Sub ReadRows(ByVal command As SqliteCommand, ByVal result As StatementResult)
        Using reader As SqliteDataReader = command.ExecuteReader()
            result.Columns = New List(Of ResultColumn)
            For i As Integer = 0 To reader.FieldCount - 1
                Dim declared As Match = Regex.Match(If(reader.GetDataTypeName(i), ""), "^\s*(\w*)\s*(?:\(\s*(\d+))?")
                Dim column As New ResultColumn With {.Name = reader.GetName(i), .SqlType = declared.Groups(1).Value.ToLowerInvariant()}
                column.Size = If(declared.Groups(2).Success, CInt(declared.Groups(2).Value), 8000)
                If column.SqlType = "" Then column.SqlType = TypeOfValue(reader.GetFieldType(i))
                result.Columns.Add(column)
            Next
            While reader.Read()
                Dim values(reader.FieldCount - 1) As Object
                reader.GetValues(values)
                result.Rows.Add(values)
            End While
            result.Count = result.Rows.Count
        End Using
    End Sub

    ' The SQL Server type that stands for an expression column, from its .NET type.
    Private Shared Function TypeOfValue(ByVal type As Type) As String
        If type Is GetType(Long) OrElse type Is GetType(Integer) Then Return "bigint"
        If type Is GetType(Double) Then Return "float"
        If type Is GetType(Byte()) Then Return "image"
        If type Is GetType(DateTime) Then Return "datetime"
        Return "nvarchar"
    End Function

    Private Shared Function Translate(ByVal statement As String) As String
        Dim text As String = Regex.Replace(statement, "^(\s*--[^\n]*\n)+", "")
        text = Regex.Replace(text, "(\[dbo\]|\bdbo)\.", "", RegexOptions.IgnoreCase)
        text = Regex.Replace(text, "\bSCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", RegexOptions.IgnoreCase)
        If Regex.IsMatch(text, "^\s*CREATE\s+TABLE\b", RegexOptions.IgnoreCase) Then
            ' An IDENTITY primary key becomes SQLite's rowid; a timestamp (rowversion) column is kept
            ' under its other name, which SQLite leaves as a blob, new on insert and renewed by a trigger.
            text = Regex.Replace(text, "\bint\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)([^,]*?PRIMARY\s+KEY)", "INTEGER$1 AUTOINCREMENT", RegexOptions.IgnoreCase)
            text = Regex.Replace(text, "\btimestamp\b(\s+(NOT\s+)?NULL)?", "rowversion NOT NULL DEFAULT (randomblob(8))", RegexOptions.IgnoreCase)
        End If
        Return text
    End Function

    ' Gives each rowversion column a new value on every update, as SQL Server does, so
    ' that an update or delete that names the value it read misses a row changed since.
    Private Sub AddRowVersionTriggers(ByVal createStatement As String)
        Dim table As Match = Regex.Match(createStatement, "^\s*CREATE\s+TABLE\s+\[?(\w+)\]?", RegexOptions.IgnoreCase)
        If Not table.Success Then Return
        Dim name As String = table.Groups(1).Value
        Dim versioned As New List(Of String)
        Using info As SqliteCommand = _connection.CreateCommand()
            info.CommandText = "PRAGMA table_info([" & name & "])"
            Using reader As SqliteDataReader = info.ExecuteReader()
                While reader.Read()
                    If String.Equals(CStr(reader("type")), "rowversion", StringComparison.OrdinalIgnoreCase) Then versioned.Add(CStr(reader("name")))
                End While
            End Using
        End Using
        For Each column As String In versioned
            Using trigger As SqliteCommand = _connection.CreateCommand()
                trigger.CommandText = String.Format("CREATE TRIGGER [{0}_{1}_update] AFTER UPDATE ON [{0}] BEGIN UPDATE [{0}] SET [{1}] = randomblob(8) WHERE rowid = NEW.rowid; END", name, column)
                trigger.ExecuteNonQuery()
            End Using
        Next
    End Sub

    ' Splits a batch at the semicolons that stand outside strings and bracketed names.
    Private Shared Function SplitStatements(ByVal sql As String) As List(Of String)
        Dim statements As New List(Of String)
        Dim current As New StringBuilder
        Dim closing As Char = Nothing
        For Each c As Char In sql
            If closing <> Nothing Then
                If c = closing Then closing = Nothing
            ElseIf c = "'"c Then
                closing = "'"c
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
        statements.RemoveAll(Function(s) s.Trim().Length = 0)
        Return statements
    End Function

End Class
