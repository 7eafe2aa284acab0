Option Strict Off
Option Explicit On

Namespace Transport.TransportDataSetTableAdapters
    
    Partial Public Class TrasportiTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overridable Overloads Function Insert(ByVal IDAna As Global.System.Nullable(Of Long), ByVal CodiceAnagrafica As String, ByVal RagSocAnagrafica As String, ByVal IDMittente As Global.System.Nullable(Of Long), ByVal Mittente As String, ByVal RagSocMittente As String, ByVal LocalitaMittente As String, ByVal IndirizzoMittente As String, ByVal ProvMittente As String, ByVal CapMittente As String, ByVal TelefonoMittente As String, ByVal EmailMittente As String, ByVal ZonaMittente As String, ByVal NoteMittente As String, ByVal IDDestinatario As Global.System.Nullable(Of Long), ByVal Destinatario As String, ByVal RagSocDestinatario As String, ByVal LocalitaDestinatario As String, ByVal IndirizzoDestinatario As String, ByVal ProvDestinatario As String, ByVal CapDestinatario As String, ByVal TelefonoDestinatario As String, ByVal EmailDestinatario As String, ByVal ZonaDestinatario As String, ByVal NoteDestinatario As String, ByVal IDSede As Global.System.Nullable(Of Long), ByVal Sede As String, ByVal RagSocSede As String, ByVal LocalitaSede As String, ByVal IndirizzoSede As String, ByVal ProvSede As String, ByVal CapSede As String, ByVal TelefonoSede As String, ByVal EmailSede As String, ByVal ZonaSede As String, ByVal NoteSede As String, ByVal Bolla As String, ByVal DataBolla As Global.System.Nullable(Of Date), ByVal Stato As String, ByVal DataPrevista As Global.System.Nullable(Of Date), ByVal OrarioPrevisto As String, ByVal Contatto As String, ByVal TelefonoContatto As String, ByVal FaxContatto As String, ByVal EmailContatto As String, ByVal DataConsegna As Global.System.Nullable(Of Date), ByVal OperatoreConsegna As String, ByVal Direttrice As String, ByVal RifEst As String, ByVal RifTrasp As String) As Integer
            If (IDAna.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(IDAna.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CodiceAnagrafica Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(CodiceAnagrafica,String)
            End If
            If (RagSocAnagrafica Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(RagSocAnagrafica,String)
            End If
            If (IDMittente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(IDMittente.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Mittente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Mittente,String)
            End If
            If (RagSocMittente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(RagSocMittente,String)
            End If
            If (LocalitaMittente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(LocalitaMittente,String)
            End If
            If (IndirizzoMittente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(IndirizzoMittente,String)
            End If
            If (ProvMittente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ProvMittente,String)
            End If
            If (CapMittente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(CapMittente,String)
            End If
            If (TelefonoMittente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(TelefonoMittente,String)
            End If
            If (EmailMittente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(EmailMittente,String)
            End If
            If (ZonaMittente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ZonaMittente,String)
            End If
            If (NoteMittente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(NoteMittente,String)
            End If
            If (IDDestinatario.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(IDDestinatario.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Destinatario Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Destinatario,String)
            End If
            If (RagSocDestinatario Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(RagSocDestinatario,String)
            End If
            If (LocalitaDestinatario Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(LocalitaDestinatario,String)
            End If
            If (IndirizzoDestinatario Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(IndirizzoDestinatario,String)
            End If
            If (ProvDestinatario Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(ProvDestinatario,String)
            End If
            If (CapDestinatario Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(CapDestinatario,String)
            End If
            If (TelefonoDestinatario Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(TelefonoDestinatario,String)
            End If
            If (EmailDestinatario Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(EmailDestinatario,String)
            End If
            If (ZonaDestinatario Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(ZonaDestinatario,String)
            End If
            If (NoteDestinatario Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(NoteDestinatario,String)
            End If
            If (IDSede.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(IDSede.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Sede Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Sede,String)
            End If
            If (RagSocSede Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(RagSocSede,String)
            End If
            If (LocalitaSede Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(LocalitaSede,String)
            End If
            If (IndirizzoSede Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(IndirizzoSede,String)
            End If
            If (ProvSede Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(ProvSede,String)
            End If
            If (CapSede Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(CapSede,String)
            End If
            If (TelefonoSede Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(TelefonoSede,String)
            End If
            If (EmailSede Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(EmailSede,String)
            End If
            If (ZonaSede Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(ZonaSede,String)
            End If
            If (NoteSede Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(NoteSede,String)
            End If
            If (Bolla Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Bolla,String)
            End If
            If (DataBolla.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(DataBolla.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Stato Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Stato,String)
            End If
            If (DataPrevista.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(DataPrevista.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (OrarioPrevisto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(OrarioPrevisto,String)
            End If
            If (Contatto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Contatto,String)
            End If
            If (TelefonoContatto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(TelefonoContatto,String)
            End If
            If (FaxContatto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(FaxContatto,String)
            End If
            If (EmailContatto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(EmailContatto,String)
            End If
            If (DataConsegna.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(DataConsegna.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (OperatoreConsegna Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(OperatoreConsegna,String)
            End If
            If (Direttrice Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Direttrice,String)
            End If
            If (RifEst Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(RifEst,String)
            End If
            If (RifTrasp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(RifTrasp,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
