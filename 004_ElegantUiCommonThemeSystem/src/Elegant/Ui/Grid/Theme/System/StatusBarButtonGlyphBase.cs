using System;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace Elegant.Ui.Grid.Theme.System
{
	/// <summary>
	/// Defines the base class for the Elegant theme glyph of the status bar.
	/// </summary>
	[Serializable]
	public abstract class StatusBarButtonGlyphBase : Glyph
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
			// A zero handle means no visual style is available for TOOLBAR, so the code falls back
			// to classic drawing.
			IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle( control, "TOOLBAR" );
			if( themeHandle != IntPtr.Zero )
			{
				// Bounds are converted to the coordinates of the windowed parent before drawing
				// with the theme.
				UxThemeUtilities.DrawThemeBackground( themeHandle, g,
					Convert.ToInt32( UxThemePart.TP_BUTTON ), Convert.ToInt32( ThemeState ),
					Control.RectangleToWindowfulParent( control, bounds ) );
				// Returning here keeps the classic drawing from painting over the themed
				// background.
				return;
			}

			// Subclasses decide the non-themed look, and an empty override draws nothing at all.
			RenderNonThemed( g, bounds );
		}

		#endregion

		#region Protected methods

		/// <summary>
		/// Performs the non-themed rendering.
		/// </summary>
		/// <param name="g">The graphics to use.</param>
		/// <param name="bounds">The rect within to render the glyph.</param>
		protected abstract void RenderNonThemed( Graphics g, Rectangle bounds );

		#endregion
		
		#region Protected properties

		/// <summary>
		/// Gets theme state of the button.
		/// </summary>
		protected abstract UxThemeState ThemeState { get; }

		#endregion
	}
}
