/*
 * Hovered previous-side track of a vertical scroll bar: the Hovered theme state for the base class
 * and a fallback fill built from two system colours.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class VerticalScrollBarPreviousHoveredTrackGlyph : VerticalScrollBarPreviousTrackBaseGlyph
    {
        protected override UxThemeState ThemeState { get { return UxThemeState.Hovered; } }

        protected override void RenderNonThemed(Graphics g, Rectangle bounds)
        {
            Color fromColor = SystemColors.ControlLight;
            Color toColor = SystemColors.ControlLightLight;
            // The brush is disposed after the fill; the colours match the normal-state track.
            using (Brush brush = GraphicsUtilities.GetBlendedBrush(fromColor, toColor))
            {
                g.FillRectangle(brush, bounds);
            }
        }
    }
}
