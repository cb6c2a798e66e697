/*
 * Checked, disabled radio button glyph. ThemeState reports RBS_CHECKEDDISABLED. The non-themed
 * path passes only bounds.Location to RadioButtonRenderer, so the renderer's own glyph size is
 * used whatever the size of bounds.
 */
using System;

using System.Drawing;
using System.Windows.Forms.VisualStyles;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System {

    [Serializable]
    public class RadioButtonGlyphCheckedDisabled : RadioButtonGlyphBase {

        protected override void RenderNonThemed(Graphics g, Rectangle bounds) {
            RadioButtonRenderer.DrawRadioButton(
                g,
                bounds.Location,
                RadioButtonState.CheckedDisabled
            );
        }

        protected override UxThemeState ThemeState {
            get {
                return UxThemeState.RBS_CHECKEDDISABLED;
            }
        }
    }
}
