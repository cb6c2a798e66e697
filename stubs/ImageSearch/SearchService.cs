// Stand-in for the image search library that ImageViewerSample calls (not in the repository; its
// service is on the internet): it searches the folder of images that the environment variable
// IMAGE_SEARCH_FOLDER names, matching the search words against the file names, and serves the
// images and their thumbnails over HTTP on this machine (127.0.0.1), as the service's hosts would.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Drawing.Imaging;
using System.IO;
using System.Net;
using System.Net.Sockets;
using System.Threading;

namespace Dordeza.Google.API.ImageSearch
{
	/// <summary>One found image: the addresses of the image and of its thumbnail.</summary>
	public class SearchResult
	{
		public SearchResult(string imageUrl, string thumbnailUrl)
		{
			ImageUrl = imageUrl;
			ThumbnailUrl = thumbnailUrl;
		}

		public string ImageUrl { get; private set; }
		public string ThumbnailUrl { get; private set; }
	}

	public class SearchResponse
	{
		public SearchResponse(SearchResult[] results)
		{
			Results = results;
		}

		public SearchResult[] Results { get; private set; }
	}

	public static class SearchService
	{
		/// <summary>The environment variable that names the folder searched.</summary>
		public const string FolderVariable = "IMAGE_SEARCH_FOLDER";

		private static readonly string[] _extensions = { ".jpg", ".jpeg", ".png", ".gif", ".bmp" };
		private static string _address;

		/// <summary>
		/// The images of the folder whose file names hold every word of <paramref name="query"/>
		/// (ignoring case), in name order, from the <paramref name="start"/>th on, at most
		/// <paramref name="count"/>, as http:// addresses of this machine's server. A WebException
		/// tells that the folder cannot be reached, as an unreachable server would.
		/// </summary>
		public static SearchResponse SearchImages(string query, int start, int count, bool safeSearch)
		{
			string folder = Environment.GetEnvironmentVariable(FolderVariable);
			if (string.IsNullOrEmpty(folder) || !Directory.Exists(folder))
				throw new WebException("The image folder " + FolderVariable + " names cannot be reached.", WebExceptionStatus.ConnectFailure);
			string[] words = (query ?? "").ToLowerInvariant().Split(new[] { ' ', '\t' }, StringSplitOptions.RemoveEmptyEntries);
			string[] files = Directory.GetFiles(folder);
			Array.Sort(files, StringComparer.OrdinalIgnoreCase);
			List<SearchResult> results = new List<SearchResult>();
			int skipped = 0;
			foreach (string file in files)
			{
				if (results.Count >= count)
					break;
				if (Array.IndexOf(_extensions, Path.GetExtension(file).ToLowerInvariant()) < 0 || !Array.TrueForAll(words, w => Path.GetFileNameWithoutExtension(file).ToLowerInvariant().Contains(w)))
					continue;
				if (skipped++ < start)
					continue;
				string name = Uri.EscapeDataString(Path.GetFileName(file));
				results.Add(new SearchResult(Address + name, Address + "thumbnail/" + name));
			}
			return new SearchResponse(results.ToArray());
		}

		/// <summary>The address of the server of the folder's images, started on first use on a free port of 127.0.0.1.</summary>
		private static string Address
		{
			get
			{
				if (_address != null)
					return _address;
				TcpListener free = new TcpListener(IPAddress.Loopback, 0);
				free.Start();
				_address = "http://127.0.0.1:" + ((IPEndPoint)free.LocalEndpoint).Port + "/";
				free.Stop();
				HttpListener listener = new HttpListener();
				listener.Prefixes.Add(_address);
				listener.Start();
				new Thread(() =>
				{
					while (true)
						ThreadPool.QueueUserWorkItem(Serve, listener.GetContext());
				}) { IsBackground = true }.Start();
				return _address;
			}
		}

		/// <summary>Answers with the image of the folder that the address names; a missing one ends the connection.</summary>
		private static void Serve(object state)
		{
			HttpListenerContext context = (HttpListenerContext)state;
			try
			{
				byte[] data = Read(context.Request.Url.AbsolutePath);
				context.Response.ContentLength64 = data.Length;
				context.Response.OutputStream.Write(data, 0, data.Length);
				context.Response.Close();
			}
			catch (Exception)
			{
				context.Response.Abort();
			}
		}

		/// <summary>The file of "/name", or for "/thumbnail/name" a PNG of it fitted into 100x100.</summary>
		private static byte[] Read(string path)
		{
			string name = Uri.UnescapeDataString(path.Substring(path.LastIndexOf('/') + 1));
			string file = Path.Combine(Environment.GetEnvironmentVariable(FolderVariable), Path.GetFileName(name));
			if (!path.StartsWith("/thumbnail/"))
				return File.ReadAllBytes(file);
			using (Image image = Image.FromFile(file))
			{
				float factor = Math.Max(1f, Math.Max(image.Width / 100f, image.Height / 100f));
				using (Bitmap thumbnail = new Bitmap(image, (int)(image.Width / factor), (int)(image.Height / factor)))
				using (MemoryStream stream = new MemoryStream())
				{
					thumbnail.Save(stream, ImageFormat.Png);
					return stream.ToArray();
				}
			}
		}
	}
}
