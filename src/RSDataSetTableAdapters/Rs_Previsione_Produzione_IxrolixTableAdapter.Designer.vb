Option Strict Off
Option Explicit On

Namespace RSDataSetTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Rs_Previsione_Produzione_IxrolixTableAdapter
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
            tableMapping.DataSetTable = "Rs_Previsione_Produzione_Ixrolix"
            tableMapping.ColumnMappings.Add("tipo_riga", "tipo_riga")
            tableMapping.ColumnMappings.Add("numero_ordine", "numero_ordine")
            tableMapping.ColumnMappings.Add("data_registrazione", "data_registrazione")
            tableMapping.ColumnMappings.Add("utente", "utente")
            tableMapping.ColumnMappings.Add("codice_articolo", "codice_articolo")
            tableMapping.ColumnMappings.Add("des_articolo", "des_articolo")
            tableMapping.ColumnMappings.Add("cod_fornitore", "cod_fornitore")
            tableMapping.ColumnMappings.Add("settimana_prev", "settimana_prev")
            tableMapping.ColumnMappings.Add("data_consegna_previsionale", "data_consegna_previsionale")
            tableMapping.ColumnMappings.Add("qta_previsionale_uma93", "qta_previsionale_uma93")
            tableMapping.ColumnMappings.Add("um_acq", "um_acq")
            tableMapping.ColumnMappings.Add("data_consegna", "data_consegna")
            tableMapping.ColumnMappings.Add("qta_da_consegnare_uma93", "qta_da_consegnare_uma93")
            tableMapping.ColumnMappings.Add("um_interna", "um_interna")
            tableMapping.ColumnMappings.Add("qta_da_consegnare_in_um_interna", "qta_da_consegnare_in_um_interna")
            tableMapping.ColumnMappings.Add("vecchia_qta_consegna_uma", "vecchia_qta_consegna_uma")
            tableMapping.ColumnMappings.Add("vecchia_data_consegna", "vecchia_data_consegna")
            tableMapping.ColumnMappings.Add("vecchia_versione_disegno", "vecchia_versione_disegno")
            tableMapping.ColumnMappings.Add("qta_ordine_progr_annuo93", "qta_ordine_progr_annuo93")
            tableMapping.ColumnMappings.Add("ultima_bolla_ricevuta", "ultima_bolla_ricevuta")
            tableMapping.ColumnMappings.Add("data_ultima_bolla_ricevuta", "data_ultima_bolla_ricevuta")
            tableMapping.ColumnMappings.Add("qta_non_evasa93", "qta_non_evasa93")
            tableMapping.ColumnMappings.Add("prog_riga_commento", "prog_riga_commento")
            tableMapping.ColumnMappings.Add("riga_commento", "riga_commento")
            tableMapping.ColumnMappings.Add("versione_disegno", "versione_disegno")
            tableMapping.ColumnMappings.Add("file_name", "file_name")
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("data_file", "data_file")
            tableMapping.ColumnMappings.Add("dimensioni_file", "dimensioni_file")
            tableMapping.ColumnMappings.Add("data_ins", "data_ins")
            tableMapping.ColumnMappings.Add("flg_elaborato", "flg_elaborato")
            tableMapping.ColumnMappings.Add("flg_canc", "flg_canc")
            tableMapping.ColumnMappings.Add("id_progressivo", "id_progressivo")
            tableMapping.ColumnMappings.Add("CodicePresente", "CodicePresente")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM Rs_Previsione_Produzione_Ixrolix WHERE (file_name = @Original_file_name) AND (ID = " & _
                "@Original_ID)"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_file_name", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, 0, 0, "file_name", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO Rs_Previsione_Produzione_Ixrolix (tipo_riga, numero_ordine, data_registrazione, utente, " & _
                "codice_articolo, des_articolo, cod_fornitore, settimana_prev, data_consegna_previsionale, " & _
                "qta_previsionale_uma93, um_acq, data_consegna, qta_da_consegnare_uma93, um_interna, " & _
                "qta_da_consegnare_in_um_interna, vecchia_qta_consegna_uma, vecchia_data_consegna, " & _
                "vecchia_versione_disegno, qta_ordine_progr_annuo93, ultima_bolla_ricevuta, " & _
                "data_ultima_bolla_ricevuta, qta_non_evasa93, prog_riga_commento, riga_commento, versione_disegno, " & _
                "file_name, ID, data_file, dimensioni_file, data_ins, flg_elaborato, flg_canc) VALUES (@tipo_riga, " & _
                "@numero_ordine, @data_registrazione, @utente, @codice_articolo, @des_articolo, @cod_fornitore, " & _
                "@settimana_prev, @data_consegna_previsionale, @qta_previsionale_uma93, @um_acq, @data_consegna, " & _
                "@qta_da_consegnare_uma93, @um_interna, @qta_da_consegnare_in_um_interna, @vecchia_qta_consegna_uma, " & _
                "@vecchia_data_consegna, @vecchia_versione_disegno, @qta_ordine_progr_annuo93, " & _
                "@ultima_bolla_ricevuta, @data_ultima_bolla_ricevuta, @qta_non_evasa93, @prog_riga_commento, " & _
                "@riga_commento, @versione_disegno, @file_name, @ID, @data_file, @dimensioni_file, @data_ins, " & _
                "@flg_elaborato, @flg_canc); SELECT tipo_riga, numero_ordine, data_registrazione, utente, " & _
                "codice_articolo, des_articolo, cod_fornitore, settimana_prev, data_consegna_previsionale, " & _
                "qta_previsionale_uma93, um_acq, data_consegna, qta_da_consegnare_uma93, um_interna, " & _
                "qta_da_consegnare_in_um_interna, vecchia_qta_consegna_uma, vecchia_data_consegna, " & _
                "vecchia_versione_disegno, qta_ordine_progr_annuo93, ultima_bolla_ricevuta, " & _
                "data_ultima_bolla_ricevuta, qta_non_evasa93, prog_riga_commento, riga_commento, versione_disegno, " & _
                "file_name, ID, data_file, dimensioni_file, data_ins, flg_elaborato, flg_canc, id_progressivo FROM " & _
                "Rs_Previsione_Produzione_Ixrolix WHERE (id_progressivo = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tipo_riga", System.Data.SqlDbType.NVarChar, 1, "tipo_riga"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@numero_ordine", System.Data.SqlDbType.NVarChar, 7, "numero_ordine"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@data_registrazione", System.Data.SqlDbType.DateTime, 0, "data_registrazione"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@utente", System.Data.SqlDbType.NVarChar, 10, "utente"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@codice_articolo", System.Data.SqlDbType.NVarChar, 50, "codice_articolo"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@des_articolo", System.Data.SqlDbType.NVarChar, 50, "des_articolo"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cod_fornitore", System.Data.SqlDbType.NVarChar, 50, "cod_fornitore"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@settimana_prev", System.Data.SqlDbType.Int, 0, "settimana_prev"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@data_consegna_previsionale", System.Data.SqlDbType.DateTime, 0, "data_consegna_previsionale"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@qta_previsionale_uma93", System.Data.SqlDbType.Int, 0, "qta_previsionale_uma93"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@um_acq", System.Data.SqlDbType.NVarChar, 2, "um_acq"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@data_consegna", System.Data.SqlDbType.DateTime, 0, "data_consegna"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@qta_da_consegnare_uma93", System.Data.SqlDbType.Int, 0, "qta_da_consegnare_uma93"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@um_interna", System.Data.SqlDbType.NVarChar, 2, "um_interna"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@qta_da_consegnare_in_um_interna", System.Data.SqlDbType.Int, 0, "qta_da_consegnare_in_um_interna"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@vecchia_qta_consegna_uma", System.Data.SqlDbType.Int, 0, "vecchia_qta_consegna_uma"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@vecchia_data_consegna", System.Data.SqlDbType.DateTime, 0, "vecchia_data_consegna"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@vecchia_versione_disegno", System.Data.SqlDbType.NVarChar, 1, "vecchia_versione_disegno"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@qta_ordine_progr_annuo93", System.Data.SqlDbType.Int, 0, "qta_ordine_progr_annuo93"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ultima_bolla_ricevuta", System.Data.SqlDbType.NVarChar, 15, "ultima_bolla_ricevuta"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@data_ultima_bolla_ricevuta", System.Data.SqlDbType.NVarChar, 8, "data_ultima_bolla_ricevuta"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@qta_non_evasa93", System.Data.SqlDbType.Int, 0, "qta_non_evasa93"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_riga_commento", System.Data.SqlDbType.NVarChar, 2, "prog_riga_commento"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@riga_commento", System.Data.SqlDbType.NVarChar, 50, "riga_commento"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@versione_disegno", System.Data.SqlDbType.NVarChar, 1, "versione_disegno"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@file_name", System.Data.SqlDbType.NVarChar, 50, "file_name"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ID", System.Data.SqlDbType.Int, 0, "ID"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@data_file", System.Data.SqlDbType.DateTime, 0, "data_file"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@dimensioni_file", System.Data.SqlDbType.BigInt, 0, "dimensioni_file"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@data_ins", System.Data.SqlDbType.DateTime, 0, "data_ins"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@flg_elaborato", System.Data.SqlDbType.Bit, 0, "flg_elaborato"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@flg_canc", System.Data.SqlDbType.Bit, 0, "flg_canc"))
            Me._adapter.UpdateCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE Rs_Previsione_Produzione_Ixrolix SET tipo_riga = @tipo_riga, numero_ordine = @numero_ordine, " & _
                "data_registrazione = @data_registrazione, utente = @utente, codice_articolo = @codice_articolo, " & _
                "des_articolo = @des_articolo, cod_fornitore = @cod_fornitore, settimana_prev = @settimana_prev, " & _
                "data_consegna_previsionale = @data_consegna_previsionale, qta_previsionale_uma93 = " & _
                "@qta_previsionale_uma93, um_acq = @um_acq, data_consegna = @data_consegna, qta_da_consegnare_uma93 " & _
                "= @qta_da_consegnare_uma93, um_interna = @um_interna, qta_da_consegnare_in_um_interna = " & _
                "@qta_da_consegnare_in_um_interna, vecchia_qta_consegna_uma = @vecchia_qta_consegna_uma, " & _
                "vecchia_data_consegna = @vecchia_data_consegna, vecchia_versione_disegno = " & _
                "@vecchia_versione_disegno, qta_ordine_progr_annuo93 = @qta_ordine_progr_annuo93, " & _
                "ultima_bolla_ricevuta = @ultima_bolla_ricevuta, data_ultima_bolla_ricevuta = " & _
                "@data_ultima_bolla_ricevuta, qta_non_evasa93 = @qta_non_evasa93, prog_riga_commento = " & _
                "@prog_riga_commento, riga_commento = @riga_commento, versione_disegno = @versione_disegno, " & _
                "file_name = @file_name, ID = @ID, data_file = @data_file, dimensioni_file = @dimensioni_file, " & _
                "data_ins = @data_ins, flg_elaborato = @flg_elaborato, flg_canc = @flg_canc WHERE (file_name = " & _
                "@Original_file_name) AND (ID = @Original_ID)"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tipo_riga", System.Data.SqlDbType.NVarChar, 1, "tipo_riga"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@numero_ordine", System.Data.SqlDbType.NVarChar, 7, "numero_ordine"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@data_registrazione", System.Data.SqlDbType.DateTime, 0, "data_registrazione"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@utente", System.Data.SqlDbType.NVarChar, 10, "utente"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@codice_articolo", System.Data.SqlDbType.NVarChar, 50, "codice_articolo"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@des_articolo", System.Data.SqlDbType.NVarChar, 50, "des_articolo"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cod_fornitore", System.Data.SqlDbType.NVarChar, 50, "cod_fornitore"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@settimana_prev", System.Data.SqlDbType.Int, 0, "settimana_prev"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@data_consegna_previsionale", System.Data.SqlDbType.DateTime, 0, "data_consegna_previsionale"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@qta_previsionale_uma93", System.Data.SqlDbType.Int, 0, "qta_previsionale_uma93"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@um_acq", System.Data.SqlDbType.NVarChar, 2, "um_acq"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@data_consegna", System.Data.SqlDbType.DateTime, 0, "data_consegna"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@qta_da_consegnare_uma93", System.Data.SqlDbType.Int, 0, "qta_da_consegnare_uma93"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@um_interna", System.Data.SqlDbType.NVarChar, 2, "um_interna"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@qta_da_consegnare_in_um_interna", System.Data.SqlDbType.Int, 0, "qta_da_consegnare_in_um_interna"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@vecchia_qta_consegna_uma", System.Data.SqlDbType.Int, 0, "vecchia_qta_consegna_uma"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@vecchia_data_consegna", System.Data.SqlDbType.DateTime, 0, "vecchia_data_consegna"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@vecchia_versione_disegno", System.Data.SqlDbType.NVarChar, 1, "vecchia_versione_disegno"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@qta_ordine_progr_annuo93", System.Data.SqlDbType.Int, 0, "qta_ordine_progr_annuo93"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ultima_bolla_ricevuta", System.Data.SqlDbType.NVarChar, 15, "ultima_bolla_ricevuta"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@data_ultima_bolla_ricevuta", System.Data.SqlDbType.NVarChar, 8, "data_ultima_bolla_ricevuta"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@qta_non_evasa93", System.Data.SqlDbType.Int, 0, "qta_non_evasa93"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_riga_commento", System.Data.SqlDbType.NVarChar, 2, "prog_riga_commento"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@riga_commento", System.Data.SqlDbType.NVarChar, 50, "riga_commento"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@versione_disegno", System.Data.SqlDbType.NVarChar, 1, "versione_disegno"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@file_name", System.Data.SqlDbType.NVarChar, 50, "file_name"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ID", System.Data.SqlDbType.Int, 0, "ID"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@data_file", System.Data.SqlDbType.DateTime, 0, "data_file"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@dimensioni_file", System.Data.SqlDbType.BigInt, 0, "dimensioni_file"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@data_ins", System.Data.SqlDbType.DateTime, 0, "data_ins"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@flg_elaborato", System.Data.SqlDbType.Bit, 0, "flg_elaborato"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@flg_canc", System.Data.SqlDbType.Bit, 0, "flg_canc"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_file_name", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, 0, 0, "file_name", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.GalriDor.My.MySettings.Default.CnnContact
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT P.tipo_riga, P.numero_ordine, P.data_registrazione, P.utente, P.codice_articolo, " & _
                "P.des_articolo, P.cod_fornitore, P.settimana_prev, P.data_consegna_previsionale, " & _
                "P.qta_previsionale_uma93, P.um_acq, P.data_consegna, P.qta_da_consegnare_uma93, P.um_interna, " & _
                "P.qta_da_consegnare_in_um_interna, P.vecchia_qta_consegna_uma, P.vecchia_data_consegna, " & _
                "P.vecchia_versione_disegno, P.qta_ordine_progr_annuo93, P.ultima_bolla_ricevuta, " & _
                "P.data_ultima_bolla_ricevuta, P.qta_non_evasa93, P.prog_riga_commento, P.riga_commento, " & _
                "P.versione_disegno, P.file_name, P.ID, P.data_file, P.dimensioni_file, P.data_ins, P.flg_elaborato, " & _
                "P.flg_canc, P.id_progressivo, A.codice_articolo AS CodicePresente FROM " & _
                "Rs_Previsione_Produzione_Ixrolix AS P LEFT OUTER JOIN Rs_Articolo_Distinta AS A ON " & _
                "A.codice_articolo = P.codice_articolo WHERE (P.file_name = @file_name)"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New System.Data.SqlClient.SqlParameter("@file_name", System.Data.SqlDbType.NVarChar, 50, "file_name"))
        End Sub
        
        Public Overloads Overridable Function FillByFileName(ByVal dataTable As RSDataSet.Rs_Previsione_Produzione_IxrolixDataTable, ByVal file_name As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (file_name Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(file_name,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataTable As RSDataSet.Rs_Previsione_Produzione_IxrolixDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
    
End Namespace
