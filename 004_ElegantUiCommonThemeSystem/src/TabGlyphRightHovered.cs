/*
 * Right-placed tab in the hovered look, using the TIS_HOT theme state.
 */
using System;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System {
    [Serializable]
    public class TabGlyphRightHovered : TabGlyphRightBase {
        protected override UxThemeState ThemeState {
            get { return UxThemeState.TIS_HOT; }
        }
    }
}
