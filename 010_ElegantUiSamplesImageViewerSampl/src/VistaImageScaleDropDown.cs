using System.Drawing;
using System.Windows.Forms;

using Elegant.Ui.Samples.ImageViewerSample.Properties;

namespace Elegant.Ui.Samples.ImageViewerSample
{
	/// <summary>
	/// The zoom drop-down of the bottom pane: it paints one bitmap per state over the plain
	/// drop-down and opens the image zoom popup.
	/// </summary>
	internal class VistaImageScaleDropDown : DropDown
	{
		private static readonly Bitmap[] _images = { Resources.ImageScaleDropDownNormal, Resources.ImageScaleDropDownHovered, Resources.ImageScaleDropDownPressed, Resources.ImageScaleDropDownDisabled };

		public VistaImageScaleDropDown()
		{
			UseVisualThemeForBackground = false;
			BackColor = Color.Transparent;
		}

		protected override void PaintBackground(PaintEventArgs e)
		{
			base.PaintBackground(e);
			Bitmap image = _images[!Enabled ? 3 : IsMouseDown || (Popup != null && Popup.IsShown) ? 2 : IsHovered ? 1 : 0];
			e.Graphics.DrawImage(image, ClientRectangle);
		}
	}
}
