// Stand-in for the Janus Windows controls: Janus.Windows.EditControls, a button and a group box.
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using Janus.Windows.Common;

namespace Janus.Windows.EditControls
{
    public enum ImageHorizontalAlignment { Near, Center, Far }
    public enum TextAlignment { Near, Center, Far }

    public class UIButton : Button
    {
        public UIButton() { TextImageRelation = TextImageRelation.ImageAboveText; }
        /// <summary>
        /// Only stored here; Janus's UIButton uses these in drawing its image.
        /// </summary>
        public Size ImageSize { get; set; }
        public ImageHorizontalAlignment ImageHorizontalAlignment { get; set; }
        public TextAlignment TextVerticalAlignment { get; set; }
        public VisualStyleManager VisualStyleManager { get; set; }
    }

    public class UIGroupBox : GroupBox, ISupportInitialize
    {
        public VisualStyleManager VisualStyleManager { get; set; }
        public void BeginInit() { }
        public void EndInit() { }
    }
}
