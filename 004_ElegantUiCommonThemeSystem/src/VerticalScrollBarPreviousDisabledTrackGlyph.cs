/*
 * Disabled track of a vertical scroll bar. It uses the SCRBS_DISABLED theme state and fills the
 * bounds with a brush blended from ControlLight and ControlLightLight when no theme exists.
 */
using System;
using System.Drawing;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System {
    [Serializable]
    public class VerticalScrollBarPreviousDisabledTrackGlyph : VerticalScrollBarPreviousTrackBaseGlyph {
        protected override UxThemeState ThemeState {
            get { return UxThemeState.SCRBS_DISABLED; }
        }

        protected override void RenderNonThemed(Graphics g, Rectangle bounds) {
            Color fromColor = SystemColors.ControlLight;
            Color toColor = SystemColors.ControlLightLight;
            // The blended brush is created on each call and disposed after the fill.
            using (Brush brush = GraphicsUtilities.GetBlendedBrush(fromColor, toColor)) {
                g.FillRectangle(brush, bounds);
            }
        }
    }
}
