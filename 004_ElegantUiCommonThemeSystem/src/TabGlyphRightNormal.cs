using System;
using Elegant.Ui;

namespace Elegant.Ui.Common.Theme.System
{
	/// <summary>
	/// Defines the Elegant theme glyph for normal state right tab.
	/// </summary>
	[Serializable]
	public class TabGlyphRightNormal : TabGlyphRightBase
	{
		#region Protected properties

		/// <summary>
		/// Gets the tab theme state.
		/// </summary>
		protected override UxThemeState ThemeState
		{
			get
			{
				// A normal tab adds no overflow and no bounds changes.
				return UxThemeState.TIS_NORMAL;
			}
		}

		#endregion
	}
}
