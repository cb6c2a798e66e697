// Stand-in for the Elegant.Ui library (not in the repository): scroll bars.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	/// <summary>Paints the parts of a scroll bar in place of its own plain look.</summary>
	public interface IScrollBarPaintManager : IDisposable
	{
		void PaintButton(ScrollBarButton control, Graphics g);
		void PaintThumb(ScrollBarThumb control, Graphics g);
		void PaintTrack(ScrollBarTrack control, Graphics g);
		void PaintScrollBar(ScrollBarBase control, Graphics g);
	}

	/// <summary>A part of a scroll bar as its paint manager sees it: its size and whether the mouse is over it.</summary>
	public abstract partial class ScrollBarPart : Control
	{
		public bool Hovered { get; internal set; }
	}

	public partial class ScrollBarButton : ScrollBarPart
	{
	}

	public partial class ScrollBarThumb : ScrollBarPart
	{
	}

	public partial class ScrollBarTrack : ScrollBarPart
	{
	}

	/// <summary>
	/// A scroll bar with WinForms' rules: Value runs from Minimum to Maximum - LargeChange + 1.
	/// Its arrows step by SmallChange, the track by LargeChange, and the thumb can be dragged.
	/// </summary>
	public abstract partial class ScrollBarBase : Control
	{
		private int _minimum;
		private int _maximum = 100;
		private int _value;
		private int _smallChange = 1;
		private int _largeChange = 10;
		private int _dragOffset = -1;
		private readonly ScrollBarButton _previousButton = new ScrollBarButton();
		private readonly ScrollBarButton _nextButton = new ScrollBarButton();
		private readonly ScrollBarThumb _thumb = new ScrollBarThumb();
		private readonly ScrollBarTrack _track = new ScrollBarTrack();

		public IScrollBarPaintManager CustomPaintManager { get; set; }
		private Part _hoveredPart;
		private Part _pressedPart;

		private enum Part
		{
			None,
			PreviousButton,
			PreviousTrack,
			Thumb,
			NextTrack,
			NextButton,
		}

		protected abstract bool IsVertical { get; }

		public int Minimum
		{
			get { return _minimum; }
			set { _minimum = value; if (_maximum < value) _maximum = value; Value = _value; Invalidate(); }
		}

		public int Maximum
		{
			get { return _maximum; }
			set { _maximum = value; if (_minimum > value) _minimum = value; Value = _value; Invalidate(); }
		}

		public int SmallChange
		{
			get { return _smallChange; }
			set { _smallChange = Math.Max(0, value); }
		}

		/// <summary>The page size; a negative one is taken as 0.</summary>
		public int LargeChange
		{
			get { return _largeChange; }
			set { _largeChange = Math.Max(0, value); Value = _value; Invalidate(); }
		}

		/// <summary>The largest value the user can scroll to.</summary>
		public int MaximumValue
		{
			get { return Math.Max(_minimum, _maximum - Math.Max(_largeChange, 1) + 1); }
		}

		public int Value
		{
			get { return _value; }
			set
			{
				int clamped = Math.Max(_minimum, Math.Min(value, MaximumValue));
				if (clamped == _value)
					return;
				_value = clamped;
				Invalidate();
				OnValueChanged(EventArgs.Empty);
			}
		}

		public event EventHandler ValueChanged;
		public event ScrollEventHandler Scroll;

		protected virtual void OnValueChanged(EventArgs e)
		{
			ValueChanged?.Invoke(this, e);
		}

		private int Length
		{
			get { return IsVertical ? Height : Width; }
		}

		private int Thickness
		{
			get { return IsVertical ? Width : Height; }
		}

		private Rectangle Oriented(int start, int length)
		{
			return IsVertical ? new Rectangle(0, start, Width, length) : new Rectangle(start, 0, length, Height);
		}

		protected Rectangle PreviousButtonBounds
		{
			get { return Oriented(0, Thickness); }
		}

		protected Rectangle NextButtonBounds
		{
			get { return Oriented(Length - Thickness, Thickness); }
		}

		protected Rectangle ThumbBounds
		{
			get
			{
				int track = Math.Max(0, Length - 2 * Thickness);
				int range = Math.Max(1, _maximum - _minimum + 1);
				int thumb = Math.Max(8, Math.Min(track, track * Math.Max(_largeChange, 1) / range));
				int travel = Math.Max(0, track - thumb);
				int span = Math.Max(1, MaximumValue - _minimum);
				return Oriented(Thickness + travel * (_value - _minimum) / span, thumb);
			}
		}

		private void ScrollBy(int delta, ScrollEventType type)
		{
			Value = _value + delta;
			Scroll?.Invoke(this, new ScrollEventArgs(type, _value));
		}

		protected override void OnMouseDown(MouseEventArgs e)
		{
			base.OnMouseDown(e);
			if (!Enabled || e.Button != MouseButtons.Left)
				return;
			int position = IsVertical ? e.Y : e.X;
			Rectangle thumb = ThumbBounds;
			_pressedPart = PartAt(e.Location);
			Invalidate();
			if (_pressedPart == Part.PreviousButton)
				ScrollBy(-_smallChange, ScrollEventType.SmallDecrement);
			else if (_pressedPart == Part.NextButton)
				ScrollBy(_smallChange, ScrollEventType.SmallIncrement);
			else if (_pressedPart == Part.Thumb)
				_dragOffset = position - (IsVertical ? thumb.Top : thumb.Left);
			else if (_pressedPart == Part.PreviousTrack)
				ScrollBy(-_largeChange, ScrollEventType.LargeDecrement);
			else
				ScrollBy(_largeChange, ScrollEventType.LargeIncrement);
		}

		protected override void OnMouseMove(MouseEventArgs e)
		{
			base.OnMouseMove(e);
			if (PartAt(e.Location) != _hoveredPart)
			{
				_hoveredPart = PartAt(e.Location);
				Invalidate();
			}
			if (_dragOffset < 0)
				return;
			int track = Math.Max(1, Length - 2 * Thickness - (IsVertical ? ThumbBounds.Height : ThumbBounds.Width));
			int position = (IsVertical ? e.Y : e.X) - _dragOffset - Thickness;
			Value = _minimum + (int)Math.Round((double)position * (MaximumValue - _minimum) / track);
			Scroll?.Invoke(this, new ScrollEventArgs(ScrollEventType.ThumbTrack, _value));
		}

		protected override void OnMouseUp(MouseEventArgs e)
		{
			base.OnMouseUp(e);
			_dragOffset = -1;
			_pressedPart = Part.None;
			Invalidate();
		}

		protected override void OnMouseLeave(EventArgs e)
		{
			base.OnMouseLeave(e);
			_hoveredPart = Part.None;
			Invalidate();
		}

		private Part PartAt(Point point)
		{
			int position = IsVertical ? point.Y : point.X;
			Rectangle thumb = ThumbBounds;
			if (PreviousButtonBounds.Contains(point))
				return Part.PreviousButton;
			if (NextButtonBounds.Contains(point))
				return Part.NextButton;
			if (thumb.Contains(point))
				return Part.Thumb;
			return position < (IsVertical ? thumb.Top : thumb.Left) ? Part.PreviousTrack : Part.NextTrack;
		}

		/// <summary>The part's state in the theme's glyph names.</summary>
		private string PartState(Part part)
		{
			return !Enabled ? "Disabled" : _pressedPart == part ? "Pressed" : _hoveredPart == part ? "Hovered" : "Normal";
		}

		/// <summary>
		/// Paints the buttons, the track on both sides of the thumb and the thumb with the current
		/// theme's scroll-bar glyphs for their state; false when the theme has none. A disabled
		/// scroll bar shows no thumb.
		/// </summary>
		private bool PaintThemeGlyphs(Graphics g)
		{
			string prefix = IsVertical ? "VerticalScrollBar" : "HorizontalScrollBar";
			if (SkinManager.GetGlyph(prefix + "NormalThumbGlyph") == null)
				return false;
			Rectangle thumb = Enabled ? ThumbBounds : Oriented(Length - Thickness, 0);
			Rectangle previous = PreviousButtonBounds, next = NextButtonBounds;
			PaintThemeGlyph(g, prefix + "Previous" + PartState(Part.PreviousTrack) + "TrackGlyph", IsVertical ? Rectangle.FromLTRB(0, previous.Bottom, Width, thumb.Top) : Rectangle.FromLTRB(previous.Right, 0, thumb.Left, Height));
			PaintThemeGlyph(g, prefix + "Next" + PartState(Part.NextTrack) + "TrackGlyph", IsVertical ? Rectangle.FromLTRB(0, thumb.Bottom, Width, next.Top) : Rectangle.FromLTRB(thumb.Right, 0, next.Left, Height));
			PaintThemeGlyph(g, prefix + PartState(Part.PreviousButton) + "PreviousButtonGlyph", previous);
			PaintThemeGlyph(g, prefix + PartState(Part.NextButton) + "NextButtonGlyph", next);
			if (Enabled)
			{
				PaintThemeGlyph(g, prefix + PartState(Part.Thumb) + "ThumbGlyph", thumb);
				PaintThemeGlyph(g, prefix + PartState(Part.Thumb) + "ThumbGripperGlyph", thumb);
			}
			return true;
		}

		/// <summary>Paints a part through the paint manager, the part's bounds at the origin.</summary>
		private void PaintPart(Graphics g, ScrollBarPart part, Rectangle bounds, bool hovered, Action<Graphics> paint)
		{
			part.Bounds = bounds;
			part.Hovered = hovered;
			System.Drawing.Drawing2D.GraphicsState state = g.Save();
			g.TranslateTransform(bounds.Left, bounds.Top);
			paint(g);
			g.Restore(state);
		}

		protected override void OnEnabledChanged(EventArgs e)
		{
			base.OnEnabledChanged(e);
			Invalidate();
		}

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			Graphics g = e.Graphics;
			IScrollBarPaintManager paintManager = CustomPaintManager;
			if (paintManager != null)
			{
				paintManager.PaintScrollBar(this, g);
				PaintPart(g, _track, ClientRectangle, false, pg => paintManager.PaintTrack(_track, pg));
				PaintPart(g, _previousButton, PreviousButtonBounds, _hoveredPart == Part.PreviousButton, pg => paintManager.PaintButton(_previousButton, pg));
				PaintPart(g, _nextButton, NextButtonBounds, _hoveredPart == Part.NextButton, pg => paintManager.PaintButton(_nextButton, pg));
				if (Enabled)
					PaintPart(g, _thumb, ThumbBounds, _hoveredPart == Part.Thumb, pg => paintManager.PaintThumb(_thumb, pg));
				return;
			}
			if (PaintThemeGlyphs(g))
				return;
			g.FillRectangle(SystemBrushes.ControlLight, ClientRectangle);
			PaintArrowButton(g, PreviousButtonBounds, false);
			PaintArrowButton(g, NextButtonBounds, true);
			if (Enabled)
			{
				Rectangle thumb = ThumbBounds;
				using (Brush brush = new SolidBrush(Palette.Hover))
					g.FillRectangle(brush, thumb);
				using (Pen pen = new Pen(Palette.Border))
					g.DrawRectangle(pen, thumb.Left, thumb.Top, thumb.Width - 1, thumb.Height - 1);
			}
		}

		private void PaintArrowButton(Graphics g, Rectangle r, bool next)
		{
			g.FillRectangle(SystemBrushes.Control, r);
			int cx = r.Left + r.Width / 2, cy = r.Top + r.Height / 2;
			Point[] arrow = IsVertical
				? (next ? new[] { new Point(cx - 4, cy - 2), new Point(cx + 4, cy - 2), new Point(cx, cy + 2) } : new[] { new Point(cx - 4, cy + 2), new Point(cx + 4, cy + 2), new Point(cx, cy - 2) })
				: (next ? new[] { new Point(cx - 2, cy - 4), new Point(cx - 2, cy + 4), new Point(cx + 2, cy) } : new[] { new Point(cx + 2, cy - 4), new Point(cx + 2, cy + 4), new Point(cx - 2, cy) });
			g.FillPolygon(Enabled ? SystemBrushes.ControlText : SystemBrushes.GrayText, arrow);
		}
	}

	[ToolboxItem(true)]
	public partial class HorizontalScrollBar : ScrollBarBase
	{
		public HorizontalScrollBar()
		{
			Height = 17;
		}

		protected override bool IsVertical
		{
			get { return false; }
		}
	}

	[ToolboxItem(true)]
	public partial class VerticalScrollBar : ScrollBarBase
	{
		public VerticalScrollBar()
		{
			Width = 17;
		}

		protected override bool IsVertical
		{
			get { return true; }
		}
	}
}
