using System;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;
using Elegant.Ui;
using Elegant.Ui.Grid.Theme.System;

namespace Elegant.Ui.Grid.Theme.System
{
	/// <summary>
    /// Defines the Elegant theme glyph for status bar button in disabled state.
    /// </summary>
	[Serializable]
	public class StatusBarButtonGlyphDisabled : StatusBarButtonGlyphBase
	{
		#region Protected methods

		/// <summary>
		/// Performs non-themed rendering.
		/// </summary>
		/// <param name="g">The graphics to use.</param>
		/// <param name="bounds">The bounds to render.</param>
		protected override void RenderNonThemed( Graphics g, Rectangle bounds )
		{
		}

		#endregion

		#region Protected properties

		/// <summary>
		/// Gets theme state of the button.
		/// </summary>
		protected override UxThemeState ThemeState
		{
			// Used only on the themed path. Without a theme, the empty RenderNonThemed leaves a
			// disabled button undrawn in classic mode.
			get
			{
				return UxThemeState.TS_DISABLED;
			}
		}

		#endregion
	}
}
