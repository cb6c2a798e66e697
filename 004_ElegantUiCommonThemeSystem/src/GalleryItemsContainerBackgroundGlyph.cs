/*
 * Fills bounds with the window color and draws a dark line at bounds.Bottom, which is one row
 * below the filled area.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

using Elegant.Ui.Externals.WindowsUxTheme;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class GalleryItemsContainerBackgroundGlyph : Glyph
    {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
        {
            g.FillRectangle(SystemBrushes.Window, bounds);
            g.DrawLine(SystemPens.ControlDark, bounds.X, bounds.Bottom, bounds.Right, bounds.Bottom);
        }
    }
}
