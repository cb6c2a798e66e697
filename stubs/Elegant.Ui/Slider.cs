// Stand-in for the Elegant.Ui library (not in the repository): sliders.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	/// <summary>
	/// A slider that clamps Value to Minimum through Maximum (setting one bound past the other
	/// moves that other bound too), raises ValueChanged only when the clamped value differs, turns
	/// left-button presses and drags along the track into a value, and paints a line track with a
	/// rectangular thumb.
	/// </summary>
	public enum SliderStyle
	{
		Horizontal,
		Vertical,
	}

	public delegate void SliderValueChangedEventHandler(object sender, SliderValueChangedEventArgs e);

	public class SliderValueChangedEventArgs : EventArgs
	{
		public SliderValueChangedEventArgs(int oldValue, int newValue)
		{
			OldValue = oldValue;
			NewValue = newValue;
		}

		public int OldValue { get; private set; }
		public int NewValue { get; private set; }
	}

	/// <summary>
	/// A thumb on a track between Minimum and Maximum (the minimum at the left, or at the bottom
	/// when vertical); dragging or clicking the track moves it. Values are kept within the range.
	/// </summary>
	[ToolboxItem(true)]
	public partial class Slider : Control
	{
		private const int ThumbSize = 10;
		private int _minimum;
		private int _maximum = 10;
		private int _value;

		public Slider()
		{
			UseVisualThemeForBackground = false;
			Size = new Size(100, 24);
		}

		public Orientation Orientation { get; set; }
		public SliderStyle Style { get; set; }
		public TickStyle TickStyle { get; set; }
		public int TickFrequency { get; set; }
		public int SmallChange { get; set; }
		public int LargeChange { get; set; }

		private bool IsVertical
		{
			get { return Orientation == Orientation.Vertical || Style == SliderStyle.Vertical; }
		}

		public int Minimum
		{
			get { return _minimum; }
			set
			{
				_minimum = value;
				_maximum = Math.Max(_maximum, value);
				Value = _value;
			}
		}

		public int Maximum
		{
			get { return _maximum; }
			set
			{
				_maximum = value;
				_minimum = Math.Min(_minimum, value);
				Value = _value;
			}
		}

		public int Value
		{
			get { return _value; }
			set
			{
				int newValue = Math.Max(_minimum, Math.Min(_maximum, value));
				if (newValue == _value)
					return;
				int oldValue = _value;
				_value = newValue;
				Invalidate();
				OnValueChanged(new SliderValueChangedEventArgs(oldValue, newValue));
			}
		}

		public event SliderValueChangedEventHandler ValueChanged;

		protected virtual void OnValueChanged(SliderValueChangedEventArgs e)
		{
			ValueChanged?.Invoke(this, e);
		}

		private int TrackLength
		{
			get { return Math.Max(1, (IsVertical ? Height : Width) - ThumbSize - 4); }
		}

		/// <summary>The offset of the thumb's middle from the track's start.</summary>
		private int ThumbOffset
		{
			get { return _maximum == _minimum ? 0 : (int)((long)(_value - _minimum) * TrackLength / (_maximum - _minimum)); }
		}

		private void SetValueFromPoint(Point point)
		{
			int offset = IsVertical ? Height - ThumbSize / 2 - 2 - point.Y : point.X - ThumbSize / 2 - 2;
			Value = _minimum + (int)Math.Round((double)offset * (_maximum - _minimum) / TrackLength);
		}

		protected override void OnMouseDown(MouseEventArgs e)
		{
			base.OnMouseDown(e);
			if (e.Button == MouseButtons.Left)
				SetValueFromPoint(e.Location);
		}

		protected override void OnMouseMove(MouseEventArgs e)
		{
			base.OnMouseMove(e);
			if (e.Button == MouseButtons.Left)
				SetValueFromPoint(e.Location);
		}

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			int middle = (IsVertical ? Width : Height) / 2;
			int start = ThumbSize / 2 + 2;
			Rectangle thumb = IsVertical ? new Rectangle(middle - 6, Height - start - ThumbOffset - ThumbSize / 2, 12, ThumbSize) : new Rectangle(start + ThumbOffset - ThumbSize / 2, middle - 6, ThumbSize, 12);
			using (Pen pen = new Pen(Palette.Border, 2))
			{
				if (IsVertical)
					e.Graphics.DrawLine(pen, middle, start, middle, Height - start);
				else
					e.Graphics.DrawLine(pen, start, middle, Width - start, middle);
			}
			using (Brush brush = new SolidBrush(Enabled ? Palette.Pressed : SystemColors.Control))
				e.Graphics.FillRectangle(brush, thumb);
			using (Pen pen = new Pen(Palette.Foreground))
				e.Graphics.DrawRectangle(pen, thumb);
		}
	}

	/// <summary>A slider whose background shows its parent's.</summary>
	public partial class TransparentTrackBar : Slider
	{
		public TransparentTrackBar()
		{
			BackColor = Color.Transparent;
		}
	}
}
