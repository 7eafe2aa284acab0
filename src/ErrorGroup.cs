/*
 * Sorts imported trips into groups for listing and counting. There is one group per outcome type,
 * plus a no-client group and a no-confirmation group for each ADH office. `init` builds every
 * group once, on first use, through any static member. `Add` puts each trip in the All group and
 * in its own group, `ActiveList` picks trips by the groups' `Checked` flags, and `Clear` empties
 * the trips but keeps the groups.
 */
using System.Collections.Generic;
using System.Linq;
using CMN;
using System.Windows.Forms;
using Excel = Microsoft.Office.Interop.Excel ;

public class ErrorGroup
{
    #region Static
    /// <summary>
    /// These are keyed by office id, and only ADH offices get an entry.
    /// </summary>
    static Dictionary<uint, ErrorGroup> adhNoClient_ = null;
    static Dictionary<uint, ErrorGroup> adhNoConfirmation_ = null;
    static Dictionary<Trip.ErrorGroupType, ErrorGroup> types_ = null;
    /// <summary>
    /// The order is All, SavedOk, SavedNoConfirmation, ManifestNoClient, ManifestWrongAddress, the
    /// per-office no-client groups, the per-office no-confirmation groups, and Other last.
    /// </summary>
    static ErrorGroup[] all_ = null;

    static public DBItem<Trip>.List_t All
    {
        get 
        {
            init();
            // A new list is returned, so callers adding to or removing from it leave the All group
            // untouched.
            var all = new DBItem<Trip>.List_t();
            all.AddRange(types_[Trip.ErrorGroupType.All].Trips);
            return all;
        }
    }

    /// <summary>
    /// While All is checked its trips are the list, each once; otherwise the trips of the checked
    /// groups.
    /// </summary>
    static public DBItem<Trip>.List_t ActiveList
    {
        get
        {
            init();
            var result = new DBItem<Trip>.List_t();
            var all = types_[Trip.ErrorGroupType.All];
            bool allChecked = all.Checked;
            foreach (var eg in AllGroups)
            {
                // For example, if All is checked, only All's trips are returned, with no repeats
                // from other groups. If All is unchecked and SavedOk and Other are checked, their
                // trips are joined in `AllGroups` order.
                if (eg.Checked && (!allChecked || eg == all)) result.AddRange(eg.Trips);
            }
            return result;
        }
    }

    static public void Add(Trip t)
    {


        init();
        var all = types_[Trip.ErrorGroupType.All];
        all.Trips.Add(t);
        switch (t.Group)
        {
            case Trip.ErrorGroupType.ADHNoClient:
                // The trip's visit center is used as the office id, so it must be one of the ADH
                // offices registered by `init`.
                adhNoClient_[(uint)t.ADH.Visit.Center].Trips.Add(t);
                break;
            case Trip.ErrorGroupType.ADHNoConfirmation:
                adhNoConfirmation_[(uint)t.ADH.Visit.Center].Trips.Add(t);
                break;
            default:
                // The two ADH types are not keys in `types_`, which is why the cases above handle
                // them.
                types_[t.Group].Trips.Add(t);
                break;
        }
    }

    static public void Clear()
    {
        foreach(var eg in AllGroups)
        {
            eg.Trips.Clear();
        }
    }
    #endregion

    #region init
    static void init()
    {
        // `types_` doubles as the built flag, and the other statics are set in the same pass.
        if (types_ == null)
        {
            types_ = new Dictionary<Trip.ErrorGroupType, ErrorGroup>();
            var groups = new List<ErrorGroup>();
            adhNoClient_ = new Dictionary<uint, ErrorGroup>();
            adhNoConfirmation_ = new Dictionary<uint, ErrorGroup>();

            var typeGroups = new List<ErrorGroup>();
            typeGroups.Add(new ErrorGroup(Trip.ErrorGroupType.All));
            typeGroups.Add(new ErrorGroup(Trip.ErrorGroupType.SavedOk));
            typeGroups.Add(new ErrorGroup(Trip.ErrorGroupType.SavedNoConfirmation));
            foreach (var o in Office.Offices.Values)
            {
                if (Office.IsADH(o.Id))
                {
                    ErrorGroup adhGroup = new ErrorGroup(Trip.ErrorGroupType.ADHNoClient, o.Id);
                    adhNoClient_.Add(o.Id, adhGroup);

                    adhGroup = new ErrorGroup(Trip.ErrorGroupType.ADHNoConfirmation, o.Id);
                    adhNoConfirmation_.Add(o.Id, adhGroup);
                }
            }
            typeGroups.Add(new ErrorGroup(Trip.ErrorGroupType.ManifestNoClient));
            typeGroups.Add(new ErrorGroup(Trip.ErrorGroupType.ManifestWrongAddress));
            groups.AddRange(typeGroups);
            groups.AddRange(adhNoClient_.Values);
            groups.AddRange(adhNoConfirmation_.Values);

            var other = new ErrorGroup(Trip.ErrorGroupType.Other);
            // Other joins `typeGroups` only now, so `types_` can find it while `all_` still lists
            // it after the ADH groups.
            typeGroups.Add(other);
            groups.Add(other);

            foreach(var eg in typeGroups)
            {
                types_[eg.Group] = eg;
            }
            all_ = groups.ToArray();

        }
    }

    static public ErrorGroup[] AllGroups
    {
        get { init(); return all_; }
    }
    #endregion

    /// <summary>
    /// Every group starts checked, so a fresh `ActiveList` is All's trips.
    /// </summary>
    public bool Checked = true;
    public Trip.ErrorGroupType Group = Trip.ErrorGroupType.Other;
    public uint OfficeId = 0;
    public  DBItem<Trip>.List_t Trips = new DBItem<Trip>.List_t();

    public ErrorGroup(Trip.ErrorGroupType t) //for setting & counting checkboxes
        : this(t, 0)
    {
    }

    public ErrorGroup(Trip.ErrorGroupType t, uint id)
    {
        Group = t;
        OfficeId = id;
    }

    public string Name
    {
        get
        {
            string g = "";
            switch (Group)
            {
                case Trip.ErrorGroupType.All: g = "All"; break;
                case Trip.ErrorGroupType.SavedOk: g = "Successfully imported"; break;
                case Trip.ErrorGroupType.SavedNoConfirmation: g = "Imported without confirmation"; break;
                // The office name comes from `OfficeId`, which the one-argument constructor leaves
                // at 0.
                case Trip.ErrorGroupType.ADHNoClient: g = "ADH Visit for unknown client [" + Office.Get(OfficeId).Name + "]"; break;
                case Trip.ErrorGroupType.ADHNoConfirmation: g = "ADH Visit without confirmation [" + Office.Get(OfficeId).Name + "]"; break;
                case Trip.ErrorGroupType.ManifestNoClient: g = "Manifest for unknown client"; break;
                case Trip.ErrorGroupType.ManifestWrongAddress: g = "Manifest with wrong address"; break;
                case Trip.ErrorGroupType.Other: g = "Other"; break;
            }
            return g;
        }
    }
}
