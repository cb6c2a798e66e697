/*
 * Supplies the unchecked, disabled check-box look for CheckBoxGlyphBase: a theme state for themed
 * drawing and a CheckBoxRenderer box for the fallback.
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
	public class CheckBoxGlyphUncheckedDisabled : CheckBoxGlyphBase
	{
		#region Methods

		protected override void RenderNonThemed(Graphics g, Rectangle bounds) {
			// Only the top-left corner of bounds is used; the box takes the renderer's own size.
			CheckBoxRenderer.DrawCheckBox(g, bounds.Location, global::System.Windows.Forms.VisualStyles.CheckBoxState.UncheckedDisabled);
		}

		#endregion Methods

		#region Properties

		protected override UxThemeState ThemeState {
			get {
				return UxThemeState.CBC_UNCHECKEDDISABLED;
			}
		}

		#endregion Properties
	}
}
