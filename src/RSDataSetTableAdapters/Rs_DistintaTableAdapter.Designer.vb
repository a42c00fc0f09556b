Option Strict Off
Option Explicit On

Namespace RSDataSetTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Rs_DistintaTableAdapter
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
            tableMapping.DataSetTable = "Rs_Distinta"
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("codice", "codice")
            tableMapping.ColumnMappings.Add("descrizione", "descrizione")
            tableMapping.ColumnMappings.Add("id_nodo_fk", "id_nodo_fk")
            tableMapping.ColumnMappings.Add("flgCanc", "flgCanc")
            tableMapping.ColumnMappings.Add("dta_ins", "dta_ins")
            tableMapping.ColumnMappings.Add("dta_mod", "dta_mod")
            tableMapping.ColumnMappings.Add("user_ins", "user_ins")
            tableMapping.ColumnMappings.Add("user_mod", "user_mod")
            tableMapping.ColumnMappings.Add("flg_nuovo", "flg_nuovo")
            tableMapping.ColumnMappings.Add("flg_modifica", "flg_modifica")
            tableMapping.ColumnMappings.Add("prezzo_busta", "prezzo_busta")
            tableMapping.ColumnMappings.Add("prezzo_lavoro", "prezzo_lavoro")
            tableMapping.ColumnMappings.Add("Valore", "Valore")
            tableMapping.ColumnMappings.Add("sommaComponenti", "sommaComponenti")
            tableMapping.ColumnMappings.Add("flg_obsoleto", "flg_obsoleto")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM Rs_Distinta WHERE (id = @Original_id)"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_id", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "id", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO Rs_Distinta (id, codice, descrizione, id_nodo_fk, flg_nuovo, flg_modifica, dta_ins, " & _
                "dta_mod, user_ins, user_mod, prezzo_busta, prezzo_lavoro, flg_obsoleto) VALUES (@id, @codice, " & _
                "@descrizione, @id_nodo_fk, @flg_nuovo, @flg_modifica, @dta_ins, @dta_mod, @user_ins, @user_mod, " & _
                "@prezzo_busta, @prezzo_lavoro, @flg_obsoleto)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@id", System.Data.SqlDbType.Int, 0, "id"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@codice", System.Data.SqlDbType.NVarChar, 50, "codice"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@descrizione", System.Data.SqlDbType.NVarChar, 50, "descrizione"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@id_nodo_fk", System.Data.SqlDbType.Int, 0, "id_nodo_fk"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@flg_nuovo", System.Data.SqlDbType.Bit, 0, "flg_nuovo"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@flg_modifica", System.Data.SqlDbType.Bit, 0, "flg_modifica"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@dta_ins", System.Data.SqlDbType.DateTime, 0, "dta_ins"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@dta_mod", System.Data.SqlDbType.DateTime, 0, "dta_mod"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_ins", System.Data.SqlDbType.NVarChar, 50, "user_ins"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_mod", System.Data.SqlDbType.NVarChar, 50, "user_mod"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prezzo_busta", System.Data.SqlDbType.Decimal, 0, "prezzo_busta"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prezzo_lavoro", System.Data.SqlDbType.Decimal, 0, "prezzo_lavoro"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@flg_obsoleto", System.Data.SqlDbType.Bit, 0, "flg_obsoleto"))
            Me._adapter.UpdateCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE Rs_Distinta SET id = @id, codice = @codice, descrizione = @descrizione, id_nodo_fk = " & _
                "@id_nodo_fk, flgCanc = @flgCanc, dta_ins = @dta_ins, dta_mod = @dta_mod, user_ins = @user_ins, " & _
                "user_mod = @user_mod, flg_nuovo = @flg_nuovo, flg_modifica = @flg_modifica, prezzo_busta = " & _
                "@prezzo_busta, prezzo_lavoro = @prezzo_lavoro, flg_obsoleto = @flg_obsoleto WHERE (id = " & _
                "@Original_id)"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@id", System.Data.SqlDbType.Int, 0, "id"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@codice", System.Data.SqlDbType.NVarChar, 50, "codice"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@descrizione", System.Data.SqlDbType.NVarChar, 50, "descrizione"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@id_nodo_fk", System.Data.SqlDbType.Int, 0, "id_nodo_fk"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@flgCanc", System.Data.SqlDbType.Bit, 0, "flgCanc"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@dta_ins", System.Data.SqlDbType.DateTime, 0, "dta_ins"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@dta_mod", System.Data.SqlDbType.DateTime, 0, "dta_mod"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_ins", System.Data.SqlDbType.NVarChar, 50, "user_ins"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_mod", System.Data.SqlDbType.NVarChar, 50, "user_mod"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@flg_nuovo", System.Data.SqlDbType.Bit, 0, "flg_nuovo"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@flg_modifica", System.Data.SqlDbType.Bit, 0, "flg_modifica"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prezzo_busta", System.Data.SqlDbType.Decimal, 0, "prezzo_busta"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prezzo_lavoro", System.Data.SqlDbType.Decimal, 0, "prezzo_lavoro"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@flg_obsoleto", System.Data.SqlDbType.Bit, 0, "flg_obsoleto"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_id", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "id", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.GalriDor.My.MySettings.Default.CnnContact
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT D.id, D.codice, D.descrizione, D.id_nodo_fk, D.flgCanc, D.dta_ins, D.dta_mod, D.user_ins, " & _
                "D.user_mod, D.flg_nuovo, D.flg_modifica, D.prezzo_busta, D.prezzo_lavoro, V.Valore, " & _
                "V.sommaComponenti, D.flg_obsoleto FROM Rs_Distinta AS D LEFT OUTER JOIN vwValoreDistinta AS V ON " & _
                "D.id_nodo_fk = V.id_padre_fk WHERE (D.flg_obsoleto = 1)"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT D.id, D.codice, D.descrizione, D.id_nodo_fk, D.flgCanc, D.dta_ins, D.dta_mod, D.user_ins, " & _
                "D.user_mod, D.flg_nuovo, D.flg_modifica, D.prezzo_busta, D.prezzo_lavoro, V.Valore, " & _
                "V.sommaComponenti, D.flg_obsoleto FROM Rs_Distinta AS D LEFT OUTER JOIN vwValoreDistinta AS V ON " & _
                "D.id_nodo_fk = V.id_padre_fk WHERE (ISNULL(D.flg_obsoleto, 0) = 0)"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            Me._commandCollection(2) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT D.id, D.codice, D.descrizione, D.id_nodo_fk, D.flgCanc, D.dta_ins, D.dta_mod, D.user_ins, " & _
                "D.user_mod, D.flg_nuovo, D.flg_modifica, D.prezzo_busta, D.prezzo_lavoro, V.Valore, " & _
                "V.sommaComponenti, D.flg_obsoleto FROM Rs_Distinta AS D LEFT OUTER JOIN vwValoreDistinta AS V ON " & _
                "D.id_nodo_fk = V.id_padre_fk WHERE (D.codice = @codice)"
            Me._commandCollection(2).CommandType = System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New System.Data.SqlClient.SqlParameter("@codice", System.Data.SqlDbType.NVarChar, 50, "codice"))
        End Sub
        
        Public Overloads Overridable Function FillByObsoleto(ByVal dataTable As RSDataSet.Rs_DistintaDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function FillByNobsoleto(ByVal dataTable As RSDataSet.Rs_DistintaDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function FillByPK(ByVal dataTable As RSDataSet.Rs_DistintaDataTable, ByVal codice As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (codice Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(codice,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataTable As RSDataSet.Rs_DistintaDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        Public Overloads Overridable Function Insert(ByVal id As Integer, ByVal codice As String, ByVal descrizione As String, ByVal id_nodo_fk As Integer, ByVal flg_nuovo As System.Nullable(Of Boolean), ByVal flg_modifica As System.Nullable(Of Boolean), ByVal dta_ins As System.Nullable(Of Date), ByVal dta_mod As System.Nullable(Of Date), ByVal user_ins As String, ByVal user_mod As String, ByVal prezzo_busta As System.Nullable(Of Decimal), ByVal prezzo_lavoro As System.Nullable(Of Decimal), ByVal flg_obsoleto As System.Nullable(Of Boolean)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(id,Integer)
            If (codice Is Nothing) Then
                Throw New System.ArgumentNullException("codice")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(codice,String)
            End If
            If (descrizione Is Nothing) Then
                Throw New System.ArgumentNullException("descrizione")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(descrizione,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(id_nodo_fk,Integer)
            If (flg_nuovo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(flg_nuovo.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
            End If
            If (flg_modifica.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(flg_modifica.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = System.DBNull.Value
            End If
            If (dta_ins.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(dta_ins.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = System.DBNull.Value
            End If
            If (dta_mod.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(dta_mod.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = System.DBNull.Value
            End If
            If (user_ins Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(user_ins,String)
            End If
            If (user_mod Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(user_mod,String)
            End If
            If (prezzo_busta.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(prezzo_busta.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = System.DBNull.Value
            End If
            If (prezzo_lavoro.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(prezzo_lavoro.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = System.DBNull.Value
            End If
            If (flg_obsoleto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(flg_obsoleto.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = System.DBNull.Value
            End If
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
