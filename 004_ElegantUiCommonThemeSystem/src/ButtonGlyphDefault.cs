/*
 * Supplies the default push button's look to the shared button glyph base: a fixed visual-style
 * state for themed drawing, and a WinForms default push button as the fallback.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

using Elegant.Ui.Externals.WindowsUxTheme;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class ButtonGlyphDefault : ButtonGlyphBase
    {
        protected override void RenderNonThemed(Graphics g, Rectangle bounds)
        {
            ButtonRenderer.DrawButton(g, bounds, PushButtonState.Default);
        }

        protected override UxThemeState ThemeState
        {
            get
            {
                return UxThemeState.ButtonDefaultGlyph;
            }
        }
    }
}
