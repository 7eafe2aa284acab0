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
        
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAnagraficaRow(ByVal row As AnagraficaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As TransportDataSet = New TransportDataSet()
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
            attribute2.FixedValue = "AnagraficaDataTable"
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
    End Class
    
End Class
End Namespace
