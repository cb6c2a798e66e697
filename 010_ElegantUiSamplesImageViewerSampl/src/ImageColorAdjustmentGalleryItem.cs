/*
 * Draws a gallery tile that previews the current image's thumbnail through a color matrix, so each
 * tile shows one color adjustment. DrawItem paints a white background. If Program.CurrentImage and
 * its thumbnail both exist, it draws the thumbnail through that matrix. The helpers scale the
 * thumbnail down to fit the tile, keeping its aspect ratio, and center it.
 */
using System;
using System.Drawing.Imaging;
using System.Drawing;

namespace Elegant.Ui.Samples.ImageViewerSample
{
    class ImageColorAdjustmentGalleryItem : GalleryItem
    {
        /// <summary>
        /// Color transform applied to the thumbnail each time the tile is drawn; set once in the
        /// constructor.
        /// </summary>
        public readonly ColorMatrix ColorMatrix;

        public ImageColorAdjustmentGalleryItem(ColorMatrix colorMatrix, string categoryName)
            : base(null, null, categoryName)
        {
            this.ColorMatrix = colorMatrix;
            this.CategoryName = categoryName;
        }

        public virtual void DrawItem(GalleryDrawItemEventArgs e)
        {
            using(SolidBrush backgroundBrush = new SolidBrush(Color.White))
                e.Graphics.FillRectangle(backgroundBrush, e.ContentBounds);

            WebImage currentImage = Program.CurrentImage;
            // With no current image or no thumbnail, the tile stays plain white.
            if(currentImage == null)
                return;

            Image thumbnail = currentImage.ImageThumbnail;
            if(thumbnail == null)
                return;

            ImageAttributes imageAttributes = new ImageAttributes();
            imageAttributes.SetColorMatrix(this.ColorMatrix);

            e.Graphics.DrawImage(thumbnail,
                GetImageDisplayRectangle(thumbnail, e.ContentBounds),
                0, 0, thumbnail.Width, thumbnail.Height,
                GraphicsUnit.Pixel,
                imageAttributes);
        }

        private static Rectangle GetImageDisplayRectangle(Image image, Rectangle contentBounds)
        {
            Size currentSize = GetSizeToFitInView(contentBounds.Size, image.Size);

            // Centers the fitted size in the bounds; e.g. bounds 100x80 at (0,0) with a fitted
            // 100x50 image give left 0 and top (80-50)/2 = 15.
            Rectangle imageRect = new Rectangle(
                contentBounds.Left + (contentBounds.Width - currentSize.Width) / 2,
                contentBounds.Top + (contentBounds.Height - currentSize.Height) / 2,
                currentSize.Width,
                currentSize.Height);

            return imageRect;
        }

        private static Size GetSizeToFitInView(Size viewSize, Size actualSize)
        {
            // Scale the size of image           
            if ((actualSize.Width > viewSize.Width) || (actualSize.Height > viewSize.Height))
            {
                // Example: a 200x100 image in a 100x100 view gives ratios 2 and 1, and dividing
                // both sides by the larger one yields 100x50. Images that already fit are returned
                // unchanged and never enlarged.
                float widthRatio = (float)actualSize.Width / viewSize.Width;
                float heightRatio = (float)actualSize.Height / viewSize.Height;

                // Fit view using larger ratio
                float ratio = widthRatio > heightRatio ? widthRatio : heightRatio;

                actualSize.Width = Convert.ToInt32(actualSize.Width / ratio);
                actualSize.Height = Convert.ToInt32(actualSize.Height / ratio);
            }

            return actualSize;
        }
    }
}
