/*
 * Selects the help caption button and the small help-button window theme part; the drawing itself
 * comes from TitleBarButtonGlyphBase.
 */
#region Using Directives

using System;
using System.Windows.Forms;

#endregion Using Directives

namespace Elegant.Ui.Common.Theme.System
{
	[Serializable]
	public class TitleBarHelpButtonGlyph : TitleBarButtonGlyphBase
	{
		#region Properties

		protected override CaptionButton CaptionButtonType {
			get {
				return CaptionButton.Help;
			}
		}

		protected override UxThemePart ThemePart {
			get {
				return UxThemePart.WP_SMALLHELPBUTTON;
			}
		}

		#endregion Properties
	}
}
