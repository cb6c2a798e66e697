/*
 * A scrollable canvas that turns left-button mouse strokes into polylines in the shared
 * Program.Drawing. Mouse down builds a Polyline from the current pen command values and adds it to
 * the drawing at once, mouse moves append points, and mouse up appends a last point and ends the
 * stroke. Points are kept in drawing coordinates (client point plus scroll offset), and
 * DrawingSize only grows to fit them until the drawing is cleared. Each paint renders the whole
 * drawing into a bitmap of DrawingSize and blits it shifted by the scroll offset.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Drawing.Drawing2D;

namespace Elegant.Ui.Samples.ScribbleSample
{
	internal class DrawingPanel : Panel
	{
		public DrawingPanel()
		{
			// Double buffering, with all painting done in WM_PAINT, keeps the frequent repaints
			// during a stroke from flickering.
			SetStyle(ControlStyles.DoubleBuffer, true);
			SetStyle(ControlStyles.AllPaintingInWmPaint, true);

			Program.Drawing.Changed += Drawing_Changed;

			SuspendLayout();
			try
			{
				_HorizontalScrollBar=new HorizontalScrollBar();
				_HorizontalScrollBar.SmallChange=1;
				_HorizontalScrollBar.ValueChanged+=HorizontalScrollBar_ValueChanged;
				Controls.Add(_HorizontalScrollBar);
				_HorizontalScrollBar.Dock=DockStyle.Bottom;

				_VerticalScrollBar=new VerticalScrollBar();
				_VerticalScrollBar.SmallChange=1;
				_VerticalScrollBar.ValueChanged+=VerticalScrollBar_ValueChanged;
				Controls.Add(_VerticalScrollBar);
				_VerticalScrollBar.Dock=DockStyle.Right;

				// Runs only after both bars exist, because each bar's range uses the other bar's
				// size.
				UpdateScrollBars();
			}
			finally
			{
				ResumeLayout();
			}
		}

		private void VerticalScrollBar_ValueChanged(object sender, EventArgs e)
		{
			_ScrollOffset.Y=_VerticalScrollBar.Value;

			Refresh();
		}

		private void HorizontalScrollBar_ValueChanged(object sender, EventArgs e)
		{
			_ScrollOffset.X=_HorizontalScrollBar.Value;

			Refresh();
		}

		/// <summary>
		/// The setter returns early on an equal size, so the scroll bars are recalculated only on a
		/// real change.
		/// </summary>
		private Size DrawingSize
		{
			get
			{
				return _DrawingSize;
			}
			set
			{
				if (_DrawingSize==value)
				{
					return;
				}

				_DrawingSize=value;
				UpdateScrollBars();
			}
		}

		private void UpdateScrollBars()
		{
			// The page is the visible width, that is, the panel width minus the vertical bar. With
			// a width of 400, a 17-pixel bar and a drawing 300 wide, the page is 383, which is at
			// least 300, so the bar is disabled. A drawing 800 wide enables it.
			_HorizontalScrollBar.LargeChange=Width-_VerticalScrollBar.Width;
			_HorizontalScrollBar.Maximum=_DrawingSize.Width;
			if (_HorizontalScrollBar.LargeChange>=_HorizontalScrollBar.Maximum)
			{
				_HorizontalScrollBar.Enabled=false;
			}
			else
			{
				_HorizontalScrollBar.Enabled=true;
			}

			_VerticalScrollBar.LargeChange=Height-_HorizontalScrollBar.Height;
			_VerticalScrollBar.Maximum=_DrawingSize.Height;
			if (_VerticalScrollBar.LargeChange>=_VerticalScrollBar.Maximum)
			{
				_VerticalScrollBar.Enabled=false;
			}
			else
			{
				_VerticalScrollBar.Enabled=true;
			}

			// Forces any pending repaint to run right away.
			Update();
		}

		protected override void OnSizeChanged(EventArgs e)
		{
			base.OnSizeChanged(e);

			UpdateScrollBars();
		}

		private void Drawing_Changed(object sender, EventArgs e)
		{
			if (Program.Drawing.PolylinesCount==0)
			{
				// After a clear, the size resets to empty, so OnPaint draws nothing and the bars
				// disable.
				DrawingSize=Size.Empty;
			}

			Invalidate();
		}

		protected override void OnPaint(PaintEventArgs e)
		{
			// A Bitmap cannot have a zero dimension, so an empty drawing skips painting.
			if (DrawingSize.Width==0 || DrawingSize.Height==0)
			{
				return;
			}

			using (Bitmap bitmap=new Bitmap(DrawingSize.Width, DrawingSize.Height))
			{
				using (Graphics g=Graphics.FromImage(bitmap))
				{
					Program.Drawing.Render(g);
				}

				// Negative offsets shift the image so that the scrolled-to part lands at the
				// client origin.
				e.Graphics.DrawImage(bitmap, -_ScrollOffset.X, -_ScrollOffset.Y);
			}
		}

		protected override void OnMouseDown(MouseEventArgs e)
		{
			base.OnMouseDown(e);

			if (!Enabled || e.Button!=MouseButtons.Left)
				return;

			// Clicks that fall on either scroll bar do not start a stroke. The point is taken to
			// screen coordinates and then into each bar's own client coordinates.
			Point pt=PointToScreen(new Point(e.X, e.Y));
			Rectangle rect=_VerticalScrollBar.ClientRectangle;
			if (rect.Contains(_VerticalScrollBar.PointToClient(pt)) || _HorizontalScrollBar.ClientRectangle.Contains(_HorizontalScrollBar.PointToClient(pt)))
				return;

			// Capture keeps move and up events coming while the pointer is outside the panel.
			Capture=true;

			// Enum.Parse needs each command's Data text to be a member name of its enum, or it
			// throws.
			_currentPolyline=new Polyline(
				(DashStyle)Enum.Parse(typeof(DashStyle), ApplicationCommands.PenDashStyle.Data.ToString()),
				Program.CurrentPenColor,
				Convert.ToInt32(ApplicationCommands.PenThickness.Data),
				(LineJoin)Enum.Parse(typeof(LineJoin), ApplicationCommands.LineJoinStyle.Data.ToString()),
				(LineCap)Enum.Parse(typeof(LineCap), ApplicationCommands.StartCap.Data.ToString()),
				(LineCap)Enum.Parse(typeof(LineCap), ApplicationCommands.EndCap.Data.ToString()),
				(DashCap)Enum.Parse(typeof(DashCap), ApplicationCommands.DashCap.Data.ToString()));

			// Example: e.X 50 with a horizontal offset of 100 stores x = 150.
			_currentPolyline.Points.Add(new PointF(e.X+_ScrollOffset.X, e.Y+_ScrollOffset.Y));

			// The stroke is in the drawing from its first point, but Polyline.Render skips it
			// until it has two points.
			Program.Drawing.AddPolyline(_currentPolyline);
		}

		protected override void OnMouseUp(MouseEventArgs e)
		{
			base.OnMouseUp(e);

			if (!Enabled || e.Button!=MouseButtons.Left || _currentPolyline==null)
				return;

			Capture=false;
			// The field is cleared before the bounds check, so later moves can no longer extend
			// this stroke.
			Polyline polyline=_currentPolyline;
			_currentPolyline=null;

			// A point left of or above the drawing origin is dropped; the stroke just ends without
			// it.
			if (e.X+_ScrollOffset.X<0 || e.Y+ _ScrollOffset.Y<0)
				return;

			CheckDrawingSizeIncreased(e);

			polyline.Points.Add(new PointF(e.X+_ScrollOffset.X, e.Y+_ScrollOffset.Y));
		}

		/// <summary>
		/// Grows each dimension to the point plus the current pen thickness, and never shrinks it.
		/// Example: x 380, thickness 5, width 300 gives a width of 385. Each growth reruns
		/// UpdateScrollBars through the setter.
		/// </summary>
		private void CheckDrawingSizeIncreased(MouseEventArgs e)
		{
			int thickness=Convert.ToInt32(ApplicationCommands.PenThickness.Data);
			if (e.X+_ScrollOffset.X+thickness>DrawingSize.Width)
			{
				DrawingSize=new Size(e.X+_ScrollOffset.X+thickness, DrawingSize.Height);
			}
			if (e.Y+_ScrollOffset.Y+thickness>DrawingSize.Height)
			{
				DrawingSize=new Size(DrawingSize.Width, e.Y+_ScrollOffset.Y+thickness);
			}
		}

		protected override void OnMouseMove(MouseEventArgs e)
		{
			base.OnMouseMove(e);

			// Moves outside a stroke are ignored; no button check is needed, since only mouse down
			// sets _currentPolyline.
			if (!Enabled || _currentPolyline==null)
				return;

			if (e.X+_ScrollOffset.X<0 || e.Y+_ScrollOffset.Y<0)
				return;

			CheckDrawingSizeIncreased(e);

			_currentPolyline.Points.Add(new PointF(e.X+_ScrollOffset.X, e.Y+_ScrollOffset.Y));
			// Appending a point raises no Drawing.Changed, so the panel invalidates itself.
			Invalidate();
		}

		private readonly HorizontalScrollBar _HorizontalScrollBar;
		private readonly VerticalScrollBar _VerticalScrollBar;
		/// <summary>
		/// Mirrors the scroll bar values; the bars set it, and it is added to every stored point.
		/// </summary>
		private Point _ScrollOffset;
		private Size _DrawingSize;
		/// <summary>
		/// Not null only between a left mouse down and the matching mouse up.
		/// </summary>
		private Polyline _currentPolyline;
	}
}
