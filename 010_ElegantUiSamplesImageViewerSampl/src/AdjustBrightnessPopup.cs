/*
 * Lets the user preview a brightness change on the current image and its thumbnail. Showing the
 * popup takes snapshots of both. Each AdjustBrightness call copies the snapshots back before
 * applying its percentage. CancelEffect writes the snapshots back for good, and the snapshots are
 * disposed once the popup has finished hiding.
 */
using System.Drawing;

namespace Elegant.Ui.Samples.ImageViewerSample
{
	class AdjustBrightnessPopup : Popup
	{
		private Image _SourceImage;
		private Image _SourceImageThumbnail;

		public AdjustBrightnessPopup()
		{
			this.SizeToContentMode = SizeToContentMode.WidthAndHeight;
			this.Child = new AdjustBrightnessPopupUserControl();						
		}

		protected override void OnShowing()
		{
			base.OnShowing();

			((AdjustBrightnessPopupUserControl)this.Child).Reset();

			Image image = Program.CurrentImage.Image;

			if (image == null)
			{
				return;
			}

			// Locking the image stops other code that locks the same object from changing it while
			// the snapshot is made. If the thumbnail is null, its snapshot field stays null.
			lock (image)
			{
				this._SourceImage = new Bitmap(image);
				ImageEffectUtility.CopyImage(image, this._SourceImage);
			}

			image = Program.CurrentImage.ImageThumbnail;

			if (image == null)
			{
				return;
			}

			lock (image)
			{
				this._SourceImageThumbnail = new Bitmap(image);
				ImageEffectUtility.CopyImage(image, this._SourceImageThumbnail);
			}
		}

		protected override void OnHidingAnimationStopped()
		{
			base.OnHidingAnimationStopped();

			if (this._SourceImage != null)
			{
				this._SourceImage.Dispose();
				this._SourceImage = null;
			}

			if (this._SourceImageThumbnail != null)
			{
				this._SourceImageThumbnail.Dispose();
				this._SourceImageThumbnail = null;
			}
		}

		public void CancelEffect()
		{
			Image image = Program.CurrentImage.Image;

			if (image == null)
			{
				return;
			}

			lock (image)
			{
				ImageEffectUtility.CopyImage(this._SourceImage, image);
			}

			image = Program.CurrentImage.ImageThumbnail;

			if (image != null)
			{
				lock (image)
				{
					ImageEffectUtility.CopyImage(this._SourceImageThumbnail, image);
				}
			}

			// Raised after restoring, so listeners for an applied effect see the reverted pixels.
			Program.InvokeCurrentImageEffectApplied();
		}

		public void AdjustBrightness(float percentage)
		{
			Image image = Program.CurrentImage.Image;

			if (image == null)
			{
				return;
			}

			Image imageThumbnail = Program.CurrentImage.ImageThumbnail;

			// Copying the snapshots back first makes the percentage absolute against the image as
			// it was when shown. Calling with 20 and then 10 leaves the result of 10, not 30.
			lock (image)
			{
				ImageEffectUtility.CopyImage(this._SourceImage, image);

				if (imageThumbnail != null)
				{
					ImageEffectUtility.CopyImage(this._SourceImageThumbnail, imageThumbnail);
				}

				Program.AdjustBrightness(percentage);
			}
		}
	}
}
