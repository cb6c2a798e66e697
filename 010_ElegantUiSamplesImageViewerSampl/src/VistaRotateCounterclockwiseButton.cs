/*
 * A redrawn button with fixed rotate-counterclockwise bitmaps, one resource image for each of the
 * normal, hovered, pressed and disabled states. Unlike the size switch button, its images depend
 * on no other object, so they are available as soon as the button exists.
 */
using Elegant.Ui.Samples.ImageViewerSample.Properties;

namespace Elegant.Ui.Samples.ImageViewerSample
{
    class VistaRotateCounterclockwiseButton : RedrawnButtonBase
    {
        #region MembersPrivate

        protected override System.Drawing.Bitmap NormalImage
        {
            get { return Resources.RotateImageCounterclockwiseBackgroundNormal; }
        }

        protected override System.Drawing.Bitmap HoveredImage
        {
            get { return Resources.RotateImageCounterclockwiseBackgroundHovered; }
        }

        protected override System.Drawing.Bitmap PressedImage
        {
            get { return Resources.RotateImageCounterclockwiseBackgroundPressed; }
        }

        protected override System.Drawing.Bitmap DisabledImage
        {
            get { return Resources.RotateImageCounterclockwiseBackgroundDisabled; }
        }

        #endregion
    }
}
