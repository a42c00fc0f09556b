Imports System.IO
Imports System.Net
Imports System.Net.Sockets

' Starts the SQL Server stand-in once for the test run, on a free port with a fresh database made from
' src/Database, and points the program's connection string at it.
Public Class StandIn
    Private Shared server As Process
    Private Shared ReadOnly lockObj As New Object

    ''' <summary>
    ''' The lock makes concurrent first calls start a single server, and later calls return at once.
    ''' </summary>
    Public Shared Sub Start()
        SyncLock lockObj
            If server IsNot Nothing Then Return
            Dim dir = AppDomain.CurrentDomain.BaseDirectory
            ' Port 0 lets the OS choose a free port, which is read and then released for the
            ' server to bind.
            Dim l As New TcpListener(IPAddress.Loopback, 0)
            l.Start()
            Dim port = CType(l.LocalEndpoint, IPEndPoint).Port
            l.Stop()
            Dim db = Path.Combine(Path.GetTempPath(), "galridor-test-" & Guid.NewGuid().ToString("N") & ".db")
            Dim psi As New ProcessStartInfo("mono", String.Format("""{0}"" --port {1} --db ""{2}"" --init ""{3}"" --init ""{4}"" --user ""{5}""",
                Path.Combine(dir, "SqlServer.exe"), port, db, Path.Combine(dir, "schema.sql"), Path.Combine(dir, "seed.sql"), Environment.UserName))
            psi.UseShellExecute = False
            psi.RedirectStandardOutput = True
            psi.RedirectStandardError = True
            server = Process.Start(psi)
            ' Output and error are read asynchronously so the child process never stalls on a full
            ' pipe.
            server.BeginOutputReadLine()
            server.BeginErrorReadLine()
            AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() If Not server.HasExited Then server.Kill()
            GalriDor.My.MySettings.Default.CnnContact = String.Format("Data Source=127.0.0.1,{0};Initial Catalog=Contact;User ID=sa;Password=sa;MultipleActiveResultSets=True", port)
            ' Polls up to 100 times at 100 ms, about 10 seconds, and returns as soon as a TCP
            ' connection succeeds; Return inside SyncLock still releases the lock.
            For i = 1 To 100
                Try
                    Using c As New TcpClient("127.0.0.1", port)
                        Return
                    End Using
                Catch ex As SocketException
                    Threading.Thread.Sleep(100)
                End Try
            Next
            Throw New Exception("The SQL Server stand-in did not start")
        End SyncLock
    End Sub

    Public Shared Function Scalar(ByVal sql As String, ParamArray values() As Object) As Object
        Using cn As New SqlClient.SqlConnection(GalriDor.My.MySettings.Default.CnnContact), cmd As New SqlClient.SqlCommand(sql, cn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Convert.ToString turns Nothing and DBNull into an empty string, so the tests compare every
    ''' result as text.
    ''' </summary>
    Public Shared Function Testo(ByVal sql As String, ParamArray values() As Object) As String
        Return Convert.ToString(Scalar(sql, values))
    End Function
End Class
