/*
 * Lays out the visible child controls in one left-to-right row. Each control keeps its own size
 * and is placed at the top padding plus its top margin, with the margins of neighbouring controls
 * kept as gaps between them.
 */
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.RibbonUISample
{
	[
	ToolboxItem( true )
	]
	public partial class HorizontalLayoutPanel : ControlStrip
	{
		#region " Constructors "

		public HorizontalLayoutPanel()
		{
			FlowDirection = FlowDirection.LeftToRight;
			SetStyleEx( ControlStylesEx.HideOverflowButton, true );
		}

		#endregion

		#region " Protected Methods "

		protected override void OnLayout( LayoutEventArgs levent )
		{
				var padding = Padding;

				var left = padding.Left;
				for( var i = 0; i < this.Controls.Count; i++ )
				{
					var control = this.Controls[ i ];
					if( !control.Visible )
						continue;

					var controlMargin = control.Margin;
					var controlSize = control.Size;

					// Example: with left padding 3, margins of 2 on each side and widths 10 and
					// 20, the controls land at x=5 and x=19.
					left += controlMargin.Left;
					var controlTop = padding.Top + controlMargin.Top;
					control.Bounds = new Rectangle( new Point( left, controlTop ), controlSize );
					left += controlSize.Width + controlMargin.Right;
				}
		}

		#endregion
	}
}
