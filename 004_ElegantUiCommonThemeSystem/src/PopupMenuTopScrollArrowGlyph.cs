using System;
using System.Drawing;
using Elegant.Ui;
using Elegant.Ui.Common.Theme.System;

namespace Elegant.Ui.Common.Theme.System
{
    /// <summary>
    /// Defines the Elegant theme glyph for popup menu top scroll arrow.
    /// </summary>
    [Serializable]
    public class PopupMenuTopScrollArrowGlyph : Glyph
    {
        #region Public methods

        /// <summary>
        /// Renders the specified glyph.
        /// </summary>
        /// <param name="control">The control to render the glyph.</param>
        /// <param name="g">The graphics of the control.</param>
        /// <param name="bounds">The rect within to render the glyph.</param>
        /// <param name="rtlCorrection">Indicates whether to do right to left correction.</param>
        public override void Render( global::System.Windows.Forms.Control control, global::System.Drawing.Graphics g, global::System.Drawing.Rectangle bounds, bool rtlCorrection )
        {
            // Clamped and centred like the other image glyphs.
            Image image = global::Elegant.Ui.Properties.Resources.PopupMenuTopScrollArrow;

            Size glyphSize = image.Size;

            if( bounds.Width < glyphSize.Width )
            {
                glyphSize.Width = bounds.Width;
            }

            if( bounds.Height < glyphSize.Height )
            {
                glyphSize.Height = bounds.Height;
            }

            // Example: bounds 30x10 with a 7x4 image gives an offset of (11, 3).
            Size sizeDelta = new Size( ( bounds.Width - glyphSize.Width ) / 2, ( bounds.Height - glyphSize.Height ) / 2 );
            bounds.Offset( sizeDelta.Width, sizeDelta.Height );

            bounds.Height = glyphSize.Height < bounds.Height ? glyphSize.Height : bounds.Height;
            bounds.Width = glyphSize.Width < bounds.Width ? glyphSize.Width : bounds.Width;

            // The full source image is scaled into the clamped bounds.
            g.DrawImage( image, bounds, 0, 0, image.Width, image.Height, GraphicsUnit.Pixel );
        }

        #endregion
    }
}
