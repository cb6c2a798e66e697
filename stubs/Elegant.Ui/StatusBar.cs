// Stand-in for the Elegant.Ui library (not in the repository): the status bar and its areas.
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	public partial class StatusBar : Control
	{
		public StatusBar()
		{
			UseVisualThemeForBackground = true;
			Height = 23;
		}

		public StatusBarControlsArea ControlsArea { get; set; }
		public StatusBarNotificationsArea NotificationsArea { get; set; }

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			using (Pen pen = new Pen(Palette.Border))
				e.Graphics.DrawLine(pen, 0, 0, Width, 0);
		}
	}

	/// <summary>An area of the status bar that lays out its panes from left to right.</summary>
	public abstract partial class StatusBarAreaBase : Control
	{
		protected override void OnLayout(LayoutEventArgs levent)
		{
			base.OnLayout(levent);
			int x = 0;
			foreach (System.Windows.Forms.Control control in Controls)
			{
				if (IsHidden(control))
					continue;
				int width = control.AutoSize ? control.GetPreferredSize(Size.Empty).Width : control.Width;
				control.SetBounds(x, 0, width, Height);
				x += width;
			}
		}

		public override Size GetPreferredSize(Size proposedSize)
		{
			int width = 0;
			foreach (System.Windows.Forms.Control control in Controls)
				width += control.AutoSize ? control.GetPreferredSize(Size.Empty).Width : control.Width;
			return new Size(Math.Max(width, MinimumSize.Width), 23);
		}
	}

	public partial class StatusBarNotificationsArea : StatusBarAreaBase
	{
	}

	public partial class StatusBarControlsArea : StatusBarAreaBase
	{
	}

	/// <summary>A pane of the status bar; sized to its controls when AutoSize is set.</summary>
	public partial class StatusBarPane : Control
	{
		public StatusBarPane()
		{
			Padding = new Padding(5, 2, 5, 1);
		}

		protected override void OnLayout(LayoutEventArgs levent)
		{
			base.OnLayout(levent);
			int x = Padding.Left;
			foreach (System.Windows.Forms.Control control in Controls)
			{
				Size size = control.GetPreferredSize(Size.Empty);
				control.SetBounds(x, Padding.Top, size.Width, Height - Padding.Vertical);
				x += size.Width;
			}
			if (AutoSize)
			{
				int width = Math.Max(MinimumSize.Width, x + Padding.Right);
				if (Width != width)
				{
					Width = width;
					if (Parent != null)
						Parent.PerformLayout();
				}
			}
		}

		public override Size GetPreferredSize(Size proposedSize)
		{
			int width = Padding.Horizontal;
			foreach (System.Windows.Forms.Control control in Controls)
				width += control.GetPreferredSize(Size.Empty).Width;
			return new Size(Math.Max(width, MinimumSize.Width), 23);
		}

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			using (Pen pen = new Pen(Palette.Border))
				e.Graphics.DrawLine(pen, Width - 1, 3, Width - 1, Height - 4);
		}
	}
}
