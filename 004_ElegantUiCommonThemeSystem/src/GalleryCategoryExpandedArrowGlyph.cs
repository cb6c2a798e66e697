using System;
using System.Drawing;
using System.Windows.Forms;
using Elegant.Ui;
using Elegant.Ui.Common.Theme.System;

namespace Elegant.Ui.Common.Theme.System
{
    /// <summary>
    /// Defines the Elegant theme glyph for the Gallery category expanded arrow.
    /// </summary>
    [Serializable]
    public class GalleryCategoryExpandedArrowGlyph : Glyph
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
            // The image is drawn at its own size, or shrunk to fit when the bounds are smaller,
            // and centred in what is left.
            Image image = global::Elegant.Ui.Properties.Resources.GalleryCategoryExpandButtonExpanded;

            Size glyphSize = image.Size;

            if( bounds.Width < glyphSize.Width )
            {
                glyphSize.Width = bounds.Width;
            }

            if( bounds.Height < glyphSize.Height )
            {
                glyphSize.Height = bounds.Height;
            }

            // Half the spare room on each axis centres the glyph; integer division rounds down, so
            // an odd remainder leaves the extra pixel on the right or bottom. Example: bounds
            // 20x15, image 9x9 gives an offset of (5, 3).
            Size sizeDelta = new Size( ( bounds.Width - glyphSize.Width ) / 2, ( bounds.Height - glyphSize.Height ) / 2 );
            bounds.Offset( sizeDelta.Width, sizeDelta.Height );

            // After the clamping above, glyphSize never exceeds the bounds, so these simply set
            // the size to glyphSize.
            bounds.Height = glyphSize.Height < bounds.Height ? glyphSize.Height : bounds.Height;
            bounds.Width = glyphSize.Width < bounds.Width ? glyphSize.Width : bounds.Width;

            // The whole source image is scaled into the destination rectangle, so a clamped size
            // squeezes the image rather than cropping it.
            g.DrawImage( image, bounds, 0, 0, image.Width, image.Height, GraphicsUnit.Pixel );
        }

        #endregion
    }
}
