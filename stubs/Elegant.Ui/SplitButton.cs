// Stand-in for the Elegant.Ui library (not in the repository): split buttons and menu buttons.
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	/// <summary>
	/// A button with two parts: a click on the button part executes the bound command, a click on
	/// the arrow part opens the popup.
	/// </summary>
	public partial class SplitButton : Button
	{
		private const int ArrowPartSize = 14;
		private readonly ScreenTip _buttonScreenTip = new ScreenTip();
		private readonly ScreenTip _dropDownScreenTip = new ScreenTip();

		public Popup Popup { get; set; }
		public string DropDownKeyTip { get; set; }

		public ScreenTip ButtonScreenTip
		{
			get { return _buttonScreenTip; }
		}

		public ScreenTip DropDownScreenTip
		{
			get { return _dropDownScreenTip; }
		}

		/// <summary>The arrow part: the bottom of a tall button, the right end of a small one.</summary>
		private Rectangle ArrowPartBounds
		{
			get { return Height >= 40 ? new Rectangle(0, Height - ArrowPartSize - 4, Width, ArrowPartSize + 4) : new Rectangle(Width - ArrowPartSize, 0, ArrowPartSize, Height); }
		}

		protected override void OnMouseClick(MouseEventArgs e)
		{
			if (e.Button == MouseButtons.Left && ArrowPartBounds.Contains(e.Location))
				OpenPopup();
			base.OnMouseClick(e);
		}

		protected override void OnClick(EventArgs e)
		{
			Point p = PointToClient(MousePosition);
			if (MouseButtons == MouseButtons.None || !ArrowPartBounds.Contains(p))
				base.OnClick(e);
		}

		/// <summary>Opens the popup below the button, or closes it when open, as the arrow part does.</summary>
		public void OpenPopup()
		{
			if (Popup == null)
				return;
			if (Popup.IsShown)
				Popup.Hide();
			else
				Popup.Show(this);
		}

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			base.OnPaintForeground(e);
			Rectangle arrow = ArrowPartBounds;
			using (Pen pen = new Pen(Palette.Border))
			{
				if (IsHovered)
				{
					if (Height >= 40)
						e.Graphics.DrawLine(pen, 0, arrow.Top, Width, arrow.Top);
					else
						e.Graphics.DrawLine(pen, arrow.Left, 0, arrow.Left, Height);
				}
			}
			int x = arrow.Left + arrow.Width / 2 - 3, y = arrow.Top + arrow.Height / 2 - 1;
			using (Brush brush = new SolidBrush(Palette.Foreground))
				e.Graphics.FillPolygon(brush, new[] { new Point(x, y), new Point(x + 6, y), new Point(x + 3, y + 3) });
		}
	}

	/// <summary>A button of a menu.</summary>
	public partial class MenuButton : Button
	{
	}
}
