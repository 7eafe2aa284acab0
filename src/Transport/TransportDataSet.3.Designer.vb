Option Strict Off
Option Explicit On

Namespace Transport
Partial Public Class TransportDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnagraficaDataTable
        Inherits Global.System.Data.TypedTableBase(Of AnagraficaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCodice = New Global.System.Data.DataColumn("Codice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice)
            Me.columnRagioneSociale = New Global.System.Data.DataColumn("RagioneSociale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale)
            Me.columnRagioneSociale2 = New Global.System.Data.DataColumn("RagioneSociale2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale2)
            Me.columnIndirizzo = New Global.System.Data.DataColumn("Indirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo)
            Me.columnCap = New Global.System.Data.DataColumn("Cap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCap)
            Me.columnLocalita = New Global.System.Data.DataColumn("Localita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalita)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnPartitaIva = New Global.System.Data.DataColumn("PartitaIva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartitaIva)
            Me.columnCodiceFiscale = New Global.System.Data.DataColumn("CodiceFiscale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceFiscale)
            Me.columnTelUfficio1 = New Global.System.Data.DataColumn("TelUfficio1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelUfficio1)
            Me.columnTelUfficio2 = New Global.System.Data.DataColumn("TelUfficio2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelUfficio2)
            Me.columnTelUfficio3 = New Global.System.Data.DataColumn("TelUfficio3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelUfficio3)
            Me.columnFaxUfficio1 = New Global.System.Data.DataColumn("FaxUfficio1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaxUfficio1)
            Me.columnFaxUfficio2 = New Global.System.Data.DataColumn("FaxUfficio2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaxUfficio2)
            Me.columnE_Mail1 = New Global.System.Data.DataColumn("E_Mail1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Mail1)
            Me.columnE_Mail2 = New Global.System.Data.DataColumn("E_Mail2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Mail2)
            Me.columnWeb1 = New Global.System.Data.DataColumn("Web1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb1)
            Me.columnWeb2 = New Global.System.Data.DataColumn("Web2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb2)
            Me.columnAgente = New Global.System.Data.DataColumn("Agente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgente)
            Me.columnCategoria = New Global.System.Data.DataColumn("Categoria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoria)
            Me.columnAttivita = New Global.System.Data.DataColumn("Attivita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttivita)
            Me.columnSpec_Attivita = New Global.System.Data.DataColumn("Spec_Attivita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpec_Attivita)
            Me.columnRapporto = New Global.System.Data.DataColumn("Rapporto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapporto)
            Me.columnZona = New Global.System.Data.DataColumn("Zona", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZona)
            Me.columnArea = New Global.System.Data.DataColumn("Area", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea)
            Me.columnNs_Referente = New Global.System.Data.DataColumn("Ns_Referente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNs_Referente)
            Me.columnResponsabile = New Global.System.Data.DataColumn("Responsabile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponsabile)
            Me.columnProfilo = New Global.System.Data.DataColumn("Profilo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfilo)
            Me.columnStato = New Global.System.Data.DataColumn("Stato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStato)
            Me.columnID_Fatt = New Global.System.Data.DataColumn("ID_Fatt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Fatt)
            Me.columnCodice_Fatt = New Global.System.Data.DataColumn("Codice_Fatt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice_Fatt)
            Me.columnRagioneSociale_Fatt = New Global.System.Data.DataColumn("RagioneSociale_Fatt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale_Fatt)
            Me.columnRagioneSociale2_Fatt = New Global.System.Data.DataColumn("RagioneSociale2_Fatt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale2_Fatt)
            Me.columnIndirizzo_Fatt = New Global.System.Data.DataColumn("Indirizzo_Fatt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo_Fatt)
            Me.columnCap_Fatt = New Global.System.Data.DataColumn("Cap_Fatt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCap_Fatt)
            Me.columnLocalita_Fatt = New Global.System.Data.DataColumn("Localita_Fatt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalita_Fatt)
            Me.columnProvincia_Fatt = New Global.System.Data.DataColumn("Provincia_Fatt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia_Fatt)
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
            Me.columnIDListino = New Global.System.Data.DataColumn("IDListino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDListino)
            Me.columnScontoCliente = New Global.System.Data.DataColumn("ScontoCliente", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScontoCliente)
            Me.columnScontoCassa = New Global.System.Data.DataColumn("ScontoCassa", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScontoCassa)
            Me.columnReperibilita = New Global.System.Data.DataColumn("Reperibilita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReperibilita)
            Me.columnRicevimentoMerci = New Global.System.Data.DataColumn("RicevimentoMerci", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRicevimentoMerci)
            Me.columnRicevimentoAgenti = New Global.System.Data.DataColumn("RicevimentoAgenti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRicevimentoAgenti)
            Me.columnAliquotaIva = New Global.System.Data.DataColumn("AliquotaIva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAliquotaIva)
            Me.columnPagamento = New Global.System.Data.DataColumn("Pagamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPagamento)
            Me.columnBancaAppoggio = New Global.System.Data.DataColumn("BancaAppoggio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancaAppoggio)
            Me.columnAgenzia = New Global.System.Data.DataColumn("Agenzia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgenzia)
            Me.columnABI = New Global.System.Data.DataColumn("ABI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnABI)
            Me.columnCAB = New Global.System.Data.DataColumn("CAB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAB)
            Me.columnNumeroCC = New Global.System.Data.DataColumn("NumeroCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroCC)
            Me.columnSpeseTrasporto = New Global.System.Data.DataColumn("SpeseTrasporto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpeseTrasporto)
            Me.columnSpeseIncasso = New Global.System.Data.DataColumn("SpeseIncasso", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpeseIncasso)
            Me.columnID_Rif = New Global.System.Data.DataColumn("ID_Rif", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Rif)
            Me.columnCodice_Rif = New Global.System.Data.DataColumn("Codice_Rif", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice_Rif)
            Me.columnID_Provv = New Global.System.Data.DataColumn("ID_Provv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Provv)
            Me.columnCodice_Provv = New Global.System.Data.DataColumn("Codice_Provv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice_Provv)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnTrasporto = New Global.System.Data.DataColumn("Trasporto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrasporto)
            Me.columnFido = New Global.System.Data.DataColumn("Fido", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFido)
            Me.columnIndiceSolvibilita = New Global.System.Data.DataColumn("IndiceSolvibilita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndiceSolvibilita)
            Me.columnProvvigione = New Global.System.Data.DataColumn("Provvigione", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvvigione)
            Me.columnDivisa = New Global.System.Data.DataColumn("Divisa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivisa)
            Me.columnNazione = New Global.System.Data.DataColumn("Nazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazione)
            Me.columnSconto1 = New Global.System.Data.DataColumn("Sconto1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto1)
            Me.columnSconto2 = New Global.System.Data.DataColumn("Sconto2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto2)
            Me.columnSconto3 = New Global.System.Data.DataColumn("Sconto3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto3)
            Me.columnMeseEsclusione1 = New Global.System.Data.DataColumn("MeseEsclusione1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeseEsclusione1)
            Me.columnMeseEsclusione2 = New Global.System.Data.DataColumn("MeseEsclusione2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeseEsclusione2)
            Me.columnProvvigione1 = New Global.System.Data.DataColumn("Provvigione1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvvigione1)
            Me.columnProvvigione2 = New Global.System.Data.DataColumn("Provvigione2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvvigione2)
            Me.columnProvvigione3 = New Global.System.Data.DataColumn("Provvigione3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvvigione3)
            Me.columnSconto1Max = New Global.System.Data.DataColumn("Sconto1Max", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto1Max)
            Me.columnProvvigione1Min = New Global.System.Data.DataColumn("Provvigione1Min", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvvigione1Min)
            Me.columnSconto2Max = New Global.System.Data.DataColumn("Sconto2Max", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto2Max)
            Me.columnProvvigione2Min = New Global.System.Data.DataColumn("Provvigione2Min", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvvigione2Min)
            Me.columnSconto3Max = New Global.System.Data.DataColumn("Sconto3Max", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto3Max)
            Me.columnProvvigione3Min = New Global.System.Data.DataColumn("Provvigione3Min", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvvigione3Min)
            Me.columnSinonimo = New Global.System.Data.DataColumn("Sinonimo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSinonimo)
            Me.columnSpeseTrasportoMax = New Global.System.Data.DataColumn("SpeseTrasportoMax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpeseTrasportoMax)
            Me.columnSpeseTrasportoPerc = New Global.System.Data.DataColumn("SpeseTrasportoPerc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpeseTrasportoPerc)
            Me.columnMezzoPreferenziale = New Global.System.Data.DataColumn("MezzoPreferenziale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMezzoPreferenziale)
            Me.columnHostName = New Global.System.Data.DataColumn("HostName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHostName)
            Me.columnGiro = New Global.System.Data.DataColumn("Giro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiro)
            Me.columnSequenza = New Global.System.Data.DataColumn("Sequenza", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSequenza)
            Me.columnFrequenza = New Global.System.Data.DataColumn("Frequenza", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrequenza)
            Me.columnNuovo = New Global.System.Data.DataColumn("Nuovo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNuovo)
            Me.columnModificato = New Global.System.Data.DataColumn("Modificato", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModificato)
            Me.columnSegnalare = New Global.System.Data.DataColumn("Segnalare", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSegnalare)
            Me.columnSubAgente = New Global.System.Data.DataColumn("SubAgente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubAgente)
            Me.columnProvvSubAgente = New Global.System.Data.DataColumn("ProvvSubAgente", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvvSubAgente)
            Me.columnCodiceSconto1 = New Global.System.Data.DataColumn("CodiceSconto1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceSconto1)
            Me.columnCodiceSconto2 = New Global.System.Data.DataColumn("CodiceSconto2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceSconto2)
            Me.columnCodiceSconto3 = New Global.System.Data.DataColumn("CodiceSconto3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceSconto3)
            Me.columnCodiceSconto4 = New Global.System.Data.DataColumn("CodiceSconto4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceSconto4)
            Me.columnSconto4 = New Global.System.Data.DataColumn("Sconto4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto4)
            Me.columnSconto4Max = New Global.System.Data.DataColumn("Sconto4Max", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto4Max)
            Me.columnProvvigione4 = New Global.System.Data.DataColumn("Provvigione4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvvigione4)
            Me.columnProvvigione4Min = New Global.System.Data.DataColumn("Provvigione4Min", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvvigione4Min)
            Me.columnResa = New Global.System.Data.DataColumn("Resa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResa)
            Me.columnConsegna = New Global.System.Data.DataColumn("Consegna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsegna)
            Me.columnCausale = New Global.System.Data.DataColumn("Causale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCausale)
            Me.columnCorriere = New Global.System.Data.DataColumn("Corriere", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorriere)
            Me.columnMagazzino = New Global.System.Data.DataColumn("Magazzino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMagazzino)
            Me.columnDecorrenzaPagamento = New Global.System.Data.DataColumn("DecorrenzaPagamento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDecorrenzaPagamento)
            Me.columnFlags = New Global.System.Data.DataColumn("Flags", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlags)
            Me.columnPercControllo = New Global.System.Data.DataColumn("PercControllo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercControllo)
            Me.columnIDAnagrafica = New Global.System.Data.DataColumn("IDAnagrafica", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDAnagrafica)
            Me.columnNsBanca = New Global.System.Data.DataColumn("NsBanca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNsBanca)
            Me.columnGroupIns = New Global.System.Data.DataColumn("GroupIns", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupIns)
            Me.columnUserIns = New Global.System.Data.DataColumn("UserIns", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserIns)
            Me.columnDtaIns = New Global.System.Data.DataColumn("DtaIns", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtaIns)
            Me.columnGroupMod = New Global.System.Data.DataColumn("GroupMod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupMod)
            Me.columnUserMod = New Global.System.Data.DataColumn("UserMod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserMod)
            Me.columnDtaMod = New Global.System.Data.DataColumn("DtaMod", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtaMod)
            Me.columnNote1 = New Global.System.Data.DataColumn("Note1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDAnagrafica}, true))
            Me.columnID.AllowDBNull = false
            Me.columnCodice.MaxLength = 50
            Me.columnRagioneSociale.AllowDBNull = false
            Me.columnRagioneSociale.MaxLength = 100
            Me.columnRagioneSociale2.MaxLength = 100
            Me.columnIndirizzo.MaxLength = 100
            Me.columnCap.MaxLength = 10
            Me.columnLocalita.MaxLength = 100
            Me.columnProvincia.MaxLength = 2
            Me.columnPartitaIva.MaxLength = 16
            Me.columnCodiceFiscale.MaxLength = 16
            Me.columnTelUfficio1.MaxLength = 50
            Me.columnTelUfficio2.MaxLength = 50
            Me.columnTelUfficio3.MaxLength = 50
            Me.columnFaxUfficio1.MaxLength = 50
            Me.columnFaxUfficio2.MaxLength = 50
            Me.columnE_Mail1.MaxLength = 50
            Me.columnE_Mail2.MaxLength = 50
            Me.columnWeb1.MaxLength = 50
            Me.columnWeb2.MaxLength = 50
            Me.columnAgente.MaxLength = 50
            Me.columnCategoria.MaxLength = 50
            Me.columnAttivita.MaxLength = 50
            Me.columnSpec_Attivita.MaxLength = 50
            Me.columnRapporto.MaxLength = 50
            Me.columnZona.MaxLength = 50
            Me.columnArea.MaxLength = 50
            Me.columnNs_Referente.MaxLength = 50
            Me.columnResponsabile.MaxLength = 50
            Me.columnProfilo.MaxLength = 50
            Me.columnStato.MaxLength = 50
            Me.columnID_Fatt.MaxLength = 50
            Me.columnCodice_Fatt.MaxLength = 10
            Me.columnRagioneSociale_Fatt.MaxLength = 100
            Me.columnRagioneSociale2_Fatt.MaxLength = 50
            Me.columnIndirizzo_Fatt.MaxLength = 50
            Me.columnCap_Fatt.MaxLength = 5
            Me.columnLocalita_Fatt.MaxLength = 50
            Me.columnProvincia_Fatt.MaxLength = 2
            Me.columnID_Sped.MaxLength = 50
            Me.columnCodice_Sped.MaxLength = 10
            Me.columnRagioneSociale_Sped.MaxLength = 100
            Me.columnRagioneSociale2_Sped.MaxLength = 50
            Me.columnIndirizzo_Sped.MaxLength = 50
            Me.columnCap_Sped.MaxLength = 5
            Me.columnLocalita_Sped.MaxLength = 50
            Me.columnProvincia_Sped.MaxLength = 2
            Me.columnIDListino.MaxLength = 50
            Me.columnReperibilita.MaxLength = 200
            Me.columnRicevimentoMerci.MaxLength = 200
            Me.columnRicevimentoAgenti.MaxLength = 200
            Me.columnAliquotaIva.MaxLength = 50
            Me.columnPagamento.MaxLength = 50
            Me.columnBancaAppoggio.MaxLength = 60
            Me.columnAgenzia.MaxLength = 50
            Me.columnABI.MaxLength = 5
            Me.columnCAB.MaxLength = 5
            Me.columnNumeroCC.MaxLength = 50
            Me.columnID_Rif.MaxLength = 50
            Me.columnCodice_Rif.MaxLength = 50
            Me.columnID_Provv.MaxLength = 50
            Me.columnCodice_Provv.MaxLength = 50
            Me.columnNote.MaxLength = 1073741823
            Me.columnTrasporto.MaxLength = 50
            Me.columnIndiceSolvibilita.MaxLength = 50
            Me.columnDivisa.MaxLength = 50
            Me.columnNazione.MaxLength = 50
            Me.columnMeseEsclusione1.MaxLength = 50
            Me.columnMeseEsclusione2.MaxLength = 50
            Me.columnSinonimo.MaxLength = 100
            Me.columnMezzoPreferenziale.MaxLength = 50
            Me.columnHostName.MaxLength = 50
            Me.columnGiro.MaxLength = 50
            Me.columnSubAgente.MaxLength = 50
            Me.columnCodiceSconto1.MaxLength = 50
            Me.columnCodiceSconto2.MaxLength = 50
            Me.columnCodiceSconto3.MaxLength = 50
            Me.columnCodiceSconto4.MaxLength = 50
            Me.columnSconto4Max.MaxLength = 10
            Me.columnResa.MaxLength = 50
            Me.columnConsegna.MaxLength = 50
            Me.columnCausale.MaxLength = 50
            Me.columnCorriere.MaxLength = 50
            Me.columnMagazzino.MaxLength = 50
            Me.columnFlags.MaxLength = 255
            Me.columnIDAnagrafica.AutoIncrement = true
            Me.columnIDAnagrafica.AutoIncrementSeed = -1
            Me.columnIDAnagrafica.AutoIncrementStep = -1
            Me.columnIDAnagrafica.AllowDBNull = false
            Me.columnIDAnagrafica.ReadOnly = true
            Me.columnIDAnagrafica.Unique = true
            Me.columnNsBanca.MaxLength = 50
            Me.columnGroupIns.AllowDBNull = false
            Me.columnUserIns.AllowDBNull = false
            Me.columnUserIns.MaxLength = 50
            Me.columnDtaIns.AllowDBNull = false
            Me.columnUserMod.MaxLength = 50
            Me.columnNote1.MaxLength = 1073741823
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAnagraficaRow() As AnagraficaRow
            Return CType(Me.NewRow,AnagraficaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AnagraficaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AnagraficaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AnagraficaRowChangedEvent) Is Nothing) Then
                RaiseEvent AnagraficaRowChanged(Me, New AnagraficaRowChangeEvent(CType(e.Row,AnagraficaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AnagraficaRowChangingEvent) Is Nothing) Then
                RaiseEvent AnagraficaRowChanging(Me, New AnagraficaRowChangeEvent(CType(e.Row,AnagraficaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AnagraficaRowDeletedEvent) Is Nothing) Then
                RaiseEvent AnagraficaRowDeleted(Me, New AnagraficaRowChangeEvent(CType(e.Row,AnagraficaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AnagraficaRowDeletingEvent) Is Nothing) Then
                RaiseEvent AnagraficaRowDeleting(Me, New AnagraficaRowChangeEvent(CType(e.Row,AnagraficaRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
