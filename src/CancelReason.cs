/*
 * Holds the cancel reasons in one static list that `Load` fills from the `cancel_reasons` table.
 * `Get` searches that list by id or by code. `Load` must run first, because until then `items_` is
 * null.
 */
using System.Linq;
using CMN;
using System.Data;

public class CancelReason : DBItem<CancelReason>
{
    #region Static

    static List_t items_ = null;

    static public CancelReason Get(uint id)
    {
        // This is a linear scan, and the first entry whose Id matches is returned.
        foreach (var cr in items_)
        {
            if (cr.Id == id) return cr;
        }
        return null;
    }

    static public CancelReason Get(string code)
    {
        foreach (var cr in items_)
        {
            if (cr.Code == code) return cr;
        }
        return null;
    }
    #endregion

    #region Properties

    public string Code
    {
        get { return getString("code"); }
    }

    public string Name
    {
        get { return getString("name"); }
    }

    public string FullName
    {
        get { return string.Format("{0} - {1}", Code, Name); }
    }
    #endregion

    #region Load
    static public List_t Items
    {
        get { return items_; }
    }

    static public bool Load(IDbConnection conn)
    {
        // Each `Load` replaces the whole list rather than adding to it.
        items_ = new List_t();
        CancelReason item = new CancelReason(); 
        // The entry put in front has no row behind it, so it is listed and searched before any
        // loaded reason.
        items_.Add(item); //cancel reason w/o ref to table
        return LoadList(QueryCommand("select * from cancel_reasons", conn), items_);
    }
    #endregion
}
