Option Strict Off
Option Explicit On

Partial Public Class RSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Rs_Nodi_Distinta_StoricoRow
        Inherits Global.System.Data.DataRow
        
        Private tableRs_Nodi_Distinta_Storico As Rs_Nodi_Distinta_StoricoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_padre_fk() As Integer
            Get
                Return CType(Me(Me.tableRs_Nodi_Distinta_Storico.id_padre_fkColumn),Integer)
            End Get
            Set
                Me(Me.tableRs_Nodi_Distinta_Storico.id_padre_fkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_articolo() As String
            Get
                Return CType(Me(Me.tableRs_Nodi_Distinta_Storico.id_articoloColumn),String)
            End Get
            Set
                Me(Me.tableRs_Nodi_Distinta_Storico.id_articoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property seq() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Nodi_Distinta_Storico.seqColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'seq' nella tabella 'Rs_Nodi_Distinta_Storico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Nodi_Distinta_Storico.seqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qta() As Integer
            Get
                Return CType(Me(Me.tableRs_Nodi_Distinta_Storico.qtaColumn),Integer)
            End Get
            Set
                Me(Me.tableRs_Nodi_Distinta_Storico.qtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rs_DistintaRow() As Rs_DistintaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Rs_Distinta_Rs_Nodi_Distinta_Storico")),Rs_DistintaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Rs_Distinta_Rs_Nodi_Distinta_Storico"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsseqNull() As Boolean
            Return Me.IsNull(Me.tableRs_Nodi_Distinta_Storico.seqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetseqNull()
            Me(Me.tableRs_Nodi_Distinta_Storico.seqColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Rs_Articolo_Distinta_StoricoRow
        Inherits Global.System.Data.DataRow
        
        Private tableRs_Articolo_Distinta_Storico As Rs_Articolo_Distinta_StoricoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRs_Articolo_Distinta_Storico = CType(Me.Table,Rs_Articolo_Distinta_StoricoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableRs_Articolo_Distinta_Storico.idColumn),Integer)
            End Get
            Set
                Me(Me.tableRs_Articolo_Distinta_Storico.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codice_articolo() As String
            Get
                Return CType(Me(Me.tableRs_Articolo_Distinta_Storico.codice_articoloColumn),String)
            End Get
            Set
                Me(Me.tableRs_Articolo_Distinta_Storico.codice_articoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data() As Date
            Get
                Return CType(Me(Me.tableRs_Articolo_Distinta_Storico.dataColumn),Date)
            End Get
            Set
                Me(Me.tableRs_Articolo_Distinta_Storico.dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codice_libretto() As String
            Get
                Return CType(Me(Me.tableRs_Articolo_Distinta_Storico.codice_librettoColumn),String)
            End Get
            Set
                Me(Me.tableRs_Articolo_Distinta_Storico.codice_librettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flg_nuovo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRs_Articolo_Distinta_Storico.flg_nuovoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'flg_nuovo' nella tabella 'Rs_Articolo_Distinta_Storico'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Articolo_Distinta_Storico.flg_nuovoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dta_ins() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRs_Articolo_Distinta_Storico.dta_insColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'dta_ins' nella tabella 'Rs_Articolo_Distinta_Storico'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Articolo_Distinta_Storico.dta_insColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dta_mod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRs_Articolo_Distinta_Storico.dta_modColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'dta_mod' nella tabella 'Rs_Articolo_Distinta_Storico'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Articolo_Distinta_Storico.dta_modColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user_ins() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Articolo_Distinta_Storico.user_insColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'user_ins' nella tabella 'Rs_Articolo_Distinta_Storico'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Articolo_Distinta_Storico.user_insColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user_mod() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Articolo_Distinta_Storico.user_modColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'user_mod' nella tabella 'Rs_Articolo_Distinta_Storico'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Articolo_Distinta_Storico.user_modColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flg_modifica() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRs_Articolo_Distinta_Storico.flg_modificaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'flg_modifica' nella tabella 'Rs_Articolo_Distinta_Stori"& _ 
                            "co' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Articolo_Distinta_Storico.flg_modificaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isflg_nuovoNull() As Boolean
            Return Me.IsNull(Me.tableRs_Articolo_Distinta_Storico.flg_nuovoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setflg_nuovoNull()
            Me(Me.tableRs_Articolo_Distinta_Storico.flg_nuovoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdta_insNull() As Boolean
            Return Me.IsNull(Me.tableRs_Articolo_Distinta_Storico.dta_insColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdta_insNull()
            Me(Me.tableRs_Articolo_Distinta_Storico.dta_insColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdta_modNull() As Boolean
            Return Me.IsNull(Me.tableRs_Articolo_Distinta_Storico.dta_modColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdta_modNull()
            Me(Me.tableRs_Articolo_Distinta_Storico.dta_modColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuser_insNull() As Boolean
            Return Me.IsNull(Me.tableRs_Articolo_Distinta_Storico.user_insColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuser_insNull()
            Me(Me.tableRs_Articolo_Distinta_Storico.user_insColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuser_modNull() As Boolean
            Return Me.IsNull(Me.tableRs_Articolo_Distinta_Storico.user_modColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuser_modNull()
            Me(Me.tableRs_Articolo_Distinta_Storico.user_modColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isflg_modificaNull() As Boolean
            Return Me.IsNull(Me.tableRs_Articolo_Distinta_Storico.flg_modificaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setflg_modificaNull()
            Me(Me.tableRs_Articolo_Distinta_Storico.flg_modificaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Rs_Produzione_Ixrolix_QRow
        Inherits Global.System.Data.DataRow
        
        Private tableRs_Produzione_Ixrolix_Q As Rs_Produzione_Ixrolix_QDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRs_Produzione_Ixrolix_Q = CType(Me.Table,Rs_Produzione_Ixrolix_QDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property num_ordine() As String
            Get
                Return CType(Me(Me.tableRs_Produzione_Ixrolix_Q.num_ordineColumn),String)
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix_Q.num_ordineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_ordine() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix_Q.data_ordineColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'data_ordine' nella tabella 'Rs_Produzione_Ixrolix_Q' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix_Q.data_ordineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valore_scelta() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix_Q.valore_sceltaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'valore_scelta' nella tabella 'Rs_Produzione_Ixrolix_Q' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix_Q.valore_sceltaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codice_articolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix_Q.codice_articoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'codice_articolo' nella tabella 'Rs_Produzione_Ixrolix_Q' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix_Q.codice_articoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_inizio_produzione() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix_Q.data_inizio_produzioneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'data_inizio_produzione' nella tabella 'Rs_Produzione_Ixrolix_Q"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix_Q.data_inizio_produzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codice_stabilimento() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix_Q.codice_stabilimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'codice_stabilimento' nella tabella 'Rs_Produzione_Ixrolix_Q"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix_Q.codice_stabilimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property linea_produzione() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix_Q.linea_produzioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'linea_produzione' nella tabella 'Rs_Produzione_Ixrolix_Q' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix_Q.linea_produzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix_Q.qtaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'qta' nella tabella 'Rs_Produzione_Ixrolix_Q' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix_Q.qtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property descrizione_articolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix_Q.descrizione_articoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'descrizione_articolo' nella tabella 'Rs_Produzione_Ixrolix_"& _ 
                            "Q' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix_Q.descrizione_articoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codice_ean() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix_Q.codice_eanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'codice_ean' nella tabella 'Rs_Produzione_Ixrolix_Q' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix_Q.codice_eanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property versione_disegno() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix_Q.versione_disegnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'versione_disegno' nella tabella 'Rs_Produzione_Ixrolix_Q' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix_Q.versione_disegnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flag_blocco() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix_Q.flag_bloccoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'flag_blocco' nella tabella 'Rs_Produzione_Ixrolix_Q' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix_Q.flag_bloccoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stato_ordine() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix_Q.stato_ordineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'stato_ordine' nella tabella 'Rs_Produzione_Ixrolix_Q' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix_Q.stato_ordineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flag_nuovo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix_Q.flag_nuovoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'flag_nuovo' nella tabella 'Rs_Produzione_Ixrolix_Q' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix_Q.flag_nuovoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flag_eliminato() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix_Q.flag_eliminatoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'flag_eliminato' nella tabella 'Rs_Produzione_Ixrolix_Q' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix_Q.flag_eliminatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stato() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix_Q.statoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'stato' nella tabella 'Rs_Produzione_Ixrolix_Q' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix_Q.statoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
