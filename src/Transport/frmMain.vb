Imports Janus.Windows.GridEX
Imports System.Data.SqlClient
Imports AutoUpdate

Namespace Transport
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Dichiarazioni "

    ''' <summary>
    ''' Base address of the update folder, with no trailing slash. It is a public mutable field, so
    ''' any code holding the form can repoint it.
    ''' </summary>
    Public RemotePath As String = "http://updates.example/UpdatesFolder/Transport"
    ''' <summary>
    ''' Address for the reachability check. It gives only the scheme and host, with no path.
    ''' </summary>
    Public RemoteIPPing As String = "http://ping.example"

#End Region

    ''' <summary>
    ''' InitializeComponent creates every control and adapter declared below. Until it returns,
    ''' those fields are Nothing, so any setup code must come after it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Mono's Binding drops the formattingEnabled argument of its constructor; without it a
        ' transport with no date throws on the date pickers instead of leaving them as they are.
        For Each selettore In {DataBollaDateTimePicker, DataPrevistaDateTimePicker, DataConsegnaDateTimePicker}
            selettore.DataBindings(0).FormattingEnabled = True
        Next
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure MyBase.Dispose still runs if disposing the components throws, so
        ' the form and its child controls are always released.
        Try
            ' When disposing is False the call comes from the finalizer, and other managed objects
            ' such as the components container must not be touched then. components stays Nothing
            ' when the designer put nothing in it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This must stay the last step. It runs whether or not the components were disposed,
            ' and passes the same flag on.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents AllegatiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AllegatiTableAdapter As Transport.TransportDataSetTableAdapters.AllegatiTableAdapter

End Class
End Namespace
