/*
 * Gallery whose items come from Program.GoogleImages and are rebuilt through InitializeItems each
 * time Program raises GoogleImagesChanged.
 */
namespace Elegant.Ui.Samples.ImageViewerSample
{
    using System.Collections.Generic;

    internal class GoogleImagesGallery : ImagesGalleryBase
    {
        public GoogleImagesGallery()
        {
            Program.GoogleImagesChanged += new System.EventHandler(Program_GoogleImagesChanged);
        }

        protected override List<WebImage> ImagesSource
        {
            get { return Program.GoogleImages; }
        }

        private void Program_GoogleImagesChanged(object sender, System.EventArgs e)
        {
            InitializeItems();
        }
    }
}
