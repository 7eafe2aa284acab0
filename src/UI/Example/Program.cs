using System;
using System.IO;
using System.Linq;
using System.Windows.Forms;

/// <summary>
/// The host's part, in short: "Example TABLE [FIELD[:LABEL,...] ...]" edits a MariaDB table in
/// DictionaryForm (labels such as id, hidden, SHA256); "Example --trips FILE.csv" lists a trips file.
/// </summary>
static class Program
{
    [STAThread]
    static int Main(string[] args)
    {
        if (args.Length == 2 && args[0] == "--trips")
        {
            var lines = File.ReadAllLines(args[1]);
            var trips = new TabFileTable();
            if (!trips.CheckCSV(string.Join("\n", lines)))
            {
                Console.Error.WriteLine("not a trips file: " + args[1]);
                return 1;
            }
            trips.LoadCSV(lines);
            for (int row = 0; row < trips.RowCount; row++)
                Console.WriteLine(string.Join("\t", new[] { "Trip ID", "Member Name", "Pickup Time", "Pickup Address" }.Select(c => trips.Get(row, c))));
            return 0;
        }
        if (args.Length == 0)
        {
            Console.Error.WriteLine("usage: Example TABLE [FIELD[:LABEL,...] ...] | Example --trips FILE.csv");
            return 2;
        }
        var format = new DataModel.TableFormat(args[0], args[0]);
        foreach (var field in args.Skip(1).Select(a => a.Split(':')))
            format.AddField(field[0], null, false, null, field.Length > 1 ? field[1].Split(',') : new string[0]);
        var form = new UI.DictionaryForm(format);
        if (!form.RefreshDictionary()) return 1;
        Application.Run(form);
        return 0;
    }
}
