Option Strict Off
Option Explicit On

Namespace Transport.TransportDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class AnagraficaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Anagrafica"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("Codice", "Codice")
            tableMapping.ColumnMappings.Add("RagioneSociale", "RagioneSociale")
            tableMapping.ColumnMappings.Add("RagioneSociale2", "RagioneSociale2")
            tableMapping.ColumnMappings.Add("Indirizzo", "Indirizzo")
            tableMapping.ColumnMappings.Add("Cap", "Cap")
            tableMapping.ColumnMappings.Add("Localita", "Localita")
            tableMapping.ColumnMappings.Add("Provincia", "Provincia")
            tableMapping.ColumnMappings.Add("PartitaIva", "PartitaIva")
            tableMapping.ColumnMappings.Add("CodiceFiscale", "CodiceFiscale")
            tableMapping.ColumnMappings.Add("TelUfficio1", "TelUfficio1")
            tableMapping.ColumnMappings.Add("TelUfficio2", "TelUfficio2")
            tableMapping.ColumnMappings.Add("TelUfficio3", "TelUfficio3")
            tableMapping.ColumnMappings.Add("FaxUfficio1", "FaxUfficio1")
            tableMapping.ColumnMappings.Add("FaxUfficio2", "FaxUfficio2")
            tableMapping.ColumnMappings.Add("E_Mail1", "E_Mail1")
            tableMapping.ColumnMappings.Add("E_Mail2", "E_Mail2")
            tableMapping.ColumnMappings.Add("Web1", "Web1")
            tableMapping.ColumnMappings.Add("Web2", "Web2")
            tableMapping.ColumnMappings.Add("Agente", "Agente")
            tableMapping.ColumnMappings.Add("Categoria", "Categoria")
            tableMapping.ColumnMappings.Add("Attivita", "Attivita")
            tableMapping.ColumnMappings.Add("Spec_Attivita", "Spec_Attivita")
            tableMapping.ColumnMappings.Add("Rapporto", "Rapporto")
            tableMapping.ColumnMappings.Add("Zona", "Zona")
            tableMapping.ColumnMappings.Add("Area", "Area")
            tableMapping.ColumnMappings.Add("Ns_Referente", "Ns_Referente")
            tableMapping.ColumnMappings.Add("Responsabile", "Responsabile")
            tableMapping.ColumnMappings.Add("Profilo", "Profilo")
            tableMapping.ColumnMappings.Add("Stato", "Stato")
            tableMapping.ColumnMappings.Add("ID_Fatt", "ID_Fatt")
            tableMapping.ColumnMappings.Add("Codice_Fatt", "Codice_Fatt")
            tableMapping.ColumnMappings.Add("RagioneSociale_Fatt", "RagioneSociale_Fatt")
            tableMapping.ColumnMappings.Add("RagioneSociale2_Fatt", "RagioneSociale2_Fatt")
            tableMapping.ColumnMappings.Add("Indirizzo_Fatt", "Indirizzo_Fatt")
            tableMapping.ColumnMappings.Add("Cap_Fatt", "Cap_Fatt")
            tableMapping.ColumnMappings.Add("Localita_Fatt", "Localita_Fatt")
            tableMapping.ColumnMappings.Add("Provincia_Fatt", "Provincia_Fatt")
            tableMapping.ColumnMappings.Add("ID_Sped", "ID_Sped")
            tableMapping.ColumnMappings.Add("Codice_Sped", "Codice_Sped")
            tableMapping.ColumnMappings.Add("RagioneSociale_Sped", "RagioneSociale_Sped")
            tableMapping.ColumnMappings.Add("RagioneSociale2_Sped", "RagioneSociale2_Sped")
            tableMapping.ColumnMappings.Add("Indirizzo_Sped", "Indirizzo_Sped")
            tableMapping.ColumnMappings.Add("Cap_Sped", "Cap_Sped")
            tableMapping.ColumnMappings.Add("Localita_Sped", "Localita_Sped")
            tableMapping.ColumnMappings.Add("Provincia_Sped", "Provincia_Sped")
            tableMapping.ColumnMappings.Add("IDListino", "IDListino")
            tableMapping.ColumnMappings.Add("ScontoCliente", "ScontoCliente")
            tableMapping.ColumnMappings.Add("ScontoCassa", "ScontoCassa")
            tableMapping.ColumnMappings.Add("Reperibilita", "Reperibilita")
            tableMapping.ColumnMappings.Add("RicevimentoMerci", "RicevimentoMerci")
            tableMapping.ColumnMappings.Add("RicevimentoAgenti", "RicevimentoAgenti")
            tableMapping.ColumnMappings.Add("AliquotaIva", "AliquotaIva")
            tableMapping.ColumnMappings.Add("Pagamento", "Pagamento")
            tableMapping.ColumnMappings.Add("BancaAppoggio", "BancaAppoggio")
            tableMapping.ColumnMappings.Add("Agenzia", "Agenzia")
            tableMapping.ColumnMappings.Add("ABI", "ABI")
            tableMapping.ColumnMappings.Add("CAB", "CAB")
            tableMapping.ColumnMappings.Add("NumeroCC", "NumeroCC")
            tableMapping.ColumnMappings.Add("SpeseTrasporto", "SpeseTrasporto")
            tableMapping.ColumnMappings.Add("SpeseIncasso", "SpeseIncasso")
            tableMapping.ColumnMappings.Add("ID_Rif", "ID_Rif")
            tableMapping.ColumnMappings.Add("Codice_Rif", "Codice_Rif")
            tableMapping.ColumnMappings.Add("ID_Provv", "ID_Provv")
            tableMapping.ColumnMappings.Add("Codice_Provv", "Codice_Provv")
            tableMapping.ColumnMappings.Add("Note", "Note")
            tableMapping.ColumnMappings.Add("Trasporto", "Trasporto")
            tableMapping.ColumnMappings.Add("Fido", "Fido")
            tableMapping.ColumnMappings.Add("IndiceSolvibilita", "IndiceSolvibilita")
            tableMapping.ColumnMappings.Add("Provvigione", "Provvigione")
            tableMapping.ColumnMappings.Add("Divisa", "Divisa")
            tableMapping.ColumnMappings.Add("Nazione", "Nazione")
            tableMapping.ColumnMappings.Add("Sconto1", "Sconto1")
            tableMapping.ColumnMappings.Add("Sconto2", "Sconto2")
            tableMapping.ColumnMappings.Add("Sconto3", "Sconto3")
            tableMapping.ColumnMappings.Add("MeseEsclusione1", "MeseEsclusione1")
            tableMapping.ColumnMappings.Add("MeseEsclusione2", "MeseEsclusione2")
            tableMapping.ColumnMappings.Add("Provvigione1", "Provvigione1")
            tableMapping.ColumnMappings.Add("Provvigione2", "Provvigione2")
            tableMapping.ColumnMappings.Add("Provvigione3", "Provvigione3")
            tableMapping.ColumnMappings.Add("Sconto1Max", "Sconto1Max")
            tableMapping.ColumnMappings.Add("Provvigione1Min", "Provvigione1Min")
            tableMapping.ColumnMappings.Add("Sconto2Max", "Sconto2Max")
            tableMapping.ColumnMappings.Add("Provvigione2Min", "Provvigione2Min")
            tableMapping.ColumnMappings.Add("Sconto3Max", "Sconto3Max")
            tableMapping.ColumnMappings.Add("Provvigione3Min", "Provvigione3Min")
            tableMapping.ColumnMappings.Add("Sinonimo", "Sinonimo")
            tableMapping.ColumnMappings.Add("SpeseTrasportoMax", "SpeseTrasportoMax")
            tableMapping.ColumnMappings.Add("SpeseTrasportoPerc", "SpeseTrasportoPerc")
            tableMapping.ColumnMappings.Add("MezzoPreferenziale", "MezzoPreferenziale")
            tableMapping.ColumnMappings.Add("HostName", "HostName")
            tableMapping.ColumnMappings.Add("Giro", "Giro")
            tableMapping.ColumnMappings.Add("Sequenza", "Sequenza")
            tableMapping.ColumnMappings.Add("Frequenza", "Frequenza")
            tableMapping.ColumnMappings.Add("Nuovo", "Nuovo")
            tableMapping.ColumnMappings.Add("Modificato", "Modificato")
            tableMapping.ColumnMappings.Add("Segnalare", "Segnalare")
            tableMapping.ColumnMappings.Add("SubAgente", "SubAgente")
            tableMapping.ColumnMappings.Add("ProvvSubAgente", "ProvvSubAgente")
            tableMapping.ColumnMappings.Add("CodiceSconto1", "CodiceSconto1")
            tableMapping.ColumnMappings.Add("CodiceSconto2", "CodiceSconto2")
            tableMapping.ColumnMappings.Add("CodiceSconto3", "CodiceSconto3")
            tableMapping.ColumnMappings.Add("CodiceSconto4", "CodiceSconto4")
            tableMapping.ColumnMappings.Add("Sconto4", "Sconto4")
            tableMapping.ColumnMappings.Add("Sconto4Max", "Sconto4Max")
            tableMapping.ColumnMappings.Add("Provvigione4", "Provvigione4")
            tableMapping.ColumnMappings.Add("Provvigione4Min", "Provvigione4Min")
            tableMapping.ColumnMappings.Add("Resa", "Resa")
            tableMapping.ColumnMappings.Add("Consegna", "Consegna")
            tableMapping.ColumnMappings.Add("Causale", "Causale")
            tableMapping.ColumnMappings.Add("Corriere", "Corriere")
            tableMapping.ColumnMappings.Add("Magazzino", "Magazzino")
            tableMapping.ColumnMappings.Add("DecorrenzaPagamento", "DecorrenzaPagamento")
            tableMapping.ColumnMappings.Add("Flags", "Flags")
            tableMapping.ColumnMappings.Add("PercControllo", "PercControllo")
            tableMapping.ColumnMappings.Add("IDAnagrafica", "IDAnagrafica")
            tableMapping.ColumnMappings.Add("NsBanca", "NsBanca")
            tableMapping.ColumnMappings.Add("GroupIns", "GroupIns")
            tableMapping.ColumnMappings.Add("UserIns", "UserIns")
            tableMapping.ColumnMappings.Add("DtaIns", "DtaIns")
            tableMapping.ColumnMappings.Add("GroupMod", "GroupMod")
            tableMapping.ColumnMappings.Add("UserMod", "UserMod")
            tableMapping.ColumnMappings.Add("DtaMod", "DtaMod")
            tableMapping.ColumnMappings.Add("Note1", "Note1")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.My.MySettings.Default.TransportConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ID, Codice, RagioneSociale, RagioneSociale2, Indirizzo, Cap, Localita, Pr" & _
                "ovincia, PartitaIva, CodiceFiscale, TelUfficio1, TelUfficio2, TelUfficio3, FaxUf" & _
                "ficio1, FaxUfficio2, E_Mail1, E_Mail2, Web1, Web2, Agente, Categoria, Attivita, " & _
                "Spec_Attivita, Rapporto, Zona, Area, Ns_Referente, Responsabile, Profilo, Stato," & _
                " ID_Fatt, Codice_Fatt, RagioneSociale_Fatt, RagioneSociale2_Fatt, Indirizzo_Fatt" & _
                ", Cap_Fatt, Localita_Fatt, Provincia_Fatt, ID_Sped, Codice_Sped, RagioneSociale_" & _
                "Sped, RagioneSociale2_Sped, Indirizzo_Sped, Cap_Sped, Localita_Sped, Provincia_S" & _
                "ped, IDListino, ScontoCliente, ScontoCassa, Reperibilita, RicevimentoMerci, Rice" & _
                "vimentoAgenti, AliquotaIva, Pagamento, BancaAppoggio, Agenzia, ABI, CAB, NumeroC" & _
                "C, SpeseTrasporto, SpeseIncasso, ID_Rif, Codice_Rif, ID_Provv, Codice_Provv, Not" & _
                "e, Trasporto, Fido, IndiceSolvibilita, Provvigione, Divisa, Nazione, Sconto1, Sc" & _
                "onto2, Sconto3, MeseEsclusione1, MeseEsclusione2, Provvigione1, Provvigione2, Pr" & _
                "ovvigione3, Sconto1Max, Provvigione1Min, Sconto2Max, Provvigione2Min, Sconto3Max" & _
                ", Provvigione3Min, Sinonimo, SpeseTrasportoMax, SpeseTrasportoPerc, MezzoPrefere" & _
                "nziale, HostName, Giro, Sequenza, Frequenza, Nuovo, Modificato, Segnalare, SubAg" & _
                "ente, ProvvSubAgente, CodiceSconto1, CodiceSconto2, CodiceSconto3, CodiceSconto4" & _
                ", Sconto4, Sconto4Max, Provvigione4, Provvigione4Min, Resa, Consegna, Causale, C" & _
                "orriere, Magazzino, DecorrenzaPagamento, Flags, PercControllo, IDAnagrafica, NsB" & _
                "anca, GroupIns, UserIns, DtaIns, GroupMod, UserMod, DtaMod, Note1 FROM Anagrafic" & _
                "a"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As TransportDataSet.AnagraficaDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
    End Class
    
End Namespace
