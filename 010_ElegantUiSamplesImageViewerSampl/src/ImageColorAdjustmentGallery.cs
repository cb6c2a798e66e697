/*
 * Shows a gallery of color tints that preview on the current image as the pointer hovers over them
 * and apply when clicked. When the current image changes or finishes downloading, the gallery
 * snapshots the image and its thumbnail into private bitmaps. Each hover first restores the image
 * from those snapshots and then applies the hovered item's color matrix, so previews never stack.
 * A click restores the snapshots in the same way and then applies the item's matrix once. A flag
 * keeps the gallery's own previews from being taken as the new snapshot.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Drawing.Text;
using System.Drawing.Imaging;

using Elegant.Ui;

namespace Elegant.Ui.Samples.ImageViewerSample
{
    internal class ImageColorAdjustmentGallery : Gallery
    {
        /// <summary>
        /// Subscribes to static events on ApplicationCommands.CurrentImage and Program, and adds
        /// the "Light" and "Dark" categories that the item keys in InitializeItems refer to.
        /// </summary>
        public ImageColorAdjustmentGallery()
        {
            ItemDrawMode = GalleryItemDrawMode.SizeByItems;
            InteractionMode = GalleryInteractionMode.Hover;

            ApplicationCommands.CurrentImage.DataChanged += CurrentImage_DataChanged;

            Program.CurrentImageEffectApplied += Program_CurrentImageEffectApplied;

            ItemCategories.Add(new GalleryItemCategory("Light", "Light Colors"));
            ItemCategories.Add(new GalleryItemCategory("Dark", "Dark Colors"));

            InitializeItems();
        }

        #region Color Matrix Creation

        /// <summary>
        /// Builds an identity matrix whose fifth row holds offsets added to each channel on a 0 to
        /// 1 scale; for example, red = 0.2f adds about 51 of 255 to every pixel's red value.
        /// </summary>
        ColorMatrix CreateColorMatrix(float red, float green, float blue)
        {
            float[][] matrixItems = { new float[] { 1, 0, 0, 0, 0 },
                                      new float[] { 0, 1, 0, 0, 0 },
                                      new float[] { 0, 0, 1, 0, 0 },
                                      new float[] { 0, 0, 0, 1, 0 },
                                      new float[] { red, green, blue, 0, 1 } };
            return new ColorMatrix(matrixItems);
        }

        #endregion

        #region Items

        /// <summary>
        /// Six items add +0.2 to one or two channels; six subtract 0.4 from one or two channels.
        /// </summary>
        protected void InitializeItems()
        {
            Items.Clear();

            Items.Add(new ImageColorAdjustmentGalleryItem(CreateColorMatrix(0.2f, 0, 0), "Light"));
            Items.Add(new ImageColorAdjustmentGalleryItem(CreateColorMatrix(0, 0.2f, 0), "Light"));
            Items.Add(new ImageColorAdjustmentGalleryItem(CreateColorMatrix(0, 0, 0.2f), "Light"));
            Items.Add(new ImageColorAdjustmentGalleryItem(CreateColorMatrix(0.2f, 0.2f, 0), "Light"));
            Items.Add(new ImageColorAdjustmentGalleryItem(CreateColorMatrix(0, 0.2f, 0.2f), "Light"));
            Items.Add(new ImageColorAdjustmentGalleryItem(CreateColorMatrix(0.2f, 0, 0.2f), "Light"));

            Items.Add(new ImageColorAdjustmentGalleryItem(CreateColorMatrix(0, -0.4f, -0.4f), "Dark"));
            Items.Add(new ImageColorAdjustmentGalleryItem(CreateColorMatrix(-0.4f, 0, -0.4f), "Dark"));
            Items.Add(new ImageColorAdjustmentGalleryItem(CreateColorMatrix(-0.4f, -0.4f, 0), "Dark"));
            Items.Add(new ImageColorAdjustmentGalleryItem(CreateColorMatrix(0, 0, -0.4f), "Dark"));
            Items.Add(new ImageColorAdjustmentGalleryItem(CreateColorMatrix(-0.4f, 0, 0), "Dark"));
            Items.Add(new ImageColorAdjustmentGalleryItem(CreateColorMatrix(0, -0.4f, 0), "Dark"));
        }

        /// <summary>
        /// The cast assumes every item in the gallery is an ImageColorAdjustmentGalleryItem, which
        /// holds for the items InitializeItems adds.
        /// </summary>
        protected override void OnDrawItem(GalleryDrawItemEventArgs e)
        {
            ((ImageColorAdjustmentGalleryItem)e.Item).DrawItem(e);
        }

        /// <summary>
        /// Hides the items from designer serialization, so only the code-built list exists at run
        /// time.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public new ListWithEvents<object> Items
        {
            get
            {
                return base.Items;
            }
        }

        #endregion

        #region CurrentImage

        /// <summary>
        /// Moves the download subscription from the previous image to the new one, so only the
        /// current image's completion refreshes the snapshots.
        /// </summary>
        void CurrentImage_DataChanged(object sender, CommandDataEventArgs e)
        {
            if (e.OldData != null)
            {
                ((WebImage)e.OldData).ImageDownloadComplete -= CurrentImage_ImageDownloadComplete;
            }
            if (Program.CurrentImage != null)
            {
                Program.CurrentImage.ImageDownloadComplete += CurrentImage_ImageDownloadComplete;
            }

            UpdateSourceImage();
        }

        void CurrentImage_ImageDownloadComplete(object sender, EventArgs e)
        {
            UpdateSourceImage();
        }

        Bitmap _SourceImage;
        Bitmap _SourceImageThumbnail;

        /// <summary>
        /// Discards the old snapshots before taking new ones. If there is no current image or no
        /// bitmap yet, both snapshots stay null; if only the thumbnail is missing, only
        /// _SourceImage is set.
        /// </summary>
        void UpdateSourceImage()
        {
            if (_SourceImage != null)
            {
                _SourceImage.Dispose();
                _SourceImage = null;
            }
            if (_SourceImageThumbnail != null)
            {
                _SourceImageThumbnail.Dispose();
                _SourceImageThumbnail = null;
            }
            if (Program.CurrentImage == null)
            {
                return;
            }
            Image image = Program.CurrentImage.Image;
            if (image == null)
            {
                return;
            }
            // Locks the image object, the same monitor this class takes before writing restored
            // pixels into it.
            lock (image)
            {
                _SourceImage = new Bitmap(image);
                ImageEffectUtility.CopyImage(image, _SourceImage);
            }
            Image imageThumbnail = Program.CurrentImage.ImageThumbnail;
            if (imageThumbnail == null)
            {
                return;
            }
            lock (imageThumbnail)
            {
                _SourceImageThumbnail = new Bitmap(imageThumbnail);
                ImageEffectUtility.CopyImage(imageThumbnail, _SourceImageThumbnail);
            }
        }

        #endregion

        #region Effect

        /// <summary>
        /// True while a hover preview is in progress, so the effect-applied notifications it raises
        /// do not replace the snapshots with previewed pixels.
        /// </summary>
        bool _SuspendUpdatingSourceImageOnEffectApplied;

        /// <summary>
        /// An effect applied outside a hover preview becomes the new baseline for later previews.
        /// </summary>
        void Program_CurrentImageEffectApplied(object sender, EventArgs e)
        {
            if (_SuspendUpdatingSourceImageOnEffectApplied)
            {
                return;
            }

            UpdateSourceImage();
        }

        /// <summary>
        /// Example: moving from item A to item B restores the snapshots, because OldValue is A, and
        /// then applies B's matrix. Moving off all items only restores, because HoveredItem is
        /// null. An early return still clears the flag through the finally block.
        /// </summary>
        protected override void OnHoveredItemChanged(GalleryHoveredItemChangedEventArgs e)
        {
            base.OnHoveredItemChanged(e);

            _SuspendUpdatingSourceImageOnEffectApplied = true;

            try
            {
                // Restoring needs both snapshots and a current image; without them the hovered
                // matrix is applied directly on top of whatever the image holds.
                if (e.OldValue != null && _SourceImage != null && _SourceImageThumbnail != null)
                {
                    Image image = Program.CurrentImage.Image;
                    if (image == null)
                    {
                        return;
                    }
                    lock (image)
                    {
                        ImageEffectUtility.CopyImage(_SourceImage, image);
                    }
                    Image imageThumbnail = Program.CurrentImage.ImageThumbnail;
                    if (imageThumbnail == null)
                    {
                        return;
                    }
                    lock (imageThumbnail)
                    {
                        ImageEffectUtility.CopyImage(_SourceImageThumbnail, imageThumbnail);
                    }

                    // Notifies listeners that the image is back to its unpreviewed state before
                    // the next matrix is applied.
                    Program.InvokeCurrentImageEffectApplied();
                }

                ImageColorAdjustmentGalleryItem item = HoveredItem as ImageColorAdjustmentGalleryItem;
                if (item != null)
                {
                    Program.ApplyColorMatrixToCurrentImage(item.ColorMatrix);
                }
            }
            finally
            {
                _SuspendUpdatingSourceImageOnEffectApplied = false;
            }
        }

        /// <summary>
        /// Restoring first removes the hover preview, so the clicked matrix is applied once to the
        /// snapshot and not on top of the preview. The suspend flag is not set here, so any
        /// effect-applied notification raised during the apply makes the result the new snapshot. A
        /// null image returns early, skipping the thumbnail restore and the apply.
        /// </summary>
        protected override void OnItemClick(GalleryItemClickEventArgs e)
        {
            base.OnItemClick(e);

            if (_SourceImage != null)
            {
                Image image = Program.CurrentImage.Image;
                if (image == null)
                {
                    return;
                }
                lock (image)
                {
                    ImageEffectUtility.CopyImage(_SourceImage, image);
                }
            }
            if (_SourceImageThumbnail != null)
            {
                Image imageThumbnail = Program.CurrentImage.ImageThumbnail;
                if (imageThumbnail == null)
                {
                    return;
                }
                lock (imageThumbnail)
                {
                    ImageEffectUtility.CopyImage(_SourceImageThumbnail, imageThumbnail);
                }
            }

            ImageColorAdjustmentGalleryItem item = e.Item as ImageColorAdjustmentGalleryItem;
            if (item != null)
            {
                Program.ApplyColorMatrixToCurrentImage(item.ColorMatrix);
            }
        }

        #endregion
    }
}
