// Stand-in for the Elegant.Ui library (not in the repository): the picture box.
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	/// <summary>Shows its background image as its layout says, over its back colour.</summary>
	[ToolboxItem(true)]
	public partial class PictureBox : Control
	{
		public PictureBox()
		{
			UseVisualThemeForBackground = false;
		}
	}
}
