Option Strict Off
Option Explicit On

Partial Public Class Contact
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OrdiniTestateDataTable
        Inherits Global.System.Data.TypedTableBase(Of OrdiniTestateRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnData = New Global.System.Data.DataColumn("Data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData)
            Me.columnStato = New Global.System.Data.DataColumn("Stato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStato)
            Me.columnListino = New Global.System.Data.DataColumn("Listino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListino)
            Me.columnAgente = New Global.System.Data.DataColumn("Agente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgente)
            Me.columnProvvigione = New Global.System.Data.DataColumn("Provvigione", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvvigione)
            Me.columnSubAgente = New Global.System.Data.DataColumn("SubAgente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubAgente)
            Me.columnSubAgente_Provv = New Global.System.Data.DataColumn("SubAgente_Provv", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubAgente_Provv)
            Me.columnTipoAnagrafica = New Global.System.Data.DataColumn("TipoAnagrafica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoAnagrafica)
            Me.columnAnagrafica = New Global.System.Data.DataColumn("Anagrafica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnagrafica)
            Me.columnSede = New Global.System.Data.DataColumn("Sede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSede)
            Me.columnDestinatario = New Global.System.Data.DataColumn("Destinatario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestinatario)
            Me.columnIndirizzo = New Global.System.Data.DataColumn("Indirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo)
            Me.columnCap = New Global.System.Data.DataColumn("Cap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCap)
            Me.columnLocalita = New Global.System.Data.DataColumn("Localita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalita)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnAddetto = New Global.System.Data.DataColumn("Addetto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddetto)
            Me.columnMezzo = New Global.System.Data.DataColumn("Mezzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMezzo)
            Me.columnPorto = New Global.System.Data.DataColumn("Porto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorto)
            Me.columnAspetto = New Global.System.Data.DataColumn("Aspetto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAspetto)
            Me.columnCausaleTrasporto = New Global.System.Data.DataColumn("CausaleTrasporto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCausaleTrasporto)
            Me.columnVettore = New Global.System.Data.DataColumn("Vettore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVettore)
            Me.columnColli = New Global.System.Data.DataColumn("Colli", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColli)
            Me.columnPesoLordo = New Global.System.Data.DataColumn("PesoLordo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPesoLordo)
            Me.columnPesoNetto = New Global.System.Data.DataColumn("PesoNetto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPesoNetto)
            Me.columnDataOraTrasporto = New Global.System.Data.DataColumn("DataOraTrasporto", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataOraTrasporto)
            Me.columnRiferimenti = New Global.System.Data.DataColumn("Riferimenti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiferimenti)
            Me.columnBanca = New Global.System.Data.DataColumn("Banca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanca)
            Me.columnAgenzia = New Global.System.Data.DataColumn("Agenzia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgenzia)
            Me.columnCCNumero = New Global.System.Data.DataColumn("CCNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCNumero)
            Me.columnZona = New Global.System.Data.DataColumn("Zona", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZona)
            Me.columnArea = New Global.System.Data.DataColumn("Area", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea)
            Me.columnValuta = New Global.System.Data.DataColumn("Valuta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValuta)
            Me.columnCambio = New Global.System.Data.DataColumn("Cambio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCambio)
            Me.columnLingua = New Global.System.Data.DataColumn("Lingua", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLingua)
            Me.columnAliquotaIVA = New Global.System.Data.DataColumn("AliquotaIVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAliquotaIVA)
            Me.columnPagamento = New Global.System.Data.DataColumn("Pagamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPagamento)
            Me.columnScontoPagamento = New Global.System.Data.DataColumn("ScontoPagamento", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScontoPagamento)
            Me.columnSconto1 = New Global.System.Data.DataColumn("Sconto1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto1)
            Me.columnSconto2 = New Global.System.Data.DataColumn("Sconto2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto2)
            Me.columnSconto3 = New Global.System.Data.DataColumn("Sconto3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto3)
            Me.columnAcconto = New Global.System.Data.DataColumn("Acconto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcconto)
            Me.columnTotaleQta = New Global.System.Data.DataColumn("TotaleQta", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleQta)
            Me.columnTotaleValore = New Global.System.Data.DataColumn("TotaleValore", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleValore)
            Me.columnTotaleImponibile = New Global.System.Data.DataColumn("TotaleImponibile", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleImponibile)
            Me.columnTotaleImposta = New Global.System.Data.DataColumn("TotaleImposta", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleImposta)
            Me.columnTotaleDocumento = New Global.System.Data.DataColumn("TotaleDocumento", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleDocumento)
            Me.columnDataConsegna = New Global.System.Data.DataColumn("DataConsegna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataConsegna)
            Me.columnStatoEvasione = New Global.System.Data.DataColumn("StatoEvasione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatoEvasione)
            Me.columnPrioritaEvasione = New Global.System.Data.DataColumn("PrioritaEvasione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrioritaEvasione)
            Me.columnDataEvasione = New Global.System.Data.DataColumn("DataEvasione", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataEvasione)
            Me.columnFlagRiserva = New Global.System.Data.DataColumn("FlagRiserva", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlagRiserva)
            Me.columnNumeroRiferimento = New Global.System.Data.DataColumn("NumeroRiferimento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroRiferimento)
            Me.columnDataRiferimento = New Global.System.Data.DataColumn("DataRiferimento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataRiferimento)
            Me.columnSpeseAccessorie = New Global.System.Data.DataColumn("SpeseAccessorie", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpeseAccessorie)
            Me.columnIVASpAccessorie = New Global.System.Data.DataColumn("IVASpAccessorie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVASpAccessorie)
            Me.columnBollo = New Global.System.Data.DataColumn("Bollo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBollo)
            Me.columnIVABollo = New Global.System.Data.DataColumn("IVABollo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVABollo)
            Me.columnPercTrasporto = New Global.System.Data.DataColumn("PercTrasporto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercTrasporto)
            Me.columnSpeseTrasporto = New Global.System.Data.DataColumn("SpeseTrasporto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpeseTrasporto)
            Me.columnIVASpTrasporto = New Global.System.Data.DataColumn("IVASpTrasporto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVASpTrasporto)
            Me.columnID_Sped = New Global.System.Data.DataColumn("ID_Sped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Sped)
            Me.columnCodice_Sped = New Global.System.Data.DataColumn("Codice_Sped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice_Sped)
            Me.columnRagioneSociale_Sped = New Global.System.Data.DataColumn("RagioneSociale_Sped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale_Sped)
            Me.columnRagioneSociale2_Sped = New Global.System.Data.DataColumn("RagioneSociale2_Sped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale2_Sped)
            Me.columnIndirizzo_Sped = New Global.System.Data.DataColumn("Indirizzo_Sped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo_Sped)
            Me.columnCap_Sped = New Global.System.Data.DataColumn("Cap_Sped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCap_Sped)
            Me.columnLocalita_Sped = New Global.System.Data.DataColumn("Localita_Sped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalita_Sped)
            Me.columnProvincia_Sped = New Global.System.Data.DataColumn("Provincia_Sped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia_Sped)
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
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnUserIns = New Global.System.Data.DataColumn("UserIns", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserIns)
            Me.columnDtaIns = New Global.System.Data.DataColumn("DtaIns", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtaIns)
            Me.columnUserMod = New Global.System.Data.DataColumn("UserMod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserMod)
            Me.columnDtaMod = New Global.System.Data.DataColumn("DtaMod", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtaMod)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnNumero}, false))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnTipo.AllowDBNull = false
            Me.columnTipo.MaxLength = 50
            Me.columnNumero.AllowDBNull = false
            Me.columnNumero.Unique = true
            Me.columnNumero.MaxLength = 50
            Me.columnData.AllowDBNull = false
            Me.columnStato.AllowDBNull = false
            Me.columnStato.MaxLength = 50
            Me.columnListino.MaxLength = 50
            Me.columnAgente.MaxLength = 50
            Me.columnSubAgente.MaxLength = 50
            Me.columnTipoAnagrafica.MaxLength = 50
            Me.columnAnagrafica.MaxLength = 50
            Me.columnSede.MaxLength = 50
            Me.columnDestinatario.MaxLength = 50
            Me.columnIndirizzo.MaxLength = 50
            Me.columnCap.MaxLength = 50
            Me.columnLocalita.MaxLength = 50
            Me.columnProvincia.MaxLength = 50
            Me.columnAddetto.MaxLength = 50
            Me.columnMezzo.MaxLength = 50
            Me.columnPorto.MaxLength = 50
            Me.columnAspetto.MaxLength = 50
            Me.columnCausaleTrasporto.MaxLength = 50
            Me.columnVettore.MaxLength = 50
            Me.columnRiferimenti.MaxLength = 255
            Me.columnBanca.MaxLength = 50
            Me.columnAgenzia.MaxLength = 50
            Me.columnCCNumero.MaxLength = 50
            Me.columnZona.MaxLength = 50
            Me.columnArea.MaxLength = 50
            Me.columnValuta.MaxLength = 50
            Me.columnLingua.MaxLength = 50
            Me.columnAliquotaIVA.MaxLength = 50
            Me.columnPagamento.MaxLength = 50
            Me.columnStatoEvasione.MaxLength = 50
            Me.columnNumeroRiferimento.MaxLength = 50
            Me.columnIVASpAccessorie.MaxLength = 50
            Me.columnIVABollo.MaxLength = 50
            Me.columnIVASpTrasporto.MaxLength = 50
            Me.columnID_Sped.MaxLength = 50
            Me.columnCodice_Sped.MaxLength = 10
            Me.columnRagioneSociale_Sped.MaxLength = 100
            Me.columnRagioneSociale2_Sped.MaxLength = 100
            Me.columnIndirizzo_Sped.MaxLength = 50
            Me.columnCap_Sped.MaxLength = 5
            Me.columnLocalita_Sped.MaxLength = 50
            Me.columnProvincia_Sped.MaxLength = 2
            Me.columnAltriDati.MaxLength = 255
            Me.columnLibero.MaxLength = 50
            Me.columnLibero1.MaxLength = 50
            Me.columnLibero2.MaxLength = 50
            Me.columnLibero3.MaxLength = 50
            Me.columnLibero4.MaxLength = 50
            Me.columnLibero5.MaxLength = 50
            Me.columnNote.MaxLength = 1073741823
            Me.columnUserIns.AllowDBNull = false
            Me.columnUserIns.MaxLength = 50
            Me.columnDtaIns.AllowDBNull = false
            Me.columnUserMod.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewOrdiniTestateRow() As OrdiniTestateRow
            Return CType(Me.NewRow,OrdiniTestateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OrdiniTestateRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OrdiniTestateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.OrdiniTestateRowChangedEvent) Is Nothing) Then
                RaiseEvent OrdiniTestateRowChanged(Me, New OrdiniTestateRowChangeEvent(CType(e.Row,OrdiniTestateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OrdiniTestateRowChangingEvent) Is Nothing) Then
                RaiseEvent OrdiniTestateRowChanging(Me, New OrdiniTestateRowChangeEvent(CType(e.Row,OrdiniTestateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.OrdiniTestateRowDeletedEvent) Is Nothing) Then
                RaiseEvent OrdiniTestateRowDeleted(Me, New OrdiniTestateRowChangeEvent(CType(e.Row,OrdiniTestateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OrdiniTestateRowDeletingEvent) Is Nothing) Then
                RaiseEvent OrdiniTestateRowDeleting(Me, New OrdiniTestateRowChangeEvent(CType(e.Row,OrdiniTestateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveOrdiniTestateRow(ByVal row As OrdiniTestateRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Contact = New Contact
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "OrdiniTestateDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class OrdiniRigheDataTable
        Inherits Global.System.Data.TypedTableBase(Of OrdiniRigheRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNumeroOrdine As Global.System.Data.DataColumn
        
        Private columnRiga As Global.System.Data.DataColumn
        
        Private columnTipoRiga As Global.System.Data.DataColumn
        
        Private columnStatoRiga As Global.System.Data.DataColumn
        
        Private columnPrioritaRiga As Global.System.Data.DataColumn
        
        Private columnPrevistaConsegna As Global.System.Data.DataColumn
        
        Private columnCodiceArticolo As Global.System.Data.DataColumn
        
        Private columnDescrizioneArticolo As Global.System.Data.DataColumn
        
        Private columnBarcode As Global.System.Data.DataColumn
        
        Private columnAliquotaIVARiga As Global.System.Data.DataColumn
        
        Private columnConfezione As Global.System.Data.DataColumn
        
        Private columnUM As Global.System.Data.DataColumn
        
        Private columnPXC As Global.System.Data.DataColumn
        
        Private columnListinoRiga As Global.System.Data.DataColumn
        
        Private columnTipoPrezzo As Global.System.Data.DataColumn
        
        Private columnPrezzoStd As Global.System.Data.DataColumn
        
        Private columnScontoStd As Global.System.Data.DataColumn
        
        Private columnQtaMin As Global.System.Data.DataColumn
        
        Private columnQta As Global.System.Data.DataColumn
        
        Private columnQtaInEvasione As Global.System.Data.DataColumn
        
        Private columnQtaEvasa As Global.System.Data.DataColumn
        
        Private columnPrezzo As Global.System.Data.DataColumn
        
        Private columnSconto1 As Global.System.Data.DataColumn
        
        Private columnSconto2 As Global.System.Data.DataColumn
        
        Private columnSconto3 As Global.System.Data.DataColumn
        
        Private columnSconto4 As Global.System.Data.DataColumn
        
        Private columnSconto5 As Global.System.Data.DataColumn
        
        Private columnValore As Global.System.Data.DataColumn
        
        Private columnTipoMod As Global.System.Data.DataColumn
        
        Private columnTipoOrigine As Global.System.Data.DataColumn
        
        Private columnNumeroOrigine As Global.System.Data.DataColumn
        
        Private columnDataOrigine As Global.System.Data.DataColumn
        
        Private columnRigaOrigine As Global.System.Data.DataColumn
        
        Private columnDescrizioneOrigine As Global.System.Data.DataColumn
        
        Private columnAltriDati As Global.System.Data.DataColumn
        
        Private columnLibero As Global.System.Data.DataColumn
        
        Private columnLibero1 As Global.System.Data.DataColumn
        
        Private columnLibero2 As Global.System.Data.DataColumn
        
        Private columnLibero3 As Global.System.Data.DataColumn
        
        Private columnLibero4 As Global.System.Data.DataColumn
        
        Private columnLibero5 As Global.System.Data.DataColumn
        
        Private columnLibero6 As Global.System.Data.DataColumn
        
        Private columnLibero7 As Global.System.Data.DataColumn
        
        Private columnLibero8 As Global.System.Data.DataColumn
        
        Private columnLibero9 As Global.System.Data.DataColumn
        
        Private columnLibero10 As Global.System.Data.DataColumn
        
        Private columnLibero11 As Global.System.Data.DataColumn
        
        Private columnLibero12 As Global.System.Data.DataColumn
        
        Private columnLibero13 As Global.System.Data.DataColumn
        
        Private columnLibero14 As Global.System.Data.DataColumn
        
        Private columnLibero15 As Global.System.Data.DataColumn
        
        Private columnNoteRiga As Global.System.Data.DataColumn
        
        Private columnUserIns As Global.System.Data.DataColumn
        
        Private columnDtaIns As Global.System.Data.DataColumn
        
        Private columnUserMod As Global.System.Data.DataColumn
        
        Private columnDtaMod As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OrdiniRigheRowChanging As OrdiniRigheRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OrdiniRigheRowChanged As OrdiniRigheRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OrdiniRigheRowDeleting As OrdiniRigheRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OrdiniRigheRowDeleted As OrdiniRigheRowChangeEventHandler
        
    End Class
    
End Class
