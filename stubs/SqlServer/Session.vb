' Stand-in for Microsoft SQL Server: one client's session, from PRELOGIN to its last request.

''' <summary>
''' Logs a client in against the sql_login table, then answers SQL batches and RPCs (sp_executesql
''' and stored procedures) by running their statements on SQLite.
''' </summary>
Public Class Session
    Private Const DoneMore As Integer = 1, DoneError As Integer = 2, DoneCount As Integer = &H10

    Private ReadOnly Packets As PacketStream
    Private Db As SqliteConnection
    Private LoginName As String = ""
    Public CanCreateProcedure As Boolean

    Public Sub New(stream As Stream)
        If stream IsNot Nothing Then Packets = New PacketStream(stream)
    End Sub

    Public Sub OpenDatabase()
        Db = New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = DatabaseFile, .DefaultTimeout = 30}.ConnectionString)
        Db.Open()
    End Sub

    Public Sub CloseDatabase()
        Db.Close()
        SqliteConnection.ClearAllPools()
    End Sub

    ''' <summary>Runs one statement of the stand-in's own.</summary>
    Public Sub Execute(sql As String)
        Using cmd = Db.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub Run()
        Dim type As Integer
        Try
            Do
                Dim message = Packets.Read(type)
                If message Is Nothing Then Exit Do
                Dim answer As New TokenWriter
                Select Case type
                    Case &H12 : PreLogin(answer)
                    Case &H10 : If Not Login(message, answer) Then Packets.Send(answer) : Exit Do
                    Case &H1 : RunBatch(Encoding.Unicode.GetString(message.Skip(SkipHeaders(message)).ToArray), answer)
                    Case &H3 : RunRpc(message, answer)
                    Case &H6 : answer.Done(&HFD, &H20, 0, 0)
                    Case Else
                        answer.Error(50000, 16, "The SQL Server stand-in does not serve request type " & type)
                        answer.Done(&HFD, DoneError, 0, 0)
                End Select
                Packets.Send(answer)
            Loop
        Finally
            If Db IsNot Nothing Then Db.Close()
        End Try
    End Sub

    ''' <summary>The offset of a request's text after its ALL_HEADERS.</summary>
    Private Shared Function SkipHeaders(message As Byte()) As Integer
        Return BitConverter.ToInt32(message, 0)
    End Function

    ''' <summary>Answers PRELOGIN: version 15.0, and encryption not supported, so no TLS follows.</summary>
    Private Sub PreLogin(answer As TokenWriter)
        Dim options As Integer()() = {New Integer() {0, 6}, New Integer() {1, 1}, New Integer() {2, 1}, New Integer() {4, 1}}
        Dim offset = options.Length * 5 + 1
        For Each opt In options
            answer.U8(opt(0)) : answer.U8(offset >> 8) : answer.U8(offset) : answer.U8(0) : answer.U8(opt(1))
            offset += opt(1)
        Next
        answer.U8(&HFF)
        answer.Bytes({15, 0, 0, 0, 0, 0})
        answer.Bytes({2, 0, 0})
    End Sub

    ''' <summary>
    ''' Checks LOGIN7's login name and password against sql_login and its database against the
    ''' stand-in's; answers LOGINACK and the environment, or error 18456 or 4060.
    ''' </summary>
    Private Function Login(message As Byte(), answer As TokenWriter) As Boolean
        Dim field = Function(position As Integer) As Byte()
                        Dim offset = BitConverter.ToUInt16(message, position)
                        Return message.Skip(offset).Take(BitConverter.ToUInt16(message, position + 2) * 2).ToArray
                    End Function
        LoginName = Encoding.Unicode.GetString(field(40))
        Dim password = Encoding.Unicode.GetString(field(44).Select(Function(b) CByte((((b Xor &HA5) << 4) Or ((b Xor &HA5) >> 4)) And &HFF)).ToArray)
        Dim database = Encoding.Unicode.GetString(field(68))

        OpenDatabase()
        Dim known = False
        Using cmd = Db.CreateCommand()
            cmd.CommandText = "SELECT can_create_proc FROM sql_login WHERE login_name = @name AND password = @password"
            cmd.Parameters.AddWithValue("@name", LoginName)
            cmd.Parameters.AddWithValue("@password", password)
            Dim permission = cmd.ExecuteScalar()
            known = permission IsNot Nothing
            CanCreateProcedure = known AndAlso Convert.ToInt64(permission) = 1
        End Using
        If Not known Then
            answer.Error(18456, 14, "Login failed for user '" & LoginName & "'.")
        ElseIf database.Length > 0 AndAlso Not database.Equals(DatabaseName, StringComparison.OrdinalIgnoreCase) Then
            known = False
            answer.Error(4060, 11, "Cannot open database """ & database & """ requested by the login. The login failed.")
        End If
        If Not known Then
            answer.Done(&HFD, DoneError, 0, 0)
            Return False
        End If

        answer.EnvChange(1, DatabaseName, "master")
        answer.Token(&HE3, Sub(w)
                               w.U8(7) : w.U8(5) : w.Bytes(TokenWriter.Collation) : w.U8(0)
                           End Sub)
        answer.Token(&HAD, Sub(w)
                               w.U8(1) : w.Bytes({&H74, 0, 0, 4}) : w.BVarchar("Microsoft SQL Server") : w.Bytes({15, 0, 0, 0})
                           End Sub)
        answer.EnvChange(4, PacketStream.PacketSize.ToString, PacketStream.PacketSize.ToString)
        answer.Done(&HFD, 0, 0, 0)
        Return True
    End Function

    ''' <summary>
    ''' Runs a batch: CREATE PROCEDURE, DROP PROCEDURE, or statements split on semicolons.
    ''' Returns the error text, or Nothing when every statement ran.
    ''' </summary>
    Public Function RunBatch(batch As String, answer As TokenWriter, Optional variables As Dictionary(Of String, Object) = Nothing) As String
        Dim errorText As String = Nothing
        batch = Regex.Replace(batch, "^(\s*--[^\n]*\n)+", "")
        Try
            If Not ProcedureDefinition(batch) Then
                ' Statements are split only on semicolons, so two statements separated by nothing
                ' but a line break reach SQLite as one command; SQL Server accepts them without a
                ' separator.
                Dim statements = SplitTopLevel(batch, ";"c).Where(Function(s) s.Trim.Length > 0).ToList
                For i = 0 To statements.Count - 1
                    RunStatement(statements(i), If(variables, New Dictionary(Of String, Object)), answer, If(variables Is Nothing, &HFD, &HFF), i < statements.Count - 1 OrElse variables IsNot Nothing)
                Next
                If statements.Count = 0 AndAlso variables Is Nothing Then answer.Done(&HFD, 0, 0, 0)
                Return Nothing
            End If
            answer.Done(If(variables Is Nothing, &HFD, &HFF), 0, 0, 0)
        Catch ex As SqlError
            errorText = ex.Message
            answer.Error(ex.Number, 16, ex.Message)
        Catch ex As SqliteException
            errorText = ex.Message
            ' Every SQLite failure goes back as error 50000 with SQLite's own message, where SQL
            ' Server would send its own error number for the fault.
            answer.Error(50000, 16, ex.Message)
        End Try
        If errorText IsNot Nothing AndAlso variables Is Nothing Then answer.Done(&HFD, DoneError, 0, 0)
        Return errorText
    End Function

    ''' <summary>
    ''' Stores a CREATE PROCEDURE or removes a DROP PROCEDURE [IF EXISTS]; False when the batch is
    ''' neither. Both need a login that may create procedures (error 262).
    ''' </summary>
    Private Function ProcedureDefinition(batch As String) As Boolean
        Dim create = Regex.Match(batch, "^\s*CREATE\s+PROC(?:EDURE)?\s+(?:dbo\.)?(\w+)(.*?)\bAS\b(.*)$", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
        Dim drop = Regex.Match(batch, "^\s*DROP\s+PROC(?:EDURE)?\s+(IF\s+EXISTS\s+)?(?:dbo\.)?(\w+)\s*;?\s*$", RegexOptions.IgnoreCase)
        If Not create.Success AndAlso Not drop.Success Then Return False
        ' DROP also needs the create permission here and fails with error 262; in SQL Server,
        ' dropping a procedure depends on permission on the procedure or its schema.
        If Not CanCreateProcedure Then Throw New SqlError(262, "CREATE PROCEDURE permission denied in database '" & DatabaseName & "'.")
        Using cmd = Db.CreateCommand()
            If create.Success Then
                cmd.CommandText = "INSERT INTO sql_procedure (name, params, body) VALUES (lower(@name), @params, @body)"
                cmd.Parameters.AddWithValue("@params", create.Groups(2).Value.Trim.TrimStart("("c).TrimEnd(")"c))
                ' The body is stored as text without being checked, so a syntax error in it shows
                ' only when the procedure runs; SQL Server rejects such a body at CREATE.
                cmd.Parameters.AddWithValue("@body", create.Groups(3).Value)
            Else
                cmd.CommandText = "DELETE FROM sql_procedure WHERE name = lower(@name)"
            End If
            cmd.Parameters.AddWithValue("@name", If(create.Success, create.Groups(1), drop.Groups(2)).Value)
            Try
                If cmd.ExecuteNonQuery() = 0 AndAlso drop.Success AndAlso Not drop.Groups(1).Success Then
                    Throw New SqlError(3701, "Cannot drop the procedure '" & drop.Groups(2).Value & "', because it does not exist.")
                End If
            Catch ex As SqliteException When create.Success
                Throw New SqlError(2714, "There is already an object named '" & create.Groups(1).Value & "' in the database.")
            End Try
        End Using
        Return True
    End Function

    ''' <summary>
    ''' Runs one statement on SQLite with the variables bound, and sends its rows and DONE (or
    ''' DONEINPROC). In a procedure, SELECT @v = expr, … FROM … sets the variables from the first row.
    ''' </summary>
    Private Sub RunStatement(statement As String, variables As Dictionary(Of String, Object), answer As TokenWriter, doneToken As Integer, more As Boolean)
        ' SET NOCOUNT is skipped whatever its setting, so DONE tokens keep their row counts; in
        ' SQL Server, SET NOCOUNT ON clears that count flag.
        If Regex.IsMatch(statement, "^\s*SET\s+NOCOUNT\b", RegexOptions.IgnoreCase) Then Return
        Dim assignment = Regex.Match(statement, "^\s*SELECT\s+(@\w+\s*=.*)$", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
        Dim assigned As New List(Of String)
        If assignment.Success Then
            Dim rest = assignment.Groups(1).Value
            Dim from = TopLevelKeyword(rest, "FROM")
            Dim items = SplitTopLevel(If(from < 0, rest, rest.Substring(0, from)), ","c)
            Dim columns As New List(Of String)
            For Each item In items
                Dim parts = Regex.Match(item, "^\s*(@\w+)\s*=(.*)$", RegexOptions.Singleline)
                assigned.Add(parts.Groups(1).Value)
                columns.Add(parts.Groups(2).Value & " AS [" & parts.Groups(1).Value.Substring(1) & "]")
            Next
            statement = "SELECT " & String.Join(", ", columns) & If(from < 0, "", " " & rest.Substring(from))
        End If

        Using cmd = Db.CreateCommand()
            cmd.CommandText = Translate(statement)
            For Each name In Regex.Matches(cmd.CommandText, "@\w+").Select(Function(m) m.Value).Distinct
                Dim key = variables.Keys.FirstOrDefault(Function(k) k.Equals(name, StringComparison.OrdinalIgnoreCase))
                If key IsNot Nothing Then
                    cmd.Parameters.AddWithValue(name, variables(key))
                ElseIf name = "@__login" Then
                    cmd.Parameters.AddWithValue(name, LoginName)
                ElseIf name = "@__db" Then
                    cmd.Parameters.AddWithValue(name, DatabaseName)
                End If
            Next
            Using reader = cmd.ExecuteReader()
                If assignment.Success Then
                    Dim found = reader.Read()
                    For i = 0 To assigned.Count - 1
                        ' With no row, every assigned variable becomes NULL, and with several rows
                        ' the first row wins. SQL Server leaves the variables unchanged when no
                        ' row comes, and assigns from the last row when several do.
                        variables(assigned(i)) = If(found, reader.GetValue(i), DBNull.Value)
                    Next
                    answer.Done(doneToken, If(more, DoneMore, 0) Or DoneCount, &HC1, If(found, 1, 0))
                ElseIf reader.FieldCount > 0 Then
                    Dim rows = SendRows(reader, answer)
                    answer.Done(doneToken, If(more, DoneMore, 0) Or DoneCount, &HC1, rows)
                Else
                    Dim verb = Regex.Match(statement, "^\s*(\w+)").Groups(1).Value.ToUpperInvariant
                    Dim command = If(verb = "INSERT", &HC3, If(verb = "DELETE", &HC4, If(verb = "UPDATE", &HC5, &HC6)))
                    answer.Done(doneToken, If(more, DoneMore, 0) Or DoneCount, command, Math.Max(reader.RecordsAffected, 0))
                End If
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Sends COLMETADATA and ROW tokens, each column's kind taken from its SQLite type; returns the
    ''' number of rows.
    ''' </summary>
    Private Function SendRows(reader As SqliteDataReader, answer As TokenWriter) As Integer
        Dim rows As New List(Of Object())
        Dim kinds(reader.FieldCount - 1) As String
        While reader.Read()
            Dim values(reader.FieldCount - 1) As Object
            reader.GetValues(values)
            For i = 0 To values.Length - 1
                If kinds(i) Is Nothing AndAlso Not TypeOf values(i) Is DBNull Then kinds(i) = TokenWriter.KindOf(reader.GetDataTypeName(i))
            Next
            rows.Add(values)
        End While
        answer.U8(&H81) : answer.U16(reader.FieldCount)
        For i = 0 To reader.FieldCount - 1
            If kinds(i) Is Nothing Then kinds(i) = "nvarchar"
            answer.U32(0) : answer.U16(&H5) : answer.TypeInfo(kinds(i)) : answer.BVarchar(reader.GetName(i))
        Next
        For Each values In rows
            answer.U8(&HD1)
            For i = 0 To values.Length - 1
                answer.Value(kinds(i), values(i))
            Next
        Next
        Return rows.Count
    End Function

    ''' <summary>
    ''' Answers an RPC: sp_executesql (procedure id 10, or by name) runs its statement with the
    ''' parameters; any other name runs that stored procedure's body and returns its OUTPUT values.
    ''' </summary>
    Private Sub RunRpc(message As Byte(), answer As TokenWriter)
        Dim reader As New TokenReader(message, SkipHeaders(message))
        Dim nameLength = reader.U16()
        Dim name = If(nameLength = &HFFFF, "#" & reader.U16(), reader.UcsString(nameLength))
        reader.U16()
        Dim names As New List(Of String), outputs As New List(Of Boolean)
        Dim variables As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Dim values As New List(Of Object)
        While Not reader.AtEnd
            Dim paramName = reader.UcsString(reader.U8())
            outputs.Add((reader.U8() And 1) = 1)
            Dim value = reader.TypedValue()
            names.Add(paramName)
            values.Add(value)
            If paramName.Length > 0 Then variables(paramName) = value
        End While

        If name = "#10" OrElse name.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            ' Only the first parameter, the statement, is used. The declaration list is not
            ' checked and no OUTPUT values come back, whereas SQL Server validates the
            ' declarations and returns sp_executesql's output parameters.
            Dim failed = RunBatch(values(0).ToString, answer, variables) IsNot Nothing
            answer.U8(&H79) : answer.U32(0)
            answer.Done(&HFE, If(failed, DoneError, 0), &HE0, 0)
            Return
        End If

        Dim declared As New List(Of String())
        Dim body As String = Nothing
        Using cmd = Db.CreateCommand()
            cmd.CommandText = "SELECT params, body FROM sql_procedure WHERE name = lower(@name)"
            cmd.Parameters.AddWithValue("@name", Regex.Replace(name, "^(dbo\.)", "", RegexOptions.IgnoreCase))
            Using rows = cmd.ExecuteReader()
                If rows.Read() Then
                    body = rows.GetString(1)
                    For Each item In SplitTopLevel(rows.GetString(0), ","c).Where(Function(s) s.Trim.Length > 0)
                        Dim parts = Regex.Match(item, "^\s*(@\w+)\s+(\w+)", RegexOptions.IgnoreCase)
                        declared.Add({parts.Groups(1).Value, parts.Groups(2).Value})
                        ' A declared parameter that the caller leaves out starts as NULL, and any
                        ' default in the declaration is ignored; SQL Server applies the default,
                        ' or fails with error 201 when there is none.
                        If Not variables.ContainsKey(parts.Groups(1).Value) Then variables(parts.Groups(1).Value) = DBNull.Value
                    Next
                End If
            End Using
        End Using
        If body Is Nothing Then
            answer.Error(2812, 16, "Could not find stored procedure '" & name & "'.", name)
            answer.Done(&HFE, DoneError, &HE0, 0)
            Return
        End If

        Dim errorText = RunBatch(body, answer, variables)
        answer.U8(&H79) : answer.U32(If(errorText Is Nothing, 0, -6))
        For i = 0 To names.Count - 1
            If Not outputs(i) Then Continue For
            Dim paramName = names(i)
            Dim declaration = declared.FirstOrDefault(Function(d) d(0).Equals(paramName, StringComparison.OrdinalIgnoreCase))
            Dim kind = TokenWriter.KindOf(If(declaration Is Nothing, "nvarchar", declaration(1)))
            answer.U8(&HAC) : answer.U16(i) : answer.BVarchar(names(i)) : answer.U8(1) : answer.U32(0) : answer.U16(&H1)
            answer.TypeInfo(kind) : answer.Value(kind, variables(names(i)))
        Next
        answer.Done(&HFE, If(errorText Is Nothing, 0, DoneError), &HE0, 0)
    End Sub

    ''' <summary>
    ''' Maps the T-SQL of the program's statements to SQLite: the dbo. prefix, ISNULL,
    ''' SCOPE_IDENTITY(), DB_NAME(), HAS_PERMS_BY_NAME for CREATE PROCEDURE, and
    ''' UPDATE alias SET … FROM table alias JOIN ….
    ''' </summary>
    Public Shared Function Translate(sql As String) As String
        Const Options = RegexOptions.IgnoreCase Or RegexOptions.Singleline
        sql = Regex.Replace(sql, "\bdbo\.", "", Options)
        sql = Regex.Replace(sql, "HAS_PERMS_BY_NAME\s*\(\s*DB_NAME\(\)\s*,\s*'DATABASE'\s*,\s*'CREATE PROCEDURE'\s*\)", "(SELECT CAST(can_create_proc AS int) FROM sql_login WHERE login_name = @__login)", Options)
        sql = Regex.Replace(sql, "\bDB_NAME\(\)", "@__db", Options)
        sql = Regex.Replace(sql, "\bISNULL\s*\(", "IFNULL(", Options)
        sql = Regex.Replace(sql, "\bSCOPE_IDENTITY\(\)", "last_insert_rowid()", Options)
        Return Regex.Replace(sql, "^\s*UPDATE\s+(\w+)\s+SET\s+(.*?)\s+FROM\s+(\w+)\s+\1\b(.*)$", "UPDATE $3 AS $1 SET $2 FROM (SELECT 1)$4", Options)
    End Function

    ''' <summary>Splits on a separator outside quotes, brackets and parentheses.</summary>
    Public Shared Function SplitTopLevel(text As String, separator As Char) As List(Of String)
        Dim parts As New List(Of String)
        Dim start = 0
        For Each position In TopLevelPositions(text)
            If text(position) = separator Then
                parts.Add(text.Substring(start, position - start))
                start = position + 1
            End If
        Next
        parts.Add(text.Substring(start))
        Return parts
    End Function

    ''' <summary>Where a keyword stands outside quotes, brackets and parentheses; -1 when it doesn't.</summary>
    Private Shared Function TopLevelKeyword(text As String, keyword As String) As Integer
        For Each position In TopLevelPositions(text)
            If Regex.IsMatch(text.Substring(position), "^" & keyword & "\b", RegexOptions.IgnoreCase) AndAlso (position = 0 OrElse Not Char.IsLetterOrDigit(text(position - 1)) AndAlso text(position - 1) <> "_"c) Then Return position
        Next
        Return -1
    End Function

    Private Shared Iterator Function TopLevelPositions(text As String) As IEnumerable(Of Integer)
        Dim depth = 0
        Dim quote As Char = Nothing
        For i = 0 To text.Length - 1
            Dim c = text(i)
            If quote <> Nothing Then
                If c = quote Then quote = Nothing
            ElseIf c = "'"c Then
                quote = "'"c
            ElseIf c = "["c Then
                quote = "]"c
            ElseIf c = "("c Then
                depth += 1
            ElseIf c = ")"c Then
                depth -= 1
            ElseIf depth = 0 Then
                Yield i
            End If
        Next
    End Function
End Class

''' <summary>An error with SQL Server's number, sent as an ERROR token.</summary>
Public Class SqlError
    Inherits Exception
    Public ReadOnly Number As Integer

    Public Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class
