/*
 * Defines the image view's two size modes and a redrawn button whose bitmaps follow the mode of
 * its attached BottomPane. Each state image (normal, hovered, pressed, disabled) is null until a
 * BottomPane is set. After that, it is the actual-size picture when the pane is in ActualSize mode
 * and the fit-to-screen picture otherwise. Setting BottomPane calls CreateGlyphs, so the glyphs
 * are recreated once images become available.
 */
using Elegant.Ui.Samples.ImageViewerSample.Properties;

namespace Elegant.Ui.Samples.ImageViewerSample
{
    /// <summary>
    /// The button below chooses its bitmaps by this value.
    /// </summary>
    public enum SizeSwitchMode
    {
        FitToScreen,
        ActualSize,
    }

    class VistaImageSizeSwitchButton : RedrawnButtonBase
    {
       

        #region MembersPrivate

        private BottomPane _bottomPane;
        public BottomPane BottomPane
        {
            get { return _bottomPane; }
            set
            {
                // The field is assigned before CreateGlyphs is called, so the image getters
                // already see the new pane when it runs. A later change to the pane's
                // SizeSwitchMode does not call CreateGlyphs from this class.
                _bottomPane = value;
                CreateGlyphs();
            }
        }

        protected override System.Drawing.Bitmap NormalImage
        {
            get
            {
                if(this.BottomPane == null)
                    return null;

                // Any mode other than ActualSize, including FitToScreen, gets the fit-to-screen
                // picture.
                if(this.BottomPane.SizeSwitchMode == SizeSwitchMode.ActualSize)
                    return Resources.ImageActualSizeButtonNormal;
                else
                    return Resources.ImageFitToScreenButtonNormal;
            }
        }

        protected override System.Drawing.Bitmap HoveredImage
        {
            get
            {
                if(this.BottomPane == null)
                    return null;

                if(this.BottomPane.SizeSwitchMode == SizeSwitchMode.ActualSize)
                    return Resources.ImageActualSizeButtonHovered;
                else
                    return Resources.ImageFitToScreenButtonHovered;
            }
        }

        protected override System.Drawing.Bitmap PressedImage
        {
            get
            {
                if(this.BottomPane == null)
                    return null;

                if(this.BottomPane.SizeSwitchMode == SizeSwitchMode.ActualSize)
                    return Resources.ImageActualSizeButtonPressed;
                else
                    return Resources.ImageFitToScreenButtonPressed;
            }
        }

        protected override System.Drawing.Bitmap DisabledImage
        {
            get
            {
                if(this.BottomPane == null)
                    return null;

                if(this.BottomPane.SizeSwitchMode == SizeSwitchMode.ActualSize)
                    return Resources.ImageActualSizeButtonDisabled;
                else
                    return Resources.ImageFitToScreenButtonDisabled;
            }
        }

        #endregion
    }
}
