using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System {
    /// <summary>
    /// Fills with the control color. The rightmost column is then taken from a 1-pixel-wide tab
    /// page drawing.
    /// </summary>
    [Serializable]
    public class TabLineLeftGlyph : Glyph {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {
            g.FillRectangle(SystemBrushes.Control, bounds);
            Rectangle innerBounds = new Rectangle(0, 0, 1, bounds.Height);
            using (Bitmap b = new Bitmap(innerBounds.Width, innerBounds.Height)) {
                using (Graphics bg = Graphics.FromImage(b)) {
                    TabPageGlyphBase.DrawTabPage(control, bg, innerBounds);
                }
                Rectangle innerBounds2 = new Rectangle(bounds.Right - 1, bounds.Top, 1, bounds.Height);
                if (control.RightToLeft == RightToLeft.Yes) {
                    g.TranslateTransform(Control.RtlCorrectionOffset, 0);
                }
                g.DrawImageUnscaledAndClipped(b, innerBounds2);
                if (control.RightToLeft == RightToLeft.Yes) {
                    g.TranslateTransform(-Control.RtlCorrectionOffset, 0);
                }
            }
        }
    }
}
