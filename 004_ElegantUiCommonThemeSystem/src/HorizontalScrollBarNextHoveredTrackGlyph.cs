using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System
{
	/// <summary>
	/// Defines the Elegant theme glyph for horizontal scrollbar hovered track.
	/// </summary>
	[Serializable]
	public class HorizontalScrollBarNextHoveredTrackGlyph : Glyph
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
			// The themed path skips the RTL shift below; only the classic drawing is translated.
			IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle( control, "SCROLLBAR" );
			if( themeHandle != IntPtr.Zero )
			{
				UxThemeUtilities.DrawThemeBackground( themeHandle, g,
					Convert.ToInt32( UxThemePart.SBP_RIGHTTRACK ), Convert.ToInt32( UxThemeState.SCRBS_HOT ),
					Control.RectangleToWindowfulParent( control, bounds ) );
				return;
			}

			// Apply RTL correction
			if( control.RightToLeft == RightToLeft.Yes )
			{
				// Undone after drawing, so both RightToLeft checks must stay in step.
				g.TranslateTransform( Control.RtlCorrectionOffset, 0 );
			}

			// An exception here would leave the transform shifted, because there is no
			// try/finally.
			RenderNonThemed( g, bounds );

			// Revert RTL correction
			if( control.RightToLeft == RightToLeft.Yes )
			{
				g.TranslateTransform( -Control.RtlCorrectionOffset, 0 );
			}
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
			// The hovered track is filled with a blend of these two system colours, with no
			// border.
			Color fromColor = SystemColors.ControlLight;
			Color toColor = SystemColors.ControlLightLight;

			// The brush is disposed after the fill, while the system colours themselves are shared
			// and not owned here.
			using( Brush brush = GraphicsUtilities.GetBlendedBrush( fromColor, toColor ) )
			{
				g.FillRectangle( brush, bounds );
			}
		}

		#endregion
	}
}
