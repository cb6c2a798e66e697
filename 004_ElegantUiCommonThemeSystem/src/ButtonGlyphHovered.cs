/*
 * Supplies a hovered button look: the Hot visual-style state when themed, and a normal push button
 * from ButtonRenderer when drawing without themes.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System
{
	[Serializable]
	public class ButtonGlyphHovered : ButtonGlyphBase
	{
		protected override void RenderNonThemed(Graphics g, Rectangle bounds)
		{
			ButtonRenderer.DrawButton(g, bounds, PushButtonState.Normal);
		}

		protected override UxThemeState ThemeState
		{
			get { return UxThemeState.Hot; }
		}
	}
}
