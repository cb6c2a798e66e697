/*
 * Supplies the unchecked, normal look of a check box glyph. ThemeState reports
 * CBS_UNCHECKEDNORMAL, and RenderNonThemed draws the box through the WinForms CheckBoxRenderer.
 */
using System;

using System.Drawing;
using System.Windows.Forms.VisualStyles;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System {

    [Serializable]
    public class CheckBoxGlyphUncheckedNormal : CheckBoxGlyphBase {

        protected override void RenderNonThemed(Graphics g, Rectangle bounds) {
            // CheckBoxRenderer draws at its own glyph size from a single point, so only
            // bounds.Location is used and the width and height of bounds are ignored.
            CheckBoxRenderer.DrawCheckBox(
                g,
                bounds.Location,
                global::System.Windows.Forms.VisualStyles.CheckBoxState.UncheckedNormal
            );
        }

        protected override UxThemeState ThemeState {
            get {
                return UxThemeState.CBS_UNCHECKEDNORMAL;
            }
        }
    }
}
