Option Strict Off
Option Explicit On

Partial Public Class DSReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rptSpedizioneRow
        Inherits Global.System.Data.DataRow
        
        Private tablerptSpedizione As rptSpedizioneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotCassettoNull() As Boolean
            Return Me.IsNull(Me.tablerptSpedizione.TotCassettoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotCassettoNull()
            Me(Me.tablerptSpedizione.TotCassettoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSimboloNull() As Boolean
            Return Me.IsNull(Me.tablerptSpedizione.SimboloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSimboloNull()
            Me(Me.tablerptSpedizione.SimboloColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class rptDistintaBaseOrdineRow
        Inherits Global.System.Data.DataRow
        
        Private tablerptDistintaBaseOrdine As rptDistintaBaseOrdineDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerptDistintaBaseOrdine = CType(Me.Table,rptDistintaBaseOrdineDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_ordine_produzione_rs() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerptDistintaBaseOrdine.id_ordine_produzione_rsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'id_ordine_produzione_rs' nella tabella 'rptDistintaBaseOrdin"& _ 
                            "e' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptDistintaBaseOrdine.id_ordine_produzione_rsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_articolo() As String
            Get
                Return CType(Me(Me.tablerptDistintaBaseOrdine.id_articoloColumn),String)
            End Get
            Set
                Me(Me.tablerptDistintaBaseOrdine.id_articoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptDistintaBaseOrdine.descrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'descrizione' nella tabella 'rptDistintaBaseOrdine' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptDistintaBaseOrdine.descrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerptDistintaBaseOrdine.qtaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'qta' nella tabella 'rptDistintaBaseOrdine' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptDistintaBaseOrdine.qtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_ordine_produzione_rsNull() As Boolean
            Return Me.IsNull(Me.tablerptDistintaBaseOrdine.id_ordine_produzione_rsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_ordine_produzione_rsNull()
            Me(Me.tablerptDistintaBaseOrdine.id_ordine_produzione_rsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdescrizioneNull() As Boolean
            Return Me.IsNull(Me.tablerptDistintaBaseOrdine.descrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdescrizioneNull()
            Me(Me.tablerptDistintaBaseOrdine.descrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsqtaNull() As Boolean
            Return Me.IsNull(Me.tablerptDistintaBaseOrdine.qtaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetqtaNull()
            Me(Me.tablerptDistintaBaseOrdine.qtaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class rptOrdineProduzioneDistinteRow
        Inherits Global.System.Data.DataRow
        
        Private tablerptOrdineProduzioneDistinte As rptOrdineProduzioneDistinteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerptOrdineProduzioneDistinte = CType(Me.Table,rptOrdineProduzioneDistinteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codice_articolo() As String
            Get
                Return CType(Me(Me.tablerptOrdineProduzioneDistinte.codice_articoloColumn),String)
            End Get
            Set
                Me(Me.tablerptOrdineProduzioneDistinte.codice_articoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codice_libretto() As String
            Get
                Return CType(Me(Me.tablerptOrdineProduzioneDistinte.codice_librettoColumn),String)
            End Get
            Set
                Me(Me.tablerptOrdineProduzioneDistinte.codice_librettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tablerptOrdineProduzioneDistinte.idColumn),Integer)
            End Get
            Set
                Me(Me.tablerptOrdineProduzioneDistinte.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_padre_fk() As Integer
            Get
                Return CType(Me(Me.tablerptOrdineProduzioneDistinte.id_padre_fkColumn),Integer)
            End Get
            Set
                Me(Me.tablerptOrdineProduzioneDistinte.id_padre_fkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_articolo() As String
            Get
                Return CType(Me(Me.tablerptOrdineProduzioneDistinte.id_articoloColumn),String)
            End Get
            Set
                Me(Me.tablerptOrdineProduzioneDistinte.id_articoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property seq() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerptOrdineProduzioneDistinte.seqColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'seq' nella tabella 'rptOrdineProduzioneDistinte' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptOrdineProduzioneDistinte.seqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qta() As Integer
            Get
                Return CType(Me(Me.tablerptOrdineProduzioneDistinte.qtaColumn),Integer)
            End Get
            Set
                Me(Me.tablerptOrdineProduzioneDistinte.qtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idOrdineProduzione() As Integer
            Get
                Return CType(Me(Me.tablerptOrdineProduzioneDistinte.idOrdineProduzioneColumn),Integer)
            End Get
            Set
                Me(Me.tablerptOrdineProduzioneDistinte.idOrdineProduzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property num_ordine() As String
            Get
                Return CType(Me(Me.tablerptOrdineProduzioneDistinte.num_ordineColumn),String)
            End Get
            Set
                Me(Me.tablerptOrdineProduzioneDistinte.num_ordineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptOrdineProduzioneDistinte.descrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'descrizione' nella tabella 'rptOrdineProduzioneDistinte'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptOrdineProduzioneDistinte.descrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gruppoLibretto() As String
            Get
                Return CType(Me(Me.tablerptOrdineProduzioneDistinte.gruppoLibrettoColumn),String)
            End Get
            Set
                Me(Me.tablerptOrdineProduzioneDistinte.gruppoLibrettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property linea_produzione() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptOrdineProduzioneDistinte.linea_produzioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'linea_produzione' nella tabella 'rptOrdineProduzioneDist"& _ 
                            "inte' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptOrdineProduzioneDistinte.linea_produzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_inizio_produzione() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerptOrdineProduzioneDistinte.data_inizio_produzioneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'data_inizio_produzione' nella tabella 'rptOrdineProduzioneD"& _ 
                            "istinte' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptOrdineProduzioneDistinte.data_inizio_produzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qtaIxrolix() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerptOrdineProduzioneDistinte.qtaIxrolixColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'qtaIxrolix' nella tabella 'rptOrdineProduzioneDistinte' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptOrdineProduzioneDistinte.qtaIxrolixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsseqNull() As Boolean
            Return Me.IsNull(Me.tablerptOrdineProduzioneDistinte.seqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetseqNull()
            Me(Me.tablerptOrdineProduzioneDistinte.seqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdescrizioneNull() As Boolean
            Return Me.IsNull(Me.tablerptOrdineProduzioneDistinte.descrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdescrizioneNull()
            Me(Me.tablerptOrdineProduzioneDistinte.descrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Islinea_produzioneNull() As Boolean
            Return Me.IsNull(Me.tablerptOrdineProduzioneDistinte.linea_produzioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setlinea_produzioneNull()
            Me(Me.tablerptOrdineProduzioneDistinte.linea_produzioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdata_inizio_produzioneNull() As Boolean
            Return Me.IsNull(Me.tablerptOrdineProduzioneDistinte.data_inizio_produzioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdata_inizio_produzioneNull()
            Me(Me.tablerptOrdineProduzioneDistinte.data_inizio_produzioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsqtaIxrolixNull() As Boolean
            Return Me.IsNull(Me.tablerptOrdineProduzioneDistinte.qtaIxrolixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetqtaIxrolixNull()
            Me(Me.tablerptOrdineProduzioneDistinte.qtaIxrolixColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class rptDistintaListinoRow
        Inherits Global.System.Data.DataRow
        
        Private tablerptDistintaListino As rptDistintaListinoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerptDistintaListino = CType(Me.Table,rptDistintaListinoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tablerptDistintaListino.idColumn),Integer)
            End Get
            Set
                Me(Me.tablerptDistintaListino.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codice() As String
            Get
                Return CType(Me(Me.tablerptDistintaListino.codiceColumn),String)
            End Get
            Set
                Me(Me.tablerptDistintaListino.codiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property descrizione() As String
            Get
                Return CType(Me(Me.tablerptDistintaListino.descrizioneColumn),String)
            End Get
            Set
                Me(Me.tablerptDistintaListino.descrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_nodo_fk() As Integer
            Get
                Return CType(Me(Me.tablerptDistintaListino.id_nodo_fkColumn),Integer)
            End Get
            Set
                Me(Me.tablerptDistintaListino.id_nodo_fkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flg_nuovo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablerptDistintaListino.flg_nuovoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'flg_nuovo' nella tabella 'rptDistintaListino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptDistintaListino.flg_nuovoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flg_modifica() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablerptDistintaListino.flg_modificaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'flg_modifica' nella tabella 'rptDistintaListino' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerptDistintaListino.flg_modificaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dta_ins() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerptDistintaListino.dta_insColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'dta_ins' nella tabella 'rptDistintaListino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptDistintaListino.dta_insColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dta_mod() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerptDistintaListino.dta_modColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'dta_mod' nella tabella 'rptDistintaListino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptDistintaListino.dta_modColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user_ins() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptDistintaListino.user_insColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'user_ins' nella tabella 'rptDistintaListino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptDistintaListino.user_insColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user_mod() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptDistintaListino.user_modColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'user_mod' nella tabella 'rptDistintaListino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptDistintaListino.user_modColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prezzo_busta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptDistintaListino.prezzo_bustaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'prezzo_busta' nella tabella 'rptDistintaListino' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerptDistintaListino.prezzo_bustaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prezzo_lavoro() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptDistintaListino.prezzo_lavoroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'prezzo_lavoro' nella tabella 'rptDistintaListino' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptDistintaListino.prezzo_lavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Valore() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptDistintaListino.ValoreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Valore' nella tabella 'rptDistintaListino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptDistintaListino.ValoreColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
