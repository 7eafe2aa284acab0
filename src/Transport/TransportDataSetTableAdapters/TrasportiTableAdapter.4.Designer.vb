Option Strict Off
Option Explicit On

Namespace Transport.TransportDataSetTableAdapters
    
    Partial Public Class TrasportiTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal IDAna As Global.System.Nullable(Of Long),  _
                    ByVal CodiceAnagrafica As String,  _
                    ByVal RagSocAnagrafica As String,  _
                    ByVal IDMittente As Global.System.Nullable(Of Long),  _
                    ByVal Mittente As String,  _
                    ByVal RagSocMittente As String,  _
                    ByVal LocalitaMittente As String,  _
                    ByVal IndirizzoMittente As String,  _
                    ByVal ProvMittente As String,  _
                    ByVal CapMittente As String,  _
                    ByVal TelefonoMittente As String,  _
                    ByVal EmailMittente As String,  _
                    ByVal ZonaMittente As String,  _
                    ByVal NoteMittente As String,  _
                    ByVal IDDestinatario As Global.System.Nullable(Of Long),  _
                    ByVal Destinatario As String,  _
                    ByVal RagSocDestinatario As String,  _
                    ByVal LocalitaDestinatario As String,  _
                    ByVal IndirizzoDestinatario As String,  _
                    ByVal ProvDestinatario As String,  _
                    ByVal CapDestinatario As String,  _
                    ByVal TelefonoDestinatario As String,  _
                    ByVal EmailDestinatario As String,  _
                    ByVal ZonaDestinatario As String,  _
                    ByVal NoteDestinatario As String,  _
                    ByVal IDSede As Global.System.Nullable(Of Long),  _
                    ByVal Sede As String,  _
                    ByVal RagSocSede As String,  _
                    ByVal LocalitaSede As String,  _
                    ByVal IndirizzoSede As String,  _
                    ByVal ProvSede As String,  _
                    ByVal CapSede As String,  _
                    ByVal TelefonoSede As String,  _
                    ByVal EmailSede As String,  _
                    ByVal ZonaSede As String,  _
                    ByVal NoteSede As String,  _
                    ByVal Bolla As String,  _
                    ByVal DataBolla As Global.System.Nullable(Of Date),  _
                    ByVal Stato As String,  _
                    ByVal DataPrevista As Global.System.Nullable(Of Date),  _
                    ByVal OrarioPrevisto As String,  _
                    ByVal Contatto As String,  _
                    ByVal TelefonoContatto As String,  _
                    ByVal FaxContatto As String,  _
                    ByVal EmailContatto As String,  _
                    ByVal DataConsegna As Global.System.Nullable(Of Date),  _
                    ByVal OperatoreConsegna As String,  _
                    ByVal Direttrice As String,  _
                    ByVal RifEst As String,  _
                    ByVal RifTrasp As String,  _
                    ByVal Original_Contatore As Long,  _
                    ByVal Original_IDAna As Global.System.Nullable(Of Long),  _
                    ByVal Original_CodiceAnagrafica As String,  _
                    ByVal Original_RagSocAnagrafica As String,  _
                    ByVal Original_IDMittente As Global.System.Nullable(Of Long),  _
                    ByVal Original_Mittente As String,  _
                    ByVal Original_RagSocMittente As String,  _
                    ByVal Original_LocalitaMittente As String,  _
                    ByVal Original_IndirizzoMittente As String,  _
                    ByVal Original_ProvMittente As String,  _
                    ByVal Original_CapMittente As String,  _
                    ByVal Original_TelefonoMittente As String,  _
                    ByVal Original_EmailMittente As String,  _
                    ByVal Original_ZonaMittente As String,  _
                    ByVal Original_IDDestinatario As Global.System.Nullable(Of Long),  _
                    ByVal Original_Destinatario As String,  _
                    ByVal Original_RagSocDestinatario As String,  _
                    ByVal Original_LocalitaDestinatario As String,  _
                    ByVal Original_IndirizzoDestinatario As String,  _
                    ByVal Original_ProvDestinatario As String,  _
                    ByVal Original_CapDestinatario As String,  _
                    ByVal Original_TelefonoDestinatario As String,  _
                    ByVal Original_EmailDestinatario As String,  _
                    ByVal Original_ZonaDestinatario As String,  _
                    ByVal Original_IDSede As Global.System.Nullable(Of Long),  _
                    ByVal Original_Sede As String,  _
                    ByVal Original_RagSocSede As String,  _
                    ByVal Original_LocalitaSede As String,  _
                    ByVal Original_IndirizzoSede As String,  _
                    ByVal Original_ProvSede As String,  _
                    ByVal Original_CapSede As String,  _
                    ByVal Original_TelefonoSede As String,  _
                    ByVal Original_EmailSede As String,  _
                    ByVal Original_ZonaSede As String,  _
                    ByVal Original_Bolla As String,  _
                    ByVal Original_DataBolla As Global.System.Nullable(Of Date),  _
                    ByVal Original_Stato As String,  _
                    ByVal Original_DataPrevista As Global.System.Nullable(Of Date),  _
                    ByVal Original_OrarioPrevisto As String,  _
                    ByVal Original_Contatto As String,  _
                    ByVal Original_TelefonoContatto As String,  _
                    ByVal Original_FaxContatto As String,  _
                    ByVal Original_EmailContatto As String,  _
                    ByVal Original_DataConsegna As Global.System.Nullable(Of Date),  _
                    ByVal Original_OperatoreConsegna As String,  _
                    ByVal Original_Direttrice As String,  _
                    ByVal Original_RifEst As String,  _
                    ByVal Original_RifTrasp As String) As Integer
            Return Me.Update(IDAna, CodiceAnagrafica, RagSocAnagrafica, IDMittente, Mittente, RagSocMittente, LocalitaMittente, IndirizzoMittente, ProvMittente, CapMittente, TelefonoMittente, EmailMittente, ZonaMittente, NoteMittente, IDDestinatario, Destinatario, RagSocDestinatario, LocalitaDestinatario, IndirizzoDestinatario, ProvDestinatario, CapDestinatario, TelefonoDestinatario, EmailDestinatario, ZonaDestinatario, NoteDestinatario, IDSede, Sede, RagSocSede, LocalitaSede, IndirizzoSede, ProvSede, CapSede, TelefonoSede, EmailSede, ZonaSede, NoteSede, Bolla, DataBolla, Stato, DataPrevista, OrarioPrevisto, Contatto, TelefonoContatto, FaxContatto, EmailContatto, DataConsegna, OperatoreConsegna, Direttrice, RifEst, RifTrasp, Original_Contatore, Original_IDAna, Original_CodiceAnagrafica, Original_RagSocAnagrafica, Original_IDMittente, Original_Mittente, Original_RagSocMittente, Original_LocalitaMittente, Original_IndirizzoMittente, Original_ProvMittente, Original_CapMittente, Original_TelefonoMittente, Original_EmailMittente, Original_ZonaMittente, Original_IDDestinatario, Original_Destinatario, Original_RagSocDestinatario, Original_LocalitaDestinatario, Original_IndirizzoDestinatario, Original_ProvDestinatario, Original_CapDestinatario, Original_TelefonoDestinatario, Original_EmailDestinatario, Original_ZonaDestinatario, Original_IDSede, Original_Sede, Original_RagSocSede, Original_LocalitaSede, Original_IndirizzoSede, Original_ProvSede, Original_CapSede, Original_TelefonoSede, Original_EmailSede, Original_ZonaSede, Original_Bolla, Original_DataBolla, Original_Stato, Original_DataPrevista, Original_OrarioPrevisto, Original_Contatto, Original_TelefonoContatto, Original_FaxContatto, Original_EmailContatto, Original_DataConsegna, Original_OperatoreConsegna, Original_Direttrice, Original_RifEst, Original_RifTrasp, Original_Contatore)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function CambiaStato(ByVal Stato As String, ByVal Contatore As Long) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            If (Stato Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Stato,String)
            End If
            command.Parameters(1).Value = CType(Contatore,Long)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If (command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
