// Stand-in for the Elegant.Ui library (not in the repository): the progress bar.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	/// <summary>A bar filled in proportion of its value between its minimum and maximum.</summary>
	[ToolboxItem(true)]
	public partial class ProgressBar : Control
	{
		private int _minimum;
		private int _maximum = 100;
		private int _value;

		public int DesiredWidth { get; set; }

		public int Minimum
		{
			get { return _minimum; }
			set { _minimum = value; Invalidate(); }
		}

		public int Maximum
		{
			get { return _maximum; }
			set { _maximum = value; Invalidate(); }
		}

		public int Value
		{
			get { return _value; }
			set
			{
				if (value < _minimum || value > _maximum)
					throw new ArgumentOutOfRangeException("value");
				_value = value;
				Invalidate();
			}
		}

		public override Size GetPreferredSize(Size proposedSize)
		{
			return new Size(DesiredWidth > 0 ? DesiredWidth : 100, 19);
		}

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			Rectangle r = new Rectangle(0, 2, Width - 1, Height - 5);
			int range = Math.Max(1, _maximum - _minimum);
			using (Brush brush = new SolidBrush(Palette.Pressed))
				e.Graphics.FillRectangle(brush, r.Left, r.Top, r.Width * (_value - _minimum) / range, r.Height);
			using (Pen pen = new Pen(Palette.Border))
				e.Graphics.DrawRectangle(pen, r);
		}
	}
}
