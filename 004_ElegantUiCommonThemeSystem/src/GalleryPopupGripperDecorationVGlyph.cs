/*
 * Draws a fixed resource gripper image at the top-left of bounds at its own size, regardless of
 * the control, theme or bounds size.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

using Elegant.Ui.Externals.WindowsUxTheme;
using Elegant.Ui.Properties;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class GalleryPopupGripperDecorationVGlyph : Glyph
    {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
        {
            g.DrawImage(Resources.GalleryPopupGripperDecorationV, bounds.Location);
        }
    }
}
