/*
 * Supplies a disabled split-button look: the Disabled visual-style state when themed, and a
 * disabled push button from ButtonRenderer otherwise.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System
{
	[Serializable]
	public class SplitButtonGlyphDisabled : SplitButtonGlyphBase
	{
		protected override void RenderNonThemed(Graphics g, Rectangle bounds)
		{
			ButtonRenderer.DrawButton(g, bounds, PushButtonState.Disabled);
		}

		protected override UxThemeState ThemeState
		{
			get { return UxThemeState.Disabled; }
		}
	}
}
