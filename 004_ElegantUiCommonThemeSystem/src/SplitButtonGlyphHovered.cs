/*
 * Hovered split button glyph. ThemeState reports the hot push-button state PBS_HOT, while
 * RenderNonThemed draws through ButtonRenderer in PushButtonState.Normal across the full bounds.
 */
using System;

using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System {
            [Serializable]
    public class SplitButtonGlyphHovered : SplitButtonGlyphBase {

        protected override void RenderNonThemed(Graphics g, Rectangle bounds) {
            ButtonRenderer.DrawButton(
                g,
                bounds,
                PushButtonState.Normal
            );
        }

        protected override UxThemeState ThemeState {
            get {
                return UxThemeState.PBS_HOT;
            }
        }
    }
}
