/*
 * Supplies the unchecked, pressed look of a check box glyph. ThemeState reports
 * CBS_UNCHECKEDPRESSED, and RenderNonThemed draws the box through the WinForms CheckBoxRenderer.
 */
using System;

using System.Drawing;
using System.Windows.Forms.VisualStyles;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System {

    [Serializable]
    public class CheckBoxGlyphUncheckedPressed : CheckBoxGlyphBase {

        protected override void RenderNonThemed(Graphics g, Rectangle bounds) {
            // Only the top-left point of bounds is passed, so the renderer uses its own glyph size
            // and a larger bounds does not stretch the box.
            CheckBoxRenderer.DrawCheckBox(
                g,
                bounds.Location,
                global::System.Windows.Forms.VisualStyles.CheckBoxState.UncheckedPressed
            );
        }

        protected override UxThemeState ThemeState {
            get {
                return UxThemeState.CBS_UNCHECKEDPRESSED;
            }
        }
    }
}
