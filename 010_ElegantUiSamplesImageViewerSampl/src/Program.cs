using System;
using System.Collections.Generic;
using System.Drawing;
using System.Drawing.Imaging;
using System.Reflection;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.ImageViewerSample
{
	/// <summary>
	/// The start of the sample and its shared state: the image lists, the current image and its
	/// scale, and the command handlers that change them.
	/// </summary>
	static class Program
	{
		public static readonly List<WebImage> GoogleImages = new List<WebImage>();
		public static readonly List<WebImage> LocalImages = new List<WebImage>();
		public static readonly double MaximumImageScaleFactor = 4.0;
		private static double _imageScaleFactor = 1.0;

		public static event EventHandler MainFormInitialized;
		public static event EventHandler GoogleImagesChanged;
		public static event EventHandler LocalImagesChanged;
		public static event EventHandler ImageScaleFactorChanged;
		public static event EventHandler CurrentImageEffectApplied;

		/// <summary>The handlers are attached once, however often Main runs.</summary>
		static Program()
		{
			ApplicationCommands.FetchGoogleImages.Executed += FetchGoogleImages_Executed;
			ApplicationCommands.LocalImagesLocation.DataChanged += LocalImagesLocation_DataChanged;
			ApplicationCommands.NextImage.Executed += NextImage_Executed;
			ApplicationCommands.PreviousImage.Executed += PreviousImage_Executed;
			ApplicationCommands.GrayscaleImageEffect.Executed += GrayscaleImageEffect_Executed;
			ApplicationCommands.SepiaImageEffect.Executed += SepiaImageEffect_Executed;
			ApplicationCommands.NegativeImageEffect.Executed += NegativeImageEffect_Executed;
		}

		[STAThread]
		static void Main()
		{
			// The main window's controls cast SlideShow.Data to bool while they are built.
			ApplicationCommands.SlideShow.Data = false;
			// The search asks for ten images until the user sets another count.
			if (ApplicationCommands.GoogleImageCount.Data == null)
				ApplicationCommands.GoogleImageCount.Data = 10;

			Application.EnableVisualStyles();
			Application.SetCompatibleTextRenderingDefault(false);
			MainForm = new MainForm();
			if (MainFormInitialized != null)
				MainFormInitialized(null, EventArgs.Empty);
			Application.Run(MainForm);
		}

		public static MainForm MainForm { get; private set; }

		public static WebImage CurrentImage
		{
			get { return ApplicationCommands.CurrentImage.Data as WebImage; }
		}

		/// <summary>The list the current image belongs to.</summary>
		public static WebImageCollectionSource CurrentImageSource
		{
			get { return GoogleImages.Contains(CurrentImage) ? WebImageCollectionSource.Search : WebImageCollectionSource.Local; }
		}

		private static List<WebImage> CurrentImages
		{
			get { return CurrentImageSource == WebImageCollectionSource.Search ? GoogleImages : LocalImages; }
		}

		/// <summary>How much larger than fitted to the window the image shows.</summary>
		public static double ImageScaleFactor
		{
			get { return _imageScaleFactor; }
			set
			{
				if (_imageScaleFactor == value)
					return;
				_imageScaleFactor = value;
				if (ImageScaleFactorChanged != null)
					ImageScaleFactorChanged(null, EventArgs.Empty);
			}
		}

		/// <summary>The image after <paramref name="image"/> in its list; after the last comes the first.</summary>
		public static WebImage GetNextImage(WebImage image)
		{
			return GetImage(image, 1);
		}

		private static WebImage GetImage(WebImage image, int step)
		{
			List<WebImage> images = CurrentImages;
			int index = images.IndexOf(image);
			if (index < 0)
				return images.Count > 0 ? images[0] : null;
			return images[(index + step + images.Count) % images.Count];
		}

		private static void NextImage_Executed(object sender, CommandExecutedEventArgs e)
		{
			if (CurrentImage != null)
				ApplicationCommands.CurrentImage.Data = GetImage(CurrentImage, 1);
		}

		private static void PreviousImage_Executed(object sender, CommandExecutedEventArgs e)
		{
			if (CurrentImage != null)
				ApplicationCommands.CurrentImage.Data = GetImage(CurrentImage, -1);
		}

		private static void FetchGoogleImages_Executed(object sender, CommandExecutedEventArgs e)
		{
			GoogleImagesUtility.GetGoogleImages(ApplicationCommands.GoogleImagesSearchString.Data as string, Convert.ToInt32(ApplicationCommands.GoogleImageCount.Data), GoogleImages);
			if (GoogleImagesChanged != null)
				GoogleImagesChanged(null, EventArgs.Empty);
		}

		private static void LocalImagesLocation_DataChanged(object sender, CommandDataEventArgs e)
		{
			LocalImagesUtility.GetLocalImages((string)ApplicationCommands.LocalImagesLocation.Data, LocalImages);
			if (LocalImagesChanged != null)
				LocalImagesChanged(null, EventArgs.Empty);
		}

		public static void InvokeCurrentImageEffectApplied()
		{
			if (CurrentImageEffectApplied != null)
				CurrentImageEffectApplied(null, EventArgs.Empty);
		}

		public static void RotateCurrentImageClockwise()
		{
			RotateFlipCurrentImage(RotateFlipType.Rotate90FlipNone);
		}

		public static void RotateCurrentImageCounterclockwise()
		{
			RotateFlipCurrentImage(RotateFlipType.Rotate270FlipNone);
		}

		/// <summary>
		/// Rotates 32-bpp copies of the current image and its thumbnail: libgdiplus ends the
		/// program when it rotates a 24-bit image that has been drawn.
		/// </summary>
		private static void RotateFlipCurrentImage(RotateFlipType type)
		{
			ReplaceCurrentImages(image =>
			{
				Bitmap rotated = new Bitmap(image);
				rotated.RotateFlip(type);
				return rotated;
			});
		}

		/// <summary>Recolours the current image and its thumbnail.</summary>
		public static void ApplyColorMatrixToCurrentImage(ColorMatrix colorMatrix)
		{
			ReplaceCurrentImages(image => ApplyColorMatrix(image, colorMatrix));
		}

		/// <summary>
		/// Hands the current image and its thumbnail 32-bpp pictures that <paramref name="change"/>
		/// makes of them (an indexed image takes no drawing), so the pixels they show change; the
		/// images are private to WebImage, which has no setter for them.
		/// </summary>
		private static void ReplaceCurrentImages(Func<Image, Image> change)
		{
			if (CurrentImage == null || CurrentImage.Image == null)
				return;
			foreach (string name in new[] { "_Image", "_ImageThumbnail" })
			{
				FieldInfo field = typeof(WebImage).GetField(name, BindingFlags.Instance | BindingFlags.NonPublic);
				Image image = (Image)field.GetValue(CurrentImage);
				if (image == null)
					continue;
				lock (image)
				{
					field.SetValue(CurrentImage, change(image));
					image.Dispose();
				}
			}
			InvokeCurrentImageEffectApplied();
		}

		private static Image ApplyColorMatrix(Image image, ColorMatrix colorMatrix)
		{
			Bitmap result = new Bitmap(image.Width, image.Height);
			using (ImageAttributes attributes = new ImageAttributes())
			using (Graphics graphics = Graphics.FromImage(result))
			{
				attributes.SetColorMatrix(colorMatrix);
				graphics.DrawImage(image, new Rectangle(0, 0, image.Width, image.Height), 0, 0, image.Width, image.Height, GraphicsUnit.Pixel, attributes);
			}
			return result;
		}

		/// <summary>Adds <paramref name="brightness"/> (-1..1) to every colour channel.</summary>
		public static void AdjustBrightness(float brightness)
		{
			ApplyColorMatrixToCurrentImage(CreateColorMatrix(1, brightness));
		}

		/// <summary>Scales the channels' distance from middle grey by <paramref name="contrast"/> (0..3; 1 leaves the image as it is).</summary>
		public static void AdjustContrast(float contrast)
		{
			ApplyColorMatrixToCurrentImage(CreateColorMatrix(contrast, (1 - contrast) / 2));
		}

		private static ColorMatrix CreateColorMatrix(float scale, float offset)
		{
			return new ColorMatrix(new[]
			{
				new float[] { scale, 0, 0, 0, 0 },
				new float[] { 0, scale, 0, 0, 0 },
				new float[] { 0, 0, scale, 0, 0 },
				new float[] { 0, 0, 0, 1, 0 },
				new float[] { offset, offset, offset, 0, 1 }
			});
		}

		private static void GrayscaleImageEffect_Executed(object sender, CommandExecutedEventArgs e)
		{
			ApplyColorMatrixToCurrentImage(new ColorMatrix(new[]
			{
				new float[] { 0.299f, 0.299f, 0.299f, 0, 0 },
				new float[] { 0.587f, 0.587f, 0.587f, 0, 0 },
				new float[] { 0.114f, 0.114f, 0.114f, 0, 0 },
				new float[] { 0, 0, 0, 1, 0 },
				new float[] { 0, 0, 0, 0, 1 }
			}));
		}

		private static void SepiaImageEffect_Executed(object sender, CommandExecutedEventArgs e)
		{
			ApplyColorMatrixToCurrentImage(new ColorMatrix(new[]
			{
				new float[] { 0.393f, 0.349f, 0.272f, 0, 0 },
				new float[] { 0.769f, 0.686f, 0.534f, 0, 0 },
				new float[] { 0.189f, 0.168f, 0.131f, 0, 0 },
				new float[] { 0, 0, 0, 1, 0 },
				new float[] { 0, 0, 0, 0, 1 }
			}));
		}

		private static void NegativeImageEffect_Executed(object sender, CommandExecutedEventArgs e)
		{
			ApplyColorMatrixToCurrentImage(CreateColorMatrix(-1, 1));
		}
	}
}
