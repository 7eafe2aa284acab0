''' <summary>The barcode reader, Conferma, Consegna, Sospendi on the checked rows, Allega File.</summary>
Public Class StatiTest
    Inherits ProvaForm

    ''' <summary>
    ''' The code is typed into txtBarcode, and Enter is raised through Control's protected OnKeyDown
    ''' as Windows Forms would. Running this inside Rispondendo answers each dialog in order and
    ''' returns the texts shown.
    ''' </summary>
    Private Function Leggi(ByVal codice As String, ParamArray risposte() As Object) As List(Of String)
        frm.txtBarcode.Text = codice
        Return Rispondendo(Sub() Evento(frm.txtBarcode, "OnKeyDown", New KeyEventArgs(Keys.Enter)), risposte)
    End Function

    <Test>
    Public Sub IlBarcodeConfermaUnTrasportoNuovoPoiLoConsegna()
        Dim b1 = Trasporto("B1", "NUOVA")
        frm = Apri()
        ' Reading "b1" in lower case still finds B1, so the lookup ignores case. A NUOVA transport
        ' asks to confirm, and the database and grid then both show CONFERMATA.
        Assert.That(Leggi("b1", "Sì"), Iz.EqualTo({"Vuoi confermare il trasporto ?"}))
        Assert.That(Stato(b1), Iz.EqualTo("CONFERMATA"))
        Assert.That(frm.grdTrasporti.GetRows().Single().Cells("Stato").Text, Iz.EqualTo("CONFERMATA"))
        ' A second read of the now CONFERMATA transport asks to consign instead.
        Assert.That(Leggi("B1", "Sì"), Iz.EqualTo({"Vuoi consegnare il trasporto ?"}))
        Assert.That(Stato(b1), Iz.EqualTo("CONSEGNATA"))
    End Sub

    <Test>
    Public Sub IlBarcodeRiconfermaUnTrasportoSospesoESeLaRispostaENoNonCambiaNulla()
        Dim b1 = Trasporto("B1", "SOSPESA")
        frm = Apri()
        ' A SOSPESA transport gets the same confirm question, and answering No must leave its
        ' state untouched.
        Assert.That(Leggi("B1", "No"), Iz.EqualTo({"Vuoi confermare il trasporto ?"}))
        Assert.That(Stato(b1), Iz.EqualTo("SOSPESA"))
        Leggi("B1", "Sì")
        Assert.That(Stato(b1), Iz.EqualTo("CONFERMATA"))
    End Sub

    <Test>
    Public Sub UnaBollaConsegnataOSconosciutaDaSoloUnMessaggio()
        Dim b1 = Trasporto("B1", "CONSEGNATA")
        frm = Apri()
        Assert.That(Leggi("B1", "OK"), Iz.EqualTo({"La bolla risulta gia consegnata."}))
        Assert.That(Leggi("ZZ9", "OK"), Iz.EqualTo({"Bolla non trovata!"}))
        Assert.That(Stato(b1), Iz.EqualTo("CONSEGNATA"))
    End Sub

    ''' <summary>Ticks the rows, clicks the button and answers Sì; returns the states afterwards.</summary>
    Private Function Segna(ByVal pulsante As Func(Of frmMain, Button), ByVal stati As String(), ByVal spuntati As String()) As String()
        ' Transport i is named "T" & i with state stati(i). The Contatore values keep that order,
        ' so the returned states line up index by index with stati.
        Dim contatori = stati.Select(Function(s, i) Trasporto("T" & i, s)).ToArray()
        frm = Apri()
        For Each i In spuntati
            Spunta(frm.grdTrasporti, "T" & i)
        Next
        Rispondendo(Sub() pulsante(frm).PerformClick(), "Sì")
        ' After the action every check box must be cleared, whatever the rows' states.
        Assert.That(frm.grdTrasporti.GetCheckedRows(), Iz.Empty)
        Return contatori.Select(Function(c) Stato(c)).ToArray()
    End Function

    <Test>
    Public Sub ConfermaCambiaSoloITrasportiNuoviOSospesiSpuntati()
        ' T2 is ticked but CONSEGNATA and is left alone; T3 is NUOVA but unticked and also stays.
        Assert.That(Segna(Function(f) f.btnConferma, {"NUOVA", "SOSPESA", "CONSEGNATA", "NUOVA"}, {"0", "1", "2"}),
                    Iz.EqualTo({"CONFERMATA", "CONFERMATA", "CONSEGNATA", "NUOVA"}))
        ' Colore samples a pixel near the top-right corner of the RifTrasp cell as drawn. The now
        ' CONFERMATA row should match Label2's background, and the still NUOVA row should match
        ' Label1's.
        Assert.That({Colore(frm.grdTrasporti, "T1"), Colore(frm.grdTrasporti, "T3")}, Iz.EqualTo({frm.Label2.BackColor.ToArgb(), frm.Label1.BackColor.ToArgb()}))
    End Sub

    <Test>
    Public Sub ConsegnaCambiaSoloITrasportiConfermatiSpuntati()
        Assert.That(Segna(Function(f) f.btnConsegna, {"CONFERMATA", "NUOVA", "CONFERMATA"}, {"0", "1"}),
                    Iz.EqualTo({"CONSEGNATA", "NUOVA", "CONFERMATA"}))
    End Sub

    <Test>
    Public Sub SospendiCambiaSoloITrasportiNonConsegnatiSpuntati()
        Assert.That(Segna(Function(f) f.btnSospendi, {"NUOVA", "CONFERMATA", "CONSEGNATA"}, {"0", "1", "2"}),
                    Iz.EqualTo({"SOSPESA", "SOSPESA", "CONSEGNATA"}))
    End Sub

    <Test>
    Public Sub AllegaFileAggiungeIFileSceltiAlTrasportoCorrente()
        Trasporto("B1", "NUOVA")
        Dim b2 = Trasporto("B2", "NUOVA")
        Dim files = {Path.GetTempFileName(), Path.GetTempFileName()}
        frm = Apri()
        Scegli(frm.grdTrasporti, "B2")
        ' CObj keeps the String array as one answer for the file dialog; otherwise it would spread
        ' across the ParamArray as separate answers.
        Rispondendo(Sub() frm.btnAllega.PerformClick(), CObj(files))
        Assert.That(Sql("SELECT COUNT(*) FROM Allegati WHERE RifTrasp = @p0", b2), Iz.EqualTo(2))
        ' ExecuteScalar takes the first row, so ordering by ID expects the files to be stored in
        ' the order chosen.
        Assert.That(Sql("SELECT Percorso FROM Allegati WHERE RifTrasp = @p0 ORDER BY ID", b2), Iz.EqualTo(files(0)))
        ' The attachments grid is taken as the last DataGridView inside the GridEX, after the main
        ' view.
        Dim allegati = Tutti(frm.grdTrasporti).OfType(Of DataGridView)().Last()
        Assert.That(allegati.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("Percorso").Value), Iz.EquivalentTo(files))
        ' "Annulla" presses Cancel, so no attachment may be added.
        Rispondendo(Sub() frm.btnAllega.PerformClick(), "Annulla")
        Assert.That(Sql("SELECT COUNT(*) FROM Allegati"), Iz.EqualTo(2))
    End Sub
End Class
