using System;
using System.Drawing;
using System.IO;
using System.Drawing.Imaging;

namespace Elegant.Ui.Samples.ImageViewerSample
{
	class WebImageDownloadInitializedEventArgs : EventArgs
	{
		public readonly int ContentLength;

		public WebImageDownloadInitializedEventArgs(int contentLength)
		{
			this.ContentLength = contentLength;
		}
	}

	class WebImageDownloadProgressEventArgs : EventArgs
	{
		public readonly int ContentRead;

		public WebImageDownloadProgressEventArgs(int contentRead)
		{
			this.ContentRead = contentRead;
		}
	}

	class WebImage : IDisposable
	{
		private bool _Disposed;
		private int _ImageContentLength;
		private int _ImageContentRead;
		private int _ImageThumbnailContentLength;
		private int _ImageThumbnailContentRead;
		private Image _Image;
		private Image _ImageThumbnail;
		public readonly string ImageUrl;
		public readonly string ImageThumbnailUrl;
		private readonly WebImageDownloader ImageDownloader;
		private readonly WebImageDownloader ImageThumbnailDownloader;
		/// <summary>
		/// The box a locally generated thumbnail must fit inside, keeping its aspect ratio.
		/// </summary>
		private readonly Size _ThumbnailSize = new Size(100, 100);

		public WebImage(string imageUrl, string imageThumbnailUrl)
		{
			this.ImageUrl = imageUrl;
			this.ImageThumbnailUrl = imageThumbnailUrl;

			// The callbacks are passed as method groups, so each downloader reports back through
			// the protected virtual On methods below.
			this.ImageDownloader = new WebImageDownloader(
				this.ImageUrl,
				this.OnImageDownloadInitialized,
				this.OnImageDownloadProgress,
				this.OnImageDownloadComplete);

			this.ImageThumbnailDownloader = new WebImageDownloader(
				this.ImageThumbnailUrl,
				this.OnImageThumbnailDownloadInitialized,
				this.OnImageThumbnailDownloadProgress,
				this.OnImageThumbnailDownloadComplete);
		}

		/// <summary>
		/// The finalizer path only marks the object disposed. Dispose(false) frees nothing, so the
		/// images are released only through an explicit Dispose.
		/// </summary>
		~WebImage()
		{
			if (this._Disposed)
			{
				return;
			}

			this.Dispose(false);
			this._Disposed = true;
		}

		public void Dispose()
		{
			if (this._Disposed)
			{
				return;
			}

			GC.SuppressFinalize(this);
			this.Dispose(true);
			this._Disposed = true;
		}

		protected virtual void Dispose(bool disposing)
		{
			if (!disposing)
			{
				return;
			}

			if (this._Image != null)
			{
				this._Image.Dispose();
			}

			if (this._ImageThumbnail != null)
			{
				this._ImageThumbnail.Dispose();
			}
		}

		public static string GetImageFilePath(string imageUrl, Image image)
		{
			if (IsImageUrlLocal(imageUrl))
			{
				return imageUrl.Substring("file://".Length);
			}

			string directoryPath = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString());
			Directory.CreateDirectory(directoryPath);
			// The query and fragment are cut first, so photos/cat.jpg?size=2 becomes cat.jpg. An
			// empty result falls back to image, and characters not allowed in file names become
			// underscores.
			string fileName = GetFileNameFromWebUrl(imageUrl.Split('?', '#')[0]);
			if (string.IsNullOrEmpty(fileName))
			{
				fileName = "image";
			}
			foreach (char invalidChar in Path.GetInvalidFileNameChars())
			{
				fileName = fileName.Replace(invalidChar, '_');
			}
			string filePath = Path.Combine(directoryPath, fileName);
			image.Save(filePath, GetImageFormat(filePath));

			return filePath;
		}

		/// <summary>
		/// Takes the text after the last platform directory separator, or failing that after the
		/// last alternate separator. Returns null when neither occurs or the URL ends with the
		/// separator, so photos/ gives null.
		/// </summary>
		public static string GetFileNameFromWebUrl(string imageUrl)
		{
			int urlFilenameStartIndex = imageUrl.LastIndexOf(Path.DirectorySeparatorChar);

			if (urlFilenameStartIndex == -1)
			{
				urlFilenameStartIndex = imageUrl.LastIndexOf(Path.AltDirectorySeparatorChar);
			}

			if (urlFilenameStartIndex != -1)
			{
				urlFilenameStartIndex += 1;

				if (urlFilenameStartIndex < imageUrl.Length)
				{
					return imageUrl.Substring(urlFilenameStartIndex);
				}
			}

			return null;
		}

		/// <summary>
		/// The extension is matched case-insensitively, so .JPG gives Jpeg. Unknown or missing
		/// extensions fall back to the Png default.
		/// </summary>
		public static ImageFormat GetImageFormat(string imageFileName)
		{
			string extension = Path.GetExtension(imageFileName);
			ImageFormat imageFormat = ImageFormat.Png;

			switch (extension.ToLower())
			{
				case ".jpg":
					imageFormat = ImageFormat.Jpeg;
					break;
				case ".jpeg":
					imageFormat = ImageFormat.Jpeg;
					break;
				case ".png":
					imageFormat = ImageFormat.Png;
					break;
				case ".gif":
					imageFormat = ImageFormat.Gif;
					break;
				case ".bmp":
					imageFormat = ImageFormat.Bmp;
					break;
			}

			return imageFormat;
		}

		protected int ImageContentLength
		{
			get
			{
				return this._ImageContentLength;
			}
		}

		protected int ImageContentRead
		{
			get
			{
				return this._ImageContentRead;
			}
		}

		protected int ImageThumbnailContentLength
		{
			get
			{
				return this._ImageThumbnailContentLength;
			}
		}

		protected int ImageThumbnailContentRead
		{
			get
			{
				return this._ImageThumbnailContentRead;
			}
		}

		/// <summary>
		/// The rounded percentage of thumbnail bytes read, 0 until a content length is known. For
		/// example, 512 of 2048 gives 25; Convert.ToInt32 rounds halves to the nearest even number.
		/// </summary>
		public int ImageThumbnailDownloadPercentage
		{
			get
			{
				if (this.ImageThumbnailContentLength == 0)
				{
					return 0;
				}

				return Convert.ToInt32(((this.ImageThumbnailContentRead * 1.0) / ((this.ImageThumbnailContentLength * 1.0)) * 100.0));
			}
		}

		public int ImageDownloadPercentage
		{
			get
			{
				if (this.ImageContentLength == 0)
				{
					return 0;
				}

				return Convert.ToInt32(((this.ImageContentRead * 1.0) / ((this.ImageContentLength * 1.0)) * 100.0));
			}
		}

		public event EventHandler<WebImageDownloadInitializedEventArgs> ImageDownloadInitialized;
		public event EventHandler<WebImageDownloadProgressEventArgs> ImageDownloadProgress;
		public event EventHandler ImageDownloadComplete;
		public event EventHandler<WebImageDownloadInitializedEventArgs> ImageThumbnailDownloadInitialized;
		public event EventHandler<WebImageDownloadProgressEventArgs> ImageThumbnailDownloadProgress;
		public event EventHandler ImageThumbnailDownloadComplete;

		protected virtual void OnImageDownloadInitialized(int contentLength)
		{
			this._ImageContentLength = contentLength;

			// A local image has no separate thumbnail download, so the start of the main download
			// is also announced as the thumbnail's.
			if (IsImageUrlLocal(this.ImageUrl) && this.ImageThumbnailDownloadInitialized != null)
			{
				this.ImageThumbnailDownloadInitialized(this, new WebImageDownloadInitializedEventArgs(contentLength));
			}

			if (this.ImageDownloadInitialized != null)
			{
				this.ImageDownloadInitialized(this, new WebImageDownloadInitializedEventArgs(contentLength));
			}
		}

		protected virtual void OnImageDownloadProgress(int contentRead)
		{
			this._ImageContentRead = contentRead;

			if (IsImageUrlLocal(this.ImageUrl) && this.ImageThumbnailDownloadProgress != null)
			{
				this.ImageThumbnailDownloadProgress(this, new WebImageDownloadProgressEventArgs(contentRead));
			}

			if (this.ImageDownloadProgress != null)
			{
				this.ImageDownloadProgress(this, new WebImageDownloadProgressEventArgs(contentRead));
			}
		}

		protected virtual void OnImageDownloadComplete(Image image)
		{
			this._Image = image;

			// A local image gets its thumbnail by scaling the loaded image rather than from a
			// second download.
			if (IsImageUrlLocal(this.ImageUrl) && this._Image != null)
			{
				this._ImageThumbnail = GetImageThumbnail(this._Image, this._ThumbnailSize);
			}

			if (IsImageUrlLocal(this.ImageUrl) && this.ImageThumbnailDownloadComplete != null)
			{
				this.ImageThumbnailDownloadComplete(this, EventArgs.Empty);
			}

			if (this.ImageDownloadComplete != null)
			{
				this.ImageDownloadComplete(this, EventArgs.Empty);
			}
		}

		/// <summary>
		/// Scales by the larger of the two ratios so that both sides fit. A 400x200 image in the
		/// 100x100 box gives factors 4 and 2, uses 4, and yields 100x50. An image already within
		/// the box keeps its size.
		/// </summary>
		private static Image GetImageThumbnail(Image image, Size thumbnailSize)
		{
			if (image == null)
			{
				return null;
			}

			Size thumbnailImageSize = image.Size;

			if (image.Width > thumbnailSize.Width || image.Height > thumbnailSize.Height)
			{
				float widthFactor = ((float)image.Width / thumbnailSize.Width);
				float heightFactor = ((float)image.Height / thumbnailSize.Height);
				float factor = (widthFactor > heightFactor ? widthFactor : heightFactor);

				thumbnailImageSize.Width = Convert.ToInt32(thumbnailImageSize.Width / factor);
				thumbnailImageSize.Height = Convert.ToInt32(thumbnailImageSize.Height / factor);
			}

			return new Bitmap(image, thumbnailImageSize);
		}

		protected virtual void OnImageThumbnailDownloadInitialized(int contentLength)
		{
			this._ImageThumbnailContentLength = contentLength;

			if (this.ImageThumbnailDownloadInitialized != null)
			{
				this.ImageThumbnailDownloadInitialized(this, new WebImageDownloadInitializedEventArgs(contentLength));
			}
		}

		protected virtual void OnImageThumbnailDownloadProgress(int contentRead)
		{
			this._ImageThumbnailContentRead = contentRead;

			if (this.ImageThumbnailDownloadProgress != null)
			{
				this.ImageThumbnailDownloadProgress(this, new WebImageDownloadProgressEventArgs(contentRead));
			}
		}

		protected virtual void OnImageThumbnailDownloadComplete(Image image)
		{
			this._ImageThumbnail = image;

			if (this.ImageThumbnailDownloadComplete != null)
			{
				this.ImageThumbnailDownloadComplete(this, EventArgs.Empty);
			}
		}

		/// <summary>
		/// Lazy: the first read starts the download and returns null, and the value appears only
		/// after the completion callback runs. Each further read while the value is still null
		/// calls StartDownload again.
		/// </summary>
		public Image Image
		{
			get
			{
				if (this._Image == null)
				{
					this.ImageDownloader.StartDownload();
				}

				return this._Image;
			}
		}

		public Image ImageThumbnail
		{
			get
			{
				if (this._ImageThumbnail == null)
				{
					// A local thumbnail URL is served by the main image download, whose completion
					// builds the thumbnail.
					if (IsImageUrlLocal(this.ImageThumbnailUrl))
					{
						this.ImageDownloader.StartDownload();
					}
					else
					{
						this.ImageThumbnailDownloader.StartDownload();
					}
				}

				return this._ImageThumbnail;
			}
		}

		public static bool IsImageUrlLocal(string imageUrl)
		{
			return imageUrl.StartsWith("file://");
		}

		public bool ImageDownloadError
		{
			get
			{
				return this.ImageDownloader.DownloadError;
			}
		}

		/// <summary>
		/// For a local image URL the thumbnail comes from the main download, so that download's
		/// error is reported.
		/// </summary>
		public bool ImageThumbnailDownloadError
		{
			get
			{
				if (IsImageUrlLocal(this.ImageUrl))
				{
					return this.ImageDownloader.DownloadError;
				}

				return this.ImageThumbnailDownloader.DownloadError;
			}
		}
	}
}
