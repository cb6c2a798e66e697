/*
 * Base for caption button glyphs such as title bar buttons. Subclasses supply the caption button
 * kind and theme part. Two private helpers map a caption button state to a classic ButtonState or
 * a visual style push-button state, and both treat active and inactive states the same.
 */
using System;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System {
    using ButtonState = global::System.Windows.Forms.ButtonState;
    [Serializable]
    public abstract class TitleBarButtonGlyphBase : Glyph {
        /// <summary>
        /// The caption button kind a subclass draws.
        /// </summary>
        protected abstract CaptionButton CaptionButtonType {
            get;
        }

        /// <summary>
        /// The visual style part a subclass draws.
        /// </summary>
        protected abstract UxThemePart ThemePart {
            get;
        }

        /// <summary>
        /// Only Pressed maps to Pushed. The normal and hovered states, active or inactive, map to
        /// Normal, and any other value maps to Inactive.
        /// </summary>
        private static ButtonState GetButtonState(FormFrameCaptionButtonState state) {
            switch (state) {
                case FormFrameCaptionButtonState.Normal:
                    return ButtonState.Normal;
                case FormFrameCaptionButtonState.Hovered:
                    return ButtonState.Normal;
                case FormFrameCaptionButtonState.InActiveNormal:
                    return ButtonState.Normal;
                case FormFrameCaptionButtonState.InActiveHovered:
                    return ButtonState.Normal;
                case FormFrameCaptionButtonState.Pressed:
                    return ButtonState.Pushed;
                default:
                    return ButtonState.Inactive;
            }
        }

        /// <summary>
        /// Hovered and InActiveHovered give PBS_HOT, both normal states give PBS_NORMAL, Pressed
        /// gives PBS_PRESSED, and anything else gives PBS_DISABLED.
        /// </summary>
        private static UxThemeState GetThemeState(FormFrameCaptionButtonState state) {
            switch (state) {
                case FormFrameCaptionButtonState.Normal:
                    return UxThemeState.PBS_NORMAL;
                case FormFrameCaptionButtonState.Hovered:
                    return UxThemeState.PBS_HOT;
                case FormFrameCaptionButtonState.InActiveNormal:
                    return UxThemeState.PBS_NORMAL;
                case FormFrameCaptionButtonState.InActiveHovered:
                    return UxThemeState.PBS_HOT;
                case FormFrameCaptionButtonState.Pressed:
                    return UxThemeState.PBS_PRESSED;
                default:
                    return UxThemeState.PBS_DISABLED;
            }
        }
    }
}
