/*
 * Gives RedrawnButtonBase the Next button's bitmaps from the project resources, one for each of
 * the normal, hovered, pressed and disabled states.
 */
using System.Drawing;

namespace Elegant.Ui.Samples.ImageViewerSample
{
    internal class VistaNextButton : RedrawnButtonBase
    {
        protected override Bitmap NormalImage
        {
            // Each getter reads the resource property on every access, and this class caches no
            // bitmap.
            get { return ImageViewerSample.Properties.Resources.NextButtonNormal; }
        }

        protected override Bitmap HoveredImage
        {
            get { return ImageViewerSample.Properties.Resources.NextButtonHovered; }
        }

        protected override Bitmap PressedImage
        {
            get { return ImageViewerSample.Properties.Resources.NextButtonPressed; }
        }

        protected override Bitmap DisabledImage
        {
            get { return ImageViewerSample.Properties.Resources.NextButtonDisabled; }
        }
    }
}
