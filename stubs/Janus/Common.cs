// Stand-in for the Janus Windows controls: Janus.Windows.Common, the visual style settings that the
// designer sets. They are only looks, so they are kept as plain values.
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;

namespace Janus.Windows.Common
{
    public enum VisualStyle { Standard, Office2003, Office2007 }

    public class JanusColorScheme
    {
        public string Name { get; set; }
        public Color HighlightTextColor { get; set; }
        public Color Office2007CustomColor { get; set; }
        public VisualStyle VisualStyle { get; set; }
    }

    public class VisualStyleManager : Component
    {
        public VisualStyleManager(IContainer container) { container.Add(this); }
        public List<JanusColorScheme> ColorSchemes { get; } = new List<JanusColorScheme>();
        public string DefaultColorScheme { get; set; }
    }
}
