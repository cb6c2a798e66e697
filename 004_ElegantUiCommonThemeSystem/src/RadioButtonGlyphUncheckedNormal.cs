/*
 * Unchecked, normal-state radio button. It supplies RBS_UNCHECKEDNORMAL for themed drawing and
 * uses RadioButtonRenderer at the bounds location when no theme exists.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System {
    [Serializable]
    public class RadioButtonGlyphUncheckedNormal : RadioButtonGlyphBase {
        protected override void RenderNonThemed(Graphics g, Rectangle bounds) {
            // Only bounds.Location is used. The renderer picks the glyph size itself.
            RadioButtonRenderer.DrawRadioButton(g, bounds.Location, RadioButtonState.UncheckedNormal);
        }

        protected override UxThemeState ThemeState {
            get { return UxThemeState.RBS_UNCHECKEDNORMAL; }
        }
    }
}
