// Stand-in for the Elegant.Ui library (not in the repository): the check box.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	public enum CheckBoxState
	{
		Normal,
		Hovered,
		Pressed,
		Disabled,
	}

	/// <summary>A check box with an image and text; a click flips Checked, which is the bound command's data.</summary>
	[ToolboxItem(true)]
	public partial class CheckBox : Control
	{
		private bool _checked;
		private bool _hovered;
		private bool _mouseDown;

		public bool Checked
		{
			get { return _checked; }
			set
			{
				if (_checked == value)
					return;
				_checked = value;
				Invalidate();
				SetCommandData(value);
				CheckedChanged?.Invoke(this, EventArgs.Empty);
			}
		}

		public event EventHandler CheckedChanged;

		/// <summary>
		/// Only kept in this stub: a click just flips Checked, whereas a WinForms check box with
		/// ThreeState set also cycles through Indeterminate.
		/// </summary>
		public bool ThreeState { get; set; }

		/// <summary>Checked or not; Indeterminate shows as unchecked here.</summary>
		public CheckState CheckState
		{
			get { return _checked ? CheckState.Checked : CheckState.Unchecked; }
			set { Checked = value == CheckState.Checked; }
		}

		protected override void OnClick(EventArgs e)
		{
			Checked = !Checked;
			base.OnClick(e);
		}

		protected override void OnCommandDataChanged(object data)
		{
			if (data is bool)
				Checked = (bool)data;
		}

		protected override void OnMouseEnter(EventArgs e)
		{
			_hovered = true;
			Invalidate();
			base.OnMouseEnter(e);
		}

		protected override void OnMouseLeave(EventArgs e)
		{
			_hovered = false;
			_mouseDown = false;
			Invalidate();
			base.OnMouseLeave(e);
		}

		protected override void OnMouseDown(MouseEventArgs e)
		{
			_mouseDown = e.Button == MouseButtons.Left;
			Invalidate();
			base.OnMouseDown(e);
		}

		protected override void OnMouseUp(MouseEventArgs e)
		{
			_mouseDown = false;
			Invalidate();
			base.OnMouseUp(e);
		}

		protected override Skin CreateDefaultSkin()
		{
			return new CheckBoxSkin();
		}

		/// <summary>The state of the theme's check-box glyph, such as CheckedHovered.</summary>
		private string GlyphStateName
		{
			get { return (_checked ? "Checked" : "Unchecked") + (!Enabled ? "Disabled" : _mouseDown ? "Pressed" : _hovered ? "Hovered" : "Normal"); }
		}

		protected override void OnTextChanged(EventArgs e)
		{
			Invalidate();
			base.OnTextChanged(e);
		}

		protected override void OnEnabledChanged(EventArgs e)
		{
			Invalidate();
			base.OnEnabledChanged(e);
		}

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			Size checkSize = CheckSize;
			Rectangle box = new Rectangle(2, (Height - checkSize.Height) / 2, checkSize.Width - 1, checkSize.Height - 1);
			if (!PaintThemeGlyph(e.Graphics, "CheckBoxGlyph" + GlyphStateName, new Rectangle(box.Location, checkSize)))
			{
				e.Graphics.FillRectangle(Enabled ? SystemBrushes.Window : SystemBrushes.Control, box);
				using (Pen pen = new Pen(Palette.Border))
					e.Graphics.DrawRectangle(pen, box);
				if (_checked)
				{
					using (Pen pen = new Pen(Enabled ? SystemColors.WindowText : SystemColors.GrayText, 2))
						e.Graphics.DrawLines(pen, new[] { new Point(box.Left + 2, box.Top + 6), new Point(box.Left + 5, box.Top + 9), new Point(box.Left + 10, box.Top + 3) });
				}
			}
			int x = box.Right + 4;
			Image image = SmallImages.GetImage("Normal");
			if (image != null)
			{
				e.Graphics.DrawImage(image, new Rectangle(x, (Height - 16) / 2, 16, 16));
				x += 20;
			}
			TextRenderer.DrawText(e.Graphics, Text, Font, new Rectangle(x, 0, Math.Max(0, Width - x), Height), Enabled ? Palette.Foreground : SystemColors.GrayText, TextFormatFlags.VerticalCenter | TextFormatFlags.Left | TextFormatFlags.EndEllipsis);
		}

		public override Size GetPreferredSize(Size proposedSize)
		{
			Size text = TextRenderer.MeasureText(Text ?? "", Font);
			return new Size(text.Width + CheckSize.Width + 7 + (SmallImages.GetImage("Normal") != null ? 20 : 0), Math.Max(22, text.Height + 6));
		}

		/// <summary>The size of the check mark box, as the skin gives it.</summary>
		private Size CheckSize
		{
			get
			{
				CheckBoxSkin skin = Skin as CheckBoxSkin;
				return skin != null ? skin.CheckSize : new Size(13, 13);
			}
		}
	}
}
