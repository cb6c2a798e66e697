/*
 * Supplies the normal theme state for a bottom-placed tab; all drawing comes from
 * TabGlyphBottomBase.
 */
#region Using Directives

using System;
using System.Windows.Forms;
using System.Xml.Serialization;

#endregion Using Directives

namespace Elegant.Ui.Common.Theme.System
{
	[Serializable]
	public class TabGlyphBottomNormal : TabGlyphBottomBase
	{
		#region Properties

		protected override UxThemeState ThemeState {
			get {
				return UxThemeState.TIB_NORMAL;
			}
		}

		#endregion Properties
	}
}
