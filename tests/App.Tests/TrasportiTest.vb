''' <summary>The history grid, a new and an edited transport, deleting, the guard on tabs, the import.</summary>
Public Class TrasportiTest
    Inherits ProvaForm

    <Test>
    Public Sub StoricoMostraITrasportiConIloroAllegatiFiltraEApreIlDoppioClic()
        Dim b1 = Trasporto("B1", "NUOVA")
        Trasporto("X2", "NUOVA")
        Sql("INSERT INTO Allegati (RifTrasp, Percorso) VALUES (@p0, '/doc/b1.pdf')", b1)
        frm = Apri()
        ' Only the ID and Stato columns may be hidden.
        Assert.That(frm.grdTrasporti.RootTable.Columns.Where(Function(c) Not c.Visible).Select(Function(c) c.Key), Iz.EquivalentTo({"ID", "Stato"}))
        Scegli(frm.grdTrasporti, "B1")
        Dim allegati = Tutti(frm.grdTrasporti).OfType(Of DataGridView)().Last()
        Assert.That(allegati.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("Percorso").Value), Iz.EqualTo({"/doc/b1.pdf"}))
        ' The first TextBox inside the grid is its filter. Typing "x2" leaves only X2, so
        ' filtering ignores case.
        Dim filtro = Tutti(frm.grdTrasporti).OfType(Of TextBox)().First()
        filtro.Text = "x2"
        Assert.That(frm.grdTrasporti.GetRows().Select(Function(r) r.Cells("RifTrasp").Text), Iz.EqualTo({"X2"}))
        ' Clearing the filter brings B1 back so it can be made current again.
        filtro.Text = ""
        Scegli(frm.grdTrasporti, "B1")
        ' A double click on the inner view must open the Nuovo page with the current transport,
        ' here B1, in NumeroTextBox.
        Evento(Vista(frm.grdTrasporti), "OnDoubleClick", EventArgs.Empty)
        Assert.That(frm.uiTrasporti.SelectedIndex, Iz.EqualTo(frm.uiTRNuovo.Index))
        Assert.That(frm.NumeroTextBox.Text, Iz.EqualTo("B1"))
    End Sub

    <Test>
    Public Sub NuovoPoiSalvaScriveIlTrasportoNelDatabase()
        Dim b1 = Trasporto("B1", "NUOVA")
        frm = Apri()
        Scegli(frm.grdTrasporti, "B1")
        Scheda(frm.uiTrasporti, "Trasporto")
        ' Nuovo first shows a message. After it, NumeroTextBox must be editable and the fields
        ' empty, so the new record does not start from B1's values.
        Dim testi = Rispondendo(Sub() frm.btnNuovo.PerformClick(), "OK")
        Assert.That(testi(0), Does.StartWith("Compila il nuovo trasporto"))
        Assert.That(frm.NumeroTextBox.ReadOnly, Iz.False)
        Assert.That(frm.NumeroTextBox.Text & frm.RagSocMittenteTextBox.Text, Iz.Empty)
        ' Scrivi validates the form after setting the text, so each value is pushed into the bound
        ' data before saving.
        Scrivi(frm.NumeroTextBox, "N100")
        Scrivi(frm.RagSocMittenteTextBox, "Bianchi Spa")
        Scrivi(frm.NoteDestinatarioTextBox, "Consegnare al mattino")
        testi = Rispondendo(Sub() frm.btnSalva.PerformClick(), "OK")
        Assert.That(testi, Iz.EqualTo({"Salvataggio completato!"}))
        ' The new record is the only dataset row whose Contatore differs from B1's. Its Contatore
        ' must match the database row saved with RifTrasp N100.
        Dim riga = frm.TransportDataSet.Trasporti.Single(Function(r) r.Contatore <> b1)
        Assert.That(Sql("SELECT RagSocMittente FROM Trasporti WHERE RifTrasp = 'N100' AND Contatore = @p0", riga.Contatore), Iz.EqualTo("Bianchi Spa"))
        Assert.That(Sql("SELECT NoteDestinatario FROM Trasporti WHERE Contatore = @p0", riga.Contatore), Iz.EqualTo("Consegnare al mattino"))
        ' B1 must still hold its original values and the table exactly two rows, so the new record
        ' was added rather than written over the current one.
        Assert.That(Sql("SELECT COUNT(*) FROM Trasporti WHERE Contatore = @p0 AND RifTrasp = 'B1' AND RagSocMittente = 'Mittente B1'", b1), Iz.EqualTo(1))
        Assert.That(Sql("SELECT COUNT(*) FROM Trasporti"), Iz.EqualTo(2))
        ' After a save NumeroTextBox is read-only again.
        Assert.That(frm.NumeroTextBox.ReadOnly, Iz.True)
    End Sub

    <Test>
    Public Sub ModificaPoiSalvaAggiornaIlTrasporto()
        Dim b1 = Trasporto("B1", "NUOVA")
        Trasporto("B2", "NUOVA")
        frm = Apri()
        Scegli(frm.grdTrasporti, "B1")
        Scheda(frm.uiTrasporti, "Trasporto")
        Rispondendo(Sub() frm.btnModifica.PerformClick(), "OK")
        Scrivi(frm.RagSocDestinatarioTextBox, "Verdi Snc")
        Assert.That(Rispondendo(Sub() frm.btnSalva.PerformClick(), "OK"), Iz.EqualTo({"Salvataggio completato!"}))
        Assert.That(Sql("SELECT RagSocDestinatario FROM Trasporti WHERE Contatore = @p0", b1), Iz.EqualTo("Verdi Snc"))
        ' B2 is the only row with no RagSocDestinatario, so the edit reached B1 alone.
        Assert.That(Sql("SELECT COUNT(*) FROM Trasporti WHERE RagSocDestinatario IS NULL"), Iz.EqualTo(1))
    End Sub

    <Test>
    Public Sub UnaModificaSalvataSuUnTrasportoCambiatoNelFrattempoNonVaPersa()
        Dim b1 = Trasporto("B1", "NUOVA")
        frm = Apri()
        ' The row changes in the database after the form loaded it, so the form's copy no longer
        ' matches what is stored.
        Sql("UPDATE Trasporti SET RagSocMittente = 'Cambiato altrove' WHERE Contatore = @p0", b1)
        Scheda(frm.uiTrasporti, "Trasporto")
        Rispondendo(Sub() frm.btnModifica.PerformClick(), "OK")
        Scrivi(frm.RagSocDestinatarioTextBox, "Verdi Snc")
        ' The save is expected to show two messages, neither of them the success text. The value
        ' written elsewhere survives, and HasChanges stays True so the user's edit is still
        ' pending.
        Dim testi = Rispondendo(Sub() frm.btnSalva.PerformClick(), "OK", "OK")
        Assert.That(testi.Count, Iz.EqualTo(2))
        Assert.That(testi, Has.None.EqualTo("Salvataggio completato!"))
        Assert.That(Sql("SELECT RagSocMittente FROM Trasporti WHERE Contatore = @p0", b1), Iz.EqualTo("Cambiato altrove"))
        Assert.That(frm.TransportDataSet.HasChanges(), Iz.True)
    End Sub

    <Test>
    Public Sub CancellaDopoSiTogliIlTrasportoDopoNoLoLascia()
        Dim b1 = Trasporto("B1", "NUOVA")
        frm = Apri()
        Scheda(frm.uiTrasporti, "Trasporto")
        ' No leaves the row in the database; a second attempt answered Sì removes it from both the
        ' database and the dataset.
        Assert.That(Rispondendo(Sub() frm.btnCancella.PerformClick(), "No"), Iz.EqualTo({"Sei sicuro di cancellare il trasporto?"}))
        Assert.That(Sql("SELECT COUNT(*) FROM Trasporti"), Iz.EqualTo(1))
        Rispondendo(Sub() frm.btnCancella.PerformClick(), "Sì")
        Assert.That(Sql("SELECT COUNT(*) FROM Trasporti"), Iz.EqualTo(0))
        Assert.That(frm.TransportDataSet.Trasporti.Count, Iz.EqualTo(0))
    End Sub

    <Test>
    Public Sub CancellaRifiutataDalDatabaseLasciaIlTrasportoENonBloccaLeSchede()
        Dim b1 = Trasporto("B1", "NUOVA")
        frm = Apri()
        ' Changing the row after load makes the delete fail as a concurrency conflict, reported in
        ' the second dialog.
        Sql("UPDATE Trasporti SET RagSocMittente = 'Cambiato altrove' WHERE Contatore = @p0", b1)
        Scheda(frm.uiTrasporti, "Trasporto")
        Dim testi = Rispondendo(Sub() frm.btnCancella.PerformClick(), "Sì", "OK")
        Assert.That(testi(1), Does.Contain("Concurrency violation"))
        Assert.That(Sql("SELECT COUNT(*) FROM Trasporti"), Iz.EqualTo(1))
        ' After the refused delete the dataset holds no pending change, the form still shows B1,
        ' and moving to Storico opens no dialog, so the failed delete does not leave the tabs
        ' blocked.
        Assert.That(frm.TransportDataSet.HasChanges(), Iz.False)
        Assert.That(frm.NumeroTextBox.Text, Iz.EqualTo("B1"))
        Assert.That(Rispondendo(Sub() Scheda(frm.uiTrasporti, "Storico")), Iz.Empty)
        Assert.That(frm.uiTrasporti.SelectedIndex, Iz.EqualTo(frm.uiTRStorico.Index))
    End Sub

    <Test>
    Public Sub DatiNonSalvatiBloccanoIlCambioDiScheda()
        frm = Apri()
        Scheda(frm.uiTrasporti, "Trasporto")
        Rispondendo(Sub() frm.btnNuovo.PerformClick(), "OK")
        ' With a new record unsaved, both the main tab and the Trasporti page must refuse to
        ' change, each showing the same warning.
        Dim testi = Rispondendo(Sub()
                                    Scheda(frm.uiMainTab, "Clienti")
                                    Scheda(frm.uiTrasporti, "Storico")
                                End Sub, "OK", "OK")
        Assert.That(testi, Iz.EqualTo({"Salva i dati prima di uscire!", "Salva i dati prima di uscire!"}))
        Assert.That(frm.uiMainTab.SelectedIndex, Iz.EqualTo(frm.tabTrasporti.Index))
        Assert.That(frm.uiTrasporti.SelectedIndex, Iz.EqualTo(frm.uiTRNuovo.Index))
    End Sub

    <Test>
    Public Sub ImportaInserisceOgniRigaComeNuova()
        frm = Apri()
        Dim file = FileInv(Riga("I1", "7", "2026-12-01"), Riga("I2", "8", "2026-12-02"))
        ' The file dialog is answered with the .inv path and the message with OK. Index 1 is the
        ' message, because Rispondendo records the file dialog's title first.
        Assert.That(Rispondendo(Sub() frm.btnImportFile.PerformClick(), {file}, "OK")(1), Iz.EqualTo("Importazione terminata con successo!"))
        Assert.That(frm.grdTrasporti.GetRows().Select(Function(r) r.Cells("RifTrasp").Text & " " & r.Cells("Stato").Text), Iz.EquivalentTo({"I1 NUOVA", "I2 NUOVA"}))
        ' The ID given to the row is stored as IDAna, here 8.
        Assert.That(Sql("SELECT IDAna FROM Trasporti WHERE RifTrasp = 'I2'"), Iz.EqualTo(8))
    End Sub

    <Test>
    Public Sub UnaRigaSbagliataFermaIlFileSenzaInserirneNessunaRiga()
        Trasporto("B1", "NUOVA")
        frm = Apri()
        ' The middle line has text where a number is expected. The whole file must then be refused
        ' with nothing inserted, leaving only B1.
        Dim file = FileInv(Riga("I1", "7", "2026-12-01"), Riga("I2", "non un numero", "2026-12-02"), Riga("I3", "9", "2026-12-03"))
        Dim testi = Rispondendo(Sub() frm.btnImportFile.PerformClick(), {file}, "OK")
        Assert.That(testi(1), Does.StartWith("File non corretto. "))
        Assert.That(Sql("SELECT COUNT(*) FROM Trasporti"), Iz.EqualTo(1))
        ' The same three lines with valid IDs are then imported in full, so the earlier refusal
        ' left nothing behind.
        file = FileInv(Riga("I1", "7", "2026-12-01"), Riga("I2", "8", "2026-12-02"), Riga("I3", "9", "2026-12-03"))
        Rispondendo(Sub() frm.btnImportFile.PerformClick(), {file}, "OK")
        Assert.That(frm.grdTrasporti.GetRows().Select(Function(r) r.Cells("RifTrasp").Text), Iz.EquivalentTo({"B1", "I1", "I2", "I3"}))
        Assert.That(Sql("SELECT COUNT(*) FROM Trasporti"), Iz.EqualTo(4))
    End Sub

    ''' <summary>One line of an .inv file: 50 tab-separated fields, IDs numbers and dates in the date fields.</summary>
    Private Shared Function Riga(ByVal rifTrasp As String, ByVal idAna As String, ByVal data As String) As String
        ' Every field starts as "campo" plus its index. Field 1 then takes RifTrasp, fields 2, 5,
        ' 16 and 27 take the ID, and fields 39, 41 and 47 take the date.
        Dim campi = Enumerable.Range(0, 50).Select(Function(i) "campo" & i).ToArray()
        campi(1) = rifTrasp
        For Each i In {2, 5, 16, 27}
            campi(i) = idAna
        Next
        For Each i In {39, 41, 47}
            campi(i) = data
        Next
        Return String.Join(vbTab, campi)
    End Function

    Private Shared Function FileInv(ParamArray righe() As String) As String
        ' A new Guid per file keeps imports within one test from overwriting each other.
        Dim percorso = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".inv")
        File.WriteAllLines(percorso, righe)
        Return percorso
    End Function
End Class
