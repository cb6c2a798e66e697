using System.Collections.Generic;
using System.IO;

namespace Elegant.Ui.Samples.ImageViewerSample
{
    internal static class LocalImagesUtility
    {
        public static void GetLocalImages(string directoryPath, List<WebImage> images)
        {
            images.Clear();

            var files = Directory.GetFiles(directoryPath, "*.*");
            foreach (var file in files)
            {
                var extension = Path.GetExtension(file).ToLower();
                // The extension is lowered first, so PHOTO.JPG yields .jpg and is kept, while
                // .tiff is skipped.
                if (extension != ".jpg" && extension != ".jpeg" && extension != ".png" && extension != ".bmp" &&
                    extension != ".gif")
                {
                    continue;
                }
                var webImage = "file://" + file;
                images.Add(new WebImage(webImage, webImage));
            }
        }
    }
}
