Option Strict Off
Option Explicit On

Partial Public Class RSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Rs_TMP_Previsione_ProduzioneDataTable
        Inherits Global.System.Data.TypedTableBase(Of Rs_TMP_Previsione_ProduzioneRow)
        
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
            Me.columnfine = MyBase.Columns("fine")
            Me.columnfile_name = MyBase.Columns("file_name")
            Me.columnID = MyBase.Columns("ID")
            Me.columndata_file = MyBase.Columns("data_file")
            Me.columndimensioni_file = MyBase.Columns("dimensioni_file")
            Me.columndata_ins = MyBase.Columns("data_ins")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntipo_riga = New Global.System.Data.DataColumn("tipo_riga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo_riga)
            Me.columnnumero_ordine = New Global.System.Data.DataColumn("numero_ordine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumero_ordine)
            Me.columndata_registrazione = New Global.System.Data.DataColumn("data_registrazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_registrazione)
            Me.columnutente = New Global.System.Data.DataColumn("utente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnutente)
            Me.columncodice_articolo = New Global.System.Data.DataColumn("codice_articolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodice_articolo)
            Me.columndes_articolo = New Global.System.Data.DataColumn("des_articolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndes_articolo)
            Me.columncod_fornitore = New Global.System.Data.DataColumn("cod_fornitore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_fornitore)
            Me.columnsettimana_prev = New Global.System.Data.DataColumn("settimana_prev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsettimana_prev)
            Me.columndata_consegna_previsionale = New Global.System.Data.DataColumn("data_consegna_previsionale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_consegna_previsionale)
            Me.columnqta_previsionale_uma93 = New Global.System.Data.DataColumn("qta_previsionale_uma93", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqta_previsionale_uma93)
            Me.columnum_acq = New Global.System.Data.DataColumn("um_acq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnum_acq)
            Me.columndata_consegna = New Global.System.Data.DataColumn("data_consegna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_consegna)
            Me.columnqta_da_consegnare_uma93 = New Global.System.Data.DataColumn("qta_da_consegnare_uma93", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqta_da_consegnare_uma93)
            Me.columnum_interna = New Global.System.Data.DataColumn("um_interna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnum_interna)
            Me.columnqta_da_consegnare_in_um_interna = New Global.System.Data.DataColumn("qta_da_consegnare_in_um_interna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqta_da_consegnare_in_um_interna)
            Me.columnvecchia_qta_consegna_uma = New Global.System.Data.DataColumn("vecchia_qta_consegna_uma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvecchia_qta_consegna_uma)
            Me.columnvecchia_data_consegna = New Global.System.Data.DataColumn("vecchia_data_consegna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvecchia_data_consegna)
            Me.columnvecchia_versione_disegno = New Global.System.Data.DataColumn("vecchia_versione_disegno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvecchia_versione_disegno)
            Me.columnqta_ordine_progr_annuo93 = New Global.System.Data.DataColumn("qta_ordine_progr_annuo93", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqta_ordine_progr_annuo93)
            Me.columnultima_bolla_ricevuta = New Global.System.Data.DataColumn("ultima_bolla_ricevuta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnultima_bolla_ricevuta)
            Me.columndata_ultima_bolla_ricevuta = New Global.System.Data.DataColumn("data_ultima_bolla_ricevuta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_ultima_bolla_ricevuta)
            Me.columnqta_non_evasa93 = New Global.System.Data.DataColumn("qta_non_evasa93", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqta_non_evasa93)
            Me.columnprog_riga_commento = New Global.System.Data.DataColumn("prog_riga_commento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog_riga_commento)
            Me.columnriga_commento = New Global.System.Data.DataColumn("riga_commento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnriga_commento)
            Me.columnversione_disegno = New Global.System.Data.DataColumn("versione_disegno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnversione_disegno)
            Me.columnfine = New Global.System.Data.DataColumn("fine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfine)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnfile_name, Me.columnID}, true))
            Me.columntipo_riga.MaxLength = 1
            Me.columnnumero_ordine.AllowDBNull = false
            Me.columnnumero_ordine.MaxLength = 7
            Me.columndata_registrazione.MaxLength = 8
            Me.columnutente.MaxLength = 10
            Me.columncodice_articolo.MaxLength = 15
            Me.columndes_articolo.MaxLength = 25
            Me.columncod_fornitore.MaxLength = 8
            Me.columnsettimana_prev.MaxLength = 2
            Me.columndata_consegna_previsionale.MaxLength = 8
            Me.columnqta_previsionale_uma93.MaxLength = 9
            Me.columnum_acq.MaxLength = 2
            Me.columndata_consegna.MaxLength = 8
            Me.columnqta_da_consegnare_uma93.MaxLength = 9
            Me.columnum_interna.MaxLength = 2
            Me.columnqta_da_consegnare_in_um_interna.MaxLength = 9
            Me.columnvecchia_qta_consegna_uma.MaxLength = 9
            Me.columnvecchia_data_consegna.MaxLength = 8
            Me.columnvecchia_versione_disegno.MaxLength = 1
            Me.columnqta_ordine_progr_annuo93.MaxLength = 9
            Me.columnultima_bolla_ricevuta.MaxLength = 15
            Me.columndata_ultima_bolla_ricevuta.MaxLength = 8
            Me.columnqta_non_evasa93.MaxLength = 9
            Me.columnprog_riga_commento.MaxLength = 2
            Me.columnriga_commento.MaxLength = 50
            Me.columnversione_disegno.MaxLength = 1
            Me.columnfine.MaxLength = 1
            Me.columnfile_name.AllowDBNull = false
            Me.columnfile_name.MaxLength = 50
            Me.columnID.AllowDBNull = false
            Me.columndata_file.AllowDBNull = false
            Me.columndimensioni_file.AllowDBNull = false
            Me.columndata_ins.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRs_TMP_Previsione_ProduzioneRow() As Rs_TMP_Previsione_ProduzioneRow
            Return CType(Me.NewRow,Rs_TMP_Previsione_ProduzioneRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Rs_TMP_Previsione_ProduzioneRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Rs_TMP_Previsione_ProduzioneRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Rs_TMP_Previsione_ProduzioneRowChanged(Me, New Rs_TMP_Previsione_ProduzioneRowChangeEvent(CType(e.Row,Rs_TMP_Previsione_ProduzioneRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Rs_TMP_Previsione_ProduzioneRowChanging(Me, New Rs_TMP_Previsione_ProduzioneRowChangeEvent(CType(e.Row,Rs_TMP_Previsione_ProduzioneRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Rs_TMP_Previsione_ProduzioneRowDeleted(Me, New Rs_TMP_Previsione_ProduzioneRowChangeEvent(CType(e.Row,Rs_TMP_Previsione_ProduzioneRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Rs_TMP_Previsione_ProduzioneRowDeleting(Me, New Rs_TMP_Previsione_ProduzioneRowChangeEvent(CType(e.Row,Rs_TMP_Previsione_ProduzioneRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRs_TMP_Previsione_ProduzioneRow(ByVal row As Rs_TMP_Previsione_ProduzioneRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As RSDataSet = New RSDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Rs_TMP_Previsione_ProduzioneDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
        
        Private Sub Rs_TMP_Previsione_ProduzioneDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.IDColumn.ColumnName) Then
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Rs_Previsione_Produzione_IxrolixDataTable
        Inherits Global.System.Data.TypedTableBase(Of Rs_Previsione_Produzione_IxrolixRow)
        
        Private columntipo_riga As Global.System.Data.DataColumn
        
        Private columnnumero_ordine As Global.System.Data.DataColumn
        
        Private columndata_registrazione As Global.System.Data.DataColumn
        
        Private columnutente As Global.System.Data.DataColumn
        
        Private columncodice_articolo As Global.System.Data.DataColumn
        
        Private columndes_articolo As Global.System.Data.DataColumn
        
        Private columncod_fornitore As Global.System.Data.DataColumn
        
        Private columnsettimana_prev As Global.System.Data.DataColumn
        
        Private columndata_consegna_previsionale As Global.System.Data.DataColumn
        
        Private columnqta_previsionale_uma93 As Global.System.Data.DataColumn
        
        Private columnum_acq As Global.System.Data.DataColumn
        
        Private columndata_consegna As Global.System.Data.DataColumn
        
        Private columnqta_da_consegnare_uma93 As Global.System.Data.DataColumn
        
        Private columnum_interna As Global.System.Data.DataColumn
        
        Private columnqta_da_consegnare_in_um_interna As Global.System.Data.DataColumn
        
        Private columnvecchia_qta_consegna_uma As Global.System.Data.DataColumn
        
        Private columnvecchia_data_consegna As Global.System.Data.DataColumn
        
        Private columnvecchia_versione_disegno As Global.System.Data.DataColumn
        
        Private columnqta_ordine_progr_annuo93 As Global.System.Data.DataColumn
        
        Private columnultima_bolla_ricevuta As Global.System.Data.DataColumn
        
        Private columndata_ultima_bolla_ricevuta As Global.System.Data.DataColumn
        
        Private columnqta_non_evasa93 As Global.System.Data.DataColumn
        
        Private columnprog_riga_commento As Global.System.Data.DataColumn
        
        Private columnriga_commento As Global.System.Data.DataColumn
        
        Private columnversione_disegno As Global.System.Data.DataColumn
        
        Private columnfile_name As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columndata_file As Global.System.Data.DataColumn
        
        Private columndimensioni_file As Global.System.Data.DataColumn
        
        Private columndata_ins As Global.System.Data.DataColumn
        
        Private columnflg_elaborato As Global.System.Data.DataColumn
        
        Private columnflg_canc As Global.System.Data.DataColumn
        
        Private columnid_progressivo As Global.System.Data.DataColumn
        
        Private columnCodicePresente As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Rs_Previsione_Produzione_Ixrolix"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tipo_rigaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipo_riga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numero_ordineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumero_ordine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property data_registrazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata_registrazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property utenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnutente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property codice_articoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodice_articolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property des_articoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndes_articolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cod_fornitoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_fornitore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property settimana_prevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsettimana_prev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property data_consegna_previsionaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata_consegna_previsionale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qta_previsionale_uma93Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnqta_previsionale_uma93
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property um_acqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnum_acq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property data_consegnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata_consegna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qta_da_consegnare_uma93Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnqta_da_consegnare_uma93
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property um_internaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnum_interna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qta_da_consegnare_in_um_internaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqta_da_consegnare_in_um_interna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vecchia_qta_consegna_umaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvecchia_qta_consegna_uma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vecchia_data_consegnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvecchia_data_consegna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vecchia_versione_disegnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvecchia_versione_disegno
            End Get
        End Property
        
    End Class
    
End Class
