// Stand-in for the Elegant.Ui library (not in the repository): the radio button.
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	/// <summary>A toggle button drawn as a round mark with text; one of its radio group is pressed.</summary>
	[ToolboxItem(true)]
	public partial class RadioButton : ToggleButton
	{
		protected override void OnClick(System.EventArgs e)
		{
			if (!Pressed)
				base.OnClick(e);
		}

		protected override void PaintBackground(PaintEventArgs e)
		{
			using (Brush brush = new SolidBrush(Palette.Background))
				e.Graphics.FillRectangle(brush, ClientRectangle);
		}

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			RadioButtonSkin skin = Skin as RadioButtonSkin;
			Size checkSize = skin != null ? skin.CheckSize : new Size(12, 12);
			Rectangle mark = new Rectangle(2, (Height - checkSize.Height) / 2, checkSize.Width - 1, checkSize.Height - 1);
			string glyphState = (Pressed ? "Checked" : "Unchecked") + (!Enabled ? "Disabled" : IsMouseDown ? "Pressed" : IsHovered ? "Hovered" : "Normal");
			if (!PaintThemeGlyph(e.Graphics, "RadioButtonGlyph" + glyphState, new Rectangle(mark.Location, checkSize)))
			{
				e.Graphics.FillEllipse(SystemBrushes.Window, mark);
				using (Pen pen = new Pen(Palette.Border))
					e.Graphics.DrawEllipse(pen, mark);
				if (Pressed)
					e.Graphics.FillEllipse(SystemBrushes.WindowText, mark.Left + 3, mark.Top + 3, 5, 5);
			}
			TextRenderer.DrawText(e.Graphics, Text, Font, new Rectangle(mark.Right + 4, 0, Width - mark.Right - 4, Height), Enabled ? Palette.Foreground : SystemColors.GrayText, TextFormatFlags.VerticalCenter | TextFormatFlags.Left);
		}
	}
}
