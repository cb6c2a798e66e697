/*
 * Normal state of a vertical scroll bar's next (down) arrow button. ThemeState reports
 * ABS_DOWNNORMAL for themed drawing, and ButtonState reports the classic Normal state.
 */
using System;

using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System {
    using ButtonState = global::System.Windows.Forms.ButtonState;

    [Serializable]
    public class VerticalScrollBarNormalNextButtonGlyph : VerticalScrollBarNextButtonBaseGlyph {

        protected override UxThemeState ThemeState {
            get {
                return UxThemeState.ABS_DOWNNORMAL;
            }
        }

        protected override ButtonState ButtonState {
            get {
                return ButtonState.Normal;
            }
        }
    }
}
