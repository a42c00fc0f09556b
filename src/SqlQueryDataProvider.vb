''' <summary>
''' Turns a SQL query into a DataProvider. The sql setter builds the data adapter and its generated
''' write commands, and the DataMember setter builds a one-table DataSet. FillCore reloads that
''' table, and both update methods write changes back through the same adapter, so sql and
''' DataMember must both be set first.
''' </summary>
Public Class SqlQueryDataProvider
    Inherits DataProvider
    Protected ssql As String
    Protected dt As DataTable
    Protected da As SqlClient.SqlDataAdapter
    Protected bReadOnly As Boolean
    Public ReadOnly Property isReadOnly() As Boolean
        Get
            Return bReadOnly
        End Get

    End Property
    Public ReadOnly Property dataTable() As DataTable
        Get
            Return dt
        End Get
    End Property
    Public Property sql() As String
        Get
            Return ssql
        End Get

        Set(ByVal value As String)
            ssql = value
            da = New SqlClient.SqlDataAdapter(sql, My.Settings.CnnContact)
            Dim cmb As SqlClient.SqlCommandBuilder = Nothing
            Try
                cmb = New SqlClient.SqlCommandBuilder(da)
                ' Command generation needs a single-table query with a key. If it throws, the
                ' provider is marked read-only and the adapter keeps only its select command.
                da.UpdateCommand = cmb.GetUpdateCommand.Clone
                da.InsertCommand = cmb.GetInsertCommand.Clone
                da.DeleteCommand = cmb.GetDeleteCommand.Clone
                bReadOnly = False
            Catch ex As Exception
                bReadOnly = True
            Finally
                cmb.Dispose()
            End Try
        End Set
    End Property
    Public Overrides Property DataMember() As String
        Get
            Return MyBase.DataMember
        End Get
        Set(ByVal value As String)
            MyBase.DataMember = value
            ' An empty name leaves any earlier DataSet and table in place.
            If DataMember <> "" Then
                DataSet = New DataSet("SQLDataSet")
                dt = New DataTable(DataMember)
                DataSet.Tables.Add(dt)

            End If
        End Set
    End Property

    Protected Overrides Function FillCore() As Boolean
        dt.Clear()
        da.Fill(dt)
        Return True
    End Function

    Protected Overrides Function UpdateCore() As Boolean
        Try
            Dim row As DataRow
            ' Each added row gets a new Guid in its ID column before saving, so the table needs an
            ' ID column that accepts a Guid.
            For Each row In dt.Rows
                If row.RowState = DataRowState.Added Then
                    row("ID") = Guid.NewGuid
                End If
            Next
            da.Update(dt)
            dt.AcceptChanges()
        Catch ex As Exception
            ' Any error reports failure, and the pending changes are not accepted.
            Return False
        End Try
        Return True
    End Function

    Protected Overrides Function UpdateDataRowCore(ByVal row As System.Data.DataRow) As Boolean

        Try
            ' Update takes an array of rows, so the one row is wrapped in a one-element array and
            ' only that row is written.
            Dim rrow(0) As DataRow
            rrow(0) = row
            da.Update(rrow)
            row.AcceptChanges()
        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function
    Public Sub New(ByVal sql As String, ByVal tableName As String)
        MyBase.new()
        ' The constructor sets sql first, which builds the adapter, then sets DataMember, which
        ' builds the table.
        Me.sql = sql
        Me.DataMember = tableName

    End Sub
End Class
