' Maps one row of the dbo.Trasporti table to an object for LINQ to SQL, with one property per
' column as described by its Column attribute. Every setter follows the same path. It compares the
' incoming value with its backing field and, only when they differ, raises PropertyChanging,
' stores the value, then raises PropertyChanged with the property's name. When rows are loaded,
' the DataContext fills the private fields named by Storage directly, so loading raises no events.
' Edits made through the properties reach its change tracker through these events. ID and
' Contatore are produced by the database and read back after submitting, so values assigned to
' them in code do not decide what is stored.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Namespace Transport
''' <summary>
''' The Table attribute binds the class to dbo.Trasporti, so a DataContext's GetTable(Of
''' TBLTrasporti) queries that table. Only members that carry a Column attribute are read or
''' written. A new property added without one is never loaded or persisted.
''' </summary>
<Table(Name:="dbo.Trasporti")> _
Public Class TBLTrasporti
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' A single shared instance is reused by every setter, so no allocation happens per assignment.
    ''' It names no particular property, so a PropertyChanging listener cannot tell which column is
    ''' about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    ''' <summary>
    ''' Primary key of the entity. IsDbGenerated makes LINQ to SQL leave it out of the INSERT, and
    ''' AutoSync.OnInsert makes it read the generated GUID back right after the insert. Whatever a
    ''' new object holds here before SubmitChanges is replaced. LINQ to SQL also refuses a change to
    ''' this member on an object the DataContext already tracks, because the key is how it
    ''' identifies the row.
    ''' </summary>
    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property ID() As System.Guid
        Get
                Return Me._ID
        End Get
        Set(ByVal value As System.Guid)
            ' Guid equality compares the value, not the reference. Assigning the same GUID again
            ' is therefore a no-op that raises neither event.
            If ((Me._ID = value)  _
                        = False) Then
                ' Changing must fire before the field is written. A tracker that snapshots
                ' original values on this event then captures the old value. If the write came
                ' first, the snapshot would already hold the new value and the edit could go
                ' unnoticed at submit time.
                Me.SendPropertyChanging
                Me._ID = value
                ' Fired only after the store, so a handler that reads ID back sees the new value.
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field named by Storage. LINQ to SQL writes it directly when materializing a row or
    ''' syncing generated values, bypassing the setter and its events.
    ''' </summary>
    Private _ID As System.Guid

    ''' <summary>
    ''' IDENTITY counter that is not the key. IsDbGenerated keeps it out of INSERT statements, and
    ''' AutoSync.Always re-reads it after every insert and every update. A value set in code is
    ''' overwritten on the next successful submit.
    ''' </summary>
    <Column(Storage:="_Contatore", AutoSync:=AutoSync.Always, DbType:="BigInt NOT NULL IDENTITY", IsDbGenerated:=True)> _
    Public Property Contatore() As Long
        Get
                Return Me._Contatore
        End Get
        Set(ByVal value As Long)
            If ((Me._Contatore = value)  _
                        = False) Then
                Me.SendPropertyChanging
                Me._Contatore = value
                Me.SendPropertyChanged("Contatore")
            End If
        End Set
    End Property
    Private _Contatore As Long


    ''' <summary>
    ''' Nullable text column. The class does no length check against the declared 255 characters, so
    ''' the setter accepts a string of any length.
    ''' </summary>
    <Column(Storage:="_RifEst", DbType:="NVarChar(255)")> _
Public Property RifEst() As String
        Get
            Return Me._RifEst
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side and compares ordinally, with
            ' case mattering. Changing "abc" to "ABC" raises both events. Replacing Nothing with
            ' an empty string also counts as a change here, although VB's = operator would treat
            ' the two as equal.
            If (String.Equals(Me._RifEst, value) = False) Then
                Me.SendPropertyChanging()
                Me._RifEst = value
                Me.SendPropertyChanged("RifEst")
            End If
        End Set
    End Property
    Private _RifEst As String

    <Column(Storage:="_RifTrasp", DbType:="NVarChar(255)")> _
    Public Property RifTrasp() As String
        Get
            Return Me._RifTrasp
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._RifTrasp, value) = False) Then
                Me.SendPropertyChanging()
                Me._RifTrasp = value
                Me.SendPropertyChanged("RifTrasp")
            End If
        End Set
    End Property
    Private _RifTrasp As String


    ''' <summary>
    ''' A plain nullable number with no Association attribute. The DataContext neither loads nor
    ''' checks any related row through it, and setting it does not touch CodiceAnagrafica or
    ''' RagSocAnagrafica.
    ''' </summary>
    <Column(Storage:="_IDAna", DbType:="BigInt")> _
Public Property IDAna() As System.Nullable(Of Long)
        Get
            Return Me._IDAna
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            ' Nullable(Of Long).Equals treats two values with no content as equal. If the field is
            ' Nothing and Nothing is assigned, nothing happens. If the field is 7 and Nothing is
            ' assigned, both events fire and the column becomes NULL on submit.
            If (Me._IDAna.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._IDAna = value
                Me.SendPropertyChanged("IDAna")
            End If
        End Set
    End Property
    Private _IDAna As System.Nullable(Of Long)

    ''' <summary>
    ''' Stored next to IDAna as its own column. Nothing in this class keeps the two consistent, so
    ''' the caller must set each one.
    ''' </summary>
    <Column(Storage:="_CodiceAnagrafica", DbType:="NVarChar(50)")> _
   Public Property CodiceAnagrafica() As String
        Get
            Return Me._CodiceAnagrafica
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CodiceAnagrafica, value) = False) Then
                Me.SendPropertyChanging()
                Me._CodiceAnagrafica = value
                Me.SendPropertyChanged("CodiceAnagrafica")
            End If
        End Set
    End Property
    Private _CodiceAnagrafica As String

    <Column(Storage:="_RagSocAnagrafica", DbType:="NVarChar(100)")> _
Public Property RagSocAnagrafica() As String
        Get
            Return Me._RagSocAnagrafica
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._RagSocAnagrafica, value) = False) Then
                Me.SendPropertyChanging()
                Me._RagSocAnagrafica = value
                Me.SendPropertyChanged("RagSocAnagrafica")
            End If
        End Set
    End Property
    Private _RagSocAnagrafica As String

    ''' <summary>
    ''' The *Mittente columns from here through NoteMittente repeat, column for column and with the
    ''' same sizes, the shape later used by the *Destinatario and *Sede blocks. Each block is
    ''' independent, and no setter copies values between them.
    ''' </summary>
    <Column(Storage:="_IDMittente", DbType:="BigInt")> _
    Public Property IDMittente() As System.Nullable(Of Long)
        Get
            Return Me._IDMittente
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            ' Same nullable comparison as IDAna. Going from a value to Nothing, or the reverse, is
            ' a change, while Nothing to Nothing is not.
            If (Me._IDMittente.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._IDMittente = value
                Me.SendPropertyChanged("IDMittente")
            End If
        End Set
    End Property
    Private _IDMittente As System.Nullable(Of Long)

    ''' <summary>
    ''' Held alongside IDMittente and RagSocMittente with no link enforced here. Setting one leaves
    ''' the others as they were.
    ''' </summary>
    <Column(Storage:="_Mittente", DbType:="NVarChar(50)")> _
Public Property Mittente() As String
        Get
            Return Me._Mittente
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Mittente, value) = False) Then
                Me.SendPropertyChanging()
                Me._Mittente = value
                Me.SendPropertyChanged("Mittente")
            End If
        End Set
    End Property
    Private _Mittente As String

    <Column(Storage:="_RagSocMittente", DbType:="NVarChar(100)")> _
Public Property RagSocMittente() As String
        Get
            Return Me._RagSocMittente
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._RagSocMittente, value) = False) Then
                Me.SendPropertyChanging()
                Me._RagSocMittente = value
                Me.SendPropertyChanged("RagSocMittente")
            End If
        End Set
    End Property
    Private _RagSocMittente As String

    <Column(Storage:="_LocalitaMittente", DbType:="NVarChar(100)")> _
Public Property LocalitaMittente() As String
        Get
            Return Me._LocalitaMittente
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._LocalitaMittente, value) = False) Then
                Me.SendPropertyChanging()
                Me._LocalitaMittente = value
                Me.SendPropertyChanged("LocalitaMittente")
            End If
        End Set
    End Property
    Private _LocalitaMittente As String

    <Column(Storage:="_IndirizzoMittente", DbType:="NVarChar(100)")> _
Public Property IndirizzoMittente() As String
        Get
            Return Me._IndirizzoMittente
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._IndirizzoMittente, value) = False) Then
                Me.SendPropertyChanging()
                Me._IndirizzoMittente = value
                Me.SendPropertyChanged("IndirizzoMittente")
            End If
        End Set
    End Property
    Private _IndirizzoMittente As String

    <Column(Storage:="_ProvMittente", DbType:="NVarChar(50)")> _
    Public Property ProvMittente() As String
        Get
            Return Me._ProvMittente
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ProvMittente, value) = False) Then
                Me.SendPropertyChanging()
                Me._ProvMittente = value
                Me.SendPropertyChanged("ProvMittente")
            End If
        End Set
    End Property
    Private _ProvMittente As String

    ''' <summary>
    ''' Declared as text rather than a number, so any characters are accepted and compared exactly
    ''' as typed.
    ''' </summary>
    <Column(Storage:="_CapMittente", DbType:="NVarChar(50)")> _
Public Property CapMittente() As String
        Get
            Return Me._CapMittente
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CapMittente, value) = False) Then
                Me.SendPropertyChanging()
                Me._CapMittente = value
                Me.SendPropertyChanged("CapMittente")
            End If
        End Set
    End Property
    Private _CapMittente As String

    <Column(Storage:="_TelefonoMittente", DbType:="NVarChar(50)")> _
Public Property TelefonoMittente() As String
        Get
            Return Me._TelefonoMittente
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TelefonoMittente, value) = False) Then
                Me.SendPropertyChanging()
                Me._TelefonoMittente = value
                Me.SendPropertyChanged("TelefonoMittente")
            End If
        End Set
    End Property
    Private _TelefonoMittente As String

    ''' <summary>
    ''' Allowed up to 150 characters, like the other two email columns of the address blocks. The
    ''' class itself checks neither length nor format.
    ''' </summary>
    <Column(Storage:="_EmailMittente", DbType:="NVarChar(150)")> _
   Public Property EmailMittente() As String
        Get
            Return Me._EmailMittente
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._EmailMittente, value) = False) Then
                Me.SendPropertyChanging()
                Me._EmailMittente = value
                Me.SendPropertyChanged("EmailMittente")
            End If
        End Set
    End Property
    Private _EmailMittente As String

    <Column(Storage:="_ZonaMittente", DbType:="NVarChar(50)")> _
 Public Property ZonaMittente() As String
        Get
            Return Me._ZonaMittente
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ZonaMittente, value) = False) Then
                Me.SendPropertyChanging()
                Me._ZonaMittente = value
                Me.SendPropertyChanged("ZonaMittente")
            End If
        End Set
    End Property
    Private _ZonaMittente As String

    ''' <summary>
    ''' NText columns cannot be compared with = in SQL Server, so UpdateCheck.Never keeps this
    ''' column out of the WHERE clause that LINQ to SQL builds for optimistic concurrency. As a
    ''' result, a concurrent edit that touches only these notes is not detected as a conflict. Every
    ''' other column keeps the default check.
    ''' </summary>
    <Column(Storage:="_NoteMittente", DbType:="NText", UpdateCheck:=UpdateCheck.Never)> _
Public Property NoteMittente() As String
        Get
            Return Me._NoteMittente
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NoteMittente, value) = False) Then
                Me.SendPropertyChanging()
                Me._NoteMittente = value
                Me.SendPropertyChanged("NoteMittente")
            End If
        End Set
    End Property
    Private _NoteMittente As String

    ''' <summary>
    ''' Recipient counterpart of IDMittente, with the same Nothing-aware comparison. It is stored
    ''' independently of the Destinatario and RagSocDestinatario text below.
    ''' </summary>
    <Column(Storage:="_IDDestinatario", DbType:="BigInt")> _
    Public Property IDDestinatario() As System.Nullable(Of Long)
        Get
            Return Me._IDDestinatario
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            If (Me._IDDestinatario.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._IDDestinatario = value
                Me.SendPropertyChanged("IDDestinatario")
            End If
        End Set
    End Property
    Private _IDDestinatario As System.Nullable(Of Long)


    ''' <summary>
    ''' Kept in its own column, and setting IDDestinatario does not fill it, so both must be
    ''' assigned together when they belong together.
    ''' </summary>
    <Column(Storage:="_Destinatario", DbType:="NVarChar(50)")> _
Public Property Destinatario() As String
        Get
            Return Me._Destinatario
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Destinatario, value) = False) Then
                Me.SendPropertyChanging()
                Me._Destinatario = value
                Me.SendPropertyChanged("Destinatario")
            End If
        End Set
    End Property
    Private _Destinatario As String

    <Column(Storage:="_RagSocDestinatario", DbType:="NVarChar(100)")> _
Public Property RagSocDestinatario() As String
        Get
            Return Me._RagSocDestinatario
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._RagSocDestinatario, value) = False) Then
                Me.SendPropertyChanging()
                Me._RagSocDestinatario = value
                Me.SendPropertyChanged("RagSocDestinatario")
            End If
        End Set
    End Property
    Private _RagSocDestinatario As String

    <Column(Storage:="_LocalitaDestinatario", DbType:="NVarChar(100)")> _
Public Property LocalitaDestinatario() As String
        Get
            Return Me._LocalitaDestinatario
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._LocalitaDestinatario, value) = False) Then
                Me.SendPropertyChanging()
                Me._LocalitaDestinatario = value
                Me.SendPropertyChanged("LocalitaDestinatario")
            End If
        End Set
    End Property
    Private _LocalitaDestinatario As String

    <Column(Storage:="_IndirizzoDestinatario", DbType:="NVarChar(100)")> _
Public Property IndirizzoDestinatario() As String
        Get
            Return Me._IndirizzoDestinatario
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._IndirizzoDestinatario, value) = False) Then
                Me.SendPropertyChanging()
                Me._IndirizzoDestinatario = value
                Me.SendPropertyChanged("IndirizzoDestinatario")
            End If
        End Set
    End Property
    Private _IndirizzoDestinatario As String

    <Column(Storage:="_ProvDestinatario", DbType:="NVarChar(50)")> _
Public Property ProvDestinatario() As String
        Get
            Return Me._ProvDestinatario
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ProvDestinatario, value) = False) Then
                Me.SendPropertyChanging()
                Me._ProvDestinatario = value
                Me.SendPropertyChanged("ProvDestinatario")
            End If
        End Set
    End Property
    Private _ProvDestinatario As String

    <Column(Storage:="_CapDestinatario", DbType:="NVarChar(50)")> _
Public Property CapDestinatario() As String
        Get
            Return Me._CapDestinatario
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CapDestinatario, value) = False) Then
                Me.SendPropertyChanging()
                Me._CapDestinatario = value
                Me.SendPropertyChanged("CapDestinatario")
            End If
        End Set
    End Property
    Private _CapDestinatario As String

    <Column(Storage:="_TelefonoDestinatario", DbType:="NVarChar(50)")> _
Public Property TelefonoDestinatario() As String
        Get
            Return Me._TelefonoDestinatario
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TelefonoDestinatario, value) = False) Then
                Me.SendPropertyChanging()
                Me._TelefonoDestinatario = value
                Me.SendPropertyChanged("TelefonoDestinatario")
            End If
        End Set
    End Property
    Private _TelefonoDestinatario As String

    <Column(Storage:="_EmailDestinatario", DbType:="NVarChar(150)")> _
   Public Property EmailDestinatario() As String
        Get
            Return Me._EmailDestinatario
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._EmailDestinatario, value) = False) Then
                Me.SendPropertyChanging()
                Me._EmailDestinatario = value
                Me.SendPropertyChanged("EmailDestinatario")
            End If
        End Set
    End Property
    Private _EmailDestinatario As String

    <Column(Storage:="_ZonaDestinatario", DbType:="NVarChar(50)")> _
Public Property ZonaDestinatario() As String
        Get
            Return Me._ZonaDestinatario
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ZonaDestinatario, value) = False) Then
                Me.SendPropertyChanging()
                Me._ZonaDestinatario = value
                Me.SendPropertyChanged("ZonaDestinatario")
            End If
        End Set
    End Property
    Private _ZonaDestinatario As String

    ''' <summary>
    ''' Same NText mapping as NoteMittente, excluded from the concurrency check for the same reason.
    ''' </summary>
    <Column(Storage:="_NoteDestinatario", DbType:="NText", UpdateCheck:=UpdateCheck.Never)> _
    Public Property NoteDestinatario() As String
        Get
            Return Me._NoteDestinatario
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NoteDestinatario, value) = False) Then
                Me.SendPropertyChanging()
                Me._NoteDestinatario = value
                Me.SendPropertyChanged("NoteDestinatario")
            End If
        End Set
    End Property
    Private _NoteDestinatario As String


    ''' <summary>
    ''' Nullable number for the *Sede block, with no Association attribute, so no related row is
    ''' loaded or validated through it.
    ''' </summary>
    <Column(Storage:="_IDSede", DbType:="BigInt")> _
Public Property IDSede() As System.Nullable(Of Long)
        Get
            Return Me._IDSede
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            If (Me._IDSede.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._IDSede = value
                Me.SendPropertyChanged("IDSede")
            End If
        End Set
    End Property
    Private _IDSede As System.Nullable(Of Long)

    <Column(Storage:="_Sede", DbType:="NVarChar(50)")> _
Public Property Sede() As String
        Get
            Return Me._Sede
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Sede, value) = False) Then
                Me.SendPropertyChanging()
                Me._Sede = value
                Me.SendPropertyChanged("Sede")
            End If
        End Set
    End Property
    Private _Sede As String

    <Column(Storage:="_RagSocSede", DbType:="NVarChar(100)")> _
Public Property RagSocSede() As String
        Get
            Return Me._RagSocSede
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._RagSocSede, value) = False) Then
                Me.SendPropertyChanging()
                Me._RagSocSede = value
                Me.SendPropertyChanged("RagSocSede")
            End If
        End Set
    End Property
    Private _RagSocSede As String

    <Column(Storage:="_LocalitaSede", DbType:="NVarChar(100)")> _
Public Property LocalitaSede() As String
        Get
            Return Me._LocalitaSede
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._LocalitaSede, value) = False) Then
                Me.SendPropertyChanging()
                Me._LocalitaSede = value
                Me.SendPropertyChanged("LocalitaSede")
            End If
        End Set
    End Property
    Private _LocalitaSede As String

    <Column(Storage:="_IndirizzoSede", DbType:="NVarChar(100)")> _
Public Property IndirizzoSede() As String
        Get
            Return Me._IndirizzoSede
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._IndirizzoSede, value) = False) Then
                Me.SendPropertyChanging()
                Me._IndirizzoSede = value
                Me.SendPropertyChanged("IndirizzoSede")
            End If
        End Set
    End Property
    Private _IndirizzoSede As String

    <Column(Storage:="_ProvSede", DbType:="NVarChar(50)")> _
Public Property ProvSede() As String
        Get
            Return Me._ProvSede
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ProvSede, value) = False) Then
                Me.SendPropertyChanging()
                Me._ProvSede = value
                Me.SendPropertyChanged("ProvSede")
            End If
        End Set
    End Property
    Private _ProvSede As String

    <Column(Storage:="_CapSede", DbType:="NVarChar(50)")> _
Public Property CapSede() As String
        Get
            Return Me._CapSede
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CapSede, value) = False) Then
                Me.SendPropertyChanging()
                Me._CapSede = value
                Me.SendPropertyChanged("CapSede")
            End If
        End Set
    End Property
    Private _CapSede As String

    <Column(Storage:="_TelefonoSede", DbType:="NVarChar(50)")> _
Public Property TelefonoSede() As String
        Get
            Return Me._TelefonoSede
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TelefonoSede, value) = False) Then
                Me.SendPropertyChanging()
                Me._TelefonoSede = value
                Me.SendPropertyChanged("TelefonoSede")
            End If
        End Set
    End Property
    Private _TelefonoSede As String

    <Column(Storage:="_EmailSede", DbType:="NVarChar(150)")> _
   Public Property EmailSede() As String
        Get
            Return Me._EmailSede
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._EmailSede, value) = False) Then
                Me.SendPropertyChanging()
                Me._EmailSede = value
                Me.SendPropertyChanged("EmailSede")
            End If
        End Set
    End Property
    Private _EmailSede As String

    <Column(Storage:="_ZonaSede", DbType:="NVarChar(50)")> _
Public Property ZonaSede() As String
        Get
            Return Me._ZonaSede
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ZonaSede, value) = False) Then
                Me.SendPropertyChanging()
                Me._ZonaSede = value
                Me.SendPropertyChanged("ZonaSede")
            End If
        End Set
    End Property
    Private _ZonaSede As String

    ''' <summary>
    ''' Third NText notes column. UpdateCheck.Never is required here as well, or updates would fail
    ''' when the generated WHERE clause tried to compare it.
    ''' </summary>
    <Column(Storage:="_NoteSede", DbType:="NText", UpdateCheck:=UpdateCheck.Never)> _
    Public Property NoteSede() As String
        Get
            Return Me._NoteSede
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NoteSede, value) = False) Then
                Me.SendPropertyChanging()
                Me._NoteSede = value
                Me.SendPropertyChanged("NoteSede")
            End If
        End Set
    End Property
    Private _NoteSede As String

    ''' <summary>
    ''' Short text column of up to 50 characters. DataBolla is stored separately, and neither setter
    ''' reads the other.
    ''' </summary>
    <Column(Storage:="_Bolla", DbType:="NVarChar(50)")> _
    Public Property Bolla() As String
        Get
            Return Me._Bolla
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Bolla, value) = False) Then
                Me.SendPropertyChanging()
                Me._Bolla = value
                Me.SendPropertyChanged("Bolla")
            End If
        End Set
    End Property
    Private _Bolla As String

    ''' <summary>
    ''' SmallDateTime covers a narrower range than .NET Date and keeps only minutes. A time of
    ''' 10:15:40 is stored as 10:16, while this object keeps 10:15:40 until it is reloaded, because
    ''' the column has no AutoSync. Dates outside the SQL range fail only when changes are
    ''' submitted.
    ''' </summary>
    <Column(Storage:="_DataBolla", DbType:="SmallDateTime")> _
    Public Property DataBolla() As System.Nullable(Of Date)
        Get
            Return Me._DataBolla
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Nullable(Of Date).Equals compares ticks and ignores DateTimeKind. Assigning the same
            ' instant with a different Kind counts as no change, and no events are raised.
            If (Me._DataBolla.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._DataBolla = value
                Me.SendPropertyChanged("DataBolla")
            End If
        End Set
    End Property
    Private _DataBolla As System.Nullable(Of Date)


    ''' <summary>
    ''' Free text. No list of allowed states is enforced here, so any string up to the declared
    ''' size, or Nothing, is accepted.
    ''' </summary>
    <Column(Storage:="_Stato", DbType:="NVarChar(50)")> _
Public Property Stato() As String
        Get
            Return Me._Stato
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Stato, value) = False) Then
                Me.SendPropertyChanging()
                Me._Stato = value
                Me.SendPropertyChanged("Stato")
            End If
        End Set
    End Property
    Private _Stato As String


    ''' <summary>
    ''' Holds only the date part as the column type allows, while the time lives in OrarioPrevisto.
    ''' Nothing combines or cross-checks the two.
    ''' </summary>
    <Column(Storage:="_DataPrevista", DbType:="SmallDateTime")> _
Public Property DataPrevista() As System.Nullable(Of Date)
        Get
            Return Me._DataPrevista
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._DataPrevista.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._DataPrevista = value
                Me.SendPropertyChanged("DataPrevista")
            End If
        End Set
    End Property
    Private _DataPrevista As System.Nullable(Of Date)

    ''' <summary>
    ''' The time is stored as text, so it is neither parsed nor validated. Ordering or comparing by
    ''' it works on characters, not on time values.
    ''' </summary>
    <Column(Storage:="_OrarioPrevisto", DbType:="NVarChar(50)")> _
Public Property OrarioPrevisto() As String
        Get
            Return Me._OrarioPrevisto
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OrarioPrevisto, value) = False) Then
                Me.SendPropertyChanging()
                Me._OrarioPrevisto = value
                Me.SendPropertyChanged("OrarioPrevisto")
            End If
        End Set
    End Property
    Private _OrarioPrevisto As String


    ''' <summary>
    ''' Start of the contact columns. These are plain text fields with no ID column, unlike the
    ''' three address blocks.
    ''' </summary>
    <Column(Storage:="_Contatto", DbType:="NVarChar(50)")> _
Public Property Contatto() As String
        Get
            Return Me._Contatto
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Contatto, value) = False) Then
                Me.SendPropertyChanging()
                Me._Contatto = value
                Me.SendPropertyChanged("Contatto")
            End If
        End Set
    End Property
    Private _Contatto As String

    <Column(Storage:="_TelefonoContatto", DbType:="NVarChar(50)")> _
Public Property TelefonoContatto() As String
        Get
            Return Me._TelefonoContatto
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TelefonoContatto, value) = False) Then
                Me.SendPropertyChanging()
                Me._TelefonoContatto = value
                Me.SendPropertyChanged("TelefonoContatto")
            End If
        End Set
    End Property
    Private _TelefonoContatto As String

    <Column(Storage:="_FaxContatto", DbType:="NVarChar(50)")> _
Public Property FaxContatto() As String
        Get
            Return Me._FaxContatto
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._FaxContatto, value) = False) Then
                Me.SendPropertyChanging()
                Me._FaxContatto = value
                Me.SendPropertyChanged("FaxContatto")
            End If
        End Set
    End Property
    Private _FaxContatto As String

    ''' <summary>
    ''' Limited to 50 characters, unlike the 150 allowed for the email columns of the address
    ''' blocks. Code that copies an address email into it must fit the smaller size.
    ''' </summary>
    <Column(Storage:="_EmailContatto", DbType:="NVarChar(50)")> _
   Public Property EmailContatto() As String
        Get
            Return Me._EmailContatto
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._EmailContatto, value) = False) Then
                Me.SendPropertyChanging()
                Me._EmailContatto = value
                Me.SendPropertyChanged("EmailContatto")
            End If
        End Set
    End Property
    Private _EmailContatto As String


    ''' <summary>
    ''' Stays Nothing until assigned. Nothing here ties it to Stato or OperatoreConsegna, so setting
    ''' one leaves the others unchanged.
    ''' </summary>
    <Column(Storage:="_DataConsegna", DbType:="SmallDateTime")> _
Public Property DataConsegna() As System.Nullable(Of Date)
        Get
            Return Me._DataConsegna
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._DataConsegna.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._DataConsegna = value
                Me.SendPropertyChanged("DataConsegna")
            End If
        End Set
    End Property
    Private _DataConsegna As System.Nullable(Of Date)


    <Column(Storage:="_OperatoreConsegna", DbType:="NVarChar(50)")> _
Public Property OperatoreConsegna() As String
        Get
            Return Me._OperatoreConsegna
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OperatoreConsegna, value) = False) Then
                Me.SendPropertyChanging()
                Me._OperatoreConsegna = value
                Me.SendPropertyChanged("OperatoreConsegna")
            End If
        End Set
    End Property
    Private _OperatoreConsegna As String


    ''' <summary>
    ''' Plain nullable text column using the same setter pattern, and the last mapped column of the
    ''' entity.
    ''' </summary>
    <Column(Storage:="_Direttrice", DbType:="NVarChar(50)")> _
Public Property Direttrice() As String
        Get
            Return Me._Direttrice
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Direttrice, value) = False) Then
                Me.SendPropertyChanging()
                Me._Direttrice = value
                Me.SendPropertyChanged("Direttrice")
            End If
        End Set
    End Property
    Private _Direttrice As String


#Region "Sezione Dichiarazione Notifiche delle Proprietà"

    ''' <summary>
    ''' VB backs this event with a hidden delegate field named PropertyChangingEvent, which
    ''' SendPropertyChanging tests before raising. The LINQ to SQL change tracker subscribes here
    ''' when it attaches the object.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    ''' <summary>
    ''' Carries the name of the changed property, so data bindings can refresh the matching control.
    ''' Its hidden backing field is PropertyChangedEvent.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Called by every setter before the field is written. Being Overridable, a subclass can add
    ''' work before the event, but it should still call this base code so the tracker is told.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' The event is raised only when at least one handler is attached. An object built with New
        ' and never attached to a DataContext or binding simply skips it.
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = True) Then
            ' Uses the shared argument object, so no property name travels with the event. The
            ' change tracker does not need one, because on the first change it copies the entity's
            ' original values as a whole.
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Called by every setter after the store, with the property name passed as a string literal.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = True) Then
            ' A new argument object is built per call because the name differs each time. The
            ' literal in each setter must match the property name exactly, or bindings listening
            ' for that property will not refresh after it is renamed.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

#End Region
End Class
End Namespace
