/*
 * A gallery whose items come from the shared Program.LocalImages list and are rebuilt whenever
 * Program raises LocalImagesChanged.
 */
using System;
using System.Collections.Generic;
using Elegant.Ui.Samples.ImageViewerSample.Properties;

namespace Elegant.Ui.Samples.ImageViewerSample
{
    class LocalImagesGallery : ImagesGalleryBase
    {
        #region MembersCtor

        public LocalImagesGallery()
        {
            Program.LocalImagesChanged += new EventHandler(Program_LocalImagesChanged);
        }

        #endregion

        #region MembersOverride

        protected override List<WebImage> ImagesSource
        {
            get { return Program.LocalImages; }
        }

        #endregion

        #region MembersPrivate

        /// <summary>
        /// Rebuilds the items through the base class's InitializeItems so the gallery follows the
        /// shared list.
        /// </summary>
        private void Program_LocalImagesChanged(object sender, EventArgs e)
        {
            InitializeItems();
        }

        #endregion
    }
}
