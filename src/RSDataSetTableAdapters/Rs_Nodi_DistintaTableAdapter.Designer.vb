Option Strict Off
Option Explicit On

Namespace RSDataSetTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Rs_Nodi_DistintaTableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Private ReadOnly Property Adapter() As System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend Property Connection() As System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        Protected ReadOnly Property CommandCollection() As System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Rs_Nodi_Distinta"
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("id_padre_fk", "id_padre_fk")
            tableMapping.ColumnMappings.Add("id_articolo", "id_articolo")
            tableMapping.ColumnMappings.Add("seq", "seq")
            tableMapping.ColumnMappings.Add("qta", "qta")
            tableMapping.ColumnMappings.Add("prezzo_acq", "prezzo_acq")
            tableMapping.ColumnMappings.Add("prezzo_vendita", "prezzo_vendita")
            tableMapping.ColumnMappings.Add("Valore", "Valore")
            tableMapping.ColumnMappings.Add("descrizione", "descrizione")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM Rs_Nodi_Distinta WHERE (id = @Original_id)"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_id", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "id", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO Rs_Nodi_Distinta (id, id_padre_fk, id_articolo, seq, qta) VALUES (@id, @id_padre_fk, " & _
                "@id_articolo, @seq, @qta)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@id", System.Data.SqlDbType.Int, 0, "id"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@id_padre_fk", System.Data.SqlDbType.Int, 0, "id_padre_fk"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@id_articolo", System.Data.SqlDbType.NVarChar, 50, "id_articolo"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@seq", System.Data.SqlDbType.Int, 0, "seq"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@qta", System.Data.SqlDbType.Int, 0, "qta"))
            Me._adapter.UpdateCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE Rs_Nodi_Distinta SET id = @id, id_padre_fk = @id_padre_fk, id_articolo = @id_articolo, seq = " & _
                "@seq, qta = @qta WHERE (id = @Original_id)"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@id", System.Data.SqlDbType.Int, 0, "id"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@id_padre_fk", System.Data.SqlDbType.Int, 0, "id_padre_fk"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@id_articolo", System.Data.SqlDbType.NVarChar, 50, "id_articolo"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@seq", System.Data.SqlDbType.Int, 0, "seq"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@qta", System.Data.SqlDbType.Int, 0, "qta"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_id", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "id", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.GalriDor.My.MySettings.Default.CnnContact
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SqlClient.SqlCommand(4) {}
            Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT N.id, N.id_padre_fk, N.id_articolo, N.seq, N.qta, A.prezzo_acq, A.prezzo_vendita, N.qta * " & _
                "A.prezzo_vendita AS Valore, A.descrizione FROM Rs_Nodi_Distinta AS N LEFT OUTER JOIN Rs_An_Distinta " & _
                "AS A ON N.id_articolo = A.codice"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT N.id, N.id_padre_fk, N.id_articolo, N.seq, N.qta, A.prezzo_acq, A.prezzo_vendita, N.qta * " & _
                "A.prezzo_vendita AS Valore, A.descrizione FROM Rs_Nodi_Distinta AS N LEFT OUTER JOIN Rs_An_Distinta " & _
                "AS A ON N.id_articolo = A.codice WHERE (N.id_padre_fk = @id_padre_fk)"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New System.Data.SqlClient.SqlParameter("@id_padre_fk", System.Data.SqlDbType.Int, 0, "id_padre_fk"))
            Me._commandCollection(2) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT ISNULL(MAX(seq), 0) FROM Rs_Nodi_Distinta WHERE (id_padre_fk = @id_padre_fk)"
            Me._commandCollection(2).CommandType = System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New System.Data.SqlClient.SqlParameter("@id_padre_fk", System.Data.SqlDbType.Int, 0, "id_padre_fk"))
            Me._commandCollection(3) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT N.id, N.id_padre_fk, N.id_articolo, N.seq, N.qta, A.prezzo_acq, A.prezzo_vendita, N.qta * " & _
                "A.prezzo_vendita AS Valore, A.descrizione FROM Rs_Nodi_Distinta AS N LEFT OUTER JOIN Rs_An_Distinta " & _
                "AS A ON N.id_articolo = A.codice WHERE (N.id <> N.id_padre_fk)"
            Me._commandCollection(3).CommandType = System.Data.CommandType.Text
            Me._commandCollection(4) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT N.id, N.id_padre_fk, N.id_articolo, N.seq, N.qta, A.prezzo_acq, A.prezzo_vendita, N.qta * " & _
                "A.prezzo_vendita AS Valore, A.descrizione FROM Rs_Nodi_Distinta AS N LEFT OUTER JOIN Rs_An_Distinta " & _
                "AS A ON N.id_articolo = A.codice INNER JOIN Rs_Distinta AS D ON N.id_padre_fk = D.id_nodo_fk INNER " & _
                "JOIN Rs_Articolo_Distinta AS AD ON AD.codice_libretto = D.codice INNER JOIN Rs_Produzione_Ixrolix " & _
                "AS P ON P.codice_articolo = AD.codice_articolo WHERE (P.id_ordine_produzione_rs = " & _
                "@id_ordine_produzione_rs)"
            Me._commandCollection(4).CommandType = System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New System.Data.SqlClient.SqlParameter("@id_ordine_produzione_rs", System.Data.SqlDbType.Int, 0, "id_ordine_produzione_rs"))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As RSDataSet.Rs_Nodi_DistintaDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function FillByPadrePK(ByVal dataTable As RSDataSet.Rs_Nodi_DistintaDataTable, ByVal id_padre_fk As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id_padre_fk,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function getMaxSeq(ByVal id_padre_fk As Integer) As Object
            Dim command As System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            command.Parameters(0).Value = CType(id_padre_fk,Integer)
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open) _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing) _
                        OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
                Return Nothing
            Else
                Return returnValue
            End If
        End Function
        
        Public Overloads Overridable Function FillSenzaGruppoLibretto(ByVal dataTable As RSDataSet.Rs_Nodi_DistintaDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function GetDataByOrdineProduzione(ByVal id_ordine_produzione_rs As Integer) As RSDataSet.Rs_Nodi_DistintaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id_ordine_produzione_rs,Integer)
            Dim dataTable As RSDataSet.Rs_Nodi_DistintaDataTable = New RSDataSet.Rs_Nodi_DistintaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataTable As RSDataSet.Rs_Nodi_DistintaDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        Public Overloads Overridable Function Insert(ByVal id As Integer, ByVal id_padre_fk As Integer, ByVal id_articolo As String, ByVal seq As System.Nullable(Of Integer), ByVal qta As Integer) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(id,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(id_padre_fk,Integer)
            If (id_articolo Is Nothing) Then
                Throw New System.ArgumentNullException("id_articolo")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(id_articolo,String)
            End If
            If (seq.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(seq.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(qta,Integer)
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open) _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
