// Stand-in for the Elegant.Ui library (not in the repository): the content panel, the themed
// area that fills a form below its ribbon.
using System.Windows.Forms;

namespace Elegant.Ui
{
	public partial class ContentPanel : Control
	{
		public ContentPanel()
		{
			UseVisualThemeForBackground = true;
		}
	}
}
