/*
 * Panel that paints the current web image centred, shrunk to fit and then scaled by
 * Program.ImageScaleFactor. If there is no image it shows a placeholder instead: a message when
 * nothing is selected, the error glyph after a failed download, or an indicator frame with the URL
 * and progress while loading. It repaints when the scale, the applied effect or the current image
 * changes. On an image change it moves its download event handlers from the old image to the new
 * one. Download and indicator callbacks repaint through Invoke, and reads of an Image lock on that
 * Image object.
 */
#pragma warning disable 1591

using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.ImageViewerSample
{
    internal class ImageViewerControl : Panel
    {
        /// <summary>
        /// True from ImageDownloadInitialized until ImageDownloadComplete; it chooses between the
        /// percentage text and the waiting text while painting.
        /// </summary>
        private bool _downloadInitialized;

        public ImageViewerControl()
        {
            ApplicationCommands.CurrentImage.DataChanged += CurrentImage_DataChanged;
            Program.ImageScaleFactorChanged += Program_ImageScaleFactorChanged;
            Program.CurrentImageEffectApplied += Program_CurrentImageEffectApplied;
            DownloadProgressIndicator.FrameChanged += DownloadProgressIndicator_FrameChanged;

            SetStyle(ControlStyles.SupportsTransparentBackColor, true);
        }

        void Program_CurrentImageEffectApplied(object sender, EventArgs e)
        {
            Refresh();
        }

        void Program_ImageScaleFactorChanged(object sender, EventArgs e)
        {
            Refresh();
        }

        void CurrentImage_DataChanged(object sender, CommandDataEventArgs e)
        {
            // Unhooks the previous image, so its later download events no longer repaint this
            // view.
            WebImage oldImage = e.OldData as WebImage;
            if(oldImage != null)
            {
                oldImage.ImageDownloadInitialized -= CurrentImage_ImageDownloadInitialized;
                oldImage.ImageDownloadProgress -= CurrentImage_ImageThumbnailDownloadProgress;
                oldImage.ImageDownloadComplete -= CurrentImage_ImageThumbnailDownloadComplete;
            }

            if(Program.CurrentImage != null)
            {
                Program.CurrentImage.ImageDownloadInitialized += CurrentImage_ImageDownloadInitialized;
                Program.CurrentImage.ImageDownloadProgress += CurrentImage_ImageThumbnailDownloadProgress;
                Program.CurrentImage.ImageDownloadComplete += CurrentImage_ImageThumbnailDownloadComplete;
            }

            Invalidate();
        }

        protected override void PaintBackground(PaintEventArgs e)
        {
            using(SolidBrush brush = new SolidBrush(Color.White))
            {
                e.Graphics.FillRectangle(brush, ClientRectangle);
            }
        }

        /// <summary>
        /// Kept out of designer serialization; the getter and setter only forward to the base
        /// property.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public new string CommandName
        { 
            get { return base.CommandName; } 
            set { base.CommandName = value; } 
        }

        public Size CurrentImageDisplayRectangleSize
        {
            get
            {
                WebImage currentImage = Program.CurrentImage;
                Image image = currentImage == null ? null : currentImage.Image;
                if (image == null)
                    return Size.Empty;

                // Locks on the image, as painting does, while its size is read.
                lock (image)
                {
                    return GetImageDisplayRectangle(image).Size;
                }
            }
        }

        public Rectangle CurrentImageDisplayRectangle
        {
            get
            {
                WebImage currentImage = Program.CurrentImage;
                Image image = currentImage == null ? null : currentImage.Image;
                if (image == null)
                    return Rectangle.Empty;

                lock (image)
                {
                    return GetImageDisplayRectangle(image);
                }
            }
        }

        void CurrentImage_ImageThumbnailDownloadComplete(object sender, EventArgs e)
        {
            _downloadInitialized = false;
            InvokeInvalidate();
        }

        void CurrentImage_ImageThumbnailDownloadProgress(object sender, WebImageDownloadProgressEventArgs e)
        {
            InvokeInvalidate();
        }

        void CurrentImage_ImageDownloadInitialized(object sender, WebImageDownloadInitializedEventArgs e)
        {
            _downloadInitialized = true;
            InvokeInvalidate();
        }

        /// <summary>
        /// Runs Invalidate through Invoke on the control's thread. An InvalidOperationException,
        /// for example when the handle does not exist, is swallowed, so such an event does nothing.
        /// </summary>
        private void InvokeInvalidate()
        {
            try
            {
                Invoke(new InvalidateDelegate(DoInvalidate));
            }
            catch(InvalidOperationException)
            {
            }
        }

        /// <summary>
        /// Resizes around the centre: 100x50 at (10,10) with factor 2 becomes 200x100 at (-40,-15).
        /// </summary>
        private static Rectangle ScaleRectangle(Rectangle rectangle, double scaleFactor)
        {
            Size rectangleSize = rectangle.Size;
            Size scaledSize = new Size(Convert.ToInt32(rectangleSize.Width * scaleFactor), Convert.ToInt32(rectangleSize.Height * scaleFactor));

            Point scaledLocation = rectangle.Location;
            scaledLocation.X -= (scaledSize.Width - rectangleSize.Width) / 2;
            scaledLocation.Y -= (scaledSize.Height - rectangleSize.Height) / 2;

            return new Rectangle(scaledLocation, scaledSize);
        }

        /// <summary>
        /// Only shrinks, and keeps the aspect ratio by dividing by the larger overflow ratio;
        /// images that already fit keep their size. For 800x400 in a 400x400 view, kx=2, ky=1 and
        /// k=2, which gives 400x200.
        /// </summary>
        private static Size GetSizeToFitInView(Size viewSize, Size actualSize)
        {
            if (actualSize.Width > viewSize.Width || actualSize.Height > viewSize.Height)
            {
                float kx = (float)actualSize.Width / viewSize.Width;
                float ky = (float)actualSize.Height / viewSize.Height;
                float k = ky < kx ? kx : ky;
                actualSize.Width = Convert.ToInt32(actualSize.Width / k);
                actualSize.Height = Convert.ToInt32(actualSize.Height / k);
            }
            return actualSize;
        }

        void DownloadProgressIndicator_FrameChanged(object sender, EventArgs e)
        {
            WebImage image = Program.CurrentImage;
            if(image == null)
                return;

            // Only an image that is still loading without error shows the indicator, so other
            // frames cause no repaint.
            if(image.Image == null && !image.ImageDownloadError)
                InvokeInvalidate();
        }

        protected override void OnPaintForeground(PaintEventArgs e)
        {
            StringFormat sf = new StringFormat();
            sf.Alignment = StringAlignment.Center;
            sf.LineAlignment = StringAlignment.Center;

            WebImage image = Program.CurrentImage;
            if(image == null)
            {
                e.Graphics.DrawString("No image selected.", SystemFonts.MenuFont, SystemBrushes.WindowText,
                    new RectangleF(0, 0, Width, Height), sf);
            }
            else
            {
                Image displayImage = image.Image;
                if(displayImage == null)
                {
                    string message = "";

                    // In the error case the message stays empty, so only the error image is
                    // visible.
                    if(image.ImageDownloadError)
                    {
                        Rectangle errorDisplayRect = GetImageDisplayRectangle(Properties.Resources.ErrorLarge);
                        e.Graphics.DrawImage(Properties.Resources.ErrorLarge, errorDisplayRect);
                    }
                    else
                    {
                        // The indicator frame fills the client area and the URL text is drawn over
                        // it.
                        DownloadProgressIndicator.DrawIndicatorFrame(this.ClientRectangle, e.Graphics);

                        if(_downloadInitialized)
                            message = image.ImageUrl + "\nLoading: " + image.ImageDownloadPercentage + "%";
                        else
                            message = image.ImageUrl + "\nWaiting for reply from the host...";
                    }

                    e.Graphics.DrawString(message, SystemFonts.MenuFont, SystemBrushes.WindowText, new RectangleF(0, 0, Width, Height),
                        sf);
                }
                else
                {
                    lock(displayImage)
                    {
                        Rectangle imageDisplayRectangle = GetImageDisplayRectangle(displayImage);
                        e.Graphics.DrawImage(displayImage, imageDisplayRectangle);
                    }
                }
            }
        }

        private Rectangle GetImageDisplayRectangle(Image image)
        {
            Size imageSize = GetSizeToFitInView(this.Size, image.Size);
            // Centres the fitted size in the panel before scaling, so a scale factor above 1 can
            // extend the image past the client area.
            Rectangle displayRectangle = new Rectangle((Width - imageSize.Width) / 2,
                (Height - imageSize.Height) / 2, imageSize.Width, imageSize.Height);
            displayRectangle = ScaleRectangle(displayRectangle, Program.ImageScaleFactor);
            return displayRectangle;
        }

        void DoInvalidate()
        {
            Invalidate();
        }

        /// <summary>
        /// Parameterless delegate that carries DoInvalidate into Invoke.
        /// </summary>
        private delegate void InvalidateDelegate();
    }
}
