/*
 * Turns drivers, clients and offices into markers on a MapLib map, and a Map subclass that fills a
 * driver layer and an office layer when it is built. Each marker's Draw converts its map position
 * to picture coordinates and passes it to DrawMoved. DrawMoved picks the normal or selected circle
 * style, draws a short label and reports the point back to the map through DrawedAt. When the map
 * hands a marker a square holding several items, DrawCombined draws one circle at the square's
 * center, labelled with the item count. OfficeColor is shared by office and client markers, so a
 * client takes its office's color.
 */
using System;
using System.Drawing;
using MapLib;
using Database;
using DayCare;
using Billing;

namespace Transport
{
    public class DriverMapPoint : MapLib.Map.AddressMapItem
    {
        /// <summary>
        /// Takes the first letter of each part of FullName, splitting on commas, spaces and
        /// hyphens, and stops after two letters. For example, "Smith, John Paul" gives "SJ". A name
        /// with no parts gives an empty label.
        /// </summary>
        private string Initials
        {
            get
            {
                string[] items = driver_.FullName.Split(new string[] { ",", " ", "-" }, StringSplitOptions.RemoveEmptyEntries);
                string res = "";
                foreach (string s in items)
                {
                    res += s.Substring(0, 1);
                    if (res.Length == 2)
                        break;
                }
                return res;
            }
        }

        /// <summary>
        /// Both styles are static, so every driver marker shares them. The selected one swaps the
        /// fill to pink and thickens the border.
        /// </summary>
        private static DrawCircle style = new DrawCircle(15, Color.Yellow, 14, 1, Color.Red, new Font("Arial", 8), Color.Red);
        private static DrawCircle styleSelected = new DrawCircle(15, Color.Pink, 13, 3, Color.Red, new Font("Arial", 8), Color.Red);
        private Driver driver_ = null;

        public DriverMapPoint(Driver driver)
            : base(driver.FullName, driver.Address.MapAddress)
        {
            driver_ = driver;
            // Every driver gets the same key, so drivers can be grouped only with other drivers.
            CombineKey = "driver";
        }

        public System.Drawing.Drawing2D.GraphicsPath DrawMoved(Graphics gr, MapLib.Map map,PointF p)
        {
            DrawCircle s = style;
            if (map.IsSelected(this))
                s = styleSelected;
            s.Draw(gr, p, Initials );
            // The map learns where this marker landed only through this call. The returned path is
            // always null.
            map.DrawedAt(this, p);
            return null;
        }

        public override System.Drawing.Drawing2D.GraphicsPath Draw(Graphics gr, MapLib.Map map)
        {
            PointF p = map.MapToPicture(Position);
            return DrawMoved(gr, map, p);
        }
        public override void DrawCombined(Graphics gr, MapLib.Map map, MapLib.Map.Square sq, MapLib.Map.AddressMapItem[] items, bool selected)
        {
            DrawCircle s = style;
            if (selected)
                s = styleSelected;
            // A group shows how many drivers it holds instead of initials.
            s.Draw(gr, sq.Center, items.Length.ToString());
            map.DrawedAt(items, sq.Center);
        }
        public override string GroupTitle
        {
            get { return "Drivers"; }
        }

        }

    public class ClientMapPoint : MapLib.Map.AddressMapItem
    {
        private Office office_ = null;
        private Client client_ = null;

        public ClientMapPoint(Client client, Office office)
            : base(client.FullName + " - " + client.CurrentAddress.StreetAddress + ", " + client.CurrentAddress.City,
                   client.CurrentAddress.MapAddress)
        {
            client_ = client;
            office_ = office;
            // The key includes the office Id, so clients of different offices get different keys.
            // For example, Id 3 gives "client_3".
            CombineKey = "client_" + office.Id.ToString();
        }

        // One font serves every client marker: a new one on each draw was never disposed.
        private static Font font = new Font("Arial", 8);

        /// <summary>
        /// A new style is built on each access from the office's current color. Only the font is
        /// shared.
        /// </summary>
        DrawCircle style
        {
            get { return new DrawCircle(10, OfficeMapPoint.OfficeColor(office_), 6, 1, Color.White, font, Color.White); }
        }
        DrawCircle styleSelected
        {
            // The selected style uses a pink fill with the office color for the border, the text
            // and an extra outer ring.
            get { return new DrawCircle(10, Color.Pink, 6, 1, OfficeMapPoint.OfficeColor(office_), font, OfficeMapPoint.OfficeColor(office_)).
                     AddBorder(10, OfficeMapPoint.OfficeColor(office_), 1); }
        }

        public System.Drawing.Drawing2D.GraphicsPath DrawMoved(Graphics gr, MapLib.Map map,PointF p)
        {
            DrawCircle s = style;
            if (map.IsSelected(this))
                s = styleSelected;
            // A single client is labelled "1", which matches the count label a group of clients
            // gets.
            s.Draw(gr, p, "1");
            map.DrawedAt(this, p);
            return null;
        }


        public override System.Drawing.Drawing2D.GraphicsPath Draw(Graphics gr, MapLib.Map map)
        {
            PointF p = map.MapToPicture(Position);
            return DrawMoved(gr, map, p);
        }

        public override void DrawCombined(Graphics gr, MapLib.Map map, MapLib.Map.Square sq, MapLib.Map.AddressMapItem[] items, bool selected)
        {
            DrawCircle s = style;
            if (selected)
                s = styleSelected;
            s.Draw(gr, sq.Center, items.Length.ToString());
            map.DrawedAt(items, sq.Center);
        }
        public override string GroupTitle
        {
            get { return "Clients of " + office_.Name; }
        }

    }

    public class OfficeMapPoint : MapLib.Map.AddressMapItem
    {
        /// <summary>
        /// Any Id that matches none of the four cases gives Transparent.
        /// </summary>
        public static Color OfficeColor(Office of)
        {
            Color clr = Color.Transparent;
            switch ((Office.IDs)of.Id)
            {
                case Office.IDs.TELBELIA: clr = Color.Red; break;
                case Office.IDs.Nepali: clr = Color.Blue; break;
                case Office.IDs.AHope: clr = Color.Green; break;
                case Office.IDs.Chinese: clr = Color.Magenta; break;
            }
            return clr;
        }

        private Office office_ = null;
        private string txt_ = "";
        private DrawCircle cStyle = null;
        private DrawCircle cStyleSelected = null;

        public OfficeMapPoint(Office office)
            : base(office.Name, office.MapAddress)
        {
            office_ = office;
            Color clr = OfficeColor(office_);
            // For an Id outside these cases, txt_ stays empty and the marker draws no letters.
            switch ((Office.IDs)office_.Id)
            {
                case Office.IDs.TELBELIA: txt_ = "K"; break;
                case Office.IDs.Nepali: txt_ = "C"; break;
                case Office.IDs.AHope: txt_ = "A"; break;
                case Office.IDs.Chinese: txt_ = "Ch"; break;
            }
            // The normal style has zero border sizes and white text on the office color. The
            // selected style draws its text in the office color instead.
            cStyle = new DrawCircle(15, clr, 0, 0, Color.Transparent, new Font("Arial", 10), Color.White);
            cStyleSelected = new DrawCircle(15, Color.Pink, 15, 1, Color.Red, new Font("Arial", 10), clr);
        }

        public override string GroupTitle
        {
            get { return "Offices"; }
        }

        public System.Drawing.Drawing2D.GraphicsPath DrawMoved(Graphics gr, MapLib.Map map,PointF p)
        {
            // Unlike client markers, the two styles are built once in the constructor and reused
            // on every draw.
            if (map.IsSelected(this))
                cStyleSelected.Draw(gr, p, txt_);
            else
                cStyle.Draw(gr, p, txt_);
            map.DrawedAt(this, p);
            return null;
        }


        public override System.Drawing.Drawing2D.GraphicsPath Draw(Graphics gr, MapLib.Map map)
        {
            PointF p = map.MapToPicture(Position);
            return DrawMoved(gr, map, p);
        }

    }

    public class Map : MapLib.Map
    {
        public Layer Drivers = null;
        public Layer Offices = null;

        public Map()
        {
            Drivers = AddLayer("drivers", new Layer("Drivers"), true);
            Offices = AddLayer("offices", new Layer("Offices"), true);

            // One office marker is added for each value of Office.IDs, looked up through
            // Office.Get.
            foreach (Office.IDs oid in Enum.GetValues(typeof(Office.IDs)))
                Offices.Add(new OfficeMapPoint(Office.Get((uint)oid)));

            foreach (Driver d in Driver.AllDrivers())
            {
                // Entries from AllDrivers whose IsDriver is false get no marker. No client layer
                // is created here.
                if (!d.IsDriver)
                    continue;
                Drivers.Add(new DriverMapPoint(d));
            }
        }
    }
}
