using System;
using System.Drawing;
using System.Windows.Forms;
using Elegant.Ui;

namespace Elegant.Ui.Common.Theme.System
{
	/// <summary>
	/// Defines the Elegant theme glyph for status bar progress bar.
	/// </summary>
	[Serializable]
	public class StatusBarProgressBarGlyph : Glyph
	{
		#region Public methods

		/// <summary>
		/// Renders the specified glyph.
		/// </summary>
		/// <param name="control">The control to render the glyph.</param>
		/// <param name="g">The graphics of the control.</param>
		/// <param name="bounds">The rect within to render the glyph.</param>
		/// <param name="rtlCorrection">Indicates whether to do right to left correction.</param>
		public override void Render( global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection )
		{
			// Only the empty bar frame is drawn here, with no fill chunk.
			IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle( control, "PROGRESS" );
			if( themeHandle != IntPtr.Zero )
			{
				// The state is passed as 0 rather than as a named state.
				UxThemeUtilities.DrawThemeBackground( themeHandle, g,
					Convert.ToInt32( UxThemePart.PP_BAR ), 0,
					Control.RectangleToWindowfulParent( control, bounds ) );
				return;
			}

			// Classic mode draws a window-coloured box with a 1 pixel solid border inside the
			// bounds.
			RenderNonThemed( g, bounds );
		}

		#endregion

		#region Private methods

		/// <summary>
		/// Performs non-themed rendering.
		/// </summary>
		/// <param name="g">The graphics to use.</param>
		/// <param name="bounds">The bounds to render.</param>
		private void RenderNonThemed( Graphics g, Rectangle bounds )
		{
			// Draw background
			g.FillRectangle( SystemBrushes.Window, bounds );

			// Draw border
			ControlPaint.DrawBorder( g, bounds, SystemColors.ControlDark, ButtonBorderStyle.Solid );
		}

		#endregion
	}
}
