using System;
using System.Drawing;
using System.Windows.Forms;
using Elegant.Ui;
using Elegant.Ui.Common.Theme.System;

namespace Elegant.Ui.Common.Theme.System
{
    /// <summary>
    /// Defines the Elegant theme glyph for calendar right arrow.
    /// </summary>
    [Serializable]
    public class CalendarRightArrowGlyphNormal : Glyph
    {
        #region Public methods

        /// <summary>
        /// Renders the specified glyph.
        /// </summary>
        /// <param name="control">The control to render the glyph.</param>
        /// <param name="g">The graphics of the control.</param>
        /// <param name="bounds">The rect within to render the glyph.</param>
        /// <param name="rtlCorrection">Indicates whether to do RTL (right to left) correction.</param>
        public override void Render( global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection )
        {
            // Same fit and centre logic as the other image glyphs: clamp to the bounds, then
            // centre the image with a half-difference offset.
            Image image = global::Elegant.Ui.Properties.Resources.CalendarRightArrow;

            Size glyphSize = image.Size;

            if( bounds.Width < glyphSize.Width )
            {
                glyphSize.Width = bounds.Width;
            }

            if( bounds.Height < glyphSize.Height )
            {
                glyphSize.Height = bounds.Height;
            }

            // Example: bounds 16x16 with a 7x11 image gives an offset of (4, 2), because integer
            // division rounds the odd halves down.
            Size sizeDelta = new Size( ( bounds.Width - glyphSize.Width ) / 2, ( bounds.Height - glyphSize.Height ) / 2 );
            bounds.Offset( sizeDelta.Width, sizeDelta.Height );

            bounds.Height = glyphSize.Height < bounds.Height ? glyphSize.Height : bounds.Height;
            bounds.Width = glyphSize.Width < bounds.Width ? glyphSize.Width : bounds.Width;

            // When the bounds were smaller than the image, the full image is scaled down into
            // them.
            g.DrawImage( image, bounds, 0, 0, image.Width, image.Height, GraphicsUnit.Pixel );
        }

        #endregion
    }
}
