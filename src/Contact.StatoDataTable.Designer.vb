Option Strict Off
Option Explicit On

Partial Public Class Contact
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class StatoDataTable
        Inherits Global.System.Data.TypedTableBase(Of StatoRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnChiave As Global.System.Data.DataColumn
        
        Private columnSequenza As Global.System.Data.DataColumn
        
        Private columnDescrizione As Global.System.Data.DataColumn
        
        Private columnTag As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnCodice As Global.System.Data.DataColumn
        
        Private columnDtaIns As Global.System.Data.DataColumn
        
        Private columnDtaMod As Global.System.Data.DataColumn
        
        Private columnUserIns As Global.System.Data.DataColumn
        
        Private columnUserMod As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Stato"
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
        Public ReadOnly Property ChiaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChiave
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SequenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSequenza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DtaInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtaIns
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DtaModColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtaMod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserIns
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserModColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserMod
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As StatoRow
            Get
                Return CType(Me.Rows(index),StatoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event StatoRowChanging As StatoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event StatoRowChanged As StatoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event StatoRowDeleting As StatoRowChangeEventHandler
        
    End Class
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableStato = CType(MyBase.Tables("Stato"),StatoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStato) Is Nothing) Then
                Me.tableStato.InitVars
            End If
        End If
        Me.tableAllegati = CType(MyBase.Tables("Allegati"),AllegatiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAllegati) Is Nothing) Then
                Me.tableAllegati.InitVars
            End If
        End If
        Me.tableAnagrafica = CType(MyBase.Tables("Anagrafica"),AnagraficaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnagrafica) Is Nothing) Then
                Me.tableAnagrafica.InitVars
            End If
        End If
        Me.tableContatori = CType(MyBase.Tables("Contatori"),ContatoriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContatori) Is Nothing) Then
                Me.tableContatori.InitVars
            End If
        End If
        Me.tableEventi = CType(MyBase.Tables("Eventi"),EventiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEventi) Is Nothing) Then
                Me.tableEventi.InitVars
            End If
        End If
        Me.tableGruppi = CType(MyBase.Tables("Gruppi"),GruppiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGruppi) Is Nothing) Then
                Me.tableGruppi.InitVars
            End If
        End If
        Me.tableLayout = CType(MyBase.Tables("Layout"),LayoutDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLayout) Is Nothing) Then
                Me.tableLayout.InitVars
            End If
        End If
        Me.tableLogs = CType(MyBase.Tables("Logs"),LogsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogs) Is Nothing) Then
                Me.tableLogs.InitVars
            End If
        End If
        Me.tableMenuButtons = CType(MyBase.Tables("MenuButtons"),MenuButtonsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMenuButtons) Is Nothing) Then
                Me.tableMenuButtons.InitVars
            End If
        End If
        Me.tableMenuGroups = CType(MyBase.Tables("MenuGroups"),MenuGroupsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMenuGroups) Is Nothing) Then
                Me.tableMenuGroups.InitVars
            End If
        End If
        Me.tableMessaggi = CType(MyBase.Tables("Messaggi"),MessaggiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMessaggi) Is Nothing) Then
                Me.tableMessaggi.InitVars
            End If
        End If
        Me.tableNodi = CType(MyBase.Tables("Nodi"),NodiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNodi) Is Nothing) Then
                Me.tableNodi.InitVars
            End If
        End If
        Me.tablePostIt = CType(MyBase.Tables("PostIt"),PostItDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePostIt) Is Nothing) Then
                Me.tablePostIt.InitVars
            End If
        End If
        Me.tablePrezziClienteArticolo = CType(MyBase.Tables("PrezziClienteArticolo"),PrezziClienteArticoloDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrezziClienteArticolo) Is Nothing) Then
                Me.tablePrezziClienteArticolo.InitVars
            End If
        End If
        Me.tableRelease = CType(MyBase.Tables("Release"),ReleaseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRelease) Is Nothing) Then
                Me.tableRelease.InitVars
            End If
        End If
        Me.tableSegnalazioni = CType(MyBase.Tables("Segnalazioni"),SegnalazioniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSegnalazioni) Is Nothing) Then
                Me.tableSegnalazioni.InitVars
            End If
        End If
        Me.tableSettings = CType(MyBase.Tables("Settings"),SettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSettings) Is Nothing) Then
                Me.tableSettings.InitVars
            End If
        End If
        Me.tableTabelle = CType(MyBase.Tables("Tabelle"),TabelleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabelle) Is Nothing) Then
                Me.tableTabelle.InitVars
            End If
        End If
        Me.tableUtenti = CType(MyBase.Tables("Utenti"),UtentiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUtenti) Is Nothing) Then
                Me.tableUtenti.InitVars
            End If
        End If
        Me.tableDesvar = CType(MyBase.Tables("Desvar"),DesvarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDesvar) Is Nothing) Then
                Me.tableDesvar.InitVars
            End If
        End If
        Me.tableOrdiniTestate = CType(MyBase.Tables("OrdiniTestate"),OrdiniTestateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrdiniTestate) Is Nothing) Then
                Me.tableOrdiniTestate.InitVars
            End If
        End If
        Me.tableOrdiniRighe = CType(MyBase.Tables("OrdiniRighe"),OrdiniRigheDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrdiniRighe) Is Nothing) Then
                Me.tableOrdiniRighe.InitVars
            End If
        End If
        Me.tableContatto = CType(MyBase.Tables("Contatto"),ContattoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContatto) Is Nothing) Then
                Me.tableContatto.InitVars
            End If
        End If
        Me.tableAttivita = CType(MyBase.Tables("Attivita"),AttivitaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAttivita) Is Nothing) Then
                Me.tableAttivita.InitVars
            End If
        End If
        Me.relationFK_MenuButtons_MenuGroups = Me.Relations("FK_MenuButtons_MenuGroups")
        Me.relationFK_Nodi_Nodi = Me.Relations("FK_Nodi_Nodi")
        Me.relationFK_Eventi_Anagrafica = Me.Relations("FK_Eventi_Anagrafica")
        Me.relationOrdiniTestate_OrdiniRighe = Me.Relations("OrdiniTestate_OrdiniRighe")
        Me.relationAnagrafica_Contatto = Me.Relations("Anagrafica_Contatto")
        Me.relationAnagrafica_Attivita = Me.Relations("Anagrafica_Attivita")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "Contact"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Contact.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableStato = New StatoDataTable()
        MyBase.Tables.Add(Me.tableStato)
        Me.tableAllegati = New AllegatiDataTable()
        MyBase.Tables.Add(Me.tableAllegati)
        Me.tableAnagrafica = New AnagraficaDataTable()
        MyBase.Tables.Add(Me.tableAnagrafica)
        Me.tableContatori = New ContatoriDataTable()
        MyBase.Tables.Add(Me.tableContatori)
        Me.tableEventi = New EventiDataTable()
        MyBase.Tables.Add(Me.tableEventi)
        Me.tableGruppi = New GruppiDataTable()
        MyBase.Tables.Add(Me.tableGruppi)
        Me.tableLayout = New LayoutDataTable()
        MyBase.Tables.Add(Me.tableLayout)
        Me.tableLogs = New LogsDataTable()
        MyBase.Tables.Add(Me.tableLogs)
        Me.tableMenuButtons = New MenuButtonsDataTable()
        MyBase.Tables.Add(Me.tableMenuButtons)
        Me.tableMenuGroups = New MenuGroupsDataTable()
        MyBase.Tables.Add(Me.tableMenuGroups)
        Me.tableMessaggi = New MessaggiDataTable()
        MyBase.Tables.Add(Me.tableMessaggi)
        Me.tableNodi = New NodiDataTable()
        MyBase.Tables.Add(Me.tableNodi)
        Me.tablePostIt = New PostItDataTable()
        MyBase.Tables.Add(Me.tablePostIt)
        Me.tablePrezziClienteArticolo = New PrezziClienteArticoloDataTable()
        MyBase.Tables.Add(Me.tablePrezziClienteArticolo)
        Me.tableRelease = New ReleaseDataTable()
        MyBase.Tables.Add(Me.tableRelease)
        Me.tableSegnalazioni = New SegnalazioniDataTable()
        MyBase.Tables.Add(Me.tableSegnalazioni)
        Me.tableSettings = New SettingsDataTable()
        MyBase.Tables.Add(Me.tableSettings)
        Me.tableTabelle = New TabelleDataTable()
        MyBase.Tables.Add(Me.tableTabelle)
        Me.tableUtenti = New UtentiDataTable()
        MyBase.Tables.Add(Me.tableUtenti)
        Me.tableDesvar = New DesvarDataTable()
        MyBase.Tables.Add(Me.tableDesvar)
        Me.tableOrdiniTestate = New OrdiniTestateDataTable()
        MyBase.Tables.Add(Me.tableOrdiniTestate)
        Me.tableOrdiniRighe = New OrdiniRigheDataTable()
        MyBase.Tables.Add(Me.tableOrdiniRighe)
        Me.tableContatto = New ContattoDataTable()
        MyBase.Tables.Add(Me.tableContatto)
        Me.tableAttivita = New AttivitaDataTable()
        MyBase.Tables.Add(Me.tableAttivita)
        Me.relationFK_MenuButtons_MenuGroups = New Global.System.Data.DataRelation("FK_MenuButtons_MenuGroups", New Global.System.Data.DataColumn() {Me.tableMenuGroups.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMenuButtons.ID_GroupColumn}, false)
        Me.Relations.Add(Me.relationFK_MenuButtons_MenuGroups)
        Me.relationFK_Nodi_Nodi = New Global.System.Data.DataRelation("FK_Nodi_Nodi", New Global.System.Data.DataColumn() {Me.tableNodi.IDColumn}, New Global.System.Data.DataColumn() {Me.tableNodi.IDPadreColumn}, false)
        Me.Relations.Add(Me.relationFK_Nodi_Nodi)
        Me.relationFK_Eventi_Anagrafica = New Global.System.Data.DataRelation("FK_Eventi_Anagrafica", New Global.System.Data.DataColumn() {Me.tableAnagrafica.IDColumn}, New Global.System.Data.DataColumn() {Me.tableEventi.IDAnagraficaColumn}, false)
        Me.Relations.Add(Me.relationFK_Eventi_Anagrafica)
        Me.relationOrdiniTestate_OrdiniRighe = New Global.System.Data.DataRelation("OrdiniTestate_OrdiniRighe", New Global.System.Data.DataColumn() {Me.tableOrdiniTestate.NumeroColumn}, New Global.System.Data.DataColumn() {Me.tableOrdiniRighe.NumeroOrdineColumn}, false)
        Me.Relations.Add(Me.relationOrdiniTestate_OrdiniRighe)
        Me.relationAnagrafica_Contatto = New Global.System.Data.DataRelation("Anagrafica_Contatto", New Global.System.Data.DataColumn() {Me.tableAnagrafica.codiceColumn}, New Global.System.Data.DataColumn() {Me.tableContatto.codice_anagraficaColumn}, false)
        Me.Relations.Add(Me.relationAnagrafica_Contatto)
        Me.relationAnagrafica_Attivita = New Global.System.Data.DataRelation("Anagrafica_Attivita", New Global.System.Data.DataColumn() {Me.tableAnagrafica.codiceColumn}, New Global.System.Data.DataColumn() {Me.tableAttivita.codice_anagraficaColumn}, false)
        Me.Relations.Add(Me.relationAnagrafica_Attivita)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStato() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAllegati() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAnagrafica() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeContatori() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEventi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGruppi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLayout() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLogs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMenuButtons() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMenuGroups() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMessaggi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeNodi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePostIt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePrezziClienteArticolo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelease() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSegnalazioni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSettings() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTabelle() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUtenti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDesvar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOrdiniTestate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOrdiniRighe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeContatto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAttivita() As Boolean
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
        Dim ds As Contact = New Contact()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
