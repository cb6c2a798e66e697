/*
 * Gives the button glyph its normal look. ThemeState reports the visual-style state PBS_NORMAL,
 * and RenderNonThemed draws a classic raised button over the whole bounds through ControlPaint.
 */
using System;

using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System {

    [Serializable]
    public class ButtonGlyphNormal : ButtonGlyphBase {

        protected override void RenderNonThemed(Graphics g, Rectangle bounds) {
            ControlPaint.DrawButton(
                g,
                bounds,
                global::System.Windows.Forms.ButtonState.Normal
            );
        }

        protected override UxThemeState ThemeState {
            get {
                return UxThemeState.PBS_NORMAL;
            }
        }
    }
}
