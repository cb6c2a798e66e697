/*
 * Paints a status bar's controls area the same way whether or not a theme is active. It fills with
 * the Control color, then draws a sunken 3D border over the edge of the fill.
 */
using System;

using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System {

    [Serializable]
    public class StatusBarControlsAreaGlyph : Glyph {

        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {
            g.FillRectangle(
                SystemBrushes.Control,
                bounds
            );
            ControlPaint.DrawBorder3D(
                g,
                bounds,
                Border3DStyle.Sunken
            );
        }
    }
}
