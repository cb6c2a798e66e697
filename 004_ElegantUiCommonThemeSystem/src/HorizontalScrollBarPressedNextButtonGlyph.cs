using System;
using System.Drawing;
using System.Windows.Forms;
using Elegant.Ui;
using Elegant.Ui.Common.Theme.System;

namespace Elegant.Ui.Common.Theme.System
{
	/// <summary>
	/// Defines the Elegant theme glyph for horizontal scrollbar pressed next button.
	/// </summary>
	[Serializable]
	public class HorizontalScrollBarPressedNextButtonGlyph : Glyph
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
			// The state passed here has to agree with the Right arrow in the Pushed state drawn in
			// classic mode.
			IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle( control, "SCROLLBAR" );
			if( themeHandle != IntPtr.Zero )
			{
				UxThemeUtilities.DrawThemeBackground( themeHandle, g,
					Convert.ToInt32( UxThemePart.SBP_ARROWBTN ), Convert.ToInt32( UxThemeState.RIGHT_PRESSED ),
					Control.RectangleToWindowfulParent( control, bounds ) );
				return;
			}

			// Apply RTL correction
			if( control.RightToLeft == RightToLeft.Yes )
			{
				// Only the classic path is shifted for RTL; the themed path relies on the
				// parent-relative conversion instead.
				g.TranslateTransform( Control.RtlCorrectionOffset, 0 );
			}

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
			// The arrow direction is fixed to Right, and the RTL layout is handled only by the
			// transform.
			ControlPaint.DrawScrollButton( g, bounds, ScrollButton.Right, global::System.Windows.Forms.ButtonState.Pushed );
		}

		#endregion
	}
}
