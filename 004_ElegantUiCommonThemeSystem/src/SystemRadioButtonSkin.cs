using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System {
    [Serializable]
    public class SystemRadioButtonSkin : RadioButtonSkin {
        /// <summary>
        /// Reports the system radio glyph size, measured at each read through a hidden window's
        /// Graphics and scaled back to unscaled units on high-DPI XP-or-later systems.
        /// </summary>
        public override Size CheckSize {
            get {
                Size size;
                using (Graphics g = Control.InvisibleDummyWindow.CreateGraphics()) {
                    size = RadioButtonRenderer.GetGlyphSize(g, RadioButtonState.UncheckedNormal);
                    // Only scale factors above 1 take effect. For example, a 20-pixel glyph at a
                    // factor of 1.5 gives Math.Round(13.33), which is 13.
                    if (Control.ScaleFactor.Width > 1f && SystemInfo.IsWindowsXPOrHigher) {
                        size.Width = (int)Math.Round((size.Width) / Control.ScaleFactor.Width);
                        size.Height = (int)Math.Round((size.Height) / Control.ScaleFactor.Height);
                    }
                }
                return size;
            }
            set { /* nop */ }
        }
    }
}
