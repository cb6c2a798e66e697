/*
 * Fills a caller-supplied list with web images for a search string by calling the image search
 * service once and wrapping each result's full image URL and thumbnail URL in a WebImage.
 */
using System.Collections.Generic;
using Dordeza.Google.API.ImageSearch;
using System.Net;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.ImageViewerSample
{
    internal static class GoogleImagesUtility
    {
        public static void GetGoogleImages(string searchString, int imageCount, List<WebImage> images)
        {
            // The list is cleared first, so after a connection failure the caller is left with an
            // empty list, not stale entries.
            images.Clear();

            SearchResponse response;
            try
            {
                response = SearchService.SearchImages(searchString, 0, imageCount, true);
            }
            catch (WebException)
            {
                MessageBox.Show("Cannot connect to server.", "Image Viewer Sample");
                return;
            }

            foreach (SearchResult result in response.Results)
                images.Add(new WebImage(result.ImageUrl, result.ThumbnailUrl));
        }
    }
}
