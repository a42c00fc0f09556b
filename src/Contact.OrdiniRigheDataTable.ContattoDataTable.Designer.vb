Partial Public Class Contact
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OrdiniRigheDataTable
        Inherits Global.System.Data.TypedTableBase(Of OrdiniRigheRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnNumeroOrdine = MyBase.Columns("NumeroOrdine")
            Me.columnRiga = MyBase.Columns("Riga")
            Me.columnTipoRiga = MyBase.Columns("TipoRiga")
            Me.columnStatoRiga = MyBase.Columns("StatoRiga")
            Me.columnPrioritaRiga = MyBase.Columns("PrioritaRiga")
            Me.columnPrevistaConsegna = MyBase.Columns("PrevistaConsegna")
            Me.columnCodiceArticolo = MyBase.Columns("CodiceArticolo")
            Me.columnDescrizioneArticolo = MyBase.Columns("DescrizioneArticolo")
            Me.columnBarcode = MyBase.Columns("Barcode")
            Me.columnAliquotaIVARiga = MyBase.Columns("AliquotaIVARiga")
            Me.columnConfezione = MyBase.Columns("Confezione")
            Me.columnUM = MyBase.Columns("UM")
            Me.columnPXC = MyBase.Columns("PXC")
            Me.columnListinoRiga = MyBase.Columns("ListinoRiga")
            Me.columnTipoPrezzo = MyBase.Columns("TipoPrezzo")
            Me.columnPrezzoStd = MyBase.Columns("PrezzoStd")
            Me.columnScontoStd = MyBase.Columns("ScontoStd")
            Me.columnQtaMin = MyBase.Columns("QtaMin")
            Me.columnQta = MyBase.Columns("Qta")
            Me.columnQtaInEvasione = MyBase.Columns("QtaInEvasione")
            Me.columnQtaEvasa = MyBase.Columns("QtaEvasa")
            Me.columnPrezzo = MyBase.Columns("Prezzo")
            Me.columnSconto1 = MyBase.Columns("Sconto1")
            Me.columnSconto2 = MyBase.Columns("Sconto2")
            Me.columnSconto3 = MyBase.Columns("Sconto3")
            Me.columnSconto4 = MyBase.Columns("Sconto4")
            Me.columnSconto5 = MyBase.Columns("Sconto5")
            Me.columnValore = MyBase.Columns("Valore")
            Me.columnTipoMod = MyBase.Columns("TipoMod")
            Me.columnTipoOrigine = MyBase.Columns("TipoOrigine")
            Me.columnNumeroOrigine = MyBase.Columns("NumeroOrigine")
            Me.columnDataOrigine = MyBase.Columns("DataOrigine")
            Me.columnRigaOrigine = MyBase.Columns("RigaOrigine")
            Me.columnDescrizioneOrigine = MyBase.Columns("DescrizioneOrigine")
            Me.columnAltriDati = MyBase.Columns("AltriDati")
            Me.columnLibero = MyBase.Columns("Libero")
            Me.columnLibero1 = MyBase.Columns("Libero1")
            Me.columnLibero2 = MyBase.Columns("Libero2")
            Me.columnLibero3 = MyBase.Columns("Libero3")
            Me.columnLibero4 = MyBase.Columns("Libero4")
            Me.columnLibero5 = MyBase.Columns("Libero5")
            Me.columnLibero6 = MyBase.Columns("Libero6")
            Me.columnLibero7 = MyBase.Columns("Libero7")
            Me.columnLibero8 = MyBase.Columns("Libero8")
            Me.columnLibero9 = MyBase.Columns("Libero9")
            Me.columnLibero10 = MyBase.Columns("Libero10")
            Me.columnLibero11 = MyBase.Columns("Libero11")
            Me.columnLibero12 = MyBase.Columns("Libero12")
            Me.columnLibero13 = MyBase.Columns("Libero13")
            Me.columnLibero14 = MyBase.Columns("Libero14")
            Me.columnLibero15 = MyBase.Columns("Libero15")
            Me.columnNoteRiga = MyBase.Columns("NoteRiga")
            Me.columnUserIns = MyBase.Columns("UserIns")
            Me.columnDtaIns = MyBase.Columns("DtaIns")
            Me.columnUserMod = MyBase.Columns("UserMod")
            Me.columnDtaMod = MyBase.Columns("DtaMod")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnNumeroOrdine = New Global.System.Data.DataColumn("NumeroOrdine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroOrdine)
            Me.columnRiga = New Global.System.Data.DataColumn("Riga", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiga)
            Me.columnTipoRiga = New Global.System.Data.DataColumn("TipoRiga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoRiga)
            Me.columnStatoRiga = New Global.System.Data.DataColumn("StatoRiga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatoRiga)
            Me.columnPrioritaRiga = New Global.System.Data.DataColumn("PrioritaRiga", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrioritaRiga)
            Me.columnPrevistaConsegna = New Global.System.Data.DataColumn("PrevistaConsegna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrevistaConsegna)
            Me.columnCodiceArticolo = New Global.System.Data.DataColumn("CodiceArticolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceArticolo)
            Me.columnDescrizioneArticolo = New Global.System.Data.DataColumn("DescrizioneArticolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneArticolo)
            Me.columnBarcode = New Global.System.Data.DataColumn("Barcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarcode)
            Me.columnAliquotaIVARiga = New Global.System.Data.DataColumn("AliquotaIVARiga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAliquotaIVARiga)
            Me.columnConfezione = New Global.System.Data.DataColumn("Confezione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfezione)
            Me.columnUM = New Global.System.Data.DataColumn("UM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUM)
            Me.columnPXC = New Global.System.Data.DataColumn("PXC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPXC)
            Me.columnListinoRiga = New Global.System.Data.DataColumn("ListinoRiga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListinoRiga)
            Me.columnTipoPrezzo = New Global.System.Data.DataColumn("TipoPrezzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoPrezzo)
            Me.columnPrezzoStd = New Global.System.Data.DataColumn("PrezzoStd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzoStd)
            Me.columnScontoStd = New Global.System.Data.DataColumn("ScontoStd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScontoStd)
            Me.columnQtaMin = New Global.System.Data.DataColumn("QtaMin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaMin)
            Me.columnQta = New Global.System.Data.DataColumn("Qta", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQta)
            Me.columnQtaInEvasione = New Global.System.Data.DataColumn("QtaInEvasione", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaInEvasione)
            Me.columnQtaEvasa = New Global.System.Data.DataColumn("QtaEvasa", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaEvasa)
            Me.columnPrezzo = New Global.System.Data.DataColumn("Prezzo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzo)
            Me.columnSconto1 = New Global.System.Data.DataColumn("Sconto1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto1)
            Me.columnSconto2 = New Global.System.Data.DataColumn("Sconto2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto2)
            Me.columnSconto3 = New Global.System.Data.DataColumn("Sconto3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto3)
            Me.columnSconto4 = New Global.System.Data.DataColumn("Sconto4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto4)
            Me.columnSconto5 = New Global.System.Data.DataColumn("Sconto5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto5)
            Me.columnValore = New Global.System.Data.DataColumn("Valore", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValore)
            Me.columnTipoMod = New Global.System.Data.DataColumn("TipoMod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoMod)
            Me.columnTipoOrigine = New Global.System.Data.DataColumn("TipoOrigine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoOrigine)
            Me.columnNumeroOrigine = New Global.System.Data.DataColumn("NumeroOrigine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroOrigine)
            Me.columnDataOrigine = New Global.System.Data.DataColumn("DataOrigine", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataOrigine)
            Me.columnRigaOrigine = New Global.System.Data.DataColumn("RigaOrigine", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRigaOrigine)
            Me.columnDescrizioneOrigine = New Global.System.Data.DataColumn("DescrizioneOrigine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneOrigine)
            Me.columnAltriDati = New Global.System.Data.DataColumn("AltriDati", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltriDati)
            Me.columnLibero = New Global.System.Data.DataColumn("Libero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibero)
            Me.columnLibero1 = New Global.System.Data.DataColumn("Libero1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibero1)
            Me.columnLibero2 = New Global.System.Data.DataColumn("Libero2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibero2)
            Me.columnLibero3 = New Global.System.Data.DataColumn("Libero3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibero3)
            Me.columnLibero4 = New Global.System.Data.DataColumn("Libero4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibero4)
            Me.columnLibero5 = New Global.System.Data.DataColumn("Libero5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibero5)
            Me.columnLibero6 = New Global.System.Data.DataColumn("Libero6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibero6)
            Me.columnLibero7 = New Global.System.Data.DataColumn("Libero7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibero7)
            Me.columnLibero8 = New Global.System.Data.DataColumn("Libero8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibero8)
            Me.columnLibero9 = New Global.System.Data.DataColumn("Libero9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibero9)
            Me.columnLibero10 = New Global.System.Data.DataColumn("Libero10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibero10)
            Me.columnLibero11 = New Global.System.Data.DataColumn("Libero11", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibero11)
            Me.columnLibero12 = New Global.System.Data.DataColumn("Libero12", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibero12)
            Me.columnLibero13 = New Global.System.Data.DataColumn("Libero13", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibero13)
            Me.columnLibero14 = New Global.System.Data.DataColumn("Libero14", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibero14)
            Me.columnLibero15 = New Global.System.Data.DataColumn("Libero15", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibero15)
            Me.columnNoteRiga = New Global.System.Data.DataColumn("NoteRiga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoteRiga)
            Me.columnUserIns = New Global.System.Data.DataColumn("UserIns", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserIns)
            Me.columnDtaIns = New Global.System.Data.DataColumn("DtaIns", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtaIns)
            Me.columnUserMod = New Global.System.Data.DataColumn("UserMod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserMod)
            Me.columnDtaMod = New Global.System.Data.DataColumn("DtaMod", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtaMod)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnNumeroOrdine.AllowDBNull = false
            Me.columnNumeroOrdine.MaxLength = 50
            Me.columnRiga.AllowDBNull = false
            Me.columnTipoRiga.MaxLength = 50
            Me.columnStatoRiga.MaxLength = 50
            Me.columnCodiceArticolo.MaxLength = 50
            Me.columnDescrizioneArticolo.MaxLength = 100
            Me.columnBarcode.MaxLength = 50
            Me.columnAliquotaIVARiga.MaxLength = 50
            Me.columnConfezione.MaxLength = 50
            Me.columnUM.MaxLength = 50
            Me.columnListinoRiga.MaxLength = 50
            Me.columnTipoPrezzo.MaxLength = 50
            Me.columnQta.AllowDBNull = false
            Me.columnTipoMod.MaxLength = 50
            Me.columnTipoOrigine.MaxLength = 50
            Me.columnNumeroOrigine.MaxLength = 50
            Me.columnDescrizioneOrigine.MaxLength = 100
            Me.columnAltriDati.MaxLength = 255
            Me.columnLibero.MaxLength = 50
            Me.columnLibero1.MaxLength = 50
            Me.columnLibero2.MaxLength = 50
            Me.columnLibero3.MaxLength = 50
            Me.columnLibero4.MaxLength = 50
            Me.columnLibero5.MaxLength = 50
            Me.columnNoteRiga.MaxLength = 1073741823
            Me.columnUserIns.AllowDBNull = false
            Me.columnUserIns.MaxLength = 50
            Me.columnDtaIns.AllowDBNull = false
            Me.columnUserMod.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewOrdiniRigheRow() As OrdiniRigheRow
            Return CType(Me.NewRow,OrdiniRigheRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OrdiniRigheRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OrdiniRigheRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent OrdiniRigheRowChanged(Me, New OrdiniRigheRowChangeEvent(CType(e.Row,OrdiniRigheRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent OrdiniRigheRowChanging(Me, New OrdiniRigheRowChangeEvent(CType(e.Row,OrdiniRigheRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent OrdiniRigheRowDeleted(Me, New OrdiniRigheRowChangeEvent(CType(e.Row,OrdiniRigheRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent OrdiniRigheRowDeleting(Me, New OrdiniRigheRowChangeEvent(CType(e.Row,OrdiniRigheRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveOrdiniRigheRow(ByVal row As OrdiniRigheRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Contact = New Contact()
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
            attribute2.FixedValue = "OrdiniRigheDataTable"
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
    Partial Public Class ContattoDataTable
        Inherits Global.System.Data.TypedTableBase(Of ContattoRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columncodice_anagrafica As Global.System.Data.DataColumn
        
        Private columnragione_sociale As Global.System.Data.DataColumn
        
        Private columnindirizzo As Global.System.Data.DataColumn
        
        Private columncap As Global.System.Data.DataColumn
        
        Private columnlocalita As Global.System.Data.DataColumn
        
        Private columnprovincia As Global.System.Data.DataColumn
        
        Private columnpaese As Global.System.Data.DataColumn
        
        Private columncodice_nazione As Global.System.Data.DataColumn
        
        Private columnnote As Global.System.Data.DataColumn
        
        Private columndtains As Global.System.Data.DataColumn
        
        Private columnuserins As Global.System.Data.DataColumn
        
        Private columndtamod As Global.System.Data.DataColumn
        
        Private columnusermod As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Contatto"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property codice_anagraficaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodice_anagrafica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ragione_socialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnragione_sociale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property indirizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnindirizzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property capColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncap
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property localitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocalita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property provinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprovincia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property paeseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaese
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property codice_nazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodice_nazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property noteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dtainsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtains
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property userinsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuserins
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ContattoRowChanging As ContattoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ContattoRowChanged As ContattoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ContattoRowDeleting As ContattoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ContattoRowDeleted As ContattoRowChangeEventHandler
        
    End Class
    
End Class
