/*
 * Lets a UI test answer modal dialogs. Rispondendo runs the action while a WinForms timer, which
 * fires on the UI thread even inside a modal's own message loop, finds the open modal forms,
 * records each one's text and clicks the button captioned with the next queued answer. Tutti walks
 * a control tree depth-first, parent before children.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using NUnit.Framework;

[assembly: Apartment(System.Threading.ApartmentState.STA)]

/// <summary>Answers the message boxes that an action opens, in turn, as a user does ("Yes", "No", "OK").</summary>
static class Dialoghi
{
    public static List<string> Rispondendo(Action azione, params string[] risposte)
    {
        var coda = new Queue<string>(risposte);
        var testi = new List<string>();
        var orologio = new Timer { Interval = 50 };
        orologio.Tick += (s, e) =>
        {
            foreach (var dialogo in Application.OpenForms.Cast<Form>().Where(f => f.Modal).ToList())
            {
                // Reads the message box's private text field, and falls back to the window title
                // when the form has no such field.
                var testo = (string)dialogo.GetType().GetField("msgbox_text", BindingFlags.NonPublic | BindingFlags.Instance)?.GetValue(dialogo) ?? dialogo.Text;
                // Extra dialogs are closed and recorded with an "inatteso: " prefix.
                if (coda.Count == 0)
                {
                    testi.Add("inatteso: " + testo);
                    dialogo.Close();
                    continue;
                }
                testi.Add(testo);
                var risposta = coda.Dequeue();
                Tutti(dialogo).OfType<Button>().First(b => b.Text == risposta).PerformClick();
            }
        };
        orologio.Start();
        try { azione(); }
        finally { orologio.Dispose(); }
        // Fails when the action ended before every answer was used.
        Assert.That(coda, Is.Empty, "risposte non date; testi: " + string.Join(" | ", testi));
        return testi;
    }

    public static IEnumerable<Control> Tutti(Control contenitore)
    {
        foreach (Control c in contenitore.Controls)
        {
            yield return c;
            foreach (var figlio in Tutti(c)) yield return figlio;
        }
    }
}
