Option Strict Off
Option Explicit On

Namespace RSDataSetTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Rs_Ordine_ProduzioneTableAdapter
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
            tableMapping.DataSetTable = "Rs_Ordine_Produzione"
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("stato", "stato")
            tableMapping.ColumnMappings.Add("data_ins", "data_ins")
            tableMapping.ColumnMappings.Add("user_ins", "user_ins")
            tableMapping.ColumnMappings.Add("data_mod", "data_mod")
            tableMapping.ColumnMappings.Add("user_mod", "user_mod")
            tableMapping.ColumnMappings.Add("ConAccessori", "ConAccessori")
            tableMapping.ColumnMappings.Add("Numeratore", "Numeratore")
            tableMapping.ColumnMappings.Add("StampaCartacea", "StampaCartacea")
            tableMapping.ColumnMappings.Add("ConfMan", "ConfMan")
            tableMapping.ColumnMappings.Add("ConfKit", "ConfKit")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM Rs_Ordine_Produzione WHERE (id = @Original_id)"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_id", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "id", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO Rs_Ordine_Produzione (id, stato, data_ins, user_ins, data_mod, user_mod, ConAccessori, " & _
                "Numeratore, StampaCartacea, ConfMan, ConfKit) VALUES (@id, @stato, @data_ins, @user_ins, @data_mod, " & _
                "@user_mod, @ConAccessori, @Numeratore, @StampaCartacea, @ConfMan, @ConfKit)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@id", System.Data.SqlDbType.Int, 0, "id"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@stato", System.Data.SqlDbType.Int, 0, "stato"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@data_ins", System.Data.SqlDbType.DateTime, 0, "data_ins"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_ins", System.Data.SqlDbType.NVarChar, 50, "user_ins"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@data_mod", System.Data.SqlDbType.DateTime, 0, "data_mod"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_mod", System.Data.SqlDbType.NVarChar, 50, "user_mod"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ConAccessori", System.Data.SqlDbType.Int, 0, "ConAccessori"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Numeratore", System.Data.SqlDbType.NVarChar, 20, "Numeratore"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@StampaCartacea", System.Data.SqlDbType.Int, 0, "StampaCartacea"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ConfMan", System.Data.SqlDbType.Int, 0, "ConfMan"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ConfKit", System.Data.SqlDbType.Int, 0, "ConfKit"))
            Me._adapter.UpdateCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE Rs_Ordine_Produzione SET id = @id, stato = @stato, data_ins = @data_ins, user_ins = " & _
                "@user_ins, data_mod = @data_mod, user_mod = @user_mod, ConAccessori = @ConAccessori, Numeratore = " & _
                "@Numeratore, StampaCartacea = @StampaCartacea, ConfMan = @ConfMan, ConfKit = @ConfKit WHERE (id = " & _
                "@Original_id)"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@id", System.Data.SqlDbType.Int, 0, "id"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@stato", System.Data.SqlDbType.Int, 0, "stato"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@data_ins", System.Data.SqlDbType.DateTime, 0, "data_ins"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_ins", System.Data.SqlDbType.NVarChar, 50, "user_ins"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@data_mod", System.Data.SqlDbType.DateTime, 0, "data_mod"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_mod", System.Data.SqlDbType.NVarChar, 50, "user_mod"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ConAccessori", System.Data.SqlDbType.Int, 0, "ConAccessori"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Numeratore", System.Data.SqlDbType.NVarChar, 20, "Numeratore"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@StampaCartacea", System.Data.SqlDbType.Int, 0, "StampaCartacea"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ConfMan", System.Data.SqlDbType.Int, 0, "ConfMan"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ConfKit", System.Data.SqlDbType.Int, 0, "ConfKit"))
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
            Me._commandCollection(0).CommandText = "SELECT id, stato, data_ins, user_ins, data_mod, user_mod, ConAccessori, Numeratore, StampaCartacea, " & _
                "ConfMan, ConfKit FROM Rs_Ordine_Produzione"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT id, stato, data_ins, user_ins, data_mod, user_mod, ConAccessori, Numeratore, StampaCartacea, " & _
                "ConfMan, ConfKit FROM Rs_Ordine_Produzione WHERE (data_ins >= DATEADD(day, -60, GETDATE()))"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            Me._commandCollection(2) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT id, stato, data_ins, user_ins, data_mod, user_mod, ConAccessori, Numeratore, StampaCartacea, " & _
                "ConfMan, ConfKit FROM Rs_Ordine_Produzione WHERE (ISNULL(stato, 0) < @stato) AND (id IN (SELECT " & _
                "P.id_ordine_produzione_rs FROM Rs_Produzione_Ixrolix AS P INNER JOIN Rs_Articolo_Distinta AS A ON " & _
                "A.codice_articolo = P.codice_articolo INNER JOIN Rs_Distinta AS D ON D.codice = A.codice_libretto " & _
                "WHERE (D.flg_modifica = 1)))"
            Me._commandCollection(2).CommandType = System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New System.Data.SqlClient.SqlParameter("@stato", System.Data.SqlDbType.Int, 0, "stato"))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As RSDataSet.Rs_Ordine_ProduzioneDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function FillBy60giorni(ByVal dataTable As RSDataSet.Rs_Ordine_ProduzioneDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function FillByFlgModificaDistinta(ByVal dataTable As RSDataSet.Rs_Ordine_ProduzioneDataTable, ByVal stato As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(stato,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataTable As RSDataSet.Rs_Ordine_ProduzioneDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
    End Class
    
End Namespace
