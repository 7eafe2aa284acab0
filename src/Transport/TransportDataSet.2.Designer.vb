Option Strict Off
Option Explicit On

Namespace Transport
Partial Public Class TransportDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnagraficaDataTable
        Inherits Global.System.Data.TypedTableBase(Of AnagraficaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConsegnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsegna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CausaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCausale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CorriereColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorriere
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MagazzinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMagazzino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DecorrenzaPagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDecorrenzaPagamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FlagsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlags
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PercControlloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercControllo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDAnagraficaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDAnagrafica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NsBancaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNsBanca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GroupInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupIns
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
        Public ReadOnly Property DtaInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtaIns
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GroupModColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupMod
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DtaModColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtaMod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Note1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AnagraficaRow
            Get
                Return CType(Me.Rows(index),AnagraficaRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAnagraficaRow(ByVal row As AnagraficaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAnagraficaRow( _
                    ByVal ID As System.Guid,  _
                    ByVal Codice As String,  _
                    ByVal RagioneSociale As String,  _
                    ByVal RagioneSociale2 As String,  _
                    ByVal Indirizzo As String,  _
                    ByVal Cap As String,  _
                    ByVal Localita As String,  _
                    ByVal Provincia As String,  _
                    ByVal PartitaIva As String,  _
                    ByVal CodiceFiscale As String,  _
                    ByVal TelUfficio1 As String,  _
                    ByVal TelUfficio2 As String,  _
                    ByVal TelUfficio3 As String,  _
                    ByVal FaxUfficio1 As String,  _
                    ByVal FaxUfficio2 As String,  _
                    ByVal E_Mail1 As String,  _
                    ByVal E_Mail2 As String,  _
                    ByVal Web1 As String,  _
                    ByVal Web2 As String,  _
                    ByVal Agente As String,  _
                    ByVal Categoria As String,  _
                    ByVal Attivita As String,  _
                    ByVal Spec_Attivita As String,  _
                    ByVal Rapporto As String,  _
                    ByVal Zona As String,  _
                    ByVal Area As String,  _
                    ByVal Ns_Referente As String,  _
                    ByVal Responsabile As String,  _
                    ByVal Profilo As String,  _
                    ByVal Stato As String,  _
                    ByVal ID_Fatt As String,  _
                    ByVal Codice_Fatt As String,  _
                    ByVal RagioneSociale_Fatt As String,  _
                    ByVal RagioneSociale2_Fatt As String,  _
                    ByVal Indirizzo_Fatt As String,  _
                    ByVal Cap_Fatt As String,  _
                    ByVal Localita_Fatt As String,  _
                    ByVal Provincia_Fatt As String,  _
                    ByVal ID_Sped As String,  _
                    ByVal Codice_Sped As String,  _
                    ByVal RagioneSociale_Sped As String,  _
                    ByVal RagioneSociale2_Sped As String,  _
                    ByVal Indirizzo_Sped As String,  _
                    ByVal Cap_Sped As String,  _
                    ByVal Localita_Sped As String,  _
                    ByVal Provincia_Sped As String,  _
                    ByVal IDListino As String,  _
                    ByVal ScontoCliente As Double,  _
                    ByVal ScontoCassa As Double,  _
                    ByVal Reperibilita As String,  _
                    ByVal RicevimentoMerci As String,  _
                    ByVal RicevimentoAgenti As String,  _
                    ByVal AliquotaIva As String,  _
                    ByVal Pagamento As String,  _
                    ByVal BancaAppoggio As String,  _
                    ByVal Agenzia As String,  _
                    ByVal ABI As String,  _
                    ByVal CAB As String,  _
                    ByVal NumeroCC As String,  _
                    ByVal SpeseTrasporto As Double,  _
                    ByVal SpeseIncasso As Double,  _
                    ByVal ID_Rif As String,  _
                    ByVal Codice_Rif As String,  _
                    ByVal ID_Provv As String,  _
                    ByVal Codice_Provv As String,  _
                    ByVal Note As String,  _
                    ByVal Trasporto As String,  _
                    ByVal Fido As Double,  _
                    ByVal IndiceSolvibilita As String,  _
                    ByVal Provvigione As Double,  _
                    ByVal Divisa As String,  _
                    ByVal Nazione As String,  _
                    ByVal Sconto1 As Double,  _
                    ByVal Sconto2 As Double,  _
                    ByVal Sconto3 As Double,  _
                    ByVal MeseEsclusione1 As String,  _
                    ByVal MeseEsclusione2 As String,  _
                    ByVal Provvigione1 As Double,  _
                    ByVal Provvigione2 As Double,  _
                    ByVal Provvigione3 As Double,  _
                    ByVal Sconto1Max As Double,  _
                    ByVal Provvigione1Min As Double,  _
                    ByVal Sconto2Max As Double,  _
                    ByVal Provvigione2Min As Double,  _
                    ByVal Sconto3Max As Double,  _
                    ByVal Provvigione3Min As Double,  _
                    ByVal Sinonimo As String,  _
                    ByVal SpeseTrasportoMax As Double,  _
                    ByVal SpeseTrasportoPerc As Double,  _
                    ByVal MezzoPreferenziale As String,  _
                    ByVal HostName As String,  _
                    ByVal Giro As String,  _
                    ByVal Sequenza As Integer,  _
                    ByVal Frequenza As Integer,  _
                    ByVal Nuovo As Boolean,  _
                    ByVal Modificato As Boolean,  _
                    ByVal Segnalare As Boolean,  _
                    ByVal SubAgente As String,  _
                    ByVal ProvvSubAgente As Double,  _
                    ByVal CodiceSconto1 As String,  _
                    ByVal CodiceSconto2 As String,  _
                    ByVal CodiceSconto3 As String,  _
                    ByVal CodiceSconto4 As String,  _
                    ByVal Sconto4 As Double,  _
                    ByVal Sconto4Max As String,  _
                    ByVal Provvigione4 As Double,  _
                    ByVal Provvigione4Min As Double,  _
                    ByVal Resa As String,  _
                    ByVal Consegna As String,  _
                    ByVal Causale As String,  _
                    ByVal Corriere As String,  _
                    ByVal Magazzino As String,  _
                    ByVal DecorrenzaPagamento As Date,  _
                    ByVal Flags As String,  _
                    ByVal PercControllo As Integer,  _
                    ByVal NsBanca As String,  _
                    ByVal GroupIns As Integer,  _
                    ByVal UserIns As String,  _
                    ByVal DtaIns As Date,  _
                    ByVal GroupMod As Integer,  _
                    ByVal UserMod As String,  _
                    ByVal DtaMod As Date,  _
                    ByVal Note1 As String) As AnagraficaRow
            Dim rowAnagraficaRow As AnagraficaRow = CType(Me.NewRow,AnagraficaRow)
            Dim columnValuesArray() As Object = New Object() {ID, Codice, RagioneSociale, RagioneSociale2, Indirizzo, Cap, Localita, Provincia, PartitaIva, CodiceFiscale, TelUfficio1, TelUfficio2, TelUfficio3, FaxUfficio1, FaxUfficio2, E_Mail1, E_Mail2, Web1, Web2, Agente, Categoria, Attivita, Spec_Attivita, Rapporto, Zona, Area, Ns_Referente, Responsabile, Profilo, Stato, ID_Fatt, Codice_Fatt, RagioneSociale_Fatt, RagioneSociale2_Fatt, Indirizzo_Fatt, Cap_Fatt, Localita_Fatt, Provincia_Fatt, ID_Sped, Codice_Sped, RagioneSociale_Sped, RagioneSociale2_Sped, Indirizzo_Sped, Cap_Sped, Localita_Sped, Provincia_Sped, IDListino, ScontoCliente, ScontoCassa, Reperibilita, RicevimentoMerci, RicevimentoAgenti, AliquotaIva, Pagamento, BancaAppoggio, Agenzia, ABI, CAB, NumeroCC, SpeseTrasporto, SpeseIncasso, ID_Rif, Codice_Rif, ID_Provv, Codice_Provv, Note, Trasporto, Fido, IndiceSolvibilita, Provvigione, Divisa, Nazione, Sconto1, Sconto2, Sconto3, MeseEsclusione1, MeseEsclusione2, Provvigione1, Provvigione2, Provvigione3, Sconto1Max, Provvigione1Min, Sconto2Max, Provvigione2Min, Sconto3Max, Provvigione3Min, Sinonimo, SpeseTrasportoMax, SpeseTrasportoPerc, MezzoPreferenziale, HostName, Giro, Sequenza, Frequenza, Nuovo, Modificato, Segnalare, SubAgente, ProvvSubAgente, CodiceSconto1, CodiceSconto2, CodiceSconto3, CodiceSconto4, Sconto4, Sconto4Max, Provvigione4, Provvigione4Min, Resa, Consegna, Causale, Corriere, Magazzino, DecorrenzaPagamento, Flags, PercControllo, Nothing, NsBanca, GroupIns, UserIns, DtaIns, GroupMod, UserMod, DtaMod, Note1}
            rowAnagraficaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAnagraficaRow)
            Return rowAnagraficaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIDAnagrafica(ByVal IDAnagrafica As Long) As AnagraficaRow
            Return CType(Me.Rows.Find(New Object() {IDAnagrafica}),AnagraficaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AnagraficaDataTable = CType(MyBase.Clone,AnagraficaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AnagraficaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnCodice = MyBase.Columns("Codice")
            Me.columnRagioneSociale = MyBase.Columns("RagioneSociale")
            Me.columnRagioneSociale2 = MyBase.Columns("RagioneSociale2")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnCap = MyBase.Columns("Cap")
            Me.columnLocalita = MyBase.Columns("Localita")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnPartitaIva = MyBase.Columns("PartitaIva")
            Me.columnCodiceFiscale = MyBase.Columns("CodiceFiscale")
            Me.columnTelUfficio1 = MyBase.Columns("TelUfficio1")
            Me.columnTelUfficio2 = MyBase.Columns("TelUfficio2")
            Me.columnTelUfficio3 = MyBase.Columns("TelUfficio3")
            Me.columnFaxUfficio1 = MyBase.Columns("FaxUfficio1")
            Me.columnFaxUfficio2 = MyBase.Columns("FaxUfficio2")
            Me.columnE_Mail1 = MyBase.Columns("E_Mail1")
            Me.columnE_Mail2 = MyBase.Columns("E_Mail2")
            Me.columnWeb1 = MyBase.Columns("Web1")
            Me.columnWeb2 = MyBase.Columns("Web2")
            Me.columnAgente = MyBase.Columns("Agente")
            Me.columnCategoria = MyBase.Columns("Categoria")
            Me.columnAttivita = MyBase.Columns("Attivita")
            Me.columnSpec_Attivita = MyBase.Columns("Spec_Attivita")
            Me.columnRapporto = MyBase.Columns("Rapporto")
            Me.columnZona = MyBase.Columns("Zona")
            Me.columnArea = MyBase.Columns("Area")
            Me.columnNs_Referente = MyBase.Columns("Ns_Referente")
            Me.columnResponsabile = MyBase.Columns("Responsabile")
            Me.columnProfilo = MyBase.Columns("Profilo")
            Me.columnStato = MyBase.Columns("Stato")
            Me.columnID_Fatt = MyBase.Columns("ID_Fatt")
            Me.columnCodice_Fatt = MyBase.Columns("Codice_Fatt")
            Me.columnRagioneSociale_Fatt = MyBase.Columns("RagioneSociale_Fatt")
            Me.columnRagioneSociale2_Fatt = MyBase.Columns("RagioneSociale2_Fatt")
            Me.columnIndirizzo_Fatt = MyBase.Columns("Indirizzo_Fatt")
            Me.columnCap_Fatt = MyBase.Columns("Cap_Fatt")
            Me.columnLocalita_Fatt = MyBase.Columns("Localita_Fatt")
            Me.columnProvincia_Fatt = MyBase.Columns("Provincia_Fatt")
            Me.columnID_Sped = MyBase.Columns("ID_Sped")
            Me.columnCodice_Sped = MyBase.Columns("Codice_Sped")
            Me.columnRagioneSociale_Sped = MyBase.Columns("RagioneSociale_Sped")
            Me.columnRagioneSociale2_Sped = MyBase.Columns("RagioneSociale2_Sped")
            Me.columnIndirizzo_Sped = MyBase.Columns("Indirizzo_Sped")
            Me.columnCap_Sped = MyBase.Columns("Cap_Sped")
            Me.columnLocalita_Sped = MyBase.Columns("Localita_Sped")
            Me.columnProvincia_Sped = MyBase.Columns("Provincia_Sped")
            Me.columnIDListino = MyBase.Columns("IDListino")
            Me.columnScontoCliente = MyBase.Columns("ScontoCliente")
            Me.columnScontoCassa = MyBase.Columns("ScontoCassa")
            Me.columnReperibilita = MyBase.Columns("Reperibilita")
            Me.columnRicevimentoMerci = MyBase.Columns("RicevimentoMerci")
            Me.columnRicevimentoAgenti = MyBase.Columns("RicevimentoAgenti")
            Me.columnAliquotaIva = MyBase.Columns("AliquotaIva")
            Me.columnPagamento = MyBase.Columns("Pagamento")
            Me.columnBancaAppoggio = MyBase.Columns("BancaAppoggio")
            Me.columnAgenzia = MyBase.Columns("Agenzia")
            Me.columnABI = MyBase.Columns("ABI")
            Me.columnCAB = MyBase.Columns("CAB")
            Me.columnNumeroCC = MyBase.Columns("NumeroCC")
            Me.columnSpeseTrasporto = MyBase.Columns("SpeseTrasporto")
            Me.columnSpeseIncasso = MyBase.Columns("SpeseIncasso")
            Me.columnID_Rif = MyBase.Columns("ID_Rif")
            Me.columnCodice_Rif = MyBase.Columns("Codice_Rif")
            Me.columnID_Provv = MyBase.Columns("ID_Provv")
            Me.columnCodice_Provv = MyBase.Columns("Codice_Provv")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnTrasporto = MyBase.Columns("Trasporto")
            Me.columnFido = MyBase.Columns("Fido")
            Me.columnIndiceSolvibilita = MyBase.Columns("IndiceSolvibilita")
            Me.columnProvvigione = MyBase.Columns("Provvigione")
            Me.columnDivisa = MyBase.Columns("Divisa")
            Me.columnNazione = MyBase.Columns("Nazione")
            Me.columnSconto1 = MyBase.Columns("Sconto1")
            Me.columnSconto2 = MyBase.Columns("Sconto2")
            Me.columnSconto3 = MyBase.Columns("Sconto3")
            Me.columnMeseEsclusione1 = MyBase.Columns("MeseEsclusione1")
            Me.columnMeseEsclusione2 = MyBase.Columns("MeseEsclusione2")
            Me.columnProvvigione1 = MyBase.Columns("Provvigione1")
            Me.columnProvvigione2 = MyBase.Columns("Provvigione2")
            Me.columnProvvigione3 = MyBase.Columns("Provvigione3")
            Me.columnSconto1Max = MyBase.Columns("Sconto1Max")
            Me.columnProvvigione1Min = MyBase.Columns("Provvigione1Min")
            Me.columnSconto2Max = MyBase.Columns("Sconto2Max")
            Me.columnProvvigione2Min = MyBase.Columns("Provvigione2Min")
            Me.columnSconto3Max = MyBase.Columns("Sconto3Max")
            Me.columnProvvigione3Min = MyBase.Columns("Provvigione3Min")
            Me.columnSinonimo = MyBase.Columns("Sinonimo")
            Me.columnSpeseTrasportoMax = MyBase.Columns("SpeseTrasportoMax")
            Me.columnSpeseTrasportoPerc = MyBase.Columns("SpeseTrasportoPerc")
            Me.columnMezzoPreferenziale = MyBase.Columns("MezzoPreferenziale")
            Me.columnHostName = MyBase.Columns("HostName")
            Me.columnGiro = MyBase.Columns("Giro")
            Me.columnSequenza = MyBase.Columns("Sequenza")
            Me.columnFrequenza = MyBase.Columns("Frequenza")
            Me.columnNuovo = MyBase.Columns("Nuovo")
            Me.columnModificato = MyBase.Columns("Modificato")
            Me.columnSegnalare = MyBase.Columns("Segnalare")
            Me.columnSubAgente = MyBase.Columns("SubAgente")
            Me.columnProvvSubAgente = MyBase.Columns("ProvvSubAgente")
            Me.columnCodiceSconto1 = MyBase.Columns("CodiceSconto1")
            Me.columnCodiceSconto2 = MyBase.Columns("CodiceSconto2")
            Me.columnCodiceSconto3 = MyBase.Columns("CodiceSconto3")
            Me.columnCodiceSconto4 = MyBase.Columns("CodiceSconto4")
            Me.columnSconto4 = MyBase.Columns("Sconto4")
            Me.columnSconto4Max = MyBase.Columns("Sconto4Max")
            Me.columnProvvigione4 = MyBase.Columns("Provvigione4")
            Me.columnProvvigione4Min = MyBase.Columns("Provvigione4Min")
            Me.columnResa = MyBase.Columns("Resa")
            Me.columnConsegna = MyBase.Columns("Consegna")
            Me.columnCausale = MyBase.Columns("Causale")
            Me.columnCorriere = MyBase.Columns("Corriere")
            Me.columnMagazzino = MyBase.Columns("Magazzino")
            Me.columnDecorrenzaPagamento = MyBase.Columns("DecorrenzaPagamento")
            Me.columnFlags = MyBase.Columns("Flags")
            Me.columnPercControllo = MyBase.Columns("PercControllo")
            Me.columnIDAnagrafica = MyBase.Columns("IDAnagrafica")
            Me.columnNsBanca = MyBase.Columns("NsBanca")
            Me.columnGroupIns = MyBase.Columns("GroupIns")
            Me.columnUserIns = MyBase.Columns("UserIns")
            Me.columnDtaIns = MyBase.Columns("DtaIns")
            Me.columnGroupMod = MyBase.Columns("GroupMod")
            Me.columnUserMod = MyBase.Columns("UserMod")
            Me.columnDtaMod = MyBase.Columns("DtaMod")
            Me.columnNote1 = MyBase.Columns("Note1")
        End Sub
        
    End Class
    
End Class
End Namespace
