// Stand-in for the image search library that ImageViewerSample calls (not in the repository; its
// service is on the internet): it searches the folder of images that the environment variable
// IMAGE_SEARCH_FOLDER names, matching the search words against the file names.
using System;
using System.Collections.Generic;
using System.IO;
using System.Net;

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

		/// <summary>
		/// The images of the folder whose file names hold every word of <paramref name="query"/>
		/// (ignoring case), in name order, from the <paramref name="start"/>th on, at most
		/// <paramref name="count"/>, as file:// addresses. A WebException tells that the folder
		/// cannot be reached, as an unreachable server would.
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
				string url = "file://" + Path.GetFullPath(file);
				results.Add(new SearchResult(url, url));
			}
			return new SearchResponse(results.ToArray());
		}
	}
}
