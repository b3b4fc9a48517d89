' Stand-in for Microsoft SQL Server, which can't be had here: it listens on localhost, speaks as
' much TDS 7.4 as the program's SqlClient uses, and runs each statement on SQLite in one file.
'
'   SqlServer <port> <database file> [seed script ...]
'
' The database name that logins ask for is the file's name without its extension. A database file
' that does not exist yet is created by running the seed scripts, batches split on GO lines.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program
    Public DatabaseFile As String
    Public DatabaseName As String

    Function Main(args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: SqlServer <port> <database file> [seed script ...]")
            Return 2
        End If
        DatabaseFile = Path.GetFullPath(args(1))
        DatabaseName = Path.GetFileNameWithoutExtension(DatabaseFile)

        If Not File.Exists(DatabaseFile) Then
            Try
                Seed(args.Skip(2))
            Catch ex As Exception
                Console.Error.WriteLine("seed failed: " & ex.Message)
                File.Delete(DatabaseFile)
                Return 1
            End Try
        End If

        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(0)))
        listener.Start()
        Console.WriteLine("SQL Server stand-in: database " & DatabaseName & " on port " & args(0))
        Do
            Dim client = listener.AcceptTcpClient()
            Dim worker As New Thread(Sub() RunSession(client))
            worker.IsBackground = True
            worker.Start()
        Loop
    End Function

    Private Sub RunSession(client As TcpClient)
        Using client
            Try
                Call New Session(client.GetStream()).Run()
            Catch ex As IOException
            Catch ex As SocketException
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Creates the database file and runs each script through the same path as a client's batch,
    ''' as a login that may create procedures.
    ''' </summary>
    Private Sub Seed(scripts As IEnumerable(Of String))
        Dim session As New Session(Nothing)
        session.OpenDatabase()
        session.CanCreateProcedure = True
        session.Execute("CREATE TABLE sql_procedure (name TEXT PRIMARY KEY, params TEXT, body TEXT)")
        For Each script In scripts
            For Each batch In Regex.Split(File.ReadAllText(script), "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                If batch.Trim.Length = 0 Then Continue For
                Dim errorText = session.RunBatch(batch, New TokenWriter)
                If errorText IsNot Nothing Then Throw New Exception(Path.GetFileName(script) & ": " & errorText)
            Next
        Next
        session.CloseDatabase()
    End Sub
End Module
