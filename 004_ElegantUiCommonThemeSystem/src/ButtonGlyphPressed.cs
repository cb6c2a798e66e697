/*
 * Supplies the pressed push-button look for ButtonGlyphBase.Render: the pressed theme state for
 * themed drawing, and a pressed ButtonRenderer button filling the bounds when there is no theme
 * handle.
 */
#region Using Directives

using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;
using System.Xml.Serialization;

#endregion Using Directives

namespace Elegant.Ui.Common.Theme.System
{
	[Serializable]
	public class ButtonGlyphPressed : ButtonGlyphBase
	{
		#region Methods

		protected override void RenderNonThemed(Graphics g, Rectangle bounds) {
			ButtonRenderer.DrawButton(g, bounds, PushButtonState.Pressed);
		}

		#endregion Methods

		#region Properties

		protected override UxThemeState ThemeState {
			get {
				return UxThemeState.PBS_PRESSED;
			}
		}

		#endregion Properties
	}
}
