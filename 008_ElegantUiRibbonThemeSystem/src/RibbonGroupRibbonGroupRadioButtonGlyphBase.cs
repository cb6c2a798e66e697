/*
 * Draws a radio-button glyph from the "BUTTON" visual-style theme in the state a subclass picks,
 * or uses a non-themed fallback when no theme handle is available.
 */
namespace Elegant.Ui.RibbonTheme.System
{
	using global::System;
	using global::System.Drawing;
	using Elegant.Ui;

	[Serializable]
	public abstract class RibbonGroupRibbonGroupRadioButtonGlyphBase : Glyph
	{
		/// <summary>
		/// Converted to an integer and passed as the theme state.
		/// </summary>
		protected abstract UxThemeState ThemeState
		{
			get;
		}

		public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
		{
			IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(control, "BUTTON");

			if (themeHandle != IntPtr.Zero)
			{
				UxThemeUtilities.DrawThemeBackground(themeHandle, g, Convert.ToInt32(UxThemePart.ButtonRadioButton), Convert.ToInt32(ThemeState), Control.RectangleToWindowfulParent(control, bounds));
			}
			else
			{
				RenderNonThemed(g, bounds);
			}
		}

		/// <summary>
		/// Draws nothing by default, so the glyph stays blank without themes unless a subclass
		/// overrides this.
		/// </summary>
		protected virtual void RenderNonThemed(Graphics g, Rectangle bounds)
		{
		}
	}
}
