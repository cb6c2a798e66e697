using System;
using System.Drawing;
using Elegant.Ui;
using System.Windows.Forms;
using Elegant.Ui.Common.Theme.System;

namespace Elegant.Ui.Common.Theme.System
{
	/// <summary>
    /// Defines the Elegant theme glyph for tooltip.
    /// </summary>
	[Serializable]
	public class TooltipGlyph : Glyph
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
			// When the theme is available, only the themed background is drawn and no separate
			// border.
			IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle( control, "TOOLTIP" );
			if( themeHandle != IntPtr.Zero )
			{
				// Draw background for normal state
				UxThemeUtilities.DrawThemeBackground( themeHandle, g,
					Convert.ToInt32( UxThemePart.TTP_STANDARD ), Convert.ToInt32( UxThemeState.TTSS_NORMAL ),
					Control.RectangleToWindowfulParent( control, bounds ) );
				return;
			}

			RenderNonThemed( g, bounds );
		}

		#endregion

		#region Protected methods

		/// <summary>
		/// Performs non-themed rendering.
		/// </summary>
		/// <param name="g">The graphics to use.</param>
		/// <param name="bounds">The bounds to render.</param>
		protected void RenderNonThemed( Graphics g, Rectangle bounds )
		{
			// Draw background
			g.FillRectangle( SystemBrushes.Info, bounds );

			// Draw border
			Rectangle borderRect = bounds;
			// DrawRectangle draws a rectangle one pixel larger than its width and height, so
			// shrinking by one keeps the right and bottom edges inside the bounds.
			borderRect.Width -= 1;
			borderRect.Height -= 1;
			g.DrawRectangle( SystemPens.ControlDark, borderRect );
		}

		#endregion
	}
}
