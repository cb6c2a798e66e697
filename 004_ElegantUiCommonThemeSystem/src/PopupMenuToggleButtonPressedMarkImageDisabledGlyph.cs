/*
 * Disabled variant of the popup menu check mark. ThemeState reports MC_CHECKMARKDISABLED, and the
 * non-themed path draws the CheckmarkDisabled resource unscaled at the top-left of bounds.
 */
using System;

using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System {

    [Serializable]
    public class PopupMenuToggleButtonPressedMarkImageDisabledGlyph : PopupMenuToggleButtonPressedMarkImageGlyphBase {

        protected override void RenderNonThemed(Graphics g, Rectangle bounds, global::System.Windows.Forms.Control control) {
            g.DrawImage(Properties.Resources.CheckmarkDisabled, bounds.Location);
        }

        protected override UxThemeState ThemeState {
            get {
                return UxThemeState.MC_CHECKMARKDISABLED;
            }
        }
    }
}
