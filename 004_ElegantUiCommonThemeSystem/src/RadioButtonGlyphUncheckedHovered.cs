/*
 * Supplies the unchecked, hovered radio-button look for RadioButtonGlyphBase: a theme state for
 * themed drawing and a RadioButtonRenderer circle for the fallback.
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
	public class RadioButtonGlyphUncheckedHovered : RadioButtonGlyphBase
	{
		#region Methods

		protected override void RenderNonThemed(Graphics g, Rectangle bounds) {
			// Only bounds.Location is used; the circle takes the renderer's own size.
			RadioButtonRenderer.DrawRadioButton(g, bounds.Location, RadioButtonState.UncheckedHot);
		}

		#endregion Methods

		#region Properties

		protected override UxThemeState ThemeState {
			get {
				return UxThemeState.RBC_UNCHECKEDHOT;
			}
		}

		#endregion Properties
	}
}
