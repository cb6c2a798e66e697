using System.Drawing;

namespace Elegant.Ui.Samples.ImageViewerSample
{
	/// <summary>
	/// The popup of the zoom drop-down: the vertical zoom slider, shown above the drop-down and
	/// centred on it.
	/// </summary>
	internal class ImageZoomPopup : Popup
	{
		public ImageZoomPopup(DropDown dropDown)
		{
			PlacementMode = PopupPlacementMode.Top;
			Size = new Size(32, 150);
			PlacementOffset = new Size((dropDown.Width - Width) / 2, 0);
			Controls.Add(new ImageZoomTrackBar());
		}
	}
}
