using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;
using Elegant.Ui;
using Elegant.Ui.Grid.Theme.System;

namespace Elegant.Ui.Grid.Theme.System
{
	/// <summary>
	/// Defines the Elegant theme glyph for status bar button in hovered state.
	/// </summary>
	[Serializable]
	public class StatusBarButtonGlyphHovered : StatusBarButtonGlyphBase
	{
		#region Protected methods

		/// <summary>
		/// Performs non-themed rendering.
		/// </summary>
		/// <param name="g">The graphics to use.</param>
		/// <param name="bounds">The bounds to render.</param>
		protected override void RenderNonThemed( Graphics g, Rectangle bounds )
		{
			// In classic mode only the hovered state paints a raised push button.
			ButtonRenderer.DrawButton( g, bounds, PushButtonState.Hot );
		}

		#endregion

		#region Protected properties

		/// <summary>
		/// Gets theme state of the button.
		/// </summary>
		protected override UxThemeState ThemeState
		{
			get
			{
				// Must stay consistent with the PushButtonState.Hot look drawn in the non-themed
				// path.
				return UxThemeState.TS_HOT;
			}
		}

		#endregion
	}
}
