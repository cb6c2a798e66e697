/*
 * Names where a web image collection comes from: a search or local images.
 */
using Elegant.Ui.Samples.ImageViewerSample.Properties;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.ImageViewerSample
{
    enum WebImageCollectionSource
    {
        Search,
        Local
    }
}
