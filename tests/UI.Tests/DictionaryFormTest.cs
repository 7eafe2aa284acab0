/*
 * Checks DictionaryForm against a live table. Each test rebuilds utenti with two rows, opens the
 * form on a TableFormat and takes its only grid. It then drives cells and the Delete key as a user
 * would, and compares the grid with what SQL reads back. Sql runs one statement on a fresh
 * connection and returns the first cell.
 */
using System;
using System.Data;
using System.Linq;
using System.Windows.Forms;
using DataModel;
using NUnit.Framework;
using UI;

/// <summary>L1: DictionaryForm edits a MariaDB table: it lists, updates, inserts and deletes rows.</summary>
public class DictionaryFormTest
{
    DictionaryForm form;
    DataGridView grid;

    static object Sql(string query)
    {
        using (var connection = DBUtils.OpenConnection)
        using (var command = connection.CreateCommand())
        {
            command.CommandText = query;
            return command.ExecuteScalar();
        }
    }

    [SetUp]
    public void Apri()
    {
        Sql("DROP TABLE IF EXISTS utenti");
        // Ids restart at 1 for Anna and 2 for Bruno; nome holds at most 10 characters, which the
        // error test exceeds.
        Sql("CREATE TABLE utenti (id INT AUTO_INCREMENT PRIMARY KEY, nome VARCHAR(10) NOT NULL, password VARCHAR(64), nota VARCHAR(20))");
        Sql("INSERT INTO utenti (nome, nota) VALUES ('Anna', 'a'), ('Bruno', 'b')");
        var format = new TableFormat("utenti", "Utenti")
            .AddField("id", null, false, null, "id")
            .AddField("nome", "Nome", true, null)
            .AddField("password", null, false, null, "SHA256")
            .AddField("nota", null, false, null, "hidden");
        form = new DictionaryForm(format);
        form.Show();
        // Loading must succeed before the grid is looked up; Single fails unless the form holds
        // exactly one grid.
        Assert.That(form.RefreshDictionary(), Is.True);
        grid = Dialoghi.Tutti(form).OfType<DataGridView>().Single();
    }

    [TearDown]
    public void Chiudi() => form.Dispose();

    /// <summary>The user types the text into the cell and leaves it.</summary>
    void Scrivi(int row, string column, string text)
    {
        grid.CurrentCell = grid.Rows[row].Cells[column];
        grid.BeginEdit(true);
        // The text goes through the editing control, so EndEdit commits it the way typing would.
        grid.EditingControl.Text = text;
        grid.EndEdit();
    }

    /// <summary>The user presses Delete on the row.</summary>
    void Cancella(int row)
    {
        grid.CurrentCell = grid.Rows[row].Cells["nome"];
        // 0x100 is the Win32 key-down message; PreProcessMessage makes the grid handle Delete as a
        // pressed key.
        var message = Message.Create(grid.Handle, 0x100, (IntPtr)Keys.Delete, IntPtr.Zero);
        grid.PreProcessMessage(ref message);
    }

    [Test]
    public void ElencaLeRigheConLIdComeIntestazioneENascondeICampiNascosti()
    {
        Assert.That(grid.Rows.Cast<DataGridViewRow>().Where(r => !r.IsNewRow).Select(r => r.HeaderCell.Value + " " + r.Cells["nome"].Value), Is.EqualTo(new[] { "1 Anna", "2 Bruno" }));
        // The id column does not appear at all, while nota stays as a hidden column.
        Assert.That(grid.Columns.Cast<DataGridViewColumn>().Select(c => c.Name + (c.Visible ? "" : " (nascosta)")), Is.EqualTo(new[] { "nome", "password", "nota (nascosta)" }));
        Assert.That(grid.Columns["nome"].HeaderText, Is.EqualTo("Nome*"));
    }

    [Test]
    public void UnaCellaModificataAggiornaLaRigaEUnErroreRiportaIlValorePrecedente()
    {
        Scrivi(0, "nome", "Carla");
        Assert.That(Sql("SELECT nome FROM utenti WHERE id = 1"), Is.EqualTo("Carla"));
        // "Nome troppo lungo" is 17 characters against VARCHAR(10), so the server's error shows in
        // a message box that is dismissed with OK.
        var testi = Dialoghi.Rispondendo(() => Scrivi(1, "nome", "Nome troppo lungo"), "OK");
        Assert.That(testi.Single(), Does.Contain("Data too long"));
        // After the failure, both the cell and the stored row keep the old value.
        Assert.That(grid.Rows[1].Cells["nome"].Value, Is.EqualTo("Bruno"));
        Assert.That(Sql("SELECT nome FROM utenti WHERE id = 2"), Is.EqualTo("Bruno"));
    }

    [Test]
    public void UnaRigaNuovaVieneInseritaEPrendeIlSuoIdConLaPasswordCifrata()
    {
        // Mono's grid commits the first value typed in the new row only after CellEndEdit, so the
        // row is inserted when its second value is typed.
        int nuova = grid.NewRowIndex;
        Scrivi(nuova, "nome", "Dario");
        Scrivi(nuova, "password", "--segreta");
        // Ids 1 and 2 are taken, so the inserted row gets 3 and the grid writes it into the
        // header.
        Assert.That(grid.Rows[nuova].HeaderCell.Value, Is.EqualTo("3"));
        // The stored password must equal this fixed string, not the typed text.
        Assert.That(Sql("SELECT password FROM utenti WHERE id = 3 AND nome = 'Dario'"), Is.EqualTo("60914ab1c8e131dfb33e091ee0e2c16a0a778b3d59666d6bb7ff17222f91e143"));
    }

    [Test]
    public void UnaRigaCancellataDopoSiSparisceDopoNoResta()
    {
        Assert.That(Dialoghi.Rispondendo(() => Cancella(0), "No").Single(), Is.EqualTo("Do you want delete record №1?"));
        Assert.That(Sql("SELECT COUNT(*) FROM utenti"), Is.EqualTo(2));
        // Answering No leaves both rows and the grid unchanged.
        Assert.That(grid.Rows[0].HeaderCell.Value, Is.EqualTo("1"));
        Dialoghi.Rispondendo(() => Cancella(0), "Yes");
        Assert.That(Sql("SELECT COUNT(*) FROM utenti WHERE id = 1"), Is.EqualTo(0));
        Assert.That(grid.Rows[0].HeaderCell.Value, Is.EqualTo("2"));
    }
}
