/*
 * Pressed track of a vertical scroll bar. It uses the SCRBS_PRESSED theme state and fills the
 * bounds with a brush blended from black and ControlDarkDark when no theme exists.
 */
using System;
using System.Drawing;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System {
    [Serializable]
    public class VerticalScrollBarNextPressedTrackGlyph : VerticalScrollBarNextTrackBaseGlyph {
        protected override UxThemeState ThemeState {
            get { return UxThemeState.SCRBS_PRESSED; }
        }

        protected override void RenderNonThemed(Graphics g, Rectangle bounds) {
            Color fromColor = Color.Black;
            Color toColor = SystemColors.ControlDarkDark;
            // The blended brush is created on each call and disposed after the fill.
            using (Brush brush = GraphicsUtilities.GetBlendedBrush(fromColor, toColor)) {
                g.FillRectangle(brush, bounds);
            }
        }
    }
}
