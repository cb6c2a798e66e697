// Stand-in for the Elegant.Ui library (not in the repository): the navigation bar.
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	/// <summary>A bar of buttons one under another, such as the pages of a dialog.</summary>
	public partial class NavigationBar : Control
	{
		public bool UseTabToNavigate { get; set; }
		public bool WrapNavigation { get; set; }

		protected override void OnLayout(LayoutEventArgs levent)
		{
			base.OnLayout(levent);
			int y = Padding.Top + 2;
			foreach (System.Windows.Forms.Control control in Controls)
			{
				if (IsHidden(control))
					continue;
				int height = control is Separator ? 6 : control.Height > 0 ? control.Height : 24;
				control.SetBounds(Padding.Left + 2, y, Width - Padding.Horizontal - 4, height);
				y += height + 1;
			}
		}

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			using (Pen pen = new Pen(Palette.Border))
				e.Graphics.DrawLine(pen, Width - 1, 0, Width - 1, Height);
		}
	}
}
