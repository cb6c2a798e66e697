using System;
using System.Drawing.Drawing2D;
using System.Windows.Forms;
using Elegant.Ui;

namespace Elegant.Ui.Common.Theme.System
{
	/// <summary>
	/// Defines the Elegant theme glyph for bottom tab page.
	/// </summary>
	[Serializable]
	public class TabPageBottomGlyph : TabPageGlyphBase
	{
		#region Protected properties

		/// <summary>
		/// Gets placement of the tabs for the parent tab control.
		/// </summary>
		protected override TabsPlacement TabsPlacement
		{
			get
			{
				// Tells the base class to lay the page out for tabs placed at the bottom.
				return TabsPlacement.Bottom;
			}
		}

		#endregion
	}
}
