/*
 * Draws status bar bottom borders with the inherited form frame bottom border drawing, unchanged.
 */
using System;

namespace Elegant.Ui.Common.Theme.System {
    [Serializable]
    public class StatusBarBottomBorderGlyph : FormFrameBottomBorderGlyph {
    }
}
