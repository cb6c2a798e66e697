// Stand-in for the Elegant.Ui library (not in the repository): a plain container control.
using System.ComponentModel;

namespace Elegant.Ui
{
	[ToolboxItem(true)]
	public partial class Panel : Control
	{
		public Panel()
		{
			UseVisualThemeForBackground = false;
		}

		/// <summary>Plain: whether the panel wants a window of its own.</summary>
		public virtual bool ShouldCreateHandle
		{
			get { return true; }
		}
	}
}
