/*
 * Supplies the normal theme state for a left-placed tab; all drawing comes from TabGlyphLeftBase.
 */
#region Using Directives

using System;
using System.Windows.Forms;
using System.Xml.Serialization;

#endregion Using Directives

namespace Elegant.Ui.Common.Theme.System
{
	[Serializable]
	public class TabGlyphLeftNormal : TabGlyphLeftBase
	{
		#region Properties

		protected override UxThemeState ThemeState {
			get {
				return UxThemeState.TIL_NORMAL;
			}
		}

		#endregion Properties
	}
}
