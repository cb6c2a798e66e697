/*
 * Arranges the child controls in one horizontal row. The row is centered horizontally, each child
 * is centered vertically within the display rectangle, and neighbours are separated by
 * ControlsSpacing pixels.
 */
using System.Windows.Forms;
using System.Drawing;

namespace Elegant.Ui.Samples.NavigationBarSample
{
	class CenteringHorizontalStackPanel : Panel
	{
		#region Private Fields

		private int _ControlsSpacing = 5;

		#endregion

		public CenteringHorizontalStackPanel()
		{
			SetStyle(ControlStyles.SupportsTransparentBackColor, true);
		}

		protected override void OnLayout(LayoutEventArgs levent)
		{
			var displayRectangle = DisplayRectangle;

			// Example: a width of 200 with children 50 and 30 wide and spacing 5 gives a total of
			// 85, so x = Left + 115/2 = Left + 57. A row wider than the panel gives a negative
			// offset, and the children overflow both edges.
			int x = displayRectangle.Left + (displayRectangle.Width - GetTotalControlsWidth()) / 2;

			foreach (System.Windows.Forms.Control control in Controls)
			{
				control.Bounds = new Rectangle(x, displayRectangle.Top + (displayRectangle.Height - control.Height) / 2, control.Width, control.Height);
				x += control.Width + ControlsSpacing;
			}
		}
	
		private int GetTotalControlsWidth()
		{
			int totalWidth = 0;
			foreach (var control in Controls)
			{
				totalWidth += ((System.Windows.Forms.Control)control).Width;
			}
			totalWidth += ControlsSpacing * (Controls.Count - 1);
			return totalWidth;
		}

		public int ControlsSpacing
		{
			get
			{
				return _ControlsSpacing;
            }
			set
			{
				_ControlsSpacing = value;
            }
		}
	}
}
