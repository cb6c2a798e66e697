/*
 * A WinForms user control forms the image viewer's bottom toolbar, with a zoom drop-down, a size
 * switch button, previous and next buttons, a slideshow toggle and two rotate buttons. It listens
 * for changes to the current image, the slideshow state and the image scale factor. Its controls
 * are enabled only while an image is shown and no slideshow runs. While the slideshow is on, a
 * timer runs NextImage every tick, but waits while images are still downloading and skips one tick
 * after a download finishes.
 */
using System;
using System.Windows.Forms;
using System.Drawing;
using System.Drawing.Drawing2D;
using Elegant.Ui;

namespace Elegant.Ui.Samples.ImageViewerSample
{
    public partial class BottomPane : UserControl
    {
        #region Constructors

        public BottomPane()
        {
            InitializeComponent();

            // This must follow InitializeComponent, which sets BottomPane to null.
            ImageSizeSwitchButton.BottomPane = this;

            // Transparency is set up only at run time, so the designer still shows an opaque
            // background.
            if (!Control.IsInDesignMode)
            {
                SetStyle(ControlStyles.SupportsTransparentBackColor, true);
                BackColor = Color.Transparent;
            }

            SetStyle(
                ControlStyles.ResizeRedraw |
                ControlStyles.AllPaintingInWmPaint |
                ControlStyles.DoubleBuffer |
                ControlStyles.OptimizedDoubleBuffer, true);

            // The popup is built around the drop-down and placed manually rather than by the
            // drop-down's default placement.
            ImageZoomPopup = new ImageZoomPopup(ImageZoomDropDown);
            ImageZoomDropDown.PopupPlacementMode = PopupPlacementMode.Manual;
            ImageZoomDropDown.Popup = ImageZoomPopup;

            // This sets the starting enabled state before any DataChanged event has fired.
            UpdateControlsEnabled();

            ApplicationCommands.CurrentImage.DataChanged += new CommandDataEventHandler(CurrentImage_DataChanged);
            ApplicationCommands.SlideShow.DataChanged += new CommandDataEventHandler(SlideShow_DataChanged);
            Program.ImageScaleFactorChanged += new EventHandler(Program_ImageScaleFactorChanged);

            _SlideShowTimer = new System.Windows.Forms.Timer();
            // This is a 2000 ms interval. A WinForms Timer starts disabled, and
            // SlideShow_DataChanged switches it on and off.
            _SlideShowTimer.Interval = 2000;
            _SlideShowTimer.Tick += new EventHandler(SlideShowTimer_Tick);
        }

        #endregion

        #region Event Handlers

        private void SlideShow_DataChanged(object sender, CommandDataEventArgs e)
        {
            UpdateControlsEnabled();

            // The slideshow command's Data is cast to bool, so it must always hold a bool.
            _SlideShowTimer.Enabled = (bool)ApplicationCommands.SlideShow.Data;
        }

        private void Program_ImageScaleFactorChanged(object sender, EventArgs e)
        {
            // The button repaints because its look can depend on the scale factor.
            ImageSizeSwitchButton.Invalidate();
        }

        #endregion

        #region Overriden Protected Methods

        protected override void OnLayout(LayoutEventArgs e)
        {
            base.OnLayout(e);

            // This centres the button strip horizontally and keeps its Y. For example, a width of
            // 629 and a strip of 300 give X = 329 / 2 = 164.
            ButtonsBackgroundPanel.Location = new Point(
                (Width - ButtonsBackgroundPanel.Size.Width) / 2,
                ButtonsBackgroundPanel.Location.Y);
        }

        /// <summary>
        /// Left empty so that no background is painted behind the transparent control.
        /// </summary>
        protected override void OnPaintBackground(PaintEventArgs e)
        {
        }

        #endregion

        #region Methods

        private void CurrentImage_DataChanged(object sender, CommandDataEventArgs e)
        {
            UpdateControlsEnabled();
            // SizeSwitchMode depends on the current image, so the button repaints.
            ImageSizeSwitchButton.Invalidate();

            // The download-complete handler moves from the old image to the new one, so only the
            // image now shown can set the skip flag.
            WebImage oldImage = e.OldData as WebImage;

            if (oldImage != null)
            {
                oldImage.ImageDownloadComplete -= CurrentImage_ImageDownloadComplete;
            }

            if (Program.CurrentImage != null)
            {
                Program.CurrentImage.ImageDownloadComplete += CurrentImage_ImageDownloadComplete;
            }
        }

        private void UpdateControlsEnabled()
        {
            // The previous, next and slideshow buttons are left alone here. Only the zoom, rotate
            // and size switch controls are toggled.
            bool isEnabled = Program.CurrentImage != null && !(bool)ApplicationCommands.SlideShow.Data;

            ImageZoomDropDown.Enabled = isEnabled;
            RotateImageClockwiseButton.Enabled = isEnabled;
            RotateImageCounterclockwiseButton.Enabled = isEnabled;
            ImageSizeSwitchButton.Enabled = isEnabled;
        }

        private void CurrentImage_ImageDownloadComplete(object sender, EventArgs e)
        {
            // Downloads that finish outside a slideshow don't affect the timer.
            if (!(bool)ApplicationCommands.SlideShow.Data)
            {
                return;
            }

            if (Program.CurrentImageSource == WebImageCollectionSource.Search)
            {
                Image image = Program.GetNextImage(Program.CurrentImage).Image;
            }

            // The next tick returns early, so a just-finished image stays on screen for at least
            // one full interval.
            _SkipNextSlideShowTimerTick = true;
        }
        
        private void SlideShowTimer_Tick(object sender, EventArgs e)
        {
            // The skip flag is consumed here, so only a single tick is skipped.
            if (_SkipNextSlideShowTimerTick)
            {
                _SkipNextSlideShowTimerTick = false;
                return;
            }

            if (Program.CurrentImage == null)
            {
                return;
            }

            // The slideshow waits while the current image is neither loaded nor failed.
            if (Program.CurrentImage.Image == null &&
                !Program.CurrentImage.ImageDownloadError)
            {
                return;
            }

            // For search results, it also waits for the next image unless that image or the
            // current one has failed.
            if (Program.CurrentImageSource == WebImageCollectionSource.Search)
            {
                WebImage webImage = Program.GetNextImage(Program.CurrentImage);
                Image image = webImage.Image;

                if (image == null &&
                    !webImage.ImageDownloadError &&
                    !Program.CurrentImage.ImageDownloadError)
                {
                    return;
                }
            }
       
            // NOTE: Only navigates next image if current image is downloaded.

            ApplicationCommands.NextImage.Execute();

            if (Program.CurrentImageSource == WebImageCollectionSource.Search)
            {
                Image image = Program.GetNextImage(Program.CurrentImage).Image;
            }
        }

        /// <summary>
        /// With no current image, SizeSwitchMode returns ActualSize, so the scale is set to 1.0
        /// before currentImage is ever dereferenced.
        /// </summary>
        private void ImageSizeSwitchButton_Click(object sender, EventArgs e)
        {
            WebImage currentImage = Program.CurrentImage;

            Size displaySize = Program.MainForm.CurrentImageDisplayDectangle;

            if (SizeSwitchMode == SizeSwitchMode.ActualSize)
            {
                Program.ImageScaleFactor = 1.0;
                return;
            }

            if (SizeSwitchMode == SizeSwitchMode.FitToScreen)
            {
                Image image = currentImage.Image;

                if (image == null)
                {
                    return;
                }

                lock (image)
                {
                    // The scale factor is width-based. A 2000-pixel-wide image in a
                    // 1000-pixel-wide display gives 2.0.
                    Program.ImageScaleFactor = (double)image.Width / displaySize.Width;
                    return;
                }
            }
        }
        
        private void RotateImageClockwiseButton_Click(object sender, EventArgs e)
        {
            Program.RotateCurrentImageClockwise();
        }

        private void RotateImageCounterclockwise_Click(object sender, EventArgs e)
        {
            Program.RotateCurrentImageCounterclockwise();
        }

        #endregion

        #region Properties

        public SizeSwitchMode SizeSwitchMode
        {
            get
            {
                WebImage currentImage = Program.CurrentImage;

                // With nothing loaded yet, ActualSize is reported.
                if (currentImage == null || currentImage.Image == null)
                {
                    return SizeSwitchMode.ActualSize;
                }

                Image image = currentImage.Image;

                Size displaySize = Program.MainForm.CurrentImageDisplayDectangle;

                lock (image)
                {
                    // If the display is at least as large as the image in both dimensions, the
                    // mode is ActualSize. FitToScreen is returned when the image overflows the
                    // display in either dimension.
                    if (displaySize.Width >= image.Width &&
                        displaySize.Height >= image.Height)
                    {
                        return SizeSwitchMode.ActualSize;
                    }
                }

                // For example, a 1024×500 image in an 800×600 display gives FitToScreen.
                return SizeSwitchMode.FitToScreen;
            }
        }

        #endregion

        #region Fields

        /// <summary>
        /// This flag is set by CurrentImage_ImageDownloadComplete and cleared by the next
        /// SlideShowTimer_Tick.
        /// </summary>
        private bool _SkipNextSlideShowTimerTick;
        private readonly ImageZoomPopup ImageZoomPopup;
        private readonly System.Windows.Forms.Timer _SlideShowTimer;

        #endregion

        #region Dispose

        /// <summary>
        /// Only the designer components container is disposed here.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #endregion

        #region Component Designer generated code

        private System.ComponentModel.IContainer components;
        private BottomPanePanel Panel;
        private VistaImageScaleDropDown ImageZoomDropDown;
        private VistaImageSizeSwitchButton ImageSizeSwitchButton;
        private VistaPreviousButton PreviousImageButton;
        private VistaSlideShowToggleButton SlideShowToggleButton;
        private VistaRotateClockwiseButton RotateImageClockwiseButton;
        private VistaRotateCounterclockwiseButton RotateImageCounterclockwiseButton;
        private BottomPaneButtonsBackgroundPanel ButtonsBackgroundPanel;
        private VistaNextButton NextImageButton;

        /// <summary>
        /// The Panel fills the control and holds ButtonsBackgroundPanel at a fixed spot, which
        /// OnLayout recentres. The slideshow, next and previous buttons carry a CommandName, while
        /// the size switch and rotate buttons get Click handlers here.
        /// </summary>
        private void InitializeComponent()
        {
            this.Panel = new Elegant.Ui.Samples.ImageViewerSample.BottomPanePanel();
            this.ButtonsBackgroundPanel = new Elegant.Ui.Samples.ImageViewerSample.BottomPaneButtonsBackgroundPanel();
            this.SlideShowToggleButton = new Elegant.Ui.Samples.ImageViewerSample.VistaSlideShowToggleButton();
            this.ImageZoomDropDown = new Elegant.Ui.Samples.ImageViewerSample.VistaImageScaleDropDown();
            this.ImageSizeSwitchButton = new Elegant.Ui.Samples.ImageViewerSample.VistaImageSizeSwitchButton();
            this.RotateImageCounterclockwiseButton = new Elegant.Ui.Samples.ImageViewerSample.VistaRotateCounterclockwiseButton();
            this.NextImageButton = new Elegant.Ui.Samples.ImageViewerSample.VistaNextButton();
            this.RotateImageClockwiseButton = new Elegant.Ui.Samples.ImageViewerSample.VistaRotateClockwiseButton();
            this.PreviousImageButton = new Elegant.Ui.Samples.ImageViewerSample.VistaPreviousButton();
            this.Panel.SuspendLayout();
            this.ButtonsBackgroundPanel.SuspendLayout();
            this.SuspendLayout();
            // 
            // Panel
            // 
            this.Panel.Controls.Add(this.ButtonsBackgroundPanel);
            this.Panel.Dock = System.Windows.Forms.DockStyle.Fill;
            this.Panel.Id = "490e461b-a649-488b-9130-0623b65b80a1";
            this.Panel.Location = new System.Drawing.Point(0, 0);
            this.Panel.Name = "Panel";
            this.Panel.Size = new System.Drawing.Size(629, 77);
            this.Panel.TabIndex = 0;
            this.Panel.Text = "panel1";
            // 
            // ButtonsBackgroundPanel
            // 
            this.ButtonsBackgroundPanel.Controls.Add(this.SlideShowToggleButton);
            this.ButtonsBackgroundPanel.Controls.Add(this.ImageZoomDropDown);
            this.ButtonsBackgroundPanel.Controls.Add(this.ImageSizeSwitchButton);
            this.ButtonsBackgroundPanel.Controls.Add(this.RotateImageCounterclockwiseButton);
            this.ButtonsBackgroundPanel.Controls.Add(this.NextImageButton);
            this.ButtonsBackgroundPanel.Controls.Add(this.RotateImageClockwiseButton);
            this.ButtonsBackgroundPanel.Controls.Add(this.PreviousImageButton);
            this.ButtonsBackgroundPanel.Id = "f61e2f70-fa6d-4804-9117-8d32e890ce7a";
            this.ButtonsBackgroundPanel.Location = new System.Drawing.Point(121, 13);
            this.ButtonsBackgroundPanel.Name = "ButtonsBackgroundPanel";
            this.ButtonsBackgroundPanel.Size = new System.Drawing.Size(300, 51);
            this.ButtonsBackgroundPanel.TabIndex = 7;
            this.ButtonsBackgroundPanel.Text = "bottomPaneButtonsBackgroundPanel1";
            // 
            // SlideShowToggleButton
            // 
            this.SlideShowToggleButton.CommandName = "SlideShow";
            this.SlideShowToggleButton.Id = "861b2ab8-d24a-479c-972a-2da8c2f67430";
            this.SlideShowToggleButton.Location = new System.Drawing.Point(129, 1);
            this.SlideShowToggleButton.Name = "SlideShowToggleButton";
            this.SlideShowToggleButton.Size = new System.Drawing.Size(42, 48);
            this.SlideShowToggleButton.TabIndex = 4;
            // 
            // ImageZoomDropDown
            // 
            this.ImageZoomDropDown.Id = "b072d944-3254-4bde-97c1-f2622dc9666e";
            this.ImageZoomDropDown.Location = new System.Drawing.Point(11, 13);
            this.ImageZoomDropDown.Name = "ImageZoomDropDown";
            this.ImageZoomDropDown.Size = new System.Drawing.Size(37, 25);
            this.ImageZoomDropDown.TabIndex = 0;
            // 
            // ImageSizeSwitchButton
            // 
            this.ImageSizeSwitchButton.BottomPane = null;
            this.ImageSizeSwitchButton.Id = "1ca6edc5-1678-4b82-aeb7-b6879d1cc737";
            this.ImageSizeSwitchButton.Location = new System.Drawing.Point(48, 13);
            this.ImageSizeSwitchButton.Name = "ImageSizeSwitchButton";
            this.ImageSizeSwitchButton.Size = new System.Drawing.Size(27, 25);
            this.ImageSizeSwitchButton.TabIndex = 1;
            this.ImageSizeSwitchButton.Click += new System.EventHandler(this.ImageSizeSwitchButton_Click);
            // 
            // RotateImageCounterclockwiseButton
            // 
            this.RotateImageCounterclockwiseButton.Id = "6db85af9-b4a4-44f4-8e4f-c3922b002d1f";
            this.RotateImageCounterclockwiseButton.Location = new System.Drawing.Point(229, 13);
            this.RotateImageCounterclockwiseButton.Name = "RotateImageCounterclockwiseButton";
            this.RotateImageCounterclockwiseButton.Size = new System.Drawing.Size(25, 25);
            this.RotateImageCounterclockwiseButton.TabIndex = 6;
            this.RotateImageCounterclockwiseButton.Click += new System.EventHandler(this.RotateImageCounterclockwise_Click);
            // 
            // NextImageButton
            // 
            this.NextImageButton.CommandName = "NextImage";
            this.NextImageButton.Id = "307223e4-5ad8-4232-9117-9d55d8bb7870";
            this.NextImageButton.Location = new System.Drawing.Point(171, 13);
            this.NextImageButton.Name = "NextImageButton";
            this.NextImageButton.Size = new System.Drawing.Size(51, 25);
            this.NextImageButton.TabIndex = 2;
            // 
            // RotateImageClockwiseButton
            // 
            this.RotateImageClockwiseButton.Id = "8ebf18a6-8074-4f4f-a515-4355ffabcef9";
            this.RotateImageClockwiseButton.Location = new System.Drawing.Point(257, 13);
            this.RotateImageClockwiseButton.Name = "RotateImageClockwiseButton";
            this.RotateImageClockwiseButton.Size = new System.Drawing.Size(25, 25);
            this.RotateImageClockwiseButton.TabIndex = 5;
            this.RotateImageClockwiseButton.Click += new System.EventHandler(this.RotateImageClockwiseButton_Click);
            // 
            // PreviousImageButton
            // 
            this.PreviousImageButton.CommandName = "PreviousImage";
            this.PreviousImageButton.Id = "848814e0-d101-46ba-92f7-4fbbebb1690a";
            this.PreviousImageButton.Location = new System.Drawing.Point(78, 13);
            this.PreviousImageButton.Name = "PreviousImageButton";
            this.PreviousImageButton.Size = new System.Drawing.Size(51, 25);
            this.PreviousImageButton.TabIndex = 3;
            // 
            // BottomPane
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this.Panel);
            this.Name = "BottomPane";
            this.Size = new System.Drawing.Size(629, 77);
            this.Panel.ResumeLayout(false);
            this.ButtonsBackgroundPanel.ResumeLayout(false);
            this.ResumeLayout(false);

        }

        #endregion
    }
}
