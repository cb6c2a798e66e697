// Stand-in for the Elegant.Ui library (not in the repository): the check box.
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	/// <summary>A check box with text; a click flips Checked, which is the bound command's data.</summary>
	public partial class CheckBox : Control
	{
		private bool _checked;

		public CheckBox()
		{
			Size = new Size(80, 23);
		}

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

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			Rectangle box = new Rectangle(2, (Height - 13) / 2, 13, 13);
			ControlPaint.DrawCheckBox(e.Graphics, box, (_checked ? System.Windows.Forms.ButtonState.Checked : System.Windows.Forms.ButtonState.Normal) | (Enabled ? 0 : System.Windows.Forms.ButtonState.Inactive));
			TextRenderer.DrawText(e.Graphics, Text, Font, Rectangle.FromLTRB(box.Right + 4, 0, Width, Height), Enabled ? Palette.Foreground : SystemColors.GrayText, TextFormatFlags.VerticalCenter | TextFormatFlags.Left);
		}
	}
}
