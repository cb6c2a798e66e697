/*
 * Positions the title bar minimize button: it names the minimize caption button and its theme
 * part, and when visual styles are off shifts the button one pixel right before the base class
 * draws it.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

using Elegant.Ui.Externals.WindowsUxTheme;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class TitleBarMinimizeButtonGlyph : TitleBarButtonGlyphBase
    {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
        {
            // Both overloads apply the same one-pixel shift, so Graphics-based and device-context
            // drawing agree; themed drawing uses bounds unchanged.
            if (!UxThemeUtilities.IsThemed())
            {
                bounds.X += 1;
            }

            base.Render(control, g, bounds, rtlCorrection);
        }

        public override void Render(global::System.Windows.Forms.Control control, IntPtr hdc, Rectangle bounds)
        {
            if (!UxThemeUtilities.IsThemed())
            {
                bounds.X += 1;
            }

            base.Render(control, hdc, bounds);
        }

        protected override CaptionButton CaptionButtonType
        {
            get
            {
                return CaptionButton.Minimize;
            }
        }

        protected override UxThemePart ThemePart
        {
            get
            {
                return UxThemePart.TitleBarMinimizeButtonGlyph;
            }
        }
    }
}
