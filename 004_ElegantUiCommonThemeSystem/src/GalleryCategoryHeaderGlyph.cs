/*
 * Paints a gallery category header as a Control-coloured band with dark lines along its top and
 * bottom edges.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class GalleryCategoryHeaderGlyph : Glyph
    {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
        {
            g.FillRectangle(SystemBrushes.Control, bounds);
            g.DrawLine(SystemPens.ControlDark, bounds.X, bounds.Y, bounds.Right, bounds.Y);
            // Bounds.Bottom is exclusive, so this line lies one pixel below the filled area.
            g.DrawLine(SystemPens.ControlDark, bounds.X, bounds.Bottom, bounds.Right, bounds.Bottom);
        }
    }
}
