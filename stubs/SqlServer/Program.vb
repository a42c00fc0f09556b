' Stands in for SQL Server: a TDS listener on 127.0.0.1 that runs the program's T-SQL on a SQLite file.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Mono.Data.Sqlite

Namespace SqlServerStandIn

    Public Class Engine
        Public ReadOnly Db As SqliteConnection
        Public ReadOnly Path, Name As String
        Public ReadOnly Lck As New Object
        Public Idents As New HashSet(Of String)

        Public Sub New(path As String, name As String)
            Me.Path = IO.Path.GetFullPath(path) : Me.Name = name
            Db = New SqliteConnection("Data Source=" & Me.Path & ";Version=3")
            Db.Open()
            Exec("PRAGMA busy_timeout=10000")
            LoadIdents()
        End Sub

        Public Function Exec(sql As String) As Integer
            Using c = Db.CreateCommand()
                c.CommandText = sql
                Return c.ExecuteNonQuery()
            End Using
        End Function

        Public Sub LoadIdents()
            Dim s As New HashSet(Of String)
            Using c = Db.CreateCommand()
                c.CommandText = "SELECT name FROM sqlite_master WHERE type='trigger' AND name LIKE '\_\_ident\_%' ESCAPE '\'"
                Using r = c.ExecuteReader()
                    While r.Read() : s.Add(r.GetString(0).Substring(8).ToLowerInvariant()) : End While
                End Using
            End Using
            Idents = s
        End Sub

        ' Registers a program user (table Utenti) if missing.
        Public Sub AddUser(name As String)
            Try
                Using c = Db.CreateCommand()
                    c.CommandText = "INSERT INTO Utenti (ID, Nome, Gruppo, Livello, UserIns, DtaIns) SELECT @id, @n, 'Admin', 1, 'setup', " & TSql.NowSql & " WHERE NOT EXISTS (SELECT 1 FROM Utenti WHERE Nome = @n)"
                    c.Parameters.Add(New SqliteParameter("@id", Guid.NewGuid().ToString()))
                    c.Parameters.Add(New SqliteParameter("@n", name))
                    c.ExecuteNonQuery()
                End Using
            Catch ex As Exception
                Console.Error.WriteLine("user " & name & ": " & ex.Message)
            End Try
        End Sub

        ' Runs a T-SQL script (schema.sql, seed.sql).
        Public Sub Script(file As String)
            For Each t In TSql.Split(IO.File.ReadAllText(file))
                Dim st = TSql.Rewrite(t, Name)
                ' Only SQL and QUERY statements run. BACKUP, SET and NONE statements in a script
                ' do nothing, and a failing statement is reported and skipped.
                If st.Kind = "SQL" OrElse st.Kind = "QUERY" Then
                    Try
                        Exec(st.Sql)
                    Catch ex As Exception
                        Console.Error.WriteLine(file & ": " & ex.Message & vbLf & st.Sql)
                    End Try
                End If
            Next
            LoadIdents()
        End Sub
    End Class

    Public Module Program
        Public Sub Main(args As String())
            Dim port = 1433, db = "Contact.db", inits As New List(Of String), user As String = Nothing
            For i = 0 To args.Length - 2
                Select Case args(i)
                    Case "--port" : port = CInt(args(i + 1))
                    Case "--db" : db = args(i + 1)
                    Case "--init" : inits.Add(args(i + 1))
                    Case "--user" : user = args(i + 1)
                End Select
            Next
            ' Init scripts run only when the database file is missing or empty, so on an existing
            ' file they are skipped whatever they contain.
            Dim isNew = Not File.Exists(db) OrElse New FileInfo(db).Length = 0
            Dim eng As New Engine(db, IO.Path.GetFileNameWithoutExtension(db))
            If isNew Then
                For Each f In inits : eng.Script(f) : Next
            End If
            If user IsNot Nothing Then eng.AddUser(user)
            ' The listener binds to the loopback address only, so clients on other machines cannot
            ' connect.
            Dim l As New TcpListener(IPAddress.Loopback, port)
            l.Start()
            Console.WriteLine("SqlServer stand-in listening on 127.0.0.1:" & port & ", database " & eng.Path)
            While True
                Dim c = l.AcceptTcpClient()
                c.NoDelay = True
                Dim tc As New TdsConnection(c, eng)
                Dim th As New Thread(AddressOf tc.Run) With {.IsBackground = True}
                th.Start()
            End While
        End Sub
    End Module
End Namespace
