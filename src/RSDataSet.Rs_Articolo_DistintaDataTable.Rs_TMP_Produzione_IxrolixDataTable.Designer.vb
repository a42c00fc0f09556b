Option Strict Off
Option Explicit On

Partial Public Class RSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Rs_Articolo_DistintaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Rs_Articolo_DistintaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columncodice_articolo = New Global.System.Data.DataColumn("codice_articolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodice_articolo)
            Me.columncodice_libretto = New Global.System.Data.DataColumn("codice_libretto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodice_libretto)
            Me.columndta_ins = New Global.System.Data.DataColumn("dta_ins", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndta_ins)
            Me.columndta_mod = New Global.System.Data.DataColumn("dta_mod", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndta_mod)
            Me.columnuser_ins = New Global.System.Data.DataColumn("user_ins", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_ins)
            Me.columnuser_mod = New Global.System.Data.DataColumn("user_mod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_mod)
            Me.columnflg_nuovo = New Global.System.Data.DataColumn("flg_nuovo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnflg_nuovo)
            Me.columnflg_modifica = New Global.System.Data.DataColumn("flg_modifica", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnflg_modifica)
            Me.columnlinea_produzione = New Global.System.Data.DataColumn("linea_produzione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlinea_produzione)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncodice_articolo}, true))
            Me.columnid.AllowDBNull = false
            Me.columncodice_articolo.AllowDBNull = false
            Me.columncodice_articolo.Unique = true
            Me.columncodice_articolo.MaxLength = 50
            Me.columncodice_libretto.AllowDBNull = false
            Me.columncodice_libretto.MaxLength = 50
            Me.columnuser_ins.MaxLength = 50
            Me.columnuser_mod.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRs_Articolo_DistintaRow() As Rs_Articolo_DistintaRow
            Return CType(Me.NewRow,Rs_Articolo_DistintaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Rs_Articolo_DistintaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Rs_Articolo_DistintaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Rs_Articolo_DistintaRowChanged(Me, New Rs_Articolo_DistintaRowChangeEvent(CType(e.Row,Rs_Articolo_DistintaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Rs_Articolo_DistintaRowChanging(Me, New Rs_Articolo_DistintaRowChangeEvent(CType(e.Row,Rs_Articolo_DistintaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Rs_Articolo_DistintaRowDeleted(Me, New Rs_Articolo_DistintaRowChangeEvent(CType(e.Row,Rs_Articolo_DistintaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Rs_Articolo_DistintaRowDeleting(Me, New Rs_Articolo_DistintaRowChangeEvent(CType(e.Row,Rs_Articolo_DistintaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRs_Articolo_DistintaRow(ByVal row As Rs_Articolo_DistintaRow)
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
            attribute2.FixedValue = "Rs_Articolo_DistintaDataTable"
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
    Partial Public Class Rs_TMP_Produzione_IxrolixDataTable
        Inherits Global.System.Data.TypedTableBase(Of Rs_TMP_Produzione_IxrolixRow)
        
        Private columnnum_ordine As Global.System.Data.DataColumn
        
        Private columndata_ordine As Global.System.Data.DataColumn
        
        Private columnvalore_scelta As Global.System.Data.DataColumn
        
        Private columncodice_articolo As Global.System.Data.DataColumn
        
        Private columndata_inizio_produzione As Global.System.Data.DataColumn
        
        Private columncodice_stabilimento As Global.System.Data.DataColumn
        
        Private columnlinea_produzione As Global.System.Data.DataColumn
        
        Private columnqta As Global.System.Data.DataColumn
        
        Private columndescrizione_articolo As Global.System.Data.DataColumn
        
        Private columncodice_ean As Global.System.Data.DataColumn
        
        Private columnversione_disegno As Global.System.Data.DataColumn
        
        Private columnflag_blocco As Global.System.Data.DataColumn
        
        Private columnstato_ordine As Global.System.Data.DataColumn
        
        Private columnfilename As Global.System.Data.DataColumn
        
        Private columndata_ins As Global.System.Data.DataColumn
        
        Private columndata_mod As Global.System.Data.DataColumn
        
        Private columndata_file As Global.System.Data.DataColumn
        
        Private columnuser_ins As Global.System.Data.DataColumn
        
        Private columnuser_mod As Global.System.Data.DataColumn
        
        Private columndimensione_file As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Rs_TMP_Produzione_Ixrolix"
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
        Public ReadOnly Property num_ordineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum_ordine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property data_ordineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata_ordine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property valore_sceltaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalore_scelta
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
        Public ReadOnly Property data_inizio_produzioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata_inizio_produzione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property codice_stabilimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodice_stabilimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property linea_produzioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlinea_produzione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property descrizione_articoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescrizione_articolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property codice_eanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodice_ean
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
        Public ReadOnly Property flag_bloccoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnflag_blocco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property stato_ordineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstato_ordine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property filenameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfilename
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
        Public ReadOnly Property data_modColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata_mod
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
        Public ReadOnly Property user_insColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_ins
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property user_modColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_mod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dimensione_fileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndimensione_file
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Rs_TMP_Produzione_IxrolixRow
            Get
                Return CType(Me.Rows(index),Rs_TMP_Produzione_IxrolixRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Rs_TMP_Produzione_IxrolixRowChanging As Rs_TMP_Produzione_IxrolixRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Rs_TMP_Produzione_IxrolixRowChanged As Rs_TMP_Produzione_IxrolixRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Rs_TMP_Produzione_IxrolixRowDeleting As Rs_TMP_Produzione_IxrolixRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Rs_TMP_Produzione_IxrolixRowDeleted As Rs_TMP_Produzione_IxrolixRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRs_TMP_Produzione_IxrolixRow(ByVal row As Rs_TMP_Produzione_IxrolixRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRs_TMP_Produzione_IxrolixRow( _
                    ByVal parentRs_Produzione_IxrolixRowByRs_Produzione_Ixrolix_Rs_TMP_Produzione_Ixrolix As Rs_Produzione_IxrolixRow,  _
                    ByVal data_ordine As String,  _
                    ByVal valore_scelta As String,  _
                    ByVal parentRs_Articolo_DistintaRowByRs_Articolo_Distinta_Rs_TMP_Produzione As Rs_Articolo_DistintaRow,  _
                    ByVal data_inizio_produzione As String,  _
                    ByVal codice_stabilimento As String,  _
                    ByVal linea_produzione As String,  _
                    ByVal qta As Integer,  _
                    ByVal descrizione_articolo As String,  _
                    ByVal codice_ean As String,  _
                    ByVal versione_disegno As String,  _
                    ByVal flag_blocco As String,  _
                    ByVal stato_ordine As String,  _
                    ByVal filename As String,  _
                    ByVal data_ins As Date,  _
                    ByVal data_mod As Date,  _
                    ByVal data_file As Date,  _
                    ByVal user_ins As String,  _
                    ByVal user_mod As String,  _
                    ByVal dimensione_file As Integer) As Rs_TMP_Produzione_IxrolixRow
            Dim rowRs_TMP_Produzione_IxrolixRow As Rs_TMP_Produzione_IxrolixRow = CType(Me.NewRow,Rs_TMP_Produzione_IxrolixRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, data_ordine, valore_scelta, Nothing, data_inizio_produzione, codice_stabilimento, linea_produzione, qta, descrizione_articolo, codice_ean, versione_disegno, flag_blocco, stato_ordine, filename, data_ins, data_mod, data_file, user_ins, user_mod, dimensione_file}
            If (Not (parentRs_Produzione_IxrolixRowByRs_Produzione_Ixrolix_Rs_TMP_Produzione_Ixrolix) Is Nothing) Then
                columnValuesArray(0) = parentRs_Produzione_IxrolixRowByRs_Produzione_Ixrolix_Rs_TMP_Produzione_Ixrolix(0)
            End If
            If (Not (parentRs_Articolo_DistintaRowByRs_Articolo_Distinta_Rs_TMP_Produzione) Is Nothing) Then
                columnValuesArray(3) = parentRs_Articolo_DistintaRowByRs_Articolo_Distinta_Rs_TMP_Produzione(1)
            End If
            rowRs_TMP_Produzione_IxrolixRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRs_TMP_Produzione_IxrolixRow)
            Return rowRs_TMP_Produzione_IxrolixRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBynum_ordinefilename(ByVal num_ordine As String, ByVal filename As String) As Rs_TMP_Produzione_IxrolixRow
            Return CType(Me.Rows.Find(New Object() {num_ordine, filename}),Rs_TMP_Produzione_IxrolixRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Rs_TMP_Produzione_IxrolixDataTable = CType(MyBase.Clone,Rs_TMP_Produzione_IxrolixDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Rs_TMP_Produzione_IxrolixDataTable()
        End Function
        
    End Class
    
End Class
