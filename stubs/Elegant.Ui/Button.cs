// Stand-in for the Elegant.Ui library (not in the repository): buttons, labels and separators.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	public enum ButtonState
	{
		Normal,
		Hovered,
		Pressed,
		Disabled,
		Focused,
		ThreeStateNormal,
		ThreeStateHovered,
		ThreeStatePressed,
		ThreeStatePartiallyPressed,
		ThreeStateDisabled,
		Checked,
		CheckedHovered,
		CheckedFocused,
		CheckedPressed,
	}

	public enum ToggleButtonState
	{
		Normal,
		Hovered,
		Pressed,
		Disabled,
		SelectedNormal,
		SelectedHovered,
		SelectedPressed,
		SelectedDisabled,
	}

	/// <summary>A clickable control with an image and text; a click executes the bound command.</summary>
	[ToolboxItem(true)]
	public partial class Button : Control, IButtonControl
	{
		private bool _hovered;
		private bool _mouseDown;

		public Button()
		{
			SetStyle(ControlStyles.StandardClick | ControlStyles.StandardDoubleClick, false);
			SetStyle(ControlStyles.StandardClick, true);
		}

		/// <summary>
		/// Only kept in this stub: painting never reads FlatStyle, whereas a WinForms button draws
		/// flat, popup or standard by it.
		/// </summary>
		public FlatStyle FlatStyle { get; set; }

		protected bool IsHovered
		{
			get { return _hovered; }
		}

		/// <summary>
		/// TextImageRelation and TextAlign are only kept here: PaintImageAndText places the image
		/// and text by the button's height alone, unlike a WinForms button, which lays them out by
		/// these properties.
		/// </summary>
		public TextImageRelation TextImageRelation { get; set; }
		public ContentAlignment TextAlign { get; set; }

		/// <summary>Whether the mouse is over the button.</summary>
		public bool Hovered
		{
			get { return _hovered; }
		}

		protected virtual void OnHoveredChanged(EventArgs e)
		{
		}

		protected bool IsMouseDown
		{
			get { return _mouseDown; }
		}

		/// <summary>The state whose paint information the skin gives.</summary>
		protected virtual Enum CurrentState
		{
			get { return (ButtonState)Enum.Parse(typeof(ButtonState), StateName); }
		}

		public override Enum State
		{
			get { return CurrentState; }
		}

		/// <summary>The state name under which the images and the look are chosen.</summary>
		protected virtual string StateName
		{
			get
			{
				if (!Enabled)
					return "Disabled";
				if (_mouseDown)
					return "Pressed";
				return _hovered ? "Hovered" : "Normal";
			}
		}

		protected override void OnMouseEnter(EventArgs e)
		{
			_hovered = true;
			Invalidate();
			OnHoveredChanged(EventArgs.Empty);
			base.OnMouseEnter(e);
		}

		protected override void OnMouseLeave(EventArgs e)
		{
			_hovered = false;
			_mouseDown = false;
			Invalidate();
			OnHoveredChanged(EventArgs.Empty);
			base.OnMouseLeave(e);
		}

		protected override void OnMouseDown(MouseEventArgs e)
		{
			if (e.Button == MouseButtons.Left)
			{
				_mouseDown = true;
				Invalidate();
			}
			base.OnMouseDown(e);
		}

		protected override void OnMouseUp(MouseEventArgs e)
		{
			_mouseDown = false;
			Invalidate();
			base.OnMouseUp(e);
		}

		protected override void OnEnabledChanged(EventArgs e)
		{
			Invalidate();
			base.OnEnabledChanged(e);
		}

		protected override void OnTextChanged(EventArgs e)
		{
			Invalidate();
			base.OnTextChanged(e);
		}

		protected override void OnClick(EventArgs e)
		{
			Form form = DialogResult != DialogResult.None ? FindForm() : null;
			if (form != null)
				form.DialogResult = DialogResult;
			base.OnClick(e);
			ExecuteCommand();
		}

		/// <summary>Raises Click as a user's click does.</summary>
		public void PerformClick()
		{
			if (Enabled)
				OnClick(EventArgs.Empty);
		}

		/// <summary>
		/// Only kept here; a WinForms button uses it to choose its visual-style background.
		/// </summary>
		public bool UseVisualStyleBackColor { get; set; }

		public DialogResult DialogResult { get; set; }

		/// <summary>
		/// Empty in this stub: a WinForms form calls NotifyDefault on its AcceptButton so that
		/// button can draw as the default one; here only a focused button in its normal state gets
		/// the Default glyph.
		/// </summary>
		public void NotifyDefault(bool value)
		{
		}

		/// <summary>The state of the theme's button glyph: a pressed toggle button looks pressed, a focused one default.</summary>
		private string GlyphStateName
		{
			get
			{
				string state = StateName;
				return state.EndsWith("Disabled") ? "Disabled" : DrawsPressed ? "Pressed" : state == "Normal" && Focused ? "Default" : state;
			}
		}

		/// <summary>Whether the button draws its pressed look.</summary>
		protected virtual bool DrawsPressed
		{
			get { return _mouseDown; }
		}

		protected override Skin CreateDefaultSkin()
		{
			return new ButtonSkin();
		}

		protected override void PaintBackground(PaintEventArgs e)
		{
			base.PaintBackground(e);
			if (PaintSkinGlyph(e.Graphics, CurrentState) || PaintThemeGlyph(e.Graphics, "ButtonGlyph" + GlyphStateName, ClientRectangle))
				return;
			Color fill = DrawsPressed ? Palette.Pressed : _hovered && Enabled ? Palette.Hover : Color.Empty;
			if (fill.IsEmpty)
				return;
			Rectangle r = ClientRectangle;
			r.Width--;
			r.Height--;
			using (Brush brush = new SolidBrush(fill))
				e.Graphics.FillRectangle(brush, r);
			using (Pen pen = new Pen(Palette.Border))
				e.Graphics.DrawRectangle(pen, r);
		}

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			PaintImageAndText(e.Graphics, ClientRectangle);
			base.OnPaintForeground(e);
		}

		/// <summary>Paints the image for the current state and the text: a large image above the
		/// text when the button is tall, else a small image left of the text.</summary>
		protected void PaintImageAndText(Graphics g, Rectangle bounds)
		{
			bool large = bounds.Height >= 40;
			Image image = (large ? LargeImages : SmallImages).GetImage(StateName) ?? (large ? SmallImages : LargeImages).GetImage(StateName);
			Color textColor = Enabled ? Palette.Foreground : SystemColors.GrayText;
			Rectangle textBounds = bounds;
			if (image != null)
			{
				Size size = large ? new Size(Math.Min(image.Width, 32), Math.Min(image.Height, 32)) : new Size(Math.Min(image.Width, 16), Math.Min(image.Height, 16));
				if (large && Height > Width + 8 || large && string.IsNullOrEmpty(Text))
				{
					g.DrawImage(image, new Rectangle(bounds.Left + (bounds.Width - size.Width) / 2, bounds.Top + 3, size.Width, size.Height));
					textBounds = Rectangle.FromLTRB(bounds.Left, bounds.Top + size.Height + 4, bounds.Right, bounds.Bottom);
				}
				else
				{
					bool rtl = RightToLeft == RightToLeft.Yes;
					g.DrawImage(image, new Rectangle(rtl ? bounds.Right - 3 - size.Width : bounds.Left + 3, bounds.Top + (bounds.Height - size.Height) / 2, size.Width, size.Height));
					textBounds = rtl ? Rectangle.FromLTRB(bounds.Left, bounds.Top, bounds.Right - size.Width - 6, bounds.Bottom) : Rectangle.FromLTRB(bounds.Left + size.Width + 6, bounds.Top, bounds.Right, bounds.Bottom);
				}
			}
			if (!string.IsNullOrEmpty(Text))
			{
				TextFormatFlags flags = TextFormatFlags.WordBreak | TextFormatFlags.EndEllipsis | (image != null && textBounds.Top > bounds.Top ? TextFormatFlags.HorizontalCenter : TextFormatFlags.VerticalCenter | (RightToLeft == RightToLeft.Yes ? TextFormatFlags.Right : TextFormatFlags.Left));
				TextRenderer.DrawText(g, Text, Font, textBounds, textColor, flags);
			}
		}

		public override Size GetPreferredSize(Size proposedSize)
		{
			Size text = TextRenderer.MeasureText(Text ?? "", Font);
			Image image = SmallImages.GetImage("Normal");
			int width = text.Width + 8 + (image != null ? Math.Min(image.Width, 16) + 6 : 0);
			return new Size(width, Math.Max(22, text.Height + 6));
		}
	}

	/// <summary>A button that stays pressed until clicked again or released by another button
	/// of its radio group; its bound command's data is the pressed state.</summary>
	[ToolboxItem(true)]
	public partial class ToggleButton : Button
	{
		private static readonly List<ToggleButton> _liveButtons = new List<ToggleButton>();
		private bool _pressed;

		public ToggleButton()
		{
			_liveButtons.Add(this);
		}

		public string RadioGroupName { get; set; }

		public bool Pressed
		{
			get { return _pressed; }
			set
			{
				if (_pressed == value)
					return;
				_pressed = value;
				if (value && !string.IsNullOrEmpty(RadioGroupName))
				{
					foreach (ToggleButton other in _liveButtons.ToArray())
					{
						if (other != this && other.RadioGroupName == RadioGroupName && (Command == null || other.Command != Command) && other.FindForm() == FindForm())
							other.Pressed = false;
					}
				}
				Invalidate();
				SetCommandData(value);
				OnPressedChanged(EventArgs.Empty);
			}
		}

		public event EventHandler PressedChanged;

		protected virtual void OnPressedChanged(EventArgs e)
		{
			PressedChanged?.Invoke(this, e);
		}

		protected override string StateName
		{
			get
			{
				string name = base.StateName;
				return _pressed ? (name == "Normal" ? "Pressed" : "Selected" + name) : name;
			}
		}

		protected override bool DrawsPressed
		{
			get { return _pressed || IsMouseDown; }
		}

		protected override Enum CurrentState
		{
			get { return (ToggleButtonState)Enum.Parse(typeof(ToggleButtonState), StateName); }
		}

		protected override void OnCommandDataChanged(object data)
		{
			if (data is bool)
				Pressed = (bool)data;
		}

		protected override void OnClick(EventArgs e)
		{
			Pressed = !Pressed;
			base.OnClick(e);
		}

		protected override void Dispose(bool disposing)
		{
			if (disposing)
				_liveButtons.Remove(this);
			base.Dispose(disposing);
		}
	}

	/// <summary>Lays out its buttons in one row.</summary>
	public partial class ButtonGroup : Control
	{
		public ButtonGroup()
		{
			AutoSize = true;
		}

		/// <summary>The width a control takes in the group: a button with a small image shows the image only, in the ribbon as in the status bar.</summary>
		private int GetItemWidth(System.Windows.Forms.Control control)
		{
			bool imageOnly = control is Button && ((Button)control).SmallImages.GetImage("Normal") != null;
			return control is Button && (string.IsNullOrEmpty(control.Text) || imageOnly) ? 22 : Math.Max(22, control.GetPreferredSize(Size.Empty).Width);
		}

		protected override void OnLayout(LayoutEventArgs levent)
		{
			base.OnLayout(levent);
			int x = 0;
			foreach (System.Windows.Forms.Control control in Controls)
			{
				if (IsHidden(control))
					continue;
				control.SetBounds(x, 0, GetItemWidth(control), 22);
				x += control.Width;
			}
		}

		public override Size GetPreferredSize(Size proposedSize)
		{
			int width = 0;
			foreach (System.Windows.Forms.Control control in Controls)
			{
				if (!IsHidden(control))
					width += GetItemWidth(control);
			}
			return new Size(Math.Max(width, 10), 22);
		}

		protected override void OnControlAdded(ControlEventArgs e)
		{
			base.OnControlAdded(e);
			if (Parent != null)
				Parent.PerformLayout();
		}

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			Rectangle r = ClientRectangle;
			r.Width--;
			r.Height--;
			using (Pen pen = new Pen(Palette.Border))
				e.Graphics.DrawRectangle(pen, r);
		}
	}

	[ToolboxItem(true)]
	public partial class Label : Control
	{
		public ContentAlignment TextAlignment { get; set; }

		public ContentAlignment TextAlign { get; set; }

		protected override void OnTextChanged(EventArgs e)
		{
			Invalidate();
			base.OnTextChanged(e);
		}

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			Image image = SmallImages.GetImage("Normal");
			Rectangle r = Rectangle.FromLTRB(Padding.Left, Padding.Top, Width - Padding.Right, Height - Padding.Bottom);
			if (image != null)
			{
				e.Graphics.DrawImage(image, new Rectangle(r.Left, r.Top + (r.Height - 16) / 2, 16, 16));
				r = Rectangle.FromLTRB(r.Left + 20, r.Top, r.Right, r.Bottom);
			}
			// A label taller than a line wraps its text.
			TextFormatFlags wrap = r.Height >= 2 * Font.Height ? TextFormatFlags.WordBreak : TextFormatFlags.SingleLine;
			TextRenderer.DrawText(e.Graphics, Text, Font, r, TextColor, wrap | TextFormatFlags.VerticalCenter | TextFormatFlags.Left | TextFormatFlags.EndEllipsis);
		}

		/// <summary>One line of text; with a proposed width, the height the text takes wrapped to it.</summary>
		public override Size GetPreferredSize(Size proposedSize)
		{
			if (proposedSize.Width > 0)
			{
				Size wrapped = TextRenderer.MeasureText(Text ?? "", Font, new Size(proposedSize.Width - Padding.Horizontal, 0), TextFormatFlags.WordBreak);
				return new Size(proposedSize.Width, wrapped.Height + Padding.Vertical + 4);
			}
			Size text = TextRenderer.MeasureText(Text ?? "", Font);
			return new Size(text.Width + 4 + (SmallImages.GetImage("Normal") != null ? 20 : 0), Math.Max(20, text.Height + 4));
		}
	}

	public enum SeparatorOrientation
	{
		Vertical,
		Horizontal,
		SpanningMenus,
		FillingHorizontal,
	}

	[ToolboxItem(true)]
	public partial class Separator : Control
	{
		public SeparatorOrientation Orientation { get; set; }

		/// <summary>A line asks for no length of its own: its container gives it one.</summary>
		public override Size GetPreferredSize(Size proposedSize)
		{
			return Orientation == SeparatorOrientation.Vertical ? new Size(Width, 0) : new Size(0, Height);
		}

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			using (Pen pen = new Pen(Palette.Border))
			{
				if (Orientation != SeparatorOrientation.Vertical)
					e.Graphics.DrawLine(pen, 2, Height / 2, Width - 3, Height / 2);
				else
					e.Graphics.DrawLine(pen, Width / 2, 2, Width / 2, Height - 3);
			}
		}
	}
}
