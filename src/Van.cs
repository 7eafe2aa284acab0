/*
 * Caches van records from a database table in a static dictionary keyed by id. Load must run
 * before Get, FindByVIN or Vans return anything, and each Load discards the old cache before
 * querying.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Data;
using CMN;
public class Van : DBItem<Van> {
    /// <summary>
    /// Gives capacity in parentheses, then tag, then VIN; for example, capacity 12, tag AB1 and VIN
    /// X9 give "(12) AB1 X9".
    /// </summary>
    public string Info { get { return String.Format("({1}) {0} {2}", Tag, Capacity, VIN); } }
    public string SETI { get { return getString("seti"); } }
    public string VIN { get { return getString("vin"); } }
    public uint Capacity { get { return getUInt("capacity"); } }
    public string Tag { get { return getString("tag"); } }

    static DBItem<Van>.Dict_t vans_ = new DBItem<Van>.Dict_t();
    public static bool Load(IDbConnection conn) {
        vans_ = new DBItem<Van>.Dict_t();
        return DBItem<Van>.LoadDict(SqlMacros.QueryCommand("select * from "+DBTable, conn), vans_);
    }
    public static Van FindByVIN(string last4) {
        foreach (Van v in vans_.Values)
            if (v.VIN.Length >= 4 && v.VIN.Substring(v.VIN.Length - 4) == last4) return v;
        return null;    
    }
    public static Van Get(uint id) {
        return (vans_.ContainsKey(id)) ? vans_[id] : null;
    }
    public static DBItem<Van>.List_t Vans { get {
        var list = new DBItem<Van>.List_t();
        // Copies the values into a new list, so callers can change it without altering the cache.
        list.AddRange(vans_.Values);
        return list;
    } }

}
