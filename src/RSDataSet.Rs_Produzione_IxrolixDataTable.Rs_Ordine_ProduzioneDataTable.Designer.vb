Option Strict Off
Option Explicit On

Partial Public Class RSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Rs_Produzione_IxrolixDataTable
        Inherits Global.System.Data.TypedTableBase(Of Rs_Produzione_IxrolixRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRs_Produzione_IxrolixRow(ByVal row As Rs_Produzione_IxrolixRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRs_Produzione_IxrolixRow( _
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
                    ByVal flag_nuovo As Boolean,  _
                    ByVal flag_eliminato As Boolean,  _
                    ByVal data_ins As Date,  _
                    ByVal user_ins As String,  _
                    ByVal data_mod As Date,  _
                    ByVal user_mod As String,  _
                    ByVal stato_produzione As Integer,  _
                    ByVal stato_ordine As String,  _
                    ByVal stato As Integer,  _
                    ByVal parentRs_Ordine_ProduzioneRowByFK_Rs_Ordine_Produzione_Rs_Produzione_Ixrolix As Rs_Ordine_ProduzioneRow) As Rs_Produzione_IxrolixRow
            Dim rowRs_Produzione_IxrolixRow As Rs_Produzione_IxrolixRow = CType(Me.NewRow,Rs_Produzione_IxrolixRow)
            Dim columnValuesArray() As Object = New Object() {num_ordine, data_ordine, valore_scelta, codice_articolo, data_inizio_produzione, codice_stabilimento, linea_produzione, qta, descrizione_articolo, codice_ean, versione_disegno, flag_blocco, flag_nuovo, flag_eliminato, data_ins, user_ins, data_mod, user_mod, stato_produzione, stato_ordine, stato, Nothing}
            If (Not (parentRs_Ordine_ProduzioneRowByFK_Rs_Ordine_Produzione_Rs_Produzione_Ixrolix) Is Nothing) Then
                columnValuesArray(21) = parentRs_Ordine_ProduzioneRowByFK_Rs_Ordine_Produzione_Rs_Produzione_Ixrolix(0)
            End If
            rowRs_Produzione_IxrolixRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRs_Produzione_IxrolixRow)
            Return rowRs_Produzione_IxrolixRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBynum_ordine(ByVal num_ordine As String) As Rs_Produzione_IxrolixRow
            Return CType(Me.Rows.Find(New Object() {num_ordine}),Rs_Produzione_IxrolixRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Rs_Produzione_IxrolixDataTable = CType(MyBase.Clone,Rs_Produzione_IxrolixDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Rs_Produzione_IxrolixDataTable()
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
            Me.columnflag_nuovo = MyBase.Columns("flag_nuovo")
            Me.columnflag_eliminato = MyBase.Columns("flag_eliminato")
            Me.columndata_ins = MyBase.Columns("data_ins")
            Me.columnuser_ins = MyBase.Columns("user_ins")
            Me.columndata_mod = MyBase.Columns("data_mod")
            Me.columnuser_mod = MyBase.Columns("user_mod")
            Me.columnstato_produzione = MyBase.Columns("stato_produzione")
            Me.columnstato_ordine = MyBase.Columns("stato_ordine")
            Me.columnstato = MyBase.Columns("stato")
            Me.columnid_ordine_produzione_rs = MyBase.Columns("id_ordine_produzione_rs")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnum_ordine = New Global.System.Data.DataColumn("num_ordine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum_ordine)
            Me.columndata_ordine = New Global.System.Data.DataColumn("data_ordine", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_ordine)
            Me.columnvalore_scelta = New Global.System.Data.DataColumn("valore_scelta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalore_scelta)
            Me.columncodice_articolo = New Global.System.Data.DataColumn("codice_articolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodice_articolo)
            Me.columndata_inizio_produzione = New Global.System.Data.DataColumn("data_inizio_produzione", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_inizio_produzione)
            Me.columncodice_stabilimento = New Global.System.Data.DataColumn("codice_stabilimento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodice_stabilimento)
            Me.columnlinea_produzione = New Global.System.Data.DataColumn("linea_produzione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlinea_produzione)
            Me.columnqta = New Global.System.Data.DataColumn("qta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqta)
            Me.columndescrizione_articolo = New Global.System.Data.DataColumn("descrizione_articolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescrizione_articolo)
            Me.columncodice_ean = New Global.System.Data.DataColumn("codice_ean", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodice_ean)
            Me.columnversione_disegno = New Global.System.Data.DataColumn("versione_disegno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnversione_disegno)
            Me.columnflag_blocco = New Global.System.Data.DataColumn("flag_blocco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnflag_blocco)
            Me.columnflag_nuovo = New Global.System.Data.DataColumn("flag_nuovo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnflag_nuovo)
            Me.columnflag_eliminato = New Global.System.Data.DataColumn("flag_eliminato", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnflag_eliminato)
            Me.columndata_ins = New Global.System.Data.DataColumn("data_ins", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_ins)
            Me.columnuser_ins = New Global.System.Data.DataColumn("user_ins", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_ins)
            Me.columndata_mod = New Global.System.Data.DataColumn("data_mod", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_mod)
            Me.columnuser_mod = New Global.System.Data.DataColumn("user_mod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_mod)
            Me.columnstato_produzione = New Global.System.Data.DataColumn("stato_produzione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstato_produzione)
            Me.columnstato_ordine = New Global.System.Data.DataColumn("stato_ordine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstato_ordine)
            Me.columnstato = New Global.System.Data.DataColumn("stato", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstato)
            Me.columnid_ordine_produzione_rs = New Global.System.Data.DataColumn("id_ordine_produzione_rs", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_ordine_produzione_rs)
            MyBase.Columns.Add(New Global.System.Data.DataColumn("flgCanc", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element) With {.DefaultValue = false})
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnum_ordine}, true))
            Me.columnnum_ordine.AllowDBNull = false
            Me.columnnum_ordine.Unique = true
            Me.columnnum_ordine.MaxLength = 7
            Me.columnvalore_scelta.MaxLength = 1
            Me.columncodice_articolo.MaxLength = 6
            Me.columncodice_stabilimento.MaxLength = 2
            Me.columnlinea_produzione.MaxLength = 2
            Me.columndescrizione_articolo.MaxLength = 20
            Me.columncodice_ean.MaxLength = 13
            Me.columnversione_disegno.MaxLength = 1
            Me.columnflag_blocco.MaxLength = 1
            Me.columnuser_ins.MaxLength = 50
            Me.columnuser_mod.MaxLength = 50
            Me.columnstato_ordine.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRs_Produzione_IxrolixRow() As Rs_Produzione_IxrolixRow
            Return CType(Me.NewRow,Rs_Produzione_IxrolixRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Rs_Produzione_IxrolixRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Rs_Produzione_IxrolixRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Rs_Produzione_IxrolixRowChanged(Me, New Rs_Produzione_IxrolixRowChangeEvent(CType(e.Row,Rs_Produzione_IxrolixRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Rs_Produzione_IxrolixRowChanging(Me, New Rs_Produzione_IxrolixRowChangeEvent(CType(e.Row,Rs_Produzione_IxrolixRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Rs_Produzione_IxrolixRowDeleted(Me, New Rs_Produzione_IxrolixRowChangeEvent(CType(e.Row,Rs_Produzione_IxrolixRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Rs_Produzione_IxrolixRowDeleting(Me, New Rs_Produzione_IxrolixRowChangeEvent(CType(e.Row,Rs_Produzione_IxrolixRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRs_Produzione_IxrolixRow(ByVal row As Rs_Produzione_IxrolixRow)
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
            attribute2.FixedValue = "Rs_Produzione_IxrolixDataTable"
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
        
        Public Function importaDaTmp(ByVal row As Rs_TMP_Produzione_IxrolixRow, ByVal ris As Rs_Produzione_IxrolixRow) As Boolean()
            Dim modificato As Boolean = False
            Dim ripristinato As Boolean
            Dim modificatoBlocco As Boolean = False
            Dim risultato() As Boolean
            Dim modificatoStatoC As Boolean = False
            ripristinato = False
            ReDim risultato(3)
            Dim dataLetta As Date
            If ris.IsNull("num_ordine") Then
                ris.num_ordine = row.num_ordine
                If row.data_ordine <> "" Then
                    dataLetta = New Date(CInt(Mid(row.data_ordine, 1, 4)), CInt(Mid(row.data_ordine, 5, 2)), CInt(Mid(row.data_ordine, 7)))
                    ris.data_ordine = dataLetta
                End If
                ris.valore_scelta = row.valore_scelta
                ris.codice_articolo = row.codice_articolo
                dataLetta = New Date(CInt(Mid(Trim(row.data_inizio_produzione), 1, 4)), CInt(Mid(Trim(row.data_inizio_produzione), 5, 2)), CInt(Mid(Trim(row.data_inizio_produzione), 7)))
                ris.data_inizio_produzione = dataLetta
                ris.codice_stabilimento = row.codice_stabilimento
                ris.linea_produzione = row.linea_produzione
                ris.qta = row.qta
                ris.descrizione_articolo = row.descrizione_articolo
                ris.codice_ean = row.codice_ean
                ris.versione_disegno = row.versione_disegno
                ris.flag_blocco = row.flag_blocco
                ris.stato_ordine = row.stato_ordine
            Else
                If ris.flag_eliminato And (ris.stato_produzione = 1 Or ris.stato_produzione = 2) Then ripristinato = True
                ris.flag_eliminato = False
                If ris.num_ordine <> row.num_ordine Then
                    ris.num_ordine = row.num_ordine
                    modificato = True
                End If
                If row.data_ordine <> "" Then
                    dataLetta = New Date(CInt(Mid(row.data_ordine, 1, 4)), CInt(Mid(row.data_ordine, 5, 2)), CInt(Mid(row.data_ordine, 7)))
                    If ris.IsNull("data_ordine") OrElse ris.data_ordine <> dataLetta Then
                        ris.data_ordine = dataLetta
                        modificato = True
                    End If
                End If
                If ris.valore_scelta <> row.valore_scelta Then
                    ris.valore_scelta = row.valore_scelta
                    modificato = True
                End If
                If ris.codice_articolo <> row.codice_articolo Then
                    ris.codice_articolo = row.codice_articolo
                    modificato = True
                End If
                dataLetta = New Date(CInt(Mid(Trim(row.data_inizio_produzione), 1, 4)), CInt(Mid(Trim(row.data_inizio_produzione), 5, 2)), CInt(Mid(Trim(row.data_inizio_produzione), 7)))
                If ris.data_inizio_produzione <> dataLetta Then
                    ris.data_inizio_produzione = dataLetta
                    modificato = True
                End If
                If ris.codice_stabilimento <> row.codice_stabilimento Then
                    ris.codice_stabilimento = row.codice_stabilimento
                    modificato = True
                End If
                If ris.linea_produzione <> row.linea_produzione Then
                    ris.linea_produzione = row.linea_produzione
                    modificato = True
                End If
                If ris.qta <> row.qta Then
                    ris.qta = row.qta
                    modificato = True
                End If
                If ris.descrizione_articolo <> row.descrizione_articolo Then ris.descrizione_articolo = row.descrizione_articolo
                If ris.codice_ean <> row.codice_ean Then ris.codice_ean = row.codice_ean
                If ris.versione_disegno <> row.versione_disegno Then ris.versione_disegno = row.versione_disegno
                If ris.flag_blocco <> row.flag_blocco Then
                    ris.flag_blocco = row.flag_blocco
                    modificatoBlocco = True
                End If
                If ris.stato_ordine <> row.stato_ordine Then
                    ris.stato_ordine = row.stato_ordine
                    modificato = True
                    modificatoStatoC = (ris.stato_ordine = "C")
                End If
            End If
            risultato(0) = modificato
            risultato(1) = modificatoBlocco
            risultato(2) = modificatoStatoC
            risultato(3) = ripristinato
            Return risultato
        End Function
        
        Public Function verificaModifiche(ByVal row As Rs_Produzione_IxrolixRow) As Boolean
            Dim esito As Boolean
            Dim colonna As Global.System.Data.DataColumn
            For Each colonna In row.Table.Columns
            Next
            Return esito
        End Function
        
        Private Sub Rs_Produzione_IxrolixDataTable_Rs_Produzione_IxrolixRowChanging(ByVal sender As Object, ByVal e As Rs_Produzione_IxrolixRowChangeEvent) Handles Me.Rs_Produzione_IxrolixRowChanging
        End Sub
        
        Public Enum STATO
            
            NON_MODIFICATO = 1
            
            MODIFICATO = 2
            
            BLOCCATO = 3
            
            MODIFICATO_BLOCCATO = 4
            
            MODIFICATO_STATO_C_PRODOTTO = 5
        End Enum
        
        Public Enum STATOPRODUZIONE
            
            NUOVO = 0
            
            DA_PRODURRE = 1
            
            PRODOTTO = 2
            
            CONSEGNATO = 3
        End Enum
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Rs_Ordine_ProduzioneDataTable
        Inherits Global.System.Data.TypedTableBase(Of Rs_Ordine_ProduzioneRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnstato As Global.System.Data.DataColumn
        
        Private columndata_ins As Global.System.Data.DataColumn
        
        Private columnuser_ins As Global.System.Data.DataColumn
        
        Private columndata_mod As Global.System.Data.DataColumn
        
        Private columnuser_mod As Global.System.Data.DataColumn
        
        Private columnConAccessori As Global.System.Data.DataColumn
        
        Private columnNumeratore As Global.System.Data.DataColumn
        
        Private columnStampaCartacea As Global.System.Data.DataColumn
        
        Private columnConfMan As Global.System.Data.DataColumn
        
        Private columnConfKit As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Rs_Ordine_Produzione"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Rs_Ordine_ProduzioneRowChanging As Rs_Ordine_ProduzioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Rs_Ordine_ProduzioneRowChanged As Rs_Ordine_ProduzioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Rs_Ordine_ProduzioneRowDeleting As Rs_Ordine_ProduzioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Rs_Ordine_ProduzioneRowDeleted As Rs_Ordine_ProduzioneRowChangeEventHandler
        
    End Class
    
End Class
