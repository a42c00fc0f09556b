Option Strict Off
Option Explicit On

Partial Public Class RSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Rs_TMP_Produzione_IxrolixRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdimensione_fileNull() As Boolean
            Return Me.IsNull(Me.tableRs_TMP_Produzione_Ixrolix.dimensione_fileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdimensione_fileNull()
            Me(Me.tableRs_TMP_Produzione_Ixrolix.dimensione_fileColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Rs_Produzione_IxrolixRow
        Inherits Global.System.Data.DataRow
        
        Private tableRs_Produzione_Ixrolix As Rs_Produzione_IxrolixDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRs_Produzione_Ixrolix = CType(Me.Table,Rs_Produzione_IxrolixDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property num_ordine() As String
            Get
                Return CType(Me(Me.tableRs_Produzione_Ixrolix.num_ordineColumn),String)
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.num_ordineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_ordine() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.data_ordineColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'data_ordine' nella tabella 'Rs_Produzione_Ixrolix' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.data_ordineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valore_scelta() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.valore_sceltaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'valore_scelta' nella tabella 'Rs_Produzione_Ixrolix' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.valore_sceltaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codice_articolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.codice_articoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'codice_articolo' nella tabella 'Rs_Produzione_Ixrolix' è DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.codice_articoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_inizio_produzione() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.data_inizio_produzioneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'data_inizio_produzione' nella tabella 'Rs_Produzione_Ixrolix' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.data_inizio_produzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codice_stabilimento() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.codice_stabilimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'codice_stabilimento' nella tabella 'Rs_Produzione_Ixrolix' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.codice_stabilimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property linea_produzione() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.linea_produzioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'linea_produzione' nella tabella 'Rs_Produzione_Ixrolix' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.linea_produzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.qtaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'qta' nella tabella 'Rs_Produzione_Ixrolix' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.qtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property descrizione_articolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.descrizione_articoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'descrizione_articolo' nella tabella 'Rs_Produzione_Ixrolix' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.descrizione_articoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codice_ean() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.codice_eanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'codice_ean' nella tabella 'Rs_Produzione_Ixrolix' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.codice_eanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property versione_disegno() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.versione_disegnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'versione_disegno' nella tabella 'Rs_Produzione_Ixrolix' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.versione_disegnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flag_blocco() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.flag_bloccoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'flag_blocco' nella tabella 'Rs_Produzione_Ixrolix' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.flag_bloccoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flag_nuovo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.flag_nuovoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'flag_nuovo' nella tabella 'Rs_Produzione_Ixrolix' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.flag_nuovoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flag_eliminato() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.flag_eliminatoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'flag_eliminato' nella tabella 'Rs_Produzione_Ixrolix' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.flag_eliminatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_ins() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.data_insColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'data_ins' nella tabella 'Rs_Produzione_Ixrolix' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.data_insColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user_ins() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.user_insColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'user_ins' nella tabella 'Rs_Produzione_Ixrolix' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.user_insColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_mod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.data_modColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'data_mod' nella tabella 'Rs_Produzione_Ixrolix' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.data_modColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user_mod() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.user_modColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'user_mod' nella tabella 'Rs_Produzione_Ixrolix' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.user_modColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stato_produzione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.stato_produzioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'stato_produzione' nella tabella 'Rs_Produzione_Ixrolix' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.stato_produzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stato_ordine() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.stato_ordineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'stato_ordine' nella tabella 'Rs_Produzione_Ixrolix' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.stato_ordineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stato() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.statoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'stato' nella tabella 'Rs_Produzione_Ixrolix' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.statoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_ordine_produzione_rs() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.id_ordine_produzione_rsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'id_ordine_produzione_rs' nella tabella 'Rs_Produzione_Ixrolix'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.id_ordine_produzione_rsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rs_Ordine_ProduzioneRow() As Rs_Ordine_ProduzioneRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Rs_Ordine_Produzione_Rs_Produzione_Ixrolix")),Rs_Ordine_ProduzioneRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Rs_Ordine_Produzione_Rs_Produzione_Ixrolix"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdata_ordineNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix.data_ordineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdata_ordineNull()
            Me(Me.tableRs_Produzione_Ixrolix.data_ordineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isvalore_sceltaNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix.valore_sceltaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setvalore_sceltaNull()
            Me(Me.tableRs_Produzione_Ixrolix.valore_sceltaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscodice_articoloNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix.codice_articoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcodice_articoloNull()
            Me(Me.tableRs_Produzione_Ixrolix.codice_articoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdata_inizio_produzioneNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix.data_inizio_produzioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdata_inizio_produzioneNull()
            Me(Me.tableRs_Produzione_Ixrolix.data_inizio_produzioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscodice_stabilimentoNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix.codice_stabilimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcodice_stabilimentoNull()
            Me(Me.tableRs_Produzione_Ixrolix.codice_stabilimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Islinea_produzioneNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix.linea_produzioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setlinea_produzioneNull()
            Me(Me.tableRs_Produzione_Ixrolix.linea_produzioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsqtaNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix.qtaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetqtaNull()
            Me(Me.tableRs_Produzione_Ixrolix.qtaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdescrizione_articoloNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix.descrizione_articoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdescrizione_articoloNull()
            Me(Me.tableRs_Produzione_Ixrolix.descrizione_articoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscodice_eanNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix.codice_eanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcodice_eanNull()
            Me(Me.tableRs_Produzione_Ixrolix.codice_eanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isversione_disegnoNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix.versione_disegnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setversione_disegnoNull()
            Me(Me.tableRs_Produzione_Ixrolix.versione_disegnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isflag_bloccoNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix.flag_bloccoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setflag_bloccoNull()
            Me(Me.tableRs_Produzione_Ixrolix.flag_bloccoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isflag_nuovoNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix.flag_nuovoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setflag_nuovoNull()
            Me(Me.tableRs_Produzione_Ixrolix.flag_nuovoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isflag_eliminatoNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix.flag_eliminatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setflag_eliminatoNull()
            Me(Me.tableRs_Produzione_Ixrolix.flag_eliminatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdata_insNull() As Boolean
            Return Me.IsNull(Me.tableRs_Produzione_Ixrolix.data_insColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdata_insNull()
            Me(Me.tableRs_Produzione_Ixrolix.data_insColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
