Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("RSDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class RSDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableRs_An_Distinta As Rs_An_DistintaDataTable
    
    Private tableRs_Distinta As Rs_DistintaDataTable
    
    Private tableRs_Nodi_Distinta As Rs_Nodi_DistintaDataTable
    
    Private tableRs_Articolo_Distinta As Rs_Articolo_DistintaDataTable

    Private tableRs_TMP_Produzione_Ixrolix As Rs_TMP_Produzione_IxrolixDataTable

    Private tableRs_Produzione_Ixrolix As Rs_Produzione_IxrolixDataTable

    Private tableRs_Ordine_Produzione As Rs_Ordine_ProduzioneDataTable
    
    Private tableRsDistintaBaseByOrdine As RsDistintaBaseByOrdineDataTable

    Private tableRs_Nodi_Distinta_Storico As Rs_Nodi_Distinta_StoricoDataTable

    Private tableRs_Articolo_Distinta_Storico As Rs_Articolo_Distinta_StoricoDataTable

    Private tableRs_Produzione_Ixrolix_Q As Rs_Produzione_Ixrolix_QDataTable

    Private tableRs_Ordine_Produzione_stampa As Rs_Ordine_Produzione_stampaDataTable

    Private tableRs_TMP_Previsione_Produzione As Rs_TMP_Previsione_ProduzioneDataTable

    Private tableRs_Previsione_Produzione_Ixrolix As Rs_Previsione_Produzione_IxrolixDataTable

    Private tableRs_Previsione_Produzione_2 As Rs_Previsione_Produzione_2DataTable

    Private tableRs_Ordine_ProduzioneMod As Rs_Ordine_ProduzioneModDataTable
    
    Private relationFK_Rs_Nodi_Distinta_Rs_Nodi_Distinta As Global.System.Data.DataRelation
    
    Private relationRs_An_Distinta_Rs_Nodi_Distinta As Global.System.Data.DataRelation
    
    Private relationFK_Rs_Articolo_Distinta_Rs_An_Distinta As Global.System.Data.DataRelation
    
    Private relationRs_Articolo_Distinta_Rs_TMP_Produzione As Global.System.Data.DataRelation
    
    Private relationRs_Nodi_Distinta_Rs_Distinta As Global.System.Data.DataRelation

    Private relationRs_Distinta_Rs_Nodi_Distinta_janus As Global.System.Data.DataRelation

    Private relationRs_Produzione_Ixrolix_Rs_TMP_Produzione_Ixrolix As Global.System.Data.DataRelation

    Private relationFK_Rs_Ordine_Produzione_Rs_Produzione_Ixrolix As Global.System.Data.DataRelation

    Private relationRsDistintaBaseByOrdine_Rs_Nodi_Distinta As Global.System.Data.DataRelation

    Private relationFK_Rs_Articolo_Distinta_Rs_An_Distinta1 As Global.System.Data.DataRelation

    Private relationRs_Distinta_Rs_Nodi_Distinta_Storico As Global.System.Data.DataRelation

    Private relationFK_Rs_Ordine_Produzione_stampa_Rs_Ordine_Produzione_stampa As Global.System.Data.DataRelation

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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Rs_An_Distinta")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_An_DistintaDataTable(ds.Tables("Rs_An_Distinta")))
            End If
            If (Not (ds.Tables("Rs_Distinta")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_DistintaDataTable(ds.Tables("Rs_Distinta")))
            End If
            If (Not (ds.Tables("Rs_Nodi_Distinta")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_Nodi_DistintaDataTable(ds.Tables("Rs_Nodi_Distinta")))
            End If
            If (Not (ds.Tables("Rs_Articolo_Distinta")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_Articolo_DistintaDataTable(ds.Tables("Rs_Articolo_Distinta")))
            End If
            If (Not (ds.Tables("Rs_TMP_Produzione_Ixrolix")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_TMP_Produzione_IxrolixDataTable(ds.Tables("Rs_TMP_Produzione_Ixrolix")))
            End If
            If (Not (ds.Tables("Rs_Produzione_Ixrolix")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_Produzione_IxrolixDataTable(ds.Tables("Rs_Produzione_Ixrolix")))
            End If
            If (Not (ds.Tables("Rs_Ordine_Produzione")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_Ordine_ProduzioneDataTable(ds.Tables("Rs_Ordine_Produzione")))
            End If
            If (Not (ds.Tables("RsDistintaBaseByOrdine")) Is Nothing) Then
                MyBase.Tables.Add(New RsDistintaBaseByOrdineDataTable(ds.Tables("RsDistintaBaseByOrdine")))
            End If
            If (Not (ds.Tables("Rs_Nodi_Distinta_Storico")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_Nodi_Distinta_StoricoDataTable(ds.Tables("Rs_Nodi_Distinta_Storico")))
            End If
            If (Not (ds.Tables("Rs_Articolo_Distinta_Storico")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_Articolo_Distinta_StoricoDataTable(ds.Tables("Rs_Articolo_Distinta_Storico")))
            End If
            If (Not (ds.Tables("Rs_Produzione_Ixrolix_Q")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_Produzione_Ixrolix_QDataTable(ds.Tables("Rs_Produzione_Ixrolix_Q")))
            End If
            If (Not (ds.Tables("Rs_Ordine_Produzione_stampa")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_Ordine_Produzione_stampaDataTable(ds.Tables("Rs_Ordine_Produzione_stampa")))
            End If
            If (Not (ds.Tables("Rs_TMP_Previsione_Produzione")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_TMP_Previsione_ProduzioneDataTable(ds.Tables("Rs_TMP_Previsione_Produzione")))
            End If
            If (Not (ds.Tables("Rs_Previsione_Produzione_Ixrolix")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_Previsione_Produzione_IxrolixDataTable(ds.Tables("Rs_Previsione_Produzione_Ixrolix")))
            End If
            If (Not (ds.Tables("Rs_Previsione_Produzione_2")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_Previsione_Produzione_2DataTable(ds.Tables("Rs_Previsione_Produzione_2")))
            End If
            If (Not (ds.Tables("Rs_Ordine_ProduzioneMod")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_Ordine_ProduzioneModDataTable(ds.Tables("Rs_Ordine_ProduzioneMod")))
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
    Public ReadOnly Property Rs_An_Distinta() As Rs_An_DistintaDataTable
        Get
            Return Me.tableRs_An_Distinta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Rs_Distinta() As Rs_DistintaDataTable
        Get
            Return Me.tableRs_Distinta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Rs_Nodi_Distinta() As Rs_Nodi_DistintaDataTable
        Get
            Return Me.tableRs_Nodi_Distinta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Rs_Articolo_Distinta() As Rs_Articolo_DistintaDataTable
        Get
            Return Me.tableRs_Articolo_Distinta
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Rs_TMP_Produzione_Ixrolix() As Rs_TMP_Produzione_IxrolixDataTable
        Get
            Return Me.tableRs_TMP_Produzione_Ixrolix
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Rs_Produzione_Ixrolix() As Rs_Produzione_IxrolixDataTable
        Get
            Return Me.tableRs_Produzione_Ixrolix
        End Get
    End Property


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Rs_Ordine_Produzione() As Rs_Ordine_ProduzioneDataTable
        Get
            Return Me.tableRs_Ordine_Produzione
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RsDistintaBaseByOrdine() As RsDistintaBaseByOrdineDataTable
        Get
            Return Me.tableRsDistintaBaseByOrdine
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Rs_Nodi_Distinta_Storico() As Rs_Nodi_Distinta_StoricoDataTable
        Get
            Return Me.tableRs_Nodi_Distinta_Storico
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Rs_Articolo_Distinta_Storico() As Rs_Articolo_Distinta_StoricoDataTable
        Get
            Return Me.tableRs_Articolo_Distinta_Storico
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Rs_Produzione_Ixrolix_Q() As Rs_Produzione_Ixrolix_QDataTable
        Get
            Return Me.tableRs_Produzione_Ixrolix_Q
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Rs_Ordine_Produzione_stampa() As Rs_Ordine_Produzione_stampaDataTable
        Get
            Return Me.tableRs_Ordine_Produzione_stampa
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Rs_TMP_Previsione_Produzione() As Rs_TMP_Previsione_ProduzioneDataTable
        Get
            Return Me.tableRs_TMP_Previsione_Produzione
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Rs_Previsione_Produzione_Ixrolix() As Rs_Previsione_Produzione_IxrolixDataTable
        Get
            Return Me.tableRs_Previsione_Produzione_Ixrolix
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Rs_Previsione_Produzione_2() As Rs_Previsione_Produzione_2DataTable
        Get
            Return Me.tableRs_Previsione_Produzione_2
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Rs_Ordine_ProduzioneMod() As Rs_Ordine_ProduzioneModDataTable
        Get
            Return Me.tableRs_Ordine_ProduzioneMod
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
        Dim cln As RSDataSet = CType(MyBase.Clone,RSDataSet)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Rs_An_Distinta")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_An_DistintaDataTable(ds.Tables("Rs_An_Distinta")))
            End If
            If (Not (ds.Tables("Rs_Distinta")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_DistintaDataTable(ds.Tables("Rs_Distinta")))
            End If
            If (Not (ds.Tables("Rs_Nodi_Distinta")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_Nodi_DistintaDataTable(ds.Tables("Rs_Nodi_Distinta")))
            End If
            If (Not (ds.Tables("Rs_Articolo_Distinta")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_Articolo_DistintaDataTable(ds.Tables("Rs_Articolo_Distinta")))
            End If
            If (Not (ds.Tables("Rs_TMP_Produzione_Ixrolix")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_TMP_Produzione_IxrolixDataTable(ds.Tables("Rs_TMP_Produzione_Ixrolix")))
            End If
            If (Not (ds.Tables("Rs_Produzione_Ixrolix")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_Produzione_IxrolixDataTable(ds.Tables("Rs_Produzione_Ixrolix")))
            End If
            If (Not (ds.Tables("Rs_Ordine_Produzione")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_Ordine_ProduzioneDataTable(ds.Tables("Rs_Ordine_Produzione")))
            End If
            If (Not (ds.Tables("RsDistintaBaseByOrdine")) Is Nothing) Then
                MyBase.Tables.Add(New RsDistintaBaseByOrdineDataTable(ds.Tables("RsDistintaBaseByOrdine")))
            End If
            If (Not (ds.Tables("Rs_Nodi_Distinta_Storico")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_Nodi_Distinta_StoricoDataTable(ds.Tables("Rs_Nodi_Distinta_Storico")))
            End If
            If (Not (ds.Tables("Rs_Articolo_Distinta_Storico")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_Articolo_Distinta_StoricoDataTable(ds.Tables("Rs_Articolo_Distinta_Storico")))
            End If
            If (Not (ds.Tables("Rs_Produzione_Ixrolix_Q")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_Produzione_Ixrolix_QDataTable(ds.Tables("Rs_Produzione_Ixrolix_Q")))
            End If
            If (Not (ds.Tables("Rs_Ordine_Produzione_stampa")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_Ordine_Produzione_stampaDataTable(ds.Tables("Rs_Ordine_Produzione_stampa")))
            End If
            If (Not (ds.Tables("Rs_TMP_Previsione_Produzione")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_TMP_Previsione_ProduzioneDataTable(ds.Tables("Rs_TMP_Previsione_Produzione")))
            End If
            If (Not (ds.Tables("Rs_Previsione_Produzione_Ixrolix")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_Previsione_Produzione_IxrolixDataTable(ds.Tables("Rs_Previsione_Produzione_Ixrolix")))
            End If
            If (Not (ds.Tables("Rs_Previsione_Produzione_2")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_Previsione_Produzione_2DataTable(ds.Tables("Rs_Previsione_Produzione_2")))
            End If
            If (Not (ds.Tables("Rs_Ordine_ProduzioneMod")) Is Nothing) Then
                MyBase.Tables.Add(New Rs_Ordine_ProduzioneModDataTable(ds.Tables("Rs_Ordine_ProduzioneMod")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
