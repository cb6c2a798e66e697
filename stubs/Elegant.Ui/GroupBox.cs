// Stand-in for the Elegant.Ui library (not in the repository): containers that frame or split their
// controls.
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	/// <summary>A frame with a caption around its controls.</summary>
	[ToolboxItem(true)]
	public partial class GroupBox : Control
	{
		public GroupBox()
		{
			Size = new Size(200, 100);
		}

		public override Rectangle DisplayRectangle
		{
			get { return Rectangle.FromLTRB(4, Font.Height + 4, Width - 4, Height - 4); }
		}

		protected override void OnTextChanged(System.EventArgs e)
		{
			Invalidate();
			base.OnTextChanged(e);
		}

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			int top = Font.Height / 2;
			using (Pen pen = new Pen(Palette.Border))
				e.Graphics.DrawRectangle(pen, 0, top, Width - 1, Height - top - 1);
			Size text = TextRenderer.MeasureText(Text ?? "", Font);
			using (Brush brush = new SolidBrush(Palette.Background))
				e.Graphics.FillRectangle(brush, 6, 0, string.IsNullOrEmpty(Text) ? 0 : text.Width, text.Height);
			TextRenderer.DrawText(e.Graphics, Text, Font, new Point(6, 0), TextColor);
		}
	}

	/// <summary>Two panels side by side with a bar between them that the user drags.</summary>
	[ToolboxItem(true)]
	public partial class SplitContainer : Control
	{
		private readonly System.Windows.Forms.SplitContainer _container = new System.Windows.Forms.SplitContainer();

		public SplitContainer()
		{
			_container.Dock = DockStyle.Fill;
			_container.Panel1.BorderStyle = _container.Panel2.BorderStyle = BorderStyle.FixedSingle;
			Controls.Add(_container);
			Size = new Size(200, 100);
		}
	}
}
