Imports System.Net
Imports System.Threading

''' <summary>The start, with and without an update ready; the Clienti, Pacchi and Anomalie tabs.</summary>
Public Class AvvioTest
    Inherits ProvaForm

    ''' <summary>
    ''' The form is opened without setting RemotePath or RemoteIPPing. The test expects it to stay
    ''' visible, start on the Trasporti tab with its Storico page selected, and list both stored
    ''' transports whatever their state.
    ''' </summary>
    <Test>
    Public Sub SenzaAggiornamentoSiApreSuStoricoConLeRighe()
        Trasporto("B1", "NUOVA")
        Trasporto("B2", "CONFERMATA")
        frm = Apri()
        Assert.That(frm.Visible, Iz.True)
        Assert.That(frm.uiMainTab.SelectedIndex, Iz.EqualTo(frm.tabTrasporti.Index))
        Assert.That(frm.uiTrasporti.SelectedIndex, Iz.EqualTo(frm.uiTRStorico.Index))
        ' EquivalentTo ignores order, so only which RifTrasp values appear is checked, not how the
        ' grid sorts them.
        Assert.That(frm.grdTrasporti.GetRows().Select(Function(r) r.Cells("RifTrasp").Text), Iz.EquivalentTo({"B1", "B2"}))
    End Sub

    <Test>
    Public Sub UnAggiornamentoProntoChiudeIlProgrammaPrimaDiCaricare()
        Trasporto("B1", "NUOVA")
        ' When localPath is empty, AutoUpdate saves the download beside the program's own assembly
        ' under its file name plus ".new". The path is built from the frmMain assembly so the test
        ' can read that file and then remove it.
        Dim scaricato = GetType(frmMain).Assembly.Location & ".new"
        Using sito = SitoAggiornamenti("99.0.0.0")
            ' RemotePath gets "Transport" appended, so the requests arrive as
            ' /Transport/version.txt and /Transport/Transport.exe. RemoteIPPing is the bare root,
            ' which answers 404, and a WebException that carries a response still counts as
            ' reachable.
            frm = New frmMain With {.RemotePath = sito.Indirizzo & "Transport", .RemoteIPPing = sito.Indirizzo}
            ' Apri runs inside the Using block so the site is still serving while Load, run by
            ' Show and DoEvents, checks for the update.
            Apri(frm)
        End Using
        ' A fetched update leaves the form disposed with an empty Trasporti table even though B1
        ' is stored, so the check runs before the data is loaded.
        Assert.That(frm.IsDisposed, Iz.True)
        Assert.That(frm.TransportDataSet.Trasporti.Count, Iz.EqualTo(0))
        ' The site serves "programma nuovo" only for a path ending in /Transport.exe, so this
        ' holds only when the program assembly's file is named Transport.exe.
        Assert.That(File.ReadAllText(scaricato), Iz.EqualTo("programma nuovo"))
        File.Delete(scaricato)
    End Sub

    <Test>
    Public Sub NessunaVersioneNuovaLasciaApertoIlProgramma()
        Trasporto("B1", "NUOVA")
        Using sito = SitoAggiornamenti("0.0.0.1")
            frm = New frmMain With {.RemotePath = sito.Indirizzo & "Transport", .RemoteIPPing = sito.Indirizzo}
            Apri(frm)
        End Using
        Assert.That(frm.Visible, Iz.True)
        Assert.That(frm.TransportDataSet.Trasporti.Count, Iz.EqualTo(1))
    End Sub

    <Test>
    Public Sub ClientiPacchiEAnomalieMostranoLeLoroTabelle()
        Sql("INSERT INTO Anagrafica (ID, Codice, RagioneSociale, IDAnagrafica, GroupIns, UserIns, DtaIns) VALUES (NEWID(), 'C01', 'Rossi Srl', 1, 1, 'admin', '2026-01-02 00:00:00.000')")
        Sql("INSERT INTO Pacchi (ID, IDCollo, Riferimento, Bolla) VALUES (NEWID(), 7, 'R7', 'B7')")
        Sql("INSERT INTO Anomalie (ID, IDAnomalia, IDTrasp, TipoAnomalia, Stato) VALUES (NEWID(), 3, 1, 'Collo danneggiato', 'APERTA')")
        frm = Apri()
        ' Each tuple holds a tab, its grid, a column key and the only text expected in that
        ' column. The tab is reached by clicking its header text through Scheda.
        For Each prova In {(frm.tabClienti, frm.grdClienti, "RagioneSociale", "Rossi Srl"),
                           (frm.tabPacchi, frm.grdPacchi, "Riferimento", "R7"),
                           (frm.tabAnomalie, frm.grdAnomalie, "TipoAnomalia", "Collo danneggiato")}
            Scheda(frm.uiMainTab, prova.Item1.Text)
            Assert.That(frm.uiMainTab.SelectedIndex, Iz.EqualTo(prova.Item1.Index))
            ' EqualTo against a one-element array checks that there is exactly one row, not just
            ' that the value is present.
            Assert.That(prova.Item2.GetRows().Select(Function(r) r.Cells(prova.Item3).Text), Iz.EqualTo({prova.Item4}))
        Next
    End Sub

    ''' <summary>A local update site on 127.0.0.1 publishing a version and, beside it, the program.</summary>
    Private Function SitoAggiornamenti(ByVal versione As String) As Sito
        ' For example, /Transport/version.txt yields versione and /Transport/Transport.exe yields
        ' "programma nuovo". Any other path, the root included, yields Nothing, which the server
        ' turns into a 404.
        Return New Sito(Function(percorso) If(percorso.EndsWith("/version.txt"), versione, If(percorso.EndsWith("/Transport.exe"), "programma nuovo", Nothing)))
    End Function

    Private Class Sito
        Implements IDisposable
        Private ReadOnly ascolto As New HttpListener()
        Public ReadOnly Indirizzo As String

        Public Sub New(ByVal contenuto As Func(Of String, String))
            ' Port 0 lets the system pick a free port. The TcpListener only discovers that number
            ' and is stopped so HttpListener can bind it.
            Dim porta = New Sockets.TcpListener(IPAddress.Loopback, 0)
            porta.Start()
            Indirizzo = "http://127.0.0.1:" & CType(porta.LocalEndpoint, IPEndPoint).Port & "/"
            porta.Stop()
            ' HttpListener prefixes must end with "/", which Indirizzo does.
            ascolto.Prefixes.Add(Indirizzo)
            ascolto.Start()
            Dim servi As New Thread(Sub()
                                        ' GetContext blocks until a request arrives. Closing the
                                        ' listener in Dispose makes it throw, the Catch leaves the
                                        ' loop, and the background thread ends without holding the
                                        ' process open.
                                        While ascolto.IsListening
                                            Try
                                                Dim richiesta = ascolto.GetContext()
                                                Dim testo = contenuto(richiesta.Request.Url.AbsolutePath)
                                                ' The status code is set before anything is written,
                                                ' because the first write to OutputStream sends the
                                                ' headers.
                                                richiesta.Response.StatusCode = If(testo Is Nothing, 404, 200)
                                                Dim dati = Text.Encoding.UTF8.GetBytes(If(testo, ""))
                                                richiesta.Response.OutputStream.Write(dati, 0, dati.Length)
                                                richiesta.Response.Close()
                                            Catch ex As Exception
                                                Exit While
                                            End Try
                                        End While
                                    End Sub) With {.IsBackground = True}
            servi.Start()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ascolto.Close()
        End Sub
    End Class
End Class
