/*
 * Groups trips that share the same pickup and drop-off map positions and shows each group as a
 * marker on a map. Storage.Load filters one day's trips, resolves each end to an office or the
 * client's address, and files each accepted trip under a "pickupUID->dropoffUID" key in Points,
 * while homes_ maps each trip back to its group for Find and FindTrip. MapItem wraps one group as
 * a circle labelled with the number of trips that have a leg id. DrawCombined fans several such
 * circles out around their shared centre.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Data;

using MapLib;
using CMN;
using Trips;
using TELBELIA.Persistence;

namespace Transport
{
    /// <summary>
    /// One group is created per distinct pickup/drop-off key; its office ids are copied from the
    /// first trip that created it.
    /// </summary>
    public class TripsGroup
    {
        private IAddress addr1_ = null;
        private IAddress addr2_ = null;
        private DBItem<Trip>.List_t trips_ = new DBItem<Trip>.List_t();

        /// <summary>
        /// Zero means that end is a client address rather than an office; Load fills the matching
        /// address from the client's dated addresses.
        /// </summary>
        public uint PUOfficeId = 0;
        public uint DOOfficeId = 0;

        /// <summary>
        /// The pickup office wins: PUOfficeId 5 and DOOfficeId 7 return office 5. Null only when
        /// both ids are zero.
        /// </summary>
        public Office Office
        {
            get
            {
                if (PUOfficeId != 0) return global::Office.Get(PUOfficeId);
                else if (DOOfficeId != 0) return global::Office.Get(DOOfficeId);
                return null;
            }
        }

        /// <summary>
        /// Returns the end that is not an office; when both ends are offices the result is null.
        /// </summary>
        public IAddress ClientAddress
        {
            get
            {
                if (PUOfficeId == 0) return PUAddress;
                else if (DOOfficeId == 0) return DOAddress;
                return null;
            }
        }

        public IAddress PUAddress
        {
            get { return addr1_; }
        }

        public IAddress DOAddress
        {
            get { return addr2_; }
        }

        public DBItem<Trip>.List_t Trips
        {
            get { return trips_; }
        }


        /// <summary>
        /// addr1 is the pickup end and addr2 the drop-off end, matching PUAddress and DOAddress.
        /// </summary>
        public TripsGroup(IAddress addr1, IAddress addr2)
        {
            addr1_ = addr1;
            addr2_ = addr2;
        }


        public class Storage
        {
            /// <summary>
            /// Reverse index from each accepted trip to its group; Trips, Find and FindTrip read
            /// only this map.
            /// </summary>
            private Dictionary<Trip, TripsGroup> homes_ = new Dictionary<Trip, TripsGroup>();
            public Dictionary<string, TripsGroup> Points = new Dictionary<string, TripsGroup>();

            private Dictionary<Trip, TripsGroup> unpaidhomes_ = new Dictionary<Trip, TripsGroup>();
            public Dictionary<string, TripsGroup> UnpaidPoints = new Dictionary<string, TripsGroup>();

            public Trip[] Trips
            {
                get
                {
                    return homes_.Keys.ToArray();
                }
            }

            /// <summary>
            /// Linear scan over all indexed trips; returns the group of the first trip whose Id
            /// matches, or null.
            /// </summary>
            public TripsGroup FindTrip(uint id)
            {
                foreach (Trip t in homes_.Keys)
                    if (t.Id == id) return homes_[t];
                return null;
            }

            public TripsGroup Find(Trip t)
            {
                if (t == null) return null;
                return homes_.ContainsKey(t) ? homes_[t] : null;
            }

            /// <summary>
            /// Returns Trip.LoadList's result; the maps are cleared first, so a failed load leaves
            /// them empty. RouteType '*' keeps every route, '-' drops client-home/ADH-office pairs
            /// and skips the suffix test, and any other character keeps only TripIds ending in "-"
            /// plus that character ('A' needs "…-A"). Null centers disables the office filter.
            /// </summary>
            public bool Load(IDbConnection conn, DateTime dt, char RouteType, uint[] centers, string shifts)
            {
                DBItem<Trip>.List_t trlist = new DBItem<Trip>.List_t();

                // Clearing first makes a reload replace the groups rather than add to them.
                Points.Clear();
                homes_.Clear();

                bool res = Trip.LoadList(conn, dt, trlist);
                if (res)
                {
                    DBItem<Trip>.List_t adhlist = new DBItem<Trip>.List_t();
                    ADHTrip.AddADH(trlist, dt, dt, adhlist);

                    // Index 0 holds the loaded trips and index 1 the ADH trips derived from them.
                    Trip[][] all = new Trip[][] { trlist.ToArray(), adhlist.ToArray() };

                    for (int k = 0; k <= 1; k++)
                    {
                        if (k == 1) continue;
                        foreach (Trip t in all[k])
                        {
                            if (t.Cancel != 0) continue;
                            if (t.ADH != null)
                            {
                                if (t.ADH.Visit.Status == ADHVisit.Statuses.Cancelled) continue;
                                // A trip with ADH data passes only if shifts contains its visit's
                                // shift.
                                if(! shifts.Contains(t.ADH.Visit.Shift)) continue;
                            }
                            // Every kept trip has at least one office end, so each group has a
                            // nonzero office id.
                            if (t.DOOfficeId == 0 && t.PUOfficeId == 0) continue;

                            // && binds tighter than ||, so this reads: RouteType '-' and either
                            // (drop-off at client home and pickup office is ADH) or (pickup at
                            // client home and drop-off office is ADH).
                            if (RouteType == '-' && (t.DOClientHome && global::Office.IsADH(t.PUOfficeId) || t.PUClientHome && global::Office.IsADH(t.DOOfficeId)))
                                continue;

                            // One end in centers is enough to keep the trip.
                            if (centers != null && !centers.Contains(t.DOOfficeId) && !centers.Contains(t.PUOfficeId))
                                continue;

                            if (k == 0 && RouteType != '*')
                            {
                                if (RouteType != '-')
                                { 
                                    if (!t.TripId.EndsWith("-" + RouteType)) continue;
                                }
                            }

                            if (t.ClientId == 0) continue;

                            // An end with no office falls back to the client's address on dt, then
                            // to today's address if none exists on dt.
                            IAddress pu = t.PUOfficeId > 0 ? global::Office.Get(t.PUOfficeId) : null;
                            IAddress dou = t.DOOfficeId > 0 ? global::Office.Get(t.DOOfficeId) : null;
                            if (t.PUOfficeId == 0)
                            {
                                pu = global::ClientAddress.OnDate(dt, t.Client.DateItems);
                                if(pu == null) pu = global::ClientAddress.OnDate(DateTime.Now.Date, t.Client.DateItems);
                            }
                            if (t.DOOfficeId == 0)
                            {
                                dou = global::ClientAddress.OnDate(dt, t.Client.DateItems);
                                if (dou == null) dou = global::ClientAddress.OnDate(DateTime.Now.Date, t.Client.DateItems);
                            }
                            if (pu == null || dou == null) continue;

                            // Only clients enrolled on dt are kept.
                            ClientEnroll enroll = t.Client.EnrollOn(dt);
                            if (enroll == null) continue;

                            // Direction matters: trips from A to B and from B to A get different
                            // keys and groups.
                            string home = MapAddress.MapPosition.GetUID(pu.MapAddress);
                            home += "->";
                            home += MapAddress.MapPosition.GetUID(dou.MapAddress);

                            if (k == 0)
                            {
                                // Later trips with the same key join the existing group without
                                // changing its office ids.
                                if (!Points.ContainsKey(home))
                                {
                                    TripsGroup tg = new TripsGroup(pu, dou);
                                    tg.PUOfficeId = t.PUOfficeId;
                                    tg.DOOfficeId = t.DOOfficeId;
                                    Points[home] = tg;
                                }

                                Points[home].Trips.Add(t);
                                homes_[t] = Points[home];
                            }

                            else
                            {
                                if (!UnpaidPoints.ContainsKey(home))
                                {
                                    TripsGroup tg = new TripsGroup(pu, dou);
                                    tg.PUOfficeId = t.PUOfficeId;
                                    tg.DOOfficeId = t.DOOfficeId;
                                    UnpaidPoints[home] = tg;
                                }

                                UnpaidPoints[home].Trips.Add(t);
                                unpaidhomes_[t] = Points[home];
                            }
                        }
                    }
                }
                return res;
            }
        }


        /// <summary>
        /// Map marker for one group, placed at the group's client address.
        /// </summary>
        public class MapItem : Map.AddressMapItem
        {
            private TripsGroup point_ = null;
            private TripRouter router_ = null;

            public TripsGroup Home
            {
                get { return point_; }
            }

            /// <summary>
            /// The title is two spaces, then the street and city of the client address.
            /// </summary>
            public MapItem(TripsGroup p, TripRouter router) : base("  " + p.ClientAddress.StreetAddress + ", " + p.ClientAddress.City, p.ClientAddress.MapAddress)
            {
                point_ = p;
                CombineKey = "clienthome";
                router_ = router;
            }

            /// <summary>
            /// Title followed by one line per trip: the leg id padded to ten columns, or "***" when
            /// empty, then the client name. For example, LegId "L12" gets seven trailing spaces.
            /// </summary>
            public override string Text
            {
                get
                {
                    string items = this.Title + ":";
                    foreach (Trip t in point_.Trips)
                        items += "\n    " + (t.LegId.Length > 0 ? t.LegId + new string(' ', 10 - t.LegId.Length) : "***       ") + t.ClientName;
                    return items;
                }
            }

            // One font serves every marker: a new one on each draw was never disposed.
            private static System.Drawing.Font font = new System.Drawing.Font("Arial", 8);

            /// <summary>
            /// Sizes scale with the map's item scale; the fill is grey when HideDistributed holds,
            /// otherwise the office colour.
            /// </summary>
            DrawCircle style(float scale)
            {
                return new DrawCircle(10 * scale,
                        HideDistributed ? System.Drawing.Color.Gray : OfficeMapPoint.OfficeColor(point_.Office),
                        8 * scale, scale,
                        System.Drawing.Color.White,
                        font,
                        System.Drawing.Color.White
                    );
            }

            /// <summary>
            /// Selected look: pink fill unless greyed, with office-coloured accents and a border.
            /// </summary>
            DrawCircle styleSelected(float scale)
            {
                return new DrawCircle(10 * scale,
                        HideDistributed ? System.Drawing.Color.Gray : System.Drawing.Color.Pink,
                        8 * scale, scale,
                        OfficeMapPoint.OfficeColor(point_.Office),
                        font,
                        OfficeMapPoint.OfficeColor(point_.Office)
                    ).AddBorder(10, OfficeMapPoint.OfficeColor(point_.Office), 1);
            }

            /// <summary>
            /// Hidden when the group has no trips with a leg id and layer group -1 is not visible.
            /// The position is reported through DrawedAt, and no hit path is returned.
            /// </summary>
            public override System.Drawing.Drawing2D.GraphicsPath Draw(System.Drawing.Graphics gr, Map map)
            {
                if (RealTripsCount == 0 && !Layer.Groups[-1].Visible) return null;

                System.Drawing.PointF ptx = map.MapToPicture(Position);
                DrawCircle dc = map.IsSelected(this) ? styleSelected(map.ItemScale) : style(map.ItemScale);
                dc.Draw(gr, ptx, RealTripsCount.ToString());
                map.DrawedAt(this, new System.Drawing.PointF[] { ptx });
                return null;
            }

            /// <summary>
            /// For example, with two routed trips and one trip without a leg id, UndistributedCount
            /// is 0, so the marker greys out if the router's GrayDistributedTrips is on.
            /// </summary>
            public bool HideDistributed 
            {
                get { return UndistributedCount == 0 && router_.GrayDistributedTrips; }
            }

            /// <summary>
            /// Counts trips that have a leg id but no positive RouteId.
            /// </summary>
            private int UndistributedCount
            {
                get
                {
                    int count = 0;
                    foreach (Trip t in point_.Trips)
                    {
                        if (t.RouteId > 0 || t.LegId.Length == 0) continue;
                        count ++;
                    }
                    return count;
                }
            }

            /// <summary>
            /// Trips with an empty LegId are not counted and do not appear in the marker's number.
            /// </summary>
            private int RealTripsCount
            {
                get 
                {
                    int count = 0;
                    foreach (Trip t in point_.Trips)
                    {
                        if (t.LegId.Length == 0) continue;
                        count ++;
                    }
                    return count;
                }
            }

            /// <summary>
            /// Places one circle per item, 25 scaled units from the centroid of the items' screen
            /// positions, each joined to it by a line. The step is 2π/max(n,3), and start centres
            /// the fan on straight up (−π/2, since screen y grows downward). With n=2 the step is
            /// 120°, so the circles sit at −150° and −30°.
            /// </summary>
            public override void DrawCombined(System.Drawing.Graphics gr, Map map, Map.Square sq, Map.AddressMapItem[] items, bool selected)
            {
                if (RealTripsCount == 0 && !layer_.Groups[-1].Visible) return;

                double angle = (2.0 * Math.PI) / (items.Length > 3 ? items.Length : 3);

                double start = -angle * (items.Length - 1) / 2 - Math.PI / 2;

                System.Drawing.PointF center = new System.Drawing.PointF(0, 0);
                for (int i = 0; i < items.Length; i++)
                {
                    System.Drawing.PointF ptx = map.MapToPicture(items[i].Position);
                    center.X += ptx.X; center.Y += ptx.Y;
                }
                center.X = center.X / items.Length;
                center.Y = center.Y / items.Length;
                for (int i = 0; i < items.Length; i++)
                {
                    // Every item passed in is expected to be a TripsGroup.MapItem.
                    TripsGroup.MapItem item = items[i] as TripsGroup.MapItem;
                    DrawCircle dc = selected ? item.styleSelected(map.ItemScale) : item.style(map.ItemScale);
                    double x = center.X + 25 * map.ItemScale * Math.Cos(start + i * angle);
                    double y = center.Y + 25 * map.ItemScale * Math.Sin(start + i * angle);
                    dc.Draw(gr, new System.Drawing.PointF((float)x, (float)y), item.RealTripsCount.ToString());
                    // The spoke uses the circle's fill colour and its scaled border width; the pen
                    // is disposed after each line.
                    using (var pen = new System.Drawing.Pen(dc.fillColor, dc.border.Width * map.ItemScale))
                        gr.DrawLine(pen, center, new System.Drawing.PointF((float)x, (float)y));
                }
            }

            /// <summary>
            /// The title uses the office chosen by the Office property, pickup first.
            /// </summary>
            public override string GroupTitle 
            {
                get { return "Homes of " + point_.Office.Name; }
            }
        }
    }
}
