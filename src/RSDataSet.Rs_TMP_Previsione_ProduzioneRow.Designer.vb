Option Strict Off
Option Explicit On

Partial Public Class RSDataSet
  Inherits Global.System.Data.DataSet

  Partial Public Class Rs_TMP_Previsione_ProduzioneRow
    Inherits Global.System.Data.DataRow

    Private tableRs_TMP_Previsione_Produzione As Rs_TMP_Previsione_ProduzioneDataTable

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property settimana_prev() As String
      Get
        Try
          Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.settimana_prevColumn), String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'settimana_prev' nella tabella 'Rs_TMP_Previsione_Produzione' è DBNu" & _
                  "ll.", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableRs_TMP_Previsione_Produzione.settimana_prevColumn) = value
      End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property data_consegna_previsionale() As String
      Get
        Try
          Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.data_consegna_previsionaleColumn), String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'data_consegna_previsionale' nella tabella 'Rs_TMP_Previsione_Pr" & _
                  "oduzione' è DBNull.", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableRs_TMP_Previsione_Produzione.data_consegna_previsionaleColumn) = value
      End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property qta_previsionale_uma93() As String
      Get
        Try
          Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.qta_previsionale_uma93Column), String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'qta_previsionale_uma93' nella tabella 'Rs_TMP_Previsione_Produzi" & _
                  "one' è DBNull.", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableRs_TMP_Previsione_Produzione.qta_previsionale_uma93Column) = value
      End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property um_acq() As String
      Get
        Try
          Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.um_acqColumn), String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'um_acq' nella tabella 'Rs_TMP_Previsione_Produzione' è DBNull.", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableRs_TMP_Previsione_Produzione.um_acqColumn) = value
      End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property data_consegna() As String
      Get
        Try
          Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.data_consegnaColumn), String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'data_consegna' nella tabella 'Rs_TMP_Previsione_Produzione' è DBN" & _
                  "ull.", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableRs_TMP_Previsione_Produzione.data_consegnaColumn) = value
      End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property qta_da_consegnare_uma93() As String
      Get
        Try
          Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.qta_da_consegnare_uma93Column), String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'qta_da_consegnare_uma93' nella tabella 'Rs_TMP_Previsione_Produz" & _
                  "ione' è DBNull.", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableRs_TMP_Previsione_Produzione.qta_da_consegnare_uma93Column) = value
      End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property um_interna() As String
      Get
        Try
          Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.um_internaColumn), String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'um_interna' nella tabella 'Rs_TMP_Previsione_Produzione' è DBNul" & _
                  "l.", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableRs_TMP_Previsione_Produzione.um_internaColumn) = value
      End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property qta_da_consegnare_in_um_interna() As String
      Get
        Try
          Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.qta_da_consegnare_in_um_internaColumn), String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'qta_da_consegnare_in_um_interna' nella tabella 'Rs_TMP_Previsione" & _
                  "_Produzione' è DBNull.", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableRs_TMP_Previsione_Produzione.qta_da_consegnare_in_um_internaColumn) = value
      End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property vecchia_qta_consegna_uma() As String
      Get
        Try
          Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.vecchia_qta_consegna_umaColumn), String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'vecchia_qta_consegna_uma' nella tabella 'Rs_TMP_Previsione_Produ" & _
                  "zione' è DBNull.", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableRs_TMP_Previsione_Produzione.vecchia_qta_consegna_umaColumn) = value
      End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property vecchia_data_consegna() As String
      Get
        Try
          Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.vecchia_data_consegnaColumn), String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'vecchia_data_consegna' nella tabella 'Rs_TMP_Previsione_Produzio" & _
                  "ne' è DBNull.", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableRs_TMP_Previsione_Produzione.vecchia_data_consegnaColumn) = value
      End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property vecchia_versione_disegno() As String
      Get
        Try
          Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.vecchia_versione_disegnoColumn), String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'vecchia_versione_disegno' nella tabella 'Rs_TMP_Previsione_Produz" & _
                  "ione' è DBNull.", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableRs_TMP_Previsione_Produzione.vecchia_versione_disegnoColumn) = value
      End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property qta_ordine_progr_annuo93() As String
      Get
        Try
          Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.qta_ordine_progr_annuo93Column), String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'qta_ordine_progr_annuo93' nella tabella 'Rs_TMP_Previsione_Produz" & _
                  "ione' è DBNull.", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableRs_TMP_Previsione_Produzione.qta_ordine_progr_annuo93Column) = value
      End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property ultima_bolla_ricevuta() As String
      Get
        Try
          Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.ultima_bolla_ricevutaColumn), String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ultima_bolla_ricevuta' nella tabella 'Rs_TMP_Previsione_Produzion" & _
                  "e' è DBNull.", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableRs_TMP_Previsione_Produzione.ultima_bolla_ricevutaColumn) = value
      End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property data_ultima_bolla_ricevuta() As String
      Get
        Try
          Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.data_ultima_bolla_ricevutaColumn), String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'data_ultima_bolla_ricevuta' nella tabella 'Rs_TMP_Previsione_Prod" & _
                  "uzione' è DBNull.", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableRs_TMP_Previsione_Produzione.data_ultima_bolla_ricevutaColumn) = value
      End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property qta_non_evasa93() As String
      Get
        Try
          Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.qta_non_evasa93Column), String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'qta_non_evasa93' nella tabella 'Rs_TMP_Previsione_Produzione' è" & _
                  " DBNull.", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableRs_TMP_Previsione_Produzione.qta_non_evasa93Column) = value
      End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property prog_riga_commento() As String
      Get
        Try
          Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.prog_riga_commentoColumn), String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'prog_riga_commento' nella tabella 'Rs_TMP_Previsione_Produzione'" & _
                  " è DBNull.", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableRs_TMP_Previsione_Produzione.prog_riga_commentoColumn) = value
      End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property riga_commento() As String
      Get
        Try
          Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.riga_commentoColumn), String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'riga_commento' nella tabella 'Rs_TMP_Previsione_Produzione' è DBN" & _
                  "ull.", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableRs_TMP_Previsione_Produzione.riga_commentoColumn) = value
      End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property versione_disegno() As String
      Get
        Try
          Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.versione_disegnoColumn), String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'versione_disegno' nella tabella 'Rs_TMP_Previsione_Produzione' è " & _
                  "DBNull.", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableRs_TMP_Previsione_Produzione.versione_disegnoColumn) = value
      End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property fine() As String
      Get
        Try
          Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.fineColumn), String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'fine' nella tabella 'Rs_TMP_Previsione_Produzione' è DBNull.", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableRs_TMP_Previsione_Produzione.fineColumn) = value
      End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property file_name() As String
      Get
        Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.file_nameColumn), String)
      End Get
      Set(ByVal value As String)
        Me(Me.tableRs_TMP_Previsione_Produzione.file_nameColumn) = value
      End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property ID() As Integer
      Get
        Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.IDColumn), Integer)
      End Get
      Set(ByVal value As Integer)
        Me(Me.tableRs_TMP_Previsione_Produzione.IDColumn) = value
      End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property data_file() As Date
      Get
        Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.data_fileColumn), Date)
      End Get
      Set(ByVal value As Date)
        Me(Me.tableRs_TMP_Previsione_Produzione.data_fileColumn) = value
      End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property dimensioni_file() As Long
      Get
        Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.dimensioni_fileColumn), Long)
      End Get
      Set(ByVal value As Long)
        Me(Me.tableRs_TMP_Previsione_Produzione.dimensioni_fileColumn) = value
      End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property data_ins() As Date
      Get
        Return CType(Me(Me.tableRs_TMP_Previsione_Produzione.data_insColumn), Date)
      End Get
      Set(ByVal value As Date)
        Me(Me.tableRs_TMP_Previsione_Produzione.data_insColumn) = value
      End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Function Istipo_rigaNull() As Boolean
      Return Me.IsNull(Me.tableRs_TMP_Previsione_Produzione.tipo_rigaColumn)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub Settipo_rigaNull()
      Me(Me.tableRs_TMP_Previsione_Produzione.tipo_rigaColumn) = Global.System.Convert.DBNull
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Function Isdata_registrazioneNull() As Boolean
      Return Me.IsNull(Me.tableRs_TMP_Previsione_Produzione.data_registrazioneColumn)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub Setdata_registrazioneNull()
      Me(Me.tableRs_TMP_Previsione_Produzione.data_registrazioneColumn) = Global.System.Convert.DBNull
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Function IsutenteNull() As Boolean
      Return Me.IsNull(Me.tableRs_TMP_Previsione_Produzione.utenteColumn)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub SetutenteNull()
      Me(Me.tableRs_TMP_Previsione_Produzione.utenteColumn) = Global.System.Convert.DBNull
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Function Iscodice_articoloNull() As Boolean
      Return Me.IsNull(Me.tableRs_TMP_Previsione_Produzione.codice_articoloColumn)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub Setcodice_articoloNull()
      Me(Me.tableRs_TMP_Previsione_Produzione.codice_articoloColumn) = Global.System.Convert.DBNull
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Function Isdes_articoloNull() As Boolean
      Return Me.IsNull(Me.tableRs_TMP_Previsione_Produzione.des_articoloColumn)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub Setdes_articoloNull()
      Me(Me.tableRs_TMP_Previsione_Produzione.des_articoloColumn) = Global.System.Convert.DBNull
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Function Iscod_fornitoreNull() As Boolean
      Return Me.IsNull(Me.tableRs_TMP_Previsione_Produzione.cod_fornitoreColumn)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub Setcod_fornitoreNull()
      Me(Me.tableRs_TMP_Previsione_Produzione.cod_fornitoreColumn) = Global.System.Convert.DBNull
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Function Issettimana_prevNull() As Boolean
      Return Me.IsNull(Me.tableRs_TMP_Previsione_Produzione.settimana_prevColumn)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub Setsettimana_prevNull()
      Me(Me.tableRs_TMP_Previsione_Produzione.settimana_prevColumn) = Global.System.Convert.DBNull
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Function Isdata_consegna_previsionaleNull() As Boolean
      Return Me.IsNull(Me.tableRs_TMP_Previsione_Produzione.data_consegna_previsionaleColumn)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub Setdata_consegna_previsionaleNull()
      Me(Me.tableRs_TMP_Previsione_Produzione.data_consegna_previsionaleColumn) = Global.System.Convert.DBNull
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Function Isqta_previsionale_uma93Null() As Boolean
      Return Me.IsNull(Me.tableRs_TMP_Previsione_Produzione.qta_previsionale_uma93Column)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub Setqta_previsionale_uma93Null()
      Me(Me.tableRs_TMP_Previsione_Produzione.qta_previsionale_uma93Column) = Global.System.Convert.DBNull
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Function Isum_acqNull() As Boolean
      Return Me.IsNull(Me.tableRs_TMP_Previsione_Produzione.um_acqColumn)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub Setum_acqNull()
      Me(Me.tableRs_TMP_Previsione_Produzione.um_acqColumn) = Global.System.Convert.DBNull
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Function Isdata_consegnaNull() As Boolean
      Return Me.IsNull(Me.tableRs_TMP_Previsione_Produzione.data_consegnaColumn)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub Setdata_consegnaNull()
      Me(Me.tableRs_TMP_Previsione_Produzione.data_consegnaColumn) = Global.System.Convert.DBNull
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Function Isqta_da_consegnare_uma93Null() As Boolean
      Return Me.IsNull(Me.tableRs_TMP_Previsione_Produzione.qta_da_consegnare_uma93Column)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub Setqta_da_consegnare_uma93Null()
      Me(Me.tableRs_TMP_Previsione_Produzione.qta_da_consegnare_uma93Column) = Global.System.Convert.DBNull
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Function Isum_internaNull() As Boolean
      Return Me.IsNull(Me.tableRs_TMP_Previsione_Produzione.um_internaColumn)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub Setum_internaNull()
      Me(Me.tableRs_TMP_Previsione_Produzione.um_internaColumn) = Global.System.Convert.DBNull
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Function Isqta_da_consegnare_in_um_internaNull() As Boolean
      Return Me.IsNull(Me.tableRs_TMP_Previsione_Produzione.qta_da_consegnare_in_um_internaColumn)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub Setqta_da_consegnare_in_um_internaNull()
      Me(Me.tableRs_TMP_Previsione_Produzione.qta_da_consegnare_in_um_internaColumn) = Global.System.Convert.DBNull
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Function Isvecchia_qta_consegna_umaNull() As Boolean
      Return Me.IsNull(Me.tableRs_TMP_Previsione_Produzione.vecchia_qta_consegna_umaColumn)
    End Function

  End Class

End Class
