Partial Public Class RSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Rs_Previsione_Produzione_IxrolixDataTable
        Inherits Global.System.Data.TypedTableBase(Of Rs_Previsione_Produzione_IxrolixRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qta_ordine_progr_annuo93Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnqta_ordine_progr_annuo93
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ultima_bolla_ricevutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnultima_bolla_ricevuta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property data_ultima_bolla_ricevutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata_ultima_bolla_ricevuta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qta_non_evasa93Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnqta_non_evasa93
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property prog_riga_commentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_riga_commento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property riga_commentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnriga_commento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property versione_disegnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnversione_disegno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property file_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property data_fileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata_file
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dimensioni_fileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndimensioni_file
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property data_insColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata_ins
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property flg_elaboratoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnflg_elaborato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property flg_cancColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnflg_canc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_progressivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_progressivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodicePresenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodicePresente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As Rs_Previsione_Produzione_IxrolixRow
            Get
                Return CType(Me.Rows(index),Rs_Previsione_Produzione_IxrolixRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Rs_Previsione_Produzione_IxrolixRowChanging As Rs_Previsione_Produzione_IxrolixRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Rs_Previsione_Produzione_IxrolixRowChanged As Rs_Previsione_Produzione_IxrolixRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Rs_Previsione_Produzione_IxrolixRowDeleting As Rs_Previsione_Produzione_IxrolixRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Rs_Previsione_Produzione_IxrolixRowDeleted As Rs_Previsione_Produzione_IxrolixRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRs_Previsione_Produzione_IxrolixRow(ByVal row As Rs_Previsione_Produzione_IxrolixRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRs_Previsione_Produzione_IxrolixRow( _
                    ByVal tipo_riga As String,  _
                    ByVal numero_ordine As String,  _
                    ByVal data_registrazione As Date,  _
                    ByVal utente As String,  _
                    ByVal codice_articolo As String,  _
                    ByVal des_articolo As String,  _
                    ByVal cod_fornitore As String,  _
                    ByVal settimana_prev As Integer,  _
                    ByVal data_consegna_previsionale As Date,  _
                    ByVal qta_previsionale_uma93 As Integer,  _
                    ByVal um_acq As String,  _
                    ByVal data_consegna As Date,  _
                    ByVal qta_da_consegnare_uma93 As Integer,  _
                    ByVal um_interna As String,  _
                    ByVal qta_da_consegnare_in_um_interna As Integer,  _
                    ByVal vecchia_qta_consegna_uma As Integer,  _
                    ByVal vecchia_data_consegna As Date,  _
                    ByVal vecchia_versione_disegno As String,  _
                    ByVal qta_ordine_progr_annuo93 As Integer,  _
                    ByVal ultima_bolla_ricevuta As String,  _
                    ByVal data_ultima_bolla_ricevuta As String,  _
                    ByVal qta_non_evasa93 As Integer,  _
                    ByVal prog_riga_commento As String,  _
                    ByVal riga_commento As String,  _
                    ByVal versione_disegno As String,  _
                    ByVal file_name As String,  _
                    ByVal ID As Integer,  _
                    ByVal data_file As Date,  _
                    ByVal dimensioni_file As Long,  _
                    ByVal data_ins As Date,  _
                    ByVal flg_elaborato As Boolean,  _
                    ByVal flg_canc As Boolean,  _
                    ByVal CodicePresente As String) As Rs_Previsione_Produzione_IxrolixRow
            Dim rowRs_Previsione_Produzione_IxrolixRow As Rs_Previsione_Produzione_IxrolixRow = CType(Me.NewRow,Rs_Previsione_Produzione_IxrolixRow)
            Dim columnValuesArray() As Object = New Object() {tipo_riga, numero_ordine, data_registrazione, utente, codice_articolo, des_articolo, cod_fornitore, settimana_prev, data_consegna_previsionale, qta_previsionale_uma93, um_acq, data_consegna, qta_da_consegnare_uma93, um_interna, qta_da_consegnare_in_um_interna, vecchia_qta_consegna_uma, vecchia_data_consegna, vecchia_versione_disegno, qta_ordine_progr_annuo93, ultima_bolla_ricevuta, data_ultima_bolla_ricevuta, qta_non_evasa93, prog_riga_commento, riga_commento, versione_disegno, file_name, ID, data_file, dimensioni_file, data_ins, flg_elaborato, flg_canc, Nothing, CodicePresente}
            rowRs_Previsione_Produzione_IxrolixRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRs_Previsione_Produzione_IxrolixRow)
            Return rowRs_Previsione_Produzione_IxrolixRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByfile_nameID(ByVal file_name As String, ByVal ID As Integer) As Rs_Previsione_Produzione_IxrolixRow
            Return CType(Me.Rows.Find(New Object() {file_name, ID}),Rs_Previsione_Produzione_IxrolixRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Rs_Previsione_Produzione_IxrolixDataTable = CType(MyBase.Clone,Rs_Previsione_Produzione_IxrolixDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Rs_Previsione_Produzione_IxrolixDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntipo_riga = MyBase.Columns("tipo_riga")
            Me.columnnumero_ordine = MyBase.Columns("numero_ordine")
            Me.columndata_registrazione = MyBase.Columns("data_registrazione")
            Me.columnutente = MyBase.Columns("utente")
            Me.columncodice_articolo = MyBase.Columns("codice_articolo")
            Me.columndes_articolo = MyBase.Columns("des_articolo")
            Me.columncod_fornitore = MyBase.Columns("cod_fornitore")
            Me.columnsettimana_prev = MyBase.Columns("settimana_prev")
            Me.columndata_consegna_previsionale = MyBase.Columns("data_consegna_previsionale")
            Me.columnqta_previsionale_uma93 = MyBase.Columns("qta_previsionale_uma93")
            Me.columnum_acq = MyBase.Columns("um_acq")
            Me.columndata_consegna = MyBase.Columns("data_consegna")
            Me.columnqta_da_consegnare_uma93 = MyBase.Columns("qta_da_consegnare_uma93")
            Me.columnum_interna = MyBase.Columns("um_interna")
            Me.columnqta_da_consegnare_in_um_interna = MyBase.Columns("qta_da_consegnare_in_um_interna")
            Me.columnvecchia_qta_consegna_uma = MyBase.Columns("vecchia_qta_consegna_uma")
            Me.columnvecchia_data_consegna = MyBase.Columns("vecchia_data_consegna")
            Me.columnvecchia_versione_disegno = MyBase.Columns("vecchia_versione_disegno")
            Me.columnqta_ordine_progr_annuo93 = MyBase.Columns("qta_ordine_progr_annuo93")
            Me.columnultima_bolla_ricevuta = MyBase.Columns("ultima_bolla_ricevuta")
            Me.columndata_ultima_bolla_ricevuta = MyBase.Columns("data_ultima_bolla_ricevuta")
            Me.columnqta_non_evasa93 = MyBase.Columns("qta_non_evasa93")
            Me.columnprog_riga_commento = MyBase.Columns("prog_riga_commento")
            Me.columnriga_commento = MyBase.Columns("riga_commento")
            Me.columnversione_disegno = MyBase.Columns("versione_disegno")
            Me.columnfile_name = MyBase.Columns("file_name")
            Me.columnID = MyBase.Columns("ID")
            Me.columndata_file = MyBase.Columns("data_file")
            Me.columndimensioni_file = MyBase.Columns("dimensioni_file")
            Me.columndata_ins = MyBase.Columns("data_ins")
            Me.columnflg_elaborato = MyBase.Columns("flg_elaborato")
            Me.columnflg_canc = MyBase.Columns("flg_canc")
            Me.columnid_progressivo = MyBase.Columns("id_progressivo")
            Me.columnCodicePresente = MyBase.Columns("CodicePresente")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntipo_riga = New Global.System.Data.DataColumn("tipo_riga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo_riga)
            Me.columnnumero_ordine = New Global.System.Data.DataColumn("numero_ordine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumero_ordine)
            Me.columndata_registrazione = New Global.System.Data.DataColumn("data_registrazione", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_registrazione)
            Me.columnutente = New Global.System.Data.DataColumn("utente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnutente)
            Me.columncodice_articolo = New Global.System.Data.DataColumn("codice_articolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodice_articolo)
            Me.columndes_articolo = New Global.System.Data.DataColumn("des_articolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndes_articolo)
            Me.columncod_fornitore = New Global.System.Data.DataColumn("cod_fornitore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_fornitore)
            Me.columnsettimana_prev = New Global.System.Data.DataColumn("settimana_prev", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsettimana_prev)
            Me.columndata_consegna_previsionale = New Global.System.Data.DataColumn("data_consegna_previsionale", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_consegna_previsionale)
            Me.columnqta_previsionale_uma93 = New Global.System.Data.DataColumn("qta_previsionale_uma93", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqta_previsionale_uma93)
            Me.columnum_acq = New Global.System.Data.DataColumn("um_acq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnum_acq)
            Me.columndata_consegna = New Global.System.Data.DataColumn("data_consegna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_consegna)
            Me.columnqta_da_consegnare_uma93 = New Global.System.Data.DataColumn("qta_da_consegnare_uma93", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqta_da_consegnare_uma93)
            Me.columnum_interna = New Global.System.Data.DataColumn("um_interna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnum_interna)
            Me.columnqta_da_consegnare_in_um_interna = New Global.System.Data.DataColumn("qta_da_consegnare_in_um_interna", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqta_da_consegnare_in_um_interna)
            Me.columnvecchia_qta_consegna_uma = New Global.System.Data.DataColumn("vecchia_qta_consegna_uma", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvecchia_qta_consegna_uma)
            Me.columnvecchia_data_consegna = New Global.System.Data.DataColumn("vecchia_data_consegna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvecchia_data_consegna)
            Me.columnvecchia_versione_disegno = New Global.System.Data.DataColumn("vecchia_versione_disegno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvecchia_versione_disegno)
            Me.columnqta_ordine_progr_annuo93 = New Global.System.Data.DataColumn("qta_ordine_progr_annuo93", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqta_ordine_progr_annuo93)
            Me.columnultima_bolla_ricevuta = New Global.System.Data.DataColumn("ultima_bolla_ricevuta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnultima_bolla_ricevuta)
            Me.columndata_ultima_bolla_ricevuta = New Global.System.Data.DataColumn("data_ultima_bolla_ricevuta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_ultima_bolla_ricevuta)
            Me.columnqta_non_evasa93 = New Global.System.Data.DataColumn("qta_non_evasa93", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqta_non_evasa93)
            Me.columnprog_riga_commento = New Global.System.Data.DataColumn("prog_riga_commento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog_riga_commento)
            Me.columnriga_commento = New Global.System.Data.DataColumn("riga_commento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnriga_commento)
            Me.columnversione_disegno = New Global.System.Data.DataColumn("versione_disegno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnversione_disegno)
            Me.columnfile_name = New Global.System.Data.DataColumn("file_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfile_name)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columndata_file = New Global.System.Data.DataColumn("data_file", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_file)
            Me.columndimensioni_file = New Global.System.Data.DataColumn("dimensioni_file", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndimensioni_file)
            Me.columndata_ins = New Global.System.Data.DataColumn("data_ins", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_ins)
            Me.columnflg_elaborato = New Global.System.Data.DataColumn("flg_elaborato", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnflg_elaborato)
            Me.columnflg_canc = New Global.System.Data.DataColumn("flg_canc", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnflg_canc)
            Me.columnid_progressivo = New Global.System.Data.DataColumn("id_progressivo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_progressivo)
            Me.columnCodicePresente = New Global.System.Data.DataColumn("CodicePresente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodicePresente)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnfile_name, Me.columnID}, true))
            Me.columntipo_riga.MaxLength = 1
            Me.columnnumero_ordine.AllowDBNull = false
            Me.columnnumero_ordine.MaxLength = 7
            Me.columnutente.MaxLength = 10
            Me.columncodice_articolo.MaxLength = 50
            Me.columndes_articolo.MaxLength = 50
            Me.columncod_fornitore.MaxLength = 50
            Me.columnum_acq.MaxLength = 2
            Me.columnum_interna.MaxLength = 2
            Me.columnvecchia_versione_disegno.MaxLength = 1
            Me.columnultima_bolla_ricevuta.MaxLength = 15
            Me.columndata_ultima_bolla_ricevuta.MaxLength = 8
            Me.columnprog_riga_commento.MaxLength = 2
            Me.columnriga_commento.MaxLength = 50
            Me.columnversione_disegno.MaxLength = 1
            Me.columnfile_name.AllowDBNull = false
            Me.columnfile_name.MaxLength = 50
            Me.columnID.AllowDBNull = false
            Me.columndata_file.AllowDBNull = false
            Me.columndimensioni_file.AllowDBNull = false
            Me.columndata_ins.AllowDBNull = false
            Me.columnflg_elaborato.AllowDBNull = false
            Me.columnflg_canc.AllowDBNull = false
            Me.columnid_progressivo.AutoIncrement = true
            Me.columnid_progressivo.AutoIncrementSeed = 1
            Me.columnid_progressivo.AllowDBNull = false
            Me.columnCodicePresente.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRs_Previsione_Produzione_IxrolixRow() As Rs_Previsione_Produzione_IxrolixRow
            Return CType(Me.NewRow,Rs_Previsione_Produzione_IxrolixRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Rs_Previsione_Produzione_IxrolixRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Rs_Previsione_Produzione_IxrolixRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Rs_Previsione_Produzione_IxrolixRowChanged(Me, New Rs_Previsione_Produzione_IxrolixRowChangeEvent(CType(e.Row,Rs_Previsione_Produzione_IxrolixRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Rs_Previsione_Produzione_IxrolixRowChanging(Me, New Rs_Previsione_Produzione_IxrolixRowChangeEvent(CType(e.Row,Rs_Previsione_Produzione_IxrolixRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Rs_Previsione_Produzione_IxrolixRowDeleted(Me, New Rs_Previsione_Produzione_IxrolixRowChangeEvent(CType(e.Row,Rs_Previsione_Produzione_IxrolixRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Rs_Previsione_Produzione_IxrolixRowDeleting(Me, New Rs_Previsione_Produzione_IxrolixRowChangeEvent(CType(e.Row,Rs_Previsione_Produzione_IxrolixRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRs_Previsione_Produzione_IxrolixRow(ByVal row As Rs_Previsione_Produzione_IxrolixRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
