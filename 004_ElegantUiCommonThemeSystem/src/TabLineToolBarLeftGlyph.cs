using System;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System
{
	/// <summary>
	/// Defines the Elegant theme glyph for tab line tool bar left.
	/// </summary>
	[Serializable]
	public class TabLineToolBarLeftGlyph : Glyph
	{
		#region Public methods

		/// <summary>
		/// Renders the specified glyph.
		/// </summary>
		/// <param name="control">The control to render the glyph.</param>
		/// <param name="g">The graphics of the control.</param>
		/// <param name="bounds">The rect within to render the glyph.</param>
		/// <param name="rtlCorrection">Indicates whether to do right to left correction.</param>
		public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
		{
			// Fills the whole bounds with the control colour, and draws no theme and no RTL shift.
			g.FillRectangle( SystemBrushes.Control, bounds );			
		}

		#endregion
	}
}
