/*
 * Checks TabFileTable's CSV reading. Quoted fields may hold commas and line breaks, trailing empty
 * fields still count, and reads past the last row give null.
 */
using NUnit.Framework;

/// <summary>L2: TabFileTable reads a trips CSV.</summary>
public class TabFileTableTest
{
    /// <summary>
    /// There are 23 columns, numbered 0 to 22; Booster is 21 and Est Miles is 22.
    /// </summary>
    const string Header = "Client,Status,Member Name,Member ID,Member Age,Trip Type,Pickup Time,Pickup Address,Pickup Phone,PU Notes,Dropoff Time,Dropoff Address,Dropoff Phone,DO Notes,Trip ID,Leg ID,Mobility Type,Escorts,Attendants,Infant Seat,Car Seat,Booster,Est Miles";

    [Test]
    public void LeggeICampiTraVirgoletteEUnValoreSpezzatoSuDueRighe()
    {
        // The first record's quoted PU Notes opens on one line and closes on the next, so four
        // lines make one header and two records.
        var lines = new[]
        {
            Header,
            "\"ACME, Inc\",Active,\"Doe, John\",M1,40,A,08:00,\"1 Main St, Springfield\",555,\"ring twice",
            "then wait\",09:00,2 Oak Ave,556,,T100,L1,Ambulatory,0,0,0,0,0,12.5",
            "ACME,Active,Roe,M2,33,A,10:00,3 Elm,557,,11:00,4 Pine,558,,T101,L2,Wheelchair,1,0,0,0,0,",
        };
        var trips = new TabFileTable();
        // CheckCSV takes the whole text; LoadCSV takes the separate lines.
        Assert.That(trips.CheckCSV(string.Join("\n", lines)), Is.True);
        trips.LoadCSV(lines);
        Assert.That(trips.RowCount, Is.EqualTo(2));
        Assert.That(trips.Get(0, "Client"), Is.EqualTo("ACME, Inc"));
        Assert.That(trips.Get(0, "Status"), Is.EqualTo("Active"));
        Assert.That(trips.Get(0, "Member Name"), Is.EqualTo("Doe, John"));
        Assert.That(trips.Get(0, "Pickup Address"), Is.EqualTo("1 Main St, Springfield"));
        // The break between the two lines is kept as a newline inside the field.
        Assert.That(trips.Get(0, "PU Notes"), Is.EqualTo("ring twice\nthen wait"));
        Assert.That(trips.Get(0, "Trip ID"), Is.EqualTo("T100"));
        Assert.That(trips.Get(0, "Est Miles"), Is.EqualTo("12.5"));
        Assert.That(trips.Get(1, "Mobility Type"), Is.EqualTo("Wheelchair"));
    }

    [Test]
    public void ICampiVuotiInFondoRestanoNellaLoroRigaEFuoriDalleRigheNulla()
    {
        var trips = new TabFileTable();
        trips.LoadCSV(new[] { Header, "ACME,Active,Roe,M2,33,A,10:00,3 Elm,557,,11:00,4 Pine,558,,T101,L2,Wheelchair,1,0,0,0,,",
            "ACME,Active,Poe,M3,50,A,12:00,5 Ash,559,,13:00,6 Fir,560,,T102,L3,Ambulatory,0,0,0,0,0,3" });
        Assert.That(trips.RowCount, Is.EqualTo(2));
        // The row ends with two commas, so fields 21 and 22 both read as empty.
        Assert.That(trips.Get(0, 21) + trips.Get(0, 22), Is.EqualTo(""));
        Assert.That(trips.Get(1, "Trip ID"), Is.EqualTo("T102"));
        // Only rows 0 and 1 exist, so row 2 gives null.
        Assert.That(trips.Get(2, 0), Is.Null);
        // A header of three columns is rejected.
        Assert.That(trips.CheckCSV("Client,Status,Name"), Is.False);
    }
}
