Option Strict Off
Option Explicit On

Partial Public Class RSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Rs_TMP_Previsione_ProduzioneRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setvecchia_qta_consegna_umaNull()
            Me(Me.tableRs_TMP_Previsione_Produzione.vecchia_qta_consegna_umaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isvecchia_data_consegnaNull() As Boolean
            Return Me.IsNull(Me.tableRs_TMP_Previsione_Produzione.vecchia_data_consegnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setvecchia_data_consegnaNull()
            Me(Me.tableRs_TMP_Previsione_Produzione.vecchia_data_consegnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isvecchia_versione_disegnoNull() As Boolean
            Return Me.IsNull(Me.tableRs_TMP_Previsione_Produzione.vecchia_versione_disegnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setvecchia_versione_disegnoNull()
            Me(Me.tableRs_TMP_Previsione_Produzione.vecchia_versione_disegnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isqta_ordine_progr_annuo93Null() As Boolean
            Return Me.IsNull(Me.tableRs_TMP_Previsione_Produzione.qta_ordine_progr_annuo93Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setqta_ordine_progr_annuo93Null()
            Me(Me.tableRs_TMP_Previsione_Produzione.qta_ordine_progr_annuo93Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isultima_bolla_ricevutaNull() As Boolean
            Return Me.IsNull(Me.tableRs_TMP_Previsione_Produzione.ultima_bolla_ricevutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setultima_bolla_ricevutaNull()
            Me(Me.tableRs_TMP_Previsione_Produzione.ultima_bolla_ricevutaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdata_ultima_bolla_ricevutaNull() As Boolean
            Return Me.IsNull(Me.tableRs_TMP_Previsione_Produzione.data_ultima_bolla_ricevutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdata_ultima_bolla_ricevutaNull()
            Me(Me.tableRs_TMP_Previsione_Produzione.data_ultima_bolla_ricevutaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isqta_non_evasa93Null() As Boolean
            Return Me.IsNull(Me.tableRs_TMP_Previsione_Produzione.qta_non_evasa93Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setqta_non_evasa93Null()
            Me(Me.tableRs_TMP_Previsione_Produzione.qta_non_evasa93Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isprog_riga_commentoNull() As Boolean
            Return Me.IsNull(Me.tableRs_TMP_Previsione_Produzione.prog_riga_commentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setprog_riga_commentoNull()
            Me(Me.tableRs_TMP_Previsione_Produzione.prog_riga_commentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isriga_commentoNull() As Boolean
            Return Me.IsNull(Me.tableRs_TMP_Previsione_Produzione.riga_commentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setriga_commentoNull()
            Me(Me.tableRs_TMP_Previsione_Produzione.riga_commentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isversione_disegnoNull() As Boolean
            Return Me.IsNull(Me.tableRs_TMP_Previsione_Produzione.versione_disegnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setversione_disegnoNull()
            Me(Me.tableRs_TMP_Previsione_Produzione.versione_disegnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfineNull() As Boolean
            Return Me.IsNull(Me.tableRs_TMP_Previsione_Produzione.fineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfineNull()
            Me(Me.tableRs_TMP_Previsione_Produzione.fineColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Rs_Previsione_Produzione_IxrolixRow
        Inherits Global.System.Data.DataRow
        
        Private tableRs_Previsione_Produzione_Ixrolix As Rs_Previsione_Produzione_IxrolixDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRs_Previsione_Produzione_Ixrolix = CType(Me.Table,Rs_Previsione_Produzione_IxrolixDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipo_riga() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.tipo_rigaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tipo_riga' nella tabella 'Rs_Previsione_Produzione_Ixrolix' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.tipo_rigaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numero_ordine() As String
            Get
                Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.numero_ordineColumn),String)
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.numero_ordineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_registrazione() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.data_registrazioneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'data_registrazione' nella tabella 'Rs_Previsione_Produzione_S"& _ 
                            "meg' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.data_registrazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property utente() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.utenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'utente' nella tabella 'Rs_Previsione_Produzione_Ixrolix' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.utenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codice_articolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.codice_articoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'codice_articolo' nella tabella 'Rs_Previsione_Produzione_Sme"& _ 
                            "g' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.codice_articoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property des_articolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.des_articoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'des_articolo' nella tabella 'Rs_Previsione_Produzione_Ixrolix"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.des_articoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cod_fornitore() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.cod_fornitoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cod_fornitore' nella tabella 'Rs_Previsione_Produzione_Ixrolix"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.cod_fornitoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property settimana_prev() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.settimana_prevColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'settimana_prev' nella tabella 'Rs_Previsione_Produzione_Ixrolix"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.settimana_prevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_consegna_previsionale() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.data_consegna_previsionaleColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'data_consegna_previsionale' nella tabella 'Rs_Previsione_Pro"& _ 
                            "duzione_Ixrolix' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.data_consegna_previsionaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qta_previsionale_uma93() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.qta_previsionale_uma93Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'qta_previsionale_uma93' nella tabella 'Rs_Previsione_Produzi"& _ 
                            "one_Ixrolix' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.qta_previsionale_uma93Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property um_acq() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.um_acqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'um_acq' nella tabella 'Rs_Previsione_Produzione_Ixrolix' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.um_acqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_consegna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.data_consegnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'data_consegna' nella tabella 'Rs_Previsione_Produzione_Ixrolix"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.data_consegnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qta_da_consegnare_uma93() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.qta_da_consegnare_uma93Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'qta_da_consegnare_uma93' nella tabella 'Rs_Previsione_Produz"& _ 
                            "ione_Ixrolix' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.qta_da_consegnare_uma93Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property um_interna() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.um_internaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'um_interna' nella tabella 'Rs_Previsione_Produzione_Ixrolix' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.um_internaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qta_da_consegnare_in_um_interna() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.qta_da_consegnare_in_um_internaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'qta_da_consegnare_in_um_interna' nella tabella 'Rs_Prevision"& _ 
                            "e_Produzione_Ixrolix' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.qta_da_consegnare_in_um_internaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vecchia_qta_consegna_uma() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.vecchia_qta_consegna_umaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'vecchia_qta_consegna_uma' nella tabella 'Rs_Previsione_Produz"& _ 
                            "ione_Ixrolix' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.vecchia_qta_consegna_umaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vecchia_data_consegna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.vecchia_data_consegnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'vecchia_data_consegna' nella tabella 'Rs_Previsione_Produzio"& _ 
                            "ne_Ixrolix' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.vecchia_data_consegnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vecchia_versione_disegno() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.vecchia_versione_disegnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'vecchia_versione_disegno' nella tabella 'Rs_Previsione_Produz"& _ 
                            "ione_Ixrolix' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.vecchia_versione_disegnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qta_ordine_progr_annuo93() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.qta_ordine_progr_annuo93Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'qta_ordine_progr_annuo93' nella tabella 'Rs_Previsione_Produz"& _ 
                            "ione_Ixrolix' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.qta_ordine_progr_annuo93Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ultima_bolla_ricevuta() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.ultima_bolla_ricevutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ultima_bolla_ricevuta' nella tabella 'Rs_Previsione_Produzione"& _ 
                            "_Ixrolix' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.ultima_bolla_ricevutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_ultima_bolla_ricevuta() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.data_ultima_bolla_ricevutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'data_ultima_bolla_ricevuta' nella tabella 'Rs_Previsione_Prod"& _ 
                            "uzione_Ixrolix' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.data_ultima_bolla_ricevutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qta_non_evasa93() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.qta_non_evasa93Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'qta_non_evasa93' nella tabella 'Rs_Previsione_Produzione_Sme"& _ 
                            "g' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.qta_non_evasa93Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prog_riga_commento() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.prog_riga_commentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'prog_riga_commento' nella tabella 'Rs_Previsione_Produzione_S"& _ 
                            "meg' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.prog_riga_commentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property riga_commento() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Previsione_Produzione_Ixrolix.riga_commentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'riga_commento' nella tabella 'Rs_Previsione_Produzione_Ixrolix' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Previsione_Produzione_Ixrolix.riga_commentoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
