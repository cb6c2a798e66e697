/*
 * Lets the user preview a contrast change on the current image and its thumbnail. Snapshots of
 * both are taken when the popup shows. They are copied back before each AdjustContrast, written
 * back by CancelEffect, and disposed after the hide animation ends.
 */
using System.Drawing;

namespace Elegant.Ui.Samples.ImageViewerSample
{
	class AdjustContrastPopup : Popup
	{
		private Image _SourceImage;
		private Image _SourceImageThumbnail;

		public AdjustContrastPopup()
		{
			this.SizeToContentMode = SizeToContentMode.WidthAndHeight;
			this.Child = new AdjustContrastPopupUserControl();						
		}

		protected override void OnShowing()
		{
			base.OnShowing();

			((AdjustContrastPopupUserControl)this.Child).Reset();

			Image image = Program.CurrentImage.Image;

			if (image == null)
			{
				return;
			}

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

			// The thumbnail snapshot is taken under its own lock. It is skipped, and left null,
			// when no thumbnail exists yet.
			lock (image)
			{
				this._SourceImageThumbnail = new Bitmap(image);
				ImageEffectUtility.CopyImage(image, this._SourceImageThumbnail);
			}
		}

		protected override void OnHidingAnimationStopped()
		{
			base.OnHidingAnimationStopped();

			// Fields are set to null after disposal so that a second hide does not dispose them
			// again.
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

			Program.InvokeCurrentImageEffectApplied();
		}

		public void AdjustContrast(float percentage)
		{
			Image image = Program.CurrentImage.Image;

			if (image == null)
			{
				return;
			}

			Image imageThumbnail = Program.CurrentImage.ImageThumbnail;

			// Each call starts from the snapshots, so contrast changes do not accumulate. Two
			// calls with 20 give the same result as one.
			lock (image)
			{
				ImageEffectUtility.CopyImage(this._SourceImage, image);

				if (imageThumbnail != null)
				{
					ImageEffectUtility.CopyImage(this._SourceImageThumbnail, imageThumbnail);
				}

				Program.AdjustContrast(percentage);
			}
		}
	}
}
