/*
 * Supplies the disabled states for VerticalScrollBarPreviousButtonBaseGlyph: the up-disabled theme
 * state for themed drawing and the inactive classic button state for the fallback.
 */
#region Using Directives

using System;
using System.Windows.Forms;
using System.Xml.Serialization;

#endregion Using Directives

namespace Elegant.Ui.Common.Theme.System
{
	using ButtonState = global::System.Windows.Forms.ButtonState;
	[Serializable]
	public class VerticalScrollBarDisabledPreviousButtonGlyph : VerticalScrollBarPreviousButtonBaseGlyph
	{
		#region Properties

		protected override UxThemeState ThemeState {
			get {
				return UxThemeState.ABS_UPDISABLED;
			}
		}

		protected override ButtonState ButtonState {
			get {
				return ButtonState.Inactive;
			}
		}

		#endregion Properties
	}
}
