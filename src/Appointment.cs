/*
 * Wraps one appointment row, with read-only client, date and comment fields and a settable
 * confirmation value. The client is looked up on each read, and a static loader fills a list with
 * every appointment on one date.
 */
using System;
using System.Linq;
using CMN;
using System.Data;
using System.Windows.Forms;

public class Appointment : DBItem<Appointment>
{
    public uint ClientId
    {
        get { return getUInt("client"); }
    }

    public DateTime Date
    {
        // The time of day is dropped, so two appointments on the same day always give equal dates.
        get { return getDate("date").Date; }
    }

    public uint Confirmation
    {
        get { return getUInt("confirmation"); }
        set { set("confirmation", value); }
    }

    public string Comment
    {
        get { return getString("comment"); }
    }

    public Client Client
    {
        // The lookup runs on every read because nothing is cached here.
        get { return Client.Get(ClientId); }
    }

    static public bool LoadList(IDbConnection conn, DateTime dt, List_t result)
    {
        string sql = "select * from "+DBTable+" where date = {0} ";
        // The date is written into the query text, not passed as a parameter.
        sql = string.Format(sql, SqlMacros.SqlValue(dt));
        return LoadList(QueryCommand(sql, conn), result);
    }

    public Appointment() { }

    public Appointment(Client c, DateTime date)
    {
        set("client", c.Id);
        set("date", new DTime(date));
    }
}
