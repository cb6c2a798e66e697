/*
 * Draws a pressed status bar button: without visual styles it uses ButtonRenderer's pressed push
 * button, and it reports TS_CHECKED as its themed state.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Grid.Theme.System
{
    [Serializable]
    public class StatusBarButtonGlyphPressed : StatusBarButtonGlyphBase
    {
        protected override void RenderNonThemed(Graphics g, Rectangle bounds)
        {
            ButtonRenderer.DrawButton(g, bounds, PushButtonState.Pressed);
        }

        protected override UxThemeState ThemeState { get { return UxThemeState.TS_CHECKED; } }
    }
}
