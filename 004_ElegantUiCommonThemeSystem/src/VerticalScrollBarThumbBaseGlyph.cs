/*
 * Base for vertical scroll bar thumb glyphs: Render draws the SCROLLBAR theme's vertical thumb
 * part when the theme opens, otherwise a ControlPaint button. Subclasses only choose the theme
 * state and the button state; the base does all the drawing.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

using Elegant.Ui.Externals.WindowsUxTheme;

namespace Elegant.Ui.Common.Theme.System
{
    using ButtonState = global::System.Windows.Forms.ButtonState;
    [Serializable]
    public abstract class VerticalScrollBarThumbBaseGlyph : Glyph
    {
        /// <summary>
        /// Read only in the themed path, as the state passed with the vertical thumb part.
        /// </summary>
        protected abstract UxThemeState ThemeState { get; }
        /// <summary>
        /// Read only in the unthemed path, as the state handed to ControlPaint.DrawButton.
        /// </summary>
        protected abstract ButtonState ButtonState { get; }

        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
        {
            IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(control, "SCROLLBAR");

            if (themeHandle != IntPtr.Zero)
            {
                // Bounds are converted into a windowed parent's coordinates for the theme call;
                // the fallback below uses them as given.
                UxThemeUtilities.DrawThemeBackground(
                    themeHandle,
                    g,
                    Convert.ToInt32(UxThemePart.SbVerticalThumbBaseGlyphs),
                    Convert.ToInt32(this.ThemeState),
                    Control.RectangleToWindowfulParent(control, bounds));
            }
            else
            {
                // For right-to-left controls the fallback button is drawn with the Graphics
                // shifted by RtlCorrectionOffset, and the shift is reversed afterwards so g's
                // transform matches what the caller passed in.
                if (control.RightToLeft == RightToLeft.Yes)
                {
                    g.TranslateTransform(Control.RtlCorrectionOffset, 0);
                }

                ControlPaint.DrawButton(
                    g,
                    bounds,
                    this.ButtonState);

                if (control.RightToLeft == RightToLeft.Yes)
                {
                    g.TranslateTransform(-Control.RtlCorrectionOffset, 0);
                }
            }
        }
    }
}
