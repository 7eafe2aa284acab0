Imports System.Reflection

<Assembly: Apartment(Threading.ApartmentState.STA)>

''' <summary>
''' The test bench: the database behind the SQL Server stand-in (reached through the program's own
''' connection string), the main form opened as the program opens it, and the dialogs answered as a
''' user answers them.
''' </summary>
Public Module Banco

    Public Function Connessione() As String
        Dim impostazioni = GetType(frmMain).Assembly.GetType("My.MySettings").GetProperty("Default").GetValue(Nothing)
        Return impostazioni.TransportConnectionString
    End Function

    ''' <summary>Runs SQL with the values as @p0, @p1, … and returns the first value it gives.</summary>
    Public Function Sql(ByVal testo As String, ParamArray valori() As Object) As Object
        Using cn As New SqlConnection(Connessione()), cmd As New SqlCommand(testo, cn)
            For i = 0 To valori.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(valori(i), DBNull.Value))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Public Sub Svuota()
        For Each tabella In {"Trasporti", "Allegati", "Anagrafica", "Pacchi", "Anomalie"}
            Sql("DELETE FROM " & tabella)
        Next
    End Sub

    ''' <summary>Stores a transport and returns its Contatore.</summary>
    Public Function Trasporto(ByVal rifTrasp As String, ByVal stato As String) As Long
        Return Sql("INSERT INTO Trasporti (RifTrasp, Stato, RagSocMittente) VALUES (@p0, @p1, @p2); SELECT Contatore FROM Trasporti WHERE Contatore = SCOPE_IDENTITY()", rifTrasp, stato, "Mittente " & rifTrasp)
    End Function

    Public Function Stato(ByVal contatore As Long) As String
        Return Sql("SELECT Stato FROM Trasporti WHERE Contatore = @p0", contatore)
    End Function

    ''' <summary>Opens the main form as the program starts it (its Load runs here).</summary>
    Public Function Apri(Optional ByVal frm As frmMain = Nothing) As frmMain
        frm = If(frm, New frmMain)
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    Public Iterator Function Tutti(ByVal contenitore As Control) As IEnumerable(Of Control)
        For Each c As Control In contenitore.Controls
            Yield c
            For Each figlio In Tutti(c)
                Yield figlio
            Next
        Next
    End Function

    ''' <summary>The grid that the user sees inside a GridEX.</summary>
    Public Function Vista(ByVal griglia As Control) As DataGridView
        Return Tutti(griglia).OfType(Of DataGridView)().First()
    End Function

    Public Function Riga(ByVal griglia As Control, ByVal rifTrasp As String) As DataGridViewRow
        Return Vista(griglia).Rows.Cast(Of DataGridViewRow)().First(Function(r) r.DataBoundItem("RifTrasp") = rifTrasp)
    End Function

    ''' <summary>A click on the row: it becomes the current one.</summary>
    Public Sub Scegli(ByVal griglia As Control, ByVal rifTrasp As String)
        Vista(griglia).CurrentCell = Riga(griglia, rifTrasp).Cells("RifTrasp")
    End Sub

    ''' <summary>The colour that the row shows the user (drawn as on screen) beside its Numero.</summary>
    Public Function Colore(ByVal griglia As Control, ByVal rifTrasp As String) As Integer
        Dim cella = Riga(griglia, rifTrasp).Cells("RifTrasp")
        Dim bordi = Vista(griglia).GetCellDisplayRectangle(cella.ColumnIndex, cella.RowIndex, False)
        Using immagine As New Bitmap(Vista(griglia).Width, Vista(griglia).Height)
            Vista(griglia).DrawToBitmap(immagine, New Rectangle(Point.Empty, immagine.Size))
            Return immagine.GetPixel(bordi.Right - 3, bordi.Top + 3).ToArgb()
        End Using
    End Function

    ''' <summary>A click on the row's check box.</summary>
    Public Sub Spunta(ByVal griglia As Control, ByVal rifTrasp As String)
        Riga(griglia, rifTrasp).Cells("Selezione").Value = True
    End Sub

    ''' <summary>Raises an input event (KeyDown, DoubleClick…) on the control as Windows Forms does.</summary>
    Public Sub Evento(ByVal controllo As Control, ByVal metodo As String, ByVal argomenti As EventArgs)
        GetType(Control).GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(controllo, {argomenti})
        Application.DoEvents()
    End Sub

    ''' <summary>A click on the tab's header with that text.</summary>
    Public Sub Scheda(ByVal schede As Control, ByVal testo As String)
        Tutti(schede).OfType(Of Button)().First(Function(b) b.Text = testo).PerformClick()
        Application.DoEvents()
    End Sub

    Public Sub Scrivi(ByVal casella As TextBox, ByVal testo As String)
        casella.Text = testo
        casella.FindForm().ValidateChildren()
    End Sub

    ''' <summary>
    ''' Runs azione and answers each dialog it opens, in turn: "OK", "Sì" or "No" on a message, the
    ''' files to open (a String array) or "Annulla" on a file dialog. Returns the texts shown.
    ''' </summary>
    Public Function Rispondendo(ByVal azione As Action, ParamArray risposte() As Object) As List(Of String)
        Dim coda As New Queue(Of Object)(risposte)
        Dim testi As New List(Of String)
        Dim orologio As New Timer With {.Interval = 50}
        AddHandler orologio.Tick, Sub()
                                      For Each dialogo In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                          If coda.Count = 0 Then
                                              testi.Add("inatteso: " & dialogo.Text)
                                              dialogo.Close()
                                          Else
                                              Rispondi(dialogo, coda.Dequeue(), testi)
                                          End If
                                      Next
                                  End Sub
        orologio.Start()
        Try
            azione()
        Finally
            orologio.Dispose()
        End Try
        Assert.That(coda, Iz.Empty, "risposte non date; testi: " & String.Join(" | ", testi))
        Return testi
    End Function

    Private Sub Rispondi(ByVal dialogo As Form, ByVal risposta As Object, ByVal testi As List(Of String))
        Dim pulsanti = Tutti(dialogo).OfType(Of Button)().ToList()
        If TypeOf dialogo Is frmMsgBox Then
            testi.Add(DirectCast(dialogo, frmMsgBox).lblMessaggio.Text)
            pulsanti.First(Function(b) b.Text = risposta).PerformClick()
        ElseIf dialogo.GetType().Name = "MessageBoxForm" Then
            testi.Add(dialogo.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialogo))
            Dim testo As String = If(risposta = "Sì", "Yes", risposta)
            pulsanti.First(Function(b) b.Text = testo).PerformClick()
        ElseIf TypeOf risposta Is String() Then
            testi.Add(dialogo.Text)
            Dim nome = Tutti(dialogo).OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.Text = "")
            nome.Text = String.Join(" ", DirectCast(risposta, String()).Select(Function(f) """" & f & """"))
            pulsanti.First(Function(b) b.Text = "Open").PerformClick()
        Else
            testi.Add(dialogo.Text)
            pulsanti.First(Function(b) b.Text = "Cancel").PerformClick()
        End If
    End Sub

End Module

''' <summary>Each test starts on an empty database and ends with its form closed.</summary>
Public MustInherit Class ProvaForm
    Protected frm As frmMain

    <SetUp>
    Public Sub Prepara()
        Svuota()
    End Sub

    <TearDown>
    Public Sub Chiudi()
        If frm IsNot Nothing AndAlso Not frm.IsDisposed Then frm.Dispose()
    End Sub
End Class
