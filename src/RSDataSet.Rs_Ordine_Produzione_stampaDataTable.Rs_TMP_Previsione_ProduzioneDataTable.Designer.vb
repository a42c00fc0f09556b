Option Strict Off
Option Explicit On

Partial Public Class RSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Rs_Ordine_Produzione_stampaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Rs_Ordine_Produzione_stampaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Rs_Ordine_Produzione_stampaRowChangingEvent) Is Nothing) Then
                RaiseEvent Rs_Ordine_Produzione_stampaRowChanging(Me, New Rs_Ordine_Produzione_stampaRowChangeEvent(CType(e.Row,Rs_Ordine_Produzione_stampaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Rs_Ordine_Produzione_stampaRowDeletedEvent) Is Nothing) Then
                RaiseEvent Rs_Ordine_Produzione_stampaRowDeleted(Me, New Rs_Ordine_Produzione_stampaRowChangeEvent(CType(e.Row,Rs_Ordine_Produzione_stampaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Rs_Ordine_Produzione_stampaRowDeletingEvent) Is Nothing) Then
                RaiseEvent Rs_Ordine_Produzione_stampaRowDeleting(Me, New Rs_Ordine_Produzione_stampaRowChangeEvent(CType(e.Row,Rs_Ordine_Produzione_stampaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRs_Ordine_Produzione_stampaRow(ByVal row As Rs_Ordine_Produzione_stampaRow)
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
            attribute2.FixedValue = "Rs_Ordine_Produzione_stampaDataTable"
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Rs_TMP_Previsione_ProduzioneDataTable
        Inherits Global.System.Data.TypedTableBase(Of Rs_TMP_Previsione_ProduzioneRow)
        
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
        
        Private columnfine As Global.System.Data.DataColumn
        
        Private columnfile_name As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columndata_file As Global.System.Data.DataColumn
        
        Private columndimensioni_file As Global.System.Data.DataColumn
        
        Private columndata_ins As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Rs_TMP_Previsione_Produzione"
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
        Public ReadOnly Property fineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfine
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Rs_TMP_Previsione_ProduzioneRow
            Get
                Return CType(Me.Rows(index),Rs_TMP_Previsione_ProduzioneRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Rs_TMP_Previsione_ProduzioneRowChanging As Rs_TMP_Previsione_ProduzioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Rs_TMP_Previsione_ProduzioneRowChanged As Rs_TMP_Previsione_ProduzioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Rs_TMP_Previsione_ProduzioneRowDeleting As Rs_TMP_Previsione_ProduzioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Rs_TMP_Previsione_ProduzioneRowDeleted As Rs_TMP_Previsione_ProduzioneRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRs_TMP_Previsione_ProduzioneRow(ByVal row As Rs_TMP_Previsione_ProduzioneRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRs_TMP_Previsione_ProduzioneRow( _
                    ByVal tipo_riga As String,  _
                    ByVal numero_ordine As String,  _
                    ByVal data_registrazione As String,  _
                    ByVal utente As String,  _
                    ByVal codice_articolo As String,  _
                    ByVal des_articolo As String,  _
                    ByVal cod_fornitore As String,  _
                    ByVal settimana_prev As String,  _
                    ByVal data_consegna_previsionale As String,  _
                    ByVal qta_previsionale_uma93 As String,  _
                    ByVal um_acq As String,  _
                    ByVal data_consegna As String,  _
                    ByVal qta_da_consegnare_uma93 As String,  _
                    ByVal um_interna As String,  _
                    ByVal qta_da_consegnare_in_um_interna As String,  _
                    ByVal vecchia_qta_consegna_uma As String,  _
                    ByVal vecchia_data_consegna As String,  _
                    ByVal vecchia_versione_disegno As String,  _
                    ByVal qta_ordine_progr_annuo93 As String,  _
                    ByVal ultima_bolla_ricevuta As String,  _
                    ByVal data_ultima_bolla_ricevuta As String,  _
                    ByVal qta_non_evasa93 As String,  _
                    ByVal prog_riga_commento As String,  _
                    ByVal riga_commento As String,  _
                    ByVal versione_disegno As String,  _
                    ByVal fine As String,  _
                    ByVal file_name As String,  _
                    ByVal ID As Integer,  _
                    ByVal data_file As Date,  _
                    ByVal dimensioni_file As Long,  _
                    ByVal data_ins As Date) As Rs_TMP_Previsione_ProduzioneRow
            Dim rowRs_TMP_Previsione_ProduzioneRow As Rs_TMP_Previsione_ProduzioneRow = CType(Me.NewRow,Rs_TMP_Previsione_ProduzioneRow)
            Dim columnValuesArray() As Object = New Object() {tipo_riga, numero_ordine, data_registrazione, utente, codice_articolo, des_articolo, cod_fornitore, settimana_prev, data_consegna_previsionale, qta_previsionale_uma93, um_acq, data_consegna, qta_da_consegnare_uma93, um_interna, qta_da_consegnare_in_um_interna, vecchia_qta_consegna_uma, vecchia_data_consegna, vecchia_versione_disegno, qta_ordine_progr_annuo93, ultima_bolla_ricevuta, data_ultima_bolla_ricevuta, qta_non_evasa93, prog_riga_commento, riga_commento, versione_disegno, fine, file_name, ID, data_file, dimensioni_file, data_ins}
            rowRs_TMP_Previsione_ProduzioneRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRs_TMP_Previsione_ProduzioneRow)
            Return rowRs_TMP_Previsione_ProduzioneRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByfile_nameID(ByVal file_name As String, ByVal ID As Integer) As Rs_TMP_Previsione_ProduzioneRow
            Return CType(Me.Rows.Find(New Object() {file_name, ID}),Rs_TMP_Previsione_ProduzioneRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Rs_TMP_Previsione_ProduzioneDataTable = CType(MyBase.Clone,Rs_TMP_Previsione_ProduzioneDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Rs_TMP_Previsione_ProduzioneDataTable()
        End Function
        
    End Class
    
End Class
