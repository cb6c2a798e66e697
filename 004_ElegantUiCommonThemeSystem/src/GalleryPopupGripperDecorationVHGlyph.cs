/*
 * Draws a fixed resource bitmap with its top-left corner at the bounds location, without fitting
 * it to the bounds size.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using Elegant.Ui.Properties;

namespace Elegant.Ui.Common.Theme.System {
    [Serializable]
    public class GalleryPopupGripperDecorationVHGlyph : Glyph {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {
            g.DrawImage(Resources.GalleryPopupGripperDecorationVH, bounds.Location);
        }
    }
}
