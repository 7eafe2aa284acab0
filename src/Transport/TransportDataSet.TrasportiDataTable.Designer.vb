Option Strict Off
Option Explicit On

Namespace Transport
Partial Public Class TransportDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TrasportiDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrasportiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTrasportiRow( _
                    ByVal IDAna As Long,  _
                    ByVal CodiceAnagrafica As String,  _
                    ByVal RagSocAnagrafica As String,  _
                    ByVal IDMittente As Long,  _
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
                    ByVal IDDestinatario As Long,  _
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
                    ByVal IDSede As Long,  _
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
                    ByVal DataBolla As Date,  _
                    ByVal Stato As String,  _
                    ByVal DataPrevista As Date,  _
                    ByVal OrarioPrevisto As String,  _
                    ByVal Contatto As String,  _
                    ByVal TelefonoContatto As String,  _
                    ByVal FaxContatto As String,  _
                    ByVal EmailContatto As String,  _
                    ByVal DataConsegna As Date,  _
                    ByVal OperatoreConsegna As String,  _
                    ByVal Direttrice As String,  _
                    ByVal RifEst As String,  _
                    ByVal RifTrasp As String) As TrasportiRow
            Dim rowTrasportiRow As TrasportiRow = CType(Me.NewRow,TrasportiRow)
            Dim columnValuesArray() As Object = New Object() {IDAna, CodiceAnagrafica, RagSocAnagrafica, IDMittente, Mittente, RagSocMittente, LocalitaMittente, IndirizzoMittente, ProvMittente, CapMittente, TelefonoMittente, EmailMittente, ZonaMittente, NoteMittente, IDDestinatario, Destinatario, RagSocDestinatario, LocalitaDestinatario, IndirizzoDestinatario, ProvDestinatario, CapDestinatario, TelefonoDestinatario, EmailDestinatario, ZonaDestinatario, NoteDestinatario, IDSede, Sede, RagSocSede, LocalitaSede, IndirizzoSede, ProvSede, CapSede, TelefonoSede, EmailSede, ZonaSede, NoteSede, Bolla, DataBolla, Stato, DataPrevista, OrarioPrevisto, Contatto, TelefonoContatto, FaxContatto, EmailContatto, DataConsegna, OperatoreConsegna, Direttrice, Nothing, RifEst, RifTrasp}
            rowTrasportiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTrasportiRow)
            Return rowTrasportiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByContatore(ByVal Contatore As Long) As TrasportiRow
            Return CType(Me.Rows.Find(New Object() {Contatore}),TrasportiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TrasportiDataTable = CType(MyBase.Clone,TrasportiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TrasportiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDAna = MyBase.Columns("IDAna")
            Me.columnCodiceAnagrafica = MyBase.Columns("CodiceAnagrafica")
            Me.columnRagSocAnagrafica = MyBase.Columns("RagSocAnagrafica")
            Me.columnIDMittente = MyBase.Columns("IDMittente")
            Me.columnMittente = MyBase.Columns("Mittente")
            Me.columnRagSocMittente = MyBase.Columns("RagSocMittente")
            Me.columnLocalitaMittente = MyBase.Columns("LocalitaMittente")
            Me.columnIndirizzoMittente = MyBase.Columns("IndirizzoMittente")
            Me.columnProvMittente = MyBase.Columns("ProvMittente")
            Me.columnCapMittente = MyBase.Columns("CapMittente")
            Me.columnTelefonoMittente = MyBase.Columns("TelefonoMittente")
            Me.columnEmailMittente = MyBase.Columns("EmailMittente")
            Me.columnZonaMittente = MyBase.Columns("ZonaMittente")
            Me.columnNoteMittente = MyBase.Columns("NoteMittente")
            Me.columnIDDestinatario = MyBase.Columns("IDDestinatario")
            Me.columnDestinatario = MyBase.Columns("Destinatario")
            Me.columnRagSocDestinatario = MyBase.Columns("RagSocDestinatario")
            Me.columnLocalitaDestinatario = MyBase.Columns("LocalitaDestinatario")
            Me.columnIndirizzoDestinatario = MyBase.Columns("IndirizzoDestinatario")
            Me.columnProvDestinatario = MyBase.Columns("ProvDestinatario")
            Me.columnCapDestinatario = MyBase.Columns("CapDestinatario")
            Me.columnTelefonoDestinatario = MyBase.Columns("TelefonoDestinatario")
            Me.columnEmailDestinatario = MyBase.Columns("EmailDestinatario")
            Me.columnZonaDestinatario = MyBase.Columns("ZonaDestinatario")
            Me.columnNoteDestinatario = MyBase.Columns("NoteDestinatario")
            Me.columnIDSede = MyBase.Columns("IDSede")
            Me.columnSede = MyBase.Columns("Sede")
            Me.columnRagSocSede = MyBase.Columns("RagSocSede")
            Me.columnLocalitaSede = MyBase.Columns("LocalitaSede")
            Me.columnIndirizzoSede = MyBase.Columns("IndirizzoSede")
            Me.columnProvSede = MyBase.Columns("ProvSede")
            Me.columnCapSede = MyBase.Columns("CapSede")
            Me.columnTelefonoSede = MyBase.Columns("TelefonoSede")
            Me.columnEmailSede = MyBase.Columns("EmailSede")
            Me.columnZonaSede = MyBase.Columns("ZonaSede")
            Me.columnNoteSede = MyBase.Columns("NoteSede")
            Me.columnBolla = MyBase.Columns("Bolla")
            Me.columnDataBolla = MyBase.Columns("DataBolla")
            Me.columnStato = MyBase.Columns("Stato")
            Me.columnDataPrevista = MyBase.Columns("DataPrevista")
            Me.columnOrarioPrevisto = MyBase.Columns("OrarioPrevisto")
            Me.columnContatto = MyBase.Columns("Contatto")
            Me.columnTelefonoContatto = MyBase.Columns("TelefonoContatto")
            Me.columnFaxContatto = MyBase.Columns("FaxContatto")
            Me.columnEmailContatto = MyBase.Columns("EmailContatto")
            Me.columnDataConsegna = MyBase.Columns("DataConsegna")
            Me.columnOperatoreConsegna = MyBase.Columns("OperatoreConsegna")
            Me.columnDirettrice = MyBase.Columns("Direttrice")
            Me.columnContatore = MyBase.Columns("Contatore")
            Me.columnRifEst = MyBase.Columns("RifEst")
            Me.columnRifTrasp = MyBase.Columns("RifTrasp")
            Me.columnID = MyBase.Columns("ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDAna = New Global.System.Data.DataColumn("IDAna", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDAna)
            Me.columnCodiceAnagrafica = New Global.System.Data.DataColumn("CodiceAnagrafica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceAnagrafica)
            Me.columnRagSocAnagrafica = New Global.System.Data.DataColumn("RagSocAnagrafica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagSocAnagrafica)
            Me.columnIDMittente = New Global.System.Data.DataColumn("IDMittente", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDMittente)
            Me.columnMittente = New Global.System.Data.DataColumn("Mittente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMittente)
            Me.columnRagSocMittente = New Global.System.Data.DataColumn("RagSocMittente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagSocMittente)
            Me.columnLocalitaMittente = New Global.System.Data.DataColumn("LocalitaMittente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalitaMittente)
            Me.columnIndirizzoMittente = New Global.System.Data.DataColumn("IndirizzoMittente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzoMittente)
            Me.columnProvMittente = New Global.System.Data.DataColumn("ProvMittente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvMittente)
            Me.columnCapMittente = New Global.System.Data.DataColumn("CapMittente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapMittente)
            Me.columnTelefonoMittente = New Global.System.Data.DataColumn("TelefonoMittente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonoMittente)
            Me.columnEmailMittente = New Global.System.Data.DataColumn("EmailMittente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailMittente)
            Me.columnZonaMittente = New Global.System.Data.DataColumn("ZonaMittente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZonaMittente)
            Me.columnNoteMittente = New Global.System.Data.DataColumn("NoteMittente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoteMittente)
            Me.columnIDDestinatario = New Global.System.Data.DataColumn("IDDestinatario", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDDestinatario)
            Me.columnDestinatario = New Global.System.Data.DataColumn("Destinatario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestinatario)
            Me.columnRagSocDestinatario = New Global.System.Data.DataColumn("RagSocDestinatario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagSocDestinatario)
            Me.columnLocalitaDestinatario = New Global.System.Data.DataColumn("LocalitaDestinatario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalitaDestinatario)
            Me.columnIndirizzoDestinatario = New Global.System.Data.DataColumn("IndirizzoDestinatario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzoDestinatario)
            Me.columnProvDestinatario = New Global.System.Data.DataColumn("ProvDestinatario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvDestinatario)
            Me.columnCapDestinatario = New Global.System.Data.DataColumn("CapDestinatario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapDestinatario)
            Me.columnTelefonoDestinatario = New Global.System.Data.DataColumn("TelefonoDestinatario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonoDestinatario)
            Me.columnEmailDestinatario = New Global.System.Data.DataColumn("EmailDestinatario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailDestinatario)
            Me.columnZonaDestinatario = New Global.System.Data.DataColumn("ZonaDestinatario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZonaDestinatario)
            Me.columnNoteDestinatario = New Global.System.Data.DataColumn("NoteDestinatario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoteDestinatario)
            Me.columnIDSede = New Global.System.Data.DataColumn("IDSede", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDSede)
            Me.columnSede = New Global.System.Data.DataColumn("Sede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSede)
            Me.columnRagSocSede = New Global.System.Data.DataColumn("RagSocSede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagSocSede)
            Me.columnLocalitaSede = New Global.System.Data.DataColumn("LocalitaSede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalitaSede)
            Me.columnIndirizzoSede = New Global.System.Data.DataColumn("IndirizzoSede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzoSede)
            Me.columnProvSede = New Global.System.Data.DataColumn("ProvSede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvSede)
            Me.columnCapSede = New Global.System.Data.DataColumn("CapSede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapSede)
            Me.columnTelefonoSede = New Global.System.Data.DataColumn("TelefonoSede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonoSede)
            Me.columnEmailSede = New Global.System.Data.DataColumn("EmailSede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailSede)
            Me.columnZonaSede = New Global.System.Data.DataColumn("ZonaSede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZonaSede)
            Me.columnNoteSede = New Global.System.Data.DataColumn("NoteSede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoteSede)
            Me.columnBolla = New Global.System.Data.DataColumn("Bolla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBolla)
            Me.columnDataBolla = New Global.System.Data.DataColumn("DataBolla", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataBolla)
            Me.columnStato = New Global.System.Data.DataColumn("Stato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStato)
            Me.columnDataPrevista = New Global.System.Data.DataColumn("DataPrevista", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPrevista)
            Me.columnOrarioPrevisto = New Global.System.Data.DataColumn("OrarioPrevisto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrarioPrevisto)
            Me.columnContatto = New Global.System.Data.DataColumn("Contatto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContatto)
            Me.columnTelefonoContatto = New Global.System.Data.DataColumn("TelefonoContatto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonoContatto)
            Me.columnFaxContatto = New Global.System.Data.DataColumn("FaxContatto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaxContatto)
            Me.columnEmailContatto = New Global.System.Data.DataColumn("EmailContatto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailContatto)
            Me.columnDataConsegna = New Global.System.Data.DataColumn("DataConsegna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataConsegna)
            Me.columnOperatoreConsegna = New Global.System.Data.DataColumn("OperatoreConsegna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperatoreConsegna)
            Me.columnDirettrice = New Global.System.Data.DataColumn("Direttrice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirettrice)
            Me.columnContatore = New Global.System.Data.DataColumn("Contatore", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContatore)
            Me.columnRifEst = New Global.System.Data.DataColumn("RifEst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRifEst)
            Me.columnRifTrasp = New Global.System.Data.DataColumn("RifTrasp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRifTrasp)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnContatore}, true))
            Me.columnCodiceAnagrafica.MaxLength = 50
            Me.columnRagSocAnagrafica.MaxLength = 100
            Me.columnMittente.MaxLength = 50
            Me.columnRagSocMittente.MaxLength = 100
            Me.columnLocalitaMittente.MaxLength = 100
            Me.columnIndirizzoMittente.MaxLength = 100
            Me.columnProvMittente.MaxLength = 50
            Me.columnCapMittente.MaxLength = 50
            Me.columnTelefonoMittente.MaxLength = 50
            Me.columnEmailMittente.MaxLength = 150
            Me.columnZonaMittente.MaxLength = 50
            Me.columnNoteMittente.MaxLength = 1073741823
            Me.columnDestinatario.MaxLength = 50
            Me.columnRagSocDestinatario.MaxLength = 100
            Me.columnLocalitaDestinatario.MaxLength = 100
            Me.columnIndirizzoDestinatario.MaxLength = 100
            Me.columnProvDestinatario.MaxLength = 50
            Me.columnCapDestinatario.MaxLength = 50
            Me.columnTelefonoDestinatario.MaxLength = 50
            Me.columnEmailDestinatario.MaxLength = 150
            Me.columnZonaDestinatario.MaxLength = 50
            Me.columnNoteDestinatario.MaxLength = 1073741823
            Me.columnSede.MaxLength = 50
            Me.columnRagSocSede.MaxLength = 100
            Me.columnLocalitaSede.MaxLength = 100
            Me.columnIndirizzoSede.MaxLength = 100
            Me.columnProvSede.MaxLength = 50
            Me.columnCapSede.MaxLength = 50
            Me.columnTelefonoSede.MaxLength = 50
            Me.columnEmailSede.MaxLength = 150
            Me.columnZonaSede.MaxLength = 50
            Me.columnNoteSede.MaxLength = 1073741823
            Me.columnBolla.MaxLength = 50
            Me.columnStato.MaxLength = 50
            Me.columnOrarioPrevisto.MaxLength = 50
            Me.columnContatto.MaxLength = 50
            Me.columnTelefonoContatto.MaxLength = 50
            Me.columnFaxContatto.MaxLength = 50
            Me.columnEmailContatto.MaxLength = 50
            Me.columnOperatoreConsegna.MaxLength = 50
            Me.columnDirettrice.MaxLength = 50
            Me.columnContatore.AutoIncrement = true
            Me.columnContatore.AutoIncrementSeed = -1
            Me.columnContatore.AutoIncrementStep = -1
            Me.columnContatore.AllowDBNull = false
            Me.columnContatore.ReadOnly = true
            Me.columnContatore.Unique = true
            Me.columnRifEst.MaxLength = 255
            Me.columnRifTrasp.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTrasportiRow() As TrasportiRow
            Return CType(Me.NewRow,TrasportiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrasportiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrasportiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TrasportiRowChangedEvent) Is Nothing) Then
                RaiseEvent TrasportiRowChanged(Me, New TrasportiRowChangeEvent(CType(e.Row,TrasportiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrasportiRowChangingEvent) Is Nothing) Then
                RaiseEvent TrasportiRowChanging(Me, New TrasportiRowChangeEvent(CType(e.Row,TrasportiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrasportiRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrasportiRowDeleted(Me, New TrasportiRowChangeEvent(CType(e.Row,TrasportiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrasportiRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrasportiRowDeleting(Me, New TrasportiRowChangeEvent(CType(e.Row,TrasportiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTrasportiRow(ByVal row As TrasportiRow)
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
            attribute2.FixedValue = "TrasportiDataTable"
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
