/*
 * Overrides a ControlStrip property so the panel always reports that its child controls have
 * handles.
 */
using System.ComponentModel;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.RibbonUISample
{
	public partial class HorizontalLayoutPanel : ControlStrip
	{
		public override bool ChildControlsAlwaysHaveHandle
		{
			get
			{
				return true;
			}
		}
	}
}
