using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System
{
	/// <summary>
	/// Defines the Elegant theme glyph for horizontal scrollbar hovered thumb.
	/// </summary>
	[Serializable]
	public class HorizontalScrollBarHoveredThumbGlyph : Glyph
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
			// Unlike the track and next button glyphs, no RTL shift is applied in either path.
			IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle( control, "SCROLLBAR" );
			if( themeHandle != IntPtr.Zero )
			{
				UxThemeUtilities.DrawThemeBackground( themeHandle, g,
					Convert.ToInt32( UxThemePart.SBP_THUMBBTNHORZ ), Convert.ToInt32( UxThemeState.SCRBS_HOT ),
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
			// In classic mode the hovered thumb looks the same as a normal one, because no hot
			// button state is used.
			ControlPaint.DrawButton( g, bounds, global::System.Windows.Forms.ButtonState.Normal );
		}

		#endregion
	}
}
