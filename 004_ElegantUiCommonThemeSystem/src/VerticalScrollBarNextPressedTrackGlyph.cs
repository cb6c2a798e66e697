using System;
using System.Drawing;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System {
    /// <summary>
    /// Pressed upper track. Without styles it fills with a blend of black and ControlDarkDark.
    /// </summary>
    [Serializable]
    public class VerticalScrollBarNextPressedTrackGlyph : VerticalScrollBarNextTrackBaseGlyph {
        protected override UxThemeState ThemeState {
            get { return UxThemeState.SCRBS_PRESSED; }
        }

        protected override void RenderNonThemed(Graphics g, Rectangle bounds) {
            Color c1 = Color.Black;
            Color c2 = SystemColors.ControlDarkDark;
            using (Brush b = GraphicsUtilities.GetBlendedBrush(c1, c2)) {
                g.FillRectangle(b, bounds);
            }
        }
    }
}
