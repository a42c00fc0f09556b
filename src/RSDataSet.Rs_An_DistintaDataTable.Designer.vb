Option Strict Off
Option Explicit On

Partial Public Class RSDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableRs_An_Distinta = CType(MyBase.Tables("Rs_An_Distinta"),Rs_An_DistintaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRs_An_Distinta) Is Nothing) Then
                Me.tableRs_An_Distinta.InitVars
            End If
        End If
        Me.tableRs_Distinta = CType(MyBase.Tables("Rs_Distinta"),Rs_DistintaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRs_Distinta) Is Nothing) Then
                Me.tableRs_Distinta.InitVars
            End If
        End If
        Me.tableRs_Nodi_Distinta = CType(MyBase.Tables("Rs_Nodi_Distinta"),Rs_Nodi_DistintaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRs_Nodi_Distinta) Is Nothing) Then
                Me.tableRs_Nodi_Distinta.InitVars
            End If
        End If
        Me.tableRs_Articolo_Distinta = CType(MyBase.Tables("Rs_Articolo_Distinta"),Rs_Articolo_DistintaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRs_Articolo_Distinta) Is Nothing) Then
                Me.tableRs_Articolo_Distinta.InitVars
            End If
        End If
        Me.tableRs_TMP_Produzione_Ixrolix = CType(MyBase.Tables("Rs_TMP_Produzione_Ixrolix"),Rs_TMP_Produzione_IxrolixDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRs_TMP_Produzione_Ixrolix) Is Nothing) Then
                Me.tableRs_TMP_Produzione_Ixrolix.InitVars
            End If
        End If
        Me.tableRs_Produzione_Ixrolix = CType(MyBase.Tables("Rs_Produzione_Ixrolix"),Rs_Produzione_IxrolixDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRs_Produzione_Ixrolix) Is Nothing) Then
                Me.tableRs_Produzione_Ixrolix.InitVars
            End If
        End If
        Me.tableRs_Ordine_Produzione = CType(MyBase.Tables("Rs_Ordine_Produzione"),Rs_Ordine_ProduzioneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRs_Ordine_Produzione) Is Nothing) Then
                Me.tableRs_Ordine_Produzione.InitVars
            End If
        End If
        Me.tableRsDistintaBaseByOrdine = CType(MyBase.Tables("RsDistintaBaseByOrdine"),RsDistintaBaseByOrdineDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRsDistintaBaseByOrdine) Is Nothing) Then
                Me.tableRsDistintaBaseByOrdine.InitVars
            End If
        End If
        Me.tableRs_Nodi_Distinta_Storico = CType(MyBase.Tables("Rs_Nodi_Distinta_Storico"),Rs_Nodi_Distinta_StoricoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRs_Nodi_Distinta_Storico) Is Nothing) Then
                Me.tableRs_Nodi_Distinta_Storico.InitVars
            End If
        End If
        Me.tableRs_Articolo_Distinta_Storico = CType(MyBase.Tables("Rs_Articolo_Distinta_Storico"),Rs_Articolo_Distinta_StoricoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRs_Articolo_Distinta_Storico) Is Nothing) Then
                Me.tableRs_Articolo_Distinta_Storico.InitVars
            End If
        End If
        Me.tableRs_Produzione_Ixrolix_Q = CType(MyBase.Tables("Rs_Produzione_Ixrolix_Q"),Rs_Produzione_Ixrolix_QDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRs_Produzione_Ixrolix_Q) Is Nothing) Then
                Me.tableRs_Produzione_Ixrolix_Q.InitVars
            End If
        End If
        Me.tableRs_Ordine_Produzione_stampa = CType(MyBase.Tables("Rs_Ordine_Produzione_stampa"),Rs_Ordine_Produzione_stampaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRs_Ordine_Produzione_stampa) Is Nothing) Then
                Me.tableRs_Ordine_Produzione_stampa.InitVars
            End If
        End If
        Me.tableRs_TMP_Previsione_Produzione = CType(MyBase.Tables("Rs_TMP_Previsione_Produzione"),Rs_TMP_Previsione_ProduzioneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRs_TMP_Previsione_Produzione) Is Nothing) Then
                Me.tableRs_TMP_Previsione_Produzione.InitVars
            End If
        End If
        Me.tableRs_Previsione_Produzione_Ixrolix = CType(MyBase.Tables("Rs_Previsione_Produzione_Ixrolix"),Rs_Previsione_Produzione_IxrolixDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRs_Previsione_Produzione_Ixrolix) Is Nothing) Then
                Me.tableRs_Previsione_Produzione_Ixrolix.InitVars
            End If
        End If
        Me.tableRs_Previsione_Produzione_2 = CType(MyBase.Tables("Rs_Previsione_Produzione_2"),Rs_Previsione_Produzione_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableRs_Previsione_Produzione_2) Is Nothing) Then
                Me.tableRs_Previsione_Produzione_2.InitVars
            End If
        End If
        Me.tableRs_Ordine_ProduzioneMod = CType(MyBase.Tables("Rs_Ordine_ProduzioneMod"),Rs_Ordine_ProduzioneModDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRs_Ordine_ProduzioneMod) Is Nothing) Then
                Me.tableRs_Ordine_ProduzioneMod.InitVars
            End If
        End If
        Me.relationFK_Rs_Nodi_Distinta_Rs_Nodi_Distinta = Me.Relations("FK_Rs_Nodi_Distinta_Rs_Nodi_Distinta")
        Me.relationRs_An_Distinta_Rs_Nodi_Distinta = Me.Relations("Rs_An_Distinta_Rs_Nodi_Distinta")
        Me.relationFK_Rs_Articolo_Distinta_Rs_An_Distinta = Me.Relations("FK_Rs_Articolo_Distinta_Rs_An_Distinta")
        Me.relationRs_Articolo_Distinta_Rs_TMP_Produzione = Me.Relations("Rs_Articolo_Distinta_Rs_TMP_Produzione")
        Me.relationRs_Nodi_Distinta_Rs_Distinta = Me.Relations("Rs_Nodi_Distinta_Rs_Distinta")
        Me.relationRs_Distinta_Rs_Nodi_Distinta_janus = Me.Relations("Rs_Distinta_Rs_Nodi_Distinta_janus")
        Me.relationRs_Produzione_Ixrolix_Rs_TMP_Produzione_Ixrolix = Me.Relations("Rs_Produzione_Ixrolix_Rs_TMP_Produzione_Ixrolix")
        Me.relationFK_Rs_Ordine_Produzione_Rs_Produzione_Ixrolix = Me.Relations("FK_Rs_Ordine_Produzione_Rs_Produzione_Ixrolix")
        Me.relationRsDistintaBaseByOrdine_Rs_Nodi_Distinta = Me.Relations("RsDistintaBaseByOrdine_Rs_Nodi_Distinta")
        Me.relationFK_Rs_Articolo_Distinta_Rs_An_Distinta1 = Me.Relations("FK_Rs_Articolo_Distinta_Rs_An_Distinta1")
        Me.relationRs_Distinta_Rs_Nodi_Distinta_Storico = Me.Relations("Rs_Distinta_Rs_Nodi_Distinta_Storico")
        Me.relationFK_Rs_Ordine_Produzione_stampa_Rs_Ordine_Produzione_stampa = Me.Relations("FK_Rs_Ordine_Produzione_stampa_Rs_Ordine_Produzione_stampa")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "RSDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/RSDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableRs_An_Distinta = New Rs_An_DistintaDataTable()
        MyBase.Tables.Add(Me.tableRs_An_Distinta)
        Me.tableRs_Distinta = New Rs_DistintaDataTable()
        MyBase.Tables.Add(Me.tableRs_Distinta)
        Me.tableRs_Nodi_Distinta = New Rs_Nodi_DistintaDataTable()
        MyBase.Tables.Add(Me.tableRs_Nodi_Distinta)
        Me.tableRs_Articolo_Distinta = New Rs_Articolo_DistintaDataTable()
        MyBase.Tables.Add(Me.tableRs_Articolo_Distinta)
        Me.tableRs_TMP_Produzione_Ixrolix = New Rs_TMP_Produzione_IxrolixDataTable()
        MyBase.Tables.Add(Me.tableRs_TMP_Produzione_Ixrolix)
        Me.tableRs_Produzione_Ixrolix = New Rs_Produzione_IxrolixDataTable()
        MyBase.Tables.Add(Me.tableRs_Produzione_Ixrolix)
        Me.tableRs_Ordine_Produzione = New Rs_Ordine_ProduzioneDataTable()
        MyBase.Tables.Add(Me.tableRs_Ordine_Produzione)
        Me.tableRsDistintaBaseByOrdine = New RsDistintaBaseByOrdineDataTable()
        MyBase.Tables.Add(Me.tableRsDistintaBaseByOrdine)
        Me.tableRs_Nodi_Distinta_Storico = New Rs_Nodi_Distinta_StoricoDataTable()
        MyBase.Tables.Add(Me.tableRs_Nodi_Distinta_Storico)
        Me.tableRs_Articolo_Distinta_Storico = New Rs_Articolo_Distinta_StoricoDataTable()
        MyBase.Tables.Add(Me.tableRs_Articolo_Distinta_Storico)
        Me.tableRs_Produzione_Ixrolix_Q = New Rs_Produzione_Ixrolix_QDataTable()
        MyBase.Tables.Add(Me.tableRs_Produzione_Ixrolix_Q)
        Me.tableRs_Ordine_Produzione_stampa = New Rs_Ordine_Produzione_stampaDataTable()
        MyBase.Tables.Add(Me.tableRs_Ordine_Produzione_stampa)
        Me.tableRs_TMP_Previsione_Produzione = New Rs_TMP_Previsione_ProduzioneDataTable()
        MyBase.Tables.Add(Me.tableRs_TMP_Previsione_Produzione)
        Me.tableRs_Previsione_Produzione_Ixrolix = New Rs_Previsione_Produzione_IxrolixDataTable()
        MyBase.Tables.Add(Me.tableRs_Previsione_Produzione_Ixrolix)
        Me.tableRs_Previsione_Produzione_2 = New Rs_Previsione_Produzione_2DataTable()
        MyBase.Tables.Add(Me.tableRs_Previsione_Produzione_2)
        Me.tableRs_Ordine_ProduzioneMod = New Rs_Ordine_ProduzioneModDataTable()
        MyBase.Tables.Add(Me.tableRs_Ordine_ProduzioneMod)
        Me.relationFK_Rs_Nodi_Distinta_Rs_Nodi_Distinta = New Global.System.Data.DataRelation("FK_Rs_Nodi_Distinta_Rs_Nodi_Distinta", New Global.System.Data.DataColumn() {Me.tableRs_Nodi_Distinta.idColumn}, New Global.System.Data.DataColumn() {Me.tableRs_Nodi_Distinta.id_padre_fkColumn}, false)
        Me.relationFK_Rs_Nodi_Distinta_Rs_Nodi_Distinta.Nested = true
        Me.Relations.Add(Me.relationFK_Rs_Nodi_Distinta_Rs_Nodi_Distinta)
        Me.relationRs_An_Distinta_Rs_Nodi_Distinta = New Global.System.Data.DataRelation("Rs_An_Distinta_Rs_Nodi_Distinta", New Global.System.Data.DataColumn() {Me.tableRs_An_Distinta.codiceColumn}, New Global.System.Data.DataColumn() {Me.tableRs_Nodi_Distinta.id_articoloColumn}, false)
        Me.Relations.Add(Me.relationRs_An_Distinta_Rs_Nodi_Distinta)
        Me.relationFK_Rs_Articolo_Distinta_Rs_An_Distinta = New Global.System.Data.DataRelation("FK_Rs_Articolo_Distinta_Rs_An_Distinta", New Global.System.Data.DataColumn() {Me.tableRs_An_Distinta.codiceColumn}, New Global.System.Data.DataColumn() {Me.tableRs_Articolo_Distinta.codice_librettoColumn}, false)
        Me.Relations.Add(Me.relationFK_Rs_Articolo_Distinta_Rs_An_Distinta)
        Me.relationRs_Articolo_Distinta_Rs_TMP_Produzione = New Global.System.Data.DataRelation("Rs_Articolo_Distinta_Rs_TMP_Produzione", New Global.System.Data.DataColumn() {Me.tableRs_Articolo_Distinta.codice_articoloColumn}, New Global.System.Data.DataColumn() {Me.tableRs_TMP_Produzione_Ixrolix.codice_articoloColumn}, false)
        Me.Relations.Add(Me.relationRs_Articolo_Distinta_Rs_TMP_Produzione)
        Me.relationRs_Nodi_Distinta_Rs_Distinta = New Global.System.Data.DataRelation("Rs_Nodi_Distinta_Rs_Distinta", New Global.System.Data.DataColumn() {Me.tableRs_Nodi_Distinta.idColumn}, New Global.System.Data.DataColumn() {Me.tableRs_Distinta.id_nodo_fkColumn}, false)
        Me.Relations.Add(Me.relationRs_Nodi_Distinta_Rs_Distinta)
        Me.relationRs_Distinta_Rs_Nodi_Distinta_janus = New Global.System.Data.DataRelation("Rs_Distinta_Rs_Nodi_Distinta_janus", New Global.System.Data.DataColumn() {Me.tableRs_Distinta.id_nodo_fkColumn}, New Global.System.Data.DataColumn() {Me.tableRs_Nodi_Distinta.id_padre_fkColumn}, false)
        Me.Relations.Add(Me.relationRs_Distinta_Rs_Nodi_Distinta_janus)
        Me.relationRs_Produzione_Ixrolix_Rs_TMP_Produzione_Ixrolix = New Global.System.Data.DataRelation("Rs_Produzione_Ixrolix_Rs_TMP_Produzione_Ixrolix", New Global.System.Data.DataColumn() {Me.tableRs_Produzione_Ixrolix.num_ordineColumn}, New Global.System.Data.DataColumn() {Me.tableRs_TMP_Produzione_Ixrolix.num_ordineColumn}, false)
        Me.Relations.Add(Me.relationRs_Produzione_Ixrolix_Rs_TMP_Produzione_Ixrolix)
        Me.relationFK_Rs_Ordine_Produzione_Rs_Produzione_Ixrolix = New Global.System.Data.DataRelation("FK_Rs_Ordine_Produzione_Rs_Produzione_Ixrolix", New Global.System.Data.DataColumn() {Me.tableRs_Ordine_Produzione.idColumn}, New Global.System.Data.DataColumn() {Me.tableRs_Produzione_Ixrolix.id_ordine_produzione_rsColumn}, false)
        Me.Relations.Add(Me.relationFK_Rs_Ordine_Produzione_Rs_Produzione_Ixrolix)
        Me.relationRsDistintaBaseByOrdine_Rs_Nodi_Distinta = New Global.System.Data.DataRelation("RsDistintaBaseByOrdine_Rs_Nodi_Distinta", New Global.System.Data.DataColumn() {Me.tableRsDistintaBaseByOrdine.id_nodo_fkColumn}, New Global.System.Data.DataColumn() {Me.tableRs_Nodi_Distinta.id_padre_fkColumn}, false)
        Me.Relations.Add(Me.relationRsDistintaBaseByOrdine_Rs_Nodi_Distinta)
        Me.relationFK_Rs_Articolo_Distinta_Rs_An_Distinta1 = New Global.System.Data.DataRelation("FK_Rs_Articolo_Distinta_Rs_An_Distinta1", New Global.System.Data.DataColumn() {Me.tableRs_An_Distinta.codiceColumn}, New Global.System.Data.DataColumn() {Me.tableRsDistintaBaseByOrdine.codice_librettoColumn}, false)
        Me.Relations.Add(Me.relationFK_Rs_Articolo_Distinta_Rs_An_Distinta1)
        Me.relationRs_Distinta_Rs_Nodi_Distinta_Storico = New Global.System.Data.DataRelation("Rs_Distinta_Rs_Nodi_Distinta_Storico", New Global.System.Data.DataColumn() {Me.tableRs_Distinta.id_nodo_fkColumn}, New Global.System.Data.DataColumn() {Me.tableRs_Nodi_Distinta_Storico.id_padre_fkColumn}, false)
        Me.Relations.Add(Me.relationRs_Distinta_Rs_Nodi_Distinta_Storico)
        Me.relationFK_Rs_Ordine_Produzione_stampa_Rs_Ordine_Produzione_stampa = New Global.System.Data.DataRelation("FK_Rs_Ordine_Produzione_stampa_Rs_Ordine_Produzione_stampa", New Global.System.Data.DataColumn() {Me.tableRs_Ordine_Produzione.idColumn}, New Global.System.Data.DataColumn() {Me.tableRs_Ordine_Produzione_stampa.id_ordine_produzione_dkColumn}, false)
        Me.Relations.Add(Me.relationFK_Rs_Ordine_Produzione_stampa_Rs_Ordine_Produzione_stampa)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRs_An_Distinta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRs_Distinta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRs_Nodi_Distinta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRs_Articolo_Distinta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRs_TMP_Produzione_Ixrolix() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRs_Produzione_Ixrolix() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRs_Ordine_Produzione() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRsDistintaBaseByOrdine() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRs_Nodi_Distinta_Storico() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRs_Articolo_Distinta_Storico() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRs_Produzione_Ixrolix_Q() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRs_Ordine_Produzione_stampa() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRs_TMP_Previsione_Produzione() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRs_Previsione_Produzione_Ixrolix() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRs_Previsione_Produzione_2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRs_Ordine_ProduzioneMod() As Boolean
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
        Dim ds As RSDataSet = New RSDataSet()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Rs_An_DistintaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Rs_An_DistintaRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columncodice As Global.System.Data.DataColumn
        
        Private columndescrizione As Global.System.Data.DataColumn
        
        Private columnflg_nuovo As Global.System.Data.DataColumn
        
        Private columndta_ins As Global.System.Data.DataColumn
        
        Private columndta_mod As Global.System.Data.DataColumn
        
        Private columnuser_ins As Global.System.Data.DataColumn
        
        Private columnuser_mod As Global.System.Data.DataColumn
        
        Private columnprezzo_acq As Global.System.Data.DataColumn
        
        Private columnprezzo_vendita As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Rs_An_Distinta"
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
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property codiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property descrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescrizione
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Rs_An_DistintaRowChanging As Rs_An_DistintaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Rs_An_DistintaRowChanged As Rs_An_DistintaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Rs_An_DistintaRowDeleting As Rs_An_DistintaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Rs_An_DistintaRowDeleted As Rs_An_DistintaRowChangeEventHandler
        
    End Class
    
End Class
