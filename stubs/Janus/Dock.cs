// Stand-in for the Janus Windows controls: Janus.Windows.UI.Dock, panels that the panel manager docks
// in its form (here the main panel fills it and the button panel sits at the bottom).
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using Janus.Windows.Common;

namespace Janus.Windows.UI
{
    public enum InheritableBoolean { Default, True, False }
}

namespace Janus.Windows.UI.Dock
{
    public enum PanelDockStyle { Left, Right, Top, Bottom, Fill }
    public enum PanelGroupStyle { Tab, HorizontalTiles, VerticalTiles }
    public enum PanelInnerAreaStyle { Default, UseFormStyle, Window }

    public class UIPanelInnerContainer : Panel { }

    public class UIPanel : Panel, ISupportInitialize
    {
        UIPanelInnerContainer inner;
        public Guid Id { get; set; }
        public InheritableBoolean AllowResize { get; set; }
        public InheritableBoolean AutoHideButtonVisible { get; set; }
        public InheritableBoolean CaptionVisible { get; set; }
        public InheritableBoolean CloseButtonVisible { get; set; }
        public PanelInnerAreaStyle InnerAreaStyle { get; set; }

        public UIPanelInnerContainer InnerContainer
        {
            get => inner;
            set { inner = value; inner.Dock = DockStyle.Fill; Controls.Add(inner); }
        }

        public void BeginInit() { }
        public void EndInit() { }
    }

    public class UIPanelManager : Component, ISupportInitialize
    {
        readonly List<(Guid id, PanelDockStyle dock, Size size)> docking = new List<(Guid, PanelDockStyle, Size)>();

        public UIPanelManager(IContainer container) { container.Add(this); }
        public List<UIPanel> Panels { get; } = new List<UIPanel>();
        public ContainerControl ContainerControl { get; set; }
        public bool AllowAutoHideAnimation { get; set; }
        public bool AllowPanelDrag { get; set; }
        public bool AllowPanelDrop { get; set; }
        public bool AllowPanelResize { get; set; }
        public int SplitterSize { get; set; }
        public VisualStyleManager VisualStyleManager { get; set; }

        public void BeginPanelInfo() => docking.Clear();
        /// <summary>
        /// The visible flag is dropped, so every docked panel stays shown, where Janus hides a
        /// panel whose flag is false.
        /// </summary>
        public void AddDockPanelInfo(Guid id, PanelDockStyle dock, Size size, bool visible) => docking.Add((id, dock, size));
        /// <summary>
        /// Floating panel information is ignored here, while Janus floats such panels at the given
        /// place.
        /// </summary>
        public void AddFloatingPanelInfo(Guid id, PanelGroupStyle group, bool visible, Point location, Size size, bool closed) { }
        public void AddFloatingPanelInfo(Guid id, Point location, Size size, bool closed) { }

        /// <summary>Docks each panel as its dock information says.</summary>
        public void EndPanelInfo()
        {
            foreach (var info in docking)
            {
                var panel = Panels.Find(p => p.Id == info.id);
                if (panel == null) continue;
                panel.Size = info.size;
                panel.Dock = (DockStyle)Enum.Parse(typeof(DockStyle), info.dock.ToString());
            }
        }

        public void BeginInit() { }
        public void EndInit() { }
    }
}
