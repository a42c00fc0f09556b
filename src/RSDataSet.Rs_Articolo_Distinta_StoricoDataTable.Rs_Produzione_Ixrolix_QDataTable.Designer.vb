Option Strict Off
Option Explicit On

Partial Public Class RSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Rs_Articolo_Distinta_StoricoDataTable
        Inherits Global.System.Data.TypedTableBase(Of Rs_Articolo_Distinta_StoricoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Rs_Articolo_Distinta_StoricoRowChanging(Me, New Rs_Articolo_Distinta_StoricoRowChangeEvent(CType(e.Row,Rs_Articolo_Distinta_StoricoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Rs_Articolo_Distinta_StoricoRowDeleted(Me, New Rs_Articolo_Distinta_StoricoRowChangeEvent(CType(e.Row,Rs_Articolo_Distinta_StoricoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Rs_Articolo_Distinta_StoricoRowDeleting(Me, New Rs_Articolo_Distinta_StoricoRowChangeEvent(CType(e.Row,Rs_Articolo_Distinta_StoricoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRs_Articolo_Distinta_StoricoRow(ByVal row As Rs_Articolo_Distinta_StoricoRow)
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
            attribute2.FixedValue = "Rs_Articolo_Distinta_StoricoDataTable"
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
    Partial Public Class Rs_Produzione_Ixrolix_QDataTable
        Inherits Global.System.Data.TypedTableBase(Of Rs_Produzione_Ixrolix_QRow)
        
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
        
        Private columnflag_nuovo As Global.System.Data.DataColumn
        
        Private columnflag_eliminato As Global.System.Data.DataColumn
        
        Private columnstato As Global.System.Data.DataColumn
        
        Private columnid_ordine_produzione_rs As Global.System.Data.DataColumn
        
        Private columndata_ins As Global.System.Data.DataColumn
        
        Private columnuser_ins As Global.System.Data.DataColumn
        
        Private columndata_mod As Global.System.Data.DataColumn
        
        Private columnuser_mod As Global.System.Data.DataColumn
        
        Private columnstato_produzione As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Rs_Produzione_Ixrolix_Q"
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
        Public ReadOnly Property flag_nuovoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnflag_nuovo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property flag_eliminatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnflag_eliminato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property statoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_ordine_produzione_rsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_ordine_produzione_rs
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
        Public ReadOnly Property user_insColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_ins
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
        Public ReadOnly Property user_modColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_mod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property stato_produzioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstato_produzione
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Rs_Produzione_Ixrolix_QRow
            Get
                Return CType(Me.Rows(index),Rs_Produzione_Ixrolix_QRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Rs_Produzione_Ixrolix_QRowChanging As Rs_Produzione_Ixrolix_QRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Rs_Produzione_Ixrolix_QRowChanged As Rs_Produzione_Ixrolix_QRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Rs_Produzione_Ixrolix_QRowDeleting As Rs_Produzione_Ixrolix_QRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Rs_Produzione_Ixrolix_QRowDeleted As Rs_Produzione_Ixrolix_QRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRs_Produzione_Ixrolix_QRow(ByVal row As Rs_Produzione_Ixrolix_QRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRs_Produzione_Ixrolix_QRow( _
                    ByVal num_ordine As String,  _
                    ByVal data_ordine As Date,  _
                    ByVal valore_scelta As String,  _
                    ByVal codice_articolo As String,  _
                    ByVal data_inizio_produzione As Date,  _
                    ByVal codice_stabilimento As String,  _
                    ByVal linea_produzione As String,  _
                    ByVal qta As Integer,  _
                    ByVal descrizione_articolo As String,  _
                    ByVal codice_ean As String,  _
                    ByVal versione_disegno As String,  _
                    ByVal flag_blocco As String,  _
                    ByVal stato_ordine As String,  _
                    ByVal flag_nuovo As Boolean,  _
                    ByVal flag_eliminato As Boolean,  _
                    ByVal stato As Integer,  _
                    ByVal id_ordine_produzione_rs As Integer,  _
                    ByVal data_ins As Date,  _
                    ByVal user_ins As String,  _
                    ByVal data_mod As Date,  _
                    ByVal user_mod As String,  _
                    ByVal stato_produzione As Integer) As Rs_Produzione_Ixrolix_QRow
            Dim rowRs_Produzione_Ixrolix_QRow As Rs_Produzione_Ixrolix_QRow = CType(Me.NewRow,Rs_Produzione_Ixrolix_QRow)
            Dim columnValuesArray() As Object = New Object() {num_ordine, data_ordine, valore_scelta, codice_articolo, data_inizio_produzione, codice_stabilimento, linea_produzione, qta, descrizione_articolo, codice_ean, versione_disegno, flag_blocco, stato_ordine, flag_nuovo, flag_eliminato, stato, id_ordine_produzione_rs, data_ins, user_ins, data_mod, user_mod, stato_produzione}
            rowRs_Produzione_Ixrolix_QRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRs_Produzione_Ixrolix_QRow)
            Return rowRs_Produzione_Ixrolix_QRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBynum_ordine(ByVal num_ordine As String) As Rs_Produzione_Ixrolix_QRow
            Return CType(Me.Rows.Find(New Object() {num_ordine}),Rs_Produzione_Ixrolix_QRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Rs_Produzione_Ixrolix_QDataTable = CType(MyBase.Clone,Rs_Produzione_Ixrolix_QDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Rs_Produzione_Ixrolix_QDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnum_ordine = MyBase.Columns("num_ordine")
            Me.columndata_ordine = MyBase.Columns("data_ordine")
            Me.columnvalore_scelta = MyBase.Columns("valore_scelta")
            Me.columncodice_articolo = MyBase.Columns("codice_articolo")
            Me.columndata_inizio_produzione = MyBase.Columns("data_inizio_produzione")
            Me.columncodice_stabilimento = MyBase.Columns("codice_stabilimento")
            Me.columnlinea_produzione = MyBase.Columns("linea_produzione")
            Me.columnqta = MyBase.Columns("qta")
            Me.columndescrizione_articolo = MyBase.Columns("descrizione_articolo")
            Me.columncodice_ean = MyBase.Columns("codice_ean")
            Me.columnversione_disegno = MyBase.Columns("versione_disegno")
            Me.columnflag_blocco = MyBase.Columns("flag_blocco")
            Me.columnstato_ordine = MyBase.Columns("stato_ordine")
            Me.columnflag_nuovo = MyBase.Columns("flag_nuovo")
            Me.columnflag_eliminato = MyBase.Columns("flag_eliminato")
            Me.columnstato = MyBase.Columns("stato")
            Me.columnid_ordine_produzione_rs = MyBase.Columns("id_ordine_produzione_rs")
            Me.columndata_ins = MyBase.Columns("data_ins")
            Me.columnuser_ins = MyBase.Columns("user_ins")
            Me.columndata_mod = MyBase.Columns("data_mod")
            Me.columnuser_mod = MyBase.Columns("user_mod")
            Me.columnstato_produzione = MyBase.Columns("stato_produzione")
        End Sub
        
    End Class
    
End Class
