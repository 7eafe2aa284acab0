Option Strict Off
Option Explicit On

Namespace Transport.TransportDataSetTableAdapters
    
    Partial Public Class TrasportiTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal IDAna As Global.System.Nullable(Of Long), ByVal CodiceAnagrafica As String, ByVal RagSocAnagrafica As String, ByVal IDMittente As Global.System.Nullable(Of Long), ByVal Mittente As String, ByVal RagSocMittente As String, ByVal LocalitaMittente As String, ByVal IndirizzoMittente As String, ByVal ProvMittente As String, ByVal CapMittente As String, ByVal TelefonoMittente As String, ByVal EmailMittente As String, ByVal ZonaMittente As String, ByVal NoteMittente As String, ByVal IDDestinatario As Global.System.Nullable(Of Long), ByVal Destinatario As String, ByVal RagSocDestinatario As String, ByVal LocalitaDestinatario As String, ByVal IndirizzoDestinatario As String, ByVal ProvDestinatario As String, ByVal CapDestinatario As String, ByVal TelefonoDestinatario As String, ByVal EmailDestinatario As String, ByVal ZonaDestinatario As String, ByVal NoteDestinatario As String, ByVal IDSede As Global.System.Nullable(Of Long), ByVal Sede As String, ByVal RagSocSede As String, ByVal LocalitaSede As String, ByVal IndirizzoSede As String, ByVal ProvSede As String, ByVal CapSede As String, ByVal TelefonoSede As String, ByVal EmailSede As String, ByVal ZonaSede As String, ByVal NoteSede As String, ByVal Bolla As String, ByVal DataBolla As Global.System.Nullable(Of Date), ByVal Stato As String, ByVal DataPrevista As Global.System.Nullable(Of Date), ByVal OrarioPrevisto As String, ByVal Contatto As String, ByVal TelefonoContatto As String, ByVal FaxContatto As String, ByVal EmailContatto As String, ByVal DataConsegna As Global.System.Nullable(Of Date), ByVal OperatoreConsegna As String, ByVal Direttrice As String, ByVal RifEst As String, ByVal RifTrasp As String, ByVal Original_Contatore As Long, ByVal Original_IDAna As Global.System.Nullable(Of Long), ByVal Original_CodiceAnagrafica As String, ByVal Original_RagSocAnagrafica As String, ByVal Original_IDMittente As Global.System.Nullable(Of Long), ByVal Original_Mittente As String, ByVal Original_RagSocMittente As String, ByVal Original_LocalitaMittente As String, ByVal Original_IndirizzoMittente As String, ByVal Original_ProvMittente As String, ByVal Original_CapMittente As String, ByVal Original_TelefonoMittente As String, ByVal Original_EmailMittente As String, ByVal Original_ZonaMittente As String, ByVal Original_IDDestinatario As Global.System.Nullable(Of Long), ByVal Original_Destinatario As String, ByVal Original_RagSocDestinatario As String, ByVal Original_LocalitaDestinatario As String, ByVal Original_IndirizzoDestinatario As String, ByVal Original_ProvDestinatario As String, ByVal Original_CapDestinatario As String, ByVal Original_TelefonoDestinatario As String, ByVal Original_EmailDestinatario As String, ByVal Original_ZonaDestinatario As String, ByVal Original_IDSede As Global.System.Nullable(Of Long), ByVal Original_Sede As String, ByVal Original_RagSocSede As String, ByVal Original_LocalitaSede As String, ByVal Original_IndirizzoSede As String, ByVal Original_ProvSede As String, ByVal Original_CapSede As String, ByVal Original_TelefonoSede As String, ByVal Original_EmailSede As String, ByVal Original_ZonaSede As String, ByVal Original_Bolla As String, ByVal Original_DataBolla As Global.System.Nullable(Of Date), ByVal Original_Stato As String, ByVal Original_DataPrevista As Global.System.Nullable(Of Date), ByVal Original_OrarioPrevisto As String, ByVal Original_Contatto As String, ByVal Original_TelefonoContatto As String, ByVal Original_FaxContatto As String, ByVal Original_EmailContatto As String, ByVal Original_DataConsegna As Global.System.Nullable(Of Date), ByVal Original_OperatoreConsegna As String, ByVal Original_Direttrice As String, ByVal Original_RifEst As String, ByVal Original_RifTrasp As String, ByVal Contatore As Long) As Integer
            If (IDAna.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(IDAna.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CodiceAnagrafica Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(CodiceAnagrafica,String)
            End If
            If (RagSocAnagrafica Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(RagSocAnagrafica,String)
            End If
            If (IDMittente.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(IDMittente.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Mittente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Mittente,String)
            End If
            If (RagSocMittente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(RagSocMittente,String)
            End If
            If (LocalitaMittente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(LocalitaMittente,String)
            End If
            If (IndirizzoMittente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(IndirizzoMittente,String)
            End If
            If (ProvMittente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ProvMittente,String)
            End If
            If (CapMittente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(CapMittente,String)
            End If
            If (TelefonoMittente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(TelefonoMittente,String)
            End If
            If (EmailMittente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(EmailMittente,String)
            End If
            If (ZonaMittente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ZonaMittente,String)
            End If
            If (NoteMittente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(NoteMittente,String)
            End If
            If (IDDestinatario.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(IDDestinatario.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Destinatario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Destinatario,String)
            End If
            If (RagSocDestinatario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(RagSocDestinatario,String)
            End If
            If (LocalitaDestinatario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(LocalitaDestinatario,String)
            End If
            If (IndirizzoDestinatario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(IndirizzoDestinatario,String)
            End If
            If (ProvDestinatario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(ProvDestinatario,String)
            End If
            If (CapDestinatario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(CapDestinatario,String)
            End If
            If (TelefonoDestinatario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(TelefonoDestinatario,String)
            End If
            If (EmailDestinatario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(EmailDestinatario,String)
            End If
            If (ZonaDestinatario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(ZonaDestinatario,String)
            End If
            If (NoteDestinatario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(NoteDestinatario,String)
            End If
            If (IDSede.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(IDSede.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Sede Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Sede,String)
            End If
            If (RagSocSede Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(RagSocSede,String)
            End If
            If (LocalitaSede Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(LocalitaSede,String)
            End If
            If (IndirizzoSede Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(IndirizzoSede,String)
            End If
            If (ProvSede Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(ProvSede,String)
            End If
            If (CapSede Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(CapSede,String)
            End If
            If (TelefonoSede Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(TelefonoSede,String)
            End If
            If (EmailSede Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(EmailSede,String)
            End If
            If (ZonaSede Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(ZonaSede,String)
            End If
            If (NoteSede Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(NoteSede,String)
            End If
            If (Bolla Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Bolla,String)
            End If
            If (DataBolla.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(DataBolla.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Stato Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Stato,String)
            End If
            If (DataPrevista.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(DataPrevista.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (OrarioPrevisto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(OrarioPrevisto,String)
            End If
            If (Contatto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Contatto,String)
            End If
            If (TelefonoContatto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(TelefonoContatto,String)
            End If
            If (FaxContatto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(FaxContatto,String)
            End If
            If (EmailContatto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(EmailContatto,String)
            End If
            If (DataConsegna.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(DataConsegna.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (OperatoreConsegna Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(OperatoreConsegna,String)
            End If
            If (Direttrice Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Direttrice,String)
            End If
            If (RifEst Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(RifEst,String)
            End If
            If (RifTrasp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(RifTrasp,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Contatore,Long)
            If (Original_IDAna.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_IDAna.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Original_CodiceAnagrafica Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_CodiceAnagrafica,String)
            End If
            If (Original_RagSocAnagrafica Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_RagSocAnagrafica,String)
            End If
            If (Original_IDMittente.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_IDMittente.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Original_Mittente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Mittente,String)
            End If
            If (Original_RagSocMittente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_RagSocMittente,String)
            End If
            If (Original_LocalitaMittente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_LocalitaMittente,String)
            End If
            If (Original_IndirizzoMittente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_IndirizzoMittente,String)
            End If
            If (Original_ProvMittente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_ProvMittente,String)
            End If
            If (Original_CapMittente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_CapMittente,String)
            End If
            If (Original_TelefonoMittente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_TelefonoMittente,String)
            End If
            If (Original_EmailMittente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_EmailMittente,String)
            End If
            If (Original_ZonaMittente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_ZonaMittente,String)
            End If
            If (Original_IDDestinatario.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_IDDestinatario.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_Destinatario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_Destinatario,String)
            End If
            If (Original_RagSocDestinatario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_RagSocDestinatario,String)
            End If
            If (Original_LocalitaDestinatario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_LocalitaDestinatario,String)
            End If
            If (Original_IndirizzoDestinatario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_IndirizzoDestinatario,String)
            End If
            If (Original_ProvDestinatario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_ProvDestinatario,String)
            End If
            If (Original_CapDestinatario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_CapDestinatario,String)
            End If
            If (Original_TelefonoDestinatario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_TelefonoDestinatario,String)
            End If
            If (Original_EmailDestinatario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_EmailDestinatario,String)
            End If
            If (Original_ZonaDestinatario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_ZonaDestinatario,String)
            End If
            If (Original_IDSede.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_IDSede.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_Sede Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_Sede,String)
            End If
            If (Original_RagSocSede Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_RagSocSede,String)
            End If
            If (Original_LocalitaSede Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_LocalitaSede,String)
            End If
            If (Original_IndirizzoSede Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_IndirizzoSede,String)
            End If
            If (Original_ProvSede Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_ProvSede,String)
            End If
            If (Original_CapSede Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_CapSede,String)
            End If
            If (Original_TelefonoSede Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_TelefonoSede,String)
            End If
            If (Original_EmailSede Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_EmailSede,String)
            End If
            If (Original_ZonaSede Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_ZonaSede,String)
            End If
            If (Original_Bolla Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_Bolla,String)
            End If
            If (Original_DataBolla.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_DataBolla.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_Stato Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_Stato,String)
            End If
            If (Original_DataPrevista.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_DataPrevista.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_OrarioPrevisto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_OrarioPrevisto,String)
            End If
            If (Original_Contatto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_Contatto,String)
            End If
            If (Original_TelefonoContatto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_TelefonoContatto,String)
            End If
            If (Original_FaxContatto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_FaxContatto,String)
            End If
            If (Original_EmailContatto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_EmailContatto,String)
            End If
            If (Original_DataConsegna.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_DataConsegna.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (Original_OperatoreConsegna Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_OperatoreConsegna,String)
            End If
            If (Original_Direttrice Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_Direttrice,String)
            End If
            If (Original_RifEst Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_RifEst,String)
            End If
            If (Original_RifTrasp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_RifTrasp,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Contatore,Long)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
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
    End Class
    
End Namespace
