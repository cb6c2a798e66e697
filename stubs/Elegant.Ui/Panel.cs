// Stand-in for the Elegant.Ui library (not in the repository): a plain container control.
namespace Elegant.Ui
{
	public partial class Panel : Control
	{
		public Panel()
		{
			UseVisualThemeForBackground = false;
		}
	}
}
