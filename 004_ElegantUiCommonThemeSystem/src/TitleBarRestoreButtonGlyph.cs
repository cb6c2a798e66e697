using System;
using System.Drawing;
using System.Windows.Forms;
using Elegant.Ui;
using Elegant.Ui.Common.Theme.System;

namespace Elegant.Ui.Common.Theme.System
{
    /// <summary>
    /// Defines the Elegant theme glyph for the title bar restore button.
    /// </summary>
    [Serializable]
    public class TitleBarRestoreButtonGlyph : TitleBarButtonGlyphBase
    {
        #region Public methods

        /// <summary>
        /// Renders the specified glyph.
        /// </summary>
        /// <param name="control">The control to render the glyph.</param>
        /// <param name="g">The graphics of the control.</param>
        /// <param name="bounds">The rect within to render the glyph.</param>
        /// <param name="rtlCorrection">Indicates whether to do right to left correction.</param>
        public override void Render( global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection )
        {
            // If non-themed, the restore button looks from the both sides a little shifted
            // from the center of the icon. So, here is a little correction.
            if( !UxThemeUtilities.IsThemed() )
            {
                // Classic drawing only: a 1 pixel left nudge centres the restore icon. Themed
                // drawing keeps the bounds as given.
                bounds.X -= 1;
            }

            base.Render( control, g, bounds, rtlCorrection );
        }

        /// <summary>
        /// Renders the specified glyph.
        /// </summary>
        /// <param name="control">The control to render the glyph.</param>
        /// <param name="hdc">The device context to use.</param>
        /// <param name="bounds">The bounds to render.</param>
        public override void Render( global::System.Windows.Forms.Control control, IntPtr hdc, Rectangle bounds )
        {
            // If non-themed, the restore button looks from the both sides a little shifted
            // from the center of the icon. So, here is a little correction.
            if( !UxThemeUtilities.IsThemed() )
            {
                // Same 1 pixel nudge for the device-context path; both overloads have to apply it
                // the same way, or the two paint paths would differ.
                bounds.X -= 1;
            }

            base.Render( control, hdc, bounds );
        }

        #endregion
        
        #region Protected properties

        /// <summary>
        /// Gets the caption button type for the glyph.
        /// </summary>
        protected override CaptionButton CaptionButtonType
        {
            get
            {
                // Both this and the part below have to describe the restore button, or the classic
                // and themed looks would differ.
                return CaptionButton.Restore;
            }
        }

        /// <summary>
        /// Gets the theme part UX theme part.
        /// </summary>
        protected override UxThemePart ThemePart
        {
            get
            {
                return UxThemePart.WP_RESTOREBUTTON;
            }
        }

        #endregion
    }
}
