/*
 * Normal previous-side track of a vertical scroll bar: Normal theme state plus a non-themed fill.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class VerticalScrollBarPreviousNormalTrackGlyph : VerticalScrollBarPreviousTrackBaseGlyph
    {
        protected override UxThemeState ThemeState { get { return UxThemeState.Normal; } }

        protected override void RenderNonThemed(Graphics g, Rectangle bounds)
        {
            Color fromColor = SystemColors.ControlLight;
            Color toColor = SystemColors.ControlLightLight;
            // The GraphicsUtilities.GetBlendedBrush brush is created per call and disposed after
            // the fill.
            using (Brush brush = GraphicsUtilities.GetBlendedBrush(fromColor, toColor))
            {
                g.FillRectangle(brush, bounds);
            }
        }
    }
}
