using System;
using System.Collections.Generic;
using System.Drawing;

namespace Elegant.Ui.Samples.ImageViewerSample
{
	/// <summary>
	/// A gallery of the thumbnails of a list of web images. Clicking an item makes its image the
	/// current one; the gallery and its popup repaint when a thumbnail has arrived or the current image changed.
	/// </summary>
	internal abstract class ImagesGalleryBase : Gallery
	{
		/// <summary>An item of the gallery: a web image and its address as tooltip.</summary>
		protected class ImageGalleryItem : GalleryItem
		{
			public readonly WebImage WebImage;

			public ImageGalleryItem(WebImage webImage)
				: base(null, null, null)
			{
				this.WebImage = webImage;
			}

			public string TooltipText
			{
				get { return this.WebImage.ImageUrl; }
			}
		}

		protected ImagesGalleryBase()
		{
			Program.CurrentImageEffectApplied += Program_CurrentImageEffectApplied;
		}

		protected abstract List<WebImage> ImagesSource { get; }

		/// <summary>Rebuilds the items from ImagesSource.</summary>
		protected void InitializeItems()
		{
			Items.Clear();
			foreach (WebImage image in ImagesSource)
			{
				image.ImageThumbnailDownloadComplete -= WebImage_ImageThumbnailDownloadComplete;
				image.ImageThumbnailDownloadComplete += WebImage_ImageThumbnailDownloadComplete;
				Items.Add(new ImageGalleryItem(image));
			}
		}

		protected override void OnItemClick(GalleryItemClickEventArgs e)
		{
			base.OnItemClick(e);
			ImageGalleryItem item = e.Item as ImageGalleryItem;
			if (item != null)
			{
				ApplicationCommands.CurrentImage.Data = item.WebImage;
			}
		}

		/// <summary>Draws the item's thumbnail fitted into the cell; asking for it starts its download.</summary>
		protected override void OnDrawItem(GalleryDrawItemEventArgs e)
		{
			ImageGalleryItem item = e.Item as ImageGalleryItem;
			if (item == null)
			{
				return;
			}
			Image thumbnail = item.WebImage.ImageThumbnail;
			if (thumbnail == null)
			{
				return;
			}
			lock (thumbnail)
			{
				Rectangle bounds = e.ContentBounds;
				float factor = Math.Max(1f, Math.Max((float)thumbnail.Width / bounds.Width, (float)thumbnail.Height / bounds.Height));
				Size size = new Size((int)(thumbnail.Width / factor), (int)(thumbnail.Height / factor));
				e.Graphics.DrawImage(thumbnail, new Rectangle(bounds.Left + (bounds.Width - size.Width) / 2, bounds.Top + (bounds.Height - size.Height) / 2, size.Width, size.Height));
			}
		}

		private void WebImage_ImageThumbnailDownloadComplete(object sender, EventArgs e)
		{
			// The download completes on its own thread.
			if (IsHandleCreated && !IsDisposed)
			{
				BeginInvoke(new Action(Invalidate));
				BeginInvoke(new Action(Popup.Invalidate));
			}
		}

		private void Program_CurrentImageEffectApplied(object sender, EventArgs e)
		{
			Invalidate();
			Popup.Invalidate();
		}
	}
}
