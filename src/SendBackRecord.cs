/*
 * Stores a send-back per member, date and leg, with a reason code and optional free text. Create
 * and update both run one upsert keyed on those three fields. `Load` reads one date's records into
 * a `DateDict_t`, which indexes them by a member_date_leg string.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using CMN;
using System.Data;

public class SendBackRecord : DBItem<SendBackRecord>
{
    public SendBackRecord()
    {
    }

    /// <summary>
    /// Without a reason code, reason 2 is used, the one `AsText` shows as "Other [text]".
    /// </summary>
    public SendBackRecord(DateTime date, string member, string leg, string other)
        : this(date, member, leg, 2, other)
    {
    }

    public SendBackRecord(DateTime date, string member, string leg, int sr, string other=null)
    {
        set("date", new DTime(date));
        set("member", member);
        set("leg", leg);
        set("reason", sr);
        set("other", other);
    }

    /// <summary>
    /// Writes through an upsert on member, date and leg, so a record that was loaded, and has an
    /// Id, is written over its own row.
    /// </summary>
    public override bool DBCreate(IDbConnection conn, IDbTransaction tran, ref string err)
    {
        bool ok = false;
        string sql = "insert into sendbacks(member,date,leg,reason,other) values(@member,@date,@leg,@reason,@other) "+
                                           "on duplicate key update reason=@reason,other=@other; ";
        // The values are read back through the getters, so `date` goes in as a day with no time
        // part.
        IDbCommand cmd = DB.Command(sql, conn, tran, "member", Member, "date", Date, "leg", Leg, "reason", Reason, "other", Other);
        ok = DB.ExecuteOnRow(cmd, ref err);
        return ok;
    }

    /// <summary>
    /// Update goes through the same upsert.
    /// </summary>
    public override bool DBUpdate(IDbConnection conn, IDbTransaction tran, ref string err)
    {
        return DBCreate(conn, tran, ref err);
    }

    public SendBackReason FullReason
    {
        get
        {
            return SendBackReason.Get((uint)Reason);
        }
    }

    public string AsText
    {
        get
        {
            SendBackReason sr = FullReason;
            string txt = "";
            if (sr != null)
            {
                // Only the "other" reason shows the stored free text; any other shows the reason's
                // name, and an unknown code gives "".
                if (sr.Id == 2) //other
                {
                    txt = "Other [" + Other + "]";
                }
                else
                    txt = sr.Name;
            }
            return txt;
        }
    }

    public string  Leg
    {
        get { return getString("leg"); }
    }

    public int Reason
    {
        get { return getInt("reason"); }
    }

    public string Other
    {
        get { return getString("other"); }
    }

    public string Member
    {
        get { return getString("member"); }
    }

    public DateTime Date
    {
        get { return getDate("date").Date; }
    }


    public class DateDict_t : Dictionary<String, SendBackRecord> // key=member_date_leg
    {
        public void Add(SendBackRecord sb)
        {
            // Adding a duplicate key is ignored, so the first record loaded for a member, date and
            // leg is kept.
            if (!ContainsKey(sb.key))
                this[sb.key] = sb;
        }

        public SendBackRecord Get(string member, DateTime date, string leg)
        {
            // This builds the key in the same format as `key`, so a lookup matches what `Add`
            // stored.
            string k = string.Format("{0}_{1}_{2}", member, DTime.ToMMddyyyy(date, "__"), leg);
            return ContainsKey(k) ? this[k] : null;
        }
    }

    string key
    {
        get { return string.Format("{0}_{1}_{2}", Member, DTime.ToMMddyyyy(Date, "__"), Leg); }
    }

    static public bool Load(IDbConnection conn, DateDict_t result, DateTime date)
    {
        List_t list = new List_t();
        // Only records on the given date are read, and nothing is added if the select fails.
        bool ok = LoadList(DB.Select("select * from sendbacks where date=" + DB.Format.Value(date), conn), list);
        if (ok)
        {
            foreach (var sb in list) result.Add(sb);
        }
        return ok;
    }
}
