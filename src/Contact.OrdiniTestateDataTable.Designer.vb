Option Strict Off
Option Explicit On

Partial Public Class Contact
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OrdiniTestateDataTable
        Inherits Global.System.Data.TypedTableBase(Of OrdiniTestateRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddOrdiniTestateRow( _
                    ByVal ID As System.Guid,  _
                    ByVal Tipo As String,  _
                    ByVal Numero As String,  _
                    ByVal Data As Date,  _
                    ByVal Stato As String,  _
                    ByVal Listino As String,  _
                    ByVal Agente As String,  _
                    ByVal Provvigione As Double,  _
                    ByVal SubAgente As String,  _
                    ByVal SubAgente_Provv As Double,  _
                    ByVal TipoAnagrafica As String,  _
                    ByVal Anagrafica As String,  _
                    ByVal Sede As String,  _
                    ByVal Destinatario As String,  _
                    ByVal Indirizzo As String,  _
                    ByVal Cap As String,  _
                    ByVal Localita As String,  _
                    ByVal Provincia As String,  _
                    ByVal Addetto As String,  _
                    ByVal Mezzo As String,  _
                    ByVal Porto As String,  _
                    ByVal Aspetto As String,  _
                    ByVal CausaleTrasporto As String,  _
                    ByVal Vettore As String,  _
                    ByVal Colli As Integer,  _
                    ByVal PesoLordo As Double,  _
                    ByVal PesoNetto As Double,  _
                    ByVal DataOraTrasporto As Date,  _
                    ByVal Riferimenti As String,  _
                    ByVal Banca As String,  _
                    ByVal Agenzia As String,  _
                    ByVal CCNumero As String,  _
                    ByVal Zona As String,  _
                    ByVal Area As String,  _
                    ByVal Valuta As String,  _
                    ByVal Cambio As Double,  _
                    ByVal Lingua As String,  _
                    ByVal AliquotaIVA As String,  _
                    ByVal Pagamento As String,  _
                    ByVal ScontoPagamento As Double,  _
                    ByVal Sconto1 As Double,  _
                    ByVal Sconto2 As Double,  _
                    ByVal Sconto3 As Double,  _
                    ByVal Acconto As Double,  _
                    ByVal TotaleQta As Double,  _
                    ByVal TotaleValore As Double,  _
                    ByVal TotaleImponibile As Double,  _
                    ByVal TotaleImposta As Double,  _
                    ByVal TotaleDocumento As Double,  _
                    ByVal DataConsegna As Date,  _
                    ByVal StatoEvasione As String,  _
                    ByVal PrioritaEvasione As Integer,  _
                    ByVal DataEvasione As Date,  _
                    ByVal FlagRiserva As Boolean,  _
                    ByVal NumeroRiferimento As String,  _
                    ByVal DataRiferimento As Date,  _
                    ByVal SpeseAccessorie As Double,  _
                    ByVal IVASpAccessorie As String,  _
                    ByVal Bollo As Double,  _
                    ByVal IVABollo As String,  _
                    ByVal PercTrasporto As Double,  _
                    ByVal SpeseTrasporto As Double,  _
                    ByVal IVASpTrasporto As String,  _
                    ByVal ID_Sped As String,  _
                    ByVal Codice_Sped As String,  _
                    ByVal RagioneSociale_Sped As String,  _
                    ByVal RagioneSociale2_Sped As String,  _
                    ByVal Indirizzo_Sped As String,  _
                    ByVal Cap_Sped As String,  _
                    ByVal Localita_Sped As String,  _
                    ByVal Provincia_Sped As String,  _
                    ByVal AltriDati As String,  _
                    ByVal Libero As String,  _
                    ByVal Libero1 As String,  _
                    ByVal Libero2 As String,  _
                    ByVal Libero3 As String,  _
                    ByVal Libero4 As String,  _
                    ByVal Libero5 As String,  _
                    ByVal Libero6 As Double,  _
                    ByVal Libero7 As Double,  _
                    ByVal Libero8 As Double,  _
                    ByVal Libero9 As Double,  _
                    ByVal Libero10 As Double,  _
                    ByVal Libero11 As Date,  _
                    ByVal Libero12 As Date,  _
                    ByVal Libero13 As Date,  _
                    ByVal Libero14 As Date,  _
                    ByVal Libero15 As Date,  _
                    ByVal Note As String,  _
                    ByVal UserIns As String,  _
                    ByVal DtaIns As Date,  _
                    ByVal UserMod As String,  _
                    ByVal DtaMod As Date) As OrdiniTestateRow
            Dim rowOrdiniTestateRow As OrdiniTestateRow = CType(Me.NewRow,OrdiniTestateRow)
            Dim columnValuesArray() As Object = New Object() {ID, Tipo, Numero, Data, Stato, Listino, Agente, Provvigione, SubAgente, SubAgente_Provv, TipoAnagrafica, Anagrafica, Sede, Destinatario, Indirizzo, Cap, Localita, Provincia, Addetto, Mezzo, Porto, Aspetto, CausaleTrasporto, Vettore, Colli, PesoLordo, PesoNetto, DataOraTrasporto, Riferimenti, Banca, Agenzia, CCNumero, Zona, Area, Valuta, Cambio, Lingua, AliquotaIVA, Pagamento, ScontoPagamento, Sconto1, Sconto2, Sconto3, Acconto, TotaleQta, TotaleValore, TotaleImponibile, TotaleImposta, TotaleDocumento, DataConsegna, StatoEvasione, PrioritaEvasione, DataEvasione, FlagRiserva, NumeroRiferimento, DataRiferimento, SpeseAccessorie, IVASpAccessorie, Bollo, IVABollo, PercTrasporto, SpeseTrasporto, IVASpTrasporto, ID_Sped, Codice_Sped, RagioneSociale_Sped, RagioneSociale2_Sped, Indirizzo_Sped, Cap_Sped, Localita_Sped, Provincia_Sped, AltriDati, Libero, Libero1, Libero2, Libero3, Libero4, Libero5, Libero6, Libero7, Libero8, Libero9, Libero10, Libero11, Libero12, Libero13, Libero14, Libero15, Note, UserIns, DtaIns, UserMod, DtaMod}
            rowOrdiniTestateRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOrdiniTestateRow)
            Return rowOrdiniTestateRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As System.Guid) As OrdiniTestateRow
            Return CType(Me.Rows.Find(New Object() {ID}),OrdiniTestateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OrdiniTestateDataTable = CType(MyBase.Clone,OrdiniTestateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OrdiniTestateDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnData = MyBase.Columns("Data")
            Me.columnStato = MyBase.Columns("Stato")
            Me.columnListino = MyBase.Columns("Listino")
            Me.columnAgente = MyBase.Columns("Agente")
            Me.columnProvvigione = MyBase.Columns("Provvigione")
            Me.columnSubAgente = MyBase.Columns("SubAgente")
            Me.columnSubAgente_Provv = MyBase.Columns("SubAgente_Provv")
            Me.columnTipoAnagrafica = MyBase.Columns("TipoAnagrafica")
            Me.columnAnagrafica = MyBase.Columns("Anagrafica")
            Me.columnSede = MyBase.Columns("Sede")
            Me.columnDestinatario = MyBase.Columns("Destinatario")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnCap = MyBase.Columns("Cap")
            Me.columnLocalita = MyBase.Columns("Localita")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnAddetto = MyBase.Columns("Addetto")
            Me.columnMezzo = MyBase.Columns("Mezzo")
            Me.columnPorto = MyBase.Columns("Porto")
            Me.columnAspetto = MyBase.Columns("Aspetto")
            Me.columnCausaleTrasporto = MyBase.Columns("CausaleTrasporto")
            Me.columnVettore = MyBase.Columns("Vettore")
            Me.columnColli = MyBase.Columns("Colli")
            Me.columnPesoLordo = MyBase.Columns("PesoLordo")
            Me.columnPesoNetto = MyBase.Columns("PesoNetto")
            Me.columnDataOraTrasporto = MyBase.Columns("DataOraTrasporto")
            Me.columnRiferimenti = MyBase.Columns("Riferimenti")
            Me.columnBanca = MyBase.Columns("Banca")
            Me.columnAgenzia = MyBase.Columns("Agenzia")
            Me.columnCCNumero = MyBase.Columns("CCNumero")
            Me.columnZona = MyBase.Columns("Zona")
            Me.columnArea = MyBase.Columns("Area")
            Me.columnValuta = MyBase.Columns("Valuta")
            Me.columnCambio = MyBase.Columns("Cambio")
            Me.columnLingua = MyBase.Columns("Lingua")
            Me.columnAliquotaIVA = MyBase.Columns("AliquotaIVA")
            Me.columnPagamento = MyBase.Columns("Pagamento")
            Me.columnScontoPagamento = MyBase.Columns("ScontoPagamento")
            Me.columnSconto1 = MyBase.Columns("Sconto1")
            Me.columnSconto2 = MyBase.Columns("Sconto2")
            Me.columnSconto3 = MyBase.Columns("Sconto3")
            Me.columnAcconto = MyBase.Columns("Acconto")
            Me.columnTotaleQta = MyBase.Columns("TotaleQta")
            Me.columnTotaleValore = MyBase.Columns("TotaleValore")
            Me.columnTotaleImponibile = MyBase.Columns("TotaleImponibile")
            Me.columnTotaleImposta = MyBase.Columns("TotaleImposta")
            Me.columnTotaleDocumento = MyBase.Columns("TotaleDocumento")
            Me.columnDataConsegna = MyBase.Columns("DataConsegna")
            Me.columnStatoEvasione = MyBase.Columns("StatoEvasione")
            Me.columnPrioritaEvasione = MyBase.Columns("PrioritaEvasione")
            Me.columnDataEvasione = MyBase.Columns("DataEvasione")
            Me.columnFlagRiserva = MyBase.Columns("FlagRiserva")
            Me.columnNumeroRiferimento = MyBase.Columns("NumeroRiferimento")
            Me.columnDataRiferimento = MyBase.Columns("DataRiferimento")
            Me.columnSpeseAccessorie = MyBase.Columns("SpeseAccessorie")
            Me.columnIVASpAccessorie = MyBase.Columns("IVASpAccessorie")
            Me.columnBollo = MyBase.Columns("Bollo")
            Me.columnIVABollo = MyBase.Columns("IVABollo")
            Me.columnPercTrasporto = MyBase.Columns("PercTrasporto")
            Me.columnSpeseTrasporto = MyBase.Columns("SpeseTrasporto")
            Me.columnIVASpTrasporto = MyBase.Columns("IVASpTrasporto")
            Me.columnID_Sped = MyBase.Columns("ID_Sped")
            Me.columnCodice_Sped = MyBase.Columns("Codice_Sped")
            Me.columnRagioneSociale_Sped = MyBase.Columns("RagioneSociale_Sped")
            Me.columnRagioneSociale2_Sped = MyBase.Columns("RagioneSociale2_Sped")
            Me.columnIndirizzo_Sped = MyBase.Columns("Indirizzo_Sped")
            Me.columnCap_Sped = MyBase.Columns("Cap_Sped")
            Me.columnLocalita_Sped = MyBase.Columns("Localita_Sped")
            Me.columnProvincia_Sped = MyBase.Columns("Provincia_Sped")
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
            Me.columnNote = MyBase.Columns("Note")
            Me.columnUserIns = MyBase.Columns("UserIns")
            Me.columnDtaIns = MyBase.Columns("DtaIns")
            Me.columnUserMod = MyBase.Columns("UserMod")
            Me.columnDtaMod = MyBase.Columns("DtaMod")
        End Sub
        
    End Class
    
End Class
