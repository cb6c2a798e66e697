/*
 * A splitter that allows and starts with a transparent background colour.
 */
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.NavigationBarSample
{
    internal class SpaceSplitter : Splitter
    {
        public SpaceSplitter()
        {
            SetStyle(ControlStyles.SupportsTransparentBackColor, true);
            BackColor = Color.Transparent;
        }
    }
}
