/*
 * Normal state of a vertical scroll bar's next track. ThemeState reports SCRBS_NORMAL, and
 * RenderNonThemed fills bounds with a blended brush from ControlLight to ControlLightLight.
 */
using System;

using System.Drawing;

namespace Elegant.Ui.Common.Theme.System {

    [Serializable]
    public class VerticalScrollBarNextNormalTrackGlyph : VerticalScrollBarNextTrackBaseGlyph {

        protected override UxThemeState ThemeState {
            get {
                return UxThemeState.SCRBS_NORMAL;
            }
        }

        protected override void RenderNonThemed(Graphics g, Rectangle bounds) {
            Color fromColor = SystemColors.ControlLight;
            Color toColor = SystemColors.ControlLightLight;
            // The brush is disposed when the using block ends, right after the fill.
            using (Brush brush = GraphicsUtilities.GetBlendedBrush(fromColor, toColor)) {
                g.FillRectangle(
                    brush,
                    bounds
                );
            }
        }
    }
}
