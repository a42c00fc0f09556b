'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("RSDataSetMagazzino"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class RSDataSetMagazzino
    Inherits Global.System.Data.DataSet
    
    Private tableCausaleMagazzino As CausaleMagazzinoDataTable
    
    Private tableMagazzino As MagazzinoDataTable
    
    Private tableDocumento As DocumentoDataTable
    
    Private tableRs_An_Distinta As Rs_An_DistintaDataTable
    
    Private tableMovimento As MovimentoDataTable
    
    Private tableMonitorQtaPrevisioneP As MonitorQtaPrevisionePDataTable
    
    Private tableRs_TMP_PrevisioneProduzioneStampa As Rs_TMP_PrevisioneProduzioneStampaDataTable
    
    Private relationFK_Documento_CausaleMagazzino As Global.System.Data.DataRelation
    
    Private relationFK_Movimento_CausaleMagazzino As Global.System.Data.DataRelation
    
    Private relationFK_Movimento_Documento As Global.System.Data.DataRelation
    
    Private relationFK_Movimento_Magazzino As Global.System.Data.DataRelation
    
    Private relationFK_Movimento_Rs_An_Distinta As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("CausaleMagazzino")) Is Nothing) Then
                MyBase.Tables.Add(New CausaleMagazzinoDataTable(ds.Tables("CausaleMagazzino")))
            End If
            If (Not (ds.Tables("Magazzino")) Is Nothing) Then
                MyBase.Tables.Add(New MagazzinoDataTable(ds.Tables("Magazzino")))
            End If
            If (Not (ds.Tables("Documento")) Is Nothing) Then
                MyBase.Tables.Add(New DocumentoDataTable(ds.Tables("Documento")))
            End If
            If (Not (ds.Tables("Rs_An_Distinta")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_An_DistintaDataTable(ds.Tables("Rs_An_Distinta")))
            End If
            If (Not (ds.Tables("Movimento")) Is Nothing) Then
                MyBase.Tables.Add(New MovimentoDataTable(ds.Tables("Movimento")))
            End If
            If (Not (ds.Tables("MonitorQtaPrevisioneP")) Is Nothing) Then
                MyBase.Tables.Add(New MonitorQtaPrevisionePDataTable(ds.Tables("MonitorQtaPrevisioneP")))
            End If
            If (Not (ds.Tables("Rs_TMP_PrevisioneProduzioneStampa")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_TMP_PrevisioneProduzioneStampaDataTable(ds.Tables("Rs_TMP_PrevisioneProduzioneStampa")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CausaleMagazzino() As CausaleMagazzinoDataTable
        Get
            Return Me.tableCausaleMagazzino
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Magazzino() As MagazzinoDataTable
        Get
            Return Me.tableMagazzino
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Documento() As DocumentoDataTable
        Get
            Return Me.tableDocumento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Rs_An_Distinta() As Rs_An_DistintaDataTable
        Get
            Return Me.tableRs_An_Distinta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Movimento() As MovimentoDataTable
        Get
            Return Me.tableMovimento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MonitorQtaPrevisioneP() As MonitorQtaPrevisionePDataTable
        Get
            Return Me.tableMonitorQtaPrevisioneP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Rs_TMP_PrevisioneProduzioneStampa() As Rs_TMP_PrevisioneProduzioneStampaDataTable
        Get
            Return Me.tableRs_TMP_PrevisioneProduzioneStampa
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As RSDataSetMagazzino = CType(MyBase.Clone,RSDataSetMagazzino)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("CausaleMagazzino")) Is Nothing) Then
                MyBase.Tables.Add(New CausaleMagazzinoDataTable(ds.Tables("CausaleMagazzino")))
            End If
            If (Not (ds.Tables("Magazzino")) Is Nothing) Then
                MyBase.Tables.Add(New MagazzinoDataTable(ds.Tables("Magazzino")))
            End If
            If (Not (ds.Tables("Documento")) Is Nothing) Then
                MyBase.Tables.Add(New DocumentoDataTable(ds.Tables("Documento")))
            End If
            If (Not (ds.Tables("Rs_An_Distinta")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_An_DistintaDataTable(ds.Tables("Rs_An_Distinta")))
            End If
            If (Not (ds.Tables("Movimento")) Is Nothing) Then
                MyBase.Tables.Add(New MovimentoDataTable(ds.Tables("Movimento")))
            End If
            If (Not (ds.Tables("MonitorQtaPrevisioneP")) Is Nothing) Then
                MyBase.Tables.Add(New MonitorQtaPrevisionePDataTable(ds.Tables("MonitorQtaPrevisioneP")))
            End If
            If (Not (ds.Tables("Rs_TMP_PrevisioneProduzioneStampa")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_TMP_PrevisioneProduzioneStampaDataTable(ds.Tables("Rs_TMP_PrevisioneProduzioneStampa")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCausaleMagazzino = CType(MyBase.Tables("CausaleMagazzino"),CausaleMagazzinoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCausaleMagazzino) Is Nothing) Then
                Me.tableCausaleMagazzino.InitVars
            End If
        End If
        Me.tableMagazzino = CType(MyBase.Tables("Magazzino"),MagazzinoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMagazzino) Is Nothing) Then
                Me.tableMagazzino.InitVars
            End If
        End If
        Me.tableDocumento = CType(MyBase.Tables("Documento"),DocumentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumento) Is Nothing) Then
                Me.tableDocumento.InitVars
            End If
        End If
        Me.tableRs_An_Distinta = CType(MyBase.Tables("Rs_An_Distinta"),Rs_An_DistintaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRs_An_Distinta) Is Nothing) Then
                Me.tableRs_An_Distinta.InitVars
            End If
        End If
        Me.tableMovimento = CType(MyBase.Tables("Movimento"),MovimentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMovimento) Is Nothing) Then
                Me.tableMovimento.InitVars
            End If
        End If
        Me.tableMonitorQtaPrevisioneP = CType(MyBase.Tables("MonitorQtaPrevisioneP"),MonitorQtaPrevisionePDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMonitorQtaPrevisioneP) Is Nothing) Then
                Me.tableMonitorQtaPrevisioneP.InitVars
            End If
        End If
        Me.tableRs_TMP_PrevisioneProduzioneStampa = CType(MyBase.Tables("Rs_TMP_PrevisioneProduzioneStampa"),Rs_TMP_PrevisioneProduzioneStampaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRs_TMP_PrevisioneProduzioneStampa) Is Nothing) Then
                Me.tableRs_TMP_PrevisioneProduzioneStampa.InitVars
            End If
        End If
        Me.relationFK_Documento_CausaleMagazzino = Me.Relations("FK_Documento_CausaleMagazzino")
        Me.relationFK_Movimento_CausaleMagazzino = Me.Relations("FK_Movimento_CausaleMagazzino")
        Me.relationFK_Movimento_Documento = Me.Relations("FK_Movimento_Documento")
        Me.relationFK_Movimento_Magazzino = Me.Relations("FK_Movimento_Magazzino")
        Me.relationFK_Movimento_Rs_An_Distinta = Me.Relations("FK_Movimento_Rs_An_Distinta")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "RSDataSetMagazzino"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/RSDataSetMagazzino.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCausaleMagazzino = New CausaleMagazzinoDataTable
        MyBase.Tables.Add(Me.tableCausaleMagazzino)
        Me.tableMagazzino = New MagazzinoDataTable
        MyBase.Tables.Add(Me.tableMagazzino)
        Me.tableDocumento = New DocumentoDataTable
        MyBase.Tables.Add(Me.tableDocumento)
        Me.tableRs_An_Distinta = New Rs_An_DistintaDataTable
        MyBase.Tables.Add(Me.tableRs_An_Distinta)
        Me.tableMovimento = New MovimentoDataTable
        MyBase.Tables.Add(Me.tableMovimento)
        Me.tableMonitorQtaPrevisioneP = New MonitorQtaPrevisionePDataTable
        MyBase.Tables.Add(Me.tableMonitorQtaPrevisioneP)
        Me.tableRs_TMP_PrevisioneProduzioneStampa = New Rs_TMP_PrevisioneProduzioneStampaDataTable
        MyBase.Tables.Add(Me.tableRs_TMP_PrevisioneProduzioneStampa)
        Me.relationFK_Documento_CausaleMagazzino = New Global.System.Data.DataRelation("FK_Documento_CausaleMagazzino", New Global.System.Data.DataColumn() {Me.tableCausaleMagazzino.CodiceColumn}, New Global.System.Data.DataColumn() {Me.tableDocumento.CausaleDocumentoColumn}, false)
        Me.Relations.Add(Me.relationFK_Documento_CausaleMagazzino)
        Me.relationFK_Movimento_CausaleMagazzino = New Global.System.Data.DataRelation("FK_Movimento_CausaleMagazzino", New Global.System.Data.DataColumn() {Me.tableCausaleMagazzino.CodiceColumn}, New Global.System.Data.DataColumn() {Me.tableMovimento.CausaleMovimentoColumn}, false)
        Me.Relations.Add(Me.relationFK_Movimento_CausaleMagazzino)
        Me.relationFK_Movimento_Documento = New Global.System.Data.DataRelation("FK_Movimento_Documento", New Global.System.Data.DataColumn() {Me.tableDocumento.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMovimento.DocumentoColumn}, false)
        Me.Relations.Add(Me.relationFK_Movimento_Documento)
        Me.relationFK_Movimento_Magazzino = New Global.System.Data.DataRelation("FK_Movimento_Magazzino", New Global.System.Data.DataColumn() {Me.tableMagazzino.CodiceColumn}, New Global.System.Data.DataColumn() {Me.tableMovimento.MagazzinoColumn}, false)
        Me.Relations.Add(Me.relationFK_Movimento_Magazzino)
        Me.relationFK_Movimento_Rs_An_Distinta = New Global.System.Data.DataRelation("FK_Movimento_Rs_An_Distinta", New Global.System.Data.DataColumn() {Me.tableRs_An_Distinta.codiceColumn}, New Global.System.Data.DataColumn() {Me.tableMovimento.CodiceArticoloColumn}, false)
        Me.Relations.Add(Me.relationFK_Movimento_Rs_An_Distinta)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCausaleMagazzino() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMagazzino() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDocumento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRs_An_Distinta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMovimento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMonitorQtaPrevisioneP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRs_TMP_PrevisioneProduzioneStampa() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As RSDataSetMagazzino = New RSDataSetMagazzino
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CausaleMagazzinoDataTable
        Inherits Global.System.Data.TypedTableBase(Of CausaleMagazzinoRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnCodice As Global.System.Data.DataColumn
        
        Private columnDescrizione As Global.System.Data.DataColumn
        
        Private columnTipoMovimento As Global.System.Data.DataColumn
        
        Private columnUserIns As Global.System.Data.DataColumn
        
        Private columnDtaIns As Global.System.Data.DataColumn
        
        Private columnUserMod As Global.System.Data.DataColumn
        
        Private columnDtaMod As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CausaleMagazzinoRowChanging As CausaleMagazzinoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CausaleMagazzinoRowChanged As CausaleMagazzinoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CausaleMagazzinoRowDeleting As CausaleMagazzinoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CausaleMagazzinoRowDeleted As CausaleMagazzinoRowChangeEventHandler
        
    End Class
    
End Class
