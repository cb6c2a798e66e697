// Stand-in for the Elegant.Ui library (not in the repository): the skin of labels.
using System.Drawing;

namespace Elegant.Ui.Skins
{
	/// <summary>The skin of labels: the colour of their text, the current theme's unless set.</summary>
	public partial class LabelSkin : Skin
	{
		public LabelSkin()
		{
			ForegroundColor = SkinManager.Palette.Foreground;
		}

		public Color ForegroundColor { get; set; }
	}
}
