/*
 * Supplies the disabled theme state for a top-placed tab; all drawing comes from TabGlyphTopBase.
 */
#region Using Directives

using System;
using System.Windows.Forms;
using System.Xml.Serialization;

#endregion Using Directives

namespace Elegant.Ui.Common.Theme.System
{
	[Serializable]
	public class TabGlyphTopDisabled : TabGlyphTopBase
	{
		#region Properties

		protected override UxThemeState ThemeState {
			get {
				return UxThemeState.TIT_DISABLED;
			}
		}

		#endregion Properties
	}
}
