Option Strict Off
Option Explicit On

Namespace RSDataSetTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Rs_Produzione_IxrolixTableAdapter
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
            tableMapping.DataSetTable = "Rs_Produzione_Ixrolix"
            tableMapping.ColumnMappings.Add("num_ordine", "num_ordine")
            tableMapping.ColumnMappings.Add("data_ordine", "data_ordine")
            tableMapping.ColumnMappings.Add("valore_scelta", "valore_scelta")
            tableMapping.ColumnMappings.Add("codice_articolo", "codice_articolo")
            tableMapping.ColumnMappings.Add("data_inizio_produzione", "data_inizio_produzione")
            tableMapping.ColumnMappings.Add("codice_stabilimento", "codice_stabilimento")
            tableMapping.ColumnMappings.Add("linea_produzione", "linea_produzione")
            tableMapping.ColumnMappings.Add("qta", "qta")
            tableMapping.ColumnMappings.Add("descrizione_articolo", "descrizione_articolo")
            tableMapping.ColumnMappings.Add("codice_ean", "codice_ean")
            tableMapping.ColumnMappings.Add("versione_disegno", "versione_disegno")
            tableMapping.ColumnMappings.Add("flag_blocco", "flag_blocco")
            tableMapping.ColumnMappings.Add("flag_nuovo", "flag_nuovo")
            tableMapping.ColumnMappings.Add("flag_eliminato", "flag_eliminato")
            tableMapping.ColumnMappings.Add("data_ins", "data_ins")
            tableMapping.ColumnMappings.Add("user_ins", "user_ins")
            tableMapping.ColumnMappings.Add("data_mod", "data_mod")
            tableMapping.ColumnMappings.Add("user_mod", "user_mod")
            tableMapping.ColumnMappings.Add("stato_produzione", "stato_produzione")
            tableMapping.ColumnMappings.Add("stato_ordine", "stato_ordine")
            tableMapping.ColumnMappings.Add("stato", "stato")
            tableMapping.ColumnMappings.Add("id_ordine_produzione_rs", "id_ordine_produzione_rs")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM Rs_Produzione_Ixrolix WHERE (num_ordine = @Original_num_ordine)"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_num_ordine", System.Data.SqlDbType.NVarChar, 7, System.Data.ParameterDirection.Input, 0, 0, "num_ordine", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO Rs_Produzione_Ixrolix (num_ordine, data_ordine, valore_scelta, codice_articolo, " & _
                "data_inizio_produzione, codice_stabilimento, linea_produzione, qta, descrizione_articolo, " & _
                "codice_ean, versione_disegno, flag_blocco, flag_nuovo, flag_eliminato, data_ins, user_ins, " & _
                "data_mod, user_mod, stato_produzione, stato_ordine, stato, id_ordine_produzione_rs) VALUES " & _
                "(@num_ordine, @data_ordine, @valore_scelta, @codice_articolo, @data_inizio_produzione, " & _
                "@codice_stabilimento, @linea_produzione, @qta, @descrizione_articolo, @codice_ean, " & _
                "@versione_disegno, @flag_blocco, @flag_nuovo, @flag_eliminato, @data_ins, @user_ins, @data_mod, " & _
                "@user_mod, @stato_produzione, @stato_ordine, @stato, @id_ordine_produzione_rs)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@num_ordine", System.Data.SqlDbType.NVarChar, 7, "num_ordine"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@data_ordine", System.Data.SqlDbType.DateTime, 0, "data_ordine"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@valore_scelta", System.Data.SqlDbType.NVarChar, 1, "valore_scelta"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@codice_articolo", System.Data.SqlDbType.NVarChar, 6, "codice_articolo"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@data_inizio_produzione", System.Data.SqlDbType.DateTime, 0, "data_inizio_produzione"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@codice_stabilimento", System.Data.SqlDbType.NVarChar, 2, "codice_stabilimento"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@linea_produzione", System.Data.SqlDbType.NVarChar, 2, "linea_produzione"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@qta", System.Data.SqlDbType.Int, 0, "qta"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@descrizione_articolo", System.Data.SqlDbType.NVarChar, 20, "descrizione_articolo"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@codice_ean", System.Data.SqlDbType.NVarChar, 13, "codice_ean"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@versione_disegno", System.Data.SqlDbType.NVarChar, 1, "versione_disegno"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@flag_blocco", System.Data.SqlDbType.NVarChar, 1, "flag_blocco"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@flag_nuovo", System.Data.SqlDbType.Bit, 0, "flag_nuovo"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@flag_eliminato", System.Data.SqlDbType.Bit, 0, "flag_eliminato"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@data_ins", System.Data.SqlDbType.DateTime, 0, "data_ins"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_ins", System.Data.SqlDbType.NVarChar, 50, "user_ins"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@data_mod", System.Data.SqlDbType.DateTime, 0, "data_mod"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_mod", System.Data.SqlDbType.NVarChar, 50, "user_mod"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@stato_produzione", System.Data.SqlDbType.Int, 0, "stato_produzione"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@stato_ordine", System.Data.SqlDbType.NVarChar, 1, "stato_ordine"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@stato", System.Data.SqlDbType.Int, 0, "stato"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@id_ordine_produzione_rs", System.Data.SqlDbType.Int, 0, "id_ordine_produzione_rs"))
            Me._adapter.UpdateCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE Rs_Produzione_Ixrolix SET num_ordine = @num_ordine, data_ordine = @data_ordine, " & _
                "valore_scelta = @valore_scelta, codice_articolo = @codice_articolo, data_inizio_produzione = " & _
                "@data_inizio_produzione, codice_stabilimento = @codice_stabilimento, linea_produzione = " & _
                "@linea_produzione, qta = @qta, descrizione_articolo = @descrizione_articolo, codice_ean = " & _
                "@codice_ean, versione_disegno = @versione_disegno, flag_blocco = @flag_blocco, flag_nuovo = " & _
                "@flag_nuovo, flag_eliminato = @flag_eliminato, data_ins = @data_ins, user_ins = @user_ins, data_mod " & _
                "= @data_mod, user_mod = @user_mod, stato_produzione = @stato_produzione, stato_ordine = " & _
                "@stato_ordine, stato = @stato, id_ordine_produzione_rs = @id_ordine_produzione_rs WHERE (num_ordine " & _
                "= @Original_num_ordine)"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@num_ordine", System.Data.SqlDbType.NVarChar, 7, "num_ordine"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@data_ordine", System.Data.SqlDbType.DateTime, 0, "data_ordine"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@valore_scelta", System.Data.SqlDbType.NVarChar, 1, "valore_scelta"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@codice_articolo", System.Data.SqlDbType.NVarChar, 6, "codice_articolo"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@data_inizio_produzione", System.Data.SqlDbType.DateTime, 0, "data_inizio_produzione"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@codice_stabilimento", System.Data.SqlDbType.NVarChar, 2, "codice_stabilimento"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@linea_produzione", System.Data.SqlDbType.NVarChar, 2, "linea_produzione"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@qta", System.Data.SqlDbType.Int, 0, "qta"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@descrizione_articolo", System.Data.SqlDbType.NVarChar, 20, "descrizione_articolo"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@codice_ean", System.Data.SqlDbType.NVarChar, 13, "codice_ean"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@versione_disegno", System.Data.SqlDbType.NVarChar, 1, "versione_disegno"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@flag_blocco", System.Data.SqlDbType.NVarChar, 1, "flag_blocco"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@flag_nuovo", System.Data.SqlDbType.Bit, 0, "flag_nuovo"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@flag_eliminato", System.Data.SqlDbType.Bit, 0, "flag_eliminato"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@data_ins", System.Data.SqlDbType.DateTime, 0, "data_ins"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_ins", System.Data.SqlDbType.NVarChar, 50, "user_ins"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@data_mod", System.Data.SqlDbType.DateTime, 0, "data_mod"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_mod", System.Data.SqlDbType.NVarChar, 50, "user_mod"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@stato_produzione", System.Data.SqlDbType.Int, 0, "stato_produzione"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@stato_ordine", System.Data.SqlDbType.NVarChar, 1, "stato_ordine"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@stato", System.Data.SqlDbType.Int, 0, "stato"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@id_ordine_produzione_rs", System.Data.SqlDbType.Int, 0, "id_ordine_produzione_rs"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_num_ordine", System.Data.SqlDbType.NVarChar, 7, System.Data.ParameterDirection.Input, 0, 0, "num_ordine", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.GalriDor.My.MySettings.Default.CnnContact
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SqlClient.SqlCommand(3) {}
            Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT num_ordine, data_ordine, valore_scelta, codice_articolo, data_inizio_produzione, " & _
                "codice_stabilimento, linea_produzione, qta, descrizione_articolo, codice_ean, versione_disegno, " & _
                "flag_blocco, flag_nuovo, flag_eliminato, data_ins, user_ins, data_mod, user_mod, stato_produzione, " & _
                "stato_ordine, stato, id_ordine_produzione_rs FROM Rs_Produzione_Ixrolix"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT num_ordine, data_ordine, valore_scelta, codice_articolo, data_inizio_produzione, " & _
                "codice_stabilimento, linea_produzione, qta, descrizione_articolo, codice_ean, versione_disegno, " & _
                "flag_blocco, flag_nuovo, flag_eliminato, data_ins, user_ins, data_mod, user_mod, stato_produzione, " & _
                "stato_ordine, stato, id_ordine_produzione_rs FROM Rs_Produzione_Ixrolix WHERE (data_ins >= " & _
                "DATEADD(day, -60, GETDATE()))"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            Me._commandCollection(2) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT num_ordine, data_ordine, valore_scelta, codice_articolo, data_inizio_produzione, " & _
                "codice_stabilimento, linea_produzione, qta, descrizione_articolo, codice_ean, versione_disegno, " & _
                "flag_blocco, flag_nuovo, flag_eliminato, data_ins, user_ins, data_mod, user_mod, stato_produzione, " & _
                "stato_ordine, stato, id_ordine_produzione_rs FROM Rs_Produzione_Ixrolix WHERE (num_ordine = " & _
                "@num_ordine)"
            Me._commandCollection(2).CommandType = System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New System.Data.SqlClient.SqlParameter("@num_ordine", System.Data.SqlDbType.NVarChar, 7, "num_ordine"))
            Me._commandCollection(3) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT num_ordine, data_ordine, valore_scelta, codice_articolo, data_inizio_produzione, " & _
                "codice_stabilimento, linea_produzione, qta, descrizione_articolo, codice_ean, versione_disegno, " & _
                "flag_blocco, flag_nuovo, flag_eliminato, data_ins, user_ins, data_mod, user_mod, stato_produzione, " & _
                "stato_ordine, stato, id_ordine_produzione_rs FROM Rs_Produzione_Ixrolix WHERE " & _
                "(id_ordine_produzione_rs = @id_ordine_produzione_rs)"
            Me._commandCollection(3).CommandType = System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New System.Data.SqlClient.SqlParameter("@id_ordine_produzione_rs", System.Data.SqlDbType.Int, 0, "id_ordine_produzione_rs"))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As RSDataSet.Rs_Produzione_IxrolixDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function FillBy60Giorni(ByVal dataTable As RSDataSet.Rs_Produzione_IxrolixDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function FillByNumOrdine(ByVal dataTable As RSDataSet.Rs_Produzione_IxrolixDataTable, ByVal num_ordine As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (num_ordine Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(num_ordine,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function FillByNumOrdineProduzione(ByVal dataTable As RSDataSet.Rs_Produzione_IxrolixDataTable, ByVal id_ordine_produzione_rs As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id_ordine_produzione_rs,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataTable As RSDataSet.Rs_Produzione_IxrolixDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
    
End Namespace
