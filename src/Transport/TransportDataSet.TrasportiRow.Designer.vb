Option Strict Off
Option Explicit On

Namespace Transport
Partial Public Class TransportDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TrasportiRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrasporti As TrasportiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CapMittente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.CapMittenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CapMittente' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.CapMittenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TelefonoMittente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.TelefonoMittenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TelefonoMittente' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.TelefonoMittenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmailMittente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.EmailMittenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EmailMittente' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.EmailMittenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZonaMittente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.ZonaMittenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ZonaMittente' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.ZonaMittenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoteMittente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.NoteMittenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NoteMittente' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.NoteMittenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDDestinatario() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.IDDestinatarioColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDDestinatario' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.IDDestinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Destinatario() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.DestinatarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Destinatario' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.DestinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RagSocDestinatario() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.RagSocDestinatarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RagSocDestinatario' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.RagSocDestinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LocalitaDestinatario() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.LocalitaDestinatarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LocalitaDestinatario' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.LocalitaDestinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IndirizzoDestinatario() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.IndirizzoDestinatarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IndirizzoDestinatario' nella tabella 'Trasporti' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.IndirizzoDestinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProvDestinatario() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.ProvDestinatarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ProvDestinatario' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.ProvDestinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CapDestinatario() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.CapDestinatarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CapDestinatario' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.CapDestinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TelefonoDestinatario() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.TelefonoDestinatarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TelefonoDestinatario' nella tabella 'Trasporti' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.TelefonoDestinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmailDestinatario() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.EmailDestinatarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EmailDestinatario' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.EmailDestinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZonaDestinatario() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.ZonaDestinatarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ZonaDestinatario' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.ZonaDestinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoteDestinatario() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.NoteDestinatarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NoteDestinatario' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.NoteDestinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDSede() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.IDSedeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDSede' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.IDSedeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sede() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.SedeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sede' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.SedeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RagSocSede() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.RagSocSedeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RagSocSede' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.RagSocSedeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LocalitaSede() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.LocalitaSedeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LocalitaSede' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.LocalitaSedeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IndirizzoSede() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.IndirizzoSedeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IndirizzoSede' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.IndirizzoSedeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProvSede() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.ProvSedeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ProvSede' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.ProvSedeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CapSede() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.CapSedeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CapSede' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.CapSedeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TelefonoSede() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.TelefonoSedeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TelefonoSede' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.TelefonoSedeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmailSede() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.EmailSedeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EmailSede' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.EmailSedeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZonaSede() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.ZonaSedeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ZonaSede' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.ZonaSedeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoteSede() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.NoteSedeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NoteSede' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.NoteSedeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bolla() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.BollaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Bolla' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.BollaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataBolla() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.DataBollaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataBolla' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.DataBollaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stato() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.StatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stato' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.StatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataPrevista() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.DataPrevistaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataPrevista' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.DataPrevistaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OrarioPrevisto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.OrarioPrevistoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OrarioPrevisto' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.OrarioPrevistoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Contatto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.ContattoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Contatto' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.ContattoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TelefonoContatto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.TelefonoContattoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TelefonoContatto' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.TelefonoContattoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FaxContatto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.FaxContattoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FaxContatto' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.FaxContattoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmailContatto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.EmailContattoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EmailContatto' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.EmailContattoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataConsegna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrasporti.DataConsegnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataConsegna' nella tabella 'Trasporti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasporti.DataConsegnaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
