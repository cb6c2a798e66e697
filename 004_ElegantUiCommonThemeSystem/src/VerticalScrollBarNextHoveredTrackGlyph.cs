/*
 * Paints the hovered lower track of a vertical scroll bar; it supplies a theme state and an
 * unthemed fallback to the shared track glyph base.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

using Elegant.Ui.Externals.WindowsUxTheme;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class VerticalScrollBarNextHoveredTrackGlyph : VerticalScrollBarNextTrackBaseGlyph
    {
        protected override UxThemeState ThemeState
        {
            get
            {
                return UxThemeState.VerticalScrollBarNextHoveredTrackGlyphHover;
            }
        }

        protected override void RenderNonThemed(Graphics g, Rectangle bounds)
        {
            Color startColor = SystemColors.ControlLight;
            Color endColor = SystemColors.ControlLightLight;

            // The blended brush is created per call from ControlLight and ControlLightLight and
            // disposed once the fill is done.
            using (Brush brush = GraphicsUtilities.GetBlendedBrush(startColor, endColor))
            {
                g.FillRectangle(brush, bounds);
            }
        }
    }
}
