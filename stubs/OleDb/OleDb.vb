' Stands in for the Access (Jet) OleDb provider: the file named by Data Source is read as a SQLite database (Mono.Data.Sqlite).
' Global namespace on purpose: these types win over the imported System.Data.OleDb ones.
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.Common
Imports Mono.Data.Sqlite

Public Class OleDbConnection
    Implements IDisposable

    Friend ReadOnly Inner As SqliteConnection

    ''' <summary>Takes an OleDb connection string ("Provider=…;Data Source=file"); only Data Source is used.</summary>
    Public Sub New(ByVal connectionString As String)
        Me.ConnectionString = connectionString
        Dim cs As New DbConnectionStringBuilder() With {.ConnectionString = connectionString}
        Dim file As Object = Nothing
        If Not cs.TryGetValue("Data Source", file) Then Throw New ArgumentException("Data Source missing: " & connectionString)
        ' Only Data Source is read, and the file opens read-only and must already exist. The
        ' Provider keyword is ignored here, whereas System.Data.OleDb uses it to pick the
        ' provider.
        Inner = New SqliteConnection(New SqliteConnectionStringBuilder() With {.DataSource = CStr(file), .FailIfMissing = True, .ReadOnly = True}.ConnectionString)
    End Sub

    Public ReadOnly Property ConnectionString As String

    Public ReadOnly Property State As ConnectionState
        Get
            Return Inner.State
        End Get
    End Property

    Public Sub Open()
        Inner.Open()
    End Sub

    Public Sub Close()
        Inner.Close()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Inner.Dispose()
    End Sub
End Class

Public Enum OleDbType
    VarWChar
End Enum

Public Class OleDbParameter
    Public Property ParameterName As String
    Public Property OleDbType As OleDbType
    Public Property Size As Integer
    Public Property Value As Object
End Class

Public Class OleDbParameterCollection
    Private ReadOnly _list As New List(Of OleDbParameter)

    Public Function Add(ByVal name As String, ByVal type As OleDbType, ByVal size As Integer) As OleDbParameter
        Dim p As New OleDbParameter() With {.ParameterName = name, .OleDbType = type, .Size = size}
        _list.Add(p)
        Return p
    End Function

    Default Public ReadOnly Property Item(ByVal name As String) As OleDbParameter
        Get
            ' A name that matches no parameter gives Nothing here, where the System.Data.OleDb
            ' collection throws.
            Return _list.Find(Function(p) String.Equals(p.ParameterName.TrimStart("@"c), name.TrimStart("@"c), StringComparison.OrdinalIgnoreCase))
        End Get
    End Property

    Friend ReadOnly Property All As List(Of OleDbParameter)
        Get
            Return _list
        End Get
    End Property
End Class

Public Class OleDbCommand
    Public Property Connection As OleDbConnection
    Public Property CommandText As String
    Public Property CommandType As CommandType = CommandType.Text
    Public ReadOnly Property Parameters As New OleDbParameterCollection()

    ''' <summary>Parameter "x" binds to @x in the SQL text.</summary>
    Public Function ExecuteReader() As OleDbDataReader
        Dim cmd As New SqliteCommand(CommandText, Connection.Inner)
        For Each p As OleDbParameter In Parameters.All
            cmd.Parameters.Add(New SqliteParameter("@" & p.ParameterName.TrimStart("@"c), If(p.Value, DBNull.Value)))
        Next
        Return New OleDbDataReader(cmd.ExecuteReader())
    End Function
End Class

Public Class OleDbDataReader
    Implements IDisposable

    Private ReadOnly _r As SqliteDataReader

    Friend Sub New(ByVal reader As SqliteDataReader)
        _r = reader
    End Sub

    Public Function Read() As Boolean
        Return _r.Read()
    End Function

    Public ReadOnly Property FieldCount As Integer
        Get
            Return _r.FieldCount
        End Get
    End Property

    Public Function GetName(ByVal i As Integer) As String
        Return _r.GetName(i)
    End Function

    Default Public ReadOnly Property Item(ByVal i As Integer) As Object
        Get
            Return _r.GetValue(i)
        End Get
    End Property

    Default Public ReadOnly Property Item(ByVal name As String) As Object
        Get
            Return _r.GetValue(_r.GetOrdinal(name))
        End Get
    End Property

    Public Sub Close()
        _r.Close()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _r.Dispose()
    End Sub
End Class
