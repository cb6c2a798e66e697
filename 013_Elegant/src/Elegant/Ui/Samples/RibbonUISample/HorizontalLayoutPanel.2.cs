using System.ComponentModel;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.RibbonUISample
{
	[ToolboxItem( true )]
	public class HorizontalLayoutPanel : ControlStrip
	{
		public HorizontalLayoutPanel()
		{
			// Set in the constructor, so every instance lays its children out left to right.
			FlowDirection = System.Windows.Forms.FlowDirection.LeftToRight;
		}

		public override bool ChildControlsAlwaysHaveHandle
		{
			get
			{
				return true;
			}
		}
	}
}
