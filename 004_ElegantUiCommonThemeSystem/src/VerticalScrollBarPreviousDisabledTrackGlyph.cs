using System;
using System.Drawing;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System {
    /// <summary>
    /// Disabled lower track. Without styles it fills with a light blend.
    /// </summary>
    [Serializable]
    public class VerticalScrollBarPreviousDisabledTrackGlyph : VerticalScrollBarPreviousTrackBaseGlyph {
        protected override UxThemeState ThemeState {
            get { return UxThemeState.SCRBS_DISABLED; }
        }

        protected override void RenderNonThemed(Graphics g, Rectangle bounds) {
            Color c1 = SystemColors.ControlLight;
            Color c2 = SystemColors.ControlLightLight;
            using (Brush b = GraphicsUtilities.GetBlendedBrush(c1, c2)) {
                g.FillRectangle(b, bounds);
            }
        }
    }
}
