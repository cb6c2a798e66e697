// Stand-in for the Elegant.Ui library (not in the repository): the font combo box.
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	/// <summary>A combo box of the installed font families, each drawn in its own font.</summary>
	public partial class FontComboBox : ComboBox
	{
		public FontComboBox()
		{
			DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed;
			ItemHeight = 20;
			foreach (FontFamily family in FontFamily.Families)
				Items.Add(family.Name);
		}

		protected override void OnDrawItem(DrawComboBoxItemEventArgs e)
		{
			if (e.IsSelected)
				e.PaintSelectedBackground();
			else
				e.PaintNormalBackground();
			string name = GetItemText(Items[e.ItemIndex]);
			try
			{
				using (Font font = new Font(name, Font.Size))
					TextRenderer.DrawText(e.Graphics, name, font, e.Bounds, e.TextColor, TextFormatFlags.VerticalCenter | TextFormatFlags.Left);
			}
			catch (System.ArgumentException)
			{
				TextRenderer.DrawText(e.Graphics, name, Font, e.Bounds, e.TextColor, TextFormatFlags.VerticalCenter | TextFormatFlags.Left);
			}
		}
	}
}
