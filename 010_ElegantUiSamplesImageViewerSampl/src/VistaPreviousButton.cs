/*
 * Supplies RedrawnButtonBase with the previous-button bitmaps for its normal, hovered, pressed and
 * disabled states, each read from the application's resources.
 */
using System.Drawing;

using Elegant.Ui.Samples.ImageViewerSample.Properties;

namespace Elegant.Ui.Samples.ImageViewerSample
{
    internal class VistaPreviousButton : RedrawnButtonBase
    {
        /// <summary>
        /// Each getter reads the resource property on every access; the button keeps no field of
        /// its own holding these bitmaps.
        /// </summary>
        protected override Bitmap NormalImage
        {
            get
            {
                return Resources.PreviousButtonNormal;
            }
        }

        protected override Bitmap HoveredImage
        {
            get
            {
                return Resources.PreviousButtonHovered;
            }
        }

        protected override Bitmap PressedImage
        {
            get
            {
                return Resources.PreviousButtonPressed;
            }
        }

        protected override Bitmap DisabledImage
        {
            get
            {
                return Resources.PreviousButtonDisabled;
            }
        }
    }
}
