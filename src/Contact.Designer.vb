'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Contact"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class Contact
    Inherits Global.System.Data.DataSet
    
    Private tableStato As StatoDataTable
    
    Private tableAllegati As AllegatiDataTable
    
    Private tableAnagrafica As AnagraficaDataTable
    
    Private tableContatori As ContatoriDataTable
    
    Private tableEventi As EventiDataTable
    
    Private tableGruppi As GruppiDataTable
    
    Private tableLayout As LayoutDataTable
    
    Private tableLogs As LogsDataTable
    
    Private tableMenuButtons As MenuButtonsDataTable
    
    Private tableMenuGroups As MenuGroupsDataTable
    
    Private tableMessaggi As MessaggiDataTable
    
    Private tableNodi As NodiDataTable
    
    Private tablePostIt As PostItDataTable
    
    Private tablePrezziClienteArticolo As PrezziClienteArticoloDataTable
    
    Private tableRelease As ReleaseDataTable
    
    Private tableSegnalazioni As SegnalazioniDataTable
    
    Private tableSettings As SettingsDataTable
    
    Private tableTabelle As TabelleDataTable
    
    Private tableUtenti As UtentiDataTable
    
    Private tableDesvar As DesvarDataTable
    
    Private tableOrdiniTestate As OrdiniTestateDataTable
    
    Private tableOrdiniRighe As OrdiniRigheDataTable
    
    Private tableContatto As ContattoDataTable
    
    Private tableAttivita As AttivitaDataTable
    
    Private relationFK_MenuButtons_MenuGroups As Global.System.Data.DataRelation
    
    Private relationFK_Nodi_Nodi As Global.System.Data.DataRelation
    
    Private relationFK_Eventi_Anagrafica As Global.System.Data.DataRelation
    
    Private relationOrdiniTestate_OrdiniRighe As Global.System.Data.DataRelation
    
    Private relationAnagrafica_Contatto As Global.System.Data.DataRelation
    
    Private relationAnagrafica_Attivita As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("Stato")) Is Nothing) Then
                MyBase.Tables.Add(New StatoDataTable(ds.Tables("Stato")))
            End If
            If (Not (ds.Tables("Allegati")) Is Nothing) Then
                MyBase.Tables.Add(New AllegatiDataTable(ds.Tables("Allegati")))
            End If
            If (Not (ds.Tables("Anagrafica")) Is Nothing) Then
                MyBase.Tables.Add(New AnagraficaDataTable(ds.Tables("Anagrafica")))
            End If
            If (Not (ds.Tables("Contatori")) Is Nothing) Then
                MyBase.Tables.Add(New ContatoriDataTable(ds.Tables("Contatori")))
            End If
            If (Not (ds.Tables("Eventi")) Is Nothing) Then
                MyBase.Tables.Add(New EventiDataTable(ds.Tables("Eventi")))
            End If
            If (Not (ds.Tables("Gruppi")) Is Nothing) Then
                MyBase.Tables.Add(New GruppiDataTable(ds.Tables("Gruppi")))
            End If
            If (Not (ds.Tables("Layout")) Is Nothing) Then
                MyBase.Tables.Add(New LayoutDataTable(ds.Tables("Layout")))
            End If
            If (Not (ds.Tables("Logs")) Is Nothing) Then
                MyBase.Tables.Add(New LogsDataTable(ds.Tables("Logs")))
            End If
            If (Not (ds.Tables("MenuButtons")) Is Nothing) Then
                MyBase.Tables.Add(New MenuButtonsDataTable(ds.Tables("MenuButtons")))
            End If
            If (Not (ds.Tables("MenuGroups")) Is Nothing) Then
                MyBase.Tables.Add(New MenuGroupsDataTable(ds.Tables("MenuGroups")))
            End If
            If (Not (ds.Tables("Messaggi")) Is Nothing) Then
                MyBase.Tables.Add(New MessaggiDataTable(ds.Tables("Messaggi")))
            End If
            If (Not (ds.Tables("Nodi")) Is Nothing) Then
                MyBase.Tables.Add(New NodiDataTable(ds.Tables("Nodi")))
            End If
            If (Not (ds.Tables("PostIt")) Is Nothing) Then
                MyBase.Tables.Add(New PostItDataTable(ds.Tables("PostIt")))
            End If
            If (Not (ds.Tables("PrezziClienteArticolo")) Is Nothing) Then
                MyBase.Tables.Add(New PrezziClienteArticoloDataTable(ds.Tables("PrezziClienteArticolo")))
            End If
            If (Not (ds.Tables("Release")) Is Nothing) Then
                MyBase.Tables.Add(New ReleaseDataTable(ds.Tables("Release")))
            End If
            If (Not (ds.Tables("Segnalazioni")) Is Nothing) Then
                MyBase.Tables.Add(New SegnalazioniDataTable(ds.Tables("Segnalazioni")))
            End If
            If (Not (ds.Tables("Settings")) Is Nothing) Then
                MyBase.Tables.Add(New SettingsDataTable(ds.Tables("Settings")))
            End If
            If (Not (ds.Tables("Tabelle")) Is Nothing) Then
                MyBase.Tables.Add(New TabelleDataTable(ds.Tables("Tabelle")))
            End If
            If (Not (ds.Tables("Utenti")) Is Nothing) Then
                MyBase.Tables.Add(New UtentiDataTable(ds.Tables("Utenti")))
            End If
            If (Not (ds.Tables("Desvar")) Is Nothing) Then
                MyBase.Tables.Add(New DesvarDataTable(ds.Tables("Desvar")))
            End If
            If (Not (ds.Tables("OrdiniTestate")) Is Nothing) Then
                MyBase.Tables.Add(New OrdiniTestateDataTable(ds.Tables("OrdiniTestate")))
            End If
            If (Not (ds.Tables("OrdiniRighe")) Is Nothing) Then
                MyBase.Tables.Add(New OrdiniRigheDataTable(ds.Tables("OrdiniRighe")))
            End If
            If (Not (ds.Tables("Contatto")) Is Nothing) Then
                MyBase.Tables.Add(New ContattoDataTable(ds.Tables("Contatto")))
            End If
            If (Not (ds.Tables("Attivita")) Is Nothing) Then
                MyBase.Tables.Add(New AttivitaDataTable(ds.Tables("Attivita")))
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
    Public ReadOnly Property Stato() As StatoDataTable
        Get
            Return Me.tableStato
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Allegati() As AllegatiDataTable
        Get
            Return Me.tableAllegati
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Anagrafica() As AnagraficaDataTable
        Get
            Return Me.tableAnagrafica
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Contatori() As ContatoriDataTable
        Get
            Return Me.tableContatori
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Eventi() As EventiDataTable
        Get
            Return Me.tableEventi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gruppi() As GruppiDataTable
        Get
            Return Me.tableGruppi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Layout() As LayoutDataTable
        Get
            Return Me.tableLayout
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Logs() As LogsDataTable
        Get
            Return Me.tableLogs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MenuButtons() As MenuButtonsDataTable
        Get
            Return Me.tableMenuButtons
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MenuGroups() As MenuGroupsDataTable
        Get
            Return Me.tableMenuGroups
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Messaggi() As MessaggiDataTable
        Get
            Return Me.tableMessaggi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Nodi() As NodiDataTable
        Get
            Return Me.tableNodi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PostIt() As PostItDataTable
        Get
            Return Me.tablePostIt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PrezziClienteArticolo() As PrezziClienteArticoloDataTable
        Get
            Return Me.tablePrezziClienteArticolo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Release() As ReleaseDataTable
        Get
            Return Me.tableRelease
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Segnalazioni() As SegnalazioniDataTable
        Get
            Return Me.tableSegnalazioni
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Settings() As SettingsDataTable
        Get
            Return Me.tableSettings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tabelle() As TabelleDataTable
        Get
            Return Me.tableTabelle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Utenti() As UtentiDataTable
        Get
            Return Me.tableUtenti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Desvar() As DesvarDataTable
        Get
            Return Me.tableDesvar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OrdiniTestate() As OrdiniTestateDataTable
        Get
            Return Me.tableOrdiniTestate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OrdiniRighe() As OrdiniRigheDataTable
        Get
            Return Me.tableOrdiniRighe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Contatto() As ContattoDataTable
        Get
            Return Me.tableContatto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Attivita() As AttivitaDataTable
        Get
            Return Me.tableAttivita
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
        Dim cln As Contact = CType(MyBase.Clone,Contact)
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
            If (Not (ds.Tables("Stato")) Is Nothing) Then
                MyBase.Tables.Add(New StatoDataTable(ds.Tables("Stato")))
            End If
            If (Not (ds.Tables("Allegati")) Is Nothing) Then
                MyBase.Tables.Add(New AllegatiDataTable(ds.Tables("Allegati")))
            End If
            If (Not (ds.Tables("Anagrafica")) Is Nothing) Then
                MyBase.Tables.Add(New AnagraficaDataTable(ds.Tables("Anagrafica")))
            End If
            If (Not (ds.Tables("Contatori")) Is Nothing) Then
                MyBase.Tables.Add(New ContatoriDataTable(ds.Tables("Contatori")))
            End If
            If (Not (ds.Tables("Eventi")) Is Nothing) Then
                MyBase.Tables.Add(New EventiDataTable(ds.Tables("Eventi")))
            End If
            If (Not (ds.Tables("Gruppi")) Is Nothing) Then
                MyBase.Tables.Add(New GruppiDataTable(ds.Tables("Gruppi")))
            End If
            If (Not (ds.Tables("Layout")) Is Nothing) Then
                MyBase.Tables.Add(New LayoutDataTable(ds.Tables("Layout")))
            End If
            If (Not (ds.Tables("Logs")) Is Nothing) Then
                MyBase.Tables.Add(New LogsDataTable(ds.Tables("Logs")))
            End If
            If (Not (ds.Tables("MenuButtons")) Is Nothing) Then
                MyBase.Tables.Add(New MenuButtonsDataTable(ds.Tables("MenuButtons")))
            End If
            If (Not (ds.Tables("MenuGroups")) Is Nothing) Then
                MyBase.Tables.Add(New MenuGroupsDataTable(ds.Tables("MenuGroups")))
            End If
            If (Not (ds.Tables("Messaggi")) Is Nothing) Then
                MyBase.Tables.Add(New MessaggiDataTable(ds.Tables("Messaggi")))
            End If
            If (Not (ds.Tables("Nodi")) Is Nothing) Then
                MyBase.Tables.Add(New NodiDataTable(ds.Tables("Nodi")))
            End If
            If (Not (ds.Tables("PostIt")) Is Nothing) Then
                MyBase.Tables.Add(New PostItDataTable(ds.Tables("PostIt")))
            End If
            If (Not (ds.Tables("PrezziClienteArticolo")) Is Nothing) Then
                MyBase.Tables.Add(New PrezziClienteArticoloDataTable(ds.Tables("PrezziClienteArticolo")))
            End If
            If (Not (ds.Tables("Release")) Is Nothing) Then
                MyBase.Tables.Add(New ReleaseDataTable(ds.Tables("Release")))
            End If
            If (Not (ds.Tables("Segnalazioni")) Is Nothing) Then
                MyBase.Tables.Add(New SegnalazioniDataTable(ds.Tables("Segnalazioni")))
            End If
            If (Not (ds.Tables("Settings")) Is Nothing) Then
                MyBase.Tables.Add(New SettingsDataTable(ds.Tables("Settings")))
            End If
            If (Not (ds.Tables("Tabelle")) Is Nothing) Then
                MyBase.Tables.Add(New TabelleDataTable(ds.Tables("Tabelle")))
            End If
            If (Not (ds.Tables("Utenti")) Is Nothing) Then
                MyBase.Tables.Add(New UtentiDataTable(ds.Tables("Utenti")))
            End If
            If (Not (ds.Tables("Desvar")) Is Nothing) Then
                MyBase.Tables.Add(New DesvarDataTable(ds.Tables("Desvar")))
            End If
            If (Not (ds.Tables("OrdiniTestate")) Is Nothing) Then
                MyBase.Tables.Add(New OrdiniTestateDataTable(ds.Tables("OrdiniTestate")))
            End If
            If (Not (ds.Tables("OrdiniRighe")) Is Nothing) Then
                MyBase.Tables.Add(New OrdiniRigheDataTable(ds.Tables("OrdiniRighe")))
            End If
            If (Not (ds.Tables("Contatto")) Is Nothing) Then
                MyBase.Tables.Add(New ContattoDataTable(ds.Tables("Contatto")))
            End If
            If (Not (ds.Tables("Attivita")) Is Nothing) Then
                MyBase.Tables.Add(New AttivitaDataTable(ds.Tables("Attivita")))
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
