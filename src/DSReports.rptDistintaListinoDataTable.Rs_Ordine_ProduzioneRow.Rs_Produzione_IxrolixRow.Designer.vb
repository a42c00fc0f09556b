Option Strict Off
Option Explicit On

Partial Public Class DSReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rptDistintaListinoDataTable
        Inherits Global.System.Data.TypedTableBase(Of rptDistintaListinoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSReports = New DSReports()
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
            attribute2.FixedValue = "rptDistintaListinoDataTable"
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
        
        Private Sub rptDistintaListinoDataTable_rptDistintaListinoRowChanging(ByVal sender As Object, ByVal e As rptDistintaListinoRowChangeEvent) Handles Me.rptDistintaListinoRowChanging
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Rs_Ordine_ProduzioneRow
        Inherits Global.System.Data.DataRow
        
        Private tableRs_Ordine_Produzione As Rs_Ordine_ProduzioneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRs_Ordine_Produzione = CType(Me.Table,Rs_Ordine_ProduzioneDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableRs_Ordine_Produzione.idColumn),Integer)
            End Get
            Set
                Me(Me.tableRs_Ordine_Produzione.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stato() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Ordine_Produzione.statoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'stato' nella tabella 'Rs_Ordine_Produzione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Ordine_Produzione.statoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_ins() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRs_Ordine_Produzione.data_insColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'data_ins' nella tabella 'Rs_Ordine_Produzione' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Ordine_Produzione.data_insColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user_ins() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Ordine_Produzione.user_insColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'user_ins' nella tabella 'Rs_Ordine_Produzione' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Ordine_Produzione.user_insColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_mod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRs_Ordine_Produzione.data_modColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'data_mod' nella tabella 'Rs_Ordine_Produzione' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Ordine_Produzione.data_modColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user_mod() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Ordine_Produzione.user_modColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'user_mod' nella tabella 'Rs_Ordine_Produzione' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Ordine_Produzione.user_modColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsstatoNull() As Boolean
            Return Me.IsNull(Me.tableRs_Ordine_Produzione.statoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetstatoNull()
            Me(Me.tableRs_Ordine_Produzione.statoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdata_insNull() As Boolean
            Return Me.IsNull(Me.tableRs_Ordine_Produzione.data_insColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdata_insNull()
            Me(Me.tableRs_Ordine_Produzione.data_insColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuser_insNull() As Boolean
            Return Me.IsNull(Me.tableRs_Ordine_Produzione.user_insColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuser_insNull()
            Me(Me.tableRs_Ordine_Produzione.user_insColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdata_modNull() As Boolean
            Return Me.IsNull(Me.tableRs_Ordine_Produzione.data_modColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdata_modNull()
            Me(Me.tableRs_Ordine_Produzione.data_modColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuser_modNull() As Boolean
            Return Me.IsNull(Me.tableRs_Ordine_Produzione.user_modColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuser_modNull()
            Me(Me.tableRs_Ordine_Produzione.user_modColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetRs_Produzione_IxrolixRows() As Rs_Produzione_IxrolixRow()
            If (Me.Table.ChildRelations("FK_Rs_Produzione_Ixrolix_Rs_Ordine_Produzione") Is Nothing) Then
                Return New Rs_Produzione_IxrolixRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Rs_Produzione_Ixrolix_Rs_Ordine_Produzione")),Rs_Produzione_IxrolixRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Rs_Produzione_IxrolixRow
        Inherits Global.System.Data.DataRow
        
        Private tableRs_Produzione_Ixrolix As Rs_Produzione_IxrolixDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRs_Produzione_Ixrolix = CType(Me.Table,Rs_Produzione_IxrolixDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property num_ordine() As String
            Get
                Return CType(Me(Me.tableRs_Produzione_Ixrolix.num_ordineColumn),String)
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.num_ordineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_ordine() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.data_ordineColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'data_ordine' nella tabella 'Rs_Produzione_Ixrolix' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.data_ordineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valore_scelta() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.valore_sceltaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'valore_scelta' nella tabella 'Rs_Produzione_Ixrolix' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.valore_sceltaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codice_articolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.codice_articoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'codice_articolo' nella tabella 'Rs_Produzione_Ixrolix' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.codice_articoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_inizio_produzione() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.data_inizio_produzioneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'data_inizio_produzione' nella tabella 'Rs_Produzione_Sme"& _ 
                            "g' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.data_inizio_produzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codice_stabilimento() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.codice_stabilimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'codice_stabilimento' nella tabella 'Rs_Produzione_Ixrolix' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.codice_stabilimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property linea_produzione() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.linea_produzioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'linea_produzione' nella tabella 'Rs_Produzione_Ixrolix' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.linea_produzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.qtaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'qta' nella tabella 'Rs_Produzione_Ixrolix' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.qtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property descrizione_articolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.descrizione_articoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'descrizione_articolo' nella tabella 'Rs_Produzione_Ixrolix'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.descrizione_articoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codice_ean() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.codice_eanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'codice_ean' nella tabella 'Rs_Produzione_Ixrolix' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.codice_eanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property versione_disegno() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.versione_disegnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'versione_disegno' nella tabella 'Rs_Produzione_Ixrolix' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.versione_disegnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flag_blocco() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.flag_bloccoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'flag_blocco' nella tabella 'Rs_Produzione_Ixrolix' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.flag_bloccoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stato_ordine() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.stato_ordineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'stato_ordine' nella tabella 'Rs_Produzione_Ixrolix' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.stato_ordineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flag_nuovo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.flag_nuovoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'flag_nuovo' nella tabella 'Rs_Produzione_Ixrolix' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.flag_nuovoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flag_eliminato() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.flag_eliminatoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'flag_eliminato' nella tabella 'Rs_Produzione_Ixrolix' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.flag_eliminatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stato_produzione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.stato_produzioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'stato_produzione' nella tabella 'Rs_Produzione_Ixrolix' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.stato_produzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stato() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.statoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'stato' nella tabella 'Rs_Produzione_Ixrolix' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.statoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_ordine_produzione_rs() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.id_ordine_produzione_rsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'id_ordine_produzione_rs' nella tabella 'Rs_Produzione_Sme"& _ 
                            "g' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.id_ordine_produzione_rsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_ins() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.data_insColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'data_ins' nella tabella 'Rs_Produzione_Ixrolix' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.data_insColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user_ins() As String
            Get
                Try 
                    Return CType(Me(Me.tableRs_Produzione_Ixrolix.user_insColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'user_ins' nella tabella 'Rs_Produzione_Ixrolix' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRs_Produzione_Ixrolix.user_insColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
