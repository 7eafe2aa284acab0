// Stand-in for the Janus Windows controls: Janus.Windows.UI.Tab, a tab control whose change of page
// is announced by ChangingSelectedTab before it happens, and can be cancelled there.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Windows.Forms;
using Janus.Windows.Common;

namespace Janus.Windows.UI.Tab
{
    public enum TabStripAlignment { Top, Bottom, Left, Right }

    public class TabCancelEventArgs : CancelEventArgs
    {
        public TabCancelEventArgs(UITabPage page) { Page = page; }
        public UITabPage Page { get; }
    }

    public class UITabPage : Panel
    {
        internal Button Header { get; } = new Button { Height = 26, Width = 110 };
        public UITabPage() { Header.Click += (s, e) => { if (Parent is UITab tab) tab.SelectedIndex = Index; }; }
        public int Index => Parent is UITab tab ? tab.TabPages.IndexOf(this) : -1;
        public override string Text { get => base.Text; set { base.Text = value; Header.Text = value; } }
    }

    public class UITabPageCollection
    {
        readonly UITab owner;
        readonly List<UITabPage> pages = new List<UITabPage>();
        internal UITabPageCollection(UITab owner) { this.owner = owner; }
        public int Count => pages.Count;
        public UITabPage this[int index] => pages[index];
        public int IndexOf(UITabPage page) => pages.IndexOf(page);
        public void AddRange(UITabPage[] newPages) { foreach (var page in newPages) Add(page); }
        public void Add(UITabPage page)
        {
            pages.Add(page);
            page.Dock = DockStyle.Fill;
            page.Visible = pages.Count - 1 == owner.SelectedIndex;
            owner.Controls.Add(page);
            page.BringToFront();
            owner.AddHeader(page);
        }
    }

    public class UITab : Control, ISupportInitialize
    {
        readonly FlowLayoutPanel strip = new FlowLayoutPanel { Dock = DockStyle.Top, Height = 30, WrapContents = false };
        int selectedIndex;
        TabStripAlignment alignment;

        public UITab()
        {
            TabPages = new UITabPageCollection(this);
            Controls.Add(strip);
        }

        public UITabPageCollection TabPages { get; }
        public event EventHandler<TabCancelEventArgs> ChangingSelectedTab;
        /// <summary>
        /// Only stored; this stub starts the tabs at the strip's edge, where Janus's UITab moves
        /// the first tab in by this offset.
        /// </summary>
        public int FirstTabOffset { get; set; }
        public VisualStyleManager VisualStyleManager { get; set; }

        public TabStripAlignment TabStripAlignment
        {
            get => alignment;
            set
            {
                alignment = value;
                bool side = value == TabStripAlignment.Left || value == TabStripAlignment.Right;
                strip.FlowDirection = side ? FlowDirection.TopDown : FlowDirection.LeftToRight;
                strip.Dock = value == TabStripAlignment.Left ? DockStyle.Left : value == TabStripAlignment.Right ? DockStyle.Right : value == TabStripAlignment.Bottom ? DockStyle.Bottom : DockStyle.Top;
                strip.Width = 116;
            }
        }


        /// <summary>A new page is shown only when no handler of ChangingSelectedTab cancels the change.</summary>
        public int SelectedIndex
        {
            get => selectedIndex;
            set
            {
                if (value == selectedIndex || value < 0 || value >= TabPages.Count) return;
                var args = new TabCancelEventArgs(TabPages[value]);
                ChangingSelectedTab?.Invoke(this, args);
                if (args.Cancel) return;
                selectedIndex = value;
                for (int i = 0; i < TabPages.Count; i++) TabPages[i].Visible = i == value;
            }
        }

        internal void AddHeader(UITabPage page) => strip.Controls.Add(page.Header);
        public void BeginInit() { }
        public void EndInit() { }
    }
}
